' Tests of DataManager_G2 against seeded data: the helper installs a fresh database and builds the
' manager, and each test passes the project number (工事No), output folder (出力先) and selected node
' (選択ID), then checks the DataSet tables or the XML that XmlConverter("G2") builds from them.
Imports System.Xml.Linq
Imports FX

Public Class DataManager_G2Tests

    ''' <summary>
    ''' A new database on every call keeps the seed rows that the fixed expected values below depend
    ''' on.
    ''' </summary>
    Private Shared Function Manager() As DataManager_G2
        G2Database.Use(G2Database.Create())
        Return New DataManager_G2()
    End Function

    <Fact>
    Public Sub DataSelectRead_BuildsTheProjectTreeDepthFirst()
        Dim ds As DataSet = Nothing

        Assert.True(Manager().DataSelectRead(ds))

        ' Each row becomes "Kubun/ID1/ParentID", so the whole table order is checked in one
        ' comparison.
        Dim rows = ds.Tables("Table_KaisouKihon").AsEnumerable().Select(Function(r) String.Format("{0}/{1}/{2}", r("Kubun"), r("ID1"), r("ParentID"))).ToArray()
        ' Depth-first order: project 10 is followed by its file 100, then folder 11 with its whole
        ' subtree (110, 13), and only then by 11's sibling folder 12; a breadth-first order would
        ' put 12 right after 11.
        Assert.Equal(New String() {"0/10/0", "1/100/10", "0/11/10", "1/110/11", "0/13/11", "0/12/10"}, rows)
    End Sub

    <Fact>
    Public Sub DataRead_FillsHierarchyCardAndTemplates()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"工事No", 100}, {"出力先", "out"}, {"選択ID", "500"}}

        Assert.True(Manager().DataRead(ds, dic))

        Dim kihon As DataRow = ds.Tables("Table_KaisouKihon").Rows(0)
        Assert.Equal(10, kihon("ID1"))
        Assert.Equal("道路改良工事", kihon("t_0036_vch001"))
        Assert.Equal("国道1号", kihon("t_0036_vch002"))
        ' A field with no seeded value is expected to stay DBNull, not to become an empty string.
        Assert.True(kihon.IsNull("t_0036_vch003"))
        Assert.Equal(#4/1/2026#, kihon("t_0032_dat001"))

        Dim card = ds.Tables("Table_card").AsEnumerable().ToDictionary(Function(r) CStr(r("DataName")), Function(r) CStr(r("DataValue")))
        Assert.Equal("道路改良工事", card("工事名"))
        Assert.Equal("国道1号", card("路線名"))
        ' The card holds text, so the date is compared in its yyyy/MM/dd form, while the hierarchy
        ' table keeps it as a Date.
        Assert.Equal(#4/1/2026#.ToString("yyyy/MM/dd"), card("工期年月日(開始)"))

        Dim templates = ds.Tables("Table_Template").AsEnumerable().Select(Function(r) String.Format("{0}:{1}:{2}:{3}", r("Kubun"), r("ID1"), r("ParentID"), r("file_name"))).ToArray()
        ' Selecting 500 yields its descendants but not 500 itself: folder 510 (Kubun 0, empty file
        ' name) with ParentID 500, then its two files with ParentID 510.
        Assert.Equal(New String() {"0:510:500:", "1:511:510:計画_書.xlsx", "1:512:510:工程表.pdf"}, templates)
        ' A file's path is the output folder joined with its parent folder's name, here out and
        ' 施工計画 for row 1 (file 511).
        Assert.Equal(IO.Path.Combine("out", "施工計画"), ds.Tables("Table_Template").Rows(1)("file_path"))
    End Sub

    <Fact>
    Public Sub DataRead_SelectedFileAloneHasNoGroup()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"工事No", 100}, {"出力先", "out"}, {"選択ID", "512"}}

        Assert.True(Manager().DataRead(ds, dic))

        Dim file As DataRow = ds.Tables("Table_Template").Rows.Cast(Of DataRow).Single()
        ' When the selected ID is a file, it comes back alone with ParentID -1 instead of under a
        ' folder row.
        Assert.Equal(-1, file("ParentID"))
        Assert.Equal("工程表.pdf", file("file_name"))
    End Sub

    <Fact>
    Public Sub DataReadCheck_IsFalseForAnUnknownProject()
        Dim manager As DataManager_G2 = DataManager_G2Tests.Manager()

        ' Project 100 is seeded and 999 is not, so the result follows the data for the same
        ' dictionary shape.
        Assert.True(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"工事No", 100}}))
        Assert.False(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"工事No", 999}}))
    End Sub

    <Fact>
    Public Sub DataToXML_FollowsTheG2Definition()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"工事No", 100}, {"出力先", "out"}, {"選択ID", "500"}, {"XMLタイプ", "LORSANIA"}}
        Manager().DataRead(ds, dic)
        Dim xml As XDocument = Nothing

        Assert.True(New XmlConverter("G2").DataToXML(xml, ds, dic))

        Dim ns As XNamespace = "urn:FX:G2"
        Assert.Equal(ns + "工事書類", xml.Root.Name)
        Dim project As XElement = xml.Root.Element(ns + "工事一覧").Element(ns + "工事")
        ' ID carries the hierarchy's ID1 (10) and 属性ID the project number (100).
        Assert.Equal("10", project.Attribute("ID").Value)
        Assert.Equal("100", project.Attribute("属性ID").Value)
        Assert.Equal("道路改良工事", project.Element(ns + "t_0036_vch001").Value)
        Assert.Equal({"工事名", "路線名", "工期年月日(開始)"}, xml.Root.Element(ns + "工事書類カード").Elements().Select(Function(e) e.Attribute("名前").Value).ToArray())
        ' 名称 differs from file_name: 計画_書.xlsx is listed as 計画/書, with the extension dropped and
        ' the underscore shown as a slash.
        Assert.Equal({"施工計画", "計画/書", "工程表"}, xml.Root.Element(ns + "工事書類テンプレート").Elements().Select(Function(e) e.Attribute("名称").Value).ToArray())
    End Sub
End Class
