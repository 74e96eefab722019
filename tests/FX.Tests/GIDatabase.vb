Imports FX

''' <summary>Makes SQLite files standing for a GI design-book database and its system database.</summary>
Friend Module GIDatabase

    ' Folders 10 (フォルダA) > 11 (サブ); design book 1 in 10 with estimates 0 and 1, design book 2 in 11.
    ' Lines of book 1, estimate 0: 3 (舗装) and 1 (土工) at the top, 2 (掘削) under 1.
    Private ReadOnly Rows As String() = {
        "INSERT INTO T090 (L000,L001,L002,M010) VALUES (10,2,1,'フォルダA'),(11,10,1,'サブ')",
        "INSERT INTO T030 (L000,L001,I000,A021,A022,A010,A011,Y010,Y011,Y012,Y013) VALUES (1,10,0,'道路工事','第1工区','当初','変更1',1,1,0,0),(2,11,0,'橋梁工事','','','',0,0,0,0)",
        "INSERT INTO T031 (L000,L001,M900) VALUES (1,0,'作成日=2026/04/01;'),(1,1,''),(2,0,'')",
        "INSERT INTO T040 (L000,L001,L002,L005,A011,A004,A006,M900,C011,O010) VALUES " &
            "(1,0,3,0,'舗装','B0030','B','',100,2),(1,0,1,0,'土工','AC0010101','A','',10,1),(1,0,2,1,'掘削','AC0020202','A','ｺｰﾄﾞ_編集=AC0020202_採用;',5,3),(1,1,9,0,'変更明細','','','',0,0)",
        "INSERT INTO Data (A000,A001,I000) VALUES ('設計書','',5)"}

    ''' <summary>The design-book database.</summary>
    Friend Function Create() As String
        Return TestDatabase.Create(New DataSet_GI, {"T090", "T030", "T031", "T040", "Data"}, Rows)
    End Function

    ''' <summary>
    ''' A system database with the company data, the GIsys setting pointed at it and the setup
    ''' registry value GIUserDataGet checks set; Nothing removes the registry value.
    ''' </summary>
    Friend Sub UseSystem(ByVal company As String)
        Const key As String = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\ct\setup"
        If company Is Nothing Then
            Microsoft.Win32.Registry.SetValue(key, "path", "")
            Return
        End If
        Dim path As String = TestDatabase.Create(New DataSet_GI, {"T330"}, {String.Format("INSERT INTO T330 (L000,A000,I000,A001,M010) VALUES (1,'',0,'出力会社名','{0}'),(1,'',0,'出力住所','東京都'),(1,'',0,'出力氏名','山田'),(1,'',0,'出力TEL','03'),(1,'',0,'出力FAX','04')", company)})
        Global.My.MySettings.Default.DatabaseConnectionString_GIsys = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path
        Microsoft.Win32.Registry.SetValue(key, "path", IO.Path.GetDirectoryName(path))
    End Sub

    ''' <summary>Points the GI connection setting at the file, as DataOperator_GI.DataSourceSet does.</summary>
    Friend Sub Use(ByVal path As String)
        Global.My.MySettings.Default.DatabaseConnectionString_GI = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path
    End Sub
End Module
