' Prints the evaluation view through the AnzeigeDrucken print document, one page per PrintPage
' event, and adds the labelled rows of the on-screen stoppage list. A panel 1800 wide is printed
' as one snapshot. Any other width gets a heading followed, depending on the radio buttons, by key
' figures, the cycle grid, per-team stoppage lists or charts. Page state is kept in fields shared
' between calls: Seitenanzahl, aktTeamzeile, the grid rows and the Liste tables. Each row is
' removed as it is printed, so the next call resumes there, and the last page clears and reloads
' the lists and zeroes the counter.
Imports System.ComponentModel

Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form

    ' cbTeam.Enabled when printing starts: Mono disables the form, and so cbTeam, behind the
    ' print preview while the pages are drawn.
    Private cbTeamAktiv As Boolean

    ''' <summary>
    ''' Raised before each page is printed, so Vorschauseite_einrichten can adjust that page's
    ''' settings before PrintPage draws it.
    ''' </summary>
    Private Sub AnzeigeDrucken_QueryPageSettings(sender As Object, e As Printing.QueryPageSettingsEventArgs) Handles AnzeigeDrucken.QueryPageSettings
        Vorschauseite_einrichten(sender, e)
    End Sub

    ''' <summary>
    ''' Draws one page. Each call either returns with HasMorePages True, leaving the shared lists
    ''' and counters where the next call must pick up, or ends the job and resets them.
    ''' </summary>
    Private Sub AnzeigeDrucken_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles AnzeigeDrucken.PrintPage
        ' Druckseite_einrichten runs first on every page, before anything is drawn.
        Druckseite_einrichten(sender, e)
        Dim Text1 As String
        Dim Text2 As String
        Dim NGFont As New Font("Arial", 14, FontStyle.Bold)
        Dim UeberschriftFont As New Font("Arial", 12, FontStyle.Bold)
        Dim BeschriftungsFont As New Font("Arial", 12)
        Dim BeschriftungsFontklein As New Font("Arial", 8.25)
        Dim schwarzerPinsel As New SolidBrush(Color.Black)
        Dim roterPinsel As New SolidBrush(Color.IndianRed)
        ' Vertical drawing position. Each page starts at 20, and each printed line adds its own
        ' height.
        Dim PosDruckZeile As Integer = 20
        ' Name and Wert hold 21 entries (indexes 0 to 20), so the key-figure loop below needs at
        ' most 21 TextBoxes in plAuswertung.
        Dim Wert(20) As String
        Dim Name(20) As String
        Dim horzRechts As New StringFormat
        Dim horzLinks As New StringFormat
        Dim GridWaage As New DataGridView
        Dim dvi As New DataView
        ' Printed width per grid column, also 21 entries, so the printed grid may have at most 21
        ' columns.
        Dim DGVBreiten(20) As Integer
        Dim Berechnung As Double
        ' Prefix length chosen by the width-fitting loops; each loop sets it back to 51 before
        ' use.
        Dim i As Integer = 51
        Try

        ' A panel exactly 1800 wide is printed as a single picture, with no page counting and no
        ' further pages; every other width goes through the table and chart layouts below.
        If plAuswertung.Width = 1800 Then
            Dim rect As Rectangle = New Rectangle(0, 0, 1800, 1270)
            ' Target area with a 20 margin. PrintableArea is read as unrotated, so its Height
            ' gives the width and its Width the height, which fits a landscape page.
            Dim position As RectangleF = New RectangleF(20, 20, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 40, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 40)
            Dim bmp As Bitmap = New Bitmap(1800, 1270)
            Dim PanelHoehe As Integer = plAuswertung.Height
            ' With scrolling off, height set to the full 1270 and a white background, DrawToBitmap
            ' captures the whole 1800 by 1270 area; the three settings are put back after the
            ' capture.
            plAuswertung.AutoScroll = False
            plAuswertung.Height = 1270
            plAuswertung.BackColor = Color.White

            plAuswertung.DrawToBitmap(bmp, rect)
            e.Graphics.DrawImage(bmp, position, rect, GraphicsUnit.Pixel)
            ' Kinder_zeichnen gets the same Graphics and target rectangle as the snapshot, so
            ' whatever it draws lands in the same scaled area, on top of the picture.
            Kinder_zeichnen(plAuswertung, e.Graphics, position)
            bmp.Dispose()

            ' Restores the screen state, including the height saved before the capture.
            plAuswertung.Height = PanelHoehe
            plAuswertung.AutoScroll = True
            plAuswertung.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Else


            horzRechts.Alignment = StringAlignment.Far
            horzLinks.Alignment = StringAlignment.Near

            ' Seitenanzahl persists between calls: it is 1 on the first page of a job and is reset
            ' to 0 only when a page ends without HasMorePages.
            Seitenanzahl += 1
            ' Each section sets it True only when it breaks off; the reset at the end of this
            ' handler runs only if it is still False.
            e.HasMorePages = False

            ' The job heading appears on page 1 only. Positions: 20 + 25 = 45 for the title and
            ' date, 85 for period and shifts, 115 where the body starts.
            If Seitenanzahl = 1 Then
                PosDruckZeile += 25
                If cbTeamAktiv Then
                    ' The title names the team when cbTeamAktiv was saved True at print start,
                    ' otherwise the group.
                    Text1 = My.Resources.ProjektStrings.NGAuswertungTeamStr + ": " + cbTeam.Text
                Else
                    Text1 = My.Resources.ProjektStrings.NGAuswertungGruppeStr + ": " + cbGruppe.Text
                End If

                Text2 = My.Resources.ProjektStrings.ZeitraumStr + ": " + dtpvon.Value.ToString("dd-MM-yyyy") + " - " + dtpbis.Value.ToString("dd-MM-yyyy") + "          " +
                My.Resources.ProjektStrings.SchichtenStr + "  " + nudvonSchicht.Text + " - " + nudbisSchicht.Text

                e.Graphics.DrawString(Text1, NGFont, schwarzerPinsel, 100, PosDruckZeile)


                ' The value from DatumZeitTableAdapter.GetDatumZeit is right-aligned in a 300-wide
                ' box ending 50 before the right edge. That edge is PrintableArea.Height in
                ' landscape and Width in portrait.
                If AnzeigeDrucken.DefaultPageSettings.Landscape Then
                    e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, BeschriftungsFont, schwarzerPinsel, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 350, PosDruckZeile, 300, 30), horzRechts)
                Else
                    e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, BeschriftungsFont, schwarzerPinsel, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width) - 350, PosDruckZeile, 300, 30), horzRechts)
                End If

                PosDruckZeile += 40
                e.Graphics.DrawString(Text2, BeschriftungsFont, schwarzerPinsel, 100, PosDruckZeile)

                PosDruckZeile += 30
                If rbTakte.Checked = False Then
                    ' Key figures are listed only outside the cycle view. The number of TextBoxes
                    ' in the panel sets how many ListeName/ListeWert pairs are read, and every
                    ' index from 0 up must exist under both names, or the lookup returns Nothing
                    ' and .Text throws.
                    For intAnzahl As Integer = 0 To plAuswertung.Controls.OfType(Of TextBox).Count - 1
                        Name(intAnzahl) = plAuswertung.Controls("ListeName" & intAnzahl).Text
                        Wert(intAnzahl) = plAuswertung.Controls("ListeWert" & intAnzahl).Text
                    Next

                    For intAnzahl As Integer = 0 To plAuswertung.Controls.OfType(Of TextBox).Count - 1
                        ' Each pair takes one 25-high line: the name in bold at 150, the value
                        ' right-aligned in the box from 300 to 600.
                        e.Graphics.DrawString(Name(intAnzahl), UeberschriftFont, schwarzerPinsel, 150, PosDruckZeile)
                        e.Graphics.DrawString(Wert(intAnzahl), BeschriftungsFont, schwarzerPinsel, New Rectangle(300, PosDruckZeile, 300, 30), horzRechts)
                        PosDruckZeile += 25
                    Next
                End If
            End If

            ' Cycle view: the chosen grid is printed row by row, and rows are deleted as they are
            ' printed so the next page continues where this one stopped.
            If rbTakte.Checked Then
                If Seitenanzahl = 1 Then
                    ' On page 1 only, every Zeit value in FilterDaten is rewritten as hh:mm:ss
                    ' text. The column is made writable first, and each value must still cast to
                    ' TimeSpan.
                    FilterDaten.Columns("Zeit").ReadOnly = False
                    For Each FilterTag As DataRow In FilterDaten.Rows
                        FilterTag("Zeit") = CType(FilterTag("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                    Next
                Else
                    ' Continuation pages have no heading, so the grid starts at 20 + 50 = 70.
                    PosDruckZeile += 50
                End If

                ' The scale grid is printed only when chbWaage is checked, enabled and visible;
                ' any other state prints DGVTakte.
                If chbWaage.Checked And chbWaage.Enabled = True And chbWaage.Visible = True Then
                    GridWaage = DGVWaage
                Else
                    GridWaage = DGVTakte
                End If

                If GridWaage.Rows.Count > 0 Then
                    ' Each column's printed width is its on-screen width plus 8, so a column 92
                    ' wide moves the next one right by 100. Hidden columns still get a width here
                    ' but are skipped when advancing.
                    Array.Clear(DGVBreiten, 0, 20)
                    For intAnzahl As Integer = 0 To GridWaage.Columns.Count - 1
                        DGVBreiten(intAnzahl) = GridWaage.Columns(intAnzahl).Width + 8
                    Next

                    ' Left edge of the printed grid, set back to 50 for the header and for each
                    ' row.
                    Dim Lposi As Integer = 50

                    For intAnzahl As Integer = 0 To GridWaage.Columns.Count - 1
                        If GridWaage.Columns(intAnzahl).Visible = True Then
                            e.Graphics.DrawString(GridWaage.Columns(intAnzahl).HeaderText.ToString, BeschriftungsFontklein, schwarzerPinsel, Lposi, PosDruckZeile)
                            Lposi = Lposi + DGVBreiten(intAnzahl)
                        End If
                    Next
                    PosDruckZeile += 15
                    ' The grid is sorted descending on its first column and then walked from the
                    ' bottom up, so rows print in ascending order of that column.
                    GridWaage.Sort(GridWaage.Columns(0), ComponentModel.ListSortDirection.Descending)
                    ' No current cell, so removing the printed rows does not move it onto the new-row
                    ' placeholder (Mono's grid throws there when the last row goes).
                    GridWaage.CurrentCell = Nothing

                    ' The loop starts at Count - 2 to skip the new-row placeholder: with 3 data
                    ' rows Count is 4 and zaehler runs 2, 1, 0. Going backwards keeps the indexes
                    ' valid while each printed row is removed.
                    For zaehler As Integer = GridWaage.Rows.Count - 2 To 0 Step -1
                        Lposi = 50

                        For intAnzahl As Integer = 0 To GridWaage.Columns.Count - 1
                            If GridWaage.Columns(intAnzahl).Visible Then
                                ' Column 1 is printed as day.month.year and must hold a Date.
                                ' Every other visible cell is printed through ToString, so a cell
                                ' whose Value is Nothing would throw.
                                If intAnzahl = 1 Then
                                    e.Graphics.DrawString(CType(GridWaage.Rows.Item(zaehler).Cells(intAnzahl).Value, Date).ToString("dd.MM.yyyy"), BeschriftungsFontklein, schwarzerPinsel, Lposi, PosDruckZeile)
                                Else
                                    e.Graphics.DrawString(GridWaage.Rows.Item(zaehler).Cells(intAnzahl).Value.ToString, BeschriftungsFontklein, schwarzerPinsel, Lposi, PosDruckZeile)
                                End If
                                Lposi = Lposi + DGVBreiten(intAnzahl)
                            End If
                        Next
                        PosDruckZeile += 13
                        ' Removing the row after drawing it lets the next page resume: the next
                        ' call sorts again and starts from the new last data row.
                        GridWaage.Rows.RemoveAt(zaehler)
                        ' Rows are 13 high. The limit uses PrintableArea.Width, which is the page
                        ' height only in landscape. Past it, the page number goes near the bottom
                        ' right and the call ends, leaving the remaining rows for the next page.
                        If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 50 Then
                            e.HasMorePages = True
                            e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr + ": " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 350, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width) - 20, 300, 30), horzRechts)
                            Exit Sub
                        End If
                    Next
                End If
                ' Reached once every data row has been printed, or when there were none;
                ' btnaktualisieren_Click is then called with no sender or arguments.
                btnaktualisieren_Click(Nothing, Nothing)
            End If

            ' Stoppage list: one block per team in TabelleGruppe, starting at row aktTeamzeile,
            ' which persists across pages. The column headings repeat on every page; on a
            ' continuation page they sit at 20 + 40 = 60 and the rows start at 100.
            If rbListe.Checked And rbStoerungen.Checked Then
                PosDruckZeile = PosDruckZeile + 40
                e.Graphics.DrawString(My.Resources.ProjektStrings.StoergrundStr, UeberschriftFont, schwarzerPinsel, 130, PosDruckZeile)
                e.Graphics.DrawString(My.Resources.ProjektStrings.SummDauerStr, UeberschriftFont, schwarzerPinsel, 470, PosDruckZeile)
                e.Graphics.DrawString(My.Resources.ProjektStrings.AnzahlStoerStr, UeberschriftFont, schwarzerPinsel, 620, PosDruckZeile)
                PosDruckZeile = PosDruckZeile + 40

                ' Each pass prints one team's lists, clears them, advances aktTeamzeile and loads
                ' the next team with Stoergrundliste_fuellen; the loop ends after the last row of
                ' TabelleGruppe.
                Do

                    If cbTeamAktiv = False Then
                        ' Not at the top of a page (below its column headings, at 100), where a
                        ' break would start the same page again without end.
                        If PosDruckZeile > 100 And PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 100 Then
                            e.HasMorePages = True
                            e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                            Exit Sub
                        Else
                            ' In group mode each team's block starts with its name in red; a team
                            ' split over pages gets its name again at the top of the next page.
                            e.Graphics.DrawString(TabelleGruppe.Rows(aktTeamzeile)("TeamName").ToString, UeberschriftFont, roterPinsel, 80, PosDruckZeile)
                            PosDruckZeile += 30
                        End If

                    End If

                    ' Top-three mode prints only from ListeStoerungenalle, taking rows from the
                    ' end backwards, and topdrei stops it after three. With 5 rows, indexes 4, 3
                    ' and 2 are printed.
                    If chbtopdrei.Checked Then
                        Dim topdrei As Integer = 1
                        Dim zaehler As New Integer
                        zaehler = ListeStoerungenalle.Rows.Count
                        If zaehler > 0 Then
                            Dim index As Integer
                            For index = zaehler - 1 To 0 Step -1
                                ' The text is padded with spaces before being cut to 35
                                ' characters, so a short text does not make Substring throw. Rows
                                ' here are 40 high.
                                e.Graphics.DrawString((ListeStoerungenalle.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, 35), BeschriftungsFont, schwarzerPinsel, 120, PosDruckZeile)
                                ' SummeZeit is divided by 60 and shown with two decimals, so 150
                                ' becomes 2.50 min.; the decimal separator follows the current
                                ' culture.
                                e.Graphics.DrawString(((CType(ListeStoerungenalle.Rows(index)("SummeZeit"), Double) / 60)).ToString("0.00") + " min.", BeschriftungsFont, schwarzerPinsel, 500, PosDruckZeile)
                                e.Graphics.DrawString(ListeStoerungenalle.Rows(index)("Anzahl").ToString, BeschriftungsFont, schwarzerPinsel, 680, PosDruckZeile)
                                PosDruckZeile += 40
                                ' Each printed row is removed so a continuation page does not
                                ' repeat it; rows left over after the top three are cleared when
                                ' the team pass ends.
                                ListeStoerungenalle.Rows.Remove(ListeStoerungenalle.Rows(index))
                                If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 Then
                                    e.HasMorePages = True
                                    e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                                    Exit Sub
                                End If
                                If topdrei = 3 Then
                                    Exit For
                                End If
                                topdrei += 1
                            Next
                        End If
                    Else
                        Dim zaehler As New Integer
                        zaehler = ListeStoerungenunb.Rows.Count
                        If ListeStoerungenunb.Rows.Count > 0 Then

                            Dim index As Integer
                            For index = zaehler - 1 To 0 Step -1
                                Berechnung = CType(ListeStoerungenunb.Rows(index)("SummeZeit"), Double)
                                ' Negative sums print as zero. This list comes first and has no
                                ' heading of its own.
                                If Berechnung < 0 Then
                                    Berechnung = 0
                                End If
                                e.Graphics.DrawString((ListeStoerungenunb.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, 35), BeschriftungsFont, schwarzerPinsel, 120, PosDruckZeile)
                                e.Graphics.DrawString((Berechnung / 60).ToString("0.00") + " min.", BeschriftungsFont, schwarzerPinsel, 500, PosDruckZeile)
                                e.Graphics.DrawString(ListeStoerungenunb.Rows(index)("Anzahl").ToString, BeschriftungsFont, schwarzerPinsel, 680, PosDruckZeile)
                                PosDruckZeile += 30
                                ListeStoerungenunb.Rows.Remove(ListeStoerungenunb.Rows(index))
                                If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 Then
                                    e.HasMorePages = True
                                    e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                                    Exit Sub
                                End If
                            Next
                        End If

                        zaehler = ListeStoerungenorg.Rows.Count
                        If ListeStoerungenorg.Rows.Count > 0 Then
                            e.Graphics.DrawString(My.Resources.ProjektStrings.organisatStoerStr, UeberschriftFont, schwarzerPinsel, 100, PosDruckZeile)
                            PosDruckZeile += 30

                            For index As Integer = zaehler - 1 To 0 Step -1
                                ' The text length is fitted by measurement. i starts at 50 and
                                ' drops by one until the prefix measures under 375 wide, with at
                                ' most 50 tries; if none fits, i ends at 1. The 100 padding spaces
                                ' keep every Substring in range.
                                i = 51
                                Dim Versuche As Integer = 49
                                Do
                                    i = i - 1

                                    If e.Graphics.MeasureString((ListeStoerungenorg.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont).Width < 375 Then Exit Do
                                    Versuche = Versuche - 1
                                Loop Until Versuche < 0

                                ' Drawn at 120 and under 375 wide, the text ends before 495, ahead
                                ' of the minutes column at 500.
                                e.Graphics.DrawString((ListeStoerungenorg.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont, schwarzerPinsel, 120, PosDruckZeile)
                                e.Graphics.DrawString(((CType(ListeStoerungenorg.Rows(index)("SummeZeit"), Double) / 60)).ToString("0.00") + " min.", BeschriftungsFont, schwarzerPinsel, 500, PosDruckZeile)
                                e.Graphics.DrawString(ListeStoerungenorg.Rows(index)("Anzahl").ToString, BeschriftungsFont, schwarzerPinsel, 680, PosDruckZeile)
                                PosDruckZeile += 30
                                ListeStoerungenorg.Rows.Remove(ListeStoerungenorg.Rows(index))
                                If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 Then
                                    e.HasMorePages = True
                                    e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                                    Exit Sub
                                End If
                            Next
                        End If
                        zaehler = ListeStoerungentech.Rows.Count
                        If ListeStoerungentech.Rows.Count > 0 Then
                            ' An extra 10 above the technical heading separates it from the block
                            ' before.
                            PosDruckZeile += 10
                            e.Graphics.DrawString(My.Resources.ProjektStrings.technischeStoerStr, UeberschriftFont, schwarzerPinsel, 100, PosDruckZeile)
                            PosDruckZeile += 30

                            For index As Integer = zaehler - 1 To 0 Step -1
                                ' Same width fitting as for the organisational list, capped at 50
                                ' characters.
                                i = 51
                                Dim Versuche As Integer = 49
                                Do
                                    i = i - 1

                                    If e.Graphics.MeasureString((ListeStoerungentech.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont).Width < 375 Then Exit Do
                                    Versuche = Versuche - 1
                                Loop Until Versuche < 0

                                e.Graphics.DrawString((ListeStoerungentech.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont, schwarzerPinsel, 120, PosDruckZeile)
                                e.Graphics.DrawString(((CType(ListeStoerungentech.Rows(index)("SummeZeit"), Double) / 60)).ToString("0.00") + " min.", BeschriftungsFont, schwarzerPinsel, 500, PosDruckZeile)
                                e.Graphics.DrawString(ListeStoerungentech.Rows(index)("Anzahl").ToString, BeschriftungsFont, schwarzerPinsel, 680, PosDruckZeile)
                                PosDruckZeile += 30
                                ListeStoerungentech.Rows.Remove(ListeStoerungentech.Rows(index))
                                ' Unlike the other categories, this list breaks only while rows
                                ' remain, here or in the planned stoppages that follow on the page.
                                If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 And (ListeStoerungentech.Rows.Count > 0 Or ListeStoerungengepl.Rows.Count > 0) Then
                                    e.HasMorePages = True
                                    e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                                    Exit Sub
                                End If
                            Next
                        End If
                        zaehler = ListeStoerungengepl.Rows.Count
                        If ListeStoerungengepl.Rows.Count > 0 Then
                            e.Graphics.DrawString(My.Resources.ProjektStrings.geplanterStillStr, UeberschriftFont, schwarzerPinsel, 100, PosDruckZeile)
                            PosDruckZeile += 30

                            For index As Integer = zaehler - 1 To 0 Step -1
                                ' Same width fitting again, for the planned stoppages.
                                i = 51
                                Dim Versuche As Integer = 49
                                Do
                                    i = i - 1

                                    If e.Graphics.MeasureString((ListeStoerungengepl.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont).Width < 375 Then Exit Do
                                    Versuche = Versuche - 1
                                Loop Until Versuche < 0

                                e.Graphics.DrawString((ListeStoerungengepl.Rows(index)("Text").ToString + "                                                                                                    ").Substring(0, i), BeschriftungsFont, schwarzerPinsel, 120, PosDruckZeile)
                                e.Graphics.DrawString(((CType(ListeStoerungengepl.Rows(index)("SummeZeit"), Double) / 60)).ToString("0.00") + " min.", BeschriftungsFont, schwarzerPinsel, 500, PosDruckZeile)
                                e.Graphics.DrawString(ListeStoerungengepl.Rows(index)("Anzahl").ToString, BeschriftungsFont, schwarzerPinsel, 680, PosDruckZeile)
                                PosDruckZeile += 30
                                ListeStoerungengepl.Rows.Remove(ListeStoerungengepl.Rows(index))
                                If PosDruckZeile > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 Then
                                    e.HasMorePages = True
                                    e.Graphics.DrawString("Seite: " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                                    Exit Sub
                                End If
                            Next
                        End If

                    End If
                    ' When a team is finished, 20 is added for spacing. All five lists are then
                    ' cleared, including those this mode did not print, so nothing carries over to
                    ' the next team.
                    PosDruckZeile += 20
                    ListeStoerungenunb.Clear()
                    ListeStoerungenorg.Clear()
                    ListeStoerungentech.Clear()
                    ListeStoerungengepl.Clear()
                    ListeStoerungenalle.Clear()
                    ' Stoergrundliste_fuellen is called only while another team exists; after the
                    ' last one the lists stay empty until the reset at the end of the job.
                    aktTeamzeile += 1
                    If aktTeamzeile < TabelleGruppe.Rows.Count Then
                        Stoergrundliste_fuellen(TabelleGruppe.Rows(aktTeamzeile)("TeamName").ToString)
                    End If
                Loop Until aktTeamzeile >= TabelleGruppe.Rows.Count
            End If

            ' Charts are printed when the stoppage view shows a diagram, or in trend view, below
            ' whatever this page already holds.
            If (rbStoerungen.Checked And rbDiagramm.Checked) Or rbTrend.Checked Then

                ' Page 2 gets the job heading again, for example when the chart was pushed off
                ' page 1. Positions then run 45, 85 and 115, plus the 10 below.
                If Seitenanzahl = 2 Then
                    PosDruckZeile += 25
                    If cbTeamAktiv Then
                        Text1 = My.Resources.ProjektStrings.NGAuswertungTeamStr + ": " + cbTeam.Text
                    Else
                        Text1 = My.Resources.ProjektStrings.NGAuswertungGruppeStr + ": " + cbGruppe.Text
                    End If

                    Text2 = My.Resources.ProjektStrings.ZeitraumStr + ": " + dtpvon.Value.ToString("dd-MM-yyyy") + " - " + dtpbis.Value.ToString("dd-MM-yyyy") + "          " +
                    My.Resources.ProjektStrings.SchichtenStr + "  " + nudvonSchicht.Text + " - " + nudbisSchicht.Text

                    e.Graphics.DrawString(Text1, NGFont, schwarzerPinsel, 100, PosDruckZeile)
                    e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, BeschriftungsFont, schwarzerPinsel, New Rectangle(CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width)) - 350, PosDruckZeile, 300, 30), horzRechts)
                    PosDruckZeile += 40
                    e.Graphics.DrawString(Text2, BeschriftungsFont, schwarzerPinsel, 100, PosDruckZeile)
                    PosDruckZeile += 30
                End If
                PosDruckZeile += 10

                If chbWaage.Visible And chbWaage.Checked And chbWaage.Enabled Then

                    ' The border skin's page colour is emptied only for the capture and set back
                    ' to GradientInactiveCaption after drawing.
                    ChartWaage.BorderSkin.PageColor = Nothing

                    ' This scale fits the chart to the page width, taken from PrintableArea.Height
                    ' as in landscape. With Height 1150 and a chart 1100 wide, Faktor is 1.0, so
                    ' the chart is drawn 1000 wide at x 80 and at its scaled height.
                    Dim Faktor As Double = (AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50) / ChartWaage.Width
                    Dim position As Rectangle = New Rectangle(0, 0, ChartWaage.Width, ChartWaage.Height)
                    Dim bmp As Bitmap = New Bitmap(ChartWaage.Width, ChartWaage.Height)
                    Dim NeuePosi As RectangleF = New RectangleF(80, PosDruckZeile, CInt(Faktor * ChartWaage.Width) - 100, CInt(Faktor * ChartWaage.Height))
                    ' The fit check comes before drawing, so on overflow nothing is drawn and the
                    ' whole chart moves to the next page. It moves only once: page 2 draws it
                    ' whether it fits or not, so a chart taller than the page cannot page forever.
                    If Seitenanzahl = 1 And PosDruckZeile + (Faktor * bmp.Height) > If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 30 Then
                        e.HasMorePages = True
                        bmp.Dispose()
                        e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr + ": " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height)) - 20, 300, 30), horzRechts)
                        Exit Sub
                    End If
                    ' DrawToBitmap renders the chart at its screen size; DrawImage then scales
                    ' that bitmap into NeuePosi.
                    ChartWaage.DrawToBitmap(bmp, position)
                    e.Graphics.DrawImage(bmp, NeuePosi, position, GraphicsUnit.Pixel)
                    bmp.Dispose()
                    ChartWaage.BorderSkin.PageColor = System.Drawing.SystemColors.GradientInactiveCaption
                Else
                    chAnzeige2.BorderSkin.PageColor = Nothing
                    chAnzeige1.BorderSkin.PageColor = Nothing


                    ' Here the scale comes from PrintableArea.Width, so the pair is sized for
                    ' portrait. Both charts use chAnzeige1's size for capture and placement, so
                    ' the two are expected to be the same size.
                    Dim Faktor As Double = (AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 50) / chAnzeige1.Width
                    Dim position As Rectangle = New Rectangle(0, 0, chAnzeige1.Width, chAnzeige1.Height)
                    Dim bmp1, bmp2 As Bitmap
                    bmp1 = New Bitmap(chAnzeige1.Width, chAnzeige1.Height)
                    bmp2 = New Bitmap(chAnzeige2.Width, chAnzeige2.Height)
                    Dim NeuePosi1 As RectangleF = New RectangleF(80, PosDruckZeile, CInt(Faktor * chAnzeige1.Width) - 100, CInt(Faktor * chAnzeige1.Height))
                    ' The second chart sits directly below the first, with no gap.
                    Dim NeuePosi2 As RectangleF = New RectangleF(80, PosDruckZeile + NeuePosi1.Height, CInt(Faktor * chAnzeige1.Width) - 100, CInt(Faktor * chAnzeige1.Height))
                    ' Both stacked charts must fit together, or both go to page 2, where they are
                    ' drawn whether they fit or not.
                    If Seitenanzahl = 1 And PosDruckZeile + (Faktor * chAnzeige1.Height * 2) > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 30 Then
                        e.HasMorePages = True
                        bmp1.Dispose()
                        bmp2.Dispose()
                        e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr + ": " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), horzRechts)
                        Exit Sub
                    End If
                    chAnzeige1.DrawToBitmap(bmp1, position)
                    chAnzeige2.DrawToBitmap(bmp2, position)
                    e.Graphics.DrawImage(bmp1, NeuePosi1, position, GraphicsUnit.Pixel)
                    e.Graphics.DrawImage(bmp2, NeuePosi2, position, GraphicsUnit.Pixel)
                    bmp1.Dispose()
                    bmp2.Dispose()
                    chAnzeige2.BorderSkin.PageColor = System.Drawing.SystemColors.GradientInactiveCaption
                    chAnzeige1.BorderSkin.PageColor = System.Drawing.SystemColors.GradientInactiveCaption
                End If
            End If

            ' Every page that gets this far is numbered at the bottom; the bottom edge is
            ' PrintableArea.Width in landscape and Height in portrait.
            e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr + ": " & Seitenanzahl, BeschriftungsFontklein, schwarzerPinsel, New Rectangle(450, CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height)) - 20, 300, 30), horzRechts)

            ' When no further page is asked for, the job is finished. The lists are reloaded for
            ' the first team and the counter is reset, so the next print starts at page 1.
            ' TabelleGruppe must hold at least one row.
            If Not e.HasMorePages Then
                ListeStoerungenunb.Clear()
                ListeStoerungenorg.Clear()
                ListeStoerungentech.Clear()
                ListeStoerungengepl.Clear()
                ListeStoerungenalle.Clear()
                aktTeamzeile = 0
                ' Reloads the stoppage lists for the first team, so the on-screen lists and the
                ' next print start from the same data.
                Stoergrundliste_fuellen(TabelleGruppe.Rows(aktTeamzeile)("TeamName").ToString)
                Seitenanzahl = 0
            End If
        End If
        Finally
            ' The Finally block also runs on each early Exit Sub, so the fonts, brushes and
            ' formats made for the page are freed on every path.
            NGFont.Dispose()
            UeberschriftFont.Dispose()
            BeschriftungsFont.Dispose()
            BeschriftungsFontklein.Dispose()
            schwarzerPinsel.Dispose()
            roterPinsel.Dispose()
            horzRechts.Dispose()
            horzLinks.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one row of the on-screen list to plAuswertung as three labels at height
    ''' PosZeilenAnzegeV, offset by PosZeilenAnzegeH. The text goes at +20 (430 wide); the minutes
    ''' at +450 and the count at +720 are each 100 wide and right-aligned. PosZeilenAnzegeV then
    ''' moves down 30, so successive calls stack rows.
    ''' </summary>
    Private Sub Zeile_Auswert_einfg(Zeile As DataRow)
        Dim Zeilenlabel As New Label
        Dim Berechnung As Double

        ' SummeZeit is converted implicitly to Double, so a null field would throw; negative
        ' totals show as 0.00 min.
        Berechnung = Zeile("SummeZeit")
        If Berechnung < 0 Then
            Berechnung = 0
        End If

        plAuswertung.Controls.Add(Zeilenlabel)
        Zeilenlabel.Text = Zeile("Text").ToString
        Zeilenlabel.Size = New Size(430, 30)
        Zeilenlabel.AutoSize = False
        Zeilenlabel.Location = New Point(PosZeilenAnzegeH + 20, PosZeilenAnzegeV)
        Zeilenlabel.Font = New Font("Arial", 11, FontStyle.Regular)
        Zeilenlabel.TextAlign = ContentAlignment.MiddleLeft
        ' The labels are named Liste, not ListeName or ListeWert, and are Labels rather than
        ' TextBoxes, so the key-figure printing neither counts nor reads them.
        Zeilenlabel.Name = "Liste"

        Zeilenlabel = New Label
        plAuswertung.Controls.Add(Zeilenlabel)
        With Zeilenlabel
            ' Minutes are formatted as in the printout, so a sum of 90 shows as 1.50 min.
            .Text = (Berechnung / 60).ToString("0.00") + " min."
            .Size = New Size(100, 30)
            .Location = New Point(PosZeilenAnzegeH + 450, PosZeilenAnzegeV)
            .Font = New Font("Arial", 11, FontStyle.Regular)
            .AutoSize = False
            .TextAlign = ContentAlignment.MiddleRight
            .Name = "Liste"
        End With

        Zeilenlabel = New Label
        plAuswertung.Controls.Add(Zeilenlabel)
        With Zeilenlabel
            .Text = Zeile("Anzahl").ToString
            .Size = New Size(100, 30)
            .Location = New Point(PosZeilenAnzegeH + 720, PosZeilenAnzegeV)
            .Font = New Font("Arial", 11, FontStyle.Regular)
            .AutoSize = False
            .TextAlign = ContentAlignment.MiddleRight
            .Name = "Liste"
        End With

        Zeilenlabel = New Label
        ' The row pitch of 30 equals the label height, so rows touch without overlapping.
        PosZeilenAnzegeV += 30
    End Sub

End Class
