' Holds evaluation figures in two strongly typed tables. The first table has nine columns: Reihe,
' Summe, SummeMA, Stueck and Takte, plus Datum, Schicht, Stunde and Team. The second table has
' only the first five. Each table creates its columns in InitClass and caches them in fields.
' InitVars rebinds those fields by column name after a clone or deserialization, so the typed
' accessors always refer to the current instance's columns. The base DataTable row notifications
' are re-raised as typed events. GetTypedTableSchema gives XML serialization a wrapper type and
' adds the dataset schema to a schema set at most once.
Partial Public Class Tuning_DatenbankDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WerteAuswertungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of WerteAuswertungenRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted, so a handler can no
        ''' longer read the row's current values without getting a DeletedRowInaccessibleException.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event WerteAuswertungenRowDeleted As WerteAuswertungenRowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row that already exists, normally one obtained from NewWerteAuswertungenRow.
        ''' Rows.Add throws if the row belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddWerteAuswertungenRow(ByVal row As WerteAuswertungenRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The values are matched to columns by
        ''' position, so the array below must follow the column order defined in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddWerteAuswertungenRow(ByVal Reihe As String, ByVal Summe As Decimal, ByVal SummeMA As Decimal, ByVal Stueck As Decimal, ByVal Takte As Integer, ByVal Datum As Date, ByVal Schicht As Byte, ByVal Stunde As Integer, ByVal Team As String) As WerteAuswertungenRow
            ' NewRow routes through NewRowFromBuilder, which is why this cast to the typed row
            ' cannot fail.
            Dim rowWerteAuswertungenRow As WerteAuswertungenRow = CType(Me.NewRow,WerteAuswertungenRow)
            Dim columnValuesArray() As Object = New Object() {Reihe, Summe, SummeMA, Stueck, Takte, Datum, Schicht, Stunde, Team}
            ' The values are filled in before the row is added for a reason: every column is
            ' read-only, and read-only values can only be set while the row is still detached. A
            ' Reihe longer than 6 characters or a Team longer than 50 is rejected at this point.
            rowWerteAuswertungenRow.ItemArray = columnValuesArray
            ' Adding the row fires the changing and changed notifications, which reach the typed
            ' events through OnRowChanging and OnRowChanged.
            Me.Rows.Add(rowWerteAuswertungenRow)
            Return rowWerteAuswertungenRow
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into an instance made by CreateInstance. InitVars
        ''' then points the copy's column fields at its own columns instead of leaving them unbound.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WerteAuswertungenDataTable = CType(MyBase.Clone,WerteAuswertungenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base class produce this typed subclass rather than a plain DataTable when it
        ''' clones or copies the table, which keeps the cast in Clone valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WerteAuswertungenDataTable()
        End Function
        
        ''' <summary>
        ''' Looks the columns up by name. A name not present in Columns leaves the matching field
        ''' Nothing, and the typed column properties then return Nothing too.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReihe = MyBase.Columns("Reihe")
            Me.columnSumme = MyBase.Columns("Summe")
            Me.columnSummeMA = MyBase.Columns("SummeMA")
            Me.columnStueck = MyBase.Columns("Stueck")
            Me.columnTakte = MyBase.Columns("Takte")
            Me.columnDatum = MyBase.Columns("Datum")
            Me.columnSchicht = MyBase.Columns("Schicht")
            Me.columnStunde = MyBase.Columns("Stunde")
            Me.columnTeam = MyBase.Columns("Team")
        End Sub
        
        ''' <summary>
        ''' Defines the nine columns in the exact order that the value-taking Add overload depends
        ''' on. Reordering them here would silently shift the values assigned through ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element of the row when the table
            ' is written as XML.
            Me.columnReihe = New Global.System.Data.DataColumn("Reihe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReihe)
            Me.columnSumme = New Global.System.Data.DataColumn("Summe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumme)
            Me.columnSummeMA = New Global.System.Data.DataColumn("SummeMA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummeMA)
            Me.columnStueck = New Global.System.Data.DataColumn("Stueck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStueck)
            Me.columnTakte = New Global.System.Data.DataColumn("Takte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakte)
            Me.columnDatum = New Global.System.Data.DataColumn("Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum)
            Me.columnSchicht = New Global.System.Data.DataColumn("Schicht", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSchicht)
            Me.columnStunde = New Global.System.Data.DataColumn("Stunde", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStunde)
            Me.columnTeam = New Global.System.Data.DataColumn("Team", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeam)
            ' Marking every column read-only means that, once a row is in the table, its values
            ' can no longer be changed through the row; they are set only while the row is being
            ' created.
            Me.columnReihe.ReadOnly = true
            Me.columnReihe.MaxLength = 6
            Me.columnSumme.ReadOnly = true
            Me.columnSummeMA.ReadOnly = true
            Me.columnStueck.ReadOnly = true
            Me.columnTakte.ReadOnly = true
            Me.columnDatum.ReadOnly = true
            Me.columnSchicht.ReadOnly = true
            Me.columnStunde.ReadOnly = true
            Me.columnTeam.ReadOnly = true
            Me.columnTeam.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' The returned row is detached and is not counted in Rows until it is passed to
        ''' AddWerteAuswertungenRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewWerteAuswertungenRow() As WerteAuswertungenRow
            Return CType(Me.NewRow,WerteAuswertungenRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates is a WerteAuswertungenRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WerteAuswertungenRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, matching what NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WerteAuswertungenRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, then the typed event. The check reads the event's hidden
        ''' backing delegate, so no event arguments are allocated when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WerteAuswertungenRowChangedEvent) Is Nothing) Then
                RaiseEvent WerteAuswertungenRowChanged(Me, New WerteAuswertungenRowChangeEvent(CType(e.Row,WerteAuswertungenRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed. An exception thrown by a typed handler propagates
        ''' out of the call that triggered the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WerteAuswertungenRowChangingEvent) Is Nothing) Then
                RaiseEvent WerteAuswertungenRowChanging(Me, New WerteAuswertungenRowChangeEvent(CType(e.Row,WerteAuswertungenRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' At this point the row is already in the Deleted state; only its original version can
        ''' still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WerteAuswertungenRowDeletedEvent) Is Nothing) Then
                RaiseEvent WerteAuswertungenRowDeleted(Me, New WerteAuswertungenRowChangeEvent(CType(e.Row,WerteAuswertungenRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs while the row still holds its current values, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WerteAuswertungenRowDeletingEvent) Is Nothing) Then
                RaiseEvent WerteAuswertungenRowDeleting(Me, New WerteAuswertungenRowChangeEvent(CType(e.Row,WerteAuswertungenRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely, unlike Delete, so no deleted
        ''' state is kept for a later update. It fails if the row is not in this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveWerteAuswertungenRow(ByVal row As WerteAuswertungenRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Named by the XmlSchemaProvider attribute for XML serialization. It returns a complex
        ''' type made of a lax wildcard for inline schema elements, a required diffgram element, and
        ''' two fixed attributes. As a side effect, it makes sure the dataset schema is present in
        ''' xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This fresh dataset is used only for its namespace and its serializable schema.
            Dim ds As Tuning_DatenbankDataSet = New Tuning_DatenbankDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and an unbounded MaxOccurs allow any number of XML Schema elements,
            ' including none. Lax processing validates them only where a definition is known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element, which carries the row data.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName attributes let a reader check that the
            ' serialized data belongs to this dataset and this table type.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WerteAuswertungenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is needed only when xs already holds schemas under the same target
            ' namespace; otherwise the schema is simply added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The schema is serialized once into s1 so that it can be compared byte by
                    ' byte with each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is truncated for every candidate so that no bytes from the previous
                        ' schema remain.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different lengths cannot be identical, so the byte scan is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes agree. For example, with two
                            ' 120-byte schemas that first differ at the 50th byte, the scan stops
                            ' with s1.Position at 50.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched, so an identical
                            ' schema is already registered. Returning here without calling Add
                            ' prevents a duplicate entry.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on the early return as well as after
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, or when none existed for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SummenAuswertungDataTable
        Inherits Global.System.Data.TypedTableBase(Of SummenAuswertungRow)
        
        ''' <summary>
        ''' The column fields are assigned in InitClass and rebound by InitVars. The Column
        ''' properties return them directly.
        ''' </summary>
        Private columnReihe As Global.System.Data.DataColumn
        
        Private columnSumme As Global.System.Data.DataColumn
        
        Private columnSummeMA As Global.System.Data.DataColumn
        
        Private columnStueck As Global.System.Data.DataColumn
        
        Private columnTakte As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table is named and its columns are built between BeginInit and EndInit, so the whole
        ''' column setup is treated as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SummenAuswertung"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table, but not its columns. The source
        ''' table must belong to a DataSet, because its settings are compared with that dataset's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the table overrides the
            ' dataset's value; otherwise the new table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, which is their culture name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the structure and data from the serialization stream.
        ''' InitVars then binds the fields to the restored columns, which InitClass never created
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached field, so it reflects the most recent InitClass or InitVars and is
        ''' Nothing if the column was not found by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReiheColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReihe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SummeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumme
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SummeMAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSummeMA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StueckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStueck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TakteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakte
            End Get
        End Property
        
        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked deleted but not yet accepted. It is hidden
        ''' from property browsers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The index runs from 0 to Count minus 1. An index outside that range fails in Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SummenAuswertungRow
            Get
                Return CType(Me.Rows(index),SummenAuswertungRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed, with the row already cast to
        ''' SummenAuswertungRow.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SummenAuswertungRowChanging As SummenAuswertungRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SummenAuswertungRowChanged As SummenAuswertungRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SummenAuswertungRowDeleting As SummenAuswertungRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SummenAuswertungRowDeleted As SummenAuswertungRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add throws if the row belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSummenAuswertungRow(ByVal row As SummenAuswertungRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values are matched by position to the column order of InitClass: Reihe, Summe,
        ''' SummeMA, Stueck, Takte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSummenAuswertungRow(ByVal Reihe As String, ByVal Summe As Decimal, ByVal SummeMA As Decimal, ByVal Stueck As Decimal, ByVal Takte As Integer) As SummenAuswertungRow
            Dim rowSummenAuswertungRow As SummenAuswertungRow = CType(Me.NewRow,SummenAuswertungRow)
            Dim columnValuesArray() As Object = New Object() {Reihe, Summe, SummeMA, Stueck, Takte}
            ' Set while the row is detached, because all five columns are read-only once it is
            ' added; a Reihe over 6 characters is rejected here.
            rowSummenAuswertungRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSummenAuswertungRow)
            Return rowSummenAuswertungRow
        End Function
        
        ''' <summary>
        ''' InitVars rebinds the copy's column fields to its own columns after the base clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SummenAuswertungDataTable = CType(MyBase.Clone,SummenAuswertungDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures the base class creates a SummenAuswertungDataTable when it clones, so the cast
        ''' in Clone holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SummenAuswertungDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the five fields by column name; any name that is not found leaves its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReihe = MyBase.Columns("Reihe")
            Me.columnSumme = MyBase.Columns("Summe")
            Me.columnSummeMA = MyBase.Columns("SummeMA")
            Me.columnStueck = MyBase.Columns("Stueck")
            Me.columnTakte = MyBase.Columns("Takte")
        End Sub
        
        ''' <summary>
        ''' Defines the five columns in the order that AddSummenAuswertungRow relies on. All of them
        ''' are read-only, and Reihe is limited to 6 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReihe = New Global.System.Data.DataColumn("Reihe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReihe)
            Me.columnSumme = New Global.System.Data.DataColumn("Summe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumme)
            Me.columnSummeMA = New Global.System.Data.DataColumn("SummeMA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSummeMA)
            Me.columnStueck = New Global.System.Data.DataColumn("Stueck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStueck)
            Me.columnTakte = New Global.System.Data.DataColumn("Takte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakte)
            Me.columnReihe.ReadOnly = true
            Me.columnReihe.MaxLength = 6
            Me.columnSumme.ReadOnly = true
            Me.columnSummeMA.ReadOnly = true
            Me.columnStueck.ReadOnly = true
            Me.columnTakte.ReadOnly = true
        End Sub
        
    End Class
    
End Class
