Option Explicit On
Option Strict On

Namespace FX

Partial Class DataSet_G2
    Inherits Global.System.Data.DataSet

    Partial Public Class t_0050DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_0050Row)

        ''' <summary>
        ''' Gives one in-memory table a typed schema of sixty-one columns: five key columns, one
        ''' more integer, then groups of byte, money, date, short, integer, short text, long text
        ''' and single-precision values. InitClass creates the columns in a fixed order, stores each
        ''' in a field and makes the five key columns a primary key. InitVars re-reads the same
        ''' fields by column name, which Clone needs because the base copy builds new column
        ''' objects. The positional Add overload and Find depend on that column order and that key
        ''' order. Row events from the base table are passed on as typed events that carry
        ''' t_0050Row.
        ''' </summary>
        Private columntin000 As Global.System.Data.DataColumn

        ''' <summary>
        ''' int000 is the second primary key column; like the other four key columns it is made
        ''' non-nullable in InitClass, so every added row must give it a value.
        ''' </summary>
        Private columnint000 As Global.System.Data.DataColumn

        Private columntin001 As Global.System.Data.DataColumn

        Private columnint001 As Global.System.Data.DataColumn

        ''' <summary>
        ''' int002 is the fifth and last primary key column, so it is also the last value Find
        ''' takes.
        ''' </summary>
        Private columnint002 As Global.System.Data.DataColumn

        ''' <summary>
        ''' int003 sits between the key columns and the value groups but is not in the primary key
        ''' and has no AllowDBNull rule, so it may be left as DBNull.
        ''' </summary>
        Private columnint003 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The tin010 to tin014 columns hold Byte values, so each accepts only 0 to 255; a larger
        ''' number fails when it is converted on assignment.
        ''' </summary>
        Private columntin010 As Global.System.Data.DataColumn

        Private columntin011 As Global.System.Data.DataColumn

        Private columntin012 As Global.System.Data.DataColumn

        Private columntin013 As Global.System.Data.DataColumn

        Private columntin014 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The mon010 to mon019 columns hold Decimal, so amounts keep exact base-ten digits and do
        ''' not pick up the rounding of Single.
        ''' </summary>
        Private columnmon010 As Global.System.Data.DataColumn

        Private columnmon011 As Global.System.Data.DataColumn

        Private columnmon012 As Global.System.Data.DataColumn

        Private columnmon013 As Global.System.Data.DataColumn

        Private columnmon014 As Global.System.Data.DataColumn

        Private columnmon015 As Global.System.Data.DataColumn

        Private columnmon016 As Global.System.Data.DataColumn

        Private columnmon017 As Global.System.Data.DataColumn

        Private columnmon018 As Global.System.Data.DataColumn

        Private columnmon019 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The dat010 to dat014 columns hold Date values; the positional Add overload takes Date
        ''' parameters, so it always fills them and cannot leave them null.
        ''' </summary>
        Private columndat010 As Global.System.Data.DataColumn

        Private columndat011 As Global.System.Data.DataColumn

        Private columndat012 As Global.System.Data.DataColumn

        Private columndat013 As Global.System.Data.DataColumn

        Private columndat014 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The sin010 to sin014 columns hold Short values, from -32768 to 32767.
        ''' </summary>
        Private columnsin010 As Global.System.Data.DataColumn

        Private columnsin011 As Global.System.Data.DataColumn

        Private columnsin012 As Global.System.Data.DataColumn

        Private columnsin013 As Global.System.Data.DataColumn

        Private columnsin014 As Global.System.Data.DataColumn

        Private columnint010 As Global.System.Data.DataColumn

        Private columnint011 As Global.System.Data.DataColumn

        Private columnint012 As Global.System.Data.DataColumn

        Private columnint013 As Global.System.Data.DataColumn

        Private columnint014 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The vch010 to vch024 columns are strings capped at 255 characters by MaxLength in
        ''' InitClass; a longer value raises an ArgumentException when assigned.
        ''' </summary>
        Private columnvch010 As Global.System.Data.DataColumn

        Private columnvch011 As Global.System.Data.DataColumn

        Private columnvch012 As Global.System.Data.DataColumn

        Private columnvch013 As Global.System.Data.DataColumn

        Private columnvch014 As Global.System.Data.DataColumn

        Private columnvch015 As Global.System.Data.DataColumn

        Private columnvch016 As Global.System.Data.DataColumn

        Private columnvch017 As Global.System.Data.DataColumn

        Private columnvch018 As Global.System.Data.DataColumn

        Private columnvch019 As Global.System.Data.DataColumn

        Private columnvch020 As Global.System.Data.DataColumn

        Private columnvch021 As Global.System.Data.DataColumn

        Private columnvch022 As Global.System.Data.DataColumn

        Private columnvch023 As Global.System.Data.DataColumn

        Private columnvch024 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The tex010 to tex014 columns are strings with the much larger MaxLength set at the end
        ''' of InitClass, so they hold long text that the vch columns would reject.
        ''' </summary>
        Private columntex010 As Global.System.Data.DataColumn

        Private columntex011 As Global.System.Data.DataColumn

        Private columntex012 As Global.System.Data.DataColumn

        Private columntex013 As Global.System.Data.DataColumn

        Private columntex014 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The rea010 to rea014 columns hold Single, a binary floating-point type, so a value such
        ''' as 0.1 is kept only approximately.
        ''' </summary>
        Private columnrea010 As Global.System.Data.DataColumn

        Private columnrea011 As Global.System.Data.DataColumn

        Private columnrea012 As Global.System.Data.DataColumn

        Private columnrea013 As Global.System.Data.DataColumn

        Private columnrea014 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Each ColumnName-style property returns its cached field rather than searching Columns by
        ''' name, so after Clone it points at the clone's columns only because Clone calls InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property vch022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvch022
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property vch023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvch023
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property vch024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvch024
            End Get
        End Property

        ''' <summary>
        ''' The tex properties give callers the column objects themselves, for example to read
        ''' MaxLength or to build expressions, without hard-coding column names.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property tex010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntex010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property tex011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntex011
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property tex012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntex012
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property tex013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntex013
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property tex014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntex014
            End Get
        End Property

        ''' <summary>
        ''' The rea properties follow the same pattern: the field is set first by InitClass and set
        ''' again by InitVars on a copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property rea010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea010
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property rea011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea011
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property rea012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea012
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property rea013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea013
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property rea014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnrea014
            End Get
        End Property

        ''' <summary>
        ''' Browsable(False) hides Count from designers and property grids, because Count is not a
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),
         Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so Count may
                ' be higher than the number of rows a caller can read.
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As t_0050Row
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' t_0050Row; an index outside 0 to Count-1 throws from the Rows collection.
                Return CType(Me.Rows(index),t_0050Row)
            End Get
        End Property

        ''' <summary>
        ''' Raised before a row's values are committed; an exception thrown by a handler propagates
        ''' out of the edit or add that caused it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event t_0050RowChanging As t_0050RowChangeEventHandler

        ''' <summary>
        ''' Raised after a change is committed; the event argument's Action tells an add from a
        ''' change, a rollback or a commit.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event t_0050RowChanged As t_0050RowChangeEventHandler

        ''' <summary>
        ''' Raised while the row's values can still be read, unlike the deleted event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event t_0050RowDeleting As t_0050RowChangeEventHandler

        ''' <summary>
        ''' By the time this is raised the row is in the Deleted state, so reading its current
        ''' values throws; a handler must read the Original version instead.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Event t_0050RowDeleted As t_0050RowChangeEventHandler

        ''' <summary>
        ''' The row must come from Newt_0050Row of this table and be detached; a row already in a
        ''' table is rejected, and missing or duplicate key values fail under the primary key rules.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Sub Addt_0050Row(ByVal row As t_0050Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The arguments must stay in the exact order in which
        ''' InitClass adds the columns, because ItemArray assigns by position and not by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overloads Function Addt_0050Row(ByVal tin000 As Byte, ByVal int000 As Integer, ByVal tin001 As Byte, ByVal int001 As Integer, ByVal int002 As Integer, ByVal int003 As Integer, ByVal tin010 As Byte, ByVal tin011 As Byte, ByVal tin012 As Byte, ByVal tin013 As Byte, ByVal tin014 As Byte, ByVal mon010 As Decimal, ByVal mon011 As Decimal, ByVal mon012 As Decimal, ByVal mon013 As Decimal, ByVal mon014 As Decimal, ByVal mon015 As Decimal, ByVal mon016 As Decimal, ByVal mon017 As Decimal, ByVal mon018 As Decimal, ByVal mon019 As Decimal, ByVal dat010 As Date, ByVal dat011 As Date, ByVal dat012 As Date, ByVal dat013 As Date, ByVal dat014 As Date, ByVal sin010 As Short, ByVal sin011 As Short, ByVal sin012 As Short, ByVal sin013 As Short, ByVal sin014 As Short, ByVal int010 As Integer, ByVal int011 As Integer, ByVal int012 As Integer, ByVal int013 As Integer, ByVal int014 As Integer, ByVal vch010 As String, ByVal vch011 As String, ByVal vch012 As String, ByVal vch013 As String, ByVal vch014 As String, ByVal vch015 As String, ByVal vch016 As String, ByVal vch017 As String, ByVal vch018 As String, ByVal vch019 As String, ByVal vch020 As String, ByVal vch021 As String, ByVal vch022 As String, ByVal vch023 As String, ByVal vch024 As String, ByVal tex010 As String, ByVal tex011 As String, ByVal tex012 As String, ByVal tex013 As String, ByVal tex014 As String, ByVal rea010 As Single, ByVal rea011 As Single, ByVal rea012 As Single, ByVal rea013 As Single, ByVal rea014 As Single) As t_0050Row
            ' NewRow goes through NewRowFromBuilder, so the cast to t_0050Row always succeeds, and
            ' the new row is detached until it is added below.
            Dim rowt_0050Row As t_0050Row = CType(Me.NewRow(),t_0050Row)
            ' The array lists the sixty-one values in column order. For example, tin000=1,
            ' int000=20, tin001=3, int001=400 and int002=5 give the key (1, 20, 3, 400, 5). A swap
            ' of two arguments of the same type, such as int001 and int002, would compile and
            ' silently store a different key.
            Dim columnValuesArray() As Object = New Object() {tin000, int000, tin001, int001, int002, int003, tin010, tin011, tin012, tin013, tin014, mon010, mon011, mon012, mon013, mon014, mon015, mon016, mon017, mon018, mon019, dat010, dat011, dat012, dat013, dat014, sin010, sin011, sin012, sin013, sin014, int010, int011, int012, int013, int014, vch010, vch011, vch012, vch013, vch014, vch015, vch016, vch017, vch018, vch019, vch020, vch021, vch022, vch023, vch024, tex010, tex011, tex012, tex013, tex014, rea010, rea011, rea012, rea013, rea014}
            ' Assigning ItemArray checks each value against its column, so a vch string over 255
            ' characters throws here, before the row joins the table.
            rowt_0050Row.ItemArray = columnValuesArray
            ' If a row with the same five key values is already present, this throws a
            ' ConstraintException, the row stays detached and nothing is returned.
            Me.Rows.Add(rowt_0050Row)
            Return rowt_0050Row
        End Function

        ''' <summary>
        ''' Looks up one row by its full primary key through the index built from the primary key
        ''' that InitClass sets up with the UniqueConstraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function FindBytin000int000tin001int001int002(ByVal tin000 As Byte, ByVal int000 As Integer, ByVal tin001 As Byte, ByVal int001 As Integer, ByVal int002 As Integer) As t_0050Row
            ' Rows.Find matches the values by position against the primary key order (tin000,
            ' int000, tin001, int001, int002). For example, Find(1, 20, 3, 400, 5) returns the row
            ' added with that key, or Nothing when none matches, and casting Nothing to t_0050Row
            ' gives Nothing.
            Return CType(Me.Rows.Find(New Object() {tin000, int000, tin001, int001, int002}),t_0050Row)
        End Function

        ''' <summary>
        ''' Copies the schema and constraints but not the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone gets its new table from CreateInstance and then builds the columns
            ' again, so the copy's fields do not yet point at the columns it now holds.
            Dim cln As t_0050DataTable = CType(MyBase.Clone,t_0050DataTable)
            ' Without this rebinding, the typed column properties on the clone would not match its
            ' own columns, and code that used them would work on the wrong columns or on Nothing.
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base class calls this whenever it needs a new table of the same kind, for example in
        ''' Clone, so copies stay t_0050DataTable and the cast in Clone succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New t_0050DataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name instead of creating columns, so it works on a table
        ''' whose columns already exist, such as a clone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Friend Sub InitVars()
            ' Looking up a name the table does not have returns Nothing, so a schema that lacks a
            ' column leaves that field, and its property, as Nothing instead of throwing.
            Me.columntin000 = MyBase.Columns("tin000")
            Me.columnint000 = MyBase.Columns("int000")
            Me.columntin001 = MyBase.Columns("tin001")
            Me.columnint001 = MyBase.Columns("int001")
            Me.columnint002 = MyBase.Columns("int002")
            Me.columnint003 = MyBase.Columns("int003")
            Me.columntin010 = MyBase.Columns("tin010")
            Me.columntin011 = MyBase.Columns("tin011")
            Me.columntin012 = MyBase.Columns("tin012")
            Me.columntin013 = MyBase.Columns("tin013")
            Me.columntin014 = MyBase.Columns("tin014")
            Me.columnmon010 = MyBase.Columns("mon010")
            Me.columnmon011 = MyBase.Columns("mon011")
            Me.columnmon012 = MyBase.Columns("mon012")
            Me.columnmon013 = MyBase.Columns("mon013")
            Me.columnmon014 = MyBase.Columns("mon014")
            Me.columnmon015 = MyBase.Columns("mon015")
            Me.columnmon016 = MyBase.Columns("mon016")
            Me.columnmon017 = MyBase.Columns("mon017")
            Me.columnmon018 = MyBase.Columns("mon018")
            Me.columnmon019 = MyBase.Columns("mon019")
            Me.columndat010 = MyBase.Columns("dat010")
            Me.columndat011 = MyBase.Columns("dat011")
            Me.columndat012 = MyBase.Columns("dat012")
            Me.columndat013 = MyBase.Columns("dat013")
            Me.columndat014 = MyBase.Columns("dat014")
            Me.columnsin010 = MyBase.Columns("sin010")
            Me.columnsin011 = MyBase.Columns("sin011")
            Me.columnsin012 = MyBase.Columns("sin012")
            Me.columnsin013 = MyBase.Columns("sin013")
            Me.columnsin014 = MyBase.Columns("sin014")
            Me.columnint010 = MyBase.Columns("int010")
            Me.columnint011 = MyBase.Columns("int011")
            Me.columnint012 = MyBase.Columns("int012")
            Me.columnint013 = MyBase.Columns("int013")
            Me.columnint014 = MyBase.Columns("int014")
            Me.columnvch010 = MyBase.Columns("vch010")
            Me.columnvch011 = MyBase.Columns("vch011")
            Me.columnvch012 = MyBase.Columns("vch012")
            Me.columnvch013 = MyBase.Columns("vch013")
            Me.columnvch014 = MyBase.Columns("vch014")
            Me.columnvch015 = MyBase.Columns("vch015")
            Me.columnvch016 = MyBase.Columns("vch016")
            Me.columnvch017 = MyBase.Columns("vch017")
            Me.columnvch018 = MyBase.Columns("vch018")
            Me.columnvch019 = MyBase.Columns("vch019")
            Me.columnvch020 = MyBase.Columns("vch020")
            Me.columnvch021 = MyBase.Columns("vch021")
            Me.columnvch022 = MyBase.Columns("vch022")
            Me.columnvch023 = MyBase.Columns("vch023")
            Me.columnvch024 = MyBase.Columns("vch024")
            Me.columntex010 = MyBase.Columns("tex010")
            Me.columntex011 = MyBase.Columns("tex011")
            Me.columntex012 = MyBase.Columns("tex012")
            Me.columntex013 = MyBase.Columns("tex013")
            Me.columntex014 = MyBase.Columns("tex014")
            Me.columnrea010 = MyBase.Columns("rea010")
            Me.columnrea011 = MyBase.Columns("rea011")
            Me.columnrea012 = MyBase.Columns("rea012")
            Me.columnrea013 = MyBase.Columns("rea013")
            Me.columnrea014 = MyBase.Columns("rea014")
        End Sub

        ''' <summary>
        ''' Creates the schema. The order of the Columns.Add calls sets the column ordinals that the
        ''' positional Add overload and ItemArray depend on, so a column must not be inserted or
        ''' moved without changing that overload to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Private Sub InitClass()
            ' MappingType.Element means the column is written as a child element, not an
            ' attribute, when the table is serialized as XML.
            Me.columntin000 = New Global.System.Data.DataColumn("tin000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin000)
            Me.columnint000 = New Global.System.Data.DataColumn("int000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint000)
            Me.columntin001 = New Global.System.Data.DataColumn("tin001", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin001)
            Me.columnint001 = New Global.System.Data.DataColumn("int001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint001)
            Me.columnint002 = New Global.System.Data.DataColumn("int002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint002)
            Me.columnint003 = New Global.System.Data.DataColumn("int003", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint003)
            Me.columntin010 = New Global.System.Data.DataColumn("tin010", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin010)
            Me.columntin011 = New Global.System.Data.DataColumn("tin011", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin011)
            Me.columntin012 = New Global.System.Data.DataColumn("tin012", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin012)
            Me.columntin013 = New Global.System.Data.DataColumn("tin013", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin013)
            Me.columntin014 = New Global.System.Data.DataColumn("tin014", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntin014)
            Me.columnmon010 = New Global.System.Data.DataColumn("mon010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon010)
            Me.columnmon011 = New Global.System.Data.DataColumn("mon011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon011)
            Me.columnmon012 = New Global.System.Data.DataColumn("mon012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon012)
            Me.columnmon013 = New Global.System.Data.DataColumn("mon013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon013)
            Me.columnmon014 = New Global.System.Data.DataColumn("mon014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon014)
            Me.columnmon015 = New Global.System.Data.DataColumn("mon015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon015)
            Me.columnmon016 = New Global.System.Data.DataColumn("mon016", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon016)
            Me.columnmon017 = New Global.System.Data.DataColumn("mon017", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon017)
            Me.columnmon018 = New Global.System.Data.DataColumn("mon018", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon018)
            Me.columnmon019 = New Global.System.Data.DataColumn("mon019", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmon019)
            ' The Date columns are created without a DateTimeMode, so the table keeps the standard
            ' setting for how their values are handled when they are serialized.
            Me.columndat010 = New Global.System.Data.DataColumn("dat010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat010)
            Me.columndat011 = New Global.System.Data.DataColumn("dat011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat011)
            Me.columndat012 = New Global.System.Data.DataColumn("dat012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat012)
            Me.columndat013 = New Global.System.Data.DataColumn("dat013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat013)
            Me.columndat014 = New Global.System.Data.DataColumn("dat014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat014)
            Me.columnsin010 = New Global.System.Data.DataColumn("sin010", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsin010)
            Me.columnsin011 = New Global.System.Data.DataColumn("sin011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsin011)
            Me.columnsin012 = New Global.System.Data.DataColumn("sin012", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsin012)
            Me.columnsin013 = New Global.System.Data.DataColumn("sin013", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsin013)
            Me.columnsin014 = New Global.System.Data.DataColumn("sin014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsin014)
            Me.columnint010 = New Global.System.Data.DataColumn("int010", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint010)
            Me.columnint011 = New Global.System.Data.DataColumn("int011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint011)
            Me.columnint012 = New Global.System.Data.DataColumn("int012", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint012)
            Me.columnint013 = New Global.System.Data.DataColumn("int013", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint013)
            Me.columnint014 = New Global.System.Data.DataColumn("int014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnint014)
            ' The vch columns are typed String; their 255-character limit is applied further down,
            ' after all columns and the key exist.
            Me.columnvch010 = New Global.System.Data.DataColumn("vch010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch010)
            Me.columnvch011 = New Global.System.Data.DataColumn("vch011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch011)
            Me.columnvch012 = New Global.System.Data.DataColumn("vch012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch012)
            Me.columnvch013 = New Global.System.Data.DataColumn("vch013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch013)
            Me.columnvch014 = New Global.System.Data.DataColumn("vch014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch014)
            Me.columnvch015 = New Global.System.Data.DataColumn("vch015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch015)
            Me.columnvch016 = New Global.System.Data.DataColumn("vch016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch016)
            Me.columnvch017 = New Global.System.Data.DataColumn("vch017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch017)
            Me.columnvch018 = New Global.System.Data.DataColumn("vch018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch018)
            Me.columnvch019 = New Global.System.Data.DataColumn("vch019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch019)
            Me.columnvch020 = New Global.System.Data.DataColumn("vch020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch020)
            Me.columnvch021 = New Global.System.Data.DataColumn("vch021", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch021)
            Me.columnvch022 = New Global.System.Data.DataColumn("vch022", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch022)
            Me.columnvch023 = New Global.System.Data.DataColumn("vch023", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch023)
            Me.columnvch024 = New Global.System.Data.DataColumn("vch024", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvch024)
            Me.columntex010 = New Global.System.Data.DataColumn("tex010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex010)
            Me.columntex011 = New Global.System.Data.DataColumn("tex011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex011)
            Me.columntex012 = New Global.System.Data.DataColumn("tex012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex012)
            Me.columntex013 = New Global.System.Data.DataColumn("tex013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex013)
            Me.columntex014 = New Global.System.Data.DataColumn("tex014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntex014)
            Me.columnrea010 = New Global.System.Data.DataColumn("rea010", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea010)
            Me.columnrea011 = New Global.System.Data.DataColumn("rea011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea011)
            Me.columnrea012 = New Global.System.Data.DataColumn("rea012", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea012)
            Me.columnrea013 = New Global.System.Data.DataColumn("rea013", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea013)
            Me.columnrea014 = New Global.System.Data.DataColumn("rea014", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrea014)
            ' The last argument, True, makes these five columns the table's primary key in this
            ' order. That is the order Find expects. Two rows with equal values in all five
            ' columns, such as (1, 20, 3, 400, 5) twice, cannot exist together, while rows that
            ' differ in any one key value can.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columntin000, Me.columnint000, Me.columntin001, Me.columnint001, Me.columnint002}, true))
            ' Rows with any key column left as DBNull are rejected when they are added, so a row
            ' from Newt_0050Row must have all five set first.
            Me.columntin000.AllowDBNull = false
            Me.columnint000.AllowDBNull = false
            Me.columntin001.AllowDBNull = false
            Me.columnint001.AllowDBNull = false
            Me.columnint002.AllowDBNull = false
            ' The limit applies only to these String columns and counts characters; an empty
            ' string is allowed.
            Me.columnvch010.MaxLength = 255
            Me.columnvch011.MaxLength = 255
            Me.columnvch012.MaxLength = 255
            Me.columnvch013.MaxLength = 255
            Me.columnvch014.MaxLength = 255
            Me.columnvch015.MaxLength = 255
            Me.columnvch016.MaxLength = 255
            Me.columnvch017.MaxLength = 255
            Me.columnvch018.MaxLength = 255
            Me.columnvch019.MaxLength = 255
            Me.columnvch020.MaxLength = 255
            Me.columnvch021.MaxLength = 255
            Me.columnvch022.MaxLength = 255
            Me.columnvch023.MaxLength = 255
            Me.columnvch024.MaxLength = 255
            ' The tex limit is set in the same way, so only strings longer than this value are
            ' rejected.
            Me.columntex010.MaxLength = 536870910
            Me.columntex011.MaxLength = 536870910
            Me.columntex012.MaxLength = 536870910
            Me.columntex013.MaxLength = 536870910
            Me.columntex014.MaxLength = 536870910
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns hold DBNull, because no column sets a DefaultValue;
        ''' fill at least the five key columns before passing it to Addt_0050Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Function Newt_0050Row() As t_0050Row
            ' NewRow calls NewRowFromBuilder, so this cast always succeeds.
            Return CType(Me.NewRow,t_0050Row)
        End Function

        ''' <summary>
        ''' The factory the base table uses for every row it creates, including rows made by NewRow
        ''' and by loading or merging data, so every row in the table is a t_0050Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The builder ties the new row to this table's columns; a row made this way belongs to
            ' this table and cannot be added to another.
            Return New t_0050Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for the row arrays it creates, so those
        ''' arrays hold t_0050Row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(t_0050Row)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base call runs first and raises the plain RowChanged event, so untyped handlers
            ' run before the typed event below.
            MyBase.OnRowChanged(e)
            ' The check only skips building the event argument when no handler is attached.
            If (Not (Me.t_0050RowChangedEvent) Is Nothing) Then
                ' e.Row is cast without a check, which holds because every row of this table comes
                ' from NewRowFromBuilder.
                RaiseEvent t_0050RowChanged(Me, New t_0050RowChangeEvent(CType(e.Row,t_0050Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base runs first, so its RowChanging handlers see the proposed change before the
            ' typed handlers do.
            MyBase.OnRowChanging(e)
            If (Not (Me.t_0050RowChangingEvent) Is Nothing) Then
                RaiseEvent t_0050RowChanging(Me, New t_0050RowChangeEvent(CType(e.Row,t_0050Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' After the base call the row is marked Deleted, so typed handlers must not read its
            ' current values.
            MyBase.OnRowDeleted(e)
            If (Not (Me.t_0050RowDeletedEvent) Is Nothing) Then
                RaiseEvent t_0050RowDeleted(Me, New t_0050RowChangeEvent(CType(e.Row,t_0050Row), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers still see the row's values, which makes this the last point at which the
            ' row can be inspected normally.
            MyBase.OnRowDeleting(e)
            If (Not (Me.t_0050RowDeletingEvent) Is Nothing) Then
                RaiseEvent t_0050RowDeleting(Me, New t_0050RowChangeEvent(CType(e.Row,t_0050Row), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Unlike calling Delete on the row, Rows.Remove takes the row out at once instead of
        ''' leaving it marked Deleted, so no pending deletion is kept.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub Removet_0050Row(ByVal row As t_0050Row)
            ' The row becomes detached and the deleting and deleted events are raised for it; a
            ' row that is not in this table is rejected with an exception.
            Me.Rows.Remove(row)
        End Sub

    End Class

End Class

End Namespace
