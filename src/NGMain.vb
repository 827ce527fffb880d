' Sets the UI culture from the stored language setting before building its controls, then reads
' the command line on load to choose a startup path. "Auswertungen;user" stores the trimmed user
' name and opens the login form as a child of this window. "autostart" shows the monitor form with
' a reduced button set. Any other command line opens the login form directly.
Partial Public Class NGMain

    Public Benutzer As String
    Public Rechte As String
    Public BereichGruppe As Boolean = False


    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        Select Case My.Settings.Sprache
            ' The culture is switched before InitializeComponent so that localized resources load
            ' in the chosen language.
            Case "SK"
                My.Application.ChangeUICulture("sk")
                My.Application.ChangeCulture("sk-SK")
                InitializeComponent()
            Case "DE"

                My.Application.ChangeUICulture("de")
                My.Application.ChangeCulture("de-DE")
                InitializeComponent()
            Case Else
                InitializeComponent()
        End Select

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub NGMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first field selects the mode and the second carries the user name.
        Dim Arguments = Command().Split(";")
        If Arguments(0) = "Auswertungen" Then
            If Arguments.Length < 2 Then
                MsgBox("Es wurde kein Benutzer angegeben!" & vbNewLine & "Bitte Eingabe anpassen: 'Auswertungen;Benutzername'", MsgBoxStyle.OkOnly, "Achtung")
                ' The close is queued so it runs only after this Load handler has returned.
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Exit Sub
            End If

            Benutzer = Arguments(1).Trim()

            If Arguments(0) = "Auswertungen" Then
                Login_NG.MdiParent = Me
                Login_NG.Show()
            End If

        ElseIf Command() = "autostart" Then

            Monitor.btnAuswertungen.Visible = False

            ' The remaining buttons get fixed positions 60 pixels apart: 252, 312 and 372.
            Monitor.btnEinstellungen.Location = New Point(12, 252)
            Monitor.btnzurueck.Location = New Point(12, 312)
            Monitor.btnTaktstart.Location = New Point(12, 372)

            Monitor.Show()
        Else
            Login_NG.MdiParent = Me
            Login_NG.Show()

            Login_NG.Activate()

        End If


    End Sub

End Class
