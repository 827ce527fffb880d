Imports EltaTor.My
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

End Class
