''' <summary>Makes a SQLite file standing for a G2 database: a project tree, attributes, card values and templates.</summary>
Friend Module G2Database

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

    ''' <summary>Creates the file and returns its path.</summary>
    Friend Function Create() As String
        Return TestDatabase.Create(New FX.DataSet_G2, {"t_0000", "t_0020", "t_0030", "t_0031", "t_0032", "t_0033", "t_0034", "t_0035", "t_0036", "t_0037", "t_0038", "t_0010", "s_0001"}, Rows)
    End Function

    ''' <summary>Points the G2 connection setting at the file, as DataOperator_G2.DataSourceSet does.</summary>
    Friend Sub Use(ByVal path As String)
        Global.My.MySettings.Default.DatabaseConnectionString_G2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & path
    End Sub
End Module
