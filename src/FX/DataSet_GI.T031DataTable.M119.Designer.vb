Namespace FX
Partial Public Class DataSet_GI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T031DataTable
        Inherits Global.System.Data.TypedTableBase(Of T031Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M119Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM119
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM150
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M151Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM151
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M152Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM152
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M153Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM153
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M154Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM154
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M155Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM155
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M156Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM156
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M157Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM157
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M158Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM158
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M159Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM159
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S021Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS021
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S022Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS022
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S023Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS023
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S024Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS024
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S030Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS030
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S031Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS031
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S032Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS032
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S033Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS033
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S034Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS034
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S035Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS035
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S037Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS037
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S038Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS038
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property S039Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS039
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property M900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnM900
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T031Row
            Get
                Return CType(Me.Rows(index),T031Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowChanging As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowChanged As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowDeleting As T031RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T031RowDeleted As T031RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT031Row(ByVal row As T031Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT031Row( _
                    ByVal B000 As Byte,  _
                    ByVal L000 As Integer,  _
                    ByVal L001 As Integer,  _
                    ByVal A001 As String,  _
                    ByVal A006 As String,  _
                    ByVal A007 As String,  _
                    ByVal A008 As String,  _
                    ByVal L006 As Integer,  _
                    ByVal L007 As Integer,  _
                    ByVal I000 As Short,  _
                    ByVal I001 As Short,  _
                    ByVal I002 As Short,  _
                    ByVal I003 As Short,  _
                    ByVal I004 As Short,  _
                    ByVal I005 As Short,  _
                    ByVal D000 As Date,  _
                    ByVal D001 As Date,  _
                    ByVal D010 As Date,  _
                    ByVal D011 As Date,  _
                    ByVal D012 As Date,  _
                    ByVal D013 As Date,  _
                    ByVal D014 As Date,  _
                    ByVal D015 As Date,  _
                    ByVal E010 As Byte(),  _
                    ByVal C010 As Decimal,  _
                    ByVal C011 As Decimal,  _
                    ByVal I010 As Short,  _
                    ByVal I011 As Short,  _
                    ByVal L010 As Integer,  _
                    ByVal I015 As Short,  _
                    ByVal I016 As Short,  _
                    ByVal I012 As Short,  _
                    ByVal I013 As Short,  _
                    ByVal L011 As Integer,  _
                    ByVal I017 As Short,  _
                    ByVal I018 As Short,  _
                    ByVal I020 As Short,  _
                    ByVal I021 As Short,  _
                    ByVal I022 As Short,  _
                    ByVal I023 As Short,  _
                    ByVal I030 As Short,  _
                    ByVal I031 As Short,  _
                    ByVal I032 As Short,  _
                    ByVal I033 As Short,  _
                    ByVal I040 As Short,  _
                    ByVal I041 As Short,  _
                    ByVal I042 As Short,  _
                    ByVal I043 As Short,  _
                    ByVal I050 As Short,  _
                    ByVal I051 As Short,  _
                    ByVal I052 As Short,  _
                    ByVal I053 As Short,  _
                    ByVal I054 As Short,  _
                    ByVal I055 As Short,  _
                    ByVal I056 As Short,  _
                    ByVal I057 As Short,  _
                    ByVal I058 As Short,  _
                    ByVal I059 As Short,  _
                    ByVal I060 As Short,  _
                    ByVal I061 As Short,  _
                    ByVal I062 As Short,  _
                    ByVal I063 As Short,  _
                    ByVal I064 As Short,  _
                    ByVal I065 As Short,  _
                    ByVal I066 As Short,  _
                    ByVal I067 As Short,  _
                    ByVal I068 As Short,  _
                    ByVal I069 As Short,  _
                    ByVal I070 As Short,  _
                    ByVal I071 As Short,  _
                    ByVal I072 As Short,  _
                    ByVal I073 As Short,  _
                    ByVal I074 As Short,  _
                    ByVal I075 As Short,  _
                    ByVal I076 As Short,  _
                    ByVal I077 As Short,  _
                    ByVal I078 As Short,  _
                    ByVal I079 As Short,  _
                    ByVal I080 As Short,  _
                    ByVal I081 As Short,  _
                    ByVal I082 As Short,  _
                    ByVal I083 As Short,  _
                    ByVal I084 As Short,  _
                    ByVal I085 As Short,  _
                    ByVal I086 As Short,  _
                    ByVal I087 As Short,  _
                    ByVal I088 As Short,  _
                    ByVal I089 As Short,  _
                    ByVal L020 As Integer,  _
                    ByVal L021 As Integer,  _
                    ByVal L022 As Integer,  _
                    ByVal L023 As Integer,  _
                    ByVal L024 As Integer,  _
                    ByVal L025 As Integer,  _
                    ByVal L026 As Integer,  _
                    ByVal L027 As Integer,  _
                    ByVal L028 As Integer,  _
                    ByVal L029 As Integer,  _
                    ByVal L030 As Integer,  _
                    ByVal L031 As Integer,  _
                    ByVal L032 As Integer,  _
                    ByVal L033 As Integer,  _
                    ByVal L034 As Integer,  _
                    ByVal L035 As Integer,  _
                    ByVal L036 As Integer,  _
                    ByVal L037 As Integer,  _
                    ByVal L038 As Integer,  _
                    ByVal L039 As Integer,  _
                    ByVal A010 As String,  _
                    ByVal A011 As String,  _
                    ByVal A012 As String,  _
                    ByVal A013 As String,  _
                    ByVal A014 As String,  _
                    ByVal A015 As String,  _
                    ByVal A016 As String,  _
                    ByVal A017 As String,  _
                    ByVal A018 As String,  _
                    ByVal A019 As String,  _
                    ByVal A020 As String,  _
                    ByVal A021 As String,  _
                    ByVal A022 As String,  _
                    ByVal A023 As String,  _
                    ByVal A024 As String,  _
                    ByVal A025 As String,  _
                    ByVal A026 As String,  _
                    ByVal A027 As String,  _
                    ByVal A028 As String,  _
                    ByVal A029 As String,  _
                    ByVal A030 As String,  _
                    ByVal A031 As String,  _
                    ByVal A032 As String,  _
                    ByVal A033 As String,  _
                    ByVal A034 As String,  _
                    ByVal A035 As String,  _
                    ByVal A036 As String,  _
                    ByVal A037 As String,  _
                    ByVal A038 As String,  _
                    ByVal A039 As String,  _
                    ByVal A040 As String,  _
                    ByVal A041 As String,  _
                    ByVal A042 As String,  _
                    ByVal A043 As String,  _
                    ByVal A044 As String,  _
                    ByVal A045 As String,  _
                    ByVal A046 As String,  _
                    ByVal A047 As String,  _
                    ByVal A048 As String,  _
                    ByVal A049 As String,  _
                    ByVal M010 As String,  _
                    ByVal M011 As String,  _
                    ByVal M012 As String,  _
                    ByVal M013 As String,  _
                    ByVal M014 As String,  _
                    ByVal M015 As String,  _
                    ByVal M020 As String,  _
                    ByVal M021 As String,  _
                    ByVal M022 As String,  _
                    ByVal M023 As String,  _
                    ByVal M024 As String,  _
                    ByVal M025 As String,  _
                    ByVal M030 As String,  _
                    ByVal M031 As String,  _
                    ByVal M032 As String,  _
                    ByVal M033 As String,  _
                    ByVal M034 As String,  _
                    ByVal M035 As String,  _
                    ByVal M100 As String,  _
                    ByVal M101 As String,  _
                    ByVal M102 As String,  _
                    ByVal M103 As String,  _
                    ByVal M104 As String,  _
                    ByVal M105 As String,  _
                    ByVal M106 As String,  _
                    ByVal M107 As String,  _
                    ByVal M108 As String,  _
                    ByVal M109 As String,  _
                    ByVal M110 As String,  _
                    ByVal M111 As String,  _
                    ByVal M112 As String,  _
                    ByVal M113 As String,  _
                    ByVal M114 As String,  _
                    ByVal M115 As String,  _
                    ByVal M116 As String,  _
                    ByVal M117 As String,  _
                    ByVal M118 As String,  _
                    ByVal M119 As String,  _
                    ByVal M150 As String,  _
                    ByVal M151 As String,  _
                    ByVal M152 As String,  _
                    ByVal M153 As String,  _
                    ByVal M154 As String,  _
                    ByVal M155 As String,  _
                    ByVal M156 As String,  _
                    ByVal M157 As String,  _
                    ByVal M158 As String,  _
                    ByVal M159 As String,  _
                    ByVal S010 As Single,  _
                    ByVal S020 As Single,  _
                    ByVal S021 As Single,  _
                    ByVal S022 As Single,  _
                    ByVal S023 As Single,  _
                    ByVal S024 As Single,  _
                    ByVal S030 As Single,  _
                    ByVal S031 As Single,  _
                    ByVal S032 As Single,  _
                    ByVal S033 As Single,  _
                    ByVal S034 As Single,  _
                    ByVal S035 As Single,  _
                    ByVal S036 As Single,  _
                    ByVal S037 As Single,  _
                    ByVal S038 As Single,  _
                    ByVal S039 As Single,  _
                    ByVal M900 As String) As T031Row
            Dim rowT031Row As T031Row = CType(Me.NewRow,T031Row)
            Dim columnValuesArray() As Object = New Object() {B000, L000, L001, A001, A006, A007, A008, L006, L007, I000, I001, I002, I003, I004, I005, D000, D001, D010, D011, D012, D013, D014, D015, E010, C010, C011, I010, I011, L010, I015, I016, I012, I013, L011, I017, I018, I020, I021, I022, I023, I030, I031, I032, I033, I040, I041, I042, I043, I050, I051, I052, I053, I054, I055, I056, I057, I058, I059, I060, I061, I062, I063, I064, I065, I066, I067, I068, I069, I070, I071, I072, I073, I074, I075, I076, I077, I078, I079, I080, I081, I082, I083, I084, I085, I086, I087, I088, I089, L020, L021, L022, L023, L024, L025, L026, L027, L028, L029, L030, L031, L032, L033, L034, L035, L036, L037, L038, L039, A010, A011, A012, A013, A014, A015, A016, A017, A018, A019, A020, A021, A022, A023, A024, A025, A026, A027, A028, A029, A030, A031, A032, A033, A034, A035, A036, A037, A038, A039, A040, A041, A042, A043, A044, A045, A046, A047, A048, A049, M010, M011, M012, M013, M014, M015, M020, M021, M022, M023, M024, M025, M030, M031, M032, M033, M034, M035, M100, M101, M102, M103, M104, M105, M106, M107, M108, M109, M110, M111, M112, M113, M114, M115, M116, M117, M118, M119, M150, M151, M152, M153, M154, M155, M156, M157, M158, M159, S010, S020, S021, S022, S023, S024, S030, S031, S032, S033, S034, S035, S036, S037, S038, S039, M900}
            rowT031Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowT031Row)
            Return rowT031Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByL000L001(ByVal L000 As Integer, ByVal L001 As Integer) As T031Row
            Return CType(Me.Rows.Find(New Object() {L000, L001}),T031Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T031DataTable = CType(MyBase.Clone,T031DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T031DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnB000 = MyBase.Columns("B000")
            Me.columnL000 = MyBase.Columns("L000")
            Me.columnL001 = MyBase.Columns("L001")
            Me.columnA001 = MyBase.Columns("A001")
            Me.columnA006 = MyBase.Columns("A006")
            Me.columnA007 = MyBase.Columns("A007")
            Me.columnA008 = MyBase.Columns("A008")
            Me.columnL006 = MyBase.Columns("L006")
            Me.columnL007 = MyBase.Columns("L007")
            Me.columnI000 = MyBase.Columns("I000")
            Me.columnI001 = MyBase.Columns("I001")
            Me.columnI002 = MyBase.Columns("I002")
            Me.columnI003 = MyBase.Columns("I003")
            Me.columnI004 = MyBase.Columns("I004")
            Me.columnI005 = MyBase.Columns("I005")
            Me.columnD000 = MyBase.Columns("D000")
            Me.columnD001 = MyBase.Columns("D001")
            Me.columnD010 = MyBase.Columns("D010")
            Me.columnD011 = MyBase.Columns("D011")
            Me.columnD012 = MyBase.Columns("D012")
            Me.columnD013 = MyBase.Columns("D013")
            Me.columnD014 = MyBase.Columns("D014")
            Me.columnD015 = MyBase.Columns("D015")
            Me.columnE010 = MyBase.Columns("E010")
            Me.columnC010 = MyBase.Columns("C010")
            Me.columnC011 = MyBase.Columns("C011")
            Me.columnI010 = MyBase.Columns("I010")
            Me.columnI011 = MyBase.Columns("I011")
            Me.columnL010 = MyBase.Columns("L010")
            Me.columnI015 = MyBase.Columns("I015")
            Me.columnI016 = MyBase.Columns("I016")
            Me.columnI012 = MyBase.Columns("I012")
            Me.columnI013 = MyBase.Columns("I013")
            Me.columnL011 = MyBase.Columns("L011")
            Me.columnI017 = MyBase.Columns("I017")
            Me.columnI018 = MyBase.Columns("I018")
            Me.columnI020 = MyBase.Columns("I020")
            Me.columnI021 = MyBase.Columns("I021")
            Me.columnI022 = MyBase.Columns("I022")
            Me.columnI023 = MyBase.Columns("I023")
            Me.columnI030 = MyBase.Columns("I030")
            Me.columnI031 = MyBase.Columns("I031")
            Me.columnI032 = MyBase.Columns("I032")
            Me.columnI033 = MyBase.Columns("I033")
            Me.columnI040 = MyBase.Columns("I040")
            Me.columnI041 = MyBase.Columns("I041")
            Me.columnI042 = MyBase.Columns("I042")
            Me.columnI043 = MyBase.Columns("I043")
            Me.columnI050 = MyBase.Columns("I050")
            Me.columnI051 = MyBase.Columns("I051")
            Me.columnI052 = MyBase.Columns("I052")
            Me.columnI053 = MyBase.Columns("I053")
            Me.columnI054 = MyBase.Columns("I054")
            Me.columnI055 = MyBase.Columns("I055")
            Me.columnI056 = MyBase.Columns("I056")
            Me.columnI057 = MyBase.Columns("I057")
            Me.columnI058 = MyBase.Columns("I058")
            Me.columnI059 = MyBase.Columns("I059")
            Me.columnI060 = MyBase.Columns("I060")
            Me.columnI061 = MyBase.Columns("I061")
            Me.columnI062 = MyBase.Columns("I062")
            Me.columnI063 = MyBase.Columns("I063")
            Me.columnI064 = MyBase.Columns("I064")
            Me.columnI065 = MyBase.Columns("I065")
            Me.columnI066 = MyBase.Columns("I066")
            Me.columnI067 = MyBase.Columns("I067")
            Me.columnI068 = MyBase.Columns("I068")
            Me.columnI069 = MyBase.Columns("I069")
            Me.columnI070 = MyBase.Columns("I070")
            Me.columnI071 = MyBase.Columns("I071")
            Me.columnI072 = MyBase.Columns("I072")
            Me.columnI073 = MyBase.Columns("I073")
            Me.columnI074 = MyBase.Columns("I074")
            Me.columnI075 = MyBase.Columns("I075")
            Me.columnI076 = MyBase.Columns("I076")
            Me.columnI077 = MyBase.Columns("I077")
            Me.columnI078 = MyBase.Columns("I078")
            Me.columnI079 = MyBase.Columns("I079")
            Me.columnI080 = MyBase.Columns("I080")
            Me.columnI081 = MyBase.Columns("I081")
            Me.columnI082 = MyBase.Columns("I082")
            Me.columnI083 = MyBase.Columns("I083")
            Me.columnI084 = MyBase.Columns("I084")
            Me.columnI085 = MyBase.Columns("I085")
            Me.columnI086 = MyBase.Columns("I086")
            Me.columnI087 = MyBase.Columns("I087")
            Me.columnI088 = MyBase.Columns("I088")
            Me.columnI089 = MyBase.Columns("I089")
            Me.columnL020 = MyBase.Columns("L020")
            Me.columnL021 = MyBase.Columns("L021")
            Me.columnL022 = MyBase.Columns("L022")
            Me.columnL023 = MyBase.Columns("L023")
            Me.columnL024 = MyBase.Columns("L024")
            Me.columnL025 = MyBase.Columns("L025")
            Me.columnL026 = MyBase.Columns("L026")
            Me.columnL027 = MyBase.Columns("L027")
            Me.columnL028 = MyBase.Columns("L028")
            Me.columnL029 = MyBase.Columns("L029")
            Me.columnL030 = MyBase.Columns("L030")
            Me.columnL031 = MyBase.Columns("L031")
            Me.columnL032 = MyBase.Columns("L032")
            Me.columnL033 = MyBase.Columns("L033")
            Me.columnL034 = MyBase.Columns("L034")
            Me.columnL035 = MyBase.Columns("L035")
            Me.columnL036 = MyBase.Columns("L036")
            Me.columnL037 = MyBase.Columns("L037")
            Me.columnL038 = MyBase.Columns("L038")
            Me.columnL039 = MyBase.Columns("L039")
            Me.columnA010 = MyBase.Columns("A010")
            Me.columnA011 = MyBase.Columns("A011")
            Me.columnA012 = MyBase.Columns("A012")
            Me.columnA013 = MyBase.Columns("A013")
            Me.columnA014 = MyBase.Columns("A014")
            Me.columnA015 = MyBase.Columns("A015")
            Me.columnA016 = MyBase.Columns("A016")
            Me.columnA017 = MyBase.Columns("A017")
            Me.columnA018 = MyBase.Columns("A018")
            Me.columnA019 = MyBase.Columns("A019")
            Me.columnA020 = MyBase.Columns("A020")
            Me.columnA021 = MyBase.Columns("A021")
            Me.columnA022 = MyBase.Columns("A022")
            Me.columnA023 = MyBase.Columns("A023")
            Me.columnA024 = MyBase.Columns("A024")
            Me.columnA025 = MyBase.Columns("A025")
            Me.columnA026 = MyBase.Columns("A026")
            Me.columnA027 = MyBase.Columns("A027")
            Me.columnA028 = MyBase.Columns("A028")
            Me.columnA029 = MyBase.Columns("A029")
            Me.columnA030 = MyBase.Columns("A030")
            Me.columnA031 = MyBase.Columns("A031")
            Me.columnA032 = MyBase.Columns("A032")
            Me.columnA033 = MyBase.Columns("A033")
            Me.columnA034 = MyBase.Columns("A034")
            Me.columnA035 = MyBase.Columns("A035")
            Me.columnA036 = MyBase.Columns("A036")
            Me.columnA037 = MyBase.Columns("A037")
            Me.columnA038 = MyBase.Columns("A038")
            Me.columnA039 = MyBase.Columns("A039")
            Me.columnA040 = MyBase.Columns("A040")
            Me.columnA041 = MyBase.Columns("A041")
            Me.columnA042 = MyBase.Columns("A042")
            Me.columnA043 = MyBase.Columns("A043")
            Me.columnA044 = MyBase.Columns("A044")
            Me.columnA045 = MyBase.Columns("A045")
            Me.columnA046 = MyBase.Columns("A046")
            Me.columnA047 = MyBase.Columns("A047")
            Me.columnA048 = MyBase.Columns("A048")
            Me.columnA049 = MyBase.Columns("A049")
            Me.columnM010 = MyBase.Columns("M010")
            Me.columnM011 = MyBase.Columns("M011")
            Me.columnM012 = MyBase.Columns("M012")
            Me.columnM013 = MyBase.Columns("M013")
            Me.columnM014 = MyBase.Columns("M014")
            Me.columnM015 = MyBase.Columns("M015")
            Me.columnM020 = MyBase.Columns("M020")
            Me.columnM021 = MyBase.Columns("M021")
            Me.columnM022 = MyBase.Columns("M022")
            Me.columnM023 = MyBase.Columns("M023")
            Me.columnM024 = MyBase.Columns("M024")
            Me.columnM025 = MyBase.Columns("M025")
            Me.columnM030 = MyBase.Columns("M030")
            Me.columnM031 = MyBase.Columns("M031")
            Me.columnM032 = MyBase.Columns("M032")
            Me.columnM033 = MyBase.Columns("M033")
            Me.columnM034 = MyBase.Columns("M034")
            Me.columnM035 = MyBase.Columns("M035")
            Me.columnM100 = MyBase.Columns("M100")
            Me.columnM101 = MyBase.Columns("M101")
            Me.columnM102 = MyBase.Columns("M102")
            Me.columnM103 = MyBase.Columns("M103")
            Me.columnM104 = MyBase.Columns("M104")
            Me.columnM105 = MyBase.Columns("M105")
            Me.columnM106 = MyBase.Columns("M106")
            Me.columnM107 = MyBase.Columns("M107")
            Me.columnM108 = MyBase.Columns("M108")
            Me.columnM109 = MyBase.Columns("M109")
            Me.columnM110 = MyBase.Columns("M110")
            Me.columnM111 = MyBase.Columns("M111")
            Me.columnM112 = MyBase.Columns("M112")
            Me.columnM113 = MyBase.Columns("M113")
            Me.columnM114 = MyBase.Columns("M114")
            Me.columnM115 = MyBase.Columns("M115")
            Me.columnM116 = MyBase.Columns("M116")
            Me.columnM117 = MyBase.Columns("M117")
            Me.columnM118 = MyBase.Columns("M118")
            Me.columnM119 = MyBase.Columns("M119")
            Me.columnM150 = MyBase.Columns("M150")
            Me.columnM151 = MyBase.Columns("M151")
            Me.columnM152 = MyBase.Columns("M152")
            Me.columnM153 = MyBase.Columns("M153")
            Me.columnM154 = MyBase.Columns("M154")
            Me.columnM155 = MyBase.Columns("M155")
            Me.columnM156 = MyBase.Columns("M156")
            Me.columnM157 = MyBase.Columns("M157")
            Me.columnM158 = MyBase.Columns("M158")
            Me.columnM159 = MyBase.Columns("M159")
            Me.columnS010 = MyBase.Columns("S010")
            Me.columnS020 = MyBase.Columns("S020")
            Me.columnS021 = MyBase.Columns("S021")
            Me.columnS022 = MyBase.Columns("S022")
            Me.columnS023 = MyBase.Columns("S023")
            Me.columnS024 = MyBase.Columns("S024")
            Me.columnS030 = MyBase.Columns("S030")
            Me.columnS031 = MyBase.Columns("S031")
            Me.columnS032 = MyBase.Columns("S032")
            Me.columnS033 = MyBase.Columns("S033")
            Me.columnS034 = MyBase.Columns("S034")
            Me.columnS035 = MyBase.Columns("S035")
            Me.columnS036 = MyBase.Columns("S036")
            Me.columnS037 = MyBase.Columns("S037")
            Me.columnS038 = MyBase.Columns("S038")
            Me.columnS039 = MyBase.Columns("S039")
            Me.columnM900 = MyBase.Columns("M900")
        End Sub
        
    End Class
    
End Class
End Namespace
