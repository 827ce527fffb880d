' Gives typed access to single rows of three tables in Tuning_DatenbankDataSet by indexing the
' base DataRow with DataColumn objects taken from the row's typed table, which the constructors
' cache once per row. Each property getter reads the stored object and converts it to the
' property's type. A failed conversion, which is what a DBNull cell produces, is rethrown as
' StrongTypingException. Callers should therefore test the matching IsXNull function before
' reading a column that may be empty. SetXNull writes DBNull, and property setters write the typed
' value back through the same indexer.
Option Strict Off
Option Explicit On

Partial Public Class Tuning_DatenbankDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NG_Historie_ALTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the Zeit cell of this row holds DBNull. DebuggerNonUserCodeAttribute
        ''' on this and every other member makes the debugger step over them by default, so a
        ''' breakpoint is needed to stop inside.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZeitNull() As Boolean
            ' DataRow.IsNull reads the current version of the row, so calling it on a row that has
            ' been deleted but not yet accepted raises DeletedRowInaccessibleException rather than
            ' returning a Boolean.
            Return Me.IsNull(Me.tableNG_Historie_ALT.ZeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZeitNull()
            ' Convert.DBNull is the same object as DBNull.Value. Assigning it through the indexer
            ' raises the table's ColumnChanging and ColumnChanged events. An Unchanged row becomes
            ' Modified. If the column does not allow nulls, the assignment throws
            ' NoNullAllowedException.
            Me(Me.tableNG_Historie_ALT.ZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTeamIDNull() As Boolean
            ' Reports whether TeamID is empty for this row, with the same DBNull test used by
            ' every IsXNull function here.
            Return Me.IsNull(Me.tableNG_Historie_ALT.TeamIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTeamIDNull()
            ' Clears TeamID to DBNull. A later IsTeamIDNull call on the same row then returns True
            ' until a real value is written.
            Me(Me.tableNG_Historie_ALT.TeamIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTeamNameNull() As Boolean
            ' Checks the TeamName cell for DBNull. An empty string stored in that cell is a value,
            ' so this returns False for it.
            Return Me.IsNull(Me.tableNG_Historie_ALT.TeamNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTeamNameNull()
            ' Stores DBNull in TeamName, which differs from storing an empty string:
            ' IsTeamNameNull distinguishes the two.
            Me(Me.tableNG_Historie_ALT.TeamNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsproduktivNull() As Boolean
            ' The produktiv column is a flag. DBNull there is a third state distinct from both
            ' True and False, and this function is the only way to detect it without an exception.
            Return Me.IsNull(Me.tableNG_Historie_ALT.produktivColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetproduktivNull()
            ' Puts produktiv into its null state. Code that reads the flag afterwards must check
            ' IsproduktivNull first.
            Me(Me.tableNG_Historie_ALT.produktivColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVorgangNull() As Boolean
            ' Returns True when Vorgang has no value in this row.
            Return Me.IsNull(Me.tableNG_Historie_ALT.VorgangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVorgangNull()
            ' Sets Vorgang to DBNull through the column object held by the row's typed table.
            Me(Me.tableNG_Historie_ALT.VorgangColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDauerNull() As Boolean
            ' Tests Dauer for DBNull. A stored zero is a value and yields False.
            Return Me.IsNull(Me.tableNG_Historie_ALT.DauerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDauerNull()
            ' Empties Dauer. As with every SetXNull here, the change is only pending in the
            ' DataSet until it is accepted or written back elsewhere.
            Me(Me.tableNG_Historie_ALT.DauerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTextNull() As Boolean
            ' Returns True when the Text cell holds DBNull.
            Return Me.IsNull(Me.tableNG_Historie_ALT.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTextNull()
            ' Writes DBNull into Text.
            Me(Me.tableNG_Historie_ALT.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchichtNull() As Boolean
            ' Checks whether Schicht is unset for this row.
            Return Me.IsNull(Me.tableNG_Historie_ALT.SchichtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchichtNull()
            ' Clears Schicht to DBNull.
            Me(Me.tableNG_Historie_ALT.SchichtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMitarbeiterNull() As Boolean
            ' Returns True when Mitarbeiter holds DBNull.
            Return Me.IsNull(Me.tableNG_Historie_ALT.MitarbeiterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMitarbeiterNull()
            ' Clears Mitarbeiter to DBNull.
            Me(Me.tableNG_Historie_ALT.MitarbeiterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTagwechselNull() As Boolean
            ' Tests Tagwechsel for DBNull. A stored 0 counts as a value and returns False.
            Return Me.IsNull(Me.tableNG_Historie_ALT.TagwechselColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTagwechselNull()
            ' Writes DBNull into Tagwechsel.
            Me(Me.tableNG_Historie_ALT.TagwechselColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModusNull() As Boolean
            ' Returns True when Modus has no value.
            Return Me.IsNull(Me.tableNG_Historie_ALT.ModusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModusNull()
            ' Clears Modus to DBNull.
            Me(Me.tableNG_Historie_ALT.ModusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStueckNull() As Boolean
            ' Checks Stueck for DBNull before any typed read of that column.
            Return Me.IsNull(Me.tableNG_Historie_ALT.StueckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStueckNull()
            ' Writes DBNull into Stueck.
            Me(Me.tableNG_Historie_ALT.StueckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWerkstueckIDNull() As Boolean
            ' Returns True when WerkstueckID holds DBNull.
            Return Me.IsNull(Me.tableNG_Historie_ALT.WerkstueckIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWerkstueckIDNull()
            ' Clears WerkstueckID to DBNull.
            Me(Me.tableNG_Historie_ALT.WerkstueckIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class NG_StoergruendeFilter_BeideRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every accessor below
        ''' uses it to reach its DataColumn object, so column lookups avoid name searches.
        ''' </summary>
        Private tableNG_StoergruendeFilter_Beide As NG_StoergruendeFilter_BeideDataTable
        
        ''' <summary>
        ''' Friend constructor: rows are created by the table's row factory, which supplies the
        ''' DataRowBuilder. Code outside the assembly cannot build a row directly and must go
        ''' through the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it attaches the row to its table.
            ' Me.Table is only meaningful after this call.
            MyBase.New(rb)
            ' The cast fails with InvalidCastException if the builder belongs to a table of
            ' another type, so the row class and its table class must stay paired.
            Me.tableNG_StoergruendeFilter_Beide = CType(Me.Table,NG_StoergruendeFilter_BeideDataTable)
        End Sub
        
        ''' <summary>
        ''' Text of the row as a String. Reading it when the cell is DBNull throws
        ''' StrongTypingException, so check IsTextNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Text() As String
            Get
                ' The Try covers only the conversion, and the catch handles only
                ' InvalidCastException. Other exceptions from the indexer, such as a deleted-row
                ' access, pass through unchanged.
                Try 
                    Return CType(Me(Me.tableNG_StoergruendeFilter_Beide.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' underlying conversion failure stays visible when debugging.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text in Tabelle NG_StoergruendeFilter_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                ' The DataRow indexer checks the assigned value against the column's type and
                ' constraints. A violation throws there, not in this property.
                Me(Me.tableNG_StoergruendeFilter_Beide.TextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SummeZeit as Decimal. A stored 12.5 comes back exactly as 12.5 with no binary rounding.
        ''' DBNull ends in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SummeZeit() As Decimal
            Get
                Try 
                    ' CType on the boxed cell value converts to Decimal. For DBNull the conversion
                    ' raises InvalidCastException, which the catch below turns into the typed
                    ' exception.
                    Return CType(Me(Me.tableNG_StoergruendeFilter_Beide.SummeZeitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals joined with &. It is one text at
                    ' run time.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SummeZeit in Tabelle NG_StoergruendeFilter_Beide ist DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal stores it boxed in the row. To clear the value,
                ' SetSummeZeitNull has to be used, because a Decimal cannot hold Nothing as null.
                Me(Me.tableNG_StoergruendeFilter_Beide.SummeZeitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Anzahl as Integer. A cell holding 0 returns 0, while a DBNull cell throws, so a zero
        ''' count and a missing count stay distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Anzahl() As Integer
            Get
                Try 
                    ' If the cell holds 7, the conversion returns 7. If it holds DBNull, CType
                    ' raises InvalidCastException and the handler below rethrows it as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableNG_StoergruendeFilter_Beide.AnzahlColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Anzahl in Tabelle NG_StoergruendeFilter_Beide ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Assigning Nothing to an Integer property yields 0, not DBNull. Clearing the
                ' count therefore needs SetAnzahlNull.
                Me(Me.tableNG_StoergruendeFilter_Beide.AnzahlColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vorgang as Byte, range 0 to 255. Under Option Strict Off a caller may pass an Integer. A
        ''' value such as 300 then fails with OverflowException at the implicit narrowing before
        ''' this setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vorgang() As Byte
            Get
                Try 
                    ' A stored 3 is returned as 3. DBNull fails the conversion and is reported
                    ' through StrongTypingException below.
                    Return CType(Me(Me.tableNG_StoergruendeFilter_Beide.VorgangColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorgang in Tabelle NG_StoergruendeFilter_Beide ist DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' The value is already a Byte here, so it always lies in 0 to 255 when written.
                Me(Me.tableNG_StoergruendeFilter_Beide.VorgangColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the Text getter. True means reading Text would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableNG_StoergruendeFilter_Beide.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTextNull()
            ' Clears Text. Afterwards IsTextNull returns True and the Text getter throws.
            Me(Me.tableNG_StoergruendeFilter_Beide.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSummeZeitNull() As Boolean
            ' Guard for SummeZeit. Call it before the getter whenever the cell may be empty.
            Return Me.IsNull(Me.tableNG_StoergruendeFilter_Beide.SummeZeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSummeZeitNull()
            ' Stores DBNull in SummeZeit. This is the only way to empty it, since the Decimal
            ' setter cannot express null.
            Me(Me.tableNG_StoergruendeFilter_Beide.SummeZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAnzahlNull() As Boolean
            ' True when Anzahl holds DBNull. A stored 0 returns False.
            Return Me.IsNull(Me.tableNG_StoergruendeFilter_Beide.AnzahlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAnzahlNull()
            ' Writes DBNull into Anzahl, leaving the row with no count rather than a count of
            ' zero.
            Me(Me.tableNG_StoergruendeFilter_Beide.AnzahlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVorgangNull() As Boolean
            ' Guard for the Byte getter of Vorgang in this table.
            Return Me.IsNull(Me.tableNG_StoergruendeFilter_Beide.VorgangColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVorgangNull()
            ' Clears Vorgang in this table only. The column object comes from this row's own typed
            ' table.
            Me(Me.tableNG_StoergruendeFilter_Beide.VorgangColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class NG_Historie_BeideRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Row constructor for NG_Historie_Beide, reached only through the table's row factory. It
        ''' caches the typed table so every property below can use its column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Attaches the row to its table. The next line depends on Me.Table being set by this
            ' call.
            MyBase.New(rb)
            ' Casting Me.Table fixes this row class to NG_Historie_BeideDataTable. A builder from
            ' any other table type makes the cast throw InvalidCastException.
            Me.tableNG_Historie_Beide = CType(Me.Table,NG_Historie_BeideDataTable)
        End Sub
        
        ''' <summary>
        ''' IDNummer as Integer. Reading a DBNull cell throws StrongTypingException, so check
        ''' IsIDNummerNull when the value may be missing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDNummer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.IDNummerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IDNummer in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.IDNummerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Datum as Date. DBNull is not convertible to Date, so an empty cell surfaces as
        ''' StrongTypingException, never as Date.MinValue.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Datum() As Date
            Get
                Try 
                    ' CType converts the boxed cell value to Date. Only the InvalidCastException
                    ' from a DBNull or mismatched cell is wrapped below.
                    Return CType(Me(Me.tableNG_Historie_Beide.DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Datum in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.DatumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zeit as TimeSpan, a time of day or duration without a date part.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Zeit() As Global.System.TimeSpan
            Get
                Try 
                    ' TimeSpan is not a Visual Basic intrinsic type, so this CType unboxes
                    ' directly. A DBNull cell fails the unboxing with InvalidCastException, which
                    ' is wrapped below.
                    Return CType(Me(Me.tableNG_Historie_Beide.ZeitColumn),Global.System.TimeSpan)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Zeit in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the TimeSpan boxed in the row. Use SetZeitNull to empty the column, since
                ' a TimeSpan cannot be Nothing.
                Me(Me.tableNG_Historie_Beide.ZeitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TeamName as String. A DBNull cell raises StrongTypingException instead of returning
        ''' Nothing, so test IsTeamNameNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TeamName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.TeamNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TeamName in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning Nothing through the row indexer is not the same as SetTeamNameNull.
                ' Use that method for a definite DBNull.
                Me(Me.tableNG_Historie_Beide.TeamNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' produktiv as Boolean. An empty cell throws rather than reading as False, so the three
        ''' states stay apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property produktiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.produktivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte produktiv in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.produktivColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Vorgang as Byte, 0 to 255. For a stored 4 the getter returns 4. For DBNull it throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vorgang() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.VorgangColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorgang in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.VorgangColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dauer as Decimal, returned exactly as stored. For example, 0.75 stays 0.75.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dauer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.DauerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Dauer in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.DauerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text as String. The getter throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.TextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Schicht as Byte. The setter accepts only 0 to 255 because the value parameter is already
        ''' a Byte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Schicht() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.SchichtColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Schicht in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.SchichtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mitarbeiter as Byte, read and written by the same column object from the cached table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mitarbeiter() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.MitarbeiterColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mitarbeiter in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.MitarbeiterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tagwechsel as Byte. A stored 0 is returned as 0, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Tagwechsel() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.TagwechselColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tagwechsel in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.TagwechselColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Modus as Byte. DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Modus() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.ModusColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Modus in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.ModusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stueck as Decimal. It is not restricted to whole numbers, so a stored 2.5 returns 2.5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stueck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.StueckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Stueck in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.StueckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Werkstueck as String. An empty cell throws rather than returning Nothing or an empty
        ''' string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Werkstueck() As String
            Get
                Try 
                    Return CType(Me(Me.tableNG_Historie_Beide.WerkstueckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Werkstueck in Tabelle NG_Historie_Beide ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNG_Historie_Beide.WerkstueckColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the IDNummer getter. True means reading IDNummer would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDNummerNull() As Boolean
            Return Me.IsNull(Me.tableNG_Historie_Beide.IDNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDNummerNull()
            ' Clears IDNummer to DBNull. If the column is a key or disallows nulls, the table
            ' raises an exception here.
            Me(Me.tableNG_Historie_Beide.IDNummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDatumNull() As Boolean
            ' Returns True when Datum has no value. Call it before the Date getter.
            Return Me.IsNull(Me.tableNG_Historie_Beide.DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDatumNull()
            ' Writes DBNull into Datum. The Date setter cannot do this, because a Date has no null
            ' state.
            Me(Me.tableNG_Historie_Beide.DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZeitNull() As Boolean
            ' Guard for the TimeSpan getter of Zeit.
            Return Me.IsNull(Me.tableNG_Historie_Beide.ZeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZeitNull()
            ' Empties Zeit by storing DBNull, firing the usual column change events.
            Me(Me.tableNG_Historie_Beide.ZeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTeamNameNull() As Boolean
            ' True when TeamName holds DBNull. An empty string yields False.
            Return Me.IsNull(Me.tableNG_Historie_Beide.TeamNameColumn)
        End Function
        
    End Class
    
End Class
