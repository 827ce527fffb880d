Imports EltaTor.My
Imports Xunit

<Collection("Programm")>
Public Class AnmeldungTests

    ' J1: the seeded user logs in with his password and the monitor opens.
    <Fact>
    Public Sub Anmelden_oeffnet_den_Monitor()
        Programm.Ausfuehren(Sub()
                                MyProject.Forms.NGMain.Show()
                                MyProject.Forms.Login_NG.tbBenutzer.Text = "admin"
                                MyProject.Forms.Login_NG.tbPasswort.Text = "admin"
                                MyProject.Forms.Login_NG.OK.PerformClick()
                            End Sub)
        Programm.Warten(1000)
        Programm.Ausfuehren(Sub()
                                Assert.True(MyProject.Forms.Monitor.Visible)
                                Assert.Equal("admin", MyProject.Forms.NGMain.Benutzer)
                            End Sub)
    End Sub

End Class
