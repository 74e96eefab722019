' Tests the photo readers DataManager_FJ (a .csa album with its .Files folder) and DataManager_FI
' (a .cdt file), both given their input through the データベースパス key, plus XmlConverter and
' DataOperator_FJ on their output. DataRead fills Table_Photo as one flat list whose ParentID
' links rebuild the tree, with ID1 numbered in reading order. In these albums, Kubun 0 rows are
' folders, 1 photos, 2 photo attributes, 3 drawings and 4 drawing attributes. DataReadCheck
' returns False with a message box on unusable input, which the tests close through Dialogs.
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports FX

Public Class DataManager_FJTests

    Private Shared Function Rows(ByVal table As DataTable) As String()
        ' Each row becomes Kubun:ID1:ParentID:text, so one string checks its kind, its number and
        ' its parent at once.
        Return table.AsEnumerable().Select(Function(r) String.Format("{0}:{1}:{2}:{3}{4}", r("Kubun"), r("ID1"), r("ParentID"), r("Meisyo"), r("DataName"))).ToArray()
    End Function

    <Fact>
    Public Sub DataRead_FillsFoldersPhotosAndDrawingsInOrder()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateAlbum()}}

        Assert.True(New DataManager_FJ().DataRead(ds, dic))

        ' ID1 runs 1 to 10 in reading order: the two folders, photo 3 in folder 2, its two
        ' attributes from the album's photo property list, drawing 6 under the photo, and drawing
        ' attributes 7 to 10 under the drawing.
        Assert.Equal({"0:1:0:全体", "0:2:1:工事", "1:3:2:P1.JPG", "2:4:3:撮影年月日", "2:5:3:工種", "3:6:3:D1.JPG",
                      "4:7:6:参考図ファイル名", "4:8:6:参考図ファイル日本語名", "4:9:6:参考図タイトル", "4:10:6:付加情報予備"}, Rows(ds.Tables("Table_Photo")))
        ' Row 4 (工種) takes 土工 from the photo's PHOTOT record and row 7 takes 参考図1 from the DRAFTT
        ' record.
        Assert.Equal("土工", ds.Tables("Table_Photo").Rows(4)("DataValue"))
        Assert.Equal("参考図1", ds.Tables("Table_Photo").Rows(7)("DataValue"))
    End Sub

    <Fact>
    Public Sub DataReadCheck_IsFalseWithoutTheAlbumFolder()
        Dim manager As New DataManager_FJ()
        Assert.True(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateAlbum()}}))

        ' Queued before the call because the failing check shows a modal message box that would
        ' otherwise block it.
        Dialogs.CloseNextMessageBox()
        Assert.False(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateAlbum(withFolders:=False)}}))
    End Sub

    <Fact>
    Public Sub DataToXML_FollowsTheFJDefinition()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateAlbum()}, {"XMLタイプ", "LORSANIA"}}
        Call New DataManager_FJ().DataRead(ds, dic)
        Dim xml As XDocument = Nothing

        Assert.True(New XmlConverter("FJ").DataToXML(xml, ds, dic))

        Dim ns As XNamespace = "urn:FX:FJ"
        Dim list As XElement = xml.Root.Element(ns + "写真一覧")
        Assert.Equal({"全体", "工事"}, list.Elements(ns + "フォルダ").Select(Function(e) e.Attribute("名称").Value).ToArray())
        Assert.Equal("P1.JPG", list.Element(ns + "写真").Attribute("ファイル名").Value)
        Assert.Equal("D1.JPG", list.Element(ns + "参考図").Attribute("ファイル名").Value)
        ' Six 属性 elements, as many as the Kubun 2 and 4 rows DataRead gives for this album.
        Assert.Equal(6, list.Elements(ns + "属性").Count())
    End Sub
End Class

Public Class DataManager_FITests

    <Fact>
    Public Sub DataRead_FillsPhotosAndDrawings()
        Dim ds As DataSet = Nothing

        Assert.True(New DataManager_FI().DataRead(ds, New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateCdt()}}))

        Dim photos = ds.Tables("Table_Photo").AsEnumerable().Select(Function(r) String.Format("{0}:{1}:{2}:{3}{4}", r("Kubun"), r("ID1"), r("ParentID"), r("Meisyo"), r("DataName"))).ToArray()
        ' The .cdt gives project 1, kind folder 2, photo 3 named from 元のファイル名, and its other three
        ' properties as attributes 4 to 6.
        Assert.Equal({"0:1:0:道路工事", "0:2:1:施工状況", "1:3:2:P1.JPG", "2:4:3:写真ファイルパス", "2:5:3:写真区分", "2:6:3:撮影年月日"}, photos)
        Assert.Equal("道路工事", ds.Tables("Table_Drawing").Rows(0)("Meisyo"))
    End Sub

    <Fact>
    Public Sub DataRead_PutsEachPhotoKindUnderTheProject()
        Dim ds As DataSet = Nothing

        Assert.True(New DataManager_FI().DataRead(ds, New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateCdt(kinds:={"施工状況", "品質管理"})}}))

        Dim folders = ds.Tables("Table_Photo").Select("Kubun = 0").Select(Function(r) String.Format("{0}:{1}:{2}", r("ID1"), r("ParentID"), r("Meisyo"))).ToArray()
        ' The first kind uses 2, its photo 3 and the photo's attributes 4 to 6, so the second kind
        ' gets 7; both hang from project 1.
        Assert.Equal({"1:0:道路工事", "2:1:施工状況", "7:1:品質管理"}, folders)
    End Sub

    <Fact>
    Public Sub DataReadCheck_IsFalseWithoutCalsMode()
        Dim manager As New DataManager_FI()
        Assert.True(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateCdt()}}))

        Dialogs.CloseNextMessageBox()
        ' CreateCdt without CALSMODE writes an empty Version element, which fails the check with a
        ' message box.
        Assert.False(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateCdt(calsMode:=False)}}))
    End Sub

    <Fact>
    Public Sub DataToXML_FollowsTheFIDefinition()
        Dim ds As DataSet = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateCdt()}, {"XMLタイプ", "LORSANIA"}}
        Call New DataManager_FI().DataRead(ds, dic)
        Dim xml As XDocument = Nothing

        Assert.True(New XmlConverter("FI").DataToXML(xml, ds, dic))

        Dim ns As XNamespace = "urn:FX:FI"
        Assert.Equal("P1.JPG", xml.Root.Element(ns + "写真一覧").Element(ns + "写真").Attribute("ファイル名").Value)
        Assert.Equal("道路工事", xml.Root.Element(ns + "図面一覧").Element(ns + "フォルダ").Attribute("名称").Value)
    End Sub
End Class

Public Class DataOperator_FJTests

    <Fact>
    Public Sub DataGet_AsksForAnotherFileWhenTheAlbumIsMissing()
        Dim csa As String = PhotoData.CreateAlbum(withFolders:=False)
        ' 作成日 carries the .csa creation time; the album folder is missing, so DataGet ends up
        ' asking for another file.
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", csa}, {"XMLタイプ", "LORSANIA"}, {"作成日", IO.File.GetCreationTime(csa)}}
        ' Closes each dialog as it appears: the two messages, then the file dialog, which cancels.
        Dim seen As New List(Of String)
        Dim closeEach As EventHandler = Sub(sender, e)
                                            ' ToArray copies the open forms first because Close
                                            ' changes Application.OpenForms during the loop.
                                            For Each form As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f.Modal).ToArray()
                                                seen.Add(form.GetType().Name)
                                                ' More than three dialogs means the file dialog did
                                                ' not come third, so the test stops with the names
                                                ' seen instead of closing new dialogs without end.
                                                If seen.Count > 3 Then Throw New InvalidOperationException("no file dialog after: " & String.Join(", ", seen))
                                                form.Close()
                                            Next
                                        End Sub
        AddHandler Application.Idle, closeEach
        Try
            ' Cancelling the file dialog makes DataGet return False.
            Assert.False(New DataOperator_FJ().DataGet(Nothing, dic))
        Finally
            ' Removed in Finally, since the handler would otherwise keep closing dialogs in later
            ' tests.
            RemoveHandler Application.Idle, closeEach
        End Try

        Assert.Equal({"MessageBoxForm", "MessageBoxForm", "DialogForm"}, seen)
    End Sub
End Class
