''' <summary>
''' Shows the employee list as runtime-built rows, each with a delete button and a name label, and
''' lets the user add or delete employees through NG_MitarbeiterlisteTableAdapter. After any insert
''' or delete, Anzeigerefresh disposes the generated controls and reruns MAStamm_Load to rebuild
''' them. Closing refreshes Mitarbeiter_Uebersicht first.
''' </summary>
Public Class MAStamm
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub


    Private Sub MAStamm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.MdiParent = NGMain
        Dim NG_MitarbeiterlisteDataTable As DataTable
        Dim Mitarbeitername As New Label
        Dim Posy As Integer = 90
        Dim tbposx As Integer = 230
        Dim btnLöschen As New Button


        NG_MitarbeiterlisteDataTable = NG_MitarbeiterlisteTableAdapter.GetData


        ' Rows start at y 90 and step 50 pixels, with the button at x 230 and the label at x 350,
        ' so the third row sits at y 190.
        For Each row As DataRow In NG_MitarbeiterlisteDataTable.Rows
            Me.Controls.Add(Mitarbeitername)
            Mitarbeitername.Text = row.Item("MAName").ToString()
            Mitarbeitername.Size = New System.Drawing.Size(350, 30)
            Mitarbeitername.Location = New Point(tbposx + 120, Posy)
            Mitarbeitername.Font = New Font("Arial", 11, FontStyle.Regular)
            Mitarbeitername.Name = "Tempctr"

            Me.Controls.Add(btnLöschen)
            btnLöschen.Text = My.Resources.ProjektStrings.loeschenStr
            ' The button's Name holds the row's IDNummer, which btnloeschen_Click reads back as
            ' the key to delete.
            btnLöschen.Name = row.Item("IDNummer").ToString
            btnLöschen.Location = New Point(tbposx, Posy - 5)
            btnLöschen.Size = New Size(100, 30)
            AddHandler btnLöschen.Click, AddressOf btnloeschen_Click

            Posy = Posy + 50
            ' New instances are needed on each pass, or the next row would only move the already
            ' added controls.
            btnLöschen = New System.Windows.Forms.Button
            Mitarbeitername = New Label
        Next
    End Sub

    Private Sub btnschließen_Click(sender As Object, e As EventArgs) Handles btnschließen.Click
        Mitarbeiter_Uebersicht.MA_anzeigen()
        Close()
    End Sub

    Private Sub btnneuerMA_Click(sender As Object, e As EventArgs) Handles btnneuerMA.Click
        If Not tbMitarbeiterneu.Text = Nothing Then
            NG_MitarbeiterlisteTableAdapter.Insert(tbMitarbeiterneu.Text, "frei")
            Anzeigerefresh()
        Else
            MsgBox("Bitte Mitarbeitername eintragen!", , "Achtung")
        End If
    End Sub

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs)
        ' The ID comes from the focused control, which is the clicked button; CInt throws if its
        ' Name is not numeric.
        Dim loeschssen As Integer = CInt(ActiveControl.Name)
        Dim antwort As Integer
        antwort = MsgBox("Mitarbeiter wirklich unwiederruflich löschen?", MsgBoxStyle.YesNo, ("Abfrage"))
        If antwort = MsgBoxResult.Yes Then
            NG_MitarbeiterlisteTableAdapter.DeleteMA(loeschssen)
            Anzeigerefresh()
        End If
    End Sub

    Private Sub Anzeigerefresh()
        ' The loop counts down because disposing a control removes it from Controls and shifts the
        ' later indices.
        For i As Integer = Controls.Count - 1 To 0 Step -1
            ' Generated controls are found by the delete button text or the "Tempctr" name, so any
            ' other control with that text is removed as well.
            If Controls.Item(i).Text = My.Resources.ProjektStrings.loeschenStr Or Controls.Item(i).Name = "Tempctr" Then
                Controls.Item(i).Dispose()
            End If
        Next
        MAStamm_Load(Nothing, Nothing)
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.vendor.example")
    End Sub
End Class
