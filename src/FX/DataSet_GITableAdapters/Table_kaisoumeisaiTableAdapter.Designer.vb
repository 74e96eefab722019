Namespace FX.DataSet_GITableAdapters
    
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
    Public Class Table_kaisoumeisaiTableAdapter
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
            tableMapping.DataSetTable = "Table_KaisouMeisai"
            tableMapping.ColumnMappings.Add("ID1", "ID1")
            tableMapping.ColumnMappings.Add("ID2", "ID2")
            tableMapping.ColumnMappings.Add("ParentID", "ParentID")
            tableMapping.ColumnMappings.Add("Line", "Line")
            tableMapping.ColumnMappings.Add("Kubun", "Kubun")
            tableMapping.ColumnMappings.Add("T040_B000", "T040_B000")
            tableMapping.ColumnMappings.Add("T040_L000", "T040_L000")
            tableMapping.ColumnMappings.Add("T040_L001", "T040_L001")
            tableMapping.ColumnMappings.Add("T040_L002", "T040_L002")
            tableMapping.ColumnMappings.Add("T040_L005", "T040_L005")
            tableMapping.ColumnMappings.Add("T040_D000", "T040_D000")
            tableMapping.ColumnMappings.Add("T040_I000", "T040_I000")
            tableMapping.ColumnMappings.Add("T040_I001", "T040_I001")
            tableMapping.ColumnMappings.Add("T040_I002", "T040_I002")
            tableMapping.ColumnMappings.Add("T040_A000", "T040_A000")
            tableMapping.ColumnMappings.Add("T040_A001", "T040_A001")
            tableMapping.ColumnMappings.Add("T040_A003", "T040_A003")
            tableMapping.ColumnMappings.Add("T040_A004", "T040_A004")
            tableMapping.ColumnMappings.Add("T040_A006", "T040_A006")
            tableMapping.ColumnMappings.Add("T040_A007", "T040_A007")
            tableMapping.ColumnMappings.Add("T040_A008", "T040_A008")
            tableMapping.ColumnMappings.Add("T040_A010", "T040_A010")
            tableMapping.ColumnMappings.Add("T040_A011", "T040_A011")
            tableMapping.ColumnMappings.Add("T040_A012", "T040_A012")
            tableMapping.ColumnMappings.Add("T040_A013", "T040_A013")
            tableMapping.ColumnMappings.Add("T040_A014", "T040_A014")
            tableMapping.ColumnMappings.Add("T040_A015", "T040_A015")
            tableMapping.ColumnMappings.Add("T040_A016", "T040_A016")
            tableMapping.ColumnMappings.Add("T040_A017", "T040_A017")
            tableMapping.ColumnMappings.Add("T040_A018", "T040_A018")
            tableMapping.ColumnMappings.Add("T040_A019", "T040_A019")
            tableMapping.ColumnMappings.Add("T040_D010", "T040_D010")
            tableMapping.ColumnMappings.Add("T040_D011", "T040_D011")
            tableMapping.ColumnMappings.Add("T040_D012", "T040_D012")
            tableMapping.ColumnMappings.Add("T040_D013", "T040_D013")
            tableMapping.ColumnMappings.Add("T040_C010", "T040_C010")
            tableMapping.ColumnMappings.Add("T040_C012", "T040_C012")
            tableMapping.ColumnMappings.Add("T040_C013", "T040_C013")
            tableMapping.ColumnMappings.Add("T040_C014", "T040_C014")
            tableMapping.ColumnMappings.Add("T040_C015", "T040_C015")
            tableMapping.ColumnMappings.Add("T040_O010", "T040_O010")
            tableMapping.ColumnMappings.Add("T040_C020", "T040_C020")
            tableMapping.ColumnMappings.Add("T040_C030", "T040_C030")
            tableMapping.ColumnMappings.Add("T040_C031", "T040_C031")
            tableMapping.ColumnMappings.Add("T040_C032", "T040_C032")
            tableMapping.ColumnMappings.Add("T040_C033", "T040_C033")
            tableMapping.ColumnMappings.Add("T040_C034", "T040_C034")
            tableMapping.ColumnMappings.Add("T040_C035", "T040_C035")
            tableMapping.ColumnMappings.Add("T040_O030", "T040_O030")
            tableMapping.ColumnMappings.Add("T040_O031", "T040_O031")
            tableMapping.ColumnMappings.Add("T040_O035", "T040_O035")
            tableMapping.ColumnMappings.Add("T040_I010", "T040_I010")
            tableMapping.ColumnMappings.Add("T040_I011", "T040_I011")
            tableMapping.ColumnMappings.Add("T040_I012", "T040_I012")
            tableMapping.ColumnMappings.Add("T040_I013", "T040_I013")
            tableMapping.ColumnMappings.Add("T040_I014", "T040_I014")
            tableMapping.ColumnMappings.Add("T040_I015", "T040_I015")
            tableMapping.ColumnMappings.Add("T040_M010", "T040_M010")
            tableMapping.ColumnMappings.Add("T040_M011", "T040_M011")
            tableMapping.ColumnMappings.Add("T040_M012", "T040_M012")
            tableMapping.ColumnMappings.Add("T040_M013", "T040_M013")
            tableMapping.ColumnMappings.Add("T040_M014", "T040_M014")
            tableMapping.ColumnMappings.Add("T040_M015", "T040_M015")
            tableMapping.ColumnMappings.Add("T040_I020", "T040_I020")
            tableMapping.ColumnMappings.Add("T040_I021", "T040_I021")
            tableMapping.ColumnMappings.Add("T040_I022", "T040_I022")
            tableMapping.ColumnMappings.Add("T040_I023", "T040_I023")
            tableMapping.ColumnMappings.Add("T040_I024", "T040_I024")
            tableMapping.ColumnMappings.Add("T040_I025", "T040_I025")
            tableMapping.ColumnMappings.Add("T040_I026", "T040_I026")
            tableMapping.ColumnMappings.Add("T040_I027", "T040_I027")
            tableMapping.ColumnMappings.Add("T040_I028", "T040_I028")
            tableMapping.ColumnMappings.Add("T040_A020", "T040_A020")
            tableMapping.ColumnMappings.Add("T040_C040", "T040_C040")
            tableMapping.ColumnMappings.Add("T040_O040", "T040_O040")
            tableMapping.ColumnMappings.Add("T040_M100", "T040_M100")
            tableMapping.ColumnMappings.Add("T040_M150", "T040_M150")
            tableMapping.ColumnMappings.Add("T040_A030", "T040_A030")
            tableMapping.ColumnMappings.Add("T040_I030", "T040_I030")
            tableMapping.ColumnMappings.Add("T040_I031", "T040_I031")
            tableMapping.ColumnMappings.Add("T040_I032", "T040_I032")
            tableMapping.ColumnMappings.Add("T040_M030", "T040_M030")
            tableMapping.ColumnMappings.Add("T040_M031", "T040_M031")
            tableMapping.ColumnMappings.Add("T040_M032", "T040_M032")
            tableMapping.ColumnMappings.Add("T040_M033", "T040_M033")
            tableMapping.ColumnMappings.Add("T040_M034", "T040_M034")
            tableMapping.ColumnMappings.Add("T040_I033", "T040_I033")
            tableMapping.ColumnMappings.Add("T040_I034", "T040_I034")
            tableMapping.ColumnMappings.Add("T040_I035", "T040_I035")
            tableMapping.ColumnMappings.Add("T040_A040", "T040_A040")
            tableMapping.ColumnMappings.Add("T040_I040", "T040_I040")
            tableMapping.ColumnMappings.Add("T040_I041", "T040_I041")
            tableMapping.ColumnMappings.Add("T040_I042", "T040_I042")
            tableMapping.ColumnMappings.Add("T040_I043", "T040_I043")
            tableMapping.ColumnMappings.Add("T040_I044", "T040_I044")
            tableMapping.ColumnMappings.Add("T040_I045", "T040_I045")
            tableMapping.ColumnMappings.Add("T040_A050", "T040_A050")
            tableMapping.ColumnMappings.Add("T040_A051", "T040_A051")
            tableMapping.ColumnMappings.Add("T040_A052", "T040_A052")
            tableMapping.ColumnMappings.Add("T040_A053", "T040_A053")
            tableMapping.ColumnMappings.Add("T040_C050", "T040_C050")
            tableMapping.ColumnMappings.Add("T040_C051", "T040_C051")
            tableMapping.ColumnMappings.Add("T040_C052", "T040_C052")
            tableMapping.ColumnMappings.Add("T040_C053", "T040_C053")
            tableMapping.ColumnMappings.Add("T040_I050", "T040_I050")
            tableMapping.ColumnMappings.Add("T040_I051", "T040_I051")
            tableMapping.ColumnMappings.Add("T040_I052", "T040_I052")
            tableMapping.ColumnMappings.Add("T040_I053", "T040_I053")
            tableMapping.ColumnMappings.Add("T040_I054", "T040_I054")
            tableMapping.ColumnMappings.Add("T040_I055", "T040_I055")
            tableMapping.ColumnMappings.Add("T040_S010", "T040_S010")
            tableMapping.ColumnMappings.Add("T040_S030", "T040_S030")
            tableMapping.ColumnMappings.Add("T040_S031", "T040_S031")
            tableMapping.ColumnMappings.Add("T040_S032", "T040_S032")
            tableMapping.ColumnMappings.Add("T040_S033", "T040_S033")
            tableMapping.ColumnMappings.Add("T040_S034", "T040_S034")
            tableMapping.ColumnMappings.Add("T040_S035", "T040_S035")
            tableMapping.ColumnMappings.Add("T040_S036", "T040_S036")
            tableMapping.ColumnMappings.Add("T040_S037", "T040_S037")
            tableMapping.ColumnMappings.Add("T040_S038", "T040_S038")
            tableMapping.ColumnMappings.Add("T040_S039", "T040_S039")
            tableMapping.ColumnMappings.Add("T040_M900", "T040_M900")
            tableMapping.ColumnMappings.Add("C011", "C011")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DatabaseConnectionString_GI
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT L002 AS ID1, 0 AS ID2, L005 AS ParentID, L002 AS Line, 1 AS Kubun, B000 A"& _ 
                "S T040_B000, L000 AS T040_L000, L001 AS T040_L001, L002 AS T040_L002, L005 AS T0"& _ 
                "40_L005, D000 AS T040_D000, I000 AS T040_I000, I001 AS T040_I001, I002 AS T040_I"& _ 
                "002, A000 AS T040_A000, A001 AS T040_A001, A003 AS T040_A003, A004 AS T040_A004,"& _ 
                " A006 AS T040_A006, A007 AS T040_A007, A008 AS T040_A008, A010 AS T040_A010, A01"& _ 
                "1 AS T040_A011, A012 AS T040_A012, A013 AS T040_A013, A014 AS T040_A014, A015 AS"& _ 
                " T040_A015, A016 AS T040_A016, A017 AS T040_A017, A018 AS T040_A018, A019 AS T04"& _ 
                "0_A019, D010 AS T040_D010, D011 AS T040_D011, D012 AS T040_D012, D013 AS T040_D0"& _ 
                "13, C010 AS T040_C010, C012 AS T040_C012, C013 AS T040_C013, C014 AS T040_C014, "& _ 
                "C015 AS T040_C015, O010 AS T040_O010, C020 AS T040_C020, C030 AS T040_C030, C031"& _ 
                " AS T040_C031, C032 AS T040_C032, C033 AS T040_C033, C034 AS T040_C034, C035 AS "& _ 
                "T040_C035, O030 AS T040_O030, O031 AS T040_O031, O035 AS T040_O035, I010 AS T040"& _ 
                "_I010, I011 AS T040_I011, I012 AS T040_I012, I013 AS T040_I013, I014 AS T040_I01"& _ 
                "4, I015 AS T040_I015, M010 AS T040_M010, M011 AS T040_M011, M012 AS T040_M012, M"& _ 
                "013 AS T040_M013, M014 AS T040_M014, M015 AS T040_M015, I020 AS T040_I020, I021 "& _ 
                "AS T040_I021, I022 AS T040_I022, I023 AS T040_I023, I024 AS T040_I024, I025 AS T"& _ 
                "040_I025, I026 AS T040_I026, I027 AS T040_I027, I028 AS T040_I028, A020 AS T040_"& _ 
                "A020, C040 AS T040_C040, O040 AS T040_O040, M100 AS T040_M100, M150 AS T040_M150"& _ 
                ", A030 AS T040_A030, I030 AS T040_I030, I031 AS T040_I031, I032 AS T040_I032, M0"& _ 
                "30 AS T040_M030, M031 AS T040_M031, M032 AS T040_M032, M033 AS T040_M033, M034 A"& _ 
                "S T040_M034, I033 AS T040_I033, I034 AS T040_I034, I035 AS T040_I035, A040 AS T0"& _ 
                "40_A040, I040 AS T040_I040, I041 AS T040_I041, I042 AS T040_I042, I043 AS T040_I"& _ 
                "043, I044 AS T040_I044, I045 AS T040_I045, A050 AS T040_A050, A051 AS T040_A051,"& _ 
                " A052 AS T040_A052, A053 AS T040_A053, C050 AS T040_C050, C051 AS T040_C051, C05"& _ 
                "2 AS T040_C052, C053 AS T040_C053, I050 AS T040_I050, I051 AS T040_I051, I052 AS"& _ 
                " T040_I052, I053 AS T040_I053, I054 AS T040_I054, I055 AS T040_I055, S010 AS T04"& _ 
                "0_S010, S030 AS T040_S030, S031 AS T040_S031, S032 AS T040_S032, S033 AS T040_S0"& _ 
                "33, S034 AS T040_S034, S035 AS T040_S035, S036 AS T040_S036, S037 AS T040_S037, "& _ 
                "S038 AS T040_S038, S039 AS T040_S039, M900 AS T040_M900, C011 AS C011 FROM T040 "& _ 
                "WHERE (L000 = ?) AND (L001 = ?)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L000", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L000", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L001", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L001", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByID(ByVal L000 As Integer, ByVal L001 As Integer) As DataSet_GI.Table_kaisoumeisaiDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(L000,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(L001,Integer)
            Dim dataTable As DataSet_GI.Table_kaisoumeisaiDataTable = New DataSet_GI.Table_kaisoumeisaiDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
