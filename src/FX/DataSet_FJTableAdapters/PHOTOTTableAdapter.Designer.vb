Namespace FX.DataSet_FJTableAdapters
    
    '''<summary>
    '''Provides Fill, GetData, and Update methods.
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class PHOTOTTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "PHOTOT"
            tableMapping.ColumnMappings.Add("PhotoNo", "PhotoNo")
            tableMapping.ColumnMappings.Add("FolderNo", "FolderNo")
            tableMapping.ColumnMappings.Add("PrintFlg", "PrintFlg")
            tableMapping.ColumnMappings.Add("NohinFlg", "NohinFlg")
            tableMapping.ColumnMappings.Add("DigestFlg", "DigestFlg")
            tableMapping.ColumnMappings.Add("PListNo", "PListNo")
            tableMapping.ColumnMappings.Add("PhotoFileName", "PhotoFileName")
            tableMapping.ColumnMappings.Add("PCol1", "PCol1")
            tableMapping.ColumnMappings.Add("PCol2", "PCol2")
            tableMapping.ColumnMappings.Add("PCol3", "PCol3")
            tableMapping.ColumnMappings.Add("PCol4", "PCol4")
            tableMapping.ColumnMappings.Add("PCol5", "PCol5")
            tableMapping.ColumnMappings.Add("PCol6", "PCol6")
            tableMapping.ColumnMappings.Add("PCol7", "PCol7")
            tableMapping.ColumnMappings.Add("PCol8", "PCol8")
            tableMapping.ColumnMappings.Add("PCol9", "PCol9")
            tableMapping.ColumnMappings.Add("PCol10", "PCol10")
            tableMapping.ColumnMappings.Add("PCol11", "PCol11")
            tableMapping.ColumnMappings.Add("PCol12", "PCol12")
            tableMapping.ColumnMappings.Add("PCol13", "PCol13")
            tableMapping.ColumnMappings.Add("PCol14", "PCol14")
            tableMapping.ColumnMappings.Add("PCol15", "PCol15")
            tableMapping.ColumnMappings.Add("PCol16", "PCol16")
            tableMapping.ColumnMappings.Add("PCol17", "PCol17")
            tableMapping.ColumnMappings.Add("PCol18", "PCol18")
            tableMapping.ColumnMappings.Add("PCol19", "PCol19")
            tableMapping.ColumnMappings.Add("PCol20", "PCol20")
            tableMapping.ColumnMappings.Add("PCol21", "PCol21")
            tableMapping.ColumnMappings.Add("PCol22", "PCol22")
            tableMapping.ColumnMappings.Add("PCol23", "PCol23")
            tableMapping.ColumnMappings.Add("PCol24", "PCol24")
            tableMapping.ColumnMappings.Add("PCol25", "PCol25")
            tableMapping.ColumnMappings.Add("PCol26", "PCol26")
            tableMapping.ColumnMappings.Add("PCol27", "PCol27")
            tableMapping.ColumnMappings.Add("PCol28", "PCol28")
            tableMapping.ColumnMappings.Add("PCol29", "PCol29")
            tableMapping.ColumnMappings.Add("PCol30", "PCol30")
            tableMapping.ColumnMappings.Add("PCol31", "PCol31")
            tableMapping.ColumnMappings.Add("PCol32", "PCol32")
            tableMapping.ColumnMappings.Add("PCol33", "PCol33")
            tableMapping.ColumnMappings.Add("PCol34", "PCol34")
            tableMapping.ColumnMappings.Add("PCol35", "PCol35")
            tableMapping.ColumnMappings.Add("PCol36", "PCol36")
            tableMapping.ColumnMappings.Add("PCol37", "PCol37")
            tableMapping.ColumnMappings.Add("PCol38", "PCol38")
            tableMapping.ColumnMappings.Add("PCol39", "PCol39")
            tableMapping.ColumnMappings.Add("PCol40", "PCol40")
            tableMapping.ColumnMappings.Add("NewPageFlg", "NewPageFlg")
            tableMapping.ColumnMappings.Add("DaihyoFlg", "DaihyoFlg")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DatabaseConnectionString_FJ
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT PhotoNo, FolderNo, PrintFlg, NohinFlg, DigestFlg, PListNo, PhotoFileName,"& _ 
                " PCol1, PCol2, PCol3, PCol4, PCol5, PCol6, PCol7, PCol8, PCol9, PCol10, PCol11, "& _ 
                "PCol12, PCol13, PCol14, PCol15, PCol16, PCol17, PCol18, PCol19, PCol20, PCol21, "& _ 
                "PCol22, PCol23, PCol24, PCol25, PCol26, PCol27, PCol28, PCol29, PCol30, PCol31, "& _ 
                "PCol32, PCol33, PCol34, PCol35, PCol36, PCol37, PCol38, PCol39, PCol40, NewPageF"& _ 
                "lg, DaihyoFlg FROM PHOTOT ORDER BY PhotoNo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet_FJ.PHOTOTDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet_FJ.PHOTOTDataTable = New DataSet_FJ.PHOTOTDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
