Imports System.IO
Imports EltaTor.My
Imports EltaTor.Tuning_DatenbankDataSetTableAdapters
Imports Xunit

<Collection("Programm")>
Public Class AnmeldungTests

    Private Shared Sub Anmelden(benutzer As String, passwort As String)
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.Login_NG.tbBenutzer.Text = benutzer
                                MyProject.Forms.Login_NG.tbPasswort.Text = passwort
                                MyProject.Forms.Login_NG.OK.PerformClick()
                            End Sub)
    End Sub

    ' Wrong password and unknown user are refused with the program's messages.
    <Fact>
    Public Sub Falsches_Passwort_und_unbekannter_Benutzer_werden_abgewiesen()
        Anmelden("admin", "falsch")
        Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Das Passwort ist falsch!"))
        Anmelden("niemand", "x")
        Assert.Contains(Programm.Meldungen, Function(m) m.Contains("Der Benutzer ist nicht vorhanden!"))
    End Sub

    ' Start arguments are read from the process's command line (Command()), so the built program
    ' runs as its own process, on this run's database, from a copy of its folder whose config names
    ' this run's server. Returns whether a window whose title holds the text appeared; with
    ' "antworten", whether the program ended by itself with exit code 0 once that window (a
    ' message) was answered with Return.
    Private Shared Function Fenster_nach_Start(argument As String, titel As String, Optional antworten As Boolean = False) As Boolean
        Dim ordner As String = Path.Combine(Path.GetTempPath(), "eltator-start-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        For Each datei In Directory.GetFiles(Path.Combine(Programm.Ordner, ".."))
            File.Copy(datei, Path.Combine(ordner, Path.GetFileName(datei)))
        Next
        Dim konfig As String = Path.Combine(ordner, "NG-Monitor.exe.config")
        File.WriteAllText(konfig, File.ReadAllText(konfig).Replace("Data Source=127.0.0.1,1433", MySettings.Default.Tuning_DatenbankConnectionString.Split(";"c)(0)))
        Dim start As New ProcessStartInfo("mono", "NG-Monitor.exe """ & argument & """") With {.WorkingDirectory = ordner, .UseShellExecute = False}
        Dim prozess As Process = Process.Start(start)
        Try
            Dim ende As DateTime = DateTime.Now.AddSeconds(60)
            Do While DateTime.Now < ende
                Dim suche As New ProcessStartInfo("xdotool", "search --name """ & titel & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                Using s = Process.Start(suche)
                    Dim fenster As String = s.StandardOutput.ReadToEnd().Trim()
                    If fenster <> "" Then
                        If Not antworten Then Return True
                        Process.Start("xdotool", "key --window " & fenster.Split()(0) & " Return").WaitForExit()
                        If prozess.WaitForExit(5000) Then Return prozess.ExitCode = 0
                    End If
                End Using
                Threading.Thread.Sleep(500)
            Loop
            Return False
        Finally
            If Not prozess.HasExited Then prozess.Kill()
            prozess.WaitForExit()
        End Try
    End Function

    ' Start arguments: "Auswertungen;admin" opens the cockpit without a login on a PC that has
    ' no team; "autostart" opens the team's monitor without a login.
    <Fact>
    Public Sub Startargumente_oeffnen_Auswertungen_und_Monitor_ohne_Anmeldung()
        Dim adapter As New NG_EinstellungenTableAdapter()
        Dim tabelle = adapter.GetData()
        For Each zeile As DataRow In tabelle.Rows
            If zeile("PCName").ToString() = Environment.MachineName Then zeile("PCName") = "frei-" & zeile("IDNummer").ToString()
        Next
        adapter.Update(tabelle)
        Assert.True(Fenster_nach_Start("Auswertungen;admin", "bersicht Auswertungen"))

        Team_anlegen("Autostart", "K-Autostart")
        Assert.True(Fenster_nach_Start("autostart", "NG-Monitor\]"))

        ' An unknown user, or none, gets the program's message and then a clean end.
        Assert.True(Fenster_nach_Start("Auswertungen;niemand", "Achtung", True))
        Assert.True(Fenster_nach_Start("Auswertungen", "Achtung", True))
    End Sub

End Class
