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
    Public Class T031TableAdapter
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
            tableMapping.DataSetTable = "T031"
            tableMapping.ColumnMappings.Add("B000", "B000")
            tableMapping.ColumnMappings.Add("L000", "L000")
            tableMapping.ColumnMappings.Add("L001", "L001")
            tableMapping.ColumnMappings.Add("A001", "A001")
            tableMapping.ColumnMappings.Add("A006", "A006")
            tableMapping.ColumnMappings.Add("A007", "A007")
            tableMapping.ColumnMappings.Add("A008", "A008")
            tableMapping.ColumnMappings.Add("L006", "L006")
            tableMapping.ColumnMappings.Add("L007", "L007")
            tableMapping.ColumnMappings.Add("I000", "I000")
            tableMapping.ColumnMappings.Add("I001", "I001")
            tableMapping.ColumnMappings.Add("I002", "I002")
            tableMapping.ColumnMappings.Add("I003", "I003")
            tableMapping.ColumnMappings.Add("I004", "I004")
            tableMapping.ColumnMappings.Add("I005", "I005")
            tableMapping.ColumnMappings.Add("D000", "D000")
            tableMapping.ColumnMappings.Add("D001", "D001")
            tableMapping.ColumnMappings.Add("D010", "D010")
            tableMapping.ColumnMappings.Add("D011", "D011")
            tableMapping.ColumnMappings.Add("D012", "D012")
            tableMapping.ColumnMappings.Add("D013", "D013")
            tableMapping.ColumnMappings.Add("D014", "D014")
            tableMapping.ColumnMappings.Add("D015", "D015")
            tableMapping.ColumnMappings.Add("E010", "E010")
            tableMapping.ColumnMappings.Add("C010", "C010")
            tableMapping.ColumnMappings.Add("C011", "C011")
            tableMapping.ColumnMappings.Add("I010", "I010")
            tableMapping.ColumnMappings.Add("I011", "I011")
            tableMapping.ColumnMappings.Add("L010", "L010")
            tableMapping.ColumnMappings.Add("I015", "I015")
            tableMapping.ColumnMappings.Add("I016", "I016")
            tableMapping.ColumnMappings.Add("I012", "I012")
            tableMapping.ColumnMappings.Add("I013", "I013")
            tableMapping.ColumnMappings.Add("L011", "L011")
            tableMapping.ColumnMappings.Add("I017", "I017")
            tableMapping.ColumnMappings.Add("I018", "I018")
            tableMapping.ColumnMappings.Add("I020", "I020")
            tableMapping.ColumnMappings.Add("I021", "I021")
            tableMapping.ColumnMappings.Add("I022", "I022")
            tableMapping.ColumnMappings.Add("I023", "I023")
            tableMapping.ColumnMappings.Add("I030", "I030")
            tableMapping.ColumnMappings.Add("I031", "I031")
            tableMapping.ColumnMappings.Add("I032", "I032")
            tableMapping.ColumnMappings.Add("I033", "I033")
            tableMapping.ColumnMappings.Add("I040", "I040")
            tableMapping.ColumnMappings.Add("I041", "I041")
            tableMapping.ColumnMappings.Add("I042", "I042")
            tableMapping.ColumnMappings.Add("I043", "I043")
            tableMapping.ColumnMappings.Add("I050", "I050")
            tableMapping.ColumnMappings.Add("I051", "I051")
            tableMapping.ColumnMappings.Add("I052", "I052")
            tableMapping.ColumnMappings.Add("I053", "I053")
            tableMapping.ColumnMappings.Add("I054", "I054")
            tableMapping.ColumnMappings.Add("I055", "I055")
            tableMapping.ColumnMappings.Add("I056", "I056")
            tableMapping.ColumnMappings.Add("I057", "I057")
            tableMapping.ColumnMappings.Add("I058", "I058")
            tableMapping.ColumnMappings.Add("I059", "I059")
            tableMapping.ColumnMappings.Add("I060", "I060")
            tableMapping.ColumnMappings.Add("I061", "I061")
            tableMapping.ColumnMappings.Add("I062", "I062")
            tableMapping.ColumnMappings.Add("I063", "I063")
            tableMapping.ColumnMappings.Add("I064", "I064")
            tableMapping.ColumnMappings.Add("I065", "I065")
            tableMapping.ColumnMappings.Add("I066", "I066")
            tableMapping.ColumnMappings.Add("I067", "I067")
            tableMapping.ColumnMappings.Add("I068", "I068")
            tableMapping.ColumnMappings.Add("I069", "I069")
            tableMapping.ColumnMappings.Add("I070", "I070")
            tableMapping.ColumnMappings.Add("I071", "I071")
            tableMapping.ColumnMappings.Add("I072", "I072")
            tableMapping.ColumnMappings.Add("I073", "I073")
            tableMapping.ColumnMappings.Add("I074", "I074")
            tableMapping.ColumnMappings.Add("I075", "I075")
            tableMapping.ColumnMappings.Add("I076", "I076")
            tableMapping.ColumnMappings.Add("I077", "I077")
            tableMapping.ColumnMappings.Add("I078", "I078")
            tableMapping.ColumnMappings.Add("I079", "I079")
            tableMapping.ColumnMappings.Add("I080", "I080")
            tableMapping.ColumnMappings.Add("I081", "I081")
            tableMapping.ColumnMappings.Add("I082", "I082")
            tableMapping.ColumnMappings.Add("I083", "I083")
            tableMapping.ColumnMappings.Add("I084", "I084")
            tableMapping.ColumnMappings.Add("I085", "I085")
            tableMapping.ColumnMappings.Add("I086", "I086")
            tableMapping.ColumnMappings.Add("I087", "I087")
            tableMapping.ColumnMappings.Add("I088", "I088")
            tableMapping.ColumnMappings.Add("I089", "I089")
            tableMapping.ColumnMappings.Add("L020", "L020")
            tableMapping.ColumnMappings.Add("L021", "L021")
            tableMapping.ColumnMappings.Add("L022", "L022")
            tableMapping.ColumnMappings.Add("L023", "L023")
            tableMapping.ColumnMappings.Add("L024", "L024")
            tableMapping.ColumnMappings.Add("L025", "L025")
            tableMapping.ColumnMappings.Add("L026", "L026")
            tableMapping.ColumnMappings.Add("L027", "L027")
            tableMapping.ColumnMappings.Add("L028", "L028")
            tableMapping.ColumnMappings.Add("L029", "L029")
            tableMapping.ColumnMappings.Add("L030", "L030")
            tableMapping.ColumnMappings.Add("L031", "L031")
            tableMapping.ColumnMappings.Add("L032", "L032")
            tableMapping.ColumnMappings.Add("L033", "L033")
            tableMapping.ColumnMappings.Add("L034", "L034")
            tableMapping.ColumnMappings.Add("L035", "L035")
            tableMapping.ColumnMappings.Add("L036", "L036")
            tableMapping.ColumnMappings.Add("L037", "L037")
            tableMapping.ColumnMappings.Add("L038", "L038")
            tableMapping.ColumnMappings.Add("L039", "L039")
            tableMapping.ColumnMappings.Add("A010", "A010")
            tableMapping.ColumnMappings.Add("A011", "A011")
            tableMapping.ColumnMappings.Add("A012", "A012")
            tableMapping.ColumnMappings.Add("A013", "A013")
            tableMapping.ColumnMappings.Add("A014", "A014")
            tableMapping.ColumnMappings.Add("A015", "A015")
            tableMapping.ColumnMappings.Add("A016", "A016")
            tableMapping.ColumnMappings.Add("A017", "A017")
            tableMapping.ColumnMappings.Add("A018", "A018")
            tableMapping.ColumnMappings.Add("A019", "A019")
            tableMapping.ColumnMappings.Add("A020", "A020")
            tableMapping.ColumnMappings.Add("A021", "A021")
            tableMapping.ColumnMappings.Add("A022", "A022")
            tableMapping.ColumnMappings.Add("A023", "A023")
            tableMapping.ColumnMappings.Add("A024", "A024")
            tableMapping.ColumnMappings.Add("A025", "A025")
            tableMapping.ColumnMappings.Add("A026", "A026")
            tableMapping.ColumnMappings.Add("A027", "A027")
            tableMapping.ColumnMappings.Add("A028", "A028")
            tableMapping.ColumnMappings.Add("A029", "A029")
            tableMapping.ColumnMappings.Add("A030", "A030")
            tableMapping.ColumnMappings.Add("A031", "A031")
            tableMapping.ColumnMappings.Add("A032", "A032")
            tableMapping.ColumnMappings.Add("A033", "A033")
            tableMapping.ColumnMappings.Add("A034", "A034")
            tableMapping.ColumnMappings.Add("A035", "A035")
            tableMapping.ColumnMappings.Add("A036", "A036")
            tableMapping.ColumnMappings.Add("A037", "A037")
            tableMapping.ColumnMappings.Add("A038", "A038")
            tableMapping.ColumnMappings.Add("A039", "A039")
            tableMapping.ColumnMappings.Add("A040", "A040")
            tableMapping.ColumnMappings.Add("A041", "A041")
            tableMapping.ColumnMappings.Add("A042", "A042")
            tableMapping.ColumnMappings.Add("A043", "A043")
            tableMapping.ColumnMappings.Add("A044", "A044")
            tableMapping.ColumnMappings.Add("A045", "A045")
            tableMapping.ColumnMappings.Add("A046", "A046")
            tableMapping.ColumnMappings.Add("A047", "A047")
            tableMapping.ColumnMappings.Add("A048", "A048")
            tableMapping.ColumnMappings.Add("A049", "A049")
            tableMapping.ColumnMappings.Add("M010", "M010")
            tableMapping.ColumnMappings.Add("M011", "M011")
            tableMapping.ColumnMappings.Add("M012", "M012")
            tableMapping.ColumnMappings.Add("M013", "M013")
            tableMapping.ColumnMappings.Add("M014", "M014")
            tableMapping.ColumnMappings.Add("M015", "M015")
            tableMapping.ColumnMappings.Add("M020", "M020")
            tableMapping.ColumnMappings.Add("M021", "M021")
            tableMapping.ColumnMappings.Add("M022", "M022")
            tableMapping.ColumnMappings.Add("M023", "M023")
            tableMapping.ColumnMappings.Add("M024", "M024")
            tableMapping.ColumnMappings.Add("M025", "M025")
            tableMapping.ColumnMappings.Add("M030", "M030")
            tableMapping.ColumnMappings.Add("M031", "M031")
            tableMapping.ColumnMappings.Add("M032", "M032")
            tableMapping.ColumnMappings.Add("M033", "M033")
            tableMapping.ColumnMappings.Add("M034", "M034")
            tableMapping.ColumnMappings.Add("M035", "M035")
            tableMapping.ColumnMappings.Add("M100", "M100")
            tableMapping.ColumnMappings.Add("M101", "M101")
            tableMapping.ColumnMappings.Add("M102", "M102")
            tableMapping.ColumnMappings.Add("M103", "M103")
            tableMapping.ColumnMappings.Add("M104", "M104")
            tableMapping.ColumnMappings.Add("M105", "M105")
            tableMapping.ColumnMappings.Add("M106", "M106")
            tableMapping.ColumnMappings.Add("M107", "M107")
            tableMapping.ColumnMappings.Add("M108", "M108")
            tableMapping.ColumnMappings.Add("M109", "M109")
            tableMapping.ColumnMappings.Add("M110", "M110")
            tableMapping.ColumnMappings.Add("M111", "M111")
            tableMapping.ColumnMappings.Add("M112", "M112")
            tableMapping.ColumnMappings.Add("M113", "M113")
            tableMapping.ColumnMappings.Add("M114", "M114")
            tableMapping.ColumnMappings.Add("M115", "M115")
            tableMapping.ColumnMappings.Add("M116", "M116")
            tableMapping.ColumnMappings.Add("M117", "M117")
            tableMapping.ColumnMappings.Add("M118", "M118")
            tableMapping.ColumnMappings.Add("M119", "M119")
            tableMapping.ColumnMappings.Add("M150", "M150")
            tableMapping.ColumnMappings.Add("M151", "M151")
            tableMapping.ColumnMappings.Add("M152", "M152")
            tableMapping.ColumnMappings.Add("M153", "M153")
            tableMapping.ColumnMappings.Add("M154", "M154")
            tableMapping.ColumnMappings.Add("M155", "M155")
            tableMapping.ColumnMappings.Add("M156", "M156")
            tableMapping.ColumnMappings.Add("M157", "M157")
            tableMapping.ColumnMappings.Add("M158", "M158")
            tableMapping.ColumnMappings.Add("M159", "M159")
            tableMapping.ColumnMappings.Add("S010", "S010")
            tableMapping.ColumnMappings.Add("S020", "S020")
            tableMapping.ColumnMappings.Add("S021", "S021")
            tableMapping.ColumnMappings.Add("S022", "S022")
            tableMapping.ColumnMappings.Add("S023", "S023")
            tableMapping.ColumnMappings.Add("S024", "S024")
            tableMapping.ColumnMappings.Add("S030", "S030")
            tableMapping.ColumnMappings.Add("S031", "S031")
            tableMapping.ColumnMappings.Add("S032", "S032")
            tableMapping.ColumnMappings.Add("S033", "S033")
            tableMapping.ColumnMappings.Add("S034", "S034")
            tableMapping.ColumnMappings.Add("S035", "S035")
            tableMapping.ColumnMappings.Add("S036", "S036")
            tableMapping.ColumnMappings.Add("S037", "S037")
            tableMapping.ColumnMappings.Add("S038", "S038")
            tableMapping.ColumnMappings.Add("S039", "S039")
            tableMapping.ColumnMappings.Add("M900", "M900")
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
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT B000, L000, L001, A001, A006, A007, A008, L006, L007, I000, I001, I002, I"& _ 
                "003, I004, I005, D000, D001, D010, D011, D012, D013, D014, D015, E010, C010, C01"& _ 
                "1, I010, I011, L010, I015, I016, I012, I013, L011, I017, I018, I020, I021, I022,"& _ 
                " I023, I030, I031, I032, I033, I040, I041, I042, I043, I050, I051, I052, I053, I"& _ 
                "054, I055, I056, I057, I058, I059, I060, I061, I062, I063, I064, I065, I066, I06"& _ 
                "7, I068, I069, I070, I071, I072, I073, I074, I075, I076, I077, I078, I079, I080,"& _ 
                " I081, I082, I083, I084, I085, I086, I087, I088, I089, L020, L021, L022, L023, L"& _ 
                "024, L025, L026, L027, L028, L029, L030, L031, L032, L033, L034, L035, L036, L03"& _ 
                "7, L038, L039, A010, A011, A012, A013, A014, A015, A016, A017, A018, A019, A020,"& _ 
                " A021, A022, A023, A024, A025, A026, A027, A028, A029, A030, A031, A032, A033, A"& _ 
                "034, A035, A036, A037, A038, A039, A040, A041, A042, A043, A044, A045, A046, A04"& _ 
                "7, A048, A049, M010, M011, M012, M013, M014, M015, M020, M021, M022, M023, M024,"& _ 
                " M025, M030, M031, M032, M033, M034, M035, M100, M101, M102, M103, M104, M105, M"& _ 
                "106, M107, M108, M109, M110, M111, M112, M113, M114, M115, M116, M117, M118, M11"& _ 
                "9, M150, M151, M152, M153, M154, M155, M156, M157, M158, M159, S010, S020, S021,"& _ 
                " S022, S023, S024, S030, S031, S032, S033, S034, S035, S036, S037, S038, S039, M"& _ 
                "900 FROM T031"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT B000, L000, L001, A001, A006, A007, A008, L006, L007, I000, I001, I002, I"& _ 
                "003, I004, I005, D000, D001, D010, D011, D012, D013, D014, D015, E010, C010, C01"& _ 
                "1, I010, I011, L010, I015, I016, I012, I013, L011, I017, I018, I020, I021, I022,"& _ 
                " I023, I030, I031, I032, I033, I040, I041, I042, I043, I050, I051, I052, I053, I"& _ 
                "054, I055, I056, I057, I058, I059, I060, I061, I062, I063, I064, I065, I066, I06"& _ 
                "7, I068, I069, I070, I071, I072, I073, I074, I075, I076, I077, I078, I079, I080,"& _ 
                " I081, I082, I083, I084, I085, I086, I087, I088, I089, L020, L021, L022, L023, L"& _ 
                "024, L025, L026, L027, L028, L029, L030, L031, L032, L033, L034, L035, L036, L03"& _ 
                "7, L038, L039, A010, A011, A012, A013, A014, A015, A016, A017, A018, A019, A020,"& _ 
                " A021, A022, A023, A024, A025, A026, A027, A028, A029, A030, A031, A032, A033, A"& _ 
                "034, A035, A036, A037, A038, A039, A040, A041, A042, A043, A044, A045, A046, A04"& _ 
                "7, A048, A049, M010, M011, M012, M013, M014, M015, M020, M021, M022, M023, M024,"& _ 
                " M025, M030, M031, M032, M033, M034, M035, M100, M101, M102, M103, M104, M105, M"& _ 
                "106, M107, M108, M109, M110, M111, M112, M113, M114, M115, M116, M117, M118, M11"& _ 
                "9, M150, M151, M152, M153, M154, M155, M156, M157, M158, M159, S010, S020, S021,"& _ 
                " S022, S023, S024, S030, S031, S032, S033, S034, S035, S036, S037, S038, S039, M"& _ 
                "900 FROM T031 WHERE (L000 = ?) AND (L001 = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L000", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L000", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L001", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L001", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_GI.T031DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByID(ByVal L000 As Integer, ByVal L001 As Integer) As DataSet_GI.T031DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(L000,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(L001,Integer)
            Dim dataTable As DataSet_GI.T031DataTable = New DataSet_GI.T031DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
