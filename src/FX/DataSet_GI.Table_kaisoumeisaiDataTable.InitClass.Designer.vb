Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class DataSet_GI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table_kaisoumeisaiDataTable
        Inherits Global.System.Data.TypedTableBase(Of Table_kaisoumeisaiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columnID2 = New Global.System.Data.DataColumn("ID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2)
            Me.columnParentID = New Global.System.Data.DataColumn("ParentID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentID)
            Me.columnLine = New Global.System.Data.DataColumn("Line", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine)
            Me.columnKubun = New Global.System.Data.DataColumn("Kubun", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKubun)
            Me.columnT040_B000 = New Global.System.Data.DataColumn("T040_B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_B000)
            Me.columnT040_L000 = New Global.System.Data.DataColumn("T040_L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_L000)
            Me.columnT040_L001 = New Global.System.Data.DataColumn("T040_L001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_L001)
            Me.columnT040_L002 = New Global.System.Data.DataColumn("T040_L002", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_L002)
            Me.columnT040_L005 = New Global.System.Data.DataColumn("T040_L005", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_L005)
            Me.columnT040_D000 = New Global.System.Data.DataColumn("T040_D000", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_D000)
            Me.columnT040_I000 = New Global.System.Data.DataColumn("T040_I000", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I000)
            Me.columnT040_I001 = New Global.System.Data.DataColumn("T040_I001", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I001)
            Me.columnT040_I002 = New Global.System.Data.DataColumn("T040_I002", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I002)
            Me.columnT040_A000 = New Global.System.Data.DataColumn("T040_A000", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A000)
            Me.columnT040_A001 = New Global.System.Data.DataColumn("T040_A001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A001)
            Me.columnT040_A003 = New Global.System.Data.DataColumn("T040_A003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A003)
            Me.columnT040_A004 = New Global.System.Data.DataColumn("T040_A004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A004)
            Me.columnT040_A006 = New Global.System.Data.DataColumn("T040_A006", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A006)
            Me.columnT040_A007 = New Global.System.Data.DataColumn("T040_A007", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A007)
            Me.columnT040_A008 = New Global.System.Data.DataColumn("T040_A008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A008)
            Me.columnT040_A010 = New Global.System.Data.DataColumn("T040_A010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A010)
            Me.columnT040_A011 = New Global.System.Data.DataColumn("T040_A011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A011)
            Me.columnT040_A012 = New Global.System.Data.DataColumn("T040_A012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A012)
            Me.columnT040_A013 = New Global.System.Data.DataColumn("T040_A013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A013)
            Me.columnT040_A014 = New Global.System.Data.DataColumn("T040_A014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A014)
            Me.columnT040_A015 = New Global.System.Data.DataColumn("T040_A015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A015)
            Me.columnT040_A016 = New Global.System.Data.DataColumn("T040_A016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A016)
            Me.columnT040_A017 = New Global.System.Data.DataColumn("T040_A017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A017)
            Me.columnT040_A018 = New Global.System.Data.DataColumn("T040_A018", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A018)
            Me.columnT040_A019 = New Global.System.Data.DataColumn("T040_A019", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A019)
            Me.columnT040_D010 = New Global.System.Data.DataColumn("T040_D010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_D010)
            Me.columnT040_D011 = New Global.System.Data.DataColumn("T040_D011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_D011)
            Me.columnT040_D012 = New Global.System.Data.DataColumn("T040_D012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_D012)
            Me.columnT040_D013 = New Global.System.Data.DataColumn("T040_D013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_D013)
            Me.columnT040_C010 = New Global.System.Data.DataColumn("T040_C010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C010)
            Me.columnT040_C012 = New Global.System.Data.DataColumn("T040_C012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C012)
            Me.columnT040_C013 = New Global.System.Data.DataColumn("T040_C013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C013)
            Me.columnT040_C014 = New Global.System.Data.DataColumn("T040_C014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C014)
            Me.columnT040_C015 = New Global.System.Data.DataColumn("T040_C015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C015)
            Me.columnT040_O010 = New Global.System.Data.DataColumn("T040_O010", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_O010)
            Me.columnT040_C020 = New Global.System.Data.DataColumn("T040_C020", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C020)
            Me.columnT040_C030 = New Global.System.Data.DataColumn("T040_C030", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C030)
            Me.columnT040_C031 = New Global.System.Data.DataColumn("T040_C031", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C031)
            Me.columnT040_C032 = New Global.System.Data.DataColumn("T040_C032", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C032)
            Me.columnT040_C033 = New Global.System.Data.DataColumn("T040_C033", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C033)
            Me.columnT040_C034 = New Global.System.Data.DataColumn("T040_C034", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C034)
            Me.columnT040_C035 = New Global.System.Data.DataColumn("T040_C035", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C035)
            Me.columnT040_O030 = New Global.System.Data.DataColumn("T040_O030", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_O030)
            Me.columnT040_O031 = New Global.System.Data.DataColumn("T040_O031", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_O031)
            Me.columnT040_O035 = New Global.System.Data.DataColumn("T040_O035", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_O035)
            Me.columnT040_I010 = New Global.System.Data.DataColumn("T040_I010", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I010)
            Me.columnT040_I011 = New Global.System.Data.DataColumn("T040_I011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I011)
            Me.columnT040_I012 = New Global.System.Data.DataColumn("T040_I012", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I012)
            Me.columnT040_I013 = New Global.System.Data.DataColumn("T040_I013", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I013)
            Me.columnT040_I014 = New Global.System.Data.DataColumn("T040_I014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I014)
            Me.columnT040_I015 = New Global.System.Data.DataColumn("T040_I015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I015)
            Me.columnT040_M010 = New Global.System.Data.DataColumn("T040_M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M010)
            Me.columnT040_M011 = New Global.System.Data.DataColumn("T040_M011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M011)
            Me.columnT040_M012 = New Global.System.Data.DataColumn("T040_M012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M012)
            Me.columnT040_M013 = New Global.System.Data.DataColumn("T040_M013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M013)
            Me.columnT040_M014 = New Global.System.Data.DataColumn("T040_M014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M014)
            Me.columnT040_M015 = New Global.System.Data.DataColumn("T040_M015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M015)
            Me.columnT040_I020 = New Global.System.Data.DataColumn("T040_I020", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I020)
            Me.columnT040_I021 = New Global.System.Data.DataColumn("T040_I021", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I021)
            Me.columnT040_I022 = New Global.System.Data.DataColumn("T040_I022", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I022)
            Me.columnT040_I023 = New Global.System.Data.DataColumn("T040_I023", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I023)
            Me.columnT040_I024 = New Global.System.Data.DataColumn("T040_I024", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I024)
            Me.columnT040_I025 = New Global.System.Data.DataColumn("T040_I025", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I025)
            Me.columnT040_I026 = New Global.System.Data.DataColumn("T040_I026", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I026)
            Me.columnT040_I027 = New Global.System.Data.DataColumn("T040_I027", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I027)
            Me.columnT040_I028 = New Global.System.Data.DataColumn("T040_I028", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I028)
            Me.columnT040_A020 = New Global.System.Data.DataColumn("T040_A020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A020)
            Me.columnT040_C040 = New Global.System.Data.DataColumn("T040_C040", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C040)
            Me.columnT040_O040 = New Global.System.Data.DataColumn("T040_O040", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_O040)
            Me.columnT040_M100 = New Global.System.Data.DataColumn("T040_M100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M100)
            Me.columnT040_M150 = New Global.System.Data.DataColumn("T040_M150", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M150)
            Me.columnT040_A030 = New Global.System.Data.DataColumn("T040_A030", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A030)
            Me.columnT040_I030 = New Global.System.Data.DataColumn("T040_I030", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I030)
            Me.columnT040_I031 = New Global.System.Data.DataColumn("T040_I031", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I031)
            Me.columnT040_I032 = New Global.System.Data.DataColumn("T040_I032", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I032)
            Me.columnT040_M030 = New Global.System.Data.DataColumn("T040_M030", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M030)
            Me.columnT040_M031 = New Global.System.Data.DataColumn("T040_M031", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M031)
            Me.columnT040_M032 = New Global.System.Data.DataColumn("T040_M032", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M032)
            Me.columnT040_M033 = New Global.System.Data.DataColumn("T040_M033", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M033)
            Me.columnT040_M034 = New Global.System.Data.DataColumn("T040_M034", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M034)
            Me.columnT040_I033 = New Global.System.Data.DataColumn("T040_I033", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I033)
            Me.columnT040_I034 = New Global.System.Data.DataColumn("T040_I034", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I034)
            Me.columnT040_I035 = New Global.System.Data.DataColumn("T040_I035", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I035)
            Me.columnT040_A040 = New Global.System.Data.DataColumn("T040_A040", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A040)
            Me.columnT040_I040 = New Global.System.Data.DataColumn("T040_I040", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I040)
            Me.columnT040_I041 = New Global.System.Data.DataColumn("T040_I041", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I041)
            Me.columnT040_I042 = New Global.System.Data.DataColumn("T040_I042", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I042)
            Me.columnT040_I043 = New Global.System.Data.DataColumn("T040_I043", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I043)
            Me.columnT040_I044 = New Global.System.Data.DataColumn("T040_I044", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I044)
            Me.columnT040_I045 = New Global.System.Data.DataColumn("T040_I045", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I045)
            Me.columnT040_A050 = New Global.System.Data.DataColumn("T040_A050", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A050)
            Me.columnT040_A051 = New Global.System.Data.DataColumn("T040_A051", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A051)
            Me.columnT040_A052 = New Global.System.Data.DataColumn("T040_A052", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A052)
            Me.columnT040_A053 = New Global.System.Data.DataColumn("T040_A053", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A053)
            Me.columnT040_C050 = New Global.System.Data.DataColumn("T040_C050", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C050)
            Me.columnT040_C051 = New Global.System.Data.DataColumn("T040_C051", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C051)
            Me.columnT040_C052 = New Global.System.Data.DataColumn("T040_C052", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C052)
            Me.columnT040_C053 = New Global.System.Data.DataColumn("T040_C053", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C053)
            Me.columnT040_I050 = New Global.System.Data.DataColumn("T040_I050", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I050)
            Me.columnT040_I051 = New Global.System.Data.DataColumn("T040_I051", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I051)
            Me.columnT040_I052 = New Global.System.Data.DataColumn("T040_I052", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I052)
            Me.columnT040_I053 = New Global.System.Data.DataColumn("T040_I053", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I053)
            Me.columnT040_I054 = New Global.System.Data.DataColumn("T040_I054", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I054)
            Me.columnT040_I055 = New Global.System.Data.DataColumn("T040_I055", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_I055)
            Me.columnT040_S010 = New Global.System.Data.DataColumn("T040_S010", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S010)
            Me.columnT040_S030 = New Global.System.Data.DataColumn("T040_S030", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S030)
            Me.columnT040_S031 = New Global.System.Data.DataColumn("T040_S031", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S031)
            Me.columnT040_S032 = New Global.System.Data.DataColumn("T040_S032", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S032)
            Me.columnT040_S033 = New Global.System.Data.DataColumn("T040_S033", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S033)
            Me.columnT040_S034 = New Global.System.Data.DataColumn("T040_S034", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S034)
            Me.columnT040_S035 = New Global.System.Data.DataColumn("T040_S035", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S035)
            Me.columnT040_S036 = New Global.System.Data.DataColumn("T040_S036", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S036)
            Me.columnT040_S037 = New Global.System.Data.DataColumn("T040_S037", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S037)
            Me.columnT040_S038 = New Global.System.Data.DataColumn("T040_S038", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S038)
            Me.columnT040_S039 = New Global.System.Data.DataColumn("T040_S039", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_S039)
            Me.columnT040_M900 = New Global.System.Data.DataColumn("T040_M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_M900)
            Me.columnT040_C060C064 = New Global.System.Data.DataColumn("T040_C060C064", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C060C064)
            Me.columnT040_C061C062 = New Global.System.Data.DataColumn("T040_C061C062", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C061C062)
            Me.columnT040_C060 = New Global.System.Data.DataColumn("T040_C060", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C060)
            Me.columnT040_C061 = New Global.System.Data.DataColumn("T040_C061", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C061)
            Me.columnT040_C062 = New Global.System.Data.DataColumn("T040_C062", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C062)
            Me.columnT040_C064 = New Global.System.Data.DataColumn("T040_C064", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C064)
            Me.columnT040_A004M900 = New Global.System.Data.DataColumn("T040_A004M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_A004M900)
            Me.columnT040_C063 = New Global.System.Data.DataColumn("T040_C063", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C063)
            Me.columnT040_C065 = New Global.System.Data.DataColumn("T040_C065", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C065)
            Me.columnC011 = New Global.System.Data.DataColumn("C011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC011)
            Me.columnT040_C011 = New Global.System.Data.DataColumn("T040_C011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C011)
            Me.columnTukekaeCode = New Global.System.Data.DataColumn("TukekaeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTukekaeCode)
            Me.columnT040_C011xO010 = New Global.System.Data.DataColumn("T040_C011xO010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT040_C011xO010)
            Me.columnT040_A000.MaxLength = 30
            Me.columnT040_A001.MaxLength = 30
            Me.columnT040_A003.MaxLength = 1
            Me.columnT040_A004.MaxLength = 30
            Me.columnT040_A006.MaxLength = 1
            Me.columnT040_A007.MaxLength = 1
            Me.columnT040_A008.MaxLength = 1
            Me.columnT040_A010.MaxLength = 100
            Me.columnT040_A013.MaxLength = 100
            Me.columnT040_A014.MaxLength = 10
            Me.columnT040_A015.MaxLength = 100
            Me.columnT040_A016.MaxLength = 100
            Me.columnT040_A017.MaxLength = 50
            Me.columnT040_A018.MaxLength = 40
            Me.columnT040_A019.MaxLength = 40
            Me.columnT040_M010.MaxLength = 536870910
            Me.columnT040_M011.MaxLength = 536870910
            Me.columnT040_M012.MaxLength = 536870910
            Me.columnT040_M013.MaxLength = 536870910
            Me.columnT040_M014.MaxLength = 536870910
            Me.columnT040_M015.MaxLength = 536870910
            Me.columnT040_A020.MaxLength = 50
            Me.columnT040_M100.MaxLength = 536870910
            Me.columnT040_M150.MaxLength = 536870910
            Me.columnT040_A030.MaxLength = 30
            Me.columnT040_M030.MaxLength = 536870910
            Me.columnT040_M031.MaxLength = 536870910
            Me.columnT040_M032.MaxLength = 536870910
            Me.columnT040_M033.MaxLength = 536870910
            Me.columnT040_M034.MaxLength = 536870910
            Me.columnT040_A040.MaxLength = 50
            Me.columnT040_A050.MaxLength = 10
            Me.columnT040_A051.MaxLength = 100
            Me.columnT040_A052.MaxLength = 50
            Me.columnT040_A053.MaxLength = 50
            Me.columnT040_M900.MaxLength = 536870910
            Me.columnT040_C060C064.ReadOnly = true
            Me.columnT040_C061C062.ReadOnly = true
            Me.columnT040_C011.ReadOnly = true
            Me.columnT040_C011xO010.ReadOnly = true
            Me.ExtendedProperties.Add("Generator_RowClassName", "Table_kaisoumeisaiRow")
            Me.ExtendedProperties.Add("Generator_RowEvArgName", "Table_kaisoumeisaiRowChangeEvent")
            Me.ExtendedProperties.Add("Generator_RowEvHandlerName", "Table_kaisoumeisaiRowChangeEventHandler")
            Me.ExtendedProperties.Add("Generator_TableClassName", "Table_kaisoumeisaiDataTable")
            Me.ExtendedProperties.Add("Generator_TablePropName", "Table_kaisoumeisai")
            Me.ExtendedProperties.Add("Generator_TableVarName", "tableTable_kaisoumeisai")
            Me.ExtendedProperties.Add("Generator_UserTableName", "Table_KaisouMeisai")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTable_kaisoumeisaiRow() As Table_kaisoumeisaiRow
            Return CType(Me.NewRow,Table_kaisoumeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table_kaisoumeisaiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table_kaisoumeisaiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.T040_C060C064Column.Expression = "iif(T040_C064=0 OR T040_C064 = NULL, T040_C060, T040_C064)"
            Me.T040_C061C062Column.Expression = "iif(T040_C062=0 OR T040_C062 = NULL, T040_C061, T040_C062)"
            Me.T040_C011Column.Expression = "IIF(ParentID = 30,T040_C012,C011)"
            Me.T040_C011xO010Column.Expression = "IIF(ParentID = 30,IIF(T040_O010=0,T040_C011,T040_C011 * T040_O010),T040_C011 * T040" & _ 
                "_O010)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Table_kaisoumeisaiRowChanged(Me, New Table_kaisoumeisaiRowChangeEvent(CType(e.Row,Table_kaisoumeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Table_kaisoumeisaiRowChanging(Me, New Table_kaisoumeisaiRowChangeEvent(CType(e.Row,Table_kaisoumeisaiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Table_kaisoumeisaiRowDeleted(Me, New Table_kaisoumeisaiRowChangeEvent(CType(e.Row,Table_kaisoumeisaiRow), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
