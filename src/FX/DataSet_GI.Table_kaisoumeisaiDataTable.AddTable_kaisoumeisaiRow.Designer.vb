Namespace FX
Partial Public Class DataSet_GI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table_kaisoumeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Table_kaisoumeisaiRow)
        
        Private columnID1 As Global.System.Data.DataColumn
        
        Private columnID2 As Global.System.Data.DataColumn
        
        Private columnParentID As Global.System.Data.DataColumn
        
        Private columnLine As Global.System.Data.DataColumn
        
        Private columnKubun As Global.System.Data.DataColumn
        
        Private columnT040_B000 As Global.System.Data.DataColumn
        
        Private columnT040_L000 As Global.System.Data.DataColumn
        
        Private columnT040_L001 As Global.System.Data.DataColumn
        
        Private columnT040_L002 As Global.System.Data.DataColumn
        
        Private columnT040_L005 As Global.System.Data.DataColumn
        
        Private columnT040_D000 As Global.System.Data.DataColumn
        
        Private columnT040_I000 As Global.System.Data.DataColumn
        
        Private columnT040_I001 As Global.System.Data.DataColumn
        
        Private columnT040_I002 As Global.System.Data.DataColumn
        
        Private columnT040_A000 As Global.System.Data.DataColumn
        
        Private columnT040_A001 As Global.System.Data.DataColumn
        
        Private columnT040_A003 As Global.System.Data.DataColumn
        
        Private columnT040_A004 As Global.System.Data.DataColumn
        
        Private columnT040_A006 As Global.System.Data.DataColumn
        
        Private columnT040_A007 As Global.System.Data.DataColumn
        
        Private columnT040_A008 As Global.System.Data.DataColumn
        
        Private columnT040_A010 As Global.System.Data.DataColumn
        
        Private columnT040_A011 As Global.System.Data.DataColumn
        
        Private columnT040_A012 As Global.System.Data.DataColumn
        
        Private columnT040_A013 As Global.System.Data.DataColumn
        
        Private columnT040_A014 As Global.System.Data.DataColumn
        
        Private columnT040_A015 As Global.System.Data.DataColumn
        
        Private columnT040_A016 As Global.System.Data.DataColumn
        
        Private columnT040_A017 As Global.System.Data.DataColumn
        
        Private columnT040_A018 As Global.System.Data.DataColumn
        
        Private columnT040_A019 As Global.System.Data.DataColumn
        
        Private columnT040_D010 As Global.System.Data.DataColumn
        
        Private columnT040_D011 As Global.System.Data.DataColumn
        
        Private columnT040_D012 As Global.System.Data.DataColumn
        
        Private columnT040_D013 As Global.System.Data.DataColumn
        
        Private columnT040_C010 As Global.System.Data.DataColumn
        
        Private columnT040_C012 As Global.System.Data.DataColumn
        
        Private columnT040_C013 As Global.System.Data.DataColumn
        
        Private columnT040_C014 As Global.System.Data.DataColumn
        
        Private columnT040_C015 As Global.System.Data.DataColumn
        
        Private columnT040_O010 As Global.System.Data.DataColumn
        
        Private columnT040_C020 As Global.System.Data.DataColumn
        
        Private columnT040_C030 As Global.System.Data.DataColumn
        
        Private columnT040_C031 As Global.System.Data.DataColumn
        
        Private columnT040_C032 As Global.System.Data.DataColumn
        
        Private columnT040_C033 As Global.System.Data.DataColumn
        
        Private columnT040_C034 As Global.System.Data.DataColumn
        
        Private columnT040_C035 As Global.System.Data.DataColumn
        
        Private columnT040_O030 As Global.System.Data.DataColumn
        
        Private columnT040_O031 As Global.System.Data.DataColumn
        
        Private columnT040_O035 As Global.System.Data.DataColumn
        
        Private columnT040_I010 As Global.System.Data.DataColumn
        
        Private columnT040_I011 As Global.System.Data.DataColumn
        
        Private columnT040_I012 As Global.System.Data.DataColumn
        
        Private columnT040_I013 As Global.System.Data.DataColumn
        
        Private columnT040_I014 As Global.System.Data.DataColumn
        
        Private columnT040_I015 As Global.System.Data.DataColumn
        
        Private columnT040_M010 As Global.System.Data.DataColumn
        
        Private columnT040_M011 As Global.System.Data.DataColumn
        
        Private columnT040_M012 As Global.System.Data.DataColumn
        
        Private columnT040_M013 As Global.System.Data.DataColumn
        
        Private columnT040_M014 As Global.System.Data.DataColumn
        
        Private columnT040_M015 As Global.System.Data.DataColumn
        
        Private columnT040_I020 As Global.System.Data.DataColumn
        
        Private columnT040_I021 As Global.System.Data.DataColumn
        
        Private columnT040_I022 As Global.System.Data.DataColumn
        
        Private columnT040_I023 As Global.System.Data.DataColumn
        
        Private columnT040_I024 As Global.System.Data.DataColumn
        
        Private columnT040_I025 As Global.System.Data.DataColumn
        
        Private columnT040_I026 As Global.System.Data.DataColumn
        
        Private columnT040_I027 As Global.System.Data.DataColumn
        
        Private columnT040_I028 As Global.System.Data.DataColumn
        
        Private columnT040_A020 As Global.System.Data.DataColumn
        
        Private columnT040_C040 As Global.System.Data.DataColumn
        
        Private columnT040_O040 As Global.System.Data.DataColumn
        
        Private columnT040_M100 As Global.System.Data.DataColumn
        
        Private columnT040_M150 As Global.System.Data.DataColumn
        
        Private columnT040_A030 As Global.System.Data.DataColumn
        
        Private columnT040_I030 As Global.System.Data.DataColumn
        
        Private columnT040_I031 As Global.System.Data.DataColumn
        
        Private columnT040_I032 As Global.System.Data.DataColumn
        
        Private columnT040_M030 As Global.System.Data.DataColumn
        
        Private columnT040_M031 As Global.System.Data.DataColumn
        
        Private columnT040_M032 As Global.System.Data.DataColumn
        
        Private columnT040_M033 As Global.System.Data.DataColumn
        
        Private columnT040_M034 As Global.System.Data.DataColumn
        
        Private columnT040_I033 As Global.System.Data.DataColumn
        
        Private columnT040_I034 As Global.System.Data.DataColumn
        
        Private columnT040_I035 As Global.System.Data.DataColumn
        
        Private columnT040_A040 As Global.System.Data.DataColumn
        
        Private columnT040_I040 As Global.System.Data.DataColumn
        
        Private columnT040_I041 As Global.System.Data.DataColumn
        
        Private columnT040_I042 As Global.System.Data.DataColumn
        
        Private columnT040_I043 As Global.System.Data.DataColumn
        
        Private columnT040_I044 As Global.System.Data.DataColumn
        
        Private columnT040_I045 As Global.System.Data.DataColumn
        
        Private columnT040_A050 As Global.System.Data.DataColumn
        
        Private columnT040_A051 As Global.System.Data.DataColumn
        
        Private columnT040_A052 As Global.System.Data.DataColumn
        
        Private columnT040_A053 As Global.System.Data.DataColumn
        
        Private columnT040_C050 As Global.System.Data.DataColumn
        
        Private columnT040_C051 As Global.System.Data.DataColumn
        
        Private columnT040_C052 As Global.System.Data.DataColumn
        
        Private columnT040_C053 As Global.System.Data.DataColumn
        
        Private columnT040_I050 As Global.System.Data.DataColumn
        
        Private columnT040_I051 As Global.System.Data.DataColumn
        
        Private columnT040_I052 As Global.System.Data.DataColumn
        
        Private columnT040_I053 As Global.System.Data.DataColumn
        
        Private columnT040_I054 As Global.System.Data.DataColumn
        
        Private columnT040_I055 As Global.System.Data.DataColumn
        
        Private columnT040_S010 As Global.System.Data.DataColumn
        
        Private columnT040_S030 As Global.System.Data.DataColumn
        
        Private columnT040_S031 As Global.System.Data.DataColumn
        
        Private columnT040_S032 As Global.System.Data.DataColumn
        
        Private columnT040_S033 As Global.System.Data.DataColumn
        
        Private columnT040_S034 As Global.System.Data.DataColumn
        
        Private columnT040_S035 As Global.System.Data.DataColumn
        
        Private columnT040_S036 As Global.System.Data.DataColumn
        
        Private columnT040_S037 As Global.System.Data.DataColumn
        
        Private columnT040_S038 As Global.System.Data.DataColumn
        
        Private columnT040_S039 As Global.System.Data.DataColumn
        
        Private columnT040_M900 As Global.System.Data.DataColumn
        
        Private columnT040_C060C064 As Global.System.Data.DataColumn
        
        Private columnT040_C061C062 As Global.System.Data.DataColumn
        
        Private columnT040_C060 As Global.System.Data.DataColumn
        
        Private columnT040_C061 As Global.System.Data.DataColumn
        
        Private columnT040_C062 As Global.System.Data.DataColumn
        
        Private columnT040_C064 As Global.System.Data.DataColumn
        
        Private columnT040_A004M900 As Global.System.Data.DataColumn
        
        Private columnT040_C063 As Global.System.Data.DataColumn
        
        Private columnT040_C065 As Global.System.Data.DataColumn
        
        Private columnC011 As Global.System.Data.DataColumn
        
        Private columnT040_C011 As Global.System.Data.DataColumn
        
        Private columnTukekaeCode As Global.System.Data.DataColumn
        
        Private columnT040_C011xO010 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddTable_kaisoumeisaiRow(ByVal ID1 As Integer, ByVal ID2 As Integer, ByVal ParentID As Integer, ByVal Line As Integer, ByVal Kubun As Integer, ByVal T040_B000 As Byte, ByVal T040_L000 As Integer, ByVal T040_L001 As Integer, ByVal T040_L002 As Integer, ByVal T040_L005 As Integer, ByVal T040_D000 As Date, ByVal T040_I000 As Short, ByVal T040_I001 As Short, ByVal T040_I002 As Short, ByVal T040_A000 As String, ByVal T040_A001 As String, ByVal T040_A003 As String, ByVal T040_A004 As String, ByVal T040_A006 As String, ByVal T040_A007 As String, ByVal T040_A008 As String, ByVal T040_A010 As String, ByVal T040_A011 As String, ByVal T040_A012 As String, ByVal T040_A013 As String, ByVal T040_A014 As String, ByVal T040_A015 As String, ByVal T040_A016 As String, ByVal T040_A017 As String, ByVal T040_A018 As String, ByVal T040_A019 As String, ByVal T040_D010 As Date, ByVal T040_D011 As Date, ByVal T040_D012 As Date, ByVal T040_D013 As Date, ByVal T040_C010 As Decimal, ByVal T040_C012 As Decimal, ByVal T040_C013 As Decimal, ByVal T040_C014 As Decimal, ByVal T040_C015 As Decimal, ByVal T040_O010 As Double, ByVal T040_C020 As Decimal, ByVal T040_C030 As Decimal, ByVal T040_C031 As Decimal, ByVal T040_C032 As Decimal, ByVal T040_C033 As Decimal, ByVal T040_C034 As Decimal, ByVal T040_C035 As Decimal, ByVal T040_O030 As Double, ByVal T040_O031 As Double, ByVal T040_O035 As Double, ByVal T040_I010 As Short, ByVal T040_I011 As Short, ByVal T040_I012 As Short, ByVal T040_I013 As Short, ByVal T040_I014 As Short, ByVal T040_I015 As Short, ByVal T040_M010 As String, ByVal T040_M011 As String, ByVal T040_M012 As String, ByVal T040_M013 As String, ByVal T040_M014 As String, ByVal T040_M015 As String, ByVal T040_I020 As Short, ByVal T040_I021 As Short, ByVal T040_I022 As Short, ByVal T040_I023 As Short, ByVal T040_I024 As Short, ByVal T040_I025 As Short, ByVal T040_I026 As Short, ByVal T040_I027 As Short, ByVal T040_I028 As Short, ByVal T040_A020 As String, ByVal T040_C040 As Decimal, ByVal T040_O040 As Double, ByVal T040_M100 As String, ByVal T040_M150 As String, ByVal T040_A030 As String, ByVal T040_I030 As Short, ByVal T040_I031 As Short, ByVal T040_I032 As Integer, ByVal T040_M030 As String, ByVal T040_M031 As String, ByVal T040_M032 As String, ByVal T040_M033 As String, ByVal T040_M034 As String, ByVal T040_I033 As Short, ByVal T040_I034 As Short, ByVal T040_I035 As Short, ByVal T040_A040 As String, ByVal T040_I040 As Short, ByVal T040_I041 As Short, ByVal T040_I042 As Short, ByVal T040_I043 As Short, ByVal T040_I044 As Short, ByVal T040_I045 As Short, ByVal T040_A050 As String, ByVal T040_A051 As String, ByVal T040_A052 As String, ByVal T040_A053 As String, ByVal T040_C050 As Decimal, ByVal T040_C051 As Decimal, ByVal T040_C052 As Decimal, ByVal T040_C053 As Decimal, ByVal T040_I050 As Short, ByVal T040_I051 As Short, ByVal T040_I052 As Short, ByVal T040_I053 As Short, ByVal T040_I054 As Short, ByVal T040_I055 As Short, ByVal T040_S010 As Single, ByVal T040_S030 As Single, ByVal T040_S031 As Single, ByVal T040_S032 As Single, ByVal T040_S033 As Single, ByVal T040_S034 As Single, ByVal T040_S035 As Single, ByVal T040_S036 As Single, ByVal T040_S037 As Single, ByVal T040_S038 As Single, ByVal T040_S039 As Single, ByVal T040_M900 As String, ByVal T040_C060 As Decimal, ByVal T040_C061 As Decimal, ByVal T040_C062 As Decimal, ByVal T040_C064 As Decimal, ByVal T040_A004M900 As String, ByVal T040_C063 As Decimal, ByVal T040_C065 As Decimal, ByVal C011 As Decimal, ByVal TukekaeCode As String) As Table_kaisoumeisaiRow
            Dim rowTable_kaisoumeisaiRow As Table_kaisoumeisaiRow = CType(Me.NewRow,Table_kaisoumeisaiRow)
            Dim columnValuesArray() As Object = New Object() {ID1, ID2, ParentID, Line, Kubun, T040_B000, T040_L000, T040_L001, T040_L002, T040_L005, T040_D000, T040_I000, T040_I001, T040_I002, T040_A000, T040_A001, T040_A003, T040_A004, T040_A006, T040_A007, T040_A008, T040_A010, T040_A011, T040_A012, T040_A013, T040_A014, T040_A015, T040_A016, T040_A017, T040_A018, T040_A019, T040_D010, T040_D011, T040_D012, T040_D013, T040_C010, T040_C012, T040_C013, T040_C014, T040_C015, T040_O010, T040_C020, T040_C030, T040_C031, T040_C032, T040_C033, T040_C034, T040_C035, T040_O030, T040_O031, T040_O035, T040_I010, T040_I011, T040_I012, T040_I013, T040_I014, T040_I015, T040_M010, T040_M011, T040_M012, T040_M013, T040_M014, T040_M015, T040_I020, T040_I021, T040_I022, T040_I023, T040_I024, T040_I025, T040_I026, T040_I027, T040_I028, T040_A020, T040_C040, T040_O040, T040_M100, T040_M150, T040_A030, T040_I030, T040_I031, T040_I032, T040_M030, T040_M031, T040_M032, T040_M033, T040_M034, T040_I033, T040_I034, T040_I035, T040_A040, T040_I040, T040_I041, T040_I042, T040_I043, T040_I044, T040_I045, T040_A050, T040_A051, T040_A052, T040_A053, T040_C050, T040_C051, T040_C052, T040_C053, T040_I050, T040_I051, T040_I052, T040_I053, T040_I054, T040_I055, T040_S010, T040_S030, T040_S031, T040_S032, T040_S033, T040_S034, T040_S035, T040_S036, T040_S037, T040_S038, T040_S039, T040_M900, Nothing, Nothing, T040_C060, T040_C061, T040_C062, T040_C064, T040_A004M900, T040_C063, T040_C065, C011, Nothing, TukekaeCode, Nothing}
            rowTable_kaisoumeisaiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTable_kaisoumeisaiRow)
            Return rowTable_kaisoumeisaiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Table_kaisoumeisaiDataTable = CType(MyBase.Clone,Table_kaisoumeisaiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Table_kaisoumeisaiDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columnID2 = MyBase.Columns("ID2")
            Me.columnParentID = MyBase.Columns("ParentID")
            Me.columnLine = MyBase.Columns("Line")
            Me.columnKubun = MyBase.Columns("Kubun")
            Me.columnT040_B000 = MyBase.Columns("T040_B000")
            Me.columnT040_L000 = MyBase.Columns("T040_L000")
            Me.columnT040_L001 = MyBase.Columns("T040_L001")
            Me.columnT040_L002 = MyBase.Columns("T040_L002")
            Me.columnT040_L005 = MyBase.Columns("T040_L005")
            Me.columnT040_D000 = MyBase.Columns("T040_D000")
            Me.columnT040_I000 = MyBase.Columns("T040_I000")
            Me.columnT040_I001 = MyBase.Columns("T040_I001")
            Me.columnT040_I002 = MyBase.Columns("T040_I002")
            Me.columnT040_A000 = MyBase.Columns("T040_A000")
            Me.columnT040_A001 = MyBase.Columns("T040_A001")
            Me.columnT040_A003 = MyBase.Columns("T040_A003")
            Me.columnT040_A004 = MyBase.Columns("T040_A004")
            Me.columnT040_A006 = MyBase.Columns("T040_A006")
            Me.columnT040_A007 = MyBase.Columns("T040_A007")
            Me.columnT040_A008 = MyBase.Columns("T040_A008")
            Me.columnT040_A010 = MyBase.Columns("T040_A010")
            Me.columnT040_A011 = MyBase.Columns("T040_A011")
            Me.columnT040_A012 = MyBase.Columns("T040_A012")
            Me.columnT040_A013 = MyBase.Columns("T040_A013")
            Me.columnT040_A014 = MyBase.Columns("T040_A014")
            Me.columnT040_A015 = MyBase.Columns("T040_A015")
            Me.columnT040_A016 = MyBase.Columns("T040_A016")
            Me.columnT040_A017 = MyBase.Columns("T040_A017")
            Me.columnT040_A018 = MyBase.Columns("T040_A018")
            Me.columnT040_A019 = MyBase.Columns("T040_A019")
            Me.columnT040_D010 = MyBase.Columns("T040_D010")
            Me.columnT040_D011 = MyBase.Columns("T040_D011")
            Me.columnT040_D012 = MyBase.Columns("T040_D012")
            Me.columnT040_D013 = MyBase.Columns("T040_D013")
            Me.columnT040_C010 = MyBase.Columns("T040_C010")
            Me.columnT040_C012 = MyBase.Columns("T040_C012")
            Me.columnT040_C013 = MyBase.Columns("T040_C013")
            Me.columnT040_C014 = MyBase.Columns("T040_C014")
            Me.columnT040_C015 = MyBase.Columns("T040_C015")
            Me.columnT040_O010 = MyBase.Columns("T040_O010")
            Me.columnT040_C020 = MyBase.Columns("T040_C020")
            Me.columnT040_C030 = MyBase.Columns("T040_C030")
            Me.columnT040_C031 = MyBase.Columns("T040_C031")
            Me.columnT040_C032 = MyBase.Columns("T040_C032")
            Me.columnT040_C033 = MyBase.Columns("T040_C033")
            Me.columnT040_C034 = MyBase.Columns("T040_C034")
            Me.columnT040_C035 = MyBase.Columns("T040_C035")
            Me.columnT040_O030 = MyBase.Columns("T040_O030")
            Me.columnT040_O031 = MyBase.Columns("T040_O031")
            Me.columnT040_O035 = MyBase.Columns("T040_O035")
            Me.columnT040_I010 = MyBase.Columns("T040_I010")
            Me.columnT040_I011 = MyBase.Columns("T040_I011")
            Me.columnT040_I012 = MyBase.Columns("T040_I012")
            Me.columnT040_I013 = MyBase.Columns("T040_I013")
            Me.columnT040_I014 = MyBase.Columns("T040_I014")
            Me.columnT040_I015 = MyBase.Columns("T040_I015")
            Me.columnT040_M010 = MyBase.Columns("T040_M010")
            Me.columnT040_M011 = MyBase.Columns("T040_M011")
            Me.columnT040_M012 = MyBase.Columns("T040_M012")
            Me.columnT040_M013 = MyBase.Columns("T040_M013")
            Me.columnT040_M014 = MyBase.Columns("T040_M014")
            Me.columnT040_M015 = MyBase.Columns("T040_M015")
            Me.columnT040_I020 = MyBase.Columns("T040_I020")
            Me.columnT040_I021 = MyBase.Columns("T040_I021")
            Me.columnT040_I022 = MyBase.Columns("T040_I022")
            Me.columnT040_I023 = MyBase.Columns("T040_I023")
            Me.columnT040_I024 = MyBase.Columns("T040_I024")
            Me.columnT040_I025 = MyBase.Columns("T040_I025")
            Me.columnT040_I026 = MyBase.Columns("T040_I026")
            Me.columnT040_I027 = MyBase.Columns("T040_I027")
            Me.columnT040_I028 = MyBase.Columns("T040_I028")
            Me.columnT040_A020 = MyBase.Columns("T040_A020")
            Me.columnT040_C040 = MyBase.Columns("T040_C040")
            Me.columnT040_O040 = MyBase.Columns("T040_O040")
            Me.columnT040_M100 = MyBase.Columns("T040_M100")
            Me.columnT040_M150 = MyBase.Columns("T040_M150")
            Me.columnT040_A030 = MyBase.Columns("T040_A030")
            Me.columnT040_I030 = MyBase.Columns("T040_I030")
            Me.columnT040_I031 = MyBase.Columns("T040_I031")
            Me.columnT040_I032 = MyBase.Columns("T040_I032")
            Me.columnT040_M030 = MyBase.Columns("T040_M030")
            Me.columnT040_M031 = MyBase.Columns("T040_M031")
            Me.columnT040_M032 = MyBase.Columns("T040_M032")
            Me.columnT040_M033 = MyBase.Columns("T040_M033")
            Me.columnT040_M034 = MyBase.Columns("T040_M034")
            Me.columnT040_I033 = MyBase.Columns("T040_I033")
            Me.columnT040_I034 = MyBase.Columns("T040_I034")
            Me.columnT040_I035 = MyBase.Columns("T040_I035")
            Me.columnT040_A040 = MyBase.Columns("T040_A040")
            Me.columnT040_I040 = MyBase.Columns("T040_I040")
            Me.columnT040_I041 = MyBase.Columns("T040_I041")
            Me.columnT040_I042 = MyBase.Columns("T040_I042")
            Me.columnT040_I043 = MyBase.Columns("T040_I043")
            Me.columnT040_I044 = MyBase.Columns("T040_I044")
            Me.columnT040_I045 = MyBase.Columns("T040_I045")
            Me.columnT040_A050 = MyBase.Columns("T040_A050")
            Me.columnT040_A051 = MyBase.Columns("T040_A051")
            Me.columnT040_A052 = MyBase.Columns("T040_A052")
            Me.columnT040_A053 = MyBase.Columns("T040_A053")
            Me.columnT040_C050 = MyBase.Columns("T040_C050")
            Me.columnT040_C051 = MyBase.Columns("T040_C051")
            Me.columnT040_C052 = MyBase.Columns("T040_C052")
            Me.columnT040_C053 = MyBase.Columns("T040_C053")
            Me.columnT040_I050 = MyBase.Columns("T040_I050")
            Me.columnT040_I051 = MyBase.Columns("T040_I051")
            Me.columnT040_I052 = MyBase.Columns("T040_I052")
            Me.columnT040_I053 = MyBase.Columns("T040_I053")
            Me.columnT040_I054 = MyBase.Columns("T040_I054")
            Me.columnT040_I055 = MyBase.Columns("T040_I055")
            Me.columnT040_S010 = MyBase.Columns("T040_S010")
            Me.columnT040_S030 = MyBase.Columns("T040_S030")
            Me.columnT040_S031 = MyBase.Columns("T040_S031")
            Me.columnT040_S032 = MyBase.Columns("T040_S032")
            Me.columnT040_S033 = MyBase.Columns("T040_S033")
            Me.columnT040_S034 = MyBase.Columns("T040_S034")
            Me.columnT040_S035 = MyBase.Columns("T040_S035")
            Me.columnT040_S036 = MyBase.Columns("T040_S036")
            Me.columnT040_S037 = MyBase.Columns("T040_S037")
            Me.columnT040_S038 = MyBase.Columns("T040_S038")
            Me.columnT040_S039 = MyBase.Columns("T040_S039")
            Me.columnT040_M900 = MyBase.Columns("T040_M900")
            Me.columnT040_C060C064 = MyBase.Columns("T040_C060C064")
            Me.columnT040_C061C062 = MyBase.Columns("T040_C061C062")
            Me.columnT040_C060 = MyBase.Columns("T040_C060")
            Me.columnT040_C061 = MyBase.Columns("T040_C061")
            Me.columnT040_C062 = MyBase.Columns("T040_C062")
            Me.columnT040_C064 = MyBase.Columns("T040_C064")
            Me.columnT040_A004M900 = MyBase.Columns("T040_A004M900")
            Me.columnT040_C063 = MyBase.Columns("T040_C063")
            Me.columnT040_C065 = MyBase.Columns("T040_C065")
            Me.columnC011 = MyBase.Columns("C011")
            Me.columnT040_C011 = MyBase.Columns("T040_C011")
            Me.columnTukekaeCode = MyBase.Columns("TukekaeCode")
            Me.columnT040_C011xO010 = MyBase.Columns("T040_C011xO010")
        End Sub
        
    End Class
    
End Class
End Namespace
