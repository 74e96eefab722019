Imports Mono.Data.Sqlite

''' <summary>Makes a SQLite file standing for a G2 database: a project tree, attributes, card values and templates.</summary>
Friend Module G2Database

    Private ReadOnly Schema As String() = {
        "t_0000:vchlock,tin000,int000,int001,int002,vch010",
        "t_0020:vchlock,tin000,int000,int001,sin000,sin001,sin002,tin010,tin011,tin012,tin013,int010,int011,int012,vch010,vch011,vch012,tex010,tex011,tex012",
        "t_0030:tin000,int000,tin001,int001,tin010", "t_0031:tin000,int000,tin001,int001,mon010",
        "t_0032:tin000,int000,tin001,int001,dat010", "t_0033:tin000,int000,tin001,int001,sin010",
        "t_0034:tin000,int000,tin001,int001,int010", "t_0035:tin000,int000,tin001,int001,ima010",
        "t_0036:tin000,int000,tin001,int001,vch010", "t_0037:tin000,int000,tin001,int001,tex010",
        "t_0038:tin000,int000,tin001,int001,rea010",
        "t_0010:tin000,int000,int001,sin000,sin001,sin002,sin003,sin004,sin010,sin011,tin010,int010,int011,int012,vch010,vch011,vch012,tex010,tex011,dat010,dat020,dat021,dat022,sin020,sin021,sin022,vch021,vch000",
        "s_0001:tin000,int000,int001,int002,int003,sin000,sin010,tin010,vch010,vch020,tex010,tex020,tex021,tex022"}

    ' Projects 10 (本工事) > 11 (工区1) > 13 (細目), 10 > 12 (工区2); attribute 100 of project 10.
    ' Templates of attribute 100: tab 500 > group 510 (施工計画) > files 511, 512.
    Private ReadOnly Rows As String() = {
        "INSERT INTO t_0000 (tin000,int000,int001,int002,vch010) VALUES (1,10,0,1,'本工事'),(1,11,10,1,'工区1'),(1,12,10,2,'工区2'),(1,13,11,1,'細目')",
        "INSERT INTO t_0020 (tin000,int000,int001) VALUES (1,100,10),(1,110,11)",
        "INSERT INTO t_0036 VALUES (1,100,0,1,'道路改良工事'),(1,100,0,2,'国道1号'),(1,110,0,1,'工区1の工事')",
        "INSERT INTO t_0032 VALUES (1,100,0,1,'2026-04-01 00:00:00')",
        "INSERT INTO s_0001 (tin000,int000,int001,int002,vch010,vch020) VALUES (1,36,1,1,'工事名','text'),(1,36,2,2,'路線名','text'),(1,32,1,3,'工期年月日(開始)','imdate')",
        "INSERT INTO t_0010 (tin000,int000,int001,sin000,sin002,sin003,sin020,sin021,vch010,vch012,vch021,vch000) VALUES " &
            "(1,100,500,1,-1,-1,5,0,'書類','','タブ',''),(1,100,510,2,5,-1,0,2,'施工計画','','',''),(1,100,511,3,5,1,0,1,'計画/書','施工計画','','xlsx'),(1,100,512,3,5,2,0,1,'工程表','施工計画','','pdf')"}

    Private Function SqlType(ByVal column As String) As String
        Select Case column.Substring(0, 3)
            Case "tin" : Return "TINYINT"
            Case "sin" : Return "SMALLINT"
            Case "int" : Return "INT"
            Case "mon" : Return "DECIMAL"
            Case "dat" : Return "DATETIME"
            Case "rea" : Return "REAL"
            Case "ima" : Return "BLOB"
            Case Else : Return "TEXT"
        End Select
    End Function

    ''' <summary>Creates the file and returns its path.</summary>
    Friend Function Create() As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "g2_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New SqliteConnection("Data Source=" & path)
            cn.Open()
            For Each table As String In Schema
                Dim parts As String() = table.Split(":"c)
                Execute(cn, "CREATE TABLE " & parts(0) & " (" & String.Join(",", parts(1).Split(","c).Select(Function(c) c & " " & SqlType(c))) & ")")
            Next
            For Each sql As String In Rows
                Execute(cn, sql)
            Next
        End Using
        Return path
    End Function

    Private Sub Execute(ByVal cn As SqliteConnection, ByVal sql As String)
        Using cmd As New SqliteCommand(sql, cn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Points the G2 connection setting at the file, as DataOperator_G2.DataSourceSet does.</summary>
    Friend Sub Use(ByVal path As String)
        Global.My.MySettings.Default.DatabaseConnectionString_G2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & path
    End Sub
End Module
