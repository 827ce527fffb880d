' Lists a shift's non-productive stops as editable rows and writes the chosen category and reason
' back to the history when the window closes. Load uses Schichtbearbeiten.uebergabe to tell
' whether the window was opened from the shift editing form or from the live monitor. It takes
' team, shift and date from that source and reads either the old or the current history table,
' depending on the date. Each listed stop gets a category combo box and a reason combo box whose
' names share the row's IDNummer, which is how aktualisieren and Form_schließen find the pair.
' aktualisieren keeps the two boxes of a row consistent while editing, and Form_schließen saves
' them.
Imports System.ComponentModel
Imports EltaTor.My.Resources

Public Class Uebersicht_Stoerungen
    Public Sub New()
        InitializeComponent()
        ' Makes the window a child of NGMain; Load sets it again before building the rows.
        MdiParent = NGMain
    End Sub

    ''' <summary>
    ''' TeamName and Datum are set in Load and read again in Form_schließen, so saving goes to the
    ''' same team and the same history table that were read.
    ''' </summary>
    Dim TeamName As String
    Dim Datum As Date
    ''' <summary>
    ''' True only when the rows came from the live monitor, so closing then refreshes the monitor
    ''' table.
    ''' </summary>
    Dim aktiverArbeitsplatz As Boolean = False

    Private Sub Uebersicht_Stoerungen_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.MdiParent = NGMain
        Dim t As Integer = 10
        Dim l As Integer = 10
        Dim Zeit As New TextBox
        Dim vorgangsbox As New ComboBox
        Dim Historie As DataRowView
        Dim SchichtNr As Byte
        Dim ErfassungDV As DataView = New DataView
        Dim Schriftgroesse As Font = New Font("Arial", 18, FontStyle.Regular)
        Dim Teiler As Decimal
        Dim Datumtemp As String
        Dim StoergruendeAktuell As DataTable = New DataTable
        Dim StoerDatum As Date

        ' The value 10 marks a call from Schichtbearbeiten; it is reset to 5 at once, so a later
        ' opening without a new 10 takes the monitor branch.
        If Schichtbearbeiten.uebergabe = 10 Then
            Schichtbearbeiten.uebergabe = 5
            TeamName = Schichtbearbeiten.cbTeam.Text
            'Aufruf über Schichtbearbeiten
            If Schichtbearbeiten.tbVorgangStart.Text = "" Then
                MsgBox("Zur Zeit keine Daten vorhanden!", 0, "Info")
                Return
            End If
            SchichtNr = Schichtbearbeiten.nudSchicht.Text
            Datum = Schichtbearbeiten.dtpDatum.Value.Date
            Datumtemp = NG_HistorieTableAdapter.GetminDatum(TeamName).ToString
            ' Dates before the team's earliest entry in the current history are read from the old
            ' history table; the string is converted to a date for the comparison, and
            ' Form_schließen makes the same test.
            If Datum < Datumtemp Then
                'über data Adapter historie_ALt
                ErfassungDV.Table = NG_Historie_ALTTableAdapter.Get_IST_Verlauf(SchichtNr, Datum, TeamName)
            Else
                ErfassungDV.Table = NG_HistorieTableAdapter.Get_IST_Verlauf(SchichtNr, Datum, TeamName)
            End If

        Else
            'Aufruf über Monitor IST
            TeamName = Monitor.lblTeamName.Text
            If Monitor.lblSchicht.Text = inaktivStr Then
                MsgBox("Zur Zeit keine aktive Schicht!", 0, "Info")
                Return
            Else
                SchichtNr = Monitor.lblSchicht.Text
                Datum = Monitor.StartTag
                ErfassungDV.Table = NG_HistorieTableAdapter.Get_IST_Verlauf(SchichtNr, Datum, TeamName)
                ' Only this branch sets the flag; both early returns leave the panel empty, so
                ' closing saves nothing.
                aktiverArbeitsplatz = True
            End If

        End If

        StoergruendeAktuell = NG_StoergrundlisteTableAdapter.GetTeamZeilen(TeamName)
        ' LFZeit is the minimum duration for a stop to be listed, in the same unit as Dauer; with
        ' LFZeit 60, a row with Dauer 45 is skipped and one with Dauer 90 is shown.
        Teiler = NG_EinstellungenTableAdapter.GetZeileTeam(TeamName).Rows(0)("LFZeit")

        Me.SuspendLayout()

        Cursor = Cursors.WaitCursor
        ' Newest entries first, so the latest stop is the top row.
        ErfassungDV.Sort = "IDNummer DESC"

        For Each Historie In ErfassungDV

            ' A row is listed only if it is non-productive, longer than the threshold, has a
            ' positive duration and a category below 6; rows in category 6 are the ones marked for
            ' deletion and stay hidden.
            If Not CBool(Historie("produktiv")) And Teiler < CDec(Historie("Dauer")) And CDec(Historie("Dauer")) > 0 And CByte(Historie("Vorgang")) < 6 Then

                ' Each control is added to the panel, then configured, then the variable is
                ' replaced by a new instance, so every row owns its own controls.
                plStoerungen.Controls.Add(Zeit)
                ' The row stores the end time and the duration in seconds, so the start is end
                ' minus duration. For example, 10:15:00 with Dauer 90 gives 10:13:30.
                ' One day is added first, so a stop that began before midnight still shows its clock time.
                Zeit.Text = CType(Historie("Zeit"), TimeSpan).Add(TimeSpan.FromDays(1)).Subtract(TimeSpan.FromSeconds(CType(Historie("Dauer"), Integer))).ToString("hh\:mm\:ss")
                Zeit.TextAlign = HorizontalAlignment.Center
                Zeit.Size = New Size(100, 32)
                Zeit.Location = New Point(l, t)
                Zeit.Font = Schriftgroesse
                Zeit.ReadOnly = True
                Zeit.BackColor = Color.White
                Zeit = New TextBox

                plStoerungen.Controls.Add(Zeit)
                Zeit.Text = CType(Historie("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                Zeit.TextAlign = HorizontalAlignment.Center
                Zeit.Size = New Size(100, 32)
                Zeit.Location = New Point(l + 100, t)
                Zeit.Font = Schriftgroesse
                Zeit.ReadOnly = True
                Zeit.BackColor = Color.White
                Zeit = New TextBox

                plStoerungen.Controls.Add(Zeit)
                ' Seconds shown as minutes with two decimals, e.g. Dauer 90 gives 1.50.
                Zeit.Text = (CType(Historie("Dauer"), Decimal) / 60).ToString("0.00")
                Zeit.TextAlign = HorizontalAlignment.Center
                Zeit.Size = New Size(100, 32)
                Zeit.Location = New Point(l + 200, t)
                Zeit.Font = Schriftgroesse
                Zeit.ReadOnly = True
                Zeit.BackColor = Color.White
                Zeit = New TextBox

                plStoerungen.Controls.Add(vorgangsbox)
                vorgangsbox.Size = New Size(250, 32)
                vorgangsbox.Location = New Point(l + 300, t)
                vorgangsbox.Font = Schriftgroesse
                vorgangsbox.BackColor = Color.White
                ' The IDNummer prefix links this category box to its reason box and is parsed back
                ' into the record ID when saving.
                vorgangsbox.Name = Historie("IDNummer").ToString & "cbvorgang"
                With vorgangsbox
                    .Items.Add(organisatStoerStr)
                    .Items.Add(technischeStoerStr)
                    .Items.Add(geplanterStillStr)
                    .Items.Add(StoerungStr)
                    .Items.Add(PauseStr)
                    .Items.Add(keineProdStr)
                    ' Categories 1 to 6 map to list positions 0 to 5 in the order added above; the
                    ' handler is attached only afterwards, so this initial selection does not
                    ' trigger aktualisieren.
                    .SelectedIndex = CType(Historie("Vorgang"), Byte) - 1
                    .DropDownStyle = ComboBoxStyle.DropDownList
                End With
                AddHandler vorgangsbox.SelectedIndexChanged, AddressOf aktualisieren
                vorgangsbox = New ComboBox

                plStoerungen.Controls.Add(vorgangsbox)
                With vorgangsbox
                    .MaxLength = 50
                    ' The stored reason is set as text before the items are filled, so a reason no
                    ' longer in the team's list still shows.
                    .Text = Historie("Text").ToString
                    ' On screens narrower than 1300 pixels the box shrinks by 800 pixels of fixed
                    ' columns, e.g. 1280 gives 480; otherwise it is 600 wide.
                    If Screen.FromControl(NGMain).Bounds.Size.Width < 1300 Then
                        .Size = New Size(Screen.FromControl(NGMain).Bounds.Size.Width - 800, 30)
                    Else
                        .Size = New Size(600, 30)
                    End If
                    .Location = New Point(l + 550, t)
                    .Font = Schriftgroesse
                    .Enabled = True
                    .BackColor = Color.White
                    .ForeColor = Color.Black
                    .Name = Historie("IDNummer").ToString & "cbtext"
                    .Items.Add(unbegruendetStr)
                    For Each row As DataRow In StoergruendeAktuell.Rows()
                        .Items.Add(row("Stoergrund"))
                    Next
                    .Items.Add(sonsttechnischeStoerStr)
                    .Items.Add(sonstorganisatStoerStr)
                    .Items.Add(sonstgeplanterStillstandStr)
                End With

                AddHandler vorgangsbox.SelectedIndexChanged, AddressOf aktualisieren
                vorgangsbox = New ComboBox
                ' Each row sits 45 pixels below the previous one.
                t = t + 45
            End If
        Next
        Me.ResumeLayout()
        plStoerungen.Visible = True
        Cursor = Cursors.Default

    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        ' Closing raises Form_schließen, which writes the edits before the shift form refreshes.
        Close()
        Schichtbearbeiten.aktualisieren()
    End Sub

    Private Sub Form_schließen(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Dim vorgangsbox As ComboBox
        Dim vorgangNr As Integer
        Dim vIndex As Byte
        Dim textNeu As String

        ' Nothing is saved when no stop was listed.
        If plStoerungen.Controls.OfType(Of ComboBox).Count > 0 Then
            vIndex = 0
            textNeu = ""
            Dim Datumtemp As String = NG_HistorieTableAdapter.GetminDatum(TeamName).ToString
            ' The update at the end of this loop runs for each combo box in the panel, using the
            ' ID, text and category last taken from a category box.
            For Each vorgangsbox In plStoerungen.Controls.OfType(Of ComboBox)
                If vorgangsbox.Name Like "*cbvorgang" Then
                    vorgangNr = Replace(vorgangsbox.Name, "cbvorgang", "")
                    textNeu = plStoerungen.Controls(vorgangNr & "cbtext").Text
                    ' SelectedIndex plus one turns the list position back into the stored category
                    ' number 1 to 6.
                    vIndex = CType(vorgangsbox.SelectedIndex + 1, Byte)
                End If
                If Datum < Datumtemp Then
                    If vIndex = 6 Then
                        ' Störung, die gelöscht werden soll wird in der Historie auf produktiv gesetzt, damit die Werte nicht mehr angezeigt werden: Update über Verfügbarkeit = 1
                        NG_Historie_ALTTableAdapter.UpdatezuNeustart(vorgangNr)
                    Else
                        NG_Historie_ALTTableAdapter.UpdateStoergrund(vIndex, textNeu, vorgangNr)
                    End If
                Else
                    If vIndex = 6 Then
                        ' Störung, die gelöscht werden soll wird in der Historie auf produktiv gesetzt, damit die Werte nicht mehr angezeigt werden: Update über Verfügbarkeit = 1
                        NG_HistorieTableAdapter.UpdatezuNeustart(vorgangNr)
                    Else
                        NG_HistorieTableAdapter.UpdateStoergrund(vIndex, textNeu, vorgangNr)
                    End If
                End If
            Next
        End If
        If aktiverArbeitsplatz Then
            Monitor.Tabelleaktualisieren()
        End If
    End Sub

    ''' <summary>
    ''' Handles changes in both kinds of combo box and works from ActiveControl, the box the user is
    ''' editing, rather than from sender.
    ''' </summary>
    Private Sub aktualisieren(sender As Object, e As EventArgs)
        Dim textvorgang As String
        If ActiveControl.Name Like "*cbtext*" Then
            ActiveControl.BackColor = DefaultBackColor
            Dim vorgangsbox As ComboBox
            ' The sibling category box is found by swapping the name suffix.
            vorgangsbox = plStoerungen.Controls(Replace(ActiveControl.Name, "cbtext", "cbvorgang"))
            textvorgang = ActiveControl.Text
            ' Fixed reasons map to fixed categories: unjustified to index 3, the three "other"
            ' entries to indexes 2, 1 and 0.
            If textvorgang = unbegruendetStr Then
                vorgangsbox.SelectedIndex = 3
            ElseIf textvorgang = sonstgeplanterStillstandStr Then
                vorgangsbox.SelectedIndex = 2
            ElseIf textvorgang = sonsttechnischeStoerStr Then
                vorgangsbox.SelectedIndex = 1
            ElseIf textvorgang = sonstorganisatStoerStr Then
                vorgangsbox.SelectedIndex = 0
            Else
                ' Any other reason takes its category from the team's reason list, looked up by
                ' the team label and the chosen text; its Stoertyp is a category number, so one is
                ' subtracted.
                vorgangsbox.SelectedIndex = CType(NG_StoergrundlisteTableAdapter.GetZeileStoergrund(lblTeam.Text, ActiveControl.Text).Rows(0)("Stoertyp"), Byte) - 1
            End If
        Else
            If TypeOf ActiveControl Is ComboBox Then
                plStoerungen.Controls(Replace(ActiveControl.Name, "cbvorgang", "cbtext")).BackColor = DefaultBackColor
            End If
            ' Pause and no-production categories clear the reason, and no production also shows a
            ' red warning, because saving with category 6 deletes the entry.
            If ActiveControl.Text = PauseStr Or ActiveControl.Text = keineProdStr Then
                plStoerungen.Controls(Replace(ActiveControl.Name, "cbvorgang", "cbtext")).Text = ""
                If ActiveControl.Text = keineProdStr Then
                    plStoerungen.Controls(Replace(ActiveControl.Name, "cbvorgang", "cbtext")).BackColor = Color.Red
                    plStoerungen.Controls(Replace(ActiveControl.Name, "cbvorgang", "cbtext")).Text = "Dieser Takt wird unwiederruflich gelöscht!"
                End If
            ElseIf ActiveControl.Name <> "btnzurueck" Then
                plStoerungen.Controls(Replace(ActiveControl.Name, "cbvorgang", "cbtext")).Text = unbegruendetStr
            End If
        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.hersteller.example")
    End Sub

End Class
