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
    Public Class Table_KaisouKihonTableAdapter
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
            tableMapping.DataSetTable = "Table_KaisouKihon"
            tableMapping.ColumnMappings.Add("ID1", "ID1")
            tableMapping.ColumnMappings.Add("ID2", "ID2")
            tableMapping.ColumnMappings.Add("ParentID", "ParentID")
            tableMapping.ColumnMappings.Add("Line", "Line")
            tableMapping.ColumnMappings.Add("Kubun", "Kubun")
            tableMapping.ColumnMappings.Add("T090_M010", "T090_M010")
            tableMapping.ColumnMappings.Add("T030_B000", "T030_B000")
            tableMapping.ColumnMappings.Add("T030_L000", "T030_L000")
            tableMapping.ColumnMappings.Add("T030_L001", "T030_L001")
            tableMapping.ColumnMappings.Add("T030_A008", "T030_A008")
            tableMapping.ColumnMappings.Add("T030_I000", "T030_I000")
            tableMapping.ColumnMappings.Add("T030_A010", "T030_A010")
            tableMapping.ColumnMappings.Add("T030_A011", "T030_A011")
            tableMapping.ColumnMappings.Add("T030_A012", "T030_A012")
            tableMapping.ColumnMappings.Add("T030_A013", "T030_A013")
            tableMapping.ColumnMappings.Add("T030_A015", "T030_A015")
            tableMapping.ColumnMappings.Add("T030_A016", "T030_A016")
            tableMapping.ColumnMappings.Add("T030_A017", "T030_A017")
            tableMapping.ColumnMappings.Add("T030_A020", "T030_A020")
            tableMapping.ColumnMappings.Add("T030_A021", "T030_A021")
            tableMapping.ColumnMappings.Add("T030_A022", "T030_A022")
            tableMapping.ColumnMappings.Add("T030_A023", "T030_A023")
            tableMapping.ColumnMappings.Add("T030_A024", "T030_A024")
            tableMapping.ColumnMappings.Add("T030_A025", "T030_A025")
            tableMapping.ColumnMappings.Add("T030_A026", "T030_A026")
            tableMapping.ColumnMappings.Add("T030_A027", "T030_A027")
            tableMapping.ColumnMappings.Add("T030_A028", "T030_A028")
            tableMapping.ColumnMappings.Add("T030_A029", "T030_A029")
            tableMapping.ColumnMappings.Add("T030_A030", "T030_A030")
            tableMapping.ColumnMappings.Add("T030_A031", "T030_A031")
            tableMapping.ColumnMappings.Add("T030_A032", "T030_A032")
            tableMapping.ColumnMappings.Add("T030_A033", "T030_A033")
            tableMapping.ColumnMappings.Add("T030_A034", "T030_A034")
            tableMapping.ColumnMappings.Add("T030_A035", "T030_A035")
            tableMapping.ColumnMappings.Add("T030_C010", "T030_C010")
            tableMapping.ColumnMappings.Add("T030_C011", "T030_C011")
            tableMapping.ColumnMappings.Add("T030_C012", "T030_C012")
            tableMapping.ColumnMappings.Add("T030_C013", "T030_C013")
            tableMapping.ColumnMappings.Add("T030_C014", "T030_C014")
            tableMapping.ColumnMappings.Add("T030_C015", "T030_C015")
            tableMapping.ColumnMappings.Add("T030_D010", "T030_D010")
            tableMapping.ColumnMappings.Add("T030_D011", "T030_D011")
            tableMapping.ColumnMappings.Add("T030_D012", "T030_D012")
            tableMapping.ColumnMappings.Add("T030_D013", "T030_D013")
            tableMapping.ColumnMappings.Add("T030_D014", "T030_D014")
            tableMapping.ColumnMappings.Add("T030_D015", "T030_D015")
            tableMapping.ColumnMappings.Add("T030_D016", "T030_D016")
            tableMapping.ColumnMappings.Add("T030_D017", "T030_D017")
            tableMapping.ColumnMappings.Add("T030_D018", "T030_D018")
            tableMapping.ColumnMappings.Add("T030_D019", "T030_D019")
            tableMapping.ColumnMappings.Add("T030_D020", "T030_D020")
            tableMapping.ColumnMappings.Add("T030_E010", "T030_E010")
            tableMapping.ColumnMappings.Add("T030_I010", "T030_I010")
            tableMapping.ColumnMappings.Add("T030_I011", "T030_I011")
            tableMapping.ColumnMappings.Add("T030_I012", "T030_I012")
            tableMapping.ColumnMappings.Add("T030_I013", "T030_I013")
            tableMapping.ColumnMappings.Add("T030_I014", "T030_I014")
            tableMapping.ColumnMappings.Add("T030_I015", "T030_I015")
            tableMapping.ColumnMappings.Add("T030_I016", "T030_I016")
            tableMapping.ColumnMappings.Add("T030_I017", "T030_I017")
            tableMapping.ColumnMappings.Add("T030_I018", "T030_I018")
            tableMapping.ColumnMappings.Add("T030_I019", "T030_I019")
            tableMapping.ColumnMappings.Add("T030_L010", "T030_L010")
            tableMapping.ColumnMappings.Add("T030_L011", "T030_L011")
            tableMapping.ColumnMappings.Add("T030_L012", "T030_L012")
            tableMapping.ColumnMappings.Add("T030_L013", "T030_L013")
            tableMapping.ColumnMappings.Add("T030_L014", "T030_L014")
            tableMapping.ColumnMappings.Add("T030_L015", "T030_L015")
            tableMapping.ColumnMappings.Add("T030_L020", "T030_L020")
            tableMapping.ColumnMappings.Add("T030_L021", "T030_L021")
            tableMapping.ColumnMappings.Add("T030_L022", "T030_L022")
            tableMapping.ColumnMappings.Add("T030_L023", "T030_L023")
            tableMapping.ColumnMappings.Add("T030_L024", "T030_L024")
            tableMapping.ColumnMappings.Add("T030_L025", "T030_L025")
            tableMapping.ColumnMappings.Add("T030_L026", "T030_L026")
            tableMapping.ColumnMappings.Add("T030_L027", "T030_L027")
            tableMapping.ColumnMappings.Add("T030_L028", "T030_L028")
            tableMapping.ColumnMappings.Add("T030_L029", "T030_L029")
            tableMapping.ColumnMappings.Add("T030_M010", "T030_M010")
            tableMapping.ColumnMappings.Add("T030_M011", "T030_M011")
            tableMapping.ColumnMappings.Add("T030_M012", "T030_M012")
            tableMapping.ColumnMappings.Add("T030_M013", "T030_M013")
            tableMapping.ColumnMappings.Add("T030_M014", "T030_M014")
            tableMapping.ColumnMappings.Add("T030_M015", "T030_M015")
            tableMapping.ColumnMappings.Add("T030_Y010", "T030_Y010")
            tableMapping.ColumnMappings.Add("T030_Y011", "T030_Y011")
            tableMapping.ColumnMappings.Add("T030_Y012", "T030_Y012")
            tableMapping.ColumnMappings.Add("T030_Y013", "T030_Y013")
            tableMapping.ColumnMappings.Add("T030_M900", "T030_M900")
            tableMapping.ColumnMappings.Add("Meisyo", "Meisyo")
            tableMapping.ColumnMappings.Add("T030_A021A022", "T030_A021A022")
            tableMapping.ColumnMappings.Add("T030_A023A024", "T030_A023A024")
            tableMapping.ColumnMappings.Add("T330_M001", "T330_M001")
            tableMapping.ColumnMappings.Add("T330_M002", "T330_M002")
            tableMapping.ColumnMappings.Add("T330_M003", "T330_M003")
            tableMapping.ColumnMappings.Add("T330_M004", "T330_M004")
            tableMapping.ColumnMappings.Add("T330_M005", "T330_M005")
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
            Me._commandCollection(0).CommandText = "SELECT T030.L000 AS ID1, 0 AS ID2, T030.L001 AS ParentID, T030.L000 AS Line, 1 A"& _ 
                "S Kubun, T090.M010 AS T090_M010, T030.B000 AS T030_B000, T030.L000 AS T030_L000,"& _ 
                " T030.L001 AS T030_L001, T030.A008 AS T030_A008, T030.I000 AS T030_I000, T030.A0"& _ 
                "10 AS T030_A010, T030.A011 AS T030_A011, T030.A012 AS T030_A012, T030.A013 AS T0"& _ 
                "30_A013, T030.A015 AS T030_A015, T030.A016 AS T030_A016, T030.A017 AS T030_A017,"& _ 
                " T030.A020 AS T030_A020, T030.A021 AS T030_A021, T030.A022 AS T030_A022, T030.A0"& _ 
                "23 AS T030_A023, T030.A024 AS T030_A024, T030.A025 AS T030_A025, T030.A026 AS T0"& _ 
                "30_A026, T030.A027 AS T030_A027, T030.A028 AS T030_A028, T030.A029 AS T030_A029,"& _ 
                " T030.A030 AS T030_A030, T030.A031 AS T030_A031, T030.A032 AS T030_A032, T030.A0"& _ 
                "33 AS T030_A033, T030.A034 AS T030_A034, T030.A035 AS T030_A035, T030.C010 AS T0"& _ 
                "30_C010, T030.C011 AS T030_C011, T030.C012 AS T030_C012, T030.C013 AS T030_C013,"& _ 
                " T030.C014 AS T030_C014, T030.C015 AS T030_C015, T030.D010 AS T030_D010, T030.D0"& _ 
                "11 AS T030_D011, T030.D012 AS T030_D012, T030.D013 AS T030_D013, T030.D014 AS T0"& _ 
                "30_D014, T030.D015 AS T030_D015, T030.D016 AS T030_D016, T030.D017 AS T030_D017,"& _ 
                " T030.D018 AS T030_D018, T030.D019 AS T030_D019, T030.D020 AS T030_D020, T030.E0"& _ 
                "10 AS T030_E010, T030.I010 AS T030_I010, T030.I011 AS T030_I011, T030.I012 AS T0"& _ 
                "30_I012, T030.I013 AS T030_I013, T030.I014 AS T030_I014, T030.I015 AS T030_I015,"& _ 
                " T030.I016 AS T030_I016, T030.I017 AS T030_I017, T030.I018 AS T030_I018, T030.I0"& _ 
                "19 AS T030_I019, T030.L010 AS T030_L010, T030.L011 AS T030_L011, T030.L012 AS T0"& _ 
                "30_L012, T030.L013 AS T030_L013, T030.L014 AS T030_L014, T030.L015 AS T030_L015,"& _ 
                " T030.L020 AS T030_L020, T030.L021 AS T030_L021, T030.L022 AS T030_L022, T030.L0"& _ 
                "23 AS T030_L023, T030.L024 AS T030_L024, T030.L025 AS T030_L025, T030.L026 AS T0"& _ 
                "30_L026, T030.L027 AS T030_L027, T030.L028 AS T030_L028, T030.L029 AS T030_L029,"& _ 
                " T030.M010 AS T030_M010, T030.M011 AS T030_M011, T030.M012 AS T030_M012, T030.M0"& _ 
                "13 AS T030_M013, T030.M014 AS T030_M014, T030.M015 AS T030_M015, T030.Y010 AS T0"& _ 
                "30_Y010, T030.Y011 AS T030_Y011, T030.Y012 AS T030_Y012, T030.Y013 AS T030_Y013,"& _ 
                " T030.M900 AS T030_M900, NULL AS Meisyo, NULL AS T030_A021A022, NULL AS T030_A02"& _ 
                "3A024, NULL AS T330_M001, NULL AS T330_M002, NULL AS T330_M003, NULL AS T330_M00"& _ 
                "4, NULL AS T330_M005 FROM T030 LEFT JOIN T090 ON T030.L001 = T090.L000 UNION ALL"& _ 
                " SELECT L000 AS ID1, 0 AS ID2, L001 AS ParentID, L002 AS Line, 0 AS Kubun, M010 "& _ 
                "AS T090_M010, NULL AS T030_B000, NULL AS T030_L000, NULL AS T030_L001, NULL AS T"& _ 
                "030_A008, NULL AS T030_I000, NULL AS T030_A010, NULL AS T030_A011, NULL AS T030_"& _ 
                "A012, NULL AS T030_A013, NULL AS T030_A015, NULL AS T030_A016, NULL AS T030_A017"& _ 
                ", NULL AS T030_A020, NULL AS T030_A021, NULL AS T030_A022, NULL AS T030_A023, NU"& _ 
                "LL AS T030_A024, NULL AS T030_A025, NULL AS T030_A026, NULL AS T030_A027, NULL A"& _ 
                "S T030_A028, NULL AS T030_A029, NULL AS T030_A030, NULL AS T030_A031, NULL AS T0"& _ 
                "30_A032, NULL AS T030_A033, NULL AS T030_A034, NULL AS T030_A035, NULL AS T030_C"& _ 
                "010, NULL AS T030_C011, NULL AS T030_C012, NULL AS T030_C013, NULL AS T030_C014,"& _ 
                " NULL AS T030_C015, NULL AS T030_D010, NULL AS T030_D011, NULL AS T030_D012, NUL"& _ 
                "L AS T030_D013, NULL AS T030_D014, NULL AS T030_D015, NULL AS T030_D016, NULL AS"& _ 
                " T030_D017, NULL AS T030_D018, NULL AS T030_D019, NULL AS T030_D020, NULL AS T03"& _ 
                "0_E010, NULL AS T030_I010, NULL AS T030_I011, NULL AS T030_I012, NULL AS T030_I0"& _ 
                "13, NULL AS T030_I014, NULL AS T030_I015, NULL AS T030_I016, NULL AS T030_I017, "& _ 
                "NULL AS T030_I018, NULL AS T030_I019, NULL AS T030_L010, NULL AS T030_L011, NULL"& _ 
                " AS T030_L012, NULL AS T030_L013, NULL AS T030_L014, NULL AS T030_L015, NULL AS "& _ 
                "T030_L020, NULL AS T030_L021, NULL AS T030_L022, NULL AS T030_L023, NULL AS T030"& _ 
                "_L024, NULL AS T030_L025, NULL AS T030_L026, NULL AS T030_L027, NULL AS T030_L02"& _ 
                "8, NULL AS T030_L029, NULL AS T030_M010, NULL AS T030_M011, NULL AS T030_M012, N"& _ 
                "ULL AS T030_M013, NULL AS T030_M014, NULL AS T030_M015, NULL AS T030_Y010, NULL "& _ 
                "AS T030_Y011, NULL AS T030_Y012, NULL AS T030_Y013, NULL AS T030_M900, NULL AS M"& _ 
                "eisyo, NULL AS T030_A021A022, NULL AS T030_A023A024, NULL AS T330_M001, NULL AS "& _ 
                "T330_M002, NULL AS T330_M003, NULL AS T330_M004, NULL AS T330_M005 FROM T090"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT T030.L000 AS ID1, 0 AS ID2, T030.L001 AS ParentID, T030.L000 AS Line, 1 A"& _ 
                "S Kubun, T090.M010 AS T090_M010, T030.B000 AS T030_B000, T030.L000 AS T030_L000,"& _ 
                " T030.L001 AS T030_L001, T030.A008 AS T030_A008, T030.I000 AS T030_I000, T030.A0"& _ 
                "10 AS T030_A010, T030.A011 AS T030_A011, T030.A012 AS T030_A012, T030.A013 AS T0"& _ 
                "30_A013, T030.A015 AS T030_A015, T030.A016 AS T030_A016, T030.A017 AS T030_A017,"& _ 
                " T030.A020 AS T030_A020, T030.A021 AS T030_A021, T030.A022 AS T030_A022, T030.A0"& _ 
                "23 AS T030_A023, T030.A024 AS T030_A024, T030.A025 AS T030_A025, T030.A026 AS T0"& _ 
                "30_A026, T030.A027 AS T030_A027, T030.A028 AS T030_A028, T030.A029 AS T030_A029,"& _ 
                " T030.A030 AS T030_A030, T030.A031 AS T030_A031, T030.A032 AS T030_A032, T030.A0"& _ 
                "33 AS T030_A033, T030.A034 AS T030_A034, T030.A035 AS T030_A035, T030.C010 AS T0"& _ 
                "30_C010, T030.C011 AS T030_C011, T030.C012 AS T030_C012, T030.C013 AS T030_C013,"& _ 
                " T030.C014 AS T030_C014, T030.C015 AS T030_C015, T030.D010 AS T030_D010, T030.D0"& _ 
                "11 AS T030_D011, T030.D012 AS T030_D012, T030.D013 AS T030_D013, T030.D014 AS T0"& _ 
                "30_D014, T030.D015 AS T030_D015, T030.D016 AS T030_D016, T030.D017 AS T030_D017,"& _ 
                " T030.D018 AS T030_D018, T030.D019 AS T030_D019, T030.D020 AS T030_D020, T030.E0"& _ 
                "10 AS T030_E010, T030.I010 AS T030_I010, T030.I011 AS T030_I011, T030.I012 AS T0"& _ 
                "30_I012, T030.I013 AS T030_I013, T030.I014 AS T030_I014, T030.I015 AS T030_I015,"& _ 
                " T030.I016 AS T030_I016, T030.I017 AS T030_I017, T030.I018 AS T030_I018, T030.I0"& _ 
                "19 AS T030_I019, T030.L010 AS T030_L010, T030.L011 AS T030_L011, T030.L012 AS T0"& _ 
                "30_L012, T030.L013 AS T030_L013, T030.L014 AS T030_L014, T030.L015 AS T030_L015,"& _ 
                " T030.L020 AS T030_L020, T030.L021 AS T030_L021, T030.L022 AS T030_L022, T030.L0"& _ 
                "23 AS T030_L023, T030.L024 AS T030_L024, T030.L025 AS T030_L025, T030.L026 AS T0"& _ 
                "30_L026, T030.L027 AS T030_L027, T030.L028 AS T030_L028, T030.L029 AS T030_L029,"& _ 
                " T030.M010 AS T030_M010, T030.M011 AS T030_M011, T030.M012 AS T030_M012, T030.M0"& _ 
                "13 AS T030_M013, T030.M014 AS T030_M014, T030.M015 AS T030_M015, T030.Y010 AS T0"& _ 
                "30_Y010, T030.Y011 AS T030_Y011, T030.Y012 AS T030_Y012, T030.Y013 AS T030_Y013,"& _ 
                " T030.M900 AS T030_M900, NULL AS Meisyo, NULL AS T030_A021A022, NULL AS T030_A02"& _ 
                "3A024, NULL AS T330_M001, NULL AS T330_M002, NULL AS T330_M003, NULL AS T330_M00"& _ 
                "4, NULL AS T330_M005 FROM T030 LEFT JOIN T090 ON T030.L001 = T090.L000 WHERE (T0"& _ 
                "30.L000 = ?)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("L000", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "L000", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet_GI.Table_KaisouKihonDataTable) As Integer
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
        Public Overloads Overridable Function GetDataBy_T030L000(ByVal L000 As Integer) As DataSet_GI.Table_KaisouKihonDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(L000,Integer)
            Dim dataTable As DataSet_GI.Table_KaisouKihonDataTable = New DataSet_GI.Table_KaisouKihonDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
