' Stand-in for SkClasses.Win.SkWinControls (the maker's library, served nowhere): the state of a
' form's controls as a settings string and back, and grid column definitions from the FX database.
Imports System.Collections.Generic
Imports System.Windows.Forms

Namespace SkClasses.Win.SkWinControls
    Public Class skControls
        Public Const NameSeparator As String = "[タブ]" & vbTab & "[タブ]"
        Public Const RecordSeparator As String = "[改行]" & vbCr & "[改行]"

        ''' <summary>
        ''' The state of the form's controls (size, tree selection, check boxes, combo boxes, splitters)
        ''' as records "name[タブ]&lt;TAB&gt;[タブ]value" joined by "[改行]&lt;CR&gt;[改行]"; prm is filled too.
        ''' </summary>
        Public Function getControlPrm(ByVal frm As Form, ByRef prm As String) As String
            Dim records As New List(Of String)
            Dim prefix As String = FormKey(frm)
            records.Add(prefix & NameSeparator & frm.Width & "," & frm.Height)
            For Each ctl As Control In AllControls(frm)
                Dim value As String = Nothing
                If TypeOf ctl Is TreeView Then
                    Dim node As TreeNode = CType(ctl, TreeView).SelectedNode
                    value = If(node Is Nothing, "", node.FullPath)
                ElseIf TypeOf ctl Is CheckBox Then
                    value = CType(ctl, CheckBox).Checked.ToString()
                ElseIf TypeOf ctl Is ComboBox Then
                    value = ctl.Text
                ElseIf TypeOf ctl Is SplitContainer Then
                    value = CType(ctl, SplitContainer).SplitterDistance.ToString()
                End If
                If value IsNot Nothing AndAlso ctl.Name <> "" Then records.Add(prefix & "\" & ctl.Name & NameSeparator & value)
            Next
            prm = String.Join(RecordSeparator, records)
            Return prm
        End Function

        ''' <summary>Puts the values of records named as getControlPrm names them back onto the form's controls.</summary>
        Public Sub setControlPrm(ByVal frm As Form, ByVal dic As Dictionary(Of String, String))
            Dim prefix As String = FormKey(frm)
            Dim value As String = Nothing
            If dic.TryGetValue(prefix, value) Then
                Dim size As String() = value.Split(","c)
                If size.Length = 2 Then frm.Size = New Drawing.Size(CInt(size(0)), CInt(size(1)))
            End If
            For Each ctl As Control In AllControls(frm)
                If Not dic.TryGetValue(prefix & "\" & ctl.Name, value) Then Continue For
                If TypeOf ctl Is TreeView Then
                    Dim tree As TreeView = CType(ctl, TreeView)
                    Dim node As TreeNode = FindNode(tree.Nodes, value, tree.PathSeparator)
                    If node IsNot Nothing Then tree.SelectedNode = node
                ElseIf TypeOf ctl Is CheckBox Then
                    CType(ctl, CheckBox).Checked = Boolean.Parse(value)
                ElseIf TypeOf ctl Is ComboBox Then
                    ctl.Text = value
                ElseIf TypeOf ctl Is SplitContainer Then
                    CType(ctl, SplitContainer).SplitterDistance = CInt(value)
                End If
            Next
        End Sub

        ''' <summary>
        ''' The photo dialog's form: the same control records plus the entries of dic, as records
        ''' "name&lt;TAB&gt;&lt;TAB&gt;value" joined by CR LF TAB CR LF; prm is filled too.
        ''' </summary>
        Public Function getControlPrm(ByVal frm As Form, ByRef prm As String, ByVal dic As Dictionary(Of String, String)) As String
            Dim records As New List(Of String)
            For Each record As String In getControlPrm(frm, "").Split(New String() {RecordSeparator}, StringSplitOptions.None)
                records.Add(record.Replace(NameSeparator, vbTab & vbTab))
            Next
            For Each entry As KeyValuePair(Of String, String) In dic
                records.Add(entry.Key & vbTab & vbTab & entry.Value)
            Next
            prm = String.Join(vbCrLf & vbTab & vbCrLf, records)
            Return prm
        End Function

        ''' <summary>The entries of dic that name no control of the form (the options getControlPrm added), into other.</summary>
        Public Sub setOtherParameter(ByVal frm As Form, ByVal dic As Dictionary(Of String, String), ByRef other As Dictionary(Of String, String))
            Dim prefix As String = FormKey(frm)
            For Each entry As KeyValuePair(Of String, String) In dic
                If entry.Key <> prefix AndAlso Not entry.Key.StartsWith(prefix & "\") Then other(entry.Key) = entry.Value
            Next
        End Sub

        Private Shared Function FormKey(ByVal frm As Form) As String
            Return frm.GetType().FullName.Replace(".", "_")
        End Function

        Private Shared Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
            For Each ctl As Control In parent.Controls
                Yield ctl
                For Each child As Control In AllControls(ctl)
                    Yield child
                Next
            Next
        End Function

        Private Shared Function FindNode(ByVal nodes As TreeNodeCollection, ByVal path As String, ByVal separator As String) As TreeNode
            For Each node As TreeNode In nodes
                If node.FullPath = path Then Return node
                If path.StartsWith(node.FullPath & separator) Then Return FindNode(node.Nodes, path, separator)
            Next
            Return Nothing
        End Function
    End Class

    Public Class skGrid
        ''' <summary>
        ''' Applies the column definitions of the FX database's T_GridRetuTeigi for this system and form
        ''' file to the grid (header, width, order, visibility); a grid with none stays as bound.
        ''' </summary>
        Public Shared Sub GridRetuTeigi_Load(ByVal connectionString As String, ByVal systemID As String, ByVal formFile As String, ByVal grid As DataGridView)
            Dim definitions As New Data.DataTable
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource(connectionString))
                cn.Open()
                Using adapter As New Mono.Data.Sqlite.SqliteDataAdapter("SELECT ColumnName, HeaderText, Width, DisplayIndex, Visible FROM T_GridRetuTeigi WHERE SystemID = @system AND FormFile = @form ORDER BY DisplayIndex", cn)
                    adapter.SelectCommand.Parameters.AddWithValue("@system", systemID)
                    adapter.SelectCommand.Parameters.AddWithValue("@form", formFile)
                    adapter.Fill(definitions)
                End Using
            End Using
            If definitions.Rows.Count = 0 Then Return

            grid.AutoGenerateColumns = False
            grid.Columns.Clear()
            For Each row As Data.DataRow In definitions.Rows
                Dim column As New DataGridViewTextBoxColumn With {
                    .Name = CStr(row("ColumnName")), .DataPropertyName = CStr(row("ColumnName")),
                    .HeaderText = CStr(row("HeaderText")), .Width = CInt(row("Width")), .Visible = CInt(row("Visible")) <> 0}
                grid.Columns.Add(column)
            Next
        End Sub

        ''' <summary>The SQLite file the connection string's Data Source names, |DataDirectory| expanded.</summary>
        Private Shared Function DataSource(ByVal connectionString As String) As String
            Dim builder As New Data.Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim path As Object = ""
            builder.TryGetValue("Data Source", path)
            Dim directory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If directory Is Nothing Then directory = AppDomain.CurrentDomain.BaseDirectory
            Return CStr(path).Replace("|DataDirectory|", directory.TrimEnd("\"c, "/"c) & "/").Replace("\"c, "/"c)
        End Function
    End Class
End Namespace

