' Stand-in for SkClasses.Win.SkWinControls.skTreeview and skXml (the maker's library, served nowhere):
' the photo dialog's tree helpers (nodes found by their path key, the tree search) and XML attributes.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Windows.Forms

Namespace SkClasses.Win.SkWinControls
    Public Class skTreeview
        Private Const Target As String = "検索対象\"

        ''' <summary>The part of a "/" or "\" separated path before its last segment, "/" separated ("" for one segment).</summary>
        Public Function ParentPath(ByVal path As String) As String
            Dim pos As Integer = path.LastIndexOfAny(New Char() {"/"c, "\"c})
            Return If(pos < 0, "", path.Substring(0, pos).Replace("\"c, "/"c))
        End Function

        ''' <summary>The node under root (root included) whose key, its parent's FullPath and its Name, equals key.</summary>
        Public Function getNodePosition(ByVal root As TreeNode, ByVal key As String) As TreeNode
            Return Walk(root).FirstOrDefault(Function(node) NodeKey(node) = key)
        End Function

        Private Shared Function NodeKey(ByVal node As TreeNode) As String
            Return If(node.Parent Is Nothing, "", node.Parent.FullPath & node.TreeView.PathSeparator) & node.Name
        End Function

        Private Shared Iterator Function Walk(ByVal node As TreeNode) As IEnumerable(Of TreeNode)
            Yield node
            For Each child As TreeNode In node.Nodes
                For Each descendant As TreeNode In Walk(child)
                    Yield descendant
                Next
            Next
        End Function

        ''' <summary>
        ''' The nodes under root whose Tag value of a search target ("検索対象\field" = "対象" in prm; the
        ''' field フォルダー名 is the node text) contains text, in tree order, into results (hit number, node
        ''' key); returns the first hit from start on, else the first hit.
        ''' </summary>
        Public Function TVKensakuResult(ByVal root As TreeNode, ByVal start As TreeNode, ByVal text As String, ByVal results As Dictionary(Of String, String), ByVal prm As Dictionary(Of String, String)) As TreeNode
            Dim fields As List(Of String) = prm.Where(Function(entry) entry.Key.StartsWith(Target) AndAlso entry.Value = "対象").Select(Function(entry) entry.Key.Substring(Target.Length)).ToList()
            Dim data As New SkClasses.Common.SkStringMath.SkStringData
            Dim first As TreeNode = Nothing, fromStart As TreeNode = Nothing, passedStart As Boolean = start Is Nothing
            For Each node As TreeNode In Walk(root)
                If node Is start Then passedStart = True
                If Not fields.Any(Function(field) If(field = "フォルダー名", node.Text, data.PrmGet(CStr(node.Tag), field)).Contains(text)) Then Continue For
                results.Add(results.Count.ToString("000000"), NodeKey(node))
                If first Is Nothing Then first = node
                If passedStart AndAlso fromStart Is Nothing Then fromStart = node
            Next
            Return If(fromStart, first)
        End Function

        ''' <summary>Selects the next (+1) or previous (-1) hit of results from the selected node on.</summary>
        Public Sub TVKensakuMove(ByVal tree As TreeView, ByVal results As Dictionary(Of String, String), ByVal direction As Integer, ByVal prm As Dictionary(Of String, String))
            Dim keys As List(Of String) = results.Values.ToList()
            Dim current As Integer = If(tree.SelectedNode Is Nothing, -1, keys.IndexOf(NodeKey(tree.SelectedNode)))
            Dim nextIndex As Integer = If(current < 0, If(direction > 0, 0, keys.Count - 1), current + direction)
            If nextIndex < 0 OrElse nextIndex >= keys.Count Then Return
            tree.SelectedNode = getNodePosition(tree.Nodes(0), keys(nextIndex))
        End Sub

        ''' <summary>"" when prm marks a search target ("検索対象\field" = "対象"), else the message to show.</summary>
        Public Function TVMenuSentakuCheck(ByVal prm As Dictionary(Of String, String)) As String
            If prm.Any(Function(entry) entry.Key.StartsWith(Target) AndAlso entry.Value = "対象") Then Return ""
            Return "検索対象の項目を選択してください。"
        End Function
    End Class

    Public Class skXml
        ''' <summary>The value of the element's attribute, or defaultValue when it has none.</summary>
        Public Function GetXmlAttrbute(ByVal element As Xml.XmlElement, ByVal name As String, Optional ByVal namespaceURI As String = "", Optional ByVal defaultValue As String = "") As String
            If element Is Nothing OrElse Not element.HasAttribute(name, namespaceURI) Then Return defaultValue
            Return element.GetAttribute(name, namespaceURI)
        End Function
    End Class
End Namespace
