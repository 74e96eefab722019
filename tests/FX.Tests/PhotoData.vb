Imports FX

''' <summary>Makes the FJ and FI input: a .csa album with its .Files folder and album database, and a .cdt file.</summary>
Friend Module PhotoData

    ''' <summary>
    ''' album.csa (version 11, photo properties 撮影年月日 and 工種) beside album.Files with Photo, Draft and
    ''' album.mdb: folders 1 全体 > 2 工事, photos P1.JPG (with drawing D1.JPG) to P&lt;photos&gt;.JPG in folder 2.
    ''' </summary>
    Friend Function CreateAlbum(Optional ByVal withFolders As Boolean = True, Optional ByVal photos As Integer = 1) As String
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "fj_" & Guid.NewGuid().ToString("N"))
        Dim files As String = IO.Path.Combine(dir, "album.Files")
        IO.Directory.CreateDirectory(dir)
        Dim csa As String = IO.Path.Combine(dir, "album.csa")
        IO.File.WriteAllText(csa, "<CalStudioAlbum Version=""11.0"" TemplateName=""標準""><AlbumPropertyList><Property Key=""工事名称"" Value=""道路工事"" /></AlbumPropertyList>" &
                                  "<PhotoPropertyList><Property Key=""撮影年月日"" /><Property Key=""工種"" /></PhotoPropertyList></CalStudioAlbum>")
        If Not withFolders Then Return csa
        IO.Directory.CreateDirectory(IO.Path.Combine(files, "Photo"))
        IO.Directory.CreateDirectory(IO.Path.Combine(files, "Draft"))
        TestDatabase.Create(New DataSet_FJ, {"FOLDERT", "PHOTOT", "DRAFTT"}, {
            "INSERT INTO FOLDERT (FolderNo,FolderMei,ParentNo,POrder) VALUES (2,'工事',1,1),(1,'全体',0,1)",
            "INSERT INTO PHOTOT (PhotoNo,FolderNo,PListNo,PhotoFileName,PCol6,PCol7) VALUES " &
                String.Join(",", Enumerable.Range(1, photos).Select(Function(n) String.Format("({0},2,{0},'P{0}.JPG','2026/04/01','土工')", n))),
            "INSERT INTO DRAFTT (DraftNo,PhotoNo,DraftFileName,DCol2,DCol3) VALUES (1,1,'D1.JPG','d1.jpg','参考図1')"}, IO.Path.Combine(files, "album.mdb"))
        Global.My.MySettings.Default.DatabaseConnectionString_FJ = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IO.Path.Combine(files, "album.mdb")
        Return csa
    End Function

    ''' <summary>
    ''' A .cdt file: project 道路工事, one photo P1.JPG, P2.JPG ... of each kind (写真区分, 施工状況 when none is
    ''' given); without CALSMODE when calsMode is False.
    ''' </summary>
    Friend Function CreateCdt(Optional ByVal calsMode As Boolean = True, Optional ByVal kinds As String() = Nothing) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "fi_" & Guid.NewGuid().ToString("N") & ".cdt")
        Dim items As String = String.Concat(If(kinds, {"施工状況"}).Select(Function(kind, n) String.Format(
            "<item><property komoku=""元のファイル名"" Value=""P{0}.JPG"" /><property komoku=""写真ファイルパス"" Value=""PHOTO/PIC"" />" &
            "<property komoku=""写真区分"" Value=""{1}"" /><property komoku=""撮影年月日"" Value=""2026-04-01"" /></item>", n + 1, kind)))
        IO.File.WriteAllText(path, "<CDT><Version " & If(calsMode, "CALSMODE=""1""", "") & " /><Index><property komoku=""工事名称"" Value=""道路工事"" /></Index>" &
                                   "<Photo><group name=""picture"">" & items & "</group></Photo></CDT>")
        Return path
    End Function
End Module
