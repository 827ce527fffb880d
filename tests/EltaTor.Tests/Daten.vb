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
        adapter.Update(tabelle)
        ' TaktSchnitt and MASoll are not columns of the typed NG_Einstellungen table; their own
        ' adapters write them, as Einstellungen does (NULL breaks Monitor_Load, 0 the piece chart).
        Dim taktSchnitt = New NG_Einstellungen_TaktSchnittTableAdapter().GetZeileTeam(teamName)
        taktSchnitt.Rows(0)("TaktSchnitt") = 60D
        Call New NG_Einstellungen_TaktSchnittTableAdapter().Update(taktSchnitt)
        Dim maSoll = New NG_EinstellungenMATableAdapter().GetZeileTeam(teamName)
        maSoll.Rows(0)("MASoll") = CByte(100)
        Call New NG_EinstellungenMATableAdapter().Update(maSoll)
        Return CInt(adapter.GetData().Select("TeamName = '" & teamName & "'")(0)("IDNummer"))
    End Function

    ' Adds the key to the program's licence list, as a test may (the program ships it empty).
    Public Sub Schluessel_freigeben(keyCode As String)
        Dim hex As String = String.Concat(keyCode.Select(Function(c) Convert.ToByte(c).ToString("X2")))
        If Not MyProject.Forms.Einstellungen.lbKeyCode.Items.Contains(hex) Then MyProject.Forms.Einstellungen.lbKeyCode.Items.Add(hex)
    End Sub

End Module
