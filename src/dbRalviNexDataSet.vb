' A typed ADO.NET DataSet with two nested typed tables: GetYearsDataTable holds a single String
' column named Year, and CreditMonthlyDataTable holds eight columns. The String columns are Year,
' Month, Day and MonthFull, and the Double columns are Total, Discount, AmountReceived and Bal.
' InitClass creates the columns, and InitVars re-binds the cached column fields by name, which is
' why Clone and the deserialization constructor call it. NewRow goes through NewRowFromBuilder, so
' rows are always of the typed row class. Base row events are forwarded as typed events only when
' a handler is attached. GetTypedTableSchema describes the table for XML serialization and adds
' the dataset schema to the caller's set unless an identical one is already there.
Option Strict Off
Option Explicit On

Partial Public Class dbRalviNexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GetYearsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GetYearsRow)
        
        ''' <summary>
        ''' Typed indexer over the base Rows collection. The cast holds because NewRowFromBuilder
        ''' builds only GetYearsRow. An index outside zero to Rows.Count minus one throws from the
        ''' Rows collection rather than returning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GetYearsRow
            Get
                Return CType(Me.Rows(index),GetYearsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row already created by this table, for example through NewGetYearsRow once its
        ''' Year is set. Rows.Add throws if the row belongs to another table or has already been
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddGetYearsRow(ByVal row As GetYearsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and appends a row in one call, then returns it so the caller can keep a
        ''' reference to the attached row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddGetYearsRow(ByVal Year As String) As GetYearsRow
            Dim rowGetYearsRow As GetYearsRow = CType(Me.NewRow,GetYearsRow)
            ' The value order must match the column order created in InitClass; this table has
            ' only the Year column.
            Dim columnValuesArray() As Object = New Object() {Year}
            rowGetYearsRow.ItemArray = columnValuesArray
            ' Until this Add the row is detached, so it is not counted in Rows and raises no row
            ' events.
            Me.Rows.Add(rowGetYearsRow)
            Return rowGetYearsRow
        End Function
        
        ''' <summary>
        ''' Copies the schema without the rows. The base Clone obtains its new table from
        ''' CreateInstance, so the cast to GetYearsDataTable holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GetYearsDataTable = CType(MyBase.Clone,GetYearsDataTable)
            ' Re-reads the Year column from the clone's own Columns collection, so the clone's
            ' typed field refers to the clone's column and not the source table's.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same kind, as in
        ''' Clone, so copies keep the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GetYearsDataTable()
        End Function
        
        ''' <summary>
        ''' Binds the cached field by column name. The name must match the one used in InitClass
        ''' exactly, or the Columns lookup yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYear = MyBase.Columns("Year")
        End Sub
        
        ''' <summary>
        ''' Defines the table schema: one String column named Year with a 255-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes Year serialize to XML as a child element of each row
            ' rather than as an attribute; the Nothing argument means the column has no
            ' expression.
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            ' Assigning a Year longer than 255 characters is rejected with an ArgumentException
            ' when it is set, not later when the data is saved.
            Me.columnYear.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that already carries this table's schema; the caller fills it and
        ''' then passes it to AddGetYearsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewGetYearsRow() As GetYearsRow
            Return CType(Me.NewRow,GetYearsRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this hook from NewRow and while loading data. Returning GetYearsRow
        ''' here is what makes the casts in Item, NewGetYearsRow and the event overrides valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GetYearsRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GetYearsRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so plain RowChanged subscribers see the change before the
        ''' typed GetYearsRowChanged subscribers do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' GetYearsRowChangedEvent is the delegate field Visual Basic keeps behind the event.
            ' It is Nothing until a handler is added, so no event-args object is built when nobody
            ' listens.
            If (Not (Me.GetYearsRowChangedEvent) Is Nothing) Then
                RaiseEvent GetYearsRowChanged(Me, New GetYearsRowChangeEvent(CType(e.Row,GetYearsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed; a handler of either the base or the typed event can
        ''' throw to stop the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GetYearsRowChangingEvent) Is Nothing) Then
                RaiseEvent GetYearsRowChanging(Me, New GetYearsRowChangeEvent(CType(e.Row,GetYearsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so a handler that reads its
        ''' current column values gets an exception and must ask for the Original version instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GetYearsRowDeletedEvent) Is Nothing) Then
                RaiseEvent GetYearsRowDeleted(Me, New GetYearsRowChangeEvent(CType(e.Row,GetYearsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers can still read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GetYearsRowDeletingEvent) Is Nothing) Then
                RaiseEvent GetYearsRowDeleting(Me, New GetYearsRowChangeEvent(CType(e.Row,GetYearsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so later change tracking does not see it as a pending deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveGetYearsRow(ByVal row As GetYearsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema hook for XML serialization. It returns a complex type made of any XML Schema
        ''' content followed by one diffgram element, tagged with the dataset namespace and the
        ''' table type name. It also makes sure the dataset's own schema is present in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dbRalviNexDataSet = New dbRalviNexDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more elements from the XML Schema namespace, which
            ' is where an inline schema ahead of the data fits.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires one element from the diffgram namespace; MinOccurs is 1
            ' and MaxOccurs keeps its default of 1. This element carries the rows and their change
            ' state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed attributes record the dataset namespace and the table class name, so a
            ' reader of the schema can tell which typed table the element maps to.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GetYearsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' This schema must be in xs, because the wildcard type above does not describe the
            ' columns itself.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Deduplication step. When xs already has schemas for the same target namespace, each
            ' one is serialized and compared byte by byte with this one. An identical match
            ' returns early without adding, so calling this for several tables adds the schema
            ' only once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clears the buffer left over from the previous candidate, so its length
                        ' and bytes reflect only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot match, so the byte loop is
                        ' skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1. For
                            ' two 3-byte streams that differ at the second byte, the second
                            ' ReadByte pair does not match, so Position stops at 2 instead of 3
                            ' and there is no match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This cleanup runs on every exit from the Try, including the early Return of
                    ' a matching schema.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no schema in xs matched byte for byte. A schema with the same namespace
            ' but different content is added alongside the existing one.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CreditMonthlyDataTable
        Inherits Global.System.Data.TypedTableBase(Of CreditMonthlyRow)
        
        ''' <summary>
        ''' The column fields are cached references set by InitClass for new tables and by InitVars
        ''' for cloned or deserialized ones; the typed accessors use them instead of lookups by
        ''' name.
        ''' </summary>
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnMonth As Global.System.Data.DataColumn
        
        Private columnTotal As Global.System.Data.DataColumn
        
        Private columnDiscount As Global.System.Data.DataColumn
        
        Private columnAmountReceived As Global.System.Data.DataColumn
        
        Private columnBal As Global.System.Data.DataColumn
        
        Private columnDay As Global.System.Data.DataColumn
        
        Private columnMonthFull As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name, then creates the columns inside BeginInit and EndInit, so the
        ''' column setup is treated as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CreditMonthly"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table without creating any columns.
        ''' CaseSensitive, Locale and Namespace are set only when they differ from the owning
        ''' dataset's, so otherwise this table keeps inheriting them. table.DataSet must not be
        ''' Nothing, or these comparisons throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so "en-US" against "fr-FR" differs and
            ' "en-US" against "en-US" does not.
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
        ''' Deserialization path: the base constructor restores the columns from info, and InitVars
        ''' then binds the cached fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields; a field is Nothing if InitVars ran on a
        ''' table that has no column of that name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AmountReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountReceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonthFullColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthFull
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' The cast holds because NewRowFromBuilder builds only CreditMonthlyRow; an index out of
        ''' range throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As CreditMonthlyRow
            Get
                Return CType(Me.Rows(index),CreditMonthlyRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The typed events are raised from the OnRow overrides below, after the corresponding base
        ''' DataTable events.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CreditMonthlyRowChanging As CreditMonthlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CreditMonthlyRowChanged As CreditMonthlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CreditMonthlyRowDeleting As CreditMonthlyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CreditMonthlyRowDeleted As CreditMonthlyRowChangeEventHandler
        
        ''' <summary>
        ''' Appends a row created by this table; Rows.Add throws for a row that is already attached
        ''' or belongs to another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCreditMonthlyRow(ByVal row As CreditMonthlyRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Arguments follow the column order from InitClass. Bal is stored as passed and nothing
        ''' here derives it from the other amounts: with Total 100, Discount 10, AmountReceived 60
        ''' and Bal 0, the row holds 0 as Bal, not 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCreditMonthlyRow(ByVal Year As String, ByVal Month As String, ByVal Total As Double, ByVal Discount As Double, ByVal AmountReceived As Double, ByVal Bal As Double, ByVal Day As String, ByVal MonthFull As String) As CreditMonthlyRow
            Dim rowCreditMonthlyRow As CreditMonthlyRow = CType(Me.NewRow,CreditMonthlyRow)
            ' Positions 0 to 7 map to Year, Month, Total, Discount, AmountReceived, Bal, Day and
            ' MonthFull; swapping two String arguments silently stores them in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Year, Month, Total, Discount, AmountReceived, Bal, Day, MonthFull}
            rowCreditMonthlyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCreditMonthlyRow)
            Return rowCreditMonthlyRow
        End Function
        
        ''' <summary>
        ''' Copies the schema without the rows; the cast holds because the base Clone builds its new
        ''' table through CreateInstance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CreditMonthlyDataTable = CType(MyBase.Clone,CreditMonthlyDataTable)
            ' Re-binds all eight cached fields to the clone's own columns, so its accessors do not
            ' refer to the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base DataTable create new instances of the typed class itself, for example
        ''' while cloning.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CreditMonthlyDataTable()
        End Function
        
        ''' <summary>
        ''' Each name must match the one given in InitClass exactly; a mismatch leaves that field
        ''' and its accessor as Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnYear = MyBase.Columns("Year")
            Me.columnMonth = MyBase.Columns("Month")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnDiscount = MyBase.Columns("Discount")
            Me.columnAmountReceived = MyBase.Columns("AmountReceived")
            Me.columnBal = MyBase.Columns("Bal")
            Me.columnDay = MyBase.Columns("Day")
            Me.columnMonthFull = MyBase.Columns("MonthFull")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns in a fixed order that AddCreditMonthlyRow and the ItemArray
        ''' positions depend on. The four amount columns are Double, and the four text columns are
        ''' String.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnMonth = New Global.System.Data.DataColumn("Month", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonth)
            ' The Double columns take no MaxLength, because that limit applies only to String
            ' columns.
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnDiscount = New Global.System.Data.DataColumn("Discount", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscount)
            Me.columnAmountReceived = New Global.System.Data.DataColumn("AmountReceived", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountReceived)
            Me.columnBal = New Global.System.Data.DataColumn("Bal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBal)
            Me.columnDay = New Global.System.Data.DataColumn("Day", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDay)
            Me.columnMonthFull = New Global.System.Data.DataColumn("MonthFull", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthFull)
            ' Each String column rejects values longer than 255 characters with an
            ' ArgumentException when the value is assigned.
            Me.columnYear.MaxLength = 255
            Me.columnMonth.MaxLength = 255
            Me.columnDay.MaxLength = 255
            Me.columnMonthFull.MaxLength = 255
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it joins the table only after
        ''' AddCreditMonthlyRow(row) is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCreditMonthlyRow() As CreditMonthlyRow
            Return CType(Me.NewRow,CreditMonthlyRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this from NewRow and while loading data; it is what makes every
        ''' cast to CreditMonthlyRow in this class valid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CreditMonthlyRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table produces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CreditMonthlyRow)
        End Function
        
        ''' <summary>
        ''' Base subscribers are notified first; the typed event is built and raised only when
        ''' CreditMonthlyRowChangedEvent, the event's backing delegate, is not Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CreditMonthlyRowChangedEvent) Is Nothing) Then
                RaiseEvent CreditMonthlyRowChanged(Me, New CreditMonthlyRowChangeEvent(CType(e.Row,CreditMonthlyRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so a handler of either event can throw to stop it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CreditMonthlyRowChangingEvent) Is Nothing) Then
                RaiseEvent CreditMonthlyRowChanging(Me, New CreditMonthlyRowChangeEvent(CType(e.Row,CreditMonthlyRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
