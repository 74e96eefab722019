' Stand-in for SkClasses.Common.SkImage (the maker's library, served nowhere): the image lists
' the trees and menus look up, filled with blank placeholder images under every key they use.
Imports System.Drawing
Imports System.Windows.Forms

Namespace SkClasses.Common.SkImage
    Public Class SkImage
        Private Shared ReadOnly TreeViewKeys As String() = {"folderclose", "FolderClosed", "FolderOpen", "FolderOpen_lightgreen", "Photo", "PhotoSelected", "meisaihyoji", "kaimeisaizennhyouj", "kugirinashi", "oyakaiso", "fullpath", "copy"}
        Private Shared ReadOnly ContextMenuKeys As String() = {"copy", "Save_FloppyDisk", "Delete", "FolderOpen", "meisaihyoji", "kaimeisaizennhyouj", "kugirinashi", "oyakaiso", "fullpath"}

        Private Shared Sub AddBlank(ByVal list As ImageList, ByVal keys As String())
            For Each key As String In keys
                If Not list.Images.ContainsKey(key) Then list.Images.Add(key, New Bitmap(16, 16))
            Next
        End Sub

        ''' <summary>Images of tree nodes and of the tree and grid menus.</summary>
        Public Sub GetImage_TreeView(ByVal list As ImageList)
            AddBlank(list, TreeViewKeys)
        End Sub

        ''' <summary>Button images of the photo dialog's sub-window (zoom, rotation, original size).</summary>
        Public Sub GetImage_FX(ByVal list As ImageList)
            AddBlank(list, New String() {"ZoomIn", "ZoomOut", "Kaiten90", "Kaiten180", "Kaiten270", "motosize"})
        End Sub

        ''' <summary>The image shown for a photo whose file is missing, under "nofile".</summary>
        Public Sub GetImage_FX(ByVal images As System.Collections.Generic.Dictionary(Of String, Object))
            If Not images.ContainsKey("nofile") Then images.Add("nofile", New Bitmap(16, 16))
        End Sub

        ''' <summary>Images of the context menus.</summary>
        Public Sub GetImage_ContextMenu(ByVal list As ImageList)
            AddBlank(list, ContextMenuKeys)
        End Sub
    End Class
End Namespace
