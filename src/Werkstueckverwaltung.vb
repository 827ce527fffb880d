' Maintains per-team workpiece records (Taktzeit, pieces per cycle, and optionally weight with
' tolerance and TaktSchnitt) through table adapters, shown in a grid and a combo box that are
' rebuilt from the database after every change. Choosing a team fills the grid and the workpiece
' list, and choosing a workpiece loads its stored values into the text boxes. The add button
' validates the input, then updates the matching team and workpiece row or inserts a new one. The
' optional fields are shown only when Login_NG.Abfrage_Spalte returns "JA" at load, and later
' handlers read or write them only while they are visible. An import reads workpiece names from
' column A of a workbook beside the executable and applies the entered cycle values to each name.
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Public Class Werkstueckverwaltung
    Public Sub New()
        InitializeComponent()
        MdiParent = NGMain
    End Sub

    Private Sub Werkstueckverwaltung_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.MdiParent = NGMain

        Dim row_aktueller_Einstellung As Data.DataRow
        ' Adds one team entry for each settings row, so the team list matches the settings table
        ' at load time.
        For Each row_aktueller_Einstellung In Me.NG_EinstellungenTableAdapter.GetData.Rows
            cbTeam.Items.Add(row_aktueller_Einstellung.Item("TeamName"))
        Next row_aktueller_Einstellung

        ' Command() returns the program's command-line arguments, so the import button appears
        ' only when the program was started with exactly "Artikelliste".
        If (Command() = "Artikelliste") Then
            btnausexcel.Visible = True
        End If

        ' Making these boxes visible is what later switches weight and tolerance validation,
        ' loading and saving on.
        If (Login_NG.Abfrage_Spalte("NG_Werkstueckdaten", "Gewicht") = "JA") Then
            lblGewicht.Visible = True
            tbGewicht.Visible = True
            lblToleranz.Visible = True
            tbToleranz.Visible = True
        End If

        If (Login_NG.Abfrage_Spalte("NG_Werkstueckdaten", "TaktSchnitt") = "JA") Then
            lblTaktSchnitt.Visible = True
            tbTaktSchnitt.Visible = True
        End If

    End Sub

    Private Sub btnloeschen_Click(sender As Object, e As EventArgs) Handles btnloeschen.Click

        For Each selRow As DataGridViewRow In dgvWerkstuecke.SelectedRows

            ' Cells 0 and 1 hold the team name and workpiece as filled by
            ' cbTeam_SelectedIndexChanged, so each deletion is keyed on that pair.
            NG_WerkstueckdatenTableAdapter.Werkstueckloeschen(selRow.Cells(0).Value.ToString, selRow.Cells(1).Value.ToString)

        Next

        ' Reloads the grid for the team still shown in cbTeam, so deleted rows disappear.
        cbTeam_SelectedIndexChanged(Nothing, Nothing)

    End Sub

    Private Sub cbTeam_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTeam.SelectedIndexChanged

        ' Clearing both lists first keeps repeated reloads from stacking duplicate entries.
        dgvWerkstuecke.Rows.Clear()
        cbWerkstueck.Items.Clear()

        Dim row_Werkstueck As DataRow
        For Each row_Werkstueck In NG_WerkstueckdatenTableAdapter.GetTeamZeilen(cbTeam.Text)
            ' Values go in the order TeamName, Werkstueck, Taktzeit, Stueck, which the grid's
            ' columns and the delete handler's cell indexes depend on.
            dgvWerkstuecke.Rows.Add(row_Werkstueck.Item("TeamName"), row_Werkstueck.Item("Werkstueck"), row_Werkstueck.Item("Taktzeit"), row_Werkstueck.Item("Stueck"))
            cbWerkstueck.Items.Add(row_Werkstueck.Item("Werkstueck"))
        Next row_Werkstueck

        ' Empties the edit boxes so values from the previous selection are not saved under the
        ' newly chosen team.
        cbWerkstueck.Text = ""
        tbTaktzeit.Text = ""
        tbStueck.Text = ""
        tbGewicht.Text = ""
        tbToleranz.Text = ""
        tbTaktSchnitt.Text = ""

    End Sub

    Private Sub btnhinzufuegen_Click(sender As Object, e As EventArgs) Handles btnhinzufuegen.Click

        ' The lookup result decides further down whether the row is updated or inserted.
        Dim table_Werkstueck As DataTable = NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(cbTeam.Text, cbWerkstueck.Text)

        ' Checks run in order and the first failure shows its message and aborts. For example, a
        ' Taktzeit of "1" passes the numeric check but is rejected by the minimum of 2, while "2"
        ' is accepted.
        If (cbTeam.Text = Nothing) Then
            MsgBox("Bitte Team auswählen!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (cbWerkstueck.Text = Nothing) Then
            MsgBox("Bitte Werkstück eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (cbWerkstueck.Text = My.Resources.ProjektStrings.allgWerkstueckStr) Then
            MsgBox(My.Resources.ProjektStrings.allgWerkstueckStr + " kann für das Werkstück nicht eingegeben werden!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (tbTaktzeit.Text = Nothing) Then
            MsgBox("Bitte Taktzeit eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (tbStueck.Text = Nothing) Then
            MsgBox("Bitte Stückzahl pro Takt eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (Not (IsNumeric(tbTaktzeit.Text))) Then
            MsgBox("Bitte bei Taktzeit nur Zahlen eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (CDbl(tbTaktzeit.Text) < 2) Then
            MsgBox("Bitte die maximale Taktzeit mit mindestens 2 Sekunden angeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (Not IsNumeric(tbStueck.Text)) Then
            MsgBox("Bitte bei Stückzahl nur Zahlen eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        End If

        ' Tolerance is checked before weight, so with both invalid only the tolerance message
        ' appears.
        If (tbGewicht.Visible) Then
            If (Not IsNumeric(tbToleranz.Text)) Then
                MsgBox("Bitte für Toleranz nur numerische Werte eingeben!", vbOKOnly, "Achtung")
                Exit Sub
            ElseIf (Not IsNumeric(tbGewicht.Text)) Then
                MsgBox("Bitte für Gewicht nur numerische Werte eingeben!", vbOKOnly, "Achtung")
                Exit Sub
            End If
        End If

        If (tbTaktSchnitt.Visible) Then
            If (Not IsNumeric(tbTaktSchnitt.Text)) Then
                MsgBox("Bitte für Takt Schnitt nur numerische Werte eingeben!", vbOKOnly, "Achtung")
                Exit Sub
            ElseIf (CDec(tbTaktSchnitt.Text) <= 0) Then
                MsgBox("Bitte für Takt Schnitt Werte größer 0 eingeben!", vbOKOnly, "Achtung")
                Exit Sub
            End If
        End If

        ' An existing row for this team and workpiece is updated; otherwise a new one is inserted.
        If (table_Werkstueck.Rows.Count > 0) Then
            NG_WerkstueckdatenTableAdapter.UpdateWerkstueck(CDec(tbTaktzeit.Text), CDec(tbStueck.Text), cbTeam.Text, cbWerkstueck.Text)
        Else
            Me.NG_WerkstueckdatenTableAdapter.InsertWerkstueck(cbTeam.Text, cbWerkstueck.Text, CDec(tbTaktzeit.Text), CDec(tbStueck.Text))
        End If

        If (tbGewicht.Visible) Then
            ' Runs after the insert or update above. Note that this call takes the workpiece
            ' before the team, unlike UpdateWerkstueck.
            Werkstueck_GewichtTableAdapter.UpdateEinstWaage(CDec(tbGewicht.Text), CDec(tbToleranz.Text), cbWerkstueck.Text, cbTeam.Text)
        End If

        If (tbTaktSchnitt.Visible) Then
            NG_WerkstueckdatenTaktSchnittTableAdapter.UpdateTaktSchnitt(CDec(tbTaktSchnitt.Text), cbTeam.Text, cbWerkstueck.Text)
        End If

        ' The reload also clears all edit boxes after saving.
        cbTeam_SelectedIndexChanged(Nothing, Nothing)

    End Sub

    Private Sub btnzurueck_Click(sender As Object, e As EventArgs) Handles btnzurueck.Click
        Me.Close()
    End Sub

    Private Sub cbWerkstueck_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbWerkstueck.SelectedIndexChanged

        Dim row_Werkstueck As DataRow
        ' Each matching row's IDNummer is the key for the weight, tolerance and TaktSchnitt
        ' lookups.
        For Each row_Werkstueck In NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(cbTeam.Text, cbWerkstueck.Text)
            If (row_Werkstueck.Item("Werkstueck").ToString = cbWerkstueck.Text) Then
                tbTaktzeit.Text = row_Werkstueck.Item("Taktzeit").ToString
                tbStueck.Text = row_Werkstueck.Item("Stueck").ToString
                If (tbGewicht.Visible) Then
                    tbGewicht.Text = Werkstueck_GewichtTableAdapter.GetGewicht(CInt(row_Werkstueck.Item("IDNummer"))).ToString
                    tbToleranz.Text = Werkstueck_GewichtTableAdapter.GetToleranz(CInt(row_Werkstueck.Item("IDNummer"))).ToString
                End If
                If (tbTaktSchnitt.Visible) Then
                    tbTaktSchnitt.Text = NG_WerkstueckdatenTaktSchnittTableAdapter.GetTaktSchnitt(CInt(row_Werkstueck.Item("IDNummer"))).ToString
                End If
            End If
        Next row_Werkstueck

    End Sub

    Private Sub btnausexcel_Click(sender As Object, e As EventArgs) Handles btnausexcel.Click

        ' The import has no workpiece check; instead, the Taktzeit and piece count typed into the
        ' boxes are applied to every imported name.
        If (cbTeam.Text = Nothing) Then
            MsgBox("Bitte Team auswählen!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (tbTaktzeit.Text = Nothing) Then
            MsgBox("Bitte Taktzeit eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (tbStueck.Text = Nothing) Then
            MsgBox("Bitte Stückzahl pro Takt eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (Not (IsNumeric(tbTaktzeit.Text))) Then
            MsgBox("Bitte bei Taktzeit nur Zahlen eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        ElseIf (Not (IsNumeric(tbStueck.Text))) Then
            MsgBox("Bitte bei Stückzahl nur Zahlen eingeben!", vbOKOnly, "Achtung")
            Exit Sub
        End If

        ' The workbook is expected in the program's startup folder under this fixed name.
        Dim strFile As String = Application.StartupPath + "\Artikelliste.xlsx"
        Dim objExcel As New Excel.Application
        Dim objBook As Excel.Workbook
        Dim objSheet As Excel.Worksheet

        ' Any failure to open is reported as a missing file, and the Excel instance is quit and
        ' released before returning so no process is left running.
        Try
            objBook = objExcel.Workbooks.Open(strFile)
        Catch ex As Exception
            MsgBox("Datei wurde nicht gefunden!", vbOKOnly, "Achtung")
            objExcel.Quit()
            Marshal.ReleaseComObject(objExcel)
            Exit Sub
        End Try

        objSheet = objBook.Sheets(1)

        Me.Cursor = Cursors.WaitCursor

        Dim celltext As String
        Dim zaehler As Integer = 1

        Try
        ' Reads column A from row 1 downward and stops at the first empty cell, because an empty
        ' cell yields Nothing, which equals "". For example, names in A1 to A3 give three updates
        ' or inserts and the loop stops at A4.
        For i = 1 To 999999

            celltext = CStr(objSheet.Range("A" + CStr(zaehler)).Value)

            If (celltext = "") Then
                Exit For
            Else

                ' Uses the same update-or-insert rule as the add button, applied to each name read
                ' from the sheet.
                If (NG_WerkstueckdatenTableAdapter.GetZeileWerkstueck(cbTeam.Text, celltext).Rows.Count > 0) Then
                    NG_WerkstueckdatenTableAdapter.UpdateWerkstueck(CDec(tbTaktzeit.Text), CDec(tbStueck.Text), cbTeam.Text, celltext)
                Else
                    Me.NG_WerkstueckdatenTableAdapter.InsertWerkstueck(cbTeam.Text, celltext, CDec(tbTaktzeit.Text), CDec(tbStueck.Text))
                End If

            End If

            zaehler += 1

        Next

        ' Refreshes the grid so imported workpieces show up for the selected team.
        cbTeam_SelectedIndexChanged(Nothing, Nothing)

        Finally
        ' This block runs even if a database call throws, so the workbook is closed, Excel is
        ' quit, the COM references are released and the cursor is restored.
        objBook.Close()
        objExcel.Quit()

        Marshal.ReleaseComObject(objSheet)
        Marshal.ReleaseComObject(objBook)
        Marshal.ReleaseComObject(objExcel)

        Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub pbBrasanex_Click(sender As Object, e As EventArgs) Handles pbBrasanex.Click
        ' Hands the web address to the shell, which opens it with the default handler.
        Process.Start("www.vendor-site.example")
    End Sub
End Class
