' Draws a per-shift chart for one team that compares the target time or piece count accumulated
' from the team's history with what was actually produced. It also shows the resulting utilization
' percentage and the current status colour. The refresh handler is the only routine that fills the
' chart. It reads the team settings and the current history, or older tables when the current
' history has no rows, and walks the rows in time order. For a running shift it extends both
' curves up to the present and can project the target to the shift end, then hands the live status
' and elapsed seconds to NG_Anzeige. The print, preview, checkbox and F5 handlers all call that
' refresh first.
Imports System.Math
Imports System.Drawing.Printing
Imports System.ComponentModel

Public Class Schichtdiagramm
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub


    ''' <summary>
    ''' Per-team limits for planned standstills (columns Stoergrund and maxgeplant, in minutes),
    ''' filled by each refresh and read again by NG_Anzeige, so NG_Anzeige depends on a refresh
    ''' having run before it.
    ''' </summary>
    Dim TabellegeplStill As New DataTable

    ''' <summary>
    ''' Modus of the last history row handled by the refresh loop. The final row is never skipped,
    ''' so this ends up as the last row's Modus and decides the live extension and the percentage
    ''' formula in NG_Anzeige.
    ''' </summary>
    Dim Modustemp As Integer


    ''' <summary>
    ''' Builds the form: logo, chart texts, the teams the current rights allow, the database date
    ''' and piece mode. When opened from the overview other than by its diagram button, it
    ''' preselects that team's latest shift and draws at once.
    ''' </summary>
    Private Sub Schichtdiagramm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MdiParent = NGMain

        Dim TabelleNGEinstell As New DataTable

        Dim Bild As System.Drawing.Bitmap

        ' Loads the logo from the working directory; any failure, such as a missing or unreadable
        ' file, just hides the picture box.
        Try
            Bild = Drawing.Bitmap.FromFile("LOGO.jpg", True)
            pbLogo.Image = Bild
            pbLogo.Visible = True
        Catch ex As Exception
            pbLogo.Visible = False
        End Try

        chMonitor.Series("SOLLprodZeit").LegendText = My.Resources.ProjektStrings.SOLLprodZeitStr
        chMonitor.Series("ISTprodZeit").LegendText = My.Resources.ProjektStrings.ISTprodZeitStr
        chMonitor.ChartAreas("ChartArea1").AxisX.Title = My.Resources.ProjektStrings.EinsatzzeitStr
        chMonitor.ChartAreas("ChartArea1").AxisY.Title = My.Resources.ProjektStrings.prodZeitStr + " [min]"

        ' Users who are neither admin nor "alle" see either the active teams of their group, or
        ' only the team whose name equals their rights string. Admins see every configured team.
        If NGMain.Rechte <> "AdminRecht" And NGMain.Rechte <> My.Resources.ProjektStrings.alleStr Then
            If NGMain.BereichGruppe = True Then 'Bereichsauswahl
                TabelleNGEinstell = NG_EinstellungenTableAdapter.GetZeilenaktiveGruppe(NGMain.Rechte)
                For Each Zeile As DataRow In TabelleNGEinstell.Rows
                    cbTeamName.Items.Add(Zeile("TeamName"))
                Next
            Else
                cbTeamName.Items.Add(NGMain.Rechte)
            End If
        Else 'Admin
            For Each Zeile As DataRow In NG_EinstellungenTableAdapter.GetData.Rows
                cbTeamName.Items.Add(Zeile("TeamName"))
            Next
        End If

        dtpDatum.Value = DatumZeitTableAdapter.GetDatum

        ' With piece mode enabled, the checkbox is checked here. Its CheckedChanged handler does
        ' not refresh, because the checkbox is not the active control during Load.
        If Login_NG.Abfrage_Spalte("NG_Einstellungen", "TaktSchnitt") = "JA" Then
            chbStueckanzeige.Visible = True
            chbStueckanzeige.Checked = True
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "Stück"
        End If

        If AuswertungenUebersicht.ActiveControl.Name <> "btnDiagramm" Then
            Dim TabelleHIst As New DataTable
            Dim HistId As Integer = 0

            ' Text cannot be set to an arbitrary value while the combo box is a DropDownList, so
            ' the style is switched temporarily and then restored.
            cbTeamName.DropDownStyle = ComboBoxStyle.DropDown
            cbTeamName.Text = AuswertungenUebersicht.NameTeam
            cbTeamName.DropDownStyle = ComboBoxStyle.DropDownList

            HistId = MaxiDsTableAdapter.GetMaxIDTeamHist(cbTeamName.Text)
            If HistId > 0 Then
                TabelleHIst = NG_HistorieTableAdapter.GetZeileIDNummer(HistId)
                ' If the team's newest history record carries today's database date, the picker
                ' moves back by its Tagwechsel days and takes its shift. For example, Tagwechsel 1
                ' shows the shift that began yesterday.
                If CDate(TabelleHIst.Rows(0)("Datum")) = DatumZeitTableAdapter.GetDatum Then
                    dtpDatum.Value = dtpDatum.Value.AddDays(CInt(TabelleHIst.Rows(0)("Tagwechsel")) * -1)
                    nudSchicht.Text = TabelleHIst.Rows(0)("Schicht").ToString
                End If
            End If

            btnaktualisieren_Click(Nothing, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds both series from the chosen team, date and shift. The SOLL series accumulates
    ''' target minutes (or pieces) from elapsed time times Nutzungsgrad, minus the planned share of
    ''' standstills. The IST series accumulates productive minutes (or counted pieces). Ends by
    ''' updating the summary labels through NG_Anzeige.
    ''' </summary>
    Private Sub btnaktualisieren_Click(sender As Object, e As EventArgs) Handles btnaktualisieren.Click

        Dim SerieSoll As String = "SOLLprodZeit"
        Dim SerieIst As String = "ISTprodZeit"
        Dim DatenListe As DataTable
        Dim ZeitstempelIST As Date
        Dim ISTNGsumme As Decimal = 0
        Dim ZeitstempelZeile As Date
        Dim prodZeitIst As Decimal
        Dim prodZeit As Decimal
        ' A marker date meaning no row has been handled yet. While it stands, prodZeit is not
        ' recomputed, so the first row adds nothing because prodZeit starts at 0.
        Dim StoerungDauer As Date = "01.01.2000 12:00:00.00"
        Dim Stoerzeit As Decimal
        Dim Punktindex As Integer
        Dim Punktfarbe As Color
        ' Database "now". It is used for the live extension of a running shift and for the
        ' shift-end projection.
        Dim ZeitstempelAkt As Date = DatumZeitTableAdapter.GetDatumZeit.Value
        Dim ZeitstempelNachtrag As Date = ZeitstempelAkt
        ' Stays 1 unless the selected shift holds the team's newest record. In that case it
        ' becomes the team's live status (compared with 2, 3 and 4 further down).
        Dim aktStatus As Integer = 1
        ' True while the data comes from the older tables. Only the current history gets the live
        ' extension, and NG_Anzeige picks its totals source from this flag.
        Dim HistAlt As Boolean = True
        Dim ZeitabTakt As Decimal
        Dim TaktSchnitt As Decimal
        Dim ZeileEinstell As DataRow
        Dim SchichtmodellVorhanden As Boolean = False
        Dim TabelleSchichtmodell As New DataTable
        Dim TabelleStoergruende As New DataTable
        Dim Nutzungsgrad As Decimal
        Dim HistID As Integer = 0
        Dim VorherProduktiv As Boolean = False

        ' Points and labels are reset before the team check, so an empty selection leaves a
        ' cleared chart rather than stale data.
        chMonitor.Series(SerieSoll).Points.Clear()
        chMonitor.Series(SerieIst).Points.Clear()

        pbproduktiv.BackColor = Color.Gray
        lblNGIST.Text = "00,00 %"
        lblStueck.Text = "0"
        lblNG.Text = "0 %"
        lblwekstueck.Visible = False

        If cbTeamName.Text = "" Then
            MsgBox("Bitte einen Arbeitsplatz auswählen!", , "Achtung")
            Exit Sub
        End If


        ZeileEinstell = NG_EinstellungenTableAdapter.GetZeileTeam(cbTeamName.Text).Rows(0)
        chbganzeSchicht.Visible = False
        ' A shift model is used only when the team names one that really exists in the model list.
        ' Only then can the whole-shift checkbox appear and the shift-end projection run.
        If ZeileEinstell("Schichtmodell").ToString <> "manuelles Schicht-Start/Ende" Then
            For Each Zeile As DataRow In NG_SchichtmodelleTableAdapter.GetData.Rows
                If Zeile("Schichtname").ToString = ZeileEinstell("Schichtmodell").ToString Then
                    SchichtmodellVorhanden = True
                    Exit For
                End If
            Next
            If SchichtmodellVorhanden = True Then
                TabelleSchichtmodell = NG_SchichtmodelleTableAdapter.GetSchichtmodell(ZeileEinstell("Schichtmodell").ToString)
                chbganzeSchicht.Visible = True
            End If
        End If




        ' The current history is tried first. With no rows, the older data is read instead: plain
        ' rows for the time chart, or rows with TaktSchnitt when piece mode is available. Without
        ' any rows the refresh stops with a message.
        DatenListe = NG_HistorieTableAdapter.Get_IST_Verlauf(nudSchicht.Text, dtpDatum.Value.Date, cbTeamName.Text)
        If DatenListe.Rows.Count = 0 Then
            DatenListe = New DataTable
            If chbStueckanzeige.Visible = False Then
                DatenListe = SQL_Abfragen.SQL_Anweisung(SQL_Abfragen.TextVerlauf, dtpDatum.Value.Date, cbTeamName.Text, nudSchicht.Text)
            Else
                DatenListe = NG_Historie_ALT_TaktSchnittTableAdapter.GetTabellemitTaktSchnittALT(nudSchicht.Text, dtpDatum.Value.Date, cbTeamName.Text)
            End If
            If DatenListe.Rows.Count = 0 Then
                MsgBox("Für diese Angaben sind keine Daten vorhanden!", , "Info")
                Exit Sub
            End If
            TabelleStoergruende = SQL_Abfragen.SQL_Anweisung(SQL_Abfragen.TextStoerungen, dtpDatum.Value.Date, cbTeamName.Text, nudSchicht.Text)
        Else
            HistAlt = False
            TabelleStoergruende = NG_StoergruendeFilter_BeideTableAdapter.GetStoergruendeHist(CByte(nudSchicht.Text), cbTeamName.Text, dtpDatum.Value.Date)
            ' Piece mode needs the TaktSchnitt column, so the current history is re-read through
            ' the adapter that supplies it.
            If chbStueckanzeige.Visible = True Then
                DatenListe = New DataTable
                DatenListe = NG_Historie_TaktSchnittTableAdapter.GetTabellemitTaktSchnitt(nudSchicht.Text, dtpDatum.Value.Date, cbTeamName.Text)
            End If
        End If
        TabellegeplStill.Clear()
        TabellegeplStill = NG_StoergrundlisteTableAdapter.Getmaxgeplant(cbTeamName.Text)

        'Störgründe
        Dim IntZaehl As Integer = 1
        ' Walks the disruption totals from the last row backwards and fills at most three label
        ' pairs, lblDauer1/lblStoer1 to lblDauer3/lblStoer3. SummeZeit is in seconds, so 330 shows
        ' as 5.50 min. with the culture's decimal separator.
        For int As Integer = TabelleStoergruende.Rows.Count - 1 To 0 Step -1
            plganzesBild.Controls("lblDauer" & IntZaehl).Text = (CDbl(TabelleStoergruende.Rows(int)("SummeZeit")) / 60).ToString("0.00") + " min."
            plganzesBild.Controls("lblStoer" & IntZaehl).Text = TabelleStoergruende.Rows(int)("Text").ToString
            If IntZaehl = 3 Then
                Exit For
            Else
                IntZaehl += 1
            End If
        Next

        Nutzungsgrad = CDec(ZeileEinstell("Nutzungsgrad"))
        lblNG.Text = Nutzungsgrad.ToString + " %"

        ' Each handled row closes the interval since the previously handled row and weights it
        ' with this row's columns.
        For int As Integer = 0 To DatenListe.Rows.Count - 1
            ' Inside a run of productive rows, only the first and the last are handled; the middle
            ' rows are skipped, and the skipped span is measured in one step by the next handled
            ' row. VorherProduktiv is set only in the time chart branch, so piece mode never skips
            ' rows.
            If int < DatenListe.Rows.Count - 1 Then
                If CBool(DatenListe.Rows(int + 1)("produktiv")) = True And CBool(DatenListe.Rows(int)("produktiv")) = True And VorherProduktiv = True Then
                    Continue For
                End If
            End If
            Modustemp = DatenListe.Rows(int)("Modus")
            Stoerzeit = 0
            ' Combines the date part of Datum with the Zeit text to get the row's full timestamp.
            ZeitstempelZeile = CDate(CDate(DatenListe.Rows(int)("Datum")).ToString("dd.MM.yyyy") + " " + DatenListe.Rows(int)("Zeit").ToString)
            If StoerungDauer <> "01.01.2000 12:00:00.00" Then
                prodZeit = ZeitstempelZeile.Subtract(StoerungDauer).TotalSeconds
            End If
            ' For a disruption row whose reason has a planned limit, that many seconds are taken
            ' out of the target. A limit longer than the interval is capped to the interval.
            ' Otherwise an extra SOLL point at the limit's end, with the unchanged sum, draws a
            ' flat stretch. Example: limit 10 min, interval 900 s → flat for 600 s, then 300 s
            ' counted.
            If CByte(DatenListe.Rows(int)("Vorgang")) = 3 Then 'Störung --> Linie im Diagramm einfügen
                If TabellegeplStill.Select("Stoergrund = '" + DatenListe.Rows(int)("Text").ToString.Replace("'", "''") + "'").Length > 0 Then
                    Stoerzeit = CDec(TabellegeplStill.Select("Stoergrund = '" + DatenListe.Rows(int)("Text").ToString.Replace("'", "''") + "'")(0)("maxgeplant")) * 60
                    If Stoerzeit > 0 Then
                        If prodZeit < Stoerzeit Then
                            Stoerzeit = prodZeit
                        Else
                            chMonitor.Series(SerieSoll).Points.AddXY(StoerungDauer.AddSeconds(Stoerzeit), ISTNGsumme)
                        End If
                    End If
                End If
            End If
            StoerungDauer = ZeitstempelZeile
            ZeitstempelIST = ZeitstempelZeile

            If chbStueckanzeige.Checked = False Then 'Zeitdiagramm
                ' A Modus above 3 multiplies by the row's Mitarbeiter. Example: 600 s with
                ' Nutzungsgrad 85 and 2 workers adds 600*85/100/60*2 = 17 target minutes.
                If Modustemp > 3 Then 'Taktzeit mitberecnen
                    ' Actual time grows only for productive rows with a positive Dauer. The same
                    ' test feeds VorherProduktiv for the skipping rule above.
                    If CBool(DatenListe.Rows(int)("produktiv")) = True And CDec(DatenListe.Rows(int)("Dauer")) > 0 Then
                        prodZeitIst = prodZeitIst + ((prodZeit / 60) * CInt(DatenListe.Rows(int)("Mitarbeiter")))
                        VorherProduktiv = True
                    Else
                        VorherProduktiv = False
                    End If

                    ' Pauses (Vorgang 5) and Vorgang 11 add no target time and only recolour the
                    ' point. Every other Vorgang adds the interval minus any planned standstill.
                    If CByte(DatenListe.Rows(int)("Vorgang")) <> 5 And CInt(DatenListe.Rows(int)("Vorgang")) <> 11 Then 'kein Pause oder Vorgang 11
                        ISTNGsumme = ISTNGsumme + ((prodZeit - Stoerzeit) * Nutzungsgrad / 100 / 60 * CInt(DatenListe.Rows(int)("Mitarbeiter")))
                        Punktfarbe = Color.Teal
                    Else
                        If CByte(DatenListe.Rows(int)("Vorgang")) = 5 Then 'Pause
                            Punktfarbe = Color.Blue
                        End If
                        If CByte(DatenListe.Rows(int)("Vorgang")) = 11 Then
                            Punktfarbe = Color.DarkGray
                        End If
                    End If
                Else 'Kein Taktbetrieb
                    If CBool(DatenListe.Rows(int)("produktiv")) = True And CDec(DatenListe.Rows(int)("Dauer")) > 0 Then
                        prodZeitIst = prodZeitIst + (prodZeit / 60)
                        VorherProduktiv = True
                    Else
                        VorherProduktiv = False
                    End If
                    If CByte(DatenListe.Rows(int)("Vorgang")) <> 5 And CInt(DatenListe.Rows(int)("Vorgang")) <> 11 Then 'kein Pause oder Vorgang 11
                        ISTNGsumme = ISTNGsumme + ((prodZeit - Stoerzeit) * Nutzungsgrad / 100 / 60)
                        Punktfarbe = Color.Teal
                    Else
                        If CByte(DatenListe.Rows(int)("Vorgang")) = 5 Then 'Pause
                            Punktfarbe = Color.Blue
                        End If
                        If CByte(DatenListe.Rows(int)("Vorgang")) = 11 Then
                            Punktfarbe = Color.DarkGray
                        End If
                    End If
                End If
            Else 'Stückzahldiagramm
                ' Target pieces come from seconds divided by the row's TaktSchnitt, so 600 s with
                ' TaktSchnitt 30 and Nutzungsgrad 80 adds 16 pieces. A TaktSchnitt of 0 makes this
                ' Decimal division throw.
                TaktSchnitt = CDec(DatenListe.Rows(int)("TaktSchnitt"))

                ' In piece mode the actual curve sums the Stueck column of productive rows instead
                ' of elapsed time.
                If CBool(DatenListe.Rows(int)("produktiv")) = True Then
                    prodZeitIst = prodZeitIst + CDec(DatenListe.Rows(int)("Stueck"))
                End If
                If CByte(DatenListe.Rows(int)("Vorgang")) <> 5 And CInt(DatenListe.Rows(int)("Vorgang")) <> 11 Then 'kein Pause oder Vorgang 11
                    If Modustemp > 3 Then 'Taktzeit mitberecnen
                        ISTNGsumme = ISTNGsumme + (((prodZeit - Stoerzeit) / TaktSchnitt * (Nutzungsgrad / 100)) * CInt(DatenListe.Rows(int)("Mitarbeiter")))
                    Else
                        ISTNGsumme = ISTNGsumme + (((prodZeit - Stoerzeit) / TaktSchnitt * (Nutzungsgrad / 100)))
                    End If
                    Punktfarbe = Color.Teal
                Else
                    If CByte(DatenListe.Rows(int)("Vorgang")) = 5 Then 'Pause
                        Punktfarbe = Color.Blue
                    End If
                    If CByte(DatenListe.Rows(int)("Vorgang")) = 11 Then
                        Punktfarbe = Color.DarkGray
                    End If
                End If
            End If

            ' The colour goes on the SOLL point just added, found by the index that AddXY returns.
            Punktindex = chMonitor.Series(SerieSoll).Points.AddXY(ZeitstempelIST, ISTNGsumme)
            chMonitor.Series(SerieIst).Points.AddXY(ZeitstempelZeile, prodZeitIst)
            chMonitor.Series(SerieSoll).Points(Punktindex).Color = Punktfarbe
        Next

        'Hilfslinie für prodzeit SOLL bis jetzt:
        If HistAlt = False Then
            ' Two newest record ids are fetched: the one tagged 'Schicht' is the last record of
            ' this shift, and the one tagged 'Alle' is the last record overall. Their timestamps
            ' start the live extension.
            HistID = MaxiDsTableAdapter.GetMAXIdsHist(cbTeamName.Text, CByte(nudSchicht.Text), dtpDatum.Value.Date).Select("Reihe = 'Schicht'")(0)("IDNummer")
            Dim HistIdAlle As Integer = MaxiDsTableAdapter.GetMAXIdsHist(cbTeamName.Text, CByte(nudSchicht.Text), dtpDatum.Value.Date).Select("Reihe = 'Alle'")(0)("IDNummer")
            Dim ZeileHist As DataRow = NG_HistorieTableAdapter.GetZeileIDNummer(HistID).Rows(0)
            ZeitstempelNachtrag = CDate(CDate(ZeileHist("Datum")).ToString("dd.MM.yyyy") + " " + ZeileHist("Zeit").ToString)

            If HistIdAlle = HistID Then 'Letzter Datensatz, also aktueller Status bleibt gleich
                aktStatus = NG_EinstellungenTableAdapter.GetStatus(cbTeamName.Text)
            End If

            If aktStatus = 3 Then
                lblaktStoerung.Text = NG_EinstellungenTableAdapter.GetaktStoerung(cbTeamName.Text).ToString
                ' The first five characters of Zeit give the hh:mm of the last record, which is
                ' when the current disruption began.
                lblzeitstoer.Text = "Seit: " + ZeileHist("Zeit").ToString.Substring(0, 5) + " Uhr"
                lblzeitstoer.Visible = True
            Else
                lblaktStoerung.Text = "-"
                lblzeitstoer.Visible = False
            End If
            ' With a live status above 1, the seconds since the last record are added as one more
            ' step. The current disruption's planned limit is applied exactly as in the loop, and
            ' only its first matching reason is used.
            If aktStatus > 1 Then 'kein Freigabeende
                ZeitabTakt = ZeitstempelAkt.Subtract(ZeitstempelNachtrag).TotalSeconds
                Stoerzeit = 0
                If lblaktStoerung.Text <> "-" Then
                    For Each Zeile As DataRow In TabellegeplStill.Rows
                        If lblaktStoerung.Text = Zeile("Stoergrund").ToString Then
                            Stoerzeit = CDec(Zeile("maxgeplant")) * 60
                            If Stoerzeit > 0 And Stoerzeit > 0 Then
                                If ZeitabTakt < Stoerzeit Then
                                    Stoerzeit = ZeitabTakt
                                Else
                                    chMonitor.Series(SerieSoll).Points.AddXY(ZeitstempelNachtrag.AddSeconds(Stoerzeit), ISTNGsumme)
                                End If
                                Exit For
                            Else
                                Exit For
                            End If
                        End If
                    Next
                End If

                ' Both curves end at database "now". Status 4 adds no target and colours the point
                ' blue. Actual time grows only in status 2 when Modus is not 6.
                ZeitstempelZeile = ZeitstempelAkt
                ZeitstempelIST = ZeitstempelAkt

                If chbStueckanzeige.Checked = False Then 'Zeitdiagramm
                    If Modustemp > 3 Then
                        If aktStatus <> 4 Then
                            Punktfarbe = Color.Teal
                            ISTNGsumme = ISTNGsumme + ((ZeitabTakt - Stoerzeit) * Nutzungsgrad / 100 / 60 * CInt(ZeileHist("Mitarbeiter")))
                        Else
                            Punktfarbe = Color.Blue
                        End If
                        If aktStatus = 2 And Modustemp <> 6 Then
                            prodZeitIst = prodZeitIst + ((ZeitabTakt / 60) * CInt(ZeileHist("Mitarbeiter")))
                        End If
                    Else
                        If aktStatus <> 4 Then
                            Punktfarbe = Color.Teal
                            ISTNGsumme = ISTNGsumme + ((ZeitabTakt - Stoerzeit) * Nutzungsgrad / 100 / 60)
                        Else
                            Punktfarbe = Color.Blue
                        End If
                        If aktStatus = 2 And Modustemp <> 6 Then
                            prodZeitIst = prodZeitIst + ((ZeitabTakt / 60))
                        End If
                    End If
                Else
                    ' TaktSchnitt and Modustemp here still hold the values of the last row from
                    ' the loop.
                    If aktStatus <> 4 Then
                        Punktfarbe = Color.Teal
                        If Modustemp > 3 Then
                            ISTNGsumme = ISTNGsumme + (((ZeitabTakt - Stoerzeit) / TaktSchnitt * (Nutzungsgrad / 100)) * CInt(ZeileHist("Mitarbeiter")))
                        Else
                            ISTNGsumme = ISTNGsumme + (((ZeitabTakt - Stoerzeit) / TaktSchnitt * (Nutzungsgrad / 100)))
                        End If
                    Else
                        Punktfarbe = Color.Blue
                    End If
                End If
                Punktindex = chMonitor.Series(SerieSoll).Points.AddXY(ZeitstempelIST, ISTNGsumme)
                chMonitor.Series(SerieSoll).Points(Punktindex).Color = Punktfarbe
                chMonitor.Series(SerieIst).Points.AddXY(ZeitstempelZeile, prodZeitIst)
                ' Shows the workpiece name of the last record, or "allgemeines Werkstück" when its
                ' WerkstueckID finds no name.
                If NG_WerkstueckdatenTableAdapter.GetWerkstueckName(CInt(ZeileHist("WerkstueckID"))).Rows.Count = 0 Then
                    lblwekstueck.Text = "allgemeines Werkstück"
                Else
                    lblwekstueck.Text = NG_WerkstueckdatenTableAdapter.GetWerkstueckName(CInt(ZeileHist("WerkstueckID"))).Rows(0)("Werkstueck").ToString
                End If
                lblwekstueck.Visible = True

            End If

            'Ende des Schichtmodells einzeichnen
            If aktStatus > 1 And chbganzeSchicht.Checked = True And SchichtmodellVorhanden = True And CByte(nudSchicht.Text) <= 3 And CByte(nudSchicht.Text) <> 0 Then
                ' The model row is picked by DayOfWeek (Sunday = 0), and the columns by shift
                ' number, e.g. Ende2/Start2. Because of that, only shifts 1 to 3 are projected.
                Dim Schichtwechsel1 As Date = CDate(dtpDatum.Value.Date + " " + TabelleSchichtmodell.Rows(dtpDatum.Value.Date.DayOfWeek)("Ende" & CByte(nudSchicht.Text)).ToString)
                Dim Schichtwechsel2 As Date = CDate(dtpDatum.Value.Date + " " + TabelleSchichtmodell.Rows(dtpDatum.Value.Date.DayOfWeek)("Start" & CByte(nudSchicht.Text)).ToString)
                If Schichtwechsel1 <> Schichtwechsel2 Then
                    ' An end earlier than both now and the shift start is taken as the next day.
                    ' With Start 22:00, End 06:00 and now 23:00, the end becomes 06:00 of the
                    ' following day.
                    If Schichtwechsel1 < ZeitstempelAkt And Schichtwechsel1 < Schichtwechsel2 Then
                        Schichtwechsel1 = Schichtwechsel1.AddDays(1)
                    End If

                    ' The projection from now to shift end adds full Nutzungsgrad time without any
                    ' planned standstill, and it shows only while the end still lies ahead.
                    If Schichtwechsel1 > ZeitstempelAkt Then
                        ZeitstempelIST = Schichtwechsel1
                        If chbStueckanzeige.Checked = False Then 'Zeitdiagramm
                            If Modustemp > 3 Then
                                ISTNGsumme = ISTNGsumme + (CDec(Schichtwechsel1.Subtract(ZeitstempelAkt).TotalSeconds) * Nutzungsgrad / 100 / 60 * CInt(ZeileHist("Mitarbeiter")))
                            Else
                                ISTNGsumme = ISTNGsumme + (CDec(Schichtwechsel1.Subtract(ZeitstempelAkt).TotalSeconds) * Nutzungsgrad / 100 / 60)
                            End If
                        Else 'Stückzahldiagramm
                            If Modustemp > 3 Then
                                ISTNGsumme = ISTNGsumme + ((CDec(Schichtwechsel1.Subtract(ZeitstempelAkt).TotalSeconds) / TaktSchnitt * (Nutzungsgrad / 100)) * CInt(ZeileHist("Mitarbeiter")))
                            Else
                                ISTNGsumme = ISTNGsumme + (CDec(Schichtwechsel1.Subtract(ZeitstempelAkt).TotalSeconds) / TaktSchnitt * (Nutzungsgrad / 100))
                            End If
                        End If
                        chMonitor.Series(SerieSoll).Points.AddXY(ZeitstempelIST, ISTNGsumme)
                    End If
                End If
            End If
        End If

        ' ZeitabTakt is still 0 unless the live extension ran, so NG_Anzeige then works from the
        ' stored totals alone.
        NG_Anzeige(aktStatus, HistAlt, ZeitabTakt)

    End Sub

    ''' <summary>
    ''' Sets the piece label and utilization label from per-shift totals tagged by Reihe, and
    ''' colours the status box. The running interval ZeitabTakt is added on top when the shift is
    ''' live.
    ''' </summary>
    Private Sub NG_Anzeige(ByVal aktStatus As Integer, ByVal HistAlt As Boolean, ByVal ZeitabTakt As Decimal)
        Dim NGIstProz As Decimal = 0

        Dim ZeitstempelAkt As Date = DatumZeitTableAdapter.GetDatumZeit

        Dim NGGES As Decimal = 0
        Dim Bezugszeit As Decimal = 0
        Dim Team As String = cbTeamName.Text
        Dim Schicht As Byte = CByte(nudSchicht.Text)
        Dim datum As Date = dtpDatum.Value.Date

        Dim TsSummen As Date = DatumZeitTableAdapter.GetDatum

        Dim StueckGesamt As Integer = 0
        Dim StueckStorno As Integer = 0
        Dim StoerzeitSoll As Decimal
        Dim dtSummen As New DataTable
        Dim Ausschuss As Decimal

        ' Like the chart, the totals come from the older query when the history fell back to the
        ' older tables.
        If HistAlt = True Then
            dtSummen = SQL_Abfragen.SQL_Anweisung(SQL_Abfragen.TextSummen, datum, Team, Schicht)
        Else
            dtSummen = SummenSchichtdiagrammTableAdapter.GetSummenTeamSchichtDatum(Team, Schicht, datum)
        End If

        If dtSummen.Select("Reihe = 'PZ'").Length = 0 Then
            NGGES = 0
        Else
            NGGES = CDec(dtSummen.Select("Reihe = 'PZ'")(0)("Summe"))
        End If
        If dtSummen.Select("Reihe = 'GEPLST'").Length = 0 Then
            StoerzeitSoll = 0
        Else
            StoerzeitSoll = dtSummen.Select("Reihe = 'GEPLST'")(0)("Summe")
        End If

        If dtSummen.Select("Reihe = 'NOK'").Length = 0 Then
            Ausschuss = 0
        Else
            Ausschuss = dtSummen.Select("Reihe = 'NOK'")(0)("Summe")
        End If

        ' The reference time is EZ minus planned standstill GEPLST plus NOK. Without an EZ row it
        ' is NOK alone, and a negative result is clamped to 0 below.
        If dtSummen.Select("Reihe = 'EZ'").Length = 0 Then
            Bezugszeit = Ausschuss
        Else
            Bezugszeit = CDec(dtSummen.Select("Reihe = 'EZ'")(0)("Summe")) - StoerzeitSoll + Ausschuss
        End If

        If dtSummen.Select("Reihe = 'STK'").Length = 0 Then
            StueckGesamt = 0
        Else
            StueckGesamt = CInt(dtSummen.Select("Reihe = 'STK'")(0)("Summe"))
        End If

        If dtSummen.Select("Reihe = 'STORNO'").Length = 0 Then
            StueckStorno = 0
        Else
            StueckStorno = CInt(dtSummen.Select("Reihe = 'STORNO'")(0)("Summe"))
        End If
        ' With cancellations present, mode 1 shows net and cancelled pieces, e.g. 120 and 5 as
        ' "115 / 5". Any other mode shows "120 / 5".
        If StueckStorno > 0 Then
            If My.Settings.Stueckanzeige_Modus = 1 Then
                lblStueck.Text = (StueckGesamt - StueckStorno).ToString + " / " + StueckStorno.ToString
            Else
                lblStueck.Text = StueckGesamt.ToString + " / " + StueckStorno.ToString
            End If
        Else
            lblStueck.Text = StueckGesamt.ToString
        End If


        If Bezugszeit < 0 Then
            Bezugszeit = 0
        End If
        StoerzeitSoll = 0
        ' For a live disruption, only the planned part of the running interval is kept, capped at
        ' ZeitabTakt. A limit of 0 leaves 0.
        If aktStatus = 3 Then

            For Each Zeile As DataRow In TabellegeplStill.Rows
                If lblaktStoerung.Text = Zeile("Stoergrund").ToString Then
                    StoerzeitSoll = CDec(Zeile("maxgeplant")) * 60
                    If StoerzeitSoll > 0 Then
                        If ZeitabTakt >= StoerzeitSoll Then

                        Else
                            StoerzeitSoll = ZeitabTakt
                        End If
                    End If
                    Exit For
                End If
            Next

        End If

        ' Nothing is computed when both times are 0. The label then keeps the "00,00 %" set by the
        ' refresh.
        If Bezugszeit + ZeitabTakt > 0 Then
            If ZeitabTakt > 0 Then
                If Bezugszeit > 0 Then
                    ' Default when the running interval counts as productive; the status cases
                    ' below replace it for most statuses.
                    NGIstProz = ((NGGES + ZeitabTakt) / (Bezugszeit + ZeitabTakt)) * 100
                End If

                Select Case aktStatus
                    Case 1
                        If Bezugszeit > 0 Then
                            NGIstProz = (NGGES / Bezugszeit) * 100
                        End If
                        pbproduktiv.BackColor = Color.Gray
                    Case 2
                        If Modustemp = 6 Then
                            pbproduktiv.BackColor = Color.Yellow
                            If Bezugszeit > 0 Then
                                NGIstProz = (NGGES / Bezugszeit) * 100
                            End If
                        Else
                            ' Status 2 outside Modus 6 counts the running interval as productive.
                            ' Example: NGGES 300, reference 400, ZeitabTakt 100 gives 400/500 = 80
                            ' %.
                            NGIstProz = ((NGGES + ZeitabTakt) / (Bezugszeit + ZeitabTakt)) * 100
                            pbproduktiv.BackColor = Color.Green
                        End If

                    Case 3
                        If Modustemp = 6 Then
                            pbproduktiv.BackColor = Color.Yellow
                            NGIstProz = (NGGES / (Bezugszeit + ZeitabTakt)) * 100
                        Else
                            ' A running disruption adds to the reference time, less its planned
                            ' share. Modus 6 shows yellow and skips that deduction.
                            If (Bezugszeit + ZeitabTakt - StoerzeitSoll) > 0 Then
                                NGIstProz = (NGGES / (Bezugszeit + ZeitabTakt - StoerzeitSoll)) * 100
                            End If
                            pbproduktiv.BackColor = Color.Red
                        End If
                    Case 4
                        pbproduktiv.BackColor = Color.Blue
                        If Bezugszeit > 0 Then
                            NGIstProz = (NGGES / Bezugszeit) * 100
                        End If
                    Case Else

                End Select

            Else
                If Bezugszeit > 0 Then
                    NGIstProz = (NGGES / Bezugszeit) * 100
                End If
                pbproduktiv.BackColor = Color.Gray
            End If
            ' Rounded to two places before formatting, so the label and the rounded value agree.
            NGIstProz = Round(NGIstProz, 2)
            lblNGIST.Text = NGIstProz.ToString("0.00") & " %"
        End If


    End Sub


    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click

        Me.Close()
    End Sub

    Private Sub Form_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing

        ' On closing, the overview is shown again and refreshed through its timer handler.
        AuswertungenUebersicht.Show()
        AuswertungenUebersicht.Timeraktualisieren_Tick(Nothing, Nothing)
    End Sub


    ''' <summary>
    ''' Renders the whole panel into a bitmap and scales it into the target rectangle. Width and
    ''' height are taken crosswise from PrintableArea to match the landscape page set before
    ''' printing. Kinder_zeichnen gets the same rectangle.
    ''' </summary>
    Private Sub Anzeigedrucken_PrintPage(sender As Object, e As PrintPageEventArgs) Handles Anzeigedrucken.PrintPage
        Druckseite_einrichten(sender, e)
        Dim ec As New Rectangle(0, 0, plganzesBild.Width, plganzesBild.Height)
        Dim ch As New Bitmap(plganzesBild.Width, plganzesBild.Height)
        Dim zc As New RectangleF(30, 50, Anzeigedrucken.DefaultPageSettings.PrintableArea.Height - 40, Anzeigedrucken.DefaultPageSettings.PrintableArea.Width - 60)
        plganzesBild.DrawToBitmap(ch, ec)
        e.Graphics.DrawImage(ch, zc, ec, GraphicsUnit.Pixel)
        ch.Dispose()
        Kinder_zeichnen(plganzesBild, e.Graphics, zc)

    End Sub

    Private Sub Anzeigedrucken_QueryPageSettings(sender As Object, e As QueryPageSettingsEventArgs) Handles Anzeigedrucken.QueryPageSettings
        Vorschauseite_einrichten(sender, e)
    End Sub

    Private Sub btnDruckvorschau_Click(sender As Object, e As EventArgs) Handles btnDruckvorschau.Click

        ' Refreshes first so the preview shows current data, then forces landscape before the
        ' dialog renders pages.
        btnaktualisieren_Click(Nothing, Nothing)
        Anzeigedrucken.DefaultPageSettings.Landscape = True
        Druckvorschau.WindowState = FormWindowState.Maximized
        Druckvorschau.ShowDialog()
    End Sub

    Private Sub btnDrucken_Click(sender As Object, e As EventArgs) Handles btnDrucken.Click
        btnaktualisieren_Click(Nothing, Nothing)
        Anzeigedrucken.DefaultPageSettings.Landscape = True
        Druckeinstellung.AllowSomePages = True
        If Druckeinstellung.ShowDialog = DialogResult.OK Then
            ' Mono's print preview leaves its own controller on the document.
            Anzeigedrucken.PrintController = New Printing.StandardPrintController()
            Anzeigedrucken.Print()
        End If
    End Sub

    Private Sub btnStoerungen_Click(sender As Object, e As EventArgs) Handles btnStoerungen.Click
        ' Validates the team and a numeric shift, then checks for rows in the current history and,
        ' if none, the older one. Only then does it open the disruption overview for the team.
        If cbTeamName.Text = "" Then
            MsgBox("Bitte einen Arbeitsplatz auswählen!", , "Achtung")
            Exit Sub
        ElseIf nudSchicht.Text = Nothing Then
            MsgBox("Bitte eine Schicht auswählen!", , "Achtung")
            Exit Sub
        ElseIf Not IsNumeric(nudSchicht.Text) Then
            MsgBox("Bitte im Feld Schicht nur Zahlen eintragen!", , "Achtung")
            Exit Sub
        ElseIf NG_HistorieTableAdapter.Get_IST_Verlauf(CByte(nudSchicht.Text), dtpDatum.Value.Date, cbTeamName.Text).Rows.Count = 0 Then
            If NG_Historie_ALTTableAdapter.Get_IST_Verlauf(CByte(nudSchicht.Text), dtpDatum.Value.Date, cbTeamName.Text).Rows.Count = 0 Then
                MsgBox("Für diese Angaben sind keine Daten vorhanden!", , "Info")
                Exit Sub
            End If
        End If

        UebersichtStoerungenText.Show()
        UebersichtStoerungenText.lblTeam.Text = cbTeamName.Text

    End Sub

    Private Sub aktualisieren(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' F5 runs the same refresh as the button.
        If e.KeyCode = Keys.F5 Then
            btnaktualisieren_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.vendor.example")
    End Sub

    Private Sub chbStueckanzeige_CheckedChanged(sender As Object, e As EventArgs) Handles chbStueckanzeige.CheckedChanged
        If chbStueckanzeige.Checked = True Then
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "Stück"
        Else
            chMonitor.ChartAreas("ChartArea1").AxisY.Title = "produktive Zeit [min]"
        End If
        ' Only a change made by the user, with the checkbox focused, triggers a refresh. Changes
        ' set in code only retitle the axis.
        If Me.ActiveControl IsNot Nothing AndAlso Me.ActiveControl.Name = "chbStueckanzeige" Then
            btnaktualisieren_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Any toggle redraws, since the shift-end projection depends on this box.
    ''' </summary>
    Private Sub chbganzeSchicht_CheckedChanged(sender As Object, e As EventArgs) Handles chbganzeSchicht.CheckedChanged
        btnaktualisieren_Click(Nothing, Nothing)
    End Sub
End Class
