''' <summary>
''' A form for editing weekly shift models. Each model has up to three shifts on each of seven days,
''' entered in DateTimePickers named dtpStart{shift}{day} and dtpEnde{shift}{day}, such as
''' dtpStart23 for shift 2 on day 3. Choosing a name in cbBezeichnung loads that model's 7 rows into
''' the pickers. Saving first runs Zeitfenster_Kontrolle and then either updates or inserts one row
''' per day. The step buttons change whichever picker last received focus, which the GotFocus
''' handlers record in aktiverdtp. A grid of team-to-model assignments is filled on Load and written
''' back by its own button.
''' </summary>
Public Class Schichtmodelle
    Public Sub New()
        InitializeComponent()
        ' Makes the form an MDI child of the main window; Load assigns the same parent again.
        MdiParent = NGMain
    End Sub

    ''' <summary>
    ''' Last picker that received focus, set by the GotFocus handlers and used by the step buttons;
    ''' it stays Nothing until a picker has been focused.
    ''' </summary>
    Dim aktiverdtp As Control

    Private Sub btnspeichern_Click(sender As Object, e As EventArgs) Handles btnspeichern.Click
        ' Index 0 to 2 holds shift 1 to 3 of the day being saved; the arrays are overwritten for
        ' each day.
        Dim endespeichern(2), startespeichern(2) As String
        Dim modelleintragen As Boolean = False
        Dim i, l As Integer

        If cbBezeichnung.Text = "" Then
            MsgBox("Bitte eine Bezeichnung für das Schichtmodell eingeben!", , "Achtung")
            Exit Sub
        End If

        ' An existing name switches the save from inserting 7 new rows to updating the 7 stored
        ' ones, and it also stops the name from being added to the lists a second time.
        For Each dr As DataRow In NG_SchichtmodelleabfrageTableAdapter.GetSchichtbezeichnungen.Rows
            If cbBezeichnung.Text = dr("Schichtname").ToString Then modelleintragen = True
        Next

        ' Validation runs before any row is written, so a rejected model leaves the database
        ' unchanged; the check has already focused the picker to correct.
        If Zeitfenster_Kontrolle() = False Then
            MsgBox("Die Schichtzeiten überlagern sich. Daten wurden nicht gespeichert!", , "Achtung")
            Exit Sub
        End If

        ' i is the 0-based day index stored with each row, while picker names use i + 1: for i = 2
        ' and l = 1 the loop reads dtpStart13 and dtpEnde13.
        For i = 0 To 6
            For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
                For l = 1 To 3
                    If dateTimePicker.Name = "dtpStart" & l & (i + 1) Then
                        ' TimeOfDay.ToString gives an hh:mm:ss string such as 06:30:00, so the
                        ' picker's date part is never stored.
                        startespeichern(l - 1) = dateTimePicker.Value.TimeOfDay.ToString
                    End If
                    If dateTimePicker.Name = "dtpEnde" & l & (i + 1) Then
                        endespeichern(l - 1) = dateTimePicker.Value.TimeOfDay.ToString
                    End If
                Next
            Next
            If modelleintragen = True Then
                NG_SchichtmodelleTableAdapter.UpdateSchichten(startespeichern(0), endespeichern(0), startespeichern(1), endespeichern(1), startespeichern(2), endespeichern(2), cbBezeichnung.Text, CByte(i))
            Else
                NG_SchichtmodelleTableAdapter.InsertSchichtmodell(cbBezeichnung.Text, CByte(i), startespeichern(0), endespeichern(0), startespeichern(1), endespeichern(1), startespeichern(2), endespeichern(2))
            End If
        Next

        ' Only a newly inserted model is added to the settings form's combo, this form's combo and
        ' the grid's combo column.
        If modelleintragen = False Then
            Einstellungen.cbSchichtmodell.Items.Add(cbBezeichnung.Text)
            cbBezeichnung.Items.Add(cbBezeichnung.Text)
            dgvcbSchichtmod.Items.Add(cbBezeichnung.Text)
        End If

        MsgBox("Schichtmodell gespeichert!", , "Info")
    End Sub

    Private Sub Schichtmodelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the team assignment table that btnTeamspeichern_Click later writes back.
        NG_SchichtmodZuweisung.FillSchichtmodzuw(Tuning_DatenbankDataSet.NG_SchichtmodZuweisung)
        MdiParent = NGMain

        ' Both the model combo and the grid's combo column get every stored model name in the
        ' order the query returns them.
        For Each dr As DataRow In NG_SchichtmodelleabfrageTableAdapter.GetSchichtbezeichnungen.Rows
            cbBezeichnung.Items.Add(dr("Schichtname").ToString)
            dgvcbSchichtmod.Items.Add(dr("Schichtname").ToString)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, which fills the pickers with the first
        ' model; with no stored model this index is out of range and throws.
        cbBezeichnung.SelectedIndex = 0

        ' Sizes the grid to its rows at 24 pixels each plus 28 for the header, so 5 rows give 148
        ' pixels.
        dgvSchichtmod.Height = dgvSchichtmod.Rows.Count * 24 + 28

    End Sub

    ''' <summary>
    ''' Returns False and focuses the offending picker at the first conflict it finds, otherwise
    ''' True. Pickers are visited in collection order, so which conflict is reported depends on that
    ''' order.
    ''' </summary>
    Private Function Zeitfenster_Kontrolle() As Boolean
        For Each dtp As DateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            Dim zeit As TimeSpan = dtp.Value.TimeOfDay
            ' The last character of a picker's name is its day digit 1 to 7; danach is the
            ' following day, with day 7 wrapping to day 1.
            Dim nummer As Integer = Microsoft.VisualBasic.Right(dtp.Name, 1)
            Dim danach As Integer = nummer + 1
            If danach = 8 Then danach = 1
            Dim gestartet1 As Boolean = dtp.Name Like "dtpStart1*"
            Dim gestartet2 As Boolean = dtp.Name Like "dtpStart2*"

            ' Shift 1 must never end before it starts. Shift 2 must not either, but only when
            ' shift 3 of that day is in use, meaning its start differs from its end. Example:
            ' Start1 22:00 and Ende1 06:00 gives +16 h and fails.
            If gestartet1 = True Or (gestartet2 = True And CType(Me.Controls("dtpStart3" & nummer), DateTimePicker).Value.TimeOfDay <> CType(Me.Controls("dtpEnde3" & nummer), DateTimePicker).Value.TimeOfDay) Then
                If zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Start", "Ende")), DateTimePicker).Value.TimeOfDay).TotalSeconds > 0 Then
                    CType(Me.Controls(Replace(dtp.Name, "Start", "Ende")), DateTimePicker).Focus()
                    Return False
                End If
            End If

            If dtp.Name Like "dtpStart2*" Then
                ' Shift 2 may not start before shift 1 ends, unless shift 2 is empty (start equals
                ' end). Example: Ende1 14:00 and Start2 13:30 fails, and focus goes to Ende1.
                If zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Start2", "Ende1")), DateTimePicker).Value.TimeOfDay).TotalSeconds < 0 And zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Start2", "Ende2")), DateTimePicker).Value.TimeOfDay).TotalSeconds <> 0 Then
                    CType(Me.Controls(Replace(dtp.Name, "Start2", "Ende1")), DateTimePicker).Focus()
                    Return False
                End If
            End If

            If dtp.Name Like "dtpStart3*" Then
                ' Same rule one step later: shift 3 may not start before shift 2 ends unless shift
                ' 3 is empty.
                If zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Start3", "Ende2")), DateTimePicker).Value.TimeOfDay).TotalSeconds < 0 And zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Start3", "Ende3")), DateTimePicker).Value.TimeOfDay).TotalSeconds <> 0 Then
                    CType(Me.Controls(Replace(dtp.Name, "Start3", "Ende2")), DateTimePicker).Focus()
                    Return False
                End If
            End If

            If dtp.Name Like "dtpEnde3*" Then
                ' Applies when shift 3 crosses midnight (end earlier than start). It fails if that
                ' end lies after the start of the next day's shift 1, and only if that shift is in
                ' use. Example: day 7 runs 22:00 to 07:00 and day 1 shift 1 runs 06:00 to 14:00,
                ' so 07:00 is after 06:00 and the check fails.
                If zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Ende3", "Start3")), DateTimePicker).Value.TimeOfDay).TotalSeconds < 0 And CType(Me.Controls("dtpStart1" & danach.ToString), DateTimePicker).Value.TimeOfDay.Subtract(CType(Me.Controls("dtpEnde1" & danach.ToString), DateTimePicker).Value.TimeOfDay).TotalSeconds <> 0 And zeit.Subtract(CType(Me.Controls("dtpStart1" & danach.ToString), DateTimePicker).Value.TimeOfDay).TotalSeconds > 0 Then
                    dtp.Focus()
                    Return False
                End If
            End If

            If dtp.Name Like "dtpEnde2*" Then
                ' The same check for a shift 2 that crosses midnight; it also compares against the
                ' next day's shift 1.
                If zeit.Subtract(CType(Me.Controls(Replace(dtp.Name, "Ende2", "Start2")), DateTimePicker).Value.TimeOfDay).TotalSeconds < 0 And CType(Me.Controls("dtpStart1" & danach.ToString), DateTimePicker).Value.TimeOfDay.Subtract(CType(Me.Controls("dtpEnde1" & danach.ToString), DateTimePicker).Value.TimeOfDay).TotalSeconds <> 0 And zeit.Subtract(CType(Me.Controls("dtpStart1" & danach.ToString), DateTimePicker).Value.TimeOfDay).TotalSeconds > 0 Then
                    dtp.Focus()
                    Return False
                End If
            End If
        Next

        Return True

    End Function

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs) Handles btnloeschen.Click
        Dim schichtname As String
        ' The model is deleted only after a Yes in the confirmation box.
        If MsgBox("Soll das Schichtmodell wirklich gelöscht werden?", vbYesNo, "Abfrage") = vbYes Then
            schichtname = cbBezeichnung.Text

            ' Removes the model's rows and then updates the settings table through
            ' UpdateSchichtmodloeschen with the deleted name. The assignment table is then
            ' reloaded so the grid reflects the database after both changes.
            NG_SchichtmodelleTableAdapter.DeleteSchichtmodell(schichtname)
            NG_EinstellungenTableAdapter.UpdateSchichtmodloeschen(schichtname)
            NG_SchichtmodZuweisung.FillSchichtmodzuw(Tuning_DatenbankDataSet.NG_SchichtmodZuweisung)

            Einstellungen.cbSchichtmodell.Items.Remove(schichtname)
            ' Moving the selection to the first entry reloads that model's times before the
            ' deleted name is removed from the three lists.
            cbBezeichnung.SelectedIndex = 0
            cbBezeichnung.Items.Remove(schichtname)
            dgvcbSchichtmod.Items.Remove(schichtname)

        End If

    End Sub

    Private Sub cbBezeichnung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbBezeichnung.SelectedIndexChanged
        Dim schichtmodelltabelle As DataTable
        Dim controlname As String
        schichtmodelltabelle = NG_SchichtmodelleTableAdapter.GetSchichtmodell(cbBezeichnung.Text)

        ' Times are loaded only when the model has exactly 7 rows, one per day; any other count,
        ' including an unsaved name, resets every picker to 12:00 today.
        If schichtmodelltabelle.Rows.Count = 7 Then
            For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
                controlname = dateTimePicker.Name
                ' The row index is the day digit minus 1 and the column is the middle of the name:
                ' dtpStart13 gives row 2 and column Start1, and dtpEnde21 gives row 0 and column
                ' Ende2. The text is parsed with CDate, so it must match the current culture's
                ' date format.
                dateTimePicker.Value = CDate(Today.ToString("dd.MM.yyyy") & " " &
                                             schichtmodelltabelle.Rows(CInt(Microsoft.VisualBasic.Right(controlname, 1)) - 1)(controlname.Substring(3, controlname.Length - 4)).ToString)
            Next
        Else
            For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
                dateTimePicker.Value = Today & " 12:00:00"
            Next
        End If

    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click

        ' Close does not end this handler, so the settings combo below is still rebuilt after the
        ' form closes.
        Me.Close()

        Einstellungen.cbSchichtmodell.Items.Clear()
        ' The fixed manual entry always comes first, followed by every stored model name.
        Einstellungen.cbSchichtmodell.Items.Add("manuelles Schicht-Start/Ende")
        For Each dr As DataRow In NG_SchichtmodelleabfrageTableAdapter.GetSchichtbezeichnungen.Rows
            Einstellungen.cbSchichtmodell.Items.Add(dr("Schichtname"))
        Next

        Einstellungen.Seite_aktualisieren()

    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        Process.Start("www.consulting.example")
    End Sub

    ''' <summary>
    ''' Saving assignments is independent of saving the shift times above; each has its own button
    ''' and message.
    ''' </summary>
    Private Sub btnTeamspeichern_Click(sender As Object, e As EventArgs) Handles btnTeamspeichern.Click
        ' Writes only the team assignment rows edited in the grid.
        ' Mono's grid doesn't end the edit of its current row when it loses focus, so the Update
        ' would skip that row: ended here, as Windows does on leaving the grid.
        NG_SchichtmodZuweisungBindingSource.EndEdit()
        ' Sends every pending insert, update and delete in the assignment table through the
        ' adapter.
        NG_SchichtmodZuweisung.Update(Tuning_DatenbankDataSet.NG_SchichtmodZuweisung)
        MsgBox("Änderungen der zugewiesenen Schichtmodelle wurden gespeichert!", , "Info")
    End Sub

    Private Sub btnplus1h_Click(sender As Object, e As EventArgs) Handles btnplus1h.Click
        ' A step button does nothing until some picker has had focus, because clicking the button
        ' itself does not change aktiverdtp.
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            ' The picker is found by name among the form's direct controls, and Select gives focus
            ' back to it so repeated clicks keep changing the same field.
            If dateTimePicker.Name = aktiverdtp.Name Then
                ' Adding hours also changes the date part: 23:30 plus one hour becomes 00:30 on
                ' the next day. Only TimeOfDay is read on save, so 00:30:00 is stored.
                dateTimePicker.Value = dateTimePicker.Value.AddHours(1)
                dateTimePicker.Select()
            End If
        Next
    End Sub

    Private Sub btnminus1h_Click(sender As Object, e As EventArgs) Handles btnminus1h.Click
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            If dateTimePicker.Name = aktiverdtp.Name Then
                ' One hour back from 00:30 gives 23:30 on the previous day; the saved time wraps
                ' in the same way.
                dateTimePicker.Value = dateTimePicker.Value.AddHours(-1)
                dateTimePicker.Select()
            End If
        Next
    End Sub

    Private Sub btnplus10min_Click(sender As Object, e As EventArgs) Handles btnplus10min.Click
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            If dateTimePicker.Name = aktiverdtp.Name Then
                ' The same lookup as the hour buttons, stepping by 10 minutes.
                dateTimePicker.Value = dateTimePicker.Value.AddMinutes(10)
                dateTimePicker.Select()
            End If
        Next
    End Sub

    Private Sub btnminus10min_Click(sender As Object, e As EventArgs) Handles btnminus10min.Click
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            If dateTimePicker.Name = aktiverdtp.Name Then
                dateTimePicker.Value = dateTimePicker.Value.AddMinutes(-10)
                dateTimePicker.Select()
            End If
        Next
    End Sub

    Private Sub btnplus1min_Click(sender As Object, e As EventArgs) Handles btnplus1min.Click
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            If dateTimePicker.Name = aktiverdtp.Name Then
                ' Same pattern with a 1-minute step; the minus buttons below mirror these steps.
                dateTimePicker.Value = dateTimePicker.Value.AddMinutes(1)
                dateTimePicker.Select()
            End If
        Next
    End Sub

    Private Sub btnminus1min_Click(sender As Object, e As EventArgs) Handles btnminus1min.Click
        If aktiverdtp Is Nothing Then Exit Sub
        For Each dateTimePicker In Me.Controls.OfType(Of DateTimePicker)()
            If dateTimePicker.Name = aktiverdtp.Name Then
                dateTimePicker.Value = dateTimePicker.Value.AddMinutes(-1)
                dateTimePicker.Select()
            End If
        Next
    End Sub


    ''' <summary>
    ''' Every picker has an identical handler that records it as the target of the step buttons; a
    ''' picker added without such a handler can never be changed by them.
    ''' </summary>
    Private Sub dtpStart11_Fokus(sender As Object, e As EventArgs) Handles dtpStart11.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart12_Fokus(sender As Object, e As EventArgs) Handles dtpStart12.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart13_Fokus(sender As Object, e As EventArgs) Handles dtpStart13.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart14_Fokus(sender As Object, e As EventArgs) Handles dtpStart14.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart15_Fokus(sender As Object, e As EventArgs) Handles dtpStart15.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart16_Fokus(sender As Object, e As EventArgs) Handles dtpStart16.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart17_Fokus(sender As Object, e As EventArgs) Handles dtpStart17.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde11_Fokus(sender As Object, e As EventArgs) Handles dtpEnde11.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde12_Fokus(sender As Object, e As EventArgs) Handles dtpEnde12.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde13_Fokus(sender As Object, e As EventArgs) Handles dtpEnde13.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde14_Fokus(sender As Object, e As EventArgs) Handles dtpEnde14.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde15_Fokus(sender As Object, e As EventArgs) Handles dtpEnde15.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde16_Fokus(sender As Object, e As EventArgs) Handles dtpEnde16.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde17_Fokus(sender As Object, e As EventArgs) Handles dtpEnde17.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart21_Fokus(sender As Object, e As EventArgs) Handles dtpStart21.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart22_Fokus(sender As Object, e As EventArgs) Handles dtpStart22.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart23_Fokus(sender As Object, e As EventArgs) Handles dtpStart23.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart24_Fokus(sender As Object, e As EventArgs) Handles dtpStart24.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart25_Fokus(sender As Object, e As EventArgs) Handles dtpStart25.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart26_Fokus(sender As Object, e As EventArgs) Handles dtpStart26.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart27_Fokus(sender As Object, e As EventArgs) Handles dtpStart27.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde21_Fokus(sender As Object, e As EventArgs) Handles dtpEnde21.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde22_Fokus(sender As Object, e As EventArgs) Handles dtpEnde22.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde23_Fokus(sender As Object, e As EventArgs) Handles dtpEnde23.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde24_Fokus(sender As Object, e As EventArgs) Handles dtpEnde24.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde25_Fokus(sender As Object, e As EventArgs) Handles dtpEnde25.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde26_Fokus(sender As Object, e As EventArgs) Handles dtpEnde26.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde27_Fokus(sender As Object, e As EventArgs) Handles dtpEnde27.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    ''' <summary>
    ''' Shift 3 pickers register the same way, and shift 3 is the one Zeitfenster_Kontrolle allows
    ''' to run past midnight.
    ''' </summary>
    Private Sub dtpStart31_Fokus(sender As Object, e As EventArgs) Handles dtpStart31.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart32_Fokus(sender As Object, e As EventArgs) Handles dtpStart32.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart33_Fokus(sender As Object, e As EventArgs) Handles dtpStart33.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart34_Fokus(sender As Object, e As EventArgs) Handles dtpStart34.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart35_Fokus(sender As Object, e As EventArgs) Handles dtpStart35.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart36_Fokus(sender As Object, e As EventArgs) Handles dtpStart36.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpStart37_Fokus(sender As Object, e As EventArgs) Handles dtpStart37.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde31_Fokus(sender As Object, e As EventArgs) Handles dtpEnde31.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde32_Fokus(sender As Object, e As EventArgs) Handles dtpEnde32.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde33_Fokus(sender As Object, e As EventArgs) Handles dtpEnde33.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde34_Fokus(sender As Object, e As EventArgs) Handles dtpEnde34.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde35_Fokus(sender As Object, e As EventArgs) Handles dtpEnde35.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde36_Fokus(sender As Object, e As EventArgs) Handles dtpEnde36.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub

    Private Sub dtpEnde37_Fokus(sender As Object, e As EventArgs) Handles dtpEnde37.GotFocus
        aktiverdtp = Me.ActiveControl
    End Sub
End Class
