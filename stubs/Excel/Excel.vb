' Stand-in for Microsoft.Office.Interop.Excel, the COM interop assembly of Microsoft Excel. There is
' no COM and no Excel on this machine, so this assembly offers, under the same namespace, only the
' members the program calls (the Excel export of the evaluation and the workpiece import of
' Werkstueckverwaltung) and keeps each worksheet as a grid of cells in memory. Workbook.SaveAs
' writes that grid as a real .xlsx file, Workbooks.Open reads one, both through the MiniExcel
' package. Numbers are written as numeric cells, text as text; an empty cell reads as Nothing.
' Paths: the program joins Application.StartupPath and the file name with a backslash. Where the
' directory separator is "/" (Mono on Linux), every backslash is turned into "/", so the file lands
' in the program's folder. Workbooks.Open throws FileNotFoundException for a missing file.
' Application.Quit and Workbook.Close do nothing; Columns.AutoFit makes SaveAs size the columns.
' The file also holds the Marshal shim (global namespace, see the class at the end).
Imports System.IO
Imports System.Linq
Imports MiniExcelLibs

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>The Excel application: only its collection of workbooks.</summary>
    Public Class Application
        Private ReadOnly _workbooks As Workbooks

        Public Sub New()
            _workbooks = New Workbooks()
        End Sub

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ''' <summary>Nothing to end: there is no Excel process.</summary>
        Public Sub Quit()
        End Sub
    End Class

    ''' <summary>The open workbooks: a new empty one, or one read from an .xlsx file.</summary>
    Public Class Workbooks
        Friend Sub New()
        End Sub

        ''' <summary>A new workbook with one empty sheet "Tabelle1".</summary>
        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New Workbook()
            wb.Sheets.Liste.Add(New Worksheet("Tabelle1"))
            Return wb
        End Function

        ''' <summary>Reads every sheet of an .xlsx file. Throws FileNotFoundException if it is missing.</summary>
        Public Function Open(Filename As String) As Workbook
            Dim pfad As String = Dateipfad.Umsetzen(Filename)
            If Not File.Exists(pfad) Then
                Throw New FileNotFoundException("Die Datei wurde nicht gefunden: " & pfad, pfad)
            End If
            Dim wb As New Workbook()
            wb.Pfad = pfad
            For Each name As String In MiniExcel.GetSheetNames(pfad)
                Dim ws As New Worksheet(name)
                Dim zeile As Integer = 0
                For Each r As Object In MiniExcel.Query(pfad, useHeaderRow:=False, sheetName:=name, startCell:="A1")
                    zeile += 1
                    Dim felder = TryCast(r, IDictionary(Of String, Object))
                    If felder Is Nothing Then Continue For
                    For Each kv In felder
                        If kv.Value Is Nothing OrElse TypeOf kv.Value Is DBNull Then Continue For
                        If TypeOf kv.Value Is String AndAlso CStr(kv.Value) = "" Then Continue For
                        ws.Setzen(zeile, Zellbezug.Spalte(kv.Key), kv.Value)
                    Next
                Next
                wb.Sheets.Liste.Add(ws)
            Next
            If wb.Sheets.Liste.Count = 0 Then wb.Sheets.Liste.Add(New Worksheet("Tabelle1"))
            Return wb
        End Function
    End Class

    ''' <summary>A workbook: its sheets, saved as .xlsx by SaveAs.</summary>
    Public Class Workbook
        Private ReadOnly _sheets As New Sheets()
        Friend Pfad As String

        Friend Sub New()
        End Sub

        Public ReadOnly Property Sheets As Sheets
            Get
                Return _sheets
            End Get
        End Property

        ''' <summary>Writes all sheets as a real .xlsx file (an existing file is replaced).</summary>
        Public Sub SaveAs(Optional Filename As Object = Nothing)
            Dim pfad As String = If(Filename Is Nothing, Me.Pfad, Dateipfad.Umsetzen(CStr(Filename)))
            If String.IsNullOrEmpty(pfad) Then Throw New ArgumentException("SaveAs braucht einen Dateinamen.")
            Dim blaetter As New Dictionary(Of String, Object)()
            Dim breiteAnpassen As Boolean = False
            For Each ws As Worksheet In _sheets.Liste
                blaetter(ws.Name) = ws.AlsZeilen()
                breiteAnpassen = breiteAnpassen Or ws.BreiteAnpassen
            Next
            ' A plain sheet, as Excel writes it: no filter, no frozen row, no table style. Fitting the
            ' column widths needs MiniExcel's fast mode.
            Dim einstellung As New MiniExcelLibs.OpenXml.OpenXmlConfiguration() With {
                .AutoFilter = False, .FreezeRowCount = 0, .FreezeColumnCount = 0,
                .TableStyles = MiniExcelLibs.OpenXml.TableStyles.None,
                .FastMode = breiteAnpassen, .EnableAutoWidth = breiteAnpassen}
            ' Written to memory first, so a failure leaves no half-written file behind.
            Using puffer As New MemoryStream()
                If blaetter.Count = 1 Then
                    Dim einziges = blaetter.First()
                    MiniExcel.SaveAs(puffer, einziges.Value, printHeader:=False, sheetName:=einziges.Key, excelType:=ExcelType.XLSX, configuration:=einstellung)
                Else
                    MiniExcel.SaveAs(puffer, blaetter, printHeader:=False, excelType:=ExcelType.XLSX, configuration:=einstellung)
                End If
                File.WriteAllBytes(pfad, puffer.ToArray())
            End Using
            Me.Pfad = pfad
        End Sub

        ''' <summary>Nothing to close: the workbook lives only in memory.</summary>
        Public Sub Close(Optional SaveChanges As Object = Nothing)
        End Sub
    End Class

    ''' <summary>The sheets of a workbook; Sheets(1) is the first (1-based), or a sheet by name.</summary>
    Public Class Sheets
        Friend ReadOnly Liste As New List(Of Worksheet)()

        Friend Sub New()
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                If TypeOf Index Is String Then
                    For Each ws As Worksheet In Liste
                        If String.Equals(ws.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return ws
                    Next
                    Throw New ArgumentException("Kein Blatt mit dem Namen " & CStr(Index))
                End If
                Return Liste(CInt(Index) - 1)
            End Get
        End Property

    End Class

    ''' <summary>A worksheet: a sparse grid of cell values (row and column from 1).</summary>
    Public Class Worksheet
        Private ReadOnly _zellen As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))()

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Friend Name As String

        ''' <summary>Set by Columns.AutoFit(): SaveAs then sizes the columns to their contents.</summary>
        Friend BreiteAnpassen As Boolean

        ''' <summary>All cells; Cells(row, column) is one cell, and can be assigned a value.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, True)
            End Get
        End Property

        ''' <summary>All columns (only for Columns.AutoFit()).</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, True)
            End Get
        End Property

        ''' <summary>A cell by its A1 reference, e.g. Range("A5"); of "A1:B2" the top-left cell.</summary>
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim z As Integer, s As Integer
                Zellbezug.Lesen(CStr(Cell1), z, s)
                Return New Range(Me, z, s, False)
            End Get
        End Property

        Friend Function Lesen(zeile As Integer, spalte As Integer) As Object
            Dim r As SortedDictionary(Of Integer, Object) = Nothing
            Dim v As Object = Nothing
            If _zellen.TryGetValue(zeile, r) AndAlso r.TryGetValue(spalte, v) Then Return v
            Return Nothing
        End Function

        Friend Sub Setzen(zeile As Integer, spalte As Integer, wert As Object)
            If zeile < 1 OrElse spalte < 1 Then Throw New ArgumentOutOfRangeException("Zeile und Spalte zählen ab 1.")
            Dim r As SortedDictionary(Of Integer, Object) = Nothing
            ' As in Excel, assigning Nothing or "" empties the cell.
            If wert Is Nothing OrElse TypeOf wert Is DBNull OrElse (TypeOf wert Is String AndAlso CStr(wert) = "") Then
                If _zellen.TryGetValue(zeile, r) Then r.Remove(spalte)
                Return
            End If
            If Not _zellen.TryGetValue(zeile, r) Then
                r = New SortedDictionary(Of Integer, Object)()
                _zellen(zeile) = r
            End If
            r(spalte) = wert
        End Sub

        ''' <summary>The grid as rows 1..last, each with the keys A..last column, for MiniExcel.</summary>
        Friend Function AlsZeilen() As List(Of Dictionary(Of String, Object))
            Dim maxZeile As Integer = 0, maxSpalte As Integer = 0
            For Each kv In _zellen
                If kv.Value.Count = 0 Then Continue For
                maxZeile = Math.Max(maxZeile, kv.Key)
                maxSpalte = Math.Max(maxSpalte, kv.Value.Keys.Max())
            Next
            maxSpalte = Math.Max(maxSpalte, 1)
            Dim zeilen As New List(Of Dictionary(Of String, Object))()
            For z As Integer = 1 To maxZeile
                Dim d As New Dictionary(Of String, Object)()
                For s As Integer = 1 To maxSpalte
                    d(Zellbezug.Buchstaben(s)) = Lesen(z, s)
                Next
                zeilen.Add(d)
            Next
            Return zeilen
        End Function
    End Class

    ''' <summary>A cell (or, for Cells and Columns, the whole sheet).</summary>
    Public Class Range
        Private ReadOnly _blatt As Worksheet
        Private ReadOnly _zeile As Integer
        Private ReadOnly _spalte As Integer
        Private ReadOnly _ganzesBlatt As Boolean

        Friend Sub New(blatt As Worksheet, zeile As Integer, spalte As Integer, ganzesBlatt As Boolean)
            _blatt = blatt
            _zeile = zeile
            _spalte = spalte
            _ganzesBlatt = ganzesBlatt
        End Sub

        ''' <summary>Cells(row, column): the cell relative to this range; setting it sets its value.</summary>
        Default Public Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Object
            Get
                Return New Range(_blatt, _zeile + CInt(RowIndex) - 1, _spalte + CInt(If(ColumnIndex, 1)) - 1, False)
            End Get
            Set(value As Object)
                Dim r = TryCast(value, Range)
                _blatt.Setzen(_zeile + CInt(RowIndex) - 1, _spalte + CInt(If(ColumnIndex, 1)) - 1, If(r Is Nothing, value, r.Value))
            End Set
        End Property

        ''' <summary>The value of the cell: Nothing when empty.</summary>
        Public Property Value As Object
            Get
                Return _blatt.Lesen(_zeile, _spalte)
            End Get
            Set(value As Object)
                If _ganzesBlatt Then Throw New NotSupportedException("Value auf dem ganzen Blatt wird nicht unterstützt.")
                _blatt.Setzen(_zeile, _spalte, value)
            End Set
        End Property

        ''' <summary>Marks the sheet so that SaveAs fits the column widths to the contents.</summary>
        Public Function AutoFit() As Object
            _blatt.BreiteAnpassen = True
            Return True
        End Function
    End Class

    ''' <summary>A1-style references: "AB12" to row 12, column 28, and back.</summary>
    Friend Module Zellbezug
        Friend Sub Lesen(bezug As String, ByRef zeile As Integer, ByRef spalte As Integer)
            Dim b As String = bezug.Split(":"c)(0).Replace("$", "").Trim().ToUpperInvariant()
            Dim i As Integer = 0
            While i < b.Length AndAlso Char.IsLetter(b(i))
                i += 1
            End While
            If i = 0 OrElse i = b.Length OrElse Not Integer.TryParse(b.Substring(i), zeile) OrElse zeile < 1 Then
                Throw New ArgumentException("Ungültiger Zellbezug: " & bezug)
            End If
            spalte = Zellbezug.Spalte(b.Substring(0, i))
        End Sub

        Friend Function Spalte(buchstaben As String) As Integer
            Dim s As Integer = 0
            For Each c As Char In buchstaben.ToUpperInvariant()
                s = s * 26 + (AscW(c) - AscW("A"c) + 1)
            Next
            Return s
        End Function

        Friend Function Buchstaben(spalte As Integer) As String
            Dim t As String = ""
            While spalte > 0
                Dim r As Integer = (spalte - 1) Mod 26
                t = ChrW(AscW("A"c) + r) & t
                spalte = (spalte - 1) \ 26
            End While
            Return t
        End Function
    End Module

    ''' <summary>Turns the program's backslash paths into paths of this system.</summary>
    Friend Module Dateipfad
        Friend Function Umsetzen(pfad As String) As String
            If Path.DirectorySeparatorChar <> "\"c Then pfad = pfad.Replace("\"c, Path.DirectorySeparatorChar)
            Return Path.GetFullPath(pfad)
        End Function
    End Module

End Namespace

''' <summary>
''' Shim for System.Runtime.InteropServices.Marshal.ReleaseComObject. Mono throws
''' ArgumentException ("Value must be a Com object.") for the plain objects of this stand-in. The
''' class lives in the global namespace: Visual Basic looks there before a file's Imports, so the
''' program's calls "Marshal.ReleaseComObject(x)" come here even in files that import
''' System.Runtime.InteropServices. A real COM object is still handed to the framework.
''' </summary>
Public NotInheritable Class Marshal
    Private Sub New()
    End Sub

    Public Shared Function ReleaseComObject(o As Object) As Integer
        If o IsNot Nothing AndAlso System.Runtime.InteropServices.Marshal.IsComObject(o) Then
            Return System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        End If
        Return 0
    End Function
End Class
