' Prepares the monitor form when it loads and holds a small hex-to-text helper. The load handler
' first adapts the layout to the screen size, then looks up a settings row for this machine's
' name. Without that row it shows only the background logo and a few buttons, then returns. With
' it, it loads the team's state into shared fields (ZeileEinst, TeamID, Schichtaktuell, IP,
' ProdModi and the signal channels), fills the lists, configures controls per production mode,
' checks the channel settings, prepares the output module and starts the shift-model timer. Every
' failed check exits early, so the steps after it never run for that load.
Imports System.Text

Partial Public Class Monitor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses Show rather than ShowDialog, so the click returns at once and the monitor stays usable
    ''' while Schichtauswahl is open.
    ''' </summary>
    Private Sub btnSchichtStart_Click(sender As Object, e As EventArgs) Handles btnSchichtStart.Click

        Schichtauswahl.Show()

    End Sub

    ''' <summary>
    ''' The order matters: layout changes come first, then the database lookups, and the later
    ''' control positions depend on positions set earlier.
    ''' </summary>
    Private Sub Monitor_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Makes the form a child of NGMain, whose screen is also measured by every size check
        ' below.
        MdiParent = NGMain

        ' Stays hidden unless the team has a scale row further down, and even then only when the
        ' ButtonWaage setting is on.
        btnwaage.Visible = False

        ' The width checks add up rather than exclude each other. A 1280 px screen gets only this
        ' block, while a 1024 px screen gets this one, the 1100 block and the 1200 legend change.
        If Screen.FromControl(NGMain).Bounds.Size.Width < 1550 Then                 'size if screen is small
            chMonitor.Top += 45
            chMonitor.Height -= 45
            pbLogo.Top += 45
            Label5.Location = New Point(533, 55)
            lblNG.Location = New Point(650, 55)
            cbWerkstueck.Location = New Point(750, 55)                 ' neu verschieben
            ' Keeps the combo box's right edge 20 px inside the screen. At a width of 1366 it
            ' becomes 596 px wide and ends at 750 + 596 = 1346.
            cbWerkstueck.Width = Screen.FromControl(NGMain).Bounds.Size.Width - 770                 ' zu breit
        End If
        If Screen.FromControl(NGMain).Bounds.Size.Width < 1100 Then
            lblDatum.Location = New Point(820, 17)                  'Datum nach links verschieben
            Label3.Location = New Point(921, 17)
            lblSchicht.Location = New Point(993, 17)
            pbarTaktzeit.Width = 170
            chbganzeSchicht.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
            chbStueckanzeige.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Bold)
        End If

        If Screen.FromControl(NGMain).Bounds.Size.Width < 1200 Then                 'Größe, bei der der ChartLegendenstyle umgestellt wird
            chMonitor.Legends("Legend1").LegendStyle = DataVisualization.Charting.LegendStyle.Column
        End If
        ' On short screens the list is shortened and the controls below it move up by 60 px;
        ' chbStoerungfix moves by 63 px.
        If Screen.FromControl(NGMain).Bounds.Size.Height < 865 Then
            lvTakt.Height = 148                                 'lvTakt kleiner
            lblEinheit.Top -= 60                                'Labels obenhoch schieben
            lblStueck.Top -= 60
            lblStoergr.Top -= 60
            cbStoergrund.Top -= 60
            cbStoertyp.Top -= 60
            chbStoerungfix.Top -= 63

            ' These positions are taken from btnzurueck's current Y, so moving btnzurueck in the
            ' designer moves them as well.
            btnminus.Location = New Point(12, btnzurueck.Location.Y + 87)
            btnplus.Location = New Point(140, btnzurueck.Location.Y + 87)
            lblMA.Location = New Point(30, btnzurueck.Location.Y + 60)
            lblMA.BackColor = PictureBox1.BackColor
            lblMAAnz.Location = New Point(72, btnzurueck.Location.Y + 87)

        End If

        Dim SchichtmodellPCName As Boolean = False ' Schichtmodell aus Einstellungen
        Dim hatzeilen As Boolean = False
        ' The date shown and StartTag come from the database clock, not the local clock.
        Dim jetzt As DateTime = DatumZeitTableAdapter.GetDatumZeit().Value
        Dim jetzt2 As DateTime = Now
        lblDatum.Text = jetzt.ToString("dd.MM.yyyy")            ' Datum anzeigen
        chMonitor.Series("SOLLprodZeit").LegendText = My.Resources.ProjektStrings.SOLLprodZeitStr
        chMonitor.Series("ISTprodZeit").LegendText = My.Resources.ProjektStrings.ISTprodZeitStr
        chMonitor.ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.EinsatzzeitStr
        chMonitor.ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.prodZeitStr & " [min]"
        ' When the query returns "JA", the piece display is switched on and the axis title set
        ' just above is replaced with "Stück".
        If Login_NG.Abfrage_Spalte("NG_Einstellungen", "TaktSchnitt") = "JA" Then
            chbStueckanzeige.Visible = True
            chbStueckanzeige.Checked = True
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "Stück"
        End If
        ' Uses And, so the column query runs even when the Tagebuch setting is off; the button
        ' appears only if both conditions hold.
        If Login_NG.Abfrage_Spalte("NG_Tagebuch", "Datum") = "JA" And My.Settings.Tagebuch Then
            btnBemerkung.Visible = True
        End If

        StartTag = jetzt
        ' Local clock minus database clock. Example: local 08:00:05 and database
        ' 08:00:00 give 00:00:05. The dates are kept, so clocks on either side of midnight
        ' still give a small difference.
        Zeitdifferenz = jetzt2.Subtract(jetzt)

        ' Whether a row exists for Environment.MachineName decides between the logo-only view and
        ' the full team view below.
        Dim tblZeile As DataTable = NG_EinstellungenTableAdapter.GetZeilePCName(Environment.MachineName)      'Bildschirm erkennen um Teamnamen festzulegen 
        If tblZeile.Rows.Count > 0 Then
            SchichtmodellPCName = True
        Else
            SchichtmodellPCName = False
        End If

        ' LOGO.jpg is read relative to the current working directory; any failure to load it hides
        ' both logo boxes instead of stopping the load.
        Try

            Dim origBitmap As Drawing.Bitmap = CType(System.Drawing.Image.FromFile("LOGO.jpg", True), Drawing.Bitmap)
            pbLogo.Image = origBitmap
            pbLogo.Visible = True

            If Not SchichtmodellPCName Then
                pbLogoHG.Parent = pbHintergrund
                pbLogoHG.Location = New Point(20, 20)
                ' The background logo takes a third of the background width, and its height keeps
                ' the image's aspect ratio. For example, a 900 px wide background and a 300×100
                ' image give 300×100. If the height goes over the background height minus 200, the
                ' height is capped there and the width is recomputed from the ratio.
                pbLogoHG.Width = pbHintergrund.Width / 3
                pbLogoHG.Height = pbLogoHG.Width * origBitmap.Height / origBitmap.Width
                If pbLogoHG.Height > pbHintergrund.Height - 200 Then
                    pbLogoHG.Height = pbHintergrund.Height - 200
                    pbLogoHG.Width = pbLogoHG.Height * origBitmap.Width / origBitmap.Height
                End If

                pbLogoHG.Image = origBitmap

                pbLogoHG.Visible = True
            End If

        Catch ex As Exception
            pbLogo.Visible = False
            pbLogoHG.Visible = False
        End Try

        ' In piece-display mode 2 the unit and piece labels are hidden for every team.
        If My.Settings.Stueckanzeige_Modus = 2 Then

            lblEinheit.Visible = False
            lblStueck.Visible = False
        End If

        ' The logo-only view hides the production controls and stacks the remaining buttons from y
        ' = 12 in 60 px steps, depending on which of them are visible.
        If SchichtmodellPCName = False Then                                 ' Ist das Schichtmodell fürs Team hinterlegt?   Bild statt Takformen
            btnStoeruebersicht.Visible = False
            btnSchichtStart.Visible = False
            btnPause.Visible = False
            btnSchichtEnde.Visible = False
            lblISTNG.Visible = False

            lblDatum.Visible = False
            lblNG.Visible = False
            lblNGIST.Visible = False
            lblproduktiv.Visible = False
            lblSchicht.Visible = False
            lblStoergr.Visible = False
            lblStueck.Visible = False
            lblTeamName.Visible = False
            chbganzeSchicht.Visible = False
            chbStueckanzeige.Visible = False
            chbStoerungfix.Visible = False
            cbStoergrund.Visible = False
            cbStoertyp.Visible = False
            cbWerkstueck.Visible = False
            chMonitor.Visible = False
            pbLogo.Visible = False
            pbproduktiv.Visible = False

            Label3.Visible = False
            Label4.Visible = False
            Label5.Visible = False
            lblEinheit.Visible = False
            lvTakt.Visible = False

            btnMAuebersicht.Visible = False
            btnStoerneu.Visible = False
            btnStorno.Visible = False
            btnTaktstart.Visible = False
            btnBemerkung.Size = New Size(186, 54)
            btnBemerkung.BackColor = SystemColors.Control

            pbHintergrund.Visible = True
            If btnAuswertungen.Visible = True Then
                btnAuswertungen.Location = New Point(12, 12)
                btnEinstellungen.Location = New Point(12, 72)
                If btnBemerkung.Visible = True Then
                    btnzurueck.Location = New Point(12, 192)
                    btnBemerkung.Location = New Point(12, 132)
                Else
                    btnzurueck.Location = New Point(12, 132)
                End If
            Else
                btnEinstellungen.Location = New Point(12, 12)
                If btnBemerkung.Visible = True Then
                    btnzurueck.Location = New Point(12, 132)
                    btnBemerkung.Location = New Point(12, 72)
                Else
                    btnzurueck.Location = New Point(12, 72)
                End If

            End If

            ' Command returns the program's command-line arguments; if the first ";"-separated
            ' part is "Auswertungen", the evaluation overview opens at once.
            If Command.Split(";")(0) = "Auswertungen" Then
                AuswertungenUebersicht.Show()
            End If

            ' Returning here skips the channel checks, the module setup and the shift-model timer
            ' for machines without a team row.
            Exit Sub
        End If

        'Schichtmodell ist hier sicher vorhanden

        If Not My.Settings.Stoergrund_beib Then                 'Möglichkeit zu Störung beibehalten ausschalten
            chbStoerungfix.Visible = False
        End If
        If Not My.Settings.Takt_manuell_starten Then            'Möglichkeit zu Taktstart ausschalten
            btnTaktstart.Visible = False
        End If

        ' Rows(0) exists here because the branch above returns when the same query finds no row.
        ZeileEinst = NG_EinstellungenTableAdapter.GetZeilePCName(Environment.MachineName).Rows(0)    ' Einstellung des Teams herausfinden und (für alle) aufschreiben
        ' Produktionsmodus is called before ProdModi is read in the Select Case below; for a team
        ' with a scale, ProdModi is overwritten with 0 further down.
        Produktionsmodus()

        lblTeamName.Text = ZeileEinst("TeamName").ToString
        TeamID = CInt(ZeileEinst("IDNummer"))
        lblNG.Text = ZeileEinst("Nutzungsgrad").ToString & " %"
        ' A negative Nutzungsgrad hides both the value label and its caption Label5.
        If CDec(ZeileEinst("Nutzungsgrad")) < 0 Then
            lblNG.Visible = False
            Label5.Visible = False
        End If
        NG_EinstellungenTableAdapter.UpdateStatus(1, ZeileEinst("TeamName").ToString)             'Status= Team online
        einfacheSGEIngabe = CBool(ZeileEinst("einfacheSGEingabe"))
        ' A last history row from today with Tagwechsel = 0 resumes that row's shift number. A row
        ' with a day change, or no row at all, gives shift 0.
        Dim Zeile3 As DataTable = NG_HistorieTableAdapter.GetletzteZeileHeute(lblTeamName.Text)       ' alte Daten des Teams aus Datenbank holen
        If Zeile3.Rows.Count > 0 Then
            If CInt(Zeile3.Rows(0)("Tagwechsel")) = 0 Then                                                            ' Schicht von heute
                Schichtaktuell = CInt(Zeile3.Rows(0)("Schicht"))
            Else
                Schichtaktuell = 0
            End If
        Else
            Schichtaktuell = 0
        End If
        ' A DBNull address becomes an empty string, so later code reading IP always gets a string.
        If Not IsDBNull(ZeileEinst("IPAdresse")) Then   'Feld IP Adresse ist gefüllt
            IP = ZeileEinst("IPAdresse").ToString
        Else
            IP = ""
        End If

        ' Index 3 needs at least four items already in cbStoertyp; otherwise the assignment throws
        ' ArgumentOutOfRangeException.
        cbStoertyp.SelectedIndex = 3
        NG_EinstellungenTableAdapter.UpdateaktStoerung(cbStoergrund.Text, lblTeamName.Text)

        Dim TeamZeile As DataRow      ' Liste aus DB holen für team auslesen
        ' The team's own reasons come first, followed by the general reasons; the "no production"
        ' entry is added only when the keineProd setting is on.
        For Each TeamZeile In NG_StoergrundlisteTableAdapter.GetTeamZeilen(lblTeamName.Text)
            cbStoergrund.Items.Add(TeamZeile("Stoergrund"))
        Next
        cbStoergrund.Items.Add(My.Resources.ProjektStrings.sonsttechnischeStoerStr)
        cbStoergrund.Items.Add(My.Resources.ProjektStrings.sonstorganisatStoerStr)
        cbStoergrund.Items.Add(My.Resources.ProjektStrings.sonstgeplanterStillstandStr)
        If My.Settings.keineProd Then
            cbStoergrund.Items.Add(My.Resources.ProjektStrings.keineProdStr)
        End If



        ' The team's workpieces are added after this line, so index 0 refers to an item that
        ' already exists in the designer list.
        cbWerkstueck.SelectedIndex = 0                              ' Ersten Eintrag vor aktivieren

        Dim TeamZeileWerk As DataRow      ' Liste aus DB holen für team auslesen
        For Each TeamZeileWerk In NG_WerkstueckdatenTableAdapter.GetTeamZeilen(lblTeamName.Text)
            cbWerkstueck.Items.Add(TeamZeileWerk("Werkstueck"))
        Next

        ' The scale lookup runs only when the Waage_Einstellungen table is reported as present
        ' ("JA").
        If Login_NG.Abfrage_Spalte("Waage_Einstellungen", "IDNummer") = "JA" Then
            Dim TeamZeilenWaage As Tuning_DatenbankDataSet.Waage_EinstellungenDataTable
            TeamZeilenWaage = Waage_EinstellungenTableAdapter.GetZeileWaage(lblTeamName.Text)

            If TeamZeilenWaage.Rows.Count > 0 Then
                ' Hidden for a team with a scale only: a team without one keeps its employee
                ' overview, without which no shift of modes 4 to 6 can start.
                btnMAuebersicht.Visible = False
                ' The button is added to the form's controls at run time and placed according to
                ' the screen height checked below.
                Me.Controls.Add(btnwaage)
                With btnwaage
                    .BackgroundImage = My.Resources.Resources.Symbol_Waage_rot
                    .BackgroundImageLayout = ImageLayout.Zoom
                    .Name = "btnWaage"
                    ' Below 1000 px height, the logo is hidden, two other controls move down 267
                    ' px, and the scale button sits 130 px below btnzurueck.
                    If Screen.FromControl(NGMain).Bounds.Size.Height < 1000 Then               ' Bei HD Auflösung
                        LogoPictureBox.Visible = False
                        lblVersion.Top += 267
                        pbBrasanex.Top += 267
                        .Location = New Point(31, btnzurueck.Location.Y + 130)
                    Else
                        .Location = New Point(300, 700)                                         ' Position der waage
                    End If
                    .Size = New Size(150, 150)
                    If My.Settings.ButtonWaage Then
                        .Visible = True
                    Else
                        .Visible = False
                    End If
                    ' The button starts disabled and is brought in front of overlapping controls;
                    ' Waage_verbinden is called afterwards.
                    .Enabled = False
                    .BringToFront()
                End With
                AddHandler btnwaage.Click, AddressOf btnWaage_click
                ' Forces mode 0 for teams with a scale, whatever Produktionsmodus set.
                ProdModi = 0

                Waage_verbinden()
            End If


        End If
        Select Case ProdModi
            Case 0 To 3
                btnMAuebersicht.Visible = False
                MA_Anzahl = 1
                If Login_NG.Abfrage_Spalte("NG_Einstellungen", "MASoll") = "JA" Then
                    ' Reads MASoll from the team's first row. The staff counter is shown only when
                    ' MASoll is under 100.
                    Dim MASoll As Integer = CInt(NG_EinstellungenMATableAdapter.GetZeileTeam(lblTeamName.Text).Rows(0)("MASoll"))
                    If MASoll < 100 Then
                        btnminus.Visible = True
                        btnplus.Visible = True
                        lblMA.Visible = True
                        lblMAAnz.Visible = True
                        Dim ZeileHist As New DataTable
                        If NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows.Count > 0 Then
                            lblMAAnz.Text = NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows(0)("Mitarbeiter").ToString
                            If MASoll > 0 And MASoll < 100 Then
                                ' For example, a last row with 3 staff and MASoll 5 shows "3/5",
                                ' and MA_Anzahl is taken from the part before "/", giving 3. With
                                ' MASoll 0 the text stays "3".
                                lblMAAnz.Text = lblMAAnz.Text & "/" & MASoll.ToString
                            End If
                            MA_Anzahl = CInt(Split(lblMAAnz.Text, "/")(0))

                        Else
                            MA_Anzahl = 1
                        End If
                    End If
                End If

                If ProdModi <> 2 Then pbarTaktzeit.Visible = True

                If ProdModi = 2 Then
                    ' In mode 2 a Taktzeit above 1 switches the unit label to the configured unit
                    ' and sets ModiLaufm.
                    If CDec(ZeileEinst("Taktzeit")) > 1 Then
                        lblEinheit.Text = My.Settings.Einheit ' Einheit "m"
                        ModiLaufm = True
                    End If
                    If My.Settings.Zusatzzeit_Dauersignal > 0 Then
                        ' The setting is in seconds, so 5 becomes an interval of 5000 ms; a value
                        ' of 0 leaves the timer's interval unchanged.
                        Timer_Zusatzzeit.Interval = My.Settings.Zusatzzeit_Dauersignal * 1000
                    End If

                End If

            Case 4 To 5
                pbarTaktzeit.Visible = True
            ' Mode 6 hides the disruption controls and reuses the NG label and list to compare
            ' against planned time.
            Case 6
                pbproduktiv.Visible = False
                lblproduktiv.Visible = False
                lblStoergr.Visible = False
                cbStoergrund.Visible = False
                cbStoertyp.Visible = False
                chbStoerungfix.Visible = False
                lblISTNG.Text = "Leistungsvergleich" & Environment.NewLine & "zur Planzeit:"
                lblNGIST.Location = New Point(240, 90)
                lvTakt.Location = New Point(248, 150)
                lvTakt.Size = New Size(234, 260)
                lvTakt.Columns(0).Text = "Planzeit"

        End Select

        ' Settings 1 to 8 map to channel indexes 0 to 7; any other value shows a message and stops
        ' the load before the module setup and the timer.
        If My.Settings.SignalChannel > 0 And My.Settings.SignalChannel < 9 Then
            SignalChannel = My.Settings.SignalChannel - 1
        Else
            MsgBox("Für den Channel des Signaleinganges des Modules wurde ein Wert außerhalb des gültigen Bereiches eingegeben. " _
                   & "Wert muss zwischen 1 und 8 sein!" & vbNewLine & "Bitte Wert ändern und Programm neu starten.", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        If My.Settings.SignalSchlechtCh > 0 And My.Settings.SignalSchlechtCh < 9 Then
            Signalschlecht = My.Settings.SignalSchlechtCh - 1
        Else
            MsgBox("Für den Channel des Signaleinganges für Schlechtteile des Modules wurde ein Wert außerhalb des gültigen Bereiches eingegeben. " _
                   & "Wert muss zwischen 1 und 8 sein!" & vbNewLine & "Bitte Wert ändern und Programm neu starten.", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If

        If ProdModi = 2 Then
            ' In VB, And binds tighter than Or, so this reads as (1 to 8) or 99. A value of 99
            ' gives SignalStueck = 98. Outside mode 2, SignalStueck keeps whatever value it
            ' already had.
            If My.Settings.SignalStkChannel > 0 And My.Settings.SignalStkChannel < 9 Or My.Settings.SignalStkChannel = 99 Then
                SignalStueck = My.Settings.SignalStkChannel - 1
            Else
                MsgBox("Für den Channel des Signaleinganges zur Stückzählung des Modules wurde ein Wert außerhalb des gültigen Bereiches eingegeben. " _
                   & "Wert muss zwischen 1 und 8 sein; oder 99 für 'keine Funktion'!" & vbNewLine & "Bitte Wert ändern und Programm neu starten.", MsgBoxStyle.OkOnly, "Achtung")
                Exit Sub
            End If
        End If

        ' Compares the zero-based indexes, so settings 3 and 3 both give 2 and are rejected.
        If SignalChannel = Signalschlecht Or SignalChannel = SignalStueck Or Signalschlecht = SignalStueck Then
            MsgBox("Für die verschiedenen Signaleingänge des Modules wurden gleiche Wert eingegeben. " _
                   & "Werte müssen unterschiedlich sein!" & vbNewLine & "Bitte Wert ändern und Programm neu starten.", MsgBoxStyle.OkOnly, "Achtung")
            Exit Sub
        End If
        If btnMAuebersicht.Visible = False Then
            ' With the staff overview hidden, the remark button moves into its place.
            btnBemerkung.Location = New Point(btnMAuebersicht.Location.X, btnMAuebersicht.Location.Y)
        End If

        If ProdModi = 1 Or ProdModi = 2 Or ProdModi = 4 Or ProdModi = 0 Then        'alle Modi wo Signaleingang gebraucht wird.

            Modul_bestimmen()
            ' Runs only when Modul_bestimmen leaves Ausgangsmodul above 0; the calls pass 1 for
            ' index 0 and 0 for indexes 1 to 3.
            If Ausgangsmodul > 0 Then
                DELib.DapiDOSet1(Ausgangsmodul, 0, 1)
                DELib.DapiDOSet1(Ausgangsmodul, 1, 0)
                DELib.DapiDOSet1(Ausgangsmodul, 2, 0)
                DELib.DapiDOSet1(Ausgangsmodul, 3, 0)
            End If
        End If

        ' The count includes this process, so 2 means one other instance is running; the warning
        ' does not stop the load.
        Dim Laenge As Integer = Process.GetProcessesByName("NG-Monitor").Length

        If Laenge > 1 Then MsgBox("Das Programm ist bereits " & CStr(Laenge) & " mal geöffnet. " _
                                  & "Dies kann zu Fehlern in der Aufzeichnung führen.", MsgBoxStyle.OkOnly, "Achtung")

        'Schichtmodul finden

        produktiv = False
        ' The manual model needs no lookup; any other name must match a Schichtname row. If none
        ' matches, the shift buttons are disabled and the timer is never started.
        If ZeileEinst("Schichtmodell").ToString <> "manuelles Schicht-Start/Ende" Then
            For Each Zeile As DataRow In NG_SchichtmodelleTableAdapter.GetData.Rows
                If Zeile.Item("Schichtname").ToString = ZeileEinst("Schichtmodell").ToString Then
                    hatzeilen = True
                    Exit For
                End If

            Next
            If Not hatzeilen Then
                MsgBox("Das hinterlegte Schichtmodell existiert nicht mehr. " & "Bitte ein anderes Schichtmodell auswählen!", MsgBoxStyle.OkOnly, "Achtung")
                btnStoeruebersicht.Enabled = False
                btnSchichtStart.Enabled = False
                Exit Sub
            End If
            ' The shift times are loaded before the timer is enabled, and the whole-shift checkbox
            ' appears only in this case.
            SchichtZeiten = NG_SchichtmodelleTableAdapter.GetSchichtmodell(ZeileEinst("Schichtmodell").ToString)
            chbganzeSchicht.Visible = True
            TimerSchichtmodell.Enabled = True                   'Schicht Modell Timer starten


        End If


        ' Forces a repaint after all the position and visibility changes.
        Me.Refresh()

    End Sub
    ''' <summary>
    ''' Turns each pair of hex digits into one character with Chr, so "41" becomes "A". For an odd
    ''' length, the last digit is ignored ("414" gives "A"), and a non-hex pair throws
    ''' FormatException.
    ''' </summary>
    Public Function HexToString(ByVal hex As String) As String
        Dim str As New StringBuilder(hex.Length \ 2)
        For i As Integer = 0 To hex.Length - 2 Step 2
            str.Append(Chr(Convert.ToByte(hex.Substring(i, 2), 16)))
        Next
        Return str.ToString()
    End Function

End Class
