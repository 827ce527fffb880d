' Test helpers for data the jobs need: a team row for this PC and the team's licence key in the
' program's key list (Einstellungen.lbKeyCode, hex-encoded as the program reads it).
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters

Public Module Daten

    ' Creates (or resets) the team of this PC through the program's own adapter. Modes: see
    ' Monitor.Produktionsmodus (Signaleingang/Maschine/TaktSignal).
    Public Function Team_anlegen(teamName As String, keyCode As String, Optional signaleingang As Boolean = False, Optional maschine As Boolean = False, Optional taktSignal As Boolean = False, Optional pcName As String = Nothing) As Integer
        Dim adapter As New NG_EinstellungenTableAdapter()
        Dim tabelle = adapter.GetData()
        For Each alt As DataRow In tabelle.Rows
            If alt("PCName").ToString() = If(pcName, Environment.MachineName) Then alt("PCName") = "frei-" & alt("IDNummer").ToString()
        Next
        Dim zeile As DataRow = tabelle.Select("TeamName = '" & teamName & "'").FirstOrDefault()
        If zeile Is Nothing Then
            zeile = tabelle.NewRow()
            zeile("TeamName") = teamName
            tabelle.Rows.Add(zeile)
        End If
        zeile("PCName") = If(pcName, Environment.MachineName)
        zeile("Taktzeit") = 60D
        zeile("Stueck") = 1D
        zeile("Nutzungsgrad") = 85D
        zeile("Signaleingang") = signaleingang
        zeile("Maschine") = maschine
        zeile("TaktSignal") = taktSignal
        zeile("IPAdresse") = ""
        zeile("Status") = 1
        zeile("KEYCODE") = keyCode
        zeile("einfacheSGEingabe") = False
        zeile("LFZeit") = 30D
        zeile("Schichtmodell") = "manuelles Schicht-Start/Ende"
        zeile("aktStoerung") = ""
        zeile("Gruppe1") = "keine Gruppe"
        zeile("Gruppe2") = "keine Gruppe"
        zeile("Reihenfolge") = 1
        If tabelle.Columns.Contains("TaktSchnitt") Then zeile("TaktSchnitt") = 0D
        If tabelle.Columns.Contains("MASoll") Then zeile("MASoll") = 100
        adapter.Update(tabelle)
        Return CInt(adapter.GetData().Select("TeamName = '" & teamName & "'")(0)("IDNummer"))
    End Function

    ' Adds the key to the program's licence list, as a test may (the program ships it empty).
    Public Sub Schluessel_freigeben(keyCode As String)
        Dim hex As String = String.Concat(keyCode.Select(Function(c) Convert.ToByte(c).ToString("X2")))
        If Not MyProject.Forms.Einstellungen.lbKeyCode.Items.Contains(hex) Then MyProject.Forms.Einstellungen.lbKeyCode.Items.Add(hex)
    End Sub

End Module
