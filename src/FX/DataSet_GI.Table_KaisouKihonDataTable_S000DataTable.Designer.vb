Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class DataSet_GI
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Table_KaisouKihonDataTable
        Inherits Global.System.Data.TypedTableBase(Of Table_KaisouKihonRow)
        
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
            Me.columnT090_M010 = New Global.System.Data.DataColumn("T090_M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT090_M010)
            Me.columnT030_B000 = New Global.System.Data.DataColumn("T030_B000", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_B000)
            Me.columnT030_L000 = New Global.System.Data.DataColumn("T030_L000", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L000)
            Me.columnT030_L001 = New Global.System.Data.DataColumn("T030_L001", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L001)
            Me.columnT030_A008 = New Global.System.Data.DataColumn("T030_A008", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A008)
            Me.columnT030_I000 = New Global.System.Data.DataColumn("T030_I000", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I000)
            Me.columnT030_A010 = New Global.System.Data.DataColumn("T030_A010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A010)
            Me.columnT030_A011 = New Global.System.Data.DataColumn("T030_A011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A011)
            Me.columnT030_A012 = New Global.System.Data.DataColumn("T030_A012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A012)
            Me.columnT030_A013 = New Global.System.Data.DataColumn("T030_A013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A013)
            Me.columnT030_A015 = New Global.System.Data.DataColumn("T030_A015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A015)
            Me.columnT030_A016 = New Global.System.Data.DataColumn("T030_A016", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A016)
            Me.columnT030_A017 = New Global.System.Data.DataColumn("T030_A017", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A017)
            Me.columnT030_A020 = New Global.System.Data.DataColumn("T030_A020", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A020)
            Me.columnT030_A021 = New Global.System.Data.DataColumn("T030_A021", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A021)
            Me.columnT030_A022 = New Global.System.Data.DataColumn("T030_A022", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A022)
            Me.columnT030_A023 = New Global.System.Data.DataColumn("T030_A023", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A023)
            Me.columnT030_A024 = New Global.System.Data.DataColumn("T030_A024", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A024)
            Me.columnT030_A025 = New Global.System.Data.DataColumn("T030_A025", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A025)
            Me.columnT030_A026 = New Global.System.Data.DataColumn("T030_A026", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A026)
            Me.columnT030_A027 = New Global.System.Data.DataColumn("T030_A027", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A027)
            Me.columnT030_A028 = New Global.System.Data.DataColumn("T030_A028", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A028)
            Me.columnT030_A029 = New Global.System.Data.DataColumn("T030_A029", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A029)
            Me.columnT030_A030 = New Global.System.Data.DataColumn("T030_A030", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A030)
            Me.columnT030_A031 = New Global.System.Data.DataColumn("T030_A031", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A031)
            Me.columnT030_A032 = New Global.System.Data.DataColumn("T030_A032", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A032)
            Me.columnT030_A033 = New Global.System.Data.DataColumn("T030_A033", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A033)
            Me.columnT030_A034 = New Global.System.Data.DataColumn("T030_A034", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A034)
            Me.columnT030_A035 = New Global.System.Data.DataColumn("T030_A035", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A035)
            Me.columnT030_C010 = New Global.System.Data.DataColumn("T030_C010", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C010)
            Me.columnT030_C011 = New Global.System.Data.DataColumn("T030_C011", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C011)
            Me.columnT030_C012 = New Global.System.Data.DataColumn("T030_C012", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C012)
            Me.columnT030_C013 = New Global.System.Data.DataColumn("T030_C013", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C013)
            Me.columnT030_C014 = New Global.System.Data.DataColumn("T030_C014", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C014)
            Me.columnT030_C015 = New Global.System.Data.DataColumn("T030_C015", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_C015)
            Me.columnT030_D010 = New Global.System.Data.DataColumn("T030_D010", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D010)
            Me.columnT030_D011 = New Global.System.Data.DataColumn("T030_D011", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D011)
            Me.columnT030_D012 = New Global.System.Data.DataColumn("T030_D012", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D012)
            Me.columnT030_D013 = New Global.System.Data.DataColumn("T030_D013", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D013)
            Me.columnT030_D014 = New Global.System.Data.DataColumn("T030_D014", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D014)
            Me.columnT030_D015 = New Global.System.Data.DataColumn("T030_D015", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D015)
            Me.columnT030_D016 = New Global.System.Data.DataColumn("T030_D016", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D016)
            Me.columnT030_D017 = New Global.System.Data.DataColumn("T030_D017", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D017)
            Me.columnT030_D018 = New Global.System.Data.DataColumn("T030_D018", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D018)
            Me.columnT030_D019 = New Global.System.Data.DataColumn("T030_D019", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D019)
            Me.columnT030_D020 = New Global.System.Data.DataColumn("T030_D020", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_D020)
            Me.columnT030_E010 = New Global.System.Data.DataColumn("T030_E010", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_E010)
            Me.columnT030_I010 = New Global.System.Data.DataColumn("T030_I010", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I010)
            Me.columnT030_I011 = New Global.System.Data.DataColumn("T030_I011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I011)
            Me.columnT030_I012 = New Global.System.Data.DataColumn("T030_I012", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I012)
            Me.columnT030_I013 = New Global.System.Data.DataColumn("T030_I013", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I013)
            Me.columnT030_I014 = New Global.System.Data.DataColumn("T030_I014", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I014)
            Me.columnT030_I015 = New Global.System.Data.DataColumn("T030_I015", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I015)
            Me.columnT030_I016 = New Global.System.Data.DataColumn("T030_I016", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I016)
            Me.columnT030_I017 = New Global.System.Data.DataColumn("T030_I017", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I017)
            Me.columnT030_I018 = New Global.System.Data.DataColumn("T030_I018", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I018)
            Me.columnT030_I019 = New Global.System.Data.DataColumn("T030_I019", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_I019)
            Me.columnT030_L010 = New Global.System.Data.DataColumn("T030_L010", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L010)
            Me.columnT030_L011 = New Global.System.Data.DataColumn("T030_L011", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L011)
            Me.columnT030_L012 = New Global.System.Data.DataColumn("T030_L012", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L012)
            Me.columnT030_L013 = New Global.System.Data.DataColumn("T030_L013", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L013)
            Me.columnT030_L014 = New Global.System.Data.DataColumn("T030_L014", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L014)
            Me.columnT030_L015 = New Global.System.Data.DataColumn("T030_L015", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L015)
            Me.columnT030_L020 = New Global.System.Data.DataColumn("T030_L020", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L020)
            Me.columnT030_L021 = New Global.System.Data.DataColumn("T030_L021", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L021)
            Me.columnT030_L022 = New Global.System.Data.DataColumn("T030_L022", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L022)
            Me.columnT030_L023 = New Global.System.Data.DataColumn("T030_L023", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L023)
            Me.columnT030_L024 = New Global.System.Data.DataColumn("T030_L024", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L024)
            Me.columnT030_L025 = New Global.System.Data.DataColumn("T030_L025", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L025)
            Me.columnT030_L026 = New Global.System.Data.DataColumn("T030_L026", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L026)
            Me.columnT030_L027 = New Global.System.Data.DataColumn("T030_L027", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L027)
            Me.columnT030_L028 = New Global.System.Data.DataColumn("T030_L028", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L028)
            Me.columnT030_L029 = New Global.System.Data.DataColumn("T030_L029", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_L029)
            Me.columnT030_M010 = New Global.System.Data.DataColumn("T030_M010", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M010)
            Me.columnT030_M011 = New Global.System.Data.DataColumn("T030_M011", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M011)
            Me.columnT030_M012 = New Global.System.Data.DataColumn("T030_M012", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M012)
            Me.columnT030_M013 = New Global.System.Data.DataColumn("T030_M013", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M013)
            Me.columnT030_M014 = New Global.System.Data.DataColumn("T030_M014", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M014)
            Me.columnT030_M015 = New Global.System.Data.DataColumn("T030_M015", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M015)
            Me.columnT030_Y010 = New Global.System.Data.DataColumn("T030_Y010", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_Y010)
            Me.columnT030_Y011 = New Global.System.Data.DataColumn("T030_Y011", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_Y011)
            Me.columnT030_Y012 = New Global.System.Data.DataColumn("T030_Y012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_Y012)
            Me.columnT030_Y013 = New Global.System.Data.DataColumn("T030_Y013", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_Y013)
            Me.columnT030_M900 = New Global.System.Data.DataColumn("T030_M900", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_M900)
            Me.columnMeisyo = New Global.System.Data.DataColumn("Meisyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeisyo)
            Me.columnT030_A021A022 = New Global.System.Data.DataColumn("T030_A021A022", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A021A022)
            Me.columnT030_A023A024 = New Global.System.Data.DataColumn("T030_A023A024", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT030_A023A024)
            Me.columnT330_M001 = New Global.System.Data.DataColumn("T330_M001", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT330_M001)
            Me.columnT330_M002 = New Global.System.Data.DataColumn("T330_M002", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT330_M002)
            Me.columnT330_M003 = New Global.System.Data.DataColumn("T330_M003", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT330_M003)
            Me.columnT330_M004 = New Global.System.Data.DataColumn("T330_M004", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT330_M004)
            Me.columnT330_M005 = New Global.System.Data.DataColumn("T330_M005", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT330_M005)
            Me.columnID2.ReadOnly = true
            Me.columnT090_M010.MaxLength = 536870910
            Me.columnT030_A008.MaxLength = 40
            Me.columnT030_A010.MaxLength = 20
            Me.columnT030_A011.MaxLength = 20
            Me.columnT030_A012.MaxLength = 20
            Me.columnT030_A013.MaxLength = 20
            Me.columnT030_A015.MaxLength = 20
            Me.columnT030_A016.MaxLength = 20
            Me.columnT030_A017.MaxLength = 20
            Me.columnT030_A020.MaxLength = 100
            Me.columnT030_A021.MaxLength = 100
            Me.columnT030_A022.MaxLength = 100
            Me.columnT030_A023.MaxLength = 100
            Me.columnT030_A024.MaxLength = 100
            Me.columnT030_A025.MaxLength = 50
            Me.columnT030_A026.MaxLength = 50
            Me.columnT030_A027.MaxLength = 10
            Me.columnT030_A028.MaxLength = 10
            Me.columnT030_A029.MaxLength = 20
            Me.columnT030_A030.MaxLength = 50
            Me.columnT030_A031.MaxLength = 255
            Me.columnT030_A032.MaxLength = 50
            Me.columnT030_A033.MaxLength = 50
            Me.columnT030_A034.MaxLength = 50
            Me.columnT030_A035.MaxLength = 50
            Me.columnT030_M010.MaxLength = 536870910
            Me.columnT030_M011.MaxLength = 536870910
            Me.columnT030_M012.MaxLength = 536870910
            Me.columnT030_M013.MaxLength = 536870910
            Me.columnT030_M014.MaxLength = 536870910
            Me.columnT030_M015.MaxLength = 536870910
            Me.columnT030_M900.MaxLength = 536870910
            Me.columnT030_A021A022.ReadOnly = true
            Me.columnT030_A021A022.MaxLength = 255
            Me.columnT030_A023A024.ReadOnly = true
            Me.columnT030_A023A024.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTable_KaisouKihonRow() As Table_KaisouKihonRow
            Return CType(Me.NewRow,Table_KaisouKihonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Table_KaisouKihonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Table_KaisouKihonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Table_KaisouKihonRowChangedEvent) Is Nothing) Then
                RaiseEvent Table_KaisouKihonRowChanged(Me, New Table_KaisouKihonRowChangeEvent(CType(e.Row,Table_KaisouKihonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Table_KaisouKihonRowChangingEvent) Is Nothing) Then
                RaiseEvent Table_KaisouKihonRowChanging(Me, New Table_KaisouKihonRowChangeEvent(CType(e.Row,Table_KaisouKihonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Table_KaisouKihonRowDeletedEvent) Is Nothing) Then
                RaiseEvent Table_KaisouKihonRowDeleted(Me, New Table_KaisouKihonRowChangeEvent(CType(e.Row,Table_KaisouKihonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Table_KaisouKihonRowDeletingEvent) Is Nothing) Then
                RaiseEvent Table_KaisouKihonRowDeleting(Me, New Table_KaisouKihonRowChangeEvent(CType(e.Row,Table_KaisouKihonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTable_KaisouKihonRow(ByVal row As Table_KaisouKihonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet_GI = New DataSet_GI()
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
            attribute2.FixedValue = "Table_KaisouKihonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class S000DataTable
        Inherits Global.System.Data.TypedTableBase(Of S000Row)
        
        Private columnA000 As Global.System.Data.DataColumn
        
        Private columnA010 As Global.System.Data.DataColumn
        
        Private columnA011 As Global.System.Data.DataColumn
        
        Private columnA012 As Global.System.Data.DataColumn
        
        Private columnA013 As Global.System.Data.DataColumn
        
        Private columnA014 As Global.System.Data.DataColumn
        
        Private columnI000 As Global.System.Data.DataColumn
        
        Private columnI010 As Global.System.Data.DataColumn
        
        Private columnI011 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "S000"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A010Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA010
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A013Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA013
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A014Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA014
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property I000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnI000
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event S000RowChanging As S000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event S000RowChanged As S000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event S000RowDeleting As S000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event S000RowDeleted As S000RowChangeEventHandler
        
    End Class
    
End Class
End Namespace
