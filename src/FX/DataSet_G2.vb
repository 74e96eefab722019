Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class DataSet_G2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class t_0037DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_0037Row)
        
        ''' <summary>
        ''' The base DataTable calls this whenever it needs a blank table of the same kind, as in
        ''' Clone or Copy, so the result is a t_0037DataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_0037DataTable()
        End Function
        
        ''' <summary>
        ''' Points the column fields at columns already in the collection, looked up by the same
        ''' names InitClass uses. A name missing from the collection leaves its field Nothing,
        ''' because the string indexer returns Nothing for an unknown name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntin000 = MyBase.Columns("tin000")
            Me.columnint000 = MyBase.Columns("int000")
            Me.columntin001 = MyBase.Columns("tin001")
            Me.columnint001 = MyBase.Columns("int001")
            Me.columntex010 = MyBase.Columns("tex010")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from scratch: five columns, then a four-column key. The order of the
        ''' Add calls sets column positions, and any code that supplies values by position relies on
        ''' that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntin000 = New Global.System.Data.DataColumn("tin000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin000)
            Me.columnint000 = New Global.System.Data.DataColumn("int000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint000)
            Me.columntin001 = New Global.System.Data.DataColumn("tin001", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin001)
            Me.columnint001 = New Global.System.Data.DataColumn("int001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint001)
            Me.columntex010 = New Global.System.Data.DataColumn("tex010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex010)
            ' The final True makes this constraint the table's primary key, so the four values
            ' together identify a row. Rows may share tin000 and int000 as long as tin001 or
            ' int001 differ, and Rows.Find expects its values in this same column order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntin000, Me.columnint000, Me.columntin001, Me.columnint001}, true))
            ' A row missing any of the four key values is rejected when it is added to the table,
            ' not when the value is assigned to a detached row.
            Me.columntin000.AllowDBNull = false
            Me.columnint000.AllowDBNull = false
            Me.columntin001.AllowDBNull = false
            Me.columnint001.AllowDBNull = false
            ' Assigning a longer string to tex010 raises an error. No other column in this table
            ' has a length limit.
            Me.columntex010.MaxLength = 536870910
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's columns. Key uniqueness and non-null rules
        ''' are checked only when the row is added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_0037Row() As t_0037Row
            Return CType(Me.NewRow,t_0037Row)
        End Function
        
        ''' <summary>
        ''' The base NewRow goes through this method, so every row the table creates, including rows
        ''' made during deserialization, is a t_0037Row. That is why the casts in the event methods
        ''' below hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_0037Row(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds, so code that builds typed row arrays
        ''' makes arrays of t_0037Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_0037Row)
        End Function
        
        ''' <summary>
        ''' The base is called first, so handlers of the untyped RowChanged event run before
        ''' t_0037RowChanged. The typed event carries the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent t_0037RowChanged(Me, New t_0037RowChangeEvent(CType(e.Row,t_0037Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Both the untyped and the typed Changing notifications fire before the change takes
        ''' effect, base handlers first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent t_0037RowChanging(Me, New t_0037RowChangeEvent(CType(e.Row,t_0037Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent t_0037RowDeleted(Me, New t_0037RowChangeEvent(CType(e.Row,t_0037Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order as the other notifications: untyped RowDeleting handlers run before
        ''' t_0037RowDeleting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent t_0037RowDeleting(Me, New t_0037RowChangeEvent(CType(e.Row,t_0037Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it deleted, so no
        ''' deleted version is left for change tracking. Passing a row that is not in this table
        ''' raises an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removet_0037Row(ByVal row As t_0037Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that describes this table when it is serialized. The type
        ''' holds any number of elements from the XML Schema namespace, then one diffgram element,
        ''' plus fixed attributes naming the dataset namespace and the table type. It also makes
        ''' sure xs holds the dataset's own schema without adding a byte-identical copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset is created only to read its Namespace and its serializable schema.
            ' None of its rows are used.
            Dim ds As DataSet_G2 = New DataSet_G2()
            ' First wildcard: zero or more elements from the XML Schema namespace. Lax means each
            ' element is validated only where a declaration for it is known.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: an element from the diffgram namespace is required. MaxOccurs keeps
            ' its default, so exactly one is expected.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These fixed values tie the serialized table to this dataset's namespace and to the
            ' t_0037DataTable type name.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "t_0037DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' dsSchema is added to xs at the end unless xs already holds an identical schema under
            ' the same target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once into s1. Each candidate is then written into s2,
                    ' which SetLength(0) empties first so bytes from the previous candidate cannot
                    ' linger.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared before any bytes. If s1 holds 2,000 bytes and a
                        ' candidate writes 1,980, that candidate is skipped without being read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' With both streams rewound, bytes are read in step. The loop stops
                            ' when s1 reaches its end or a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has been read to its end, the candidate counts as a match.
                            ' The type is returned and dsSchema is not added a second time.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' This block closes both streams on every path, including the early Return
                    ' from inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for this target namespace or no candidate matched. The
            ' dataset schema is added, so xs then holds it alongside the returned type.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_0038DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_0038Row)
        
        ''' <summary>
        ''' t_0038 has the same four key columns as t_0037, but its fifth column holds a Single
        ''' instead of text. As there, InitClass sets these fields or InitVars rebinds them.
        ''' </summary>
        Private columntin000 As Global.System.Data.DataColumn
        
        Private columnint000 As Global.System.Data.DataColumn
        
        Private columntin001 As Global.System.Data.DataColumn
        
        Private columnint001 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' rea010 is the only column here that accepts DBNull.
        ''' </summary>
        Private columnrea010 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_0038"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only where the source differs from its dataset. For example,
            ' a source with CaseSensitive True in a dataset set to False gives this table True;
            ' when both are False the property is left alone.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, unlike the three settings
            ' above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, so it stays Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tin000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntin000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property int000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnint000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tin001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntin001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property int001Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnint001
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rea010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea010
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count. Browsable(False) keeps it out of property grids.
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
        ''' Looks up by position in Rows, not by key. An index outside 0 to Count - 1 fails inside
        ''' Rows; the cast holds because NewRowFromBuilder makes every row a t_0038Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_0038Row
            Get
                Return CType(Me.Rows(index),t_0038Row)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events that mirror the base row events. The overrides further down raise each one
        ''' after the base handlers have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0038RowChanging As t_0038RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0038RowChanged As t_0038RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0038RowDeleting As t_0038RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0038RowDeleted As t_0038RowChangeEventHandler
        
        ''' <summary>
        ''' Attaches a row made by Newt_0038Row. A duplicate four-part key or a missing key value
        ''' makes the Add fail, as does a row that already belongs to a table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addt_0038Row(ByVal row As t_0038Row)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Values are placed by position, in the order InitClass created the columns.
        ''' Addt_0038Row(1, 42, 2, 7, 3.5F) yields tin000=1, int000=42, tin001=2, int001=7,
        ''' rea010=3.5. If a row keyed (1, 42, 2, 7) already exists, Rows.Add throws and the new row
        ''' stays detached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addt_0038Row(ByVal tin000 As Byte, ByVal int000 As Integer, ByVal tin001 As Byte, ByVal int001 As Integer, ByVal rea010 As Single) As t_0038Row
            Dim rowt_0038Row As t_0038Row = CType(Me.NewRow,t_0038Row)
            Dim columnValuesArray() As Object = New Object() {tin000, int000, tin001, int001, rea010}
            rowt_0038Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowt_0038Row)
            Return rowt_0038Row
        End Function
        
        ''' <summary>
        ''' Looks a row up by primary key, with values in the constraint's column order. After the
        ''' add in the example above, arguments (1, 42, 2, 7) return that row and (1, 42, 2, 8)
        ''' return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBytin000int000tin001int001(ByVal tin000 As Byte, ByVal int000 As Integer, ByVal tin001 As Byte, ByVal int001 As Integer) As t_0038Row
            Return CType(Me.Rows.Find(New Object() {tin000, int000, tin001, int001}),t_0038Row)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without the rows into a new table obtained through
        ''' CreateInstance. InitVars then rebinds the clone's fields, so its column properties refer
        ''' to columns in its own collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As t_0038DataTable = CType(MyBase.Clone,t_0038DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_0038DataTable()
        End Function
        
        ''' <summary>
        ''' Uses the same column names that InitClass creates. Renaming a column in one method and
        ''' not the other leaves a field Nothing after cloning or deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columntin000 = MyBase.Columns("tin000")
            Me.columnint000 = MyBase.Columns("int000")
            Me.columntin001 = MyBase.Columns("tin001")
            Me.columnint001 = MyBase.Columns("int001")
            Me.columnrea010 = MyBase.Columns("rea010")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columntin000 = New Global.System.Data.DataColumn("tin000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin000)
            Me.columnint000 = New Global.System.Data.DataColumn("int000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint000)
            Me.columntin001 = New Global.System.Data.DataColumn("tin001", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin001)
            Me.columnint001 = New Global.System.Data.DataColumn("int001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint001)
            ' Single has no length limit, so unlike tex010 in t_0037 this column has no MaxLength.
            Me.columnrea010 = New Global.System.Data.DataColumn("rea010", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea010)
            ' Four-part primary key, just as in t_0037. Find and the constraint both depend on the
            ' column order given here.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntin000, Me.columnint000, Me.columntin001, Me.columnint001}, true))
            Me.columntin000.AllowDBNull = false
            Me.columnint000.AllowDBNull = false
            Me.columntin001.AllowDBNull = false
            Me.columnint001.AllowDBNull = false
        End Sub
        
        ''' <summary>
        ''' The row comes back detached. It must be passed to Addt_0038Row before Find or Count can
        ''' see it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newt_0038Row() As t_0038Row
            Return CType(Me.NewRow,t_0038Row)
        End Function
        
        ''' <summary>
        ''' Every row the table creates passes through here, so the t_0038Row casts in Item, Find
        ''' and the event methods hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New t_0038Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_0038Row)
        End Function
        
        ''' <summary>
        ''' Untyped handlers run first, then t_0038RowChanged, with the same row and action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent t_0038RowChanged(Me, New t_0038RowChangeEvent(CType(e.Row,t_0038Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent t_0038RowChanging(Me, New t_0038RowChangeEvent(CType(e.Row,t_0038Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent t_0038RowDeleted(Me, New t_0038RowChangeEvent(CType(e.Row,t_0038Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent t_0038RowDeleting(Me, New t_0038RowChangeEvent(CType(e.Row,t_0038Row), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row leaves the table at once rather than being marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removet_0038Row(ByVal row As t_0038Row)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The XmlSchemaProviderAttribute on this class names this method. Its layout and
        ''' attributes match the t_0037 version except for the fixed tableTypeName.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This dataset exists only to supply Namespace and the schema compared below.
            Dim ds As DataSet_G2 = New DataSet_G2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This type name is the one value that differs from the t_0037 version.
            attribute2.FixedValue = "t_0038DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' xs ends up with dsSchema under its target namespace either way: already present and
            ' identical, or added at the end.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only a candidate that writes exactly as many bytes as dsSchema goes on
                        ' to the byte loop; for example, 2,000 bytes against 2,000 does.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 read to its end means no differing pair stopped the loop, so the
                            ' schema already in xs is reused and dsSchema is not added.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs whether the loop returned early, ran out of candidates or threw.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Also reached when xs was empty for this target namespace, since the If above was
            ' then skipped.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
End Namespace
