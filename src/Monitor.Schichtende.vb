' Handles the end-of-shift and pause actions of the monitor form and redraws its SOLL/IST chart.
' The chart tick replays DiagrammTabelle as running totals. While a shift runs, it adds a live
' point for the interval since letzterTakt, and it can extend the SOLL curve to the shift's end.
' The shift-end and pause handlers first read the server time and abort if that fails. They then
' close the open interval since letzterTakt with a status row written through
' NG_HistorieTableAdapter, and reset the flags produktiv, Pauseaktiv and PuffernachPause that the
' chart tick also reads.
Imports EltaTor.My.Resources.ProjektStrings
Imports DELib
Imports System.Threading
Partial Public Class Monitor
    Inherits Form

    ''' <summary>
    ''' Rebuilds both chart series from scratch. SOLL accumulates expected output, scaled by the
    ''' percentage in lblNG. IST accumulates actual productive minutes, or pieces when
    ''' chbStueckanzeige is checked.
    ''' </summary>
    Private Sub TimerDiagrammzeichnen_Tick(sender As Object, e As EventArgs) Handles TimerDiagrammzeichnen.Tick
        Dim SOLL = "SOLLprodZeit"
        Dim IST = "ISTprodZeit"
        Dim StueckTime As DateTime
        Dim StueckAnzahl As Decimal = 0
        Dim ZeitAnzahl As DateTime
        Dim WertAnzahl As Decimal = 0
        ' Percentage from lblNG with the sign dropped, so "-90%" and "90%" both give 90. The label
        ' text must parse as a decimal once the % is removed.
        Dim dblMinus As Decimal = Math.Abs(CType(Replace(lblNG.Text, "%", ""), Decimal))
        ' Sentinel meaning "no previous row yet". While it is still set, the first processed row
        ' keeps a duration of 0.
        Dim letzteUhrzeit As DateTime = CType("01.01.2000 12:00:00.00", DateTime)
        Dim dauerSekunden As Decimal = 0
        Dim zeitjetzt As DateTime = DateTime.Now
        ' Live points are plotted at the current time shifted back by Zeitdifferenz. The durations
        ' added to the totals still use zeitjetzt.
        Dim zeitAbzug As DateTime = zeitjetzt.Subtract(Zeitdifferenz)
        ' True when the "no production" reason is selected and enabled in the settings. The live
        ' interval then adds nothing to SOLL and is drawn gray.
        Dim produktiv2 As Boolean = (My.Settings.keineProd And cbStoergrund.Text = keineProdStr)


        Dim pufferabziehen As Decimal = 0
        Dim Punktfarbe As Drawing.Color
        Dim war_produktiv As Boolean = False

        ' Setting Enabled back to True at the end restarts the interval. The next tick therefore
        ' comes a full interval after this redraw finishes.
        TimerDiagrammzeichnen.Enabled = False
        NG_Anzeige()

        chMonitor.Series(SOLL).Points.Clear()
        chMonitor.Series(IST).Points.Clear()

        For s1 As Integer = 0 To DiagrammTabelle.Rows.Count - 1
            If s1 < DiagrammTabelle.Rows.Count - 1 Then
                ' Skips a productive row followed by another productive row once the previous
                ' processed row was productive. letzteUhrzeit is not advanced, so the skipped time
                ' is folded into the next processed row's duration.
                If CBool(DiagrammTabelle.Rows(s1 + 1).Item("produktiv")) And CBool(DiagrammTabelle.Rows(s1).Item("produktiv")) And war_produktiv Then
                    Continue For
                End If
            End If
            pufferabziehen = 0
            StueckTime = CType(CType(DiagrammTabelle.Rows(s1).Item("Datum"), Date).ToString("dd.MM.yyyy") + " " + DiagrammTabelle.Rows(s1).Item("Zeit").ToString, DateTime)
            If letzteUhrzeit <> CType("01.01.2000 12:00:00.00", DateTime) Then
                ' Seconds between this row and the last processed row. This is also the length of
                ' the interval the row closes.
                dauerSekunden = CType(StueckTime.Subtract(letzteUhrzeit).TotalSeconds, Decimal)
            End If
            If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 3 Then
                ' Vorgang 3 rows are looked up by reason in the planned-downtime table. Single
                ' quotes are doubled to satisfy DataTable.Select filter syntax, and only the first
                ' match is used.
                If TabellegeplStill.Select("Stoergrund = '" & DiagrammTabelle.Rows(s1).Item("Text").ToString().Replace("'", "''") & "'").Length > 0 Then
                    pufferabziehen = CType(TabellegeplStill.Select("Stoergrund = '" & DiagrammTabelle.Rows(s1).Item("Text").ToString().Replace("'", "''") & "'")(0).Item("maxgeplant"), Decimal) * 60
                    If pufferabziehen > 0 Then
                        ' Caps the allowance at the stop's length. Example: with maxgeplant 15
                        ' (900 s), a 600 s stop deducts all 600 s and adds nothing to SOLL. A 1200
                        ' s stop deducts 900 s, adds a flat point at the previous time plus 900 s,
                        ' and then counts the remaining 300 s.
                        If dauerSekunden < pufferabziehen Then
                            pufferabziehen = dauerSekunden
                        Else
                            chMonitor.Series(SOLL).Points.AddXY(letzteUhrzeit.AddSeconds(pufferabziehen), WertAnzahl)
                        End If
                    End If
                End If
            End If


            ' Advanced only after the allowance point, which needs the previous row's time.
            letzteUhrzeit = StueckTime
            ZeitAnzahl = StueckTime

            If chbStueckanzeige.Checked = False Then 'Auf Zeitanzeige wechseln
                If ProdModi > 3 Then
                    ' IST counts productive minutes per person. Example: 600 s with 2 staff adds
                    ' 20.
                    If CBool(DiagrammTabelle.Rows(s1).Item("produktiv")) And CType(DiagrammTabelle.Rows(s1).Item("Dauer"), Decimal) > 0 Then
                        StueckAnzahl = StueckAnzahl + (dauerSekunden / 60) * CInt(DiagrammTabelle.Rows(s1).Item("Mitarbeiter"))
                        war_produktiv = True
                    Else
                        war_produktiv = False
                    End If


                    ' Pause rows (5) and no-production rows (11) add nothing to SOLL and only set
                    ' the point color.
                    If Not CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 And Not (CInt(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11) Then
                        ' Example: 600 s, no allowance, 90 % and 2 staff gives 600·0.9/60·2 = 18
                        ' minutes.
                        WertAnzahl = WertAnzahl + ((((dauerSekunden - pufferabziehen) * dblMinus / 100) / 60) * CInt(DiagrammTabelle.Rows(s1).Item("Mitarbeiter")))
                        Punktfarbe = Drawing.Color.Teal
                    Else
                        If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 Then
                            Punktfarbe = Drawing.Color.Blue
                        End If
                        If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11 Then
                            Punktfarbe = Drawing.Color.DarkGray
                        End If
                    End If
                Else
                    If CBool(DiagrammTabelle.Rows(s1).Item("produktiv")) And CType(DiagrammTabelle.Rows(s1).Item("Dauer"), Decimal) > 0 Then
                        StueckAnzahl = StueckAnzahl + (dauerSekunden / 60)
                        war_produktiv = True
                    Else
                        war_produktiv = False
                    End If
                    If Not CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 And Not (CInt(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11) Then
                        WertAnzahl = WertAnzahl + (((dauerSekunden - pufferabziehen) * dblMinus / 100) / 60)
                        Punktfarbe = Drawing.Color.Teal
                    Else
                        If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 Then
                            Punktfarbe = Drawing.Color.Blue
                        End If
                        If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11 Then
                            Punktfarbe = Drawing.Color.DarkGray
                        End If
                    End If
                End If
            Else 'Stückanzahlanzeige (Kuchen)
                ' In piece mode, IST sums the Stueck column of productive rows.
                If CBool(DiagrammTabelle.Rows(s1).Item("produktiv")) Then
                    StueckAnzahl = CType(StueckAnzahl + CType(DiagrammTabelle.Rows(s1).Item("Stueck"), Decimal), Decimal)
                End If
                If Not CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 And Not (CInt(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11) Then
                    ' With Maschine set, output is not scaled by staff. Example: 600 s,
                    ' TaktSchnitt 60 and 90 % gives 9 pieces; the staffed branch with 3 people
                    ' gives 27.
                    If CBool(ZeileEinst("Maschine")) Then
                        WertAnzahl = WertAnzahl + (((dauerSekunden - pufferabziehen) / CType(DiagrammTabelle.Rows(s1).Item("TaktSchnitt"), Decimal)) * (dblMinus / 100))

                    Else
                        WertAnzahl = WertAnzahl + ((((dauerSekunden - pufferabziehen) / CType(DiagrammTabelle.Rows(s1).Item("TaktSchnitt"), Decimal)) * (dblMinus / 100)) * CInt(DiagrammTabelle.Rows(s1).Item("Mitarbeiter")))
                    End If
                    Punktfarbe = Drawing.Color.Teal
                Else
                    If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 5 Then
                        Punktfarbe = Drawing.Color.Blue
                    End If
                    If CByte(DiagrammTabelle.Rows(s1).Item("Vorgang")) = 11 Then
                        Punktfarbe = Drawing.Color.DarkGray
                    End If
                End If
            End If

            ' Each processed row adds one point to each series, and the SOLL point is colored by
            ' its row type.
            Dim i As Integer = chMonitor.Series(SOLL).Points.AddXY(ZeitAnzahl, WertAnzahl)
            chMonitor.Series(IST).Points.AddXY(StueckTime, StueckAnzahl)
            chMonitor.Series(SOLL).Points(i).Color = Punktfarbe
        Next

        ' An enabled end button means a shift is running, so the still-open interval since
        ' letzterTakt is drawn as a live point.
        If btnSchichtEnde.Enabled Then
            Dim pufferabziehenAkt As Decimal = 0
            ' Störtyp index 2 corresponds to Vorgang 3, because the handlers below store
            ' SelectedIndex + 1.
            If cbStoertyp.SelectedIndex = 2 AndAlso cbStoergrund.SelectedItem IsNot Nothing AndAlso TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'").Length > 0 Then
                pufferabziehenAkt = CType(TabellegeplStill.Select("Stoergrund = '" & cbStoergrund.SelectedItem.ToString().Replace("'", "''") & "'")(0).Item("maxgeplant"), Decimal) * 60
                If pufferabziehenAkt > 0 Then
                    ' Applies the same cap as for recorded stops, measured against the seconds
                    ' since letzterTakt.
                    If CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds, Decimal) < pufferabziehenAkt Then
                        pufferabziehenAkt = CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds, Decimal)
                    Else
                        chMonitor.Series(SOLL).Points.AddXY(letzterTakt.AddSeconds(pufferabziehenAkt), WertAnzahl)
                    End If
                End If
            End If
            StueckTime = zeitAbzug
            ZeitAnzahl = zeitAbzug
            If chbStueckanzeige.Checked = False Then 'Auf Zeitanzeige wechseln
                If ProdModi > 3 Then
                    ' Blue marks a pause and gray marks no production. SOLL only grows when the
                    ' point is teal.
                    If Not Pauseaktiv Then
                        Punktfarbe = Drawing.Color.Teal
                        If Not produktiv2 Then
                            WertAnzahl = WertAnzahl + (((CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds - pufferabziehenAkt, Decimal) * dblMinus / 100) / 60) * MA_Anzahl)
                        Else
                            Punktfarbe = Drawing.Color.DarkGray
                        End If
                    Else
                        Punktfarbe = Drawing.Color.Blue
                    End If
                    ' IST grows only while producing, and never for ProdModi 6.
                    If produktiv And Not ProdModi = 6 Then
                        StueckAnzahl = StueckAnzahl + ((CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds, Decimal) / 60) * MA_Anzahl)
                    End If
                Else
                    If Not Pauseaktiv Then
                        Punktfarbe = Drawing.Color.Teal
                        If Not produktiv2 Then
                            WertAnzahl = WertAnzahl + ((CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds - pufferabziehenAkt, Decimal) * dblMinus / 100) / 60)
                        Else
                            Punktfarbe = Drawing.Color.DarkGray
                        End If
                    Else
                        Punktfarbe = Drawing.Color.Blue
                    End If
                    If produktiv And Not ProdModi = 6 Then
                        StueckAnzahl = StueckAnzahl + (CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds, Decimal) / 60)
                    End If
                End If
            Else
                ' Piece mode uses the TaktSchnitt field rather than a row value. IST is not
                ' increased here, so its live point repeats the last total.
                If Not Pauseaktiv Then
                    Punktfarbe = Drawing.Color.Teal
                    If Not produktiv2 Then
                        If CBool(ZeileEinst("Maschine")) Then
                            WertAnzahl = WertAnzahl + ((CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds - pufferabziehenAkt, Decimal) / TaktSchnitt) * (dblMinus / 100))
                        Else
                            WertAnzahl = WertAnzahl + (((CType(zeitjetzt.Subtract(letzterTakt).TotalSeconds - pufferabziehenAkt, Decimal) / TaktSchnitt) * (dblMinus / 100)) * MA_Anzahl)
                        End If
                    Else
                        Punktfarbe = Drawing.Color.DarkGray
                    End If
                Else
                    Punktfarbe = Drawing.Color.Blue
                End If
            End If

            Dim i As Integer = chMonitor.Series(SOLL).Points.AddXY(ZeitAnzahl, WertAnzahl)
            chMonitor.Series(SOLL).Points(i).Color = Punktfarbe

            chMonitor.Series(IST).Points.AddXY(StueckTime, StueckAnzahl)
        End If

        ' Extends SOLL to the end of shift 1 to 3 when the whole-shift view is checked.
        If chbganzeSchicht.Checked And Schichtaktuell <= 3 And Schichtaktuell <> 0 Then
            ' The SchichtZeiten row is chosen by StartTag's DayOfWeek (Sunday = 0). The column
            ' name joins "Ende" or "Start" with the shift number, for example Ende2.
            Dim SchichtEnde As DateTime = CType(CType(StartTag.Date, String) & " " & SchichtZeiten.Rows(StartTag.DayOfWeek)("Ende" & Schichtaktuell).ToString(), DateTime)
            Dim SchichtStart As DateTime = CType(CType(StartTag.Date, String) & " " & SchichtZeiten.Rows(StartTag.DayOfWeek)("Start" & Schichtaktuell).ToString(), DateTime)
            Punktfarbe = Drawing.Color.Teal
            ' Equal start and end times give no projection.
            If SchichtEnde <> SchichtStart Then
                ' Handles a shift that runs past midnight. Example: start 22:00, end 06:00 and now
                ' 23:00. The end lies before both now and the start, so it moves to 06:00 on the
                ' next day.
                If SchichtEnde < zeitAbzug And SchichtEnde < SchichtStart Then SchichtEnde = SchichtEnde.AddDays(1)

                ' The remaining time counts at the full rate, with no allowance, using the current
                ' staff count.
                If SchichtEnde > zeitAbzug Then
                    ZeitAnzahl = SchichtEnde
                    If chbStueckanzeige.Checked = False Then 'Auf Zeitanzeige wechseln
                        If ProdModi > 3 Then
                            WertAnzahl = WertAnzahl + (((CType(SchichtEnde.Subtract(zeitAbzug).TotalSeconds, Decimal) * dblMinus / 100) / 60) * MA_Anzahl)
                        Else
                            WertAnzahl = WertAnzahl + ((CType(SchichtEnde.Subtract(zeitAbzug).TotalSeconds, Decimal) * dblMinus / 100) / 60)
                        End If
                    Else
                        If CBool(ZeileEinst("Maschine")) Then
                            WertAnzahl = WertAnzahl + ((CType(SchichtEnde.Subtract(zeitAbzug).TotalSeconds, Decimal) / TaktSchnitt) * (dblMinus / 100))
                        Else
                            WertAnzahl = WertAnzahl + (((CType(SchichtEnde.Subtract(zeitAbzug).TotalSeconds, Decimal) / TaktSchnitt) * (dblMinus / 100)) * MA_Anzahl)
                        End If
                    End If
                    chMonitor.Series(SOLL).Points.AddXY(ZeitAnzahl, WertAnzahl)
                End If
            End If
        End If
        TimerDiagrammzeichnen.Enabled = True
    End Sub
    ''' <summary>
    ''' Closes the open interval, stops the shift's timers and hardware signals, and reloads the
    ''' settings and shift model.
    ''' </summary>
    Private Sub btnSchichtEnde_Click(sender As Object, e As EventArgs) Handles btnSchichtEnde.Click
        ' An automatic shift end skips the confirmation.
        If Not EndeStartautom Then
            If MsgBox("Schicht wirklich abschließen?", MsgBoxStyle.YesNo, "Abfrage") <> MsgBoxResult.Yes Then Exit Sub
        End If

        Dim dimDateEnd As DateTime
        Try

            ' The server time feeds only the day offset from StartTag. A failure aborts before any
            ' state changes.
            dimDateEnd = DatumZeitTableAdapter.GetDatumZeit().Value

        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
            Exit Sub
        End Try

        btnSchichtStart.Enabled = True
        btnSchichtEnde.Enabled = False
        btnPause.Enabled = False
        btnStorno.Enabled = False

        Dim clientDate As DateTime = DateTime.Now

        ' Measured on the client clock from the last cycle or status change.
        Dim timeDiff As Decimal = clientDate.Subtract(letzterTakt).TotalSeconds
        Dim ProdVorgang As Byte = 0
        Dim Stoergrund As String = ""

        Dim PostMenge As Decimal = Stueck
        Dim isKeineProd As Boolean = cbStoergrund.Text = keineProdStr And My.Settings.keineProd
        If ModiLaufm Then
            ' Prorates the quantity. Example: 30 s elapsed, Taktmax 60 and Stueck 10 gives 5.00.
            PostMenge = Math.Round((CType(clientDate.Subtract(letzterTakt).TotalSeconds, Decimal) / Taktmax) * Stueck, 2)
        End If
        If SignalStueck < 8 Then
            ' Signal numbers below 8 take the quantity from the input module's counter via DELib.
            ' This overrides the prorated value.
            PostMenge = CInt(DELib.DapiDIGetCounter(Eingangsmodul, SignalStueck, 1)) * Stueck
        End If


        ' Stops cycle, status, plan and scale timers so none of them write while the shift closes.
        TimerTakt.Enabled = False
        Timerpbar.Enabled = False
        pbarTaktzeit.Value = 0
        TimerStatusAbfrage.Enabled = False
        TimerPlanzeiten.Enabled = False
        TimerWaage.Enabled = False

        Wiegenaktiv = False

        If ProdModi = 6 Then
            produktiv = False
        End If
        ' The closing row's Vorgang is SelectedIndex + 1 of the stop type, or 5 for a pause.
        If Not produktiv Then
            If Not Pauseaktiv Then
                ProdVorgang = cbStoertyp.SelectedIndex + 1
                Stoergrund = cbStoergrund.Text
            Else
                ProdVorgang = 5
                Stoergrund = ""
            End If

            ' Counted pieces are saved as their own productive row with zero duration. The
            ' non-productive closing row then carries no quantity.
            If (SignalStueck < 8 And PostMenge > 0) Then
                NG_HistorieTableAdapter.InsertStatus(TeamID, True, 0, 0, "", lblSchicht.Text, MA_Anzahl, DateDiff(DateInterval.Day, StartTag, dimDateEnd.Date), ProdModi, PostMenge, Werkstueckaktuell)
            End If

            PostMenge = 0
        End If

        ' A pending post-pause buffer cancels the quantity and ends the pause state.
        If PuffernachPause > 0 Then
            PostMenge = 0
            PuffernachPause = 0
            Pauseaktiv = False
        End If

        ' If the team's last history row is still the shift's start row and the end was automatic
        ' with an unjustified or no-production reason, that start row is deleted instead of
        ' inserting a new one. GetletzteZeile must return at least one row.
        If (IDStarttakt = CInt(NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows(0)("IDNummer")) And EndeStartautom And cbStoergrund.Text = unbegruendetStr) Or (IDStarttakt = CInt(NG_HistorieTableAdapter.GetletzteZeile(lblTeamName.Text).Rows(0)("IDNummer")) And EndeStartautom And isKeineProd) Then
            NG_HistorieTableAdapter.DeleteZeile(IDStarttakt)
        Else
            ' No-production intervals are not written, but the table and list view are still
            ' refreshed.
            If Not isKeineProd Then NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, ProdVorgang, timeDiff, Stoergrund, lblSchicht.Text, MA_Anzahl, DateDiff(DateInterval.Day, StartTag, dimDateEnd.Date), ProdModi, PostMenge, Werkstueckaktuell)
            Tabelleaktualisieren()
            lv_eintragen(timeDiff, 1)
        End If
        produktiv = False
        Pauseaktiv = False
        btnPause.Text = PauseStartStr
        cbStoergrund.Enabled = True
        cbStoertyp.Enabled = True
        ' Resets the selectors to their defaults. Index 3 corresponds to Vorgang 4.
        cbStoergrund.SelectedItem = unbegruendetStr
        cbStoertyp.SelectedIndex = 3
        EndeStartautom = False
        ' Draws the final chart. The tick re-enables its own timer, so it is switched off again
        ' right after.
        TimerDiagrammzeichnen_Tick(Nothing, Nothing)
        TimerDiagrammzeichnen.Enabled = False

        NG_EinstellungenTableAdapter.UpdateStatus(1, lblTeamName.Text)
        pbproduktiv.BackColor = Drawing.Color.DarkGray
        ' Sets channel 0 of the output module and clears channels 1 to 3.
        If Ausgangsmodul > 0 Then
            DELib.DapiDOSet1(Ausgangsmodul, 0, 1)
            DELib.DapiDOSet1(Ausgangsmodul, 1, 0)
            DELib.DapiDOSet1(Ausgangsmodul, 2, 0)
            DELib.DapiDOSet1(Ausgangsmodul, 3, 0)
        End If

        ' Reloads the settings row for this machine name, which must exist.
        ZeileEinst = NG_EinstellungenTableAdapter.GetZeilePCName(Environment.MachineName).Rows(0)
        ' Cleared before checking, so SchichtZeiten stays empty if the model is missing.
        SchichtZeiten.Clear()
        If ZeileEinst("Schichtmodell").ToString <> "manuelles Schicht-Start/Ende" Then 'Schichtmodell-Timer auf Aktiv schalten
            Dim Vorhanden As Boolean
            ' Vorhanden starts as False and only becomes True for a shift model with the
            ' configured name.
            For Each dtr As DataRow In NG_SchichtmodelleTableAdapter.GetData.Rows
                If dtr.Item("Schichtname").ToString = ZeileEinst("Schichtmodell").ToString Then
                    Vorhanden = True
                    Exit For
                End If
            Next
            If Not Vorhanden Then
                MsgBox("Das hinterlegte Schichtmodell existiert nicht mehr. Bitte ein anderes Schichtmodell auswählen!",, "Achtung")
                TimerSchichtmodell.Enabled = False
                chbganzeSchicht.Visible = False
                ' Stoergrunderfassung is closed before leaving here.
                Stoergrunderfassung.Close()
                Exit Sub
            End If
            SchichtZeiten = NG_SchichtmodelleTableAdapter.GetSchichtmodell(ZeileEinst("Schichtmodell").ToString)
            TimerSchichtmodell.Enabled = True
            chbganzeSchicht.Visible = True
        Else
            ' A manual model needs no shift timer and no whole-shift view.
            TimerSchichtmodell.Enabled = False
            chbganzeSchicht.Checked = False
            chbganzeSchicht.Visible = False
        End If
        ' Stoergrunderfassung is closed on every path that gets this far.
        Stoergrunderfassung.Close()
    End Sub
    Private Sub btnPause_Click(sender As Object, e As EventArgs) Handles btnPause.Click
        Call Pause(True)
    End Sub
    ''' <summary>
    ''' Toggles the pause on Pauseaktiv. Starting a pause closes the running interval, and ending it
    ''' writes the pause row. Both paths restart timing at clientDate. Only a call from the button
    ''' (vonClick) may keep the post-pause buffer.
    ''' </summary>
    Private Sub Pause(vonClick As Boolean)
        Dim dimDateEnd As DateTime
        Try

            ' The server time is used only for the day offset. A failure leaves the pause state
            ' unchanged.
            dimDateEnd = DatumZeitTableAdapter.GetDatumZeit().Value

        Catch ex As Exception
            log_schreiben(ex.Message, TraceEventType.Error)
            MsgBox("Verbindung zum Server ist fehlgeschlagen!", vbOKOnly, "Achtung")
            Exit Sub
        End Try


        Dim clientDate As DateTime = DateTime.Now
        Dim ProdVorgang As Byte = 0
        Dim Stoergrund As String = ""
        Dim PostMenge As Decimal = Stueck
        Takteauslassen = My.Settings.Takte_auslassen
        ' Seconds since the last cycle or status change, on the client clock.
        Dim timeDiff As Decimal = clientDate.Subtract(letzterTakt).TotalSeconds
        If Not Pauseaktiv Then
            Pauseaktiv = True
            TimerTakt.Enabled = False
            Timerpbar.Enabled = False
            pbarTaktzeit.Value = 0
            btnPause.Text = PauseEndeStr
            ' Only ProdModi 0, 1 and 4 keep a buffer, and only while producing with the setting
            ' enabled.
            If ProdModi < 2 Or ProdModi = 4 Then
                If My.Settings.Puffer_nach_Pause = True Then
                    If produktiv Then
                        If Not btnplus.Visible Then
                            ' Remaining cycle time. Example: Taktmax 120, 30 s elapsed and 2 staff
                            ' gives 60; without btnplus the staff count is ignored, giving 90. A
                            ' negative result fails the later > 0 checks.
                            PuffernachPause = (Taktmax - (timeDiff * MA_Anzahl))
                        Else
                            PuffernachPause = (Taktmax - timeDiff)
                        End If
                    End If
                End If
            End If

            If ModiLaufm Then
                PostMenge = Math.Round((CType(clientDate.Subtract(letzterTakt).TotalSeconds, Decimal) / Taktmax) * Stueck, 2)
            End If
            If SignalStueck < 8 Then
                PostMenge = CInt(DELib.DapiDIGetCounter(Eingangsmodul, SignalStueck, 1)) * Stueck
            End If


            If Not produktiv Then
                ProdVorgang = cbStoertyp.SelectedIndex + 1
                Stoergrund = cbStoergrund.Text
                ' As at shift end, counted pieces go into a separate zero-duration productive row.
                If SignalStueck < 8 And PostMenge > 0 Then
                    NG_HistorieTableAdapter.InsertStatus(TeamID, True, 0, 0, "", lblSchicht.Text, MA_Anzahl, DateDiff(DateInterval.Day, StartTag, dimDateEnd.Date), ProdModi, PostMenge, Werkstueckaktuell)
                End If
                PostMenge = 0
            End If

            ' ProdModi 6 always records an unjustified stop (Vorgang 4) and never a productive
            ' one.
            If ProdModi = 6 Then
                ProdVorgang = 4
                Stoergrund = unbegruendetStr
                produktiv = False
            End If
            ' No production overrides the above: Vorgang 11, zero duration and a blank reason.
            If cbStoergrund.Text = keineProdStr And My.Settings.keineProd Then
                ProdVorgang = 11
                timeDiff = 0
                Stoergrund = " "
            End If
            ' Closes the interval since letzterTakt with the flag and quantity worked out above.
            NG_HistorieTableAdapter.InsertStatus(TeamID, produktiv, ProdVorgang, timeDiff, Stoergrund, lblSchicht.Text, MA_Anzahl, DateDiff(DateInterval.Day, StartTag, dimDateEnd.Date), ProdModi, PostMenge, Werkstueckaktuell)
            lv_eintragen(timeDiff, 1)
            produktiv = False
        Else
            btnPause.Text = PauseStartStr
            ' Records the pause itself as Vorgang 5, lasting from the pause start until now.
            NG_HistorieTableAdapter.InsertStatus(TeamID, False, 5, timeDiff, " ", lblSchicht.Text, MA_Anzahl, DateDiff(DateInterval.Day, StartTag, dimDateEnd.Date), ProdModi, 0, 0)
            ' With a buffer left, production resumes while Pauseaktiv stays True. Shift end or a
            ' later call clears it.
            If PuffernachPause > 0 And vonClick Then
                produktiv = True
                ButtonPausegedr = True
            Else
                Pauseaktiv = False
                PuffernachPause = 0
                ButtonPausegedr = False
            End If
        End If
        If ProdModi > 3 Then 'Sollte sich während der Laufzeit die Mitarbeiterzahl in der DB verändern, wird diese hier aktualisiert, wenn die Taktzeit (Einzelplatz) bzw. die Taktschnittzeit (Fließarbeit oder NG-Zeit je MA) erreicht wurde bzw. wenn auf Pause geklickt wurde
            ' Only modes above 3 scale by staff, so only they refresh MA_Anzahl.
            MA_Anzahl = NG_MitarbeiterlisteTableAdapter.GetMA_Anzahl(lblTeamName.Text)
        End If
        Update_Status()
        ' Restarts timing here, so the next interval measures from this toggle.
        letzterTakt = clientDate
        letzteStoerung = clientDate
        Tabelleaktualisieren()
    End Sub
End Class
