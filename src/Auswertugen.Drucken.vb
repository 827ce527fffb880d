' Exports the filtered evaluation table to an Excel workbook through Office COM interop, and
' renders the print and preview pages of the evaluation through a PrintPage handler. Both button
' handlers call btnaktualisieren_Click first so that FilterDaten holds freshly filtered rows
' before they are read. Printing spans several PrintPage calls, and they share state through the
' form fields Seitenanzahl, FilterDaten and the three ListeStoerungen tables. Each call draws rows
' and then deletes them, so the next page resumes with whatever is left. When the last page is
' done, the handler refills the lists and resets the page counter so that a new preview starts
' from a full data set.
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop
Partial Public Class Auswertugen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes selected columns of FilterTabelle into the first sheet of a new workbook, saves it to
    ''' filepath, shuts Excel down and offers to open the file. Row 1 of the sheet holds the column
    ''' names and each DataRow fills one sheet row below it.
    ''' </summary>
    Private Sub ExportToExcel(FilterTabelle As DataTable, filepath As String)
        ' check for file existence and remove it
        Dim p As String = filepath
        ' An existing file is deleted before SaveAs. If the deletion fails, for example because
        ' the file is open elsewhere, the method returns before Excel is started.
        If File.Exists(p) Then
            Try
                File.Delete(p)
            Catch
                MsgBox("Auf die Datei kann nicht zugegriffen werden!", , "Achtung")
                Exit Sub
            End Try
        End If

        ' The COM objects are kept in variables so that they can be handed to
        ' Marshal.ReleaseComObject after Quit.
        Dim excelApp As New Excel.Application()
        Dim excelWorkbooks As Excel.Workbooks = excelApp.Workbooks
        Dim excelWorkbook As Excel.Workbook = excelApp.Workbooks.Add
        Dim excelSheets As Excel.Sheets = excelWorkbook.Sheets
        ' Excel collections are 1-based, so Sheets(1) is the first sheet of the new workbook.
        Dim excelSheet As Excel.Worksheet = excelWorkbook.Sheets(1)
        Dim zählerspalte, zählerzeile As Integer
        Dim hstr As String

        Me.Cursor = Cursors.WaitCursor

        'Spaltenüberschriften übertragen (ab Zeile1, da Zeile0 für den Titel vorgesehen ist)
        zählerzeile = 0
        ' zählerzeile counts DataTable columns (1-based) and zählerspalte counts sheet rows.
        ' Starting zählerspalte at 1 makes the first data row land in sheet row 2, under the
        ' headings.
        zählerspalte = 1

        For Each spalte As DataColumn In FilterTabelle.Columns
            zählerzeile = zählerzeile + 1
            ' Columns 2 to 10 go to sheet columns 1 to 9, so column 1 (index 0) and columns 11 and
            ' 12 get no heading. From column 13 onward the target shifts left by three: column 13
            ' becomes sheet column 10 and column 14 becomes sheet column 11, which keeps the
            ' headings aligned with the data cells written below.
            If zählerzeile > 1 And zählerzeile < 11 Then
                excelSheet.Cells(1, zählerzeile - 1) = spalte.ColumnName
            End If
            If zählerzeile > 12 Then
                excelSheet.Cells(1, zählerzeile - 3) = spalte.ColumnName
            End If
        Next

        ' Each DataRow moves the sheet row down by one and restarts the column counter.
        For Each zeile As DataRow In FilterTabelle.Rows
            zählerspalte = zählerspalte + 1
            zählerzeile = 0
            For Each spalte As DataColumn In FilterTabelle.Columns
                zählerzeile = zählerzeile + 1
                ' Only columns 2 to 14 are candidates for export. Columns 11 and 12 have no Case
                ' branch, so they are skipped here just as they are in the headings.
                ' zeile(zählerzeile - 1) converts the 1-based counter into the zero-based column
                ' index.
                If zählerzeile > 1 And zählerzeile < 15 Then
                    Select Case zählerzeile
                        Case 2
                            ' Column index 1 must hold a value CDate can convert, and it is
                            ' written as text in day.month.year form. Column index 2 must hold a
                            ' TimeSpan.
                            excelSheet.Cells(zählerspalte, zählerzeile - 1) = CDate(zeile(zählerzeile - 1)).ToString("dd.MM.yyyy")
                        Case 3
                            excelSheet.Cells(zählerspalte, zählerzeile - 1) = CType(zeile(zählerzeile - 1), TimeSpan).ToString("hh\:mm\:ss")
                        ' These columns are written as numbers only when the scale checkbox is
                        ' checked, enabled and visible at the same time. Otherwise they are
                        ' written as text, so a non-numeric value there only throws in the scale
                        ' case.
                        Case 6, 8, 9
                            If chbWaage.Checked And chbWaage.Enabled And chbWaage.Visible Then
                                excelSheet.Cells(zählerspalte, zählerzeile - 1) = CDbl(zeile(zählerzeile - 1))
                            Else
                                excelSheet.Cells(zählerspalte, zählerzeile - 1) = zeile(zählerzeile - 1).ToString
                            End If
                        Case 7
                            excelSheet.Cells(zählerspalte, zählerzeile - 1) = CDbl(zeile(zählerzeile - 1))
                        Case 4, 5, 10
                            excelSheet.Cells(zählerspalte, zählerzeile - 1) = zeile(zählerzeile - 1).ToString
                        ' Column index 12 goes to sheet column 10 as a Double. The counter value
                        ' 13 minus 3 gives 10, which matches the heading shift above.
                        Case 13 'Summe Zeit
                            excelSheet.Cells(zählerspalte, zählerzeile - 3) = CDbl(zeile(zählerzeile - 1))
                        Case 14 'Spalte Werkstück
                            hstr = zeile(zählerzeile - 1).ToString
                            ' Only this exact literal is swapped for the localized resource text,
                            ' and any other workpiece name is written unchanged.
                            If hstr = "allgemeines Werkstück" Then
                                hstr = My.Resources.ProjektStrings.allgWerkstueckStr
                            End If
                            excelSheet.Cells(zählerspalte, zählerzeile - 3) = hstr
                    End Select
                End If
            Next
        Next

        ' AutoFit runs after every cell is filled, so the column widths match the longest value in
        ' each column.
        excelSheet.Columns.AutoFit()

        'Wenn die Excel-Datei geöffnet ist muss die Datei mit dem Befehl 'Saveas' gespeichert werden.
        'Wenn nicht, dann wird beim Versuch die Datei zu speichern 1 Excel-Prozess geöffnet
        'Dieser ist auch nach dem Schließen von Excel nicht geschlossen.

        excelWorkbook.SaveAs(p)
        ' The order matters: save, close the workbook, quit Excel, and only then release the COM
        ' references, sheet first and application last.
        excelWorkbook.Close()
        excelApp.Quit()

        ' clean up
        Marshal.ReleaseComObject(excelSheet)
        Marshal.ReleaseComObject(excelSheets)
        Marshal.ReleaseComObject(excelWorkbook)
        Marshal.ReleaseComObject(excelWorkbooks)
        Marshal.ReleaseComObject(excelApp)

        Me.Cursor = Cursors.Default
        ' The cursor goes back to normal before the question is shown. Answering Yes starts the
        ' saved file through the shell, which opens it with whatever program is registered for
        ' .xlsx.
        If MsgBox("Soll die Excel-Datei geöffnet werden?", MsgBoxStyle.YesNo, "Abfrage") = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start(filepath)
        End If

    End Sub

    ''' <summary>
    ''' Refreshes FilterDaten with the current filter settings and exports it to Exportfile.xlsx in
    ''' the program folder. Any earlier export at that path is replaced.
    ''' </summary>
    Private Sub btnexcel_Click(sender As Object, e As EventArgs) Handles btnexcel.Click
        btnaktualisieren_Click(Nothing, Nothing) 'Filtern der Daten mit den angegebenen Filtern
        ExportToExcel(FilterDaten, Application.StartupPath & "\Exportfile.xlsx")
    End Sub

    ''' <summary>
    ''' Prepares the data and page orientation, then shows the preview dialog maximized and modal.
    ''' When the team combo is active, a team has to be chosen first.
    ''' </summary>
    Private Sub btndruckenVorsch_Click(sender As Object, e As EventArgs) Handles btnDruckenVorsch.Click
        'Vorher die Daten aktualisieren und das Grid aufbereiten
        If cbTeam.Text = "" And cbTeam.Enabled = True Then
            MsgBox("Bitte Arbeitsplatz auswählen!", , "Achtung")
            Exit Sub
        End If
        ' The disruption lists are rebuilt here because PrintPage deletes their rows while it
        ' prints. With the 1800-wide panel, PrintPage only takes a snapshot of the panel, so no
        ' refresh is needed.
        If plAuswertung.Width <> 1800 Then '1800 nur bei Trend Waage
            '1. FilterDaten starten zur Aktualisierung der Daten
            btnaktualisieren_Click(Nothing, Nothing) 'Filtern der Daten mit den angegebenen Filtern
            '2. für Liste die Störungen aktualisieren
            ListeStoerungenunb.Clear()
            ListeStoerungenorg.Clear()
            ListeStoerungentech.Clear()
            Stoergrundliste_fuellen()
        End If
        ' PrintPage increments the counter before it draws, so resetting it here makes the first
        ' page number 1.
        Seitenanzahl = 0
        AnzeigeDrucken.DefaultPageSettings.Landscape = False 'hochformat
        ' Landscape is used for the cycle list, for the 1800-wide panel snapshot, and for the
        ' trend view with the scale chart. Every other view prints in portrait.
        If rbTakte.Checked = True Or plAuswertung.Width = 1800 Or (rbTrend.Checked And chbWaage.Checked And chbWaage.Enabled And chbWaage.Visible) Then
            AnzeigeDrucken.DefaultPageSettings.Landscape = True 'Querformat
        End If
        DruckVorschau.WindowState = FormWindowState.Maximized
        DruckVorschau.ShowDialog()

    End Sub

    ''' <summary>
    ''' Called once per page. Each branch draws what fits and deletes the rows it has drawn, and
    ''' sets e.HasMorePages before leaving when content remains. In landscape the code treats
    ''' PrintableArea.Height as the horizontal extent and PrintableArea.Width as the vertical one.
    ''' </summary>
    Private Sub AnzeigeDrucken_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles AnzeigeDrucken.PrintPage
        Dim Titel, ParatmeterText As String
        Dim SchriftTitel As Font
        Dim SchriftUeberschrift As Font
        Dim SchriftParameter As Font
        Dim SchriftGrid As Font
        Dim Brush As SolidBrush
        Dim yPos As Integer
        Dim ListeWert() As String
        Dim ListeName() As String
        Dim format As StringFormat
        Dim startx, AnzSpalten, AnzZeilen As Integer
        Dim zähler As Integer
        Dim strtmp As String
        Dim TempDatumZeit As Date
        Dim SummeZeit As Double
        'Für die Funktion Transformation Image
        Dim sourceRect As Rectangle
        Dim bmBuffer As Bitmap = Nothing
        Dim destRect As RectangleF
        Dim faktor As Double

        Dim gridHoehe As Integer
        Dim GridDrucken As DataGridView 'Variable für das Grid beim Drucken
        'Trend Waage
        If plAuswertung.Width = 1800 Then
            'Neue Variante von oben
            sourceRect = New Rectangle(0, 0, 1800, 1270)
            ' The panel is drawn to a fixed 1800 by 1270 bitmap and scaled into the printable area
            ' with a 20-unit margin. Width and height are swapped for landscape.
            bmBuffer = New Bitmap(1800, 1270)
            destRect = New RectangleF(20, 20, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 40, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 40)
            gridHoehe = plAuswertung.Height
            ' AutoScroll is switched off, the height is set to 1270 and the background to white so
            ' that DrawToBitmap captures the whole content without scroll bars. All three are
            ' restored after drawing. This branch returns without setting HasMorePages, so the
            ' snapshot is always one page.
            plAuswertung.AutoScroll = False
            plAuswertung.Height = 1270
            plAuswertung.BackColor = Color.White
            plAuswertung.DrawToBitmap(bmBuffer, sourceRect)
            e.Graphics.DrawImage(bmBuffer, destRect, sourceRect, GraphicsUnit.Pixel)
            bmBuffer.Dispose()
            plAuswertung.Height = gridHoehe
            plAuswertung.AutoScroll = True
            plAuswertung.BackColor = SystemColors.GradientInactiveCaption
            Exit Sub
        End If
        SchriftTitel = New Font("Arial", 14, FontStyle.Bold)
        SchriftUeberschrift = New Font("Arial", 12, FontStyle.Bold)
        SchriftParameter = New Font("Arial", 12)
        SchriftGrid = New Font("Arial", 8.25)
        Brush = New SolidBrush(Color.Black)
        yPos = 20
        ' ReDim 20 gives indices 0 to 20, so the arrays hold 21 name and value pairs.
        ReDim ListeWert(20)
        ReDim ListeName(20)
        format = New StringFormat
        Dim format2 As New StringFormat
        format.Alignment = StringAlignment.Far
        format2.Alignment = StringAlignment.Near
        Try

        ' The counter drives the page logic: page 1 gets the title block, and page 2 of the chart
        ' view gets it again.
        Seitenanzahl += 1
        ' This starts as False. It only becomes True where a branch finds that rows or a chart do
        ' not fit.
        e.HasMorePages = False
        If Seitenanzahl = 1 Then
            yPos = yPos + 25

            'Überschrift
            If cbTeam.Enabled = True Then
                Titel = My.Resources.ProjektStrings.NGAuswertungTeamStr & ": " & cbTeam.Text
            Else
                Titel = My.Resources.ProjektStrings.NGAuswertungGruppeStr & ": " & cbGruppe.Text
            End If
            ParatmeterText = My.Resources.ProjektStrings.ZeitraumStr & ": " & dtpvon.Value.ToString("dd-MM-yyyy") & " - " & dtpbis.Value.ToString("dd-MM-yyyy") & "          " & My.Resources.ProjektStrings.SchichtenStr & "  " & tbvonSchicht.Text & " - " & tbbisSchicht.Text
            e.Graphics.DrawString(Titel, SchriftTitel, Brush, 100, yPos)

            If AnzeigeDrucken.DefaultPageSettings.Landscape = True Then
                e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, SchriftParameter, Brush, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 350, yPos, 300, 30), format)
            Else
                ' The timestamp is right-aligned in a 300-wide box that starts 350 before the
                ' right edge, so its text ends 50 units in. The right edge is Height in landscape
                ' and Width in portrait.
                e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, SchriftParameter, Brush, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width) - 350, yPos, 300, 30), format)
            End If

            'Parameter
            yPos = yPos + 40
            e.Graphics.DrawString(ParatmeterText, SchriftParameter, Brush, 100, yPos)
            yPos = yPos + 30

            If rbTakte.Checked = False Then 'Für die Seite Listen und Diagramm
                ' The number of TextBox controls in the panel decides how many ListeName/ListeWert
                ' pairs are read, so every index up to that count must have controls with those
                ' names.
                For zähler = 0 To plAuswertung.Controls.OfType(Of TextBox).Count - 1
                    ListeName(zähler) = plAuswertung.Controls("ListeName" & zähler).Text
                    ListeWert(zähler) = plAuswertung.Controls("ListeWert" & zähler).Text
                Next
                For zähler = 0 To plAuswertung.Controls.OfType(Of TextBox).Count - 1
                    e.Graphics.DrawString(ListeName(zähler), SchriftUeberschrift, Brush, 150, yPos)
                    ' The values are right-aligned in the box from x=300 to x=600, so the numbers
                    ' line up at x=600.
                    e.Graphics.DrawString(ListeWert(zähler), SchriftParameter, Brush, New Rectangle(300, yPos, 300, 30), format)
                    yPos = yPos + 25
                Next

            End If

        End If
        If rbTakte.Checked Then 'Für die Seite Takte
            If Seitenanzahl = 1 Then
                ' On page 1 the Zeit column is rewritten in place as hh:mm:ss text. Later pages
                ' find it already converted, and the rows that are left keep that text form.
                FilterDaten.Columns("Zeit").ReadOnly = False
                For Each zeile As DataRow In FilterDaten.Rows
                    zeile("Zeit") = CType(zeile("Zeit"), TimeSpan).ToString("hh\:mm\:ss")
                Next
            Else
                ' Pages after the first have no title block, so this gap leaves a top margin above
                ' the grid headings.
                yPos = yPos + 50
            End If
            If chbWaage.Checked = True And chbWaage.Enabled = True And chbWaage.Visible = True Then
                GridDrucken = DGVWaage
            Else
                GridDrucken = DGVTakte
            End If
            If FilterDaten.Rows.Count > 0 Then
                startx = 50
                ' Only visible grid columns are printed. Each one advances x by its screen width
                ' plus 8, so the page keeps the grid's relative column widths.
                For i As Integer = 0 To GridDrucken.Columns.Count - 1
                    If GridDrucken.Columns(i).Visible = True Then
                        e.Graphics.DrawString(GridDrucken.Columns(i).HeaderText.ToString, SchriftGrid, Brush, startx, yPos)
                        startx = startx + GridDrucken.Columns(i).Width + 8
                    End If
                Next
                yPos = yPos + 15

                'Lieferung (Tabelle) wird Zeile für Zeile abgearbeitet
                For ZeileLief As Integer = FilterDaten.Rows.Count - 1 To 0 Step -1
                    startx = 50
                    For spalte As Integer = 0 To GridDrucken.Columns.Count - 1
                        If GridDrucken.Columns(spalte).Visible = True Then
                            If spalte = 1 Then
                                e.Graphics.DrawString(CDate(FilterDaten.Rows(ZeileLief)(spalte)).ToString("dd.MM.yyyy"), SchriftGrid, Brush, startx, yPos)
                            Else
                                e.Graphics.DrawString(FilterDaten.Rows(ZeileLief)(spalte).ToString, SchriftGrid, Brush, startx, yPos)
                            End If
                            startx = startx + GridDrucken.Columns(spalte).Width + 8
                        End If
                    Next
                    yPos = yPos + 13
                    ' Each printed row is deleted so that the next PrintPage call continues with
                    ' the rows that are left.
                    FilterDaten.Rows.Remove(FilterDaten.Rows(ZeileLief))
                    ' In landscape the vertical limit is PrintableArea.Width. Once the limit is
                    ' passed, the page number is drawn and the method returns. The Finally block
                    ' still disposes the fonts and brushes.
                    If yPos > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 50 Then
                        e.HasMorePages = True
                        e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr & ": " & Seitenanzahl, SchriftGrid, Brush, New Rectangle(CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 350, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width) - 20, 300, 30), format)
                        Exit Sub 'Nicht schön aber es funktioniert
                    End If

                Next
            End If

            ' This is reached only after every row has been deleted, and it reloads FilterDaten so
            ' the form shows full data again.
            btnaktualisieren_Click(Nothing, Nothing) 'Zum Zurücksetzen von FilterDaten, wird nicht mehr gebraucht

        End If

        If rbListe.Checked And rbStoerungen.Checked Then

            ' Für die Seit Liste und Störungen
            yPos = yPos + 40
            ' The column headings are drawn on every page of this view, so continued pages repeat
            ' them.
            e.Graphics.DrawString(My.Resources.ProjektStrings.StoergrundStr, SchriftUeberschrift, Brush, 130, yPos)

            e.Graphics.DrawString(My.Resources.ProjektStrings.SummDauerStr, SchriftUeberschrift, Brush, 470, yPos)
            e.Graphics.DrawString(My.Resources.ProjektStrings.AnzahlStoerStr, SchriftUeberschrift, Brush, 620, yPos)
            yPos = yPos + 40
            ' Unbekannte Störungen
            If Seitenanzahl = 1 Then
                ' Unknown disruptions print only on page 1 and have no page-break check. Negative
                ' sums are clamped to zero. The stored seconds are shown as minutes, so 150
                ' becomes 150/60 = 2.5, shown as 2.50 with the current culture's decimal
                ' separator.
                If ListeStoerungenunb.Rows.Count > 0 Then
                    For ListeZeile = ListeStoerungenunb.Rows.Count - 1 To 0 Step -1
                        SummeZeit = CDbl(ListeStoerungenunb.Rows(ListeZeile)("SummeZeit"))
                        If SummeZeit < 0 Then
                            SummeZeit = 0
                        End If
                        e.Graphics.DrawString(ListeStoerungenunb.Rows(ListeZeile)("Text").ToString, SchriftParameter, Brush, 120, yPos)
                        e.Graphics.DrawString((SummeZeit / 60).ToString("0.00") & " min.", SchriftParameter, Brush, 500, yPos)
                        e.Graphics.DrawString(ListeStoerungenunb.Rows(ListeZeile)("Anzahl").ToString, SchriftParameter, Brush, 680, yPos)
                        yPos = yPos + 40
                        ListeStoerungenunb.Rows.Remove(ListeStoerungenunb.Rows(ListeZeile))
                    Next

                End If
            End If
            'organisatorische Störungen
            If ListeStoerungenorg.Rows.Count > 0 Then
                e.Graphics.DrawString(My.Resources.ProjektStrings.organisatStoerStr, SchriftUeberschrift, Brush, 100, yPos)
                yPos = yPos + 30
                For ListeZeile = ListeStoerungenorg.Rows.Count - 1 To 0 Step -1
                    ' Appending 31 spaces and taking 30 characters pads short texts and cuts long
                    ' ones, so every entry takes the same width before the duration column.
                    e.Graphics.DrawString((ListeStoerungenorg.Rows(ListeZeile)("Text").ToString & "                               ").ToString.Substring(0, 30), SchriftParameter, Brush, 120, yPos)
                    e.Graphics.DrawString((CDbl(ListeStoerungenorg.Rows(ListeZeile)("SummeZeit")) / 60).ToString("0.00") & " min.", SchriftParameter, Brush, 500, yPos)
                    e.Graphics.DrawString(ListeStoerungenorg.Rows(ListeZeile)("Anzahl").ToString, SchriftParameter, Brush, 680, yPos)
                    yPos = yPos + 30
                    ListeStoerungenorg.Rows.Remove(ListeStoerungenorg.Rows(ListeZeile))
                    ' Portrait uses Height as the vertical limit. Because the rows already printed
                    ' are deleted, the next page continues with the remaining organisational rows
                    ' and then the technical ones.
                    If yPos > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 Then
                        e.HasMorePages = True
                        e.Graphics.DrawString("Seite: " & Seitenanzahl, SchriftGrid, Brush, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), format)
                        Exit Sub 'Weil die ganzen If-Bedingungen bis zum Ende ablaufen würde
                    End If
                Next

            End If
            'technische Störungen
            If ListeStoerungentech.Rows.Count > 0 Then
                yPos = yPos + 10
                e.Graphics.DrawString(My.Resources.ProjektStrings.technischeStoerStr, SchriftUeberschrift, Brush, 100, yPos)
                yPos = yPos + 30

                For ListeZeile = ListeStoerungentech.Rows.Count - 1 To 0 Step -1
                    e.Graphics.DrawString((ListeStoerungentech.Rows(ListeZeile)("Text").ToString & "                               ").ToString.Substring(0, 30), SchriftParameter, Brush, 120, yPos)
                    e.Graphics.DrawString((CDbl(ListeStoerungentech.Rows(ListeZeile)("SummeZeit")) / 60).ToString("0.00") & " min.", SchriftParameter, Brush, 500, yPos)
                    e.Graphics.DrawString(ListeStoerungentech.Rows(ListeZeile)("Anzahl").ToString, SchriftParameter, Brush, 680, yPos)
                    yPos = yPos + 30
                    ListeStoerungentech.Rows.Remove(ListeStoerungentech.Rows(ListeZeile))
                    ' The break happens only when rows remain. Exit For instead of Exit Sub lets
                    ' the page number and the end-of-document cleanup below still run on this
                    ' page.
                    If yPos > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50 And ListeStoerungentech.Rows.Count > 0 Then
                        e.HasMorePages = True
                        Exit For
                    End If
                Next
            End If

        End If

        ' Für die Seite Störungen und Diagramm
        If rbStoerungen.Checked And rbDiagramm.Checked Or rbTrend.Checked Then
            ' Page 2 is where a chart moved off page 1 ends up, so it needs its own title block.
            If Seitenanzahl = 2 Then
                yPos = yPos + 25

                'Überschrift
                If cbTeam.Enabled = True Then
                    Titel = My.Resources.ProjektStrings.NGAuswertungTeamStr & ": " & cbTeam.Text
                Else
                    Titel = My.Resources.ProjektStrings.NGAuswertungGruppeStr & ": " & cbGruppe.Text
                End If
                ParatmeterText = My.Resources.ProjektStrings.ZeitraumStr & ": " & dtpvon.Value.ToString("dd-MM-yyyy") & " - " & dtpbis.Value.ToString("dd-MM-yyyy") & "          " & My.Resources.ProjektStrings.SchichtenStr & "  " & tbvonSchicht.Text & " - " & tbbisSchicht.Text
                e.Graphics.DrawString(Titel, SchriftTitel, Brush, 100, yPos)
                e.Graphics.DrawString(DatumZeitTableAdapter.GetDatumZeit.ToString, SchriftParameter, Brush, New Rectangle(CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width)) - 350, yPos, 300, 30), format)

                'Parameter
                yPos = yPos + 40
                e.Graphics.DrawString(ParatmeterText, SchriftParameter, Brush, 100, yPos)

                yPos = yPos + 30
            End If

            'zweite Seite neue variante
            yPos = yPos + 10
            If chbWaage.Visible = True And chbWaage.Checked = True And chbWaage.Enabled = True Then
                ' An empty PageColor keeps the border skin's page background out of the bitmap.
                ' The screen colour is set back after drawing.
                ChartWaage.BorderSkin.PageColor = New Color
                ' Testen ob Grafik in die Seite passt sonst neuer Versuch
                faktor = (AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 50) / ChartWaage.Width
                sourceRect = New Rectangle(0, 0, ChartWaage.Width, ChartWaage.Height)
                bmBuffer = New Bitmap(ChartWaage.Width, ChartWaage.Height)
                destRect = New RectangleF(80, yPos, CInt(faktor * ChartWaage.Width) - 100, CInt(faktor * ChartWaage.Height))
                ' If the chart does not fit above the bottom margin, only the page number is drawn
                ' and another page is requested. The next call has Seitenanzahl 2, so it redraws
                ' the header and places the chart there.
                If yPos + faktor * bmBuffer.Height > If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 30 Then
                    e.HasMorePages = True
                    e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr & ": " & Seitenanzahl, SchriftGrid, Brush, New Rectangle(450, CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height)) - 20, 300, 30), format)
                    Exit Sub 'Weil die ganzen If-Bedingungen bis zum Ende ablaufen würde oder ausgeführt werden würden
                End If
                ChartWaage.DrawToBitmap(bmBuffer, sourceRect)  'Trendgrafik ins Image übertragen
                e.Graphics.DrawImage(bmBuffer, destRect, sourceRect, GraphicsUnit.Pixel)  'Image ins Dokument übertragen
                ChartWaage.BorderSkin.PageColor = SystemColors.GradientInactiveCaption
            Else
                chAnzeige2.BorderSkin.PageColor = New Color 'die Farbe braucht man da nur die Farbe aber nicht das Image gedruckt wird
                chAnzeige1.BorderSkin.PageColor = New Color 'die Farbe braucht man da nur die Farbe aber nicht das Image gedruckt wird
                ' Both charts use the scale factor of chAnzeige1, based on the portrait width, and
                ' chAnzeige2 is placed directly below the first.
                faktor = (AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width - 50) / chAnzeige1.Width
                sourceRect = New Rectangle(0, 0, chAnzeige1.Width, chAnzeige1.Height)
                bmBuffer = New Bitmap(chAnzeige1.Width, chAnzeige1.Height)
                Dim bmBuffer2 As Bitmap = New Bitmap(chAnzeige2.Width, chAnzeige2.Height) 'für die zweite Grafik ist keine eigene Variable für das sourceRect notwendig, da die gleiche Breite und Höhe benötigt wird
                destRect = New RectangleF(80, yPos, CInt(faktor * chAnzeige1.Width) - 100, CInt(faktor * chAnzeige1.Height))
                Dim destRect2 As RectangleF = New RectangleF(80, yPos + destRect.Height, CInt(faktor * chAnzeige1.Width) - 100, CInt(faktor * chAnzeige1.Height))
                'erster Test ob die beiden Grafiken auf die Druckseite passen
                If yPos + faktor * chAnzeige1.Height * 2 > AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height - 30 Then
                    e.HasMorePages = True
                    bmBuffer2.Dispose()
                    e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr & ": " & Seitenanzahl, SchriftGrid, Brush, New Rectangle(450, CInt(AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height) - 20, 300, 30), format)
                    Exit Sub 'Weil die ganzen If-Bedingungen bis zum Ende ablaufen würde
                End If
                chAnzeige1.DrawToBitmap(bmBuffer, sourceRect)  'Trendgrafik ins Image übertragen
                chAnzeige2.DrawToBitmap(bmBuffer2, sourceRect)  'Trendgrafik ins Image übertragen
                e.Graphics.DrawImage(bmBuffer, destRect, sourceRect, GraphicsUnit.Pixel)  'Image ins Dokument übertragen
                e.Graphics.DrawImage(bmBuffer2, destRect2, sourceRect, GraphicsUnit.Pixel)  'Image ins Dokument übertragen
                bmBuffer2.Dispose()
                chAnzeige2.BorderSkin.PageColor = SystemColors.GradientInactiveCaption
                chAnzeige1.BorderSkin.PageColor = SystemColors.GradientInactiveCaption
            End If
        End If

        'Seitennummer einfügen
        e.Graphics.DrawString(My.Resources.ProjektStrings.SeiteStr & ": " & Seitenanzahl, SchriftGrid, Brush, New Rectangle(450, CInt(If(AnzeigeDrucken.DefaultPageSettings.Landscape, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Width, AnzeigeDrucken.DefaultPageSettings.PrintableArea.Height)) - 20, 300, 30), format)

        'wenn überhaupt noch was zu drucken ist läuft das drucken weiter sonst wird zum aufräumen der hilfstabellen gesprungen
        If Not e.HasMorePages Then
            ListeStoerungenunb.Clear()
            ListeStoerungenorg.Clear()
            ListeStoerungentech.Clear()
            Stoergrundliste_fuellen()
            Seitenanzahl = 0
        End If
        Finally
            ' This also runs after each early Exit Sub inside Try, so the fonts, brush, formats
            ' and any chart bitmap are disposed on every page.
            SchriftTitel.Dispose()
            SchriftUeberschrift.Dispose()
            SchriftParameter.Dispose()
            SchriftGrid.Dispose()
            Brush.Dispose()
            format.Dispose()
            format2.Dispose()
            If bmBuffer IsNot Nothing Then bmBuffer.Dispose()
        End Try

    End Sub

End Class
