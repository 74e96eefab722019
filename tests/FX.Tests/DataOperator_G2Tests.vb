' Tests of DataOperator_G2, which shows the frmTreeview_G2 dialog and returns the chosen project's
' XML. Dialogs.AnswerNext queues what the next dialog does (select and open, sort and open, or
' cancel); the tests check the result, the XML and the project number written back, including the
' VB6 entry with a COM dictionary and an MSXML document, the plain tree load and the registry
' check of the installation.
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports FX

Public Class DataOperator_G2Tests

    ''' <summary>
    ''' 選択ID 510 is the seeded template folder holding two files, which the first test counts as two
    ''' ファイル elements.
    ''' </summary>
    Private Shared Function Parameters(ByVal path As String) As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {{"データベースパス", path}, {"XMLタイプ", "LORSANIA"}, {"出力先", "out"}, {"選択ID", "510"}}
    End Function

    ''' <summary>Selects the first project in 工事書類選択 and presses 開く.</summary>
    Private Shared Sub OpenFirstProject(ByVal form As frmTreeview_G2)
        ' The node selected before 開く is clicked decides which project DataGet returns, here 100.
        form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
        form.btnOpen.PerformClick()
    End Sub

    <Fact>
    Public Sub DataGet_ReturnsTheXmlOfTheChosenProject()
        Dim xml As XDocument = Nothing
        Dim dic As Dictionary(Of String, Object) = Parameters(G2Database.Create())
        Dialogs.AnswerNext(Of frmTreeview_G2)(AddressOf OpenFirstProject)

        Assert.True(New DataOperator_G2().DataGet(xml, dic))

        Dim ns As XNamespace = "urn:FX:G2"
        Assert.Equal("100", xml.Root.Element(ns + "工事一覧").Element(ns + "工事").Attribute("属性ID").Value)
        Assert.Equal(100, dic("工事No"))
        Assert.Equal(2, xml.Root.Element(ns + "工事書類テンプレート").Elements(ns + "ファイル").Count())
    End Sub

    <Fact>
    Public Sub DataGet_OpensTheRowChosenInTheSortedGrid()
        Dim dic As Dictionary(Of String, Object) = Parameters(G2Database.Create())
        Dialogs.AnswerNext(Of frmTreeview_G2)(
            Sub(form)
                form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
                ' 明細表示 > なし lists the projects 100 and 110 of the whole tree; sorted by 工事No, 110 comes first.
                form.chxTaisyo.Checked = True
                form.cbxSeparater.Text = "なし"
                ' Row 0 is read after the sort, so the 110 expected below shows that DataGet opens
                ' the row as displayed.
                form.DataGridView1.Sort(form.DataGridView1.Columns("t_0020_int000"), System.ComponentModel.ListSortDirection.Descending)
                form.DataGridView1.CurrentCell = form.DataGridView1.Rows(0).Cells("t_0036_vch001")
                form.btnOpen.PerformClick()
            End Sub)

        Assert.True(New DataOperator_G2().DataGet(Nothing, dic))

        Assert.Equal(110, dic("工事No"))
    End Sub

    <Fact>
    Public Sub DataGet_CancelReturnsFalse()
        Dim xml As XDocument = Nothing
        Dialogs.AnswerNext(Of frmTreeview_G2)(Sub(form) form.btnCancel.PerformClick())

        Assert.False(New DataOperator_G2().DataGet(xml, Parameters(G2Database.Create())))
        ' On cancel the XML argument stays Nothing rather than receiving an empty document.
        Assert.Null(xml)
    End Sub

    <Fact>
    Public Sub DataGet_RejectsAValueOfTheWrongType()
        Dim dic As Dictionary(Of String, Object) = Parameters(G2Database.Create())
        ' A string where an Integer is expected makes DataGet return False, unlike a missing key,
        ' which throws.
        dic("工事No") = "100"

        Assert.False(New DataOperator_G2().DataGet(Nothing, dic))
    End Sub

    <Fact>
    Public Sub DataGet_ThrowsForAMissingKey()
        ' Only データベースパス is given, and the exception message is expected to name XMLタイプ.
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", ""}}

        Dim ex As ArgumentException = Assert.Throws(Of ArgumentException)(Function() New DataOperator_G2().DataGet(Nothing, dic))
        Assert.Contains("XMLタイプ", ex.Message)
    End Sub

    <Fact>
    Public Sub DataGetVB6_HandsBackTheXmlAndTheChosenProject()
        ' The VB6 entry takes a COM Scripting.Dictionary, so the same parameters are copied into
        ' one key by key.
        Dim sdic As New Scripting.Dictionary
        For Each pair In Parameters(G2Database.Create())
            sdic.Add(pair.Key, pair.Value)
        Next
        Dim dom As MSXML2.DOMDocument = Nothing
        Dialogs.AnswerNext(Of frmTreeview_G2)(AddressOf OpenFirstProject)

        Assert.True(New DataOperator_G2().DataGetVB6(dom, sdic))

        ' The result is an MSXML document, so the attribute is looked for in its serialized xml
        ' text.
        Assert.Contains("属性ID=""100""", dom.xml)
        ' The chosen project number is written back into the COM dictionary, as in the .NET entry.
        Assert.Equal(100, sdic.Item("工事No"))
    End Sub

    <Fact>
    Public Sub DataSelectGet_LoadsTheProjectTree()
        Dim ds As DataSet = Nothing

        Assert.True(New DataOperator_G2().DataSelectGet(ds, G2Database.Create()))

        ' Six rows, the same six nodes the DataManager_G2 tree test lists.
        Assert.Equal(6, ds.Tables("Table_KaisouKihon").Rows.Count)
    End Sub

    <Fact>
    Public Sub ApplicationSetUpState_FollowsTheRegistryPath()
        ' Writing under HKEY_LOCAL_MACHINE needs administrator rights, and the registry is shared
        ' by all tests, which run one at a time.
        Const key As String = "HKEY_LOCAL_MACHINE\Software\CalvaNor\書類ﾏｽﾀｰ3"
        Microsoft.Win32.Registry.SetValue(key, "Path", IO.Path.GetTempPath())
        ' An existing folder as Path counts as set up; a new folder named by a GUID, which does
        ' not exist, does not.
        Assert.True(New DataOperator_G2().ApplicationSetUpState())

        Microsoft.Win32.Registry.SetValue(key, "Path", IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString()))
        Assert.False(New DataOperator_G2().ApplicationSetUpState())

        ' With the value deleted the check fails, and no Path value is left behind for later runs.
        Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\CalvaNor\書類ﾏｽﾀｰ3", True).DeleteValue("Path")
        Assert.False(New DataOperator_G2().ApplicationSetUpState())
    End Sub
End Class
