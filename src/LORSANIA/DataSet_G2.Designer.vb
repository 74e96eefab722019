Option Strict Off
Option Explicit On

Namespace FX
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DataSet_G2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("t_0000")) Is Nothing) Then
                MyBase.Tables.Add(New t_0000DataTable(ds.Tables("t_0000")))
            End If
            If (Not (ds.Tables("t_0036")) Is Nothing) Then
                MyBase.Tables.Add(New t_0036DataTable(ds.Tables("t_0036")))
            End If
            If (Not (ds.Tables("t_0030")) Is Nothing) Then
                MyBase.Tables.Add(New t_0030DataTable(ds.Tables("t_0030")))
            End If
            If (Not (ds.Tables("t_0031")) Is Nothing) Then
                MyBase.Tables.Add(New t_0031DataTable(ds.Tables("t_0031")))
            End If
            If (Not (ds.Tables("t_0032")) Is Nothing) Then
                MyBase.Tables.Add(New t_0032DataTable(ds.Tables("t_0032")))
            End If
            If (Not (ds.Tables("t_0020")) Is Nothing) Then
                MyBase.Tables.Add(New t_0020DataTable(ds.Tables("t_0020")))
            End If
            If (Not (ds.Tables("t_0033")) Is Nothing) Then
                MyBase.Tables.Add(New t_0033DataTable(ds.Tables("t_0033")))
            End If
            If (Not (ds.Tables("t_0034")) Is Nothing) Then
                MyBase.Tables.Add(New t_0034DataTable(ds.Tables("t_0034")))
            End If
            If (Not (ds.Tables("t_0035")) Is Nothing) Then
                MyBase.Tables.Add(New t_0035DataTable(ds.Tables("t_0035")))
            End If
            If (Not (ds.Tables("t_0037")) Is Nothing) Then
                MyBase.Tables.Add(New t_0037DataTable(ds.Tables("t_0037")))
            End If
            If (Not (ds.Tables("t_0038")) Is Nothing) Then
                MyBase.Tables.Add(New t_0038DataTable(ds.Tables("t_0038")))
            End If
            If (Not (ds.Tables("t_0040")) Is Nothing) Then
                MyBase.Tables.Add(New t_0040DataTable(ds.Tables("t_0040")))
            End If
            If (Not (ds.Tables("t_0045")) Is Nothing) Then
                MyBase.Tables.Add(New t_0045DataTable(ds.Tables("t_0045")))
            End If
            If (Not (ds.Tables("t_0050")) Is Nothing) Then
                MyBase.Tables.Add(New t_0050DataTable(ds.Tables("t_0050")))
            End If
            If (Not (ds.Tables("t_0051")) Is Nothing) Then
                MyBase.Tables.Add(New t_0051DataTable(ds.Tables("t_0051")))
            End If
            If (Not (ds.Tables("t_0055")) Is Nothing) Then
                MyBase.Tables.Add(New t_0055DataTable(ds.Tables("t_0055")))
            End If
            If (Not (ds.Tables("t_0100")) Is Nothing) Then
                MyBase.Tables.Add(New t_0100DataTable(ds.Tables("t_0100")))
            End If
            If (Not (ds.Tables("t_0101")) Is Nothing) Then
                MyBase.Tables.Add(New t_0101DataTable(ds.Tables("t_0101")))
            End If
            If (Not (ds.Tables("t_0102")) Is Nothing) Then
                MyBase.Tables.Add(New t_0102DataTable(ds.Tables("t_0102")))
            End If
            If (Not (ds.Tables("t_0103")) Is Nothing) Then
                MyBase.Tables.Add(New t_0103DataTable(ds.Tables("t_0103")))
            End If
            If (Not (ds.Tables("t_0104")) Is Nothing) Then
                MyBase.Tables.Add(New t_0104DataTable(ds.Tables("t_0104")))
            End If
            If (Not (ds.Tables("t_0105")) Is Nothing) Then
                MyBase.Tables.Add(New t_0105DataTable(ds.Tables("t_0105")))
            End If
            If (Not (ds.Tables("Table_KaisouKihon")) Is Nothing) Then
                MyBase.Tables.Add(New Table_KaisouKihonDataTable(ds.Tables("Table_KaisouKihon")))
            End If
            If (Not (ds.Tables("Table_Kouteihyou")) Is Nothing) Then
                MyBase.Tables.Add(New Table_KouteihyouDataTable(ds.Tables("Table_Kouteihyou")))
            End If
            If (Not (ds.Tables("s_0001")) Is Nothing) Then
                MyBase.Tables.Add(New s_0001DataTable(ds.Tables("s_0001")))
            End If
            If (Not (ds.Tables("Table_KaisouHyo")) Is Nothing) Then
                MyBase.Tables.Add(New Table_KaisouHyoDataTable(ds.Tables("Table_KaisouHyo")))
            End If
            If (Not (ds.Tables("Table_Hyo")) Is Nothing) Then
                MyBase.Tables.Add(New Table_HyoDataTable(ds.Tables("Table_Hyo")))
            End If
            If (Not (ds.Tables("t_0010")) Is Nothing) Then
                MyBase.Tables.Add(New t_0010DataTable(ds.Tables("t_0010")))
            End If
            If (Not (ds.Tables("Table_Card")) Is Nothing) Then
                MyBase.Tables.Add(New Table_cardDataTable(ds.Tables("Table_Card")))
            End If
            If (Not (ds.Tables("Table_Template")) Is Nothing) Then
                MyBase.Tables.Add(New Table_TemplateDataTable(ds.Tables("Table_Template")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablet_0000 = CType(MyBase.Tables("t_0000"),t_0000DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0000) Is Nothing) Then
                Me.tablet_0000.InitVars
            End If
        End If
        Me.tablet_0036 = CType(MyBase.Tables("t_0036"),t_0036DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0036) Is Nothing) Then
                Me.tablet_0036.InitVars
            End If
        End If
        Me.tablet_0030 = CType(MyBase.Tables("t_0030"),t_0030DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0030) Is Nothing) Then
                Me.tablet_0030.InitVars
            End If
        End If
        Me.tablet_0031 = CType(MyBase.Tables("t_0031"),t_0031DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0031) Is Nothing) Then
                Me.tablet_0031.InitVars
            End If
        End If
        Me.tablet_0032 = CType(MyBase.Tables("t_0032"),t_0032DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0032) Is Nothing) Then
                Me.tablet_0032.InitVars
            End If
        End If
        Me.tablet_0020 = CType(MyBase.Tables("t_0020"),t_0020DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0020) Is Nothing) Then
                Me.tablet_0020.InitVars
            End If
        End If
        Me.tablet_0033 = CType(MyBase.Tables("t_0033"),t_0033DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0033) Is Nothing) Then
                Me.tablet_0033.InitVars
            End If
        End If
        Me.tablet_0034 = CType(MyBase.Tables("t_0034"),t_0034DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0034) Is Nothing) Then
                Me.tablet_0034.InitVars
            End If
        End If
        Me.tablet_0035 = CType(MyBase.Tables("t_0035"),t_0035DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0035) Is Nothing) Then
                Me.tablet_0035.InitVars
            End If
        End If
        Me.tablet_0037 = CType(MyBase.Tables("t_0037"),t_0037DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0037) Is Nothing) Then
                Me.tablet_0037.InitVars
            End If
        End If
        Me.tablet_0038 = CType(MyBase.Tables("t_0038"),t_0038DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0038) Is Nothing) Then
                Me.tablet_0038.InitVars
            End If
        End If
        Me.tablet_0040 = CType(MyBase.Tables("t_0040"),t_0040DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0040) Is Nothing) Then
                Me.tablet_0040.InitVars
            End If
        End If
        Me.tablet_0045 = CType(MyBase.Tables("t_0045"),t_0045DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0045) Is Nothing) Then
                Me.tablet_0045.InitVars
            End If
        End If
        Me.tablet_0050 = CType(MyBase.Tables("t_0050"),t_0050DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0050) Is Nothing) Then
                Me.tablet_0050.InitVars
            End If
        End If
        Me.tablet_0051 = CType(MyBase.Tables("t_0051"),t_0051DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0051) Is Nothing) Then
                Me.tablet_0051.InitVars
            End If
        End If
        Me.tablet_0055 = CType(MyBase.Tables("t_0055"),t_0055DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0055) Is Nothing) Then
                Me.tablet_0055.InitVars
            End If
        End If
        Me.tablet_0100 = CType(MyBase.Tables("t_0100"),t_0100DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0100) Is Nothing) Then
                Me.tablet_0100.InitVars
            End If
        End If
        Me.tablet_0101 = CType(MyBase.Tables("t_0101"),t_0101DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0101) Is Nothing) Then
                Me.tablet_0101.InitVars
            End If
        End If
        Me.tablet_0102 = CType(MyBase.Tables("t_0102"),t_0102DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0102) Is Nothing) Then
                Me.tablet_0102.InitVars
            End If
        End If
        Me.tablet_0103 = CType(MyBase.Tables("t_0103"),t_0103DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0103) Is Nothing) Then
                Me.tablet_0103.InitVars
            End If
        End If
        Me.tablet_0104 = CType(MyBase.Tables("t_0104"),t_0104DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0104) Is Nothing) Then
                Me.tablet_0104.InitVars
            End If
        End If
        Me.tablet_0105 = CType(MyBase.Tables("t_0105"),t_0105DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0105) Is Nothing) Then
                Me.tablet_0105.InitVars
            End If
        End If
        Me.tableTable_KaisouKihon = CType(MyBase.Tables("Table_KaisouKihon"),Table_KaisouKihonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_KaisouKihon) Is Nothing) Then
                Me.tableTable_KaisouKihon.InitVars
            End If
        End If
        Me.tableTable_Kouteihyou = CType(MyBase.Tables("Table_Kouteihyou"),Table_KouteihyouDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_Kouteihyou) Is Nothing) Then
                Me.tableTable_Kouteihyou.InitVars
            End If
        End If
        Me.tables_0001 = CType(MyBase.Tables("s_0001"),s_0001DataTable)
        If (initTable = true) Then
            If (Not (Me.tables_0001) Is Nothing) Then
                Me.tables_0001.InitVars
            End If
        End If
        Me.tableTable_KaisouHyo = CType(MyBase.Tables("Table_KaisouHyo"),Table_KaisouHyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_KaisouHyo) Is Nothing) Then
                Me.tableTable_KaisouHyo.InitVars
            End If
        End If
        Me.tableTable_Hyo = CType(MyBase.Tables("Table_Hyo"),Table_HyoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_Hyo) Is Nothing) Then
                Me.tableTable_Hyo.InitVars
            End If
        End If
        Me.tablet_0010 = CType(MyBase.Tables("t_0010"),t_0010DataTable)
        If (initTable = true) Then
            If (Not (Me.tablet_0010) Is Nothing) Then
                Me.tablet_0010.InitVars
            End If
        End If
        Me.tableTable_card = CType(MyBase.Tables("Table_Card"),Table_cardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_card) Is Nothing) Then
                Me.tableTable_card.InitVars
            End If
        End If
        Me.tableTable_Template = CType(MyBase.Tables("Table_Template"),Table_TemplateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTable_Template) Is Nothing) Then
                Me.tableTable_Template.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet_G2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet_G2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablet_0000 = New t_0000DataTable()
        MyBase.Tables.Add(Me.tablet_0000)
        Me.tablet_0036 = New t_0036DataTable()
        MyBase.Tables.Add(Me.tablet_0036)
        Me.tablet_0030 = New t_0030DataTable()
        MyBase.Tables.Add(Me.tablet_0030)
        Me.tablet_0031 = New t_0031DataTable()
        MyBase.Tables.Add(Me.tablet_0031)
        Me.tablet_0032 = New t_0032DataTable()
        MyBase.Tables.Add(Me.tablet_0032)
        Me.tablet_0020 = New t_0020DataTable()
        MyBase.Tables.Add(Me.tablet_0020)
        Me.tablet_0033 = New t_0033DataTable()
        MyBase.Tables.Add(Me.tablet_0033)
        Me.tablet_0034 = New t_0034DataTable()
        MyBase.Tables.Add(Me.tablet_0034)
        Me.tablet_0035 = New t_0035DataTable()
        MyBase.Tables.Add(Me.tablet_0035)
        Me.tablet_0037 = New t_0037DataTable()
        MyBase.Tables.Add(Me.tablet_0037)
        Me.tablet_0038 = New t_0038DataTable()
        MyBase.Tables.Add(Me.tablet_0038)
        Me.tablet_0040 = New t_0040DataTable()
        MyBase.Tables.Add(Me.tablet_0040)
        Me.tablet_0045 = New t_0045DataTable()
        MyBase.Tables.Add(Me.tablet_0045)
        Me.tablet_0050 = New t_0050DataTable()
        MyBase.Tables.Add(Me.tablet_0050)
        Me.tablet_0051 = New t_0051DataTable()
        MyBase.Tables.Add(Me.tablet_0051)
        Me.tablet_0055 = New t_0055DataTable()
        MyBase.Tables.Add(Me.tablet_0055)
        Me.tablet_0100 = New t_0100DataTable()
        MyBase.Tables.Add(Me.tablet_0100)
        Me.tablet_0101 = New t_0101DataTable()
        MyBase.Tables.Add(Me.tablet_0101)
        Me.tablet_0102 = New t_0102DataTable()
        MyBase.Tables.Add(Me.tablet_0102)
        Me.tablet_0103 = New t_0103DataTable()
        MyBase.Tables.Add(Me.tablet_0103)
        Me.tablet_0104 = New t_0104DataTable()
        MyBase.Tables.Add(Me.tablet_0104)
        Me.tablet_0105 = New t_0105DataTable()
        MyBase.Tables.Add(Me.tablet_0105)
        Me.tableTable_KaisouKihon = New Table_KaisouKihonDataTable()
        MyBase.Tables.Add(Me.tableTable_KaisouKihon)
        Me.tableTable_Kouteihyou = New Table_KouteihyouDataTable()
        MyBase.Tables.Add(Me.tableTable_Kouteihyou)
        Me.tables_0001 = New s_0001DataTable()
        MyBase.Tables.Add(Me.tables_0001)
        Me.tableTable_KaisouHyo = New Table_KaisouHyoDataTable()
        MyBase.Tables.Add(Me.tableTable_KaisouHyo)
        Me.tableTable_Hyo = New Table_HyoDataTable()
        MyBase.Tables.Add(Me.tableTable_Hyo)
        Me.tablet_0010 = New t_0010DataTable()
        MyBase.Tables.Add(Me.tablet_0010)
        Me.tableTable_card = New Table_cardDataTable()
        MyBase.Tables.Add(Me.tableTable_card)
        Me.tableTable_Template = New Table_TemplateDataTable()
        MyBase.Tables.Add(Me.tableTable_Template)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0000() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0036() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0030() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0031() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0032() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0020() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0033() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0034() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0035() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0037() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0038() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0040() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0045() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0050() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0051() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0055() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0100() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0101() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0102() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0103() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0104() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0105() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_KaisouKihon() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_Kouteihyou() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializes_0001() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_KaisouHyo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_Hyo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializet_0010() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_card() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTable_Template() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet_G2 = New DataSet_G2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class t_0000DataTable
        Inherits Global.System.Data.TypedTableBase(Of t_0000Row)
        
        Private columnvchlock As Global.System.Data.DataColumn
        
        Private columntin000 As Global.System.Data.DataColumn
        
        Private columnint000 As Global.System.Data.DataColumn
        
        Private columnint001 As Global.System.Data.DataColumn
        
        Private columnint002 As Global.System.Data.DataColumn
        
        Private columnvch010 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "t_0000"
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
        Public ReadOnly Property vchlockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvchlock
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0000RowChanging As t_0000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0000RowChanged As t_0000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0000RowDeleting As t_0000RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event t_0000RowDeleted As t_0000RowChangeEventHandler
        
    End Class
    
End Class
End Namespace
