' Test helpers: the SQL Server stand-in with a new database for the test run, and one UI thread on
' which every form is created and driven, as in the program, so that the forms' default instances
' (My.Forms) are the same ones the program's code reaches. Message boxes that the program shows
' are answered and recorded.
Imports System.IO
Imports System.Threading
Imports Xunit

Public NotInheritable Class Programm
    Implements IDisposable

    Public Shared ReadOnly Ordner As String = Path.GetDirectoryName(GetType(Programm).Assembly.Location)
    Private ReadOnly Server As Process
    Private Shared UIThread As Thread
    Private Shared Anker As Control

    ' Texts of the message boxes shown since the last call of Ausfuehren; the answer given is the
    ' button whose text is in Antwort (default: the box's first button).
    Public Shared ReadOnly Meldungen As New List(Of String)
    Public Shared Antwort As String = ""
    Public Shared ReadOnly UIFehler As New List(Of Exception)

    Public Sub New()
        Dim daten As String = Path.Combine(Path.GetTempPath(), "eltator-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(daten)
        Environment.SetEnvironmentVariable("DELIB_SIM_DIR", Path.Combine(daten, "DELib"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG_DIR", daten)
        ' A free port for this run's database; the program's adapters read the connection string
        ' from My.Settings, which is set here before any form is created.
        Dim frei As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        frei.Start()
        Dim port As Integer = CType(frei.LocalEndpoint, Net.IPEndPoint).Port
        frei.Stop()
        Dim einstellungen = Type.GetType("EltaTor.My.MySettings, NG-Monitor").GetProperty("Default").GetValue(Nothing)
        einstellungen("Tuning_DatenbankConnectionString") = "Data Source=127.0.0.1," & port & ";Initial Catalog=Tuning-Datenbank;User ID=sa;Password=NGMonitor"
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Ordner, "..", "SqlServerStub.exe") & """ " & port & " """ & daten & """")
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        Server = Process.Start(start)
        Dim zeile As String = Server.StandardOutput.ReadLine()
        Do Until zeile Is Nothing OrElse zeile.Contains("listening")
            zeile = Server.StandardOutput.ReadLine()
        Loop
        Dim bereit As New ManualResetEvent(False)
        UIThread = New Thread(Sub()
                                  Anker = New Control()
                                  Anker.CreateControl()
                                  ' An exception in an event handler is kept for the running test instead
                                  ' of ending the UI thread.
                                  AddHandler Application.ThreadException, Sub(sender, e) UIFehler.Add(e.Exception)
                                  bereit.Set()
                                  Application.Run()
                              End Sub)
        UIThread.SetApartmentState(ApartmentState.STA)
        UIThread.IsBackground = True
        UIThread.Start()
        bereit.WaitOne()
    End Sub

    Public Shared ReadOnly Property DELibOrdner As String
        Get
            Return Environment.GetEnvironmentVariable("DELIB_SIM_DIR")
        End Get
    End Property

    ' Runs the action on the UI thread and waits for it, answering the message boxes it opens.
    Public Shared Sub Ausfuehren(aktion As Action, Optional sekunden As Integer = 60)
        Meldungen.Clear()
        UIFehler.Clear()
        Dim fehler As Exception = Nothing
        Dim fertig As New ManualResetEvent(False)
        Anker.BeginInvoke(New Action(Sub()
                                         Try
                                             aktion()
                                         Catch ex As Exception
                                             fehler = ex
                                         End Try
                                         fertig.Set()
                                     End Sub))
        Dim ende As DateTime = DateTime.Now.AddSeconds(sekunden)
        Do Until fertig.WaitOne(100)
            If DateTime.Now > ende Then Throw New TimeoutException("UI-Aktion hängt")
            Anker.BeginInvoke(New Action(AddressOf Meldung_beantworten))
        Loop
        If fehler Is Nothing AndAlso UIFehler.Count > 0 Then fehler = UIFehler(0)
        If fehler IsNot Nothing Then Throw New Exception("Fehler im UI-Thread", fehler)
    End Sub

    ' Lets the UI thread run its timers and events for a while.
    Public Shared Sub Warten(millisekunden As Integer)
        Dim ende As DateTime = DateTime.Now.AddMilliseconds(millisekunden)
        Do While DateTime.Now < ende
            Thread.Sleep(100)
            Anker.Invoke(New Action(AddressOf Meldung_beantworten))
        Loop
    End Sub

    ' The pages a print preview has drawn (Nothing until it has drawn them); Mono's preview control
    ' keeps them in a private field.
    Public Shared Function Vorschauseiten(vorschau As PrintPreviewDialog) As Printing.PreviewPageInfo()
        Dim feld = GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return CType(feld.GetValue(vorschau.PrintPreviewControl), Printing.PreviewPageInfo())
    End Function

    ' Runs the print and returns the text of the PDF that the PDF printer writes for it, its pages
    ' separated by form feeds (or, with "-bbox", each word with its place on its page).
    Public Shared Function PDF_Text(drucken As Action, Optional art As String = "-layout") As String
        Dim ordner As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim vorher As New HashSet(Of String)(If(Directory.Exists(ordner), Directory.GetFiles(ordner, "*.pdf"), {}))
        drucken()
        For i As Integer = 1 To 300
            Dim neu As String = If(Directory.Exists(ordner), Directory.GetFiles(ordner, "*.pdf").FirstOrDefault(Function(p) Not vorher.Contains(p)), Nothing)
            If neu IsNot Nothing Then
                Dim start As New ProcessStartInfo("pdftotext", art & " -enc UTF-8 """ & neu & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True, .StandardOutputEncoding = Text.Encoding.UTF8}
                Using p As Process = Process.Start(start)
                    Dim text As String = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    ' Ligatures such as "ff" in a team's name come out as one character.
                    If p.ExitCode = 0 Then Return text.Normalize(System.Text.NormalizationForm.FormKC)
                End Using
            End If
            Thread.Sleep(200)
        Next
        Throw New TimeoutException("kein PDF in " & ordner)
    End Function

    ' Runs the action and returns the lines that the xdg-open stand-in logs for it (waits up to
    ' 10 s for the first).
    Public Shared Function Geoeffnet(aktion As Action) As String()
        Dim log = Path.Combine(Environment.GetEnvironmentVariable("XDG_OPEN_LOG_DIR"), "xdg-open.log")
        Dim vorher As Integer = If(File.Exists(log), File.ReadAllLines(log).Length, 0)
        Ausfuehren(aktion)
        Dim ende = DateTime.Now.AddSeconds(10)
        Do While (Not File.Exists(log) OrElse File.ReadAllLines(log).Length <= vorher) AndAlso DateTime.Now < ende
            Thread.Sleep(200)
        Loop
        Return If(File.Exists(log), File.ReadAllLines(log).Skip(vorher).ToArray(), {})
    End Function

    Private Shared Sub Meldung_beantworten()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name.Contains("MessageBox") AndAlso f.Visible Then
                ' Mono's message box paints its text itself and keeps it in a private field.
                Dim feld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Dim text As String = If(feld Is Nothing, "", CStr(feld.GetValue(f)))
                Meldungen.Add(f.Text & ": " & text)
                Dim knopf As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) Antwort <> "" AndAlso b.Text.Contains(Antwort))
                If knopf Is Nothing Then knopf = f.Controls.OfType(Of Button)().FirstOrDefault()
                If knopf IsNot Nothing Then knopf.PerformClick() Else f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Server.HasExited Then Server.Kill()
    End Sub
End Class

<CollectionDefinition("Programm")>
Public Class ProgrammSammlung
    Implements ICollectionFixture(Of Programm)
End Class
