' Recording during a shift: cycles from the signal input (J8), plan-time cycles (J9), employees
' (J17), live display (J18), stoppage follow-up (J19), weighing (J20), notes (J21) and messages
' (J22). Each test sets up its own team for this PC, opens the monitor as the program does and
' closes it again, ending the shift it started.
Imports System.IO
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class ErfassungTests

    Private Shared ReadOnly Historie As New NG_HistorieTableAdapter()

    ' A team of this PC with its key released, and the monitor opened for it.
    Private Shared Sub Monitor_oeffnen(team As String, Optional signaleingang As Boolean = False, Optional maschine As Boolean = False, Optional taktSignal As Boolean = False, Optional vorher As Action = Nothing)
        Dim key As String = ("KEY-" & team).PadRight(19, "-"c).Substring(0, 19)
        Daten.Team_anlegen(team, key, signaleingang, maschine, taktSignal)
        If vorher IsNot Nothing Then vorher()
        Programm.Ausfuehren(Sub()
                                Daten.Schluessel_freigeben(key)
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.Monitor.Show()
                            End Sub)
    End Sub

    ' Start of a new shift through Schichtauswahl, as the operator does it.
    Private Shared Sub Schicht_starten(schicht As Integer)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.Monitor.btnSchichtStart.PerformClick()
                                MyProject.Forms.Schichtauswahl.nudneueSchicht.Value = schicht
                                MyProject.Forms.Schichtauswahl.btnSchichtStart.PerformClick()
                            End Sub)
    End Sub

    ' Ends a running shift (answering "Ja") and closes the monitor and what it opened.
    Private Shared Sub Monitor_schliessen()
        Programm.Antwort = ""
        Programm.Ausfuehren(Sub()
                                For Each m As Monitor In Application.OpenForms.OfType(Of Monitor)().ToList()
                                    If m.btnSchichtEnde.Enabled Then m.btnSchichtEnde.PerformClick()
                                    m.Close()
                                Next
                            End Sub)
    End Sub

    ' A workpiece as Werkstueckverwaltung saves it (with its seconds per piece).
    Private Shared Sub Werkstueck_anlegen(team As String, name As String, taktzeit As Decimal, stueck As Decimal)
        Call New NG_WerkstueckdatenTableAdapter().InsertWerkstueck(team, name, taktzeit, stueck)
        Call New NG_WerkstueckdatenTaktSchnittTableAdapter().UpdateTaktSchnitt(taktzeit / stueck, team, name)
    End Sub

    Private Shared Sub Impulse(kanal As Integer, anzahl As Integer)
        Programm.Ausfuehren(Sub()
                                Directory.CreateDirectory(Programm.DELibOrdner)
                                File.AppendAllText(Path.Combine(Programm.DELibOrdner, "eingang.txt"), kanal & " " & anzahl & Environment.NewLine)
                            End Sub)
    End Sub

    Private Shared Function Lampen() As String
        Dim inhalt As String = ""
        Programm.Ausfuehren(Sub() inhalt = File.ReadAllText(Path.Combine(Programm.DELibOrdner, "ausgang.txt")).Trim())
        Return inhalt
    End Function

    ' The history rows of the team's shift today, oldest first.
    Private Shared Function Zeilen(team As String, schicht As Integer) As DataRow()
        Return Historie.Get_IST_Verlauf(schicht, Date.Today, team).Select("", "IDNummer")
    End Function

    Private Shared Function Warten_bis(bedingung As Func(Of Boolean), Optional sekunden As Integer = 10) As Boolean
        Dim ende As DateTime = DateTime.Now.AddSeconds(sekunden)
        Do Until bedingung()
            If DateTime.Now > ende Then Return False
            Programm.Warten(200)
        Loop
        Return True
    End Function

    ' J8: in mode 1 a pulse burst on channel 0 ends the stoppage since the shift start, the next one
    ' books a cycle with the workpiece's pieces per pulse, a pulse on channel 1 books scrap; the
    ' lamps go red, green and back to grey at the shift end.
    <Fact>
    Public Sub Signaleingang_bucht_Takte_und_Ausschuss_und_schaltet_die_Lampen()
        Const team As String = "Erfassung Signal"
        Monitor_oeffnen(team, signaleingang:=True, maschine:=True, taktSignal:=True,
                        vorher:=Sub() Werkstueck_anlegen(team, "Deckel", 60D, 2D))
        Try
            Programm.Ausfuehren(Sub() MyProject.Forms.Monitor.cbWerkstueck.SelectedItem = "Deckel")
            Schicht_starten(1)
            Assert.Empty(Programm.Meldungen)
            Assert.Equal("00010000", Lampen())

            Impulse(0, 1)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 2), "Erster Takt nicht gebucht")
            Assert.Equal(4, CInt(Zeilen(team, 1)(1)("Vorgang")))
            Assert.False(CBool(Zeilen(team, 1)(1)("produktiv")))
            Assert.Equal("00100000", Lampen())

            Programm.Warten(2000)
            Impulse(0, 3)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Length = 3), "Zweiter Takt nicht gebucht")
            Dim takt As DataRow = Zeilen(team, 1)(2)
            Assert.True(CBool(takt("produktiv")))
            Assert.Equal(6D, CDec(takt("Stueck")))

            Programm.Warten(2000)
            Impulse(1, 2)
            Assert.True(Warten_bis(Function() Zeilen(team, 1).Any(Function(z) CInt(z("Vorgang")) = 6)), "Ausschuss nicht gebucht")
            Assert.Equal(2D, CDec(Zeilen(team, 1).First(Function(z) CInt(z("Vorgang")) = 6)("Stueck")))
        Finally
            Monitor_schliessen()
        End Try
        Assert.Equal("00000000", Lampen())
    End Sub

End Class
