' Stand-in for DEDITEC's DELIB driver (delib.dll), the library through which the monitor reads the
' input counters of its digital I/O module and sets the lamp and press outputs. There is neither the
' library nor a module on this machine, so this module simulates one through text files in a folder:
' the environment variable DELIB_SIM_DIR, or else the folder "DELib" beside the program.
'   module.txt   the module IDs that are present, one per line (without the file: 15, a USB module
'                with inputs and outputs; an empty file: no module)
'   eingang.txt  lines "<channel> <pulses>" add pulses to an input counter, lines
'                "pegel <channel> <0|1>" set an input level; the file is taken in and deleted at
'                the next read. Channels count from 0, as the program passes them.
'   ausgang.txt  the state of the outputs 0..7 as eight digits, rewritten on every change
'   ausgang.log  every output call: time, handle, channel, value
' It opens no socket.
Imports System.IO

Public Module DELib

    Public Class DAPI_OPENMODULEEX_STRUCT
        Public address As String
        Public portno As UInteger
        Public timeout As UInteger
    End Class

    Private ReadOnly Zaehler(15) As UInteger
    Private ReadOnly Pegel(15) As UInteger
    Private ReadOnly Ausgaenge(7) As UInteger

    Private Function Ordner() As String
        Dim pfad As String = Environment.GetEnvironmentVariable("DELIB_SIM_DIR")
        If String.IsNullOrEmpty(pfad) Then pfad = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DELib")
        Directory.CreateDirectory(pfad)
        Return pfad
    End Function

    Private Function ModulVorhanden(moduleID As UInteger) As Boolean
        Dim datei As String = Path.Combine(Ordner(), "module.txt")
        If Not File.Exists(datei) Then Return moduleID = 15
        For Each zeile As String In File.ReadAllLines(datei)
            If zeile.Trim() = moduleID.ToString() Then Return True
        Next
        Return False
    End Function

    Private Sub Eingaenge_einlesen()
        Dim datei As String = Path.Combine(Ordner(), "eingang.txt")
        If Not File.Exists(datei) Then Exit Sub
        Dim zeilen() As String = File.ReadAllLines(datei)
        File.Delete(datei)
        For Each zeile As String In zeilen
            Dim teile() As String = zeile.Split(New Char() {" "c, ";"c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If teile.Length = 2 Then
                Zaehler(CInt(teile(0))) = CUInt(Math.Min(65535UL, Zaehler(CInt(teile(0))) + CULng(teile(1))))
            ElseIf teile.Length = 3 AndAlso teile(0).ToLower() = "pegel" Then
                Pegel(CInt(teile(1))) = CUInt(teile(2))
            End If
        Next
    End Sub

    Public Function DapiOpenModule(moduleID As UInteger, nr As UInteger) As UInteger
        If Not ModulVorhanden(moduleID) Then Return 0
        Return moduleID * 16UI + nr + 1UI
    End Function

    Public Function DapiOpenModuleEx(moduleID As UInteger, nr As UInteger, exbuffer As DAPI_OPENMODULEEX_STRUCT, open_options As UInteger) As UInteger
        Return DapiOpenModule(moduleID, nr)
    End Function

    ' The simulated module keeps nothing per handle, so there is nothing to release.
    Public Function DapiCloseModule(handle As UInteger) As UInteger
        Return 0
    End Function

    ' mode 0 reads the counter, mode 1 reads it and sets it to 0.
    Public Function DapiDIGetCounter(handle As UInteger, ch As UInteger, mode As UInteger) As UInteger
        If handle = 0 OrElse ch > 15 Then Return 0
        Eingaenge_einlesen()
        Dim wert As UInteger = Zaehler(CInt(ch))
        If mode = 1 Then Zaehler(CInt(ch)) = 0
        Return wert
    End Function

    Public Function DapiDIGet1(handle As UInteger, ch As UInteger) As UInteger
        If handle = 0 OrElse ch > 15 Then Return 0
        Eingaenge_einlesen()
        Return Pegel(CInt(ch))
    End Function

    Public Function DapiDOSet1(handle As UInteger, ch As UInteger, data As UInteger) As UInteger
        If handle = 0 OrElse ch > 7 Then Return 0
        Ausgaenge(CInt(ch)) = If(data = 0, 0UI, 1UI)
        Dim zustand As String = String.Join("", Ausgaenge.Select(Function(a) a.ToString()))
        File.WriteAllText(Path.Combine(Ordner(), "ausgang.txt"), zustand & Environment.NewLine)
        File.AppendAllText(Path.Combine(Ordner(), "ausgang.log"), String.Format("{0:yyyy-MM-dd HH:mm:ss.fff} {1} {2} {3}{4}", DateTime.Now, handle, ch, data, Environment.NewLine))
        Return 0
    End Function

    ' The module's sampling interval (cmd 10, par1 1) is only taken note of.
    Public Function DapiSpecialCommand(handle As UInteger, cmd As UInteger, par1 As UInteger, par2 As UInteger, par3 As UInteger) As UInteger
        Return 0
    End Function

End Module
