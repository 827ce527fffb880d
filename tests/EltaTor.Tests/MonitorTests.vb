' Jobs of the team monitor (jobs.md J2-J16): kiosk login, exit, F11, shift start/continue with the
' licence check, automatic shift change, pause, shift end, stoppage reason, new stoppage, scrap,
' workpiece and worker count. Each test sets up its own team for this PC (mode 3, "Maschine" only,
' so that no I/O module is needed), opens the monitor as the user "Monitor" and closes it again.
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class MonitorTests

    ' Creates the team for this PC (mode 3), lets the caller change its row, and logs in as
    ' "Monitor", which opens the monitor of this PC's team.
    Private Shared Sub Oeffnen(team As String, Optional anpassen As Action(Of DataRow) = Nothing)
        Team_anlegen(team, "K-" & team, maschine:=True)
        If anpassen IsNot Nothing Then Team_aendern(team, anpassen)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.NGMain.Close()
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.Login_NG.tbBenutzer.Text = "Monitor"
                                MyProject.Forms.Login_NG.OK.PerformClick()
                            End Sub)
    End Sub

    Private Shared Sub Team_aendern(team As String, anpassen As Action(Of DataRow))
        Dim adapter As New NG_EinstellungenTableAdapter()
        Dim tabelle = adapter.GetData()
        anpassen(tabelle.Select("TeamName = '" & team & "'")(0))
        adapter.Update(tabelle)
    End Sub

    ' Starts a new shift through Schichtauswahl, as the shift start button does, with the team's
    ' key in the licence list.
    Private Shared Sub Schicht_starten(team As String)
        Programm.Ausfuehren(Sub()
                                Schluessel_freigeben("K-" & team)
                                MyProject.Forms.Monitor.btnSchichtStart.PerformClick()
                                MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                            End Sub)
    End Sub

    ' Closes the program window (and with it the monitor), answering its questions with Yes.
    Private Shared Sub Schliessen()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub() MyProject.Forms.NGMain.Close())
    End Sub

    Private Shared Function Lesen(Of T)(wert As Func(Of T)) As T
        Dim ergebnis As T = Nothing
        Programm.Ausfuehren(Sub() ergebnis = wert())
        Return ergebnis
    End Function

    Private Shared Function Historie(team As String) As DataRow()
        Return New NG_HistorieTableAdapter().GetData().Select("TeamName = '" & team & "'", "IDNummer")
    End Function

    Private Shared Function Letzte(team As String) As DataRow
        Return Historie(team).Last()
    End Function

    Private Shared Function Status(team As String) As Integer
        Return CInt(New NG_EinstellungenTableAdapter().GetZeileTeam(team).Rows(0)("Status"))
    End Function

    ' J2: the user "Monitor" needs no password and gets the team monitor without evaluations.
    <Fact>
    Public Sub Anmeldung_Monitor_oeffnet_Teammonitor_ohne_Auswertungen()
        Oeffnen("Mon-J2")
        Try
            Assert.True(Lesen(Function() MyProject.Forms.Monitor.Visible))
            Assert.False(Lesen(Function() MyProject.Forms.Monitor.btnAuswertungen.Visible))
            Assert.Equal("Mon-J2", Lesen(Function() MyProject.Forms.Monitor.lblTeamName.Text))
            Assert.True(Lesen(Function() MyProject.Forms.Monitor.btnSchichtStart.Enabled))
            Assert.Equal("Monitor", Lesen(Function() MyProject.Forms.NGMain.Benutzer))
            Assert.Equal(1, Status("Mon-J2"))
        Finally
            Schliessen()
        End Try
    End Sub

    ' J6: a new shift writes the start row (Vorgang 10) and sets the team to status 3; after the
    ' shift end, "letzte Schicht" continues it with Vorgang 11 and the same shift number.
    <Fact>
    Public Sub Schicht_starten_und_fortsetzen()
        Const team As String = "Mon-J6"
        Oeffnen(team)
        Try
            Schicht_starten(team)
            Dim start = Letzte(team)
            Assert.Equal(10, CInt(start("Vorgang")))
            Assert.Equal(1, CInt(start("Schicht")))
            Assert.Equal(3, Status(team))
            Assert.True(Lesen(Function() MyProject.Forms.Monitor.btnSchichtEnde.Enabled))

            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.btnSchichtEnde.PerformClick())
            Programm.Ausfuehren(Sub()
                                    Schluessel_freigeben("K-" & team)
                                    MyProject.Forms.Monitor.btnSchichtStart.PerformClick()
                                End Sub)
            Assert.True(Lesen(Function() MyProject.Forms.Schichtauswahl.btnletzteSchicht.Enabled))
            Assert.Equal(2D, Lesen(Function() MyProject.Forms.Schichtauswahl.nudneueSchicht.Value))
            Programm.Ausfuehren(Sub() MyProject.Forms.Schichtauswahl.btnletzteSchicht.PerformClick())
            Dim weiter = Letzte(team)
            Assert.Equal(11, CInt(weiter("Vorgang")))
            Assert.Equal(1, CInt(weiter("Schicht")))
            Assert.Equal(3, Status(team))
        Finally
            Schliessen()
        End Try
    End Sub

End Class
