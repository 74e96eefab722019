Imports SkClasses.Common

Namespace FX

''' <summary>
''' 親子関係を持つテーブルを階層順に並び替えるクラス
''' </summary>
''' <remarks></remarks>
Public Class KaisoTableHenkan

    ''' <summary>
    ''' Holds the output table of the latest sort; every SortTable overload and KaisoDataTable
    ''' reassigns it, so a second call on the same instance replaces the reference left by the
    ''' first.
    ''' </summary>
    Private tbl_ChangedTable As DataTable

    Public Sub New()
        tbl_ChangedTable = New DataTable
    End Sub

    ''' <summary>
    ''' Checks that the parent column exists, then fills SortedDataTable depth first from the rows
    ''' whose parent equals StartKey. Every visited row gets Kubun, so the source table must have a
    ''' Kubun column. Any failure is rethrown wrapped in a message, with the original exception kept
    ''' as the inner exception.
    ''' </summary>
    Public Function SortTable(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal ViewOrderkey As String, ByVal StartKey As Object, ByVal SortedDataTable As DataTable, ByVal Kubun As Short) As DataTable
        Try
            If Not tbl.Columns.Contains(Oyakey) Then
                Throw New Exception(String.Format("並び替え対象テーブルに列名：{0}は存在しません", Oyakey))
            End If

            tbl_ChangedTable = SortedDataTable
            TableSortSub(tbl, Oyakey, IDkey, ViewOrderkey, StartKey, tbl_ChangedTable, Kubun)

            Return tbl_ChangedTable
        Catch ex As Exception
            Throw New Exception("階層並び替えテーブル取得に失敗しました。" & vbCrLf & ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Clone copies only the schema of tbl, so the rows come back in a new empty table with the
    ''' same columns as the source.
    ''' </summary>
    Public Function SortTable(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal Orderkey As String, ByVal StartKey As Object, ByVal Kubun As Short) As DataTable
        tbl_ChangedTable = tbl.Clone()
        tbl_ChangedTable.Clear()
        SortTable(tbl, Oyakey, IDkey, Orderkey, StartKey, tbl_ChangedTable, Kubun)
        Return tbl_ChangedTable
    End Function

    Public Function SortTable(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal ViewOrderkey As String, ByVal StartKey As Object, ByVal SortedDataTable As DataTable) As DataTable
        Try
            If Not tbl.Columns.Contains(Oyakey) Then
                Throw New Exception(String.Format("並び替え対象テーブルに列名：{0}は存在しません", Oyakey))
            End If

            tbl_ChangedTable = SortedDataTable
            TableSortSub(tbl, Oyakey, IDkey, ViewOrderkey, StartKey, tbl_ChangedTable)

            Return tbl_ChangedTable
        Catch ex As Exception
            Throw New Exception("階層並び替えテーブル取得に失敗しました。" & vbCrLf & ex.Message, ex)
        End Try
    End Function

    Public Function SortTable(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal Orderkey As String, ByVal StartKey As Object) As DataTable
        tbl_ChangedTable = tbl.Clone()
        tbl_ChangedTable.Clear()
        SortTable(tbl, Oyakey, IDkey, Orderkey, StartKey, tbl_ChangedTable)
        Return tbl_ChangedTable
    End Function

    ''' <summary>
    ''' The sorted rows are left in tbl_ChangedTable rather than returned. A failure is rethrown, so
    ''' this returns True or throws.
    ''' </summary>
    Public Function KaisoDataTable(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal Orderkey As String, ByVal StartKey As Object, ByVal Kubun As Short) As Boolean
        Dim blnResult As Boolean = False
        Try
            tbl_ChangedTable = tbl.Clone()
            SortTable(tbl, Oyakey, IDkey, Orderkey, StartKey, tbl_ChangedTable, Kubun)
            blnResult = True
        Catch ex As Exception
            Throw
        End Try
        Return blnResult
    End Function

    ''' <summary>
    ''' Builds a pre-order walk: it selects the children of StartKey, imports each one, and then
    ''' recurses with that row's ID, so every parent is followed directly by its whole subtree. For
    ''' example, with IDs 1 (parent 0, order 1), 2 (parent 0, order 2) and 3 (parent 1, order 1) and
    ''' StartKey 0, the output is 1, 3, 2. Rows whose parent chain never reaches StartKey are not
    ''' output.
    ''' </summary>
    Friend Sub TableSortSub(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal Orderkey As String, ByVal StartKey As Object, ByRef KaisoSortedDataTable As DataTable, ByVal Kubun As Short)
        Dim lngID As Long
        Dim strM032 As String
        Dim rows As EnumerableRowCollection

        Try
            If tbl.Columns.Contains(Orderkey) Then
                ' The query is lazy and runs when the For Each starts. Without an order column,
                ' rows keep their order in the table.
                rows = tbl.AsEnumerable().Where(Function(r) r(Oyakey) = StartKey).OrderBy(Function(r) r(Orderkey))
            Else
                rows = tbl.AsEnumerable().Where(Function(r) r(Oyakey) = StartKey)
            End If

            For Each row As DataRow In rows
                ' When M032 holds A011= or A012= entries, both decoded values are written onto the
                ' source row before ImportRow, so the imported copy has them. Both target columns
                ' must then exist.
                If row.Table.Columns.Contains("T040_M032") AndAlso Not row.IsNull("T040_M032") Then
                    strM032 = CStr(row("T040_M032"))
                    If strM032.Contains("A011=") OrElse strM032.Contains("A012=") Then
                        row("T040_A011") = GetM032名称規格(CStr(row("T040_M032")), "A011")
                        row("T040_A012") = GetM032名称規格(CStr(row("T040_M032")), "A012")
                    End If
                End If

                ' This writes to the source row, so the input table is also changed.
                row("Kubun") = Kubun
                KaisoSortedDataTable.ImportRow(row)
                ' CLng throws for an ID that can't be converted to Long, which stops the whole
                ' sort.
                lngID = CLng(row(IDkey))
                TableSortSub(tbl, Oyakey, IDkey, Orderkey, row(IDkey), KaisoSortedDataTable, Kubun)
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Takes the value that PrmGet returns for strKomoku, with ';' as the separator, and turns the
    ''' bracketed escape tokens back into literal characters. For example, "M10[カンマ]L50" becomes
    ''' "M10,L50", and "[改行]" becomes CRLF.
    ''' </summary>
    Private Function GetM032名称規格(ByVal strM032 As String, ByVal strKomoku As String) As String
        Dim strResult As String
        Dim strValue As String
        Dim clsStringData As New SkClasses.Common.SkStringMath.SkStringData
        Try
            strValue = clsStringData.PrmGet(strM032, strKomoku, ";")
            strValue = strValue.Replace("[イコール]", "=")
            strValue = strValue.Replace("[セミコロン]", ";")
            strValue = strValue.Replace("[カンマ]", ",")
            strValue = strValue.Replace("[改行]", vbCrLf)
            strResult = strValue
        Catch ex As Exception
            Throw
        Finally
            clsStringData = Nothing
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' Same walk as the Friend overload, but it never touches a Kubun column, so it works on tables
    ''' that don't have one.
    ''' </summary>
    Public Sub TableSortSub(ByVal tbl As DataTable, ByVal Oyakey As String, ByVal IDkey As String, ByVal Orderkey As String, ByVal StartKey As Object, ByRef KaisoSortedDataTable As DataTable)
        Dim lngID As Long
        Dim strM032 As String
        Dim rows As EnumerableRowCollection

        Try
            If tbl.Columns.Contains(Orderkey) Then
                rows = tbl.AsEnumerable().Where(Function(r) r(Oyakey) = StartKey).OrderBy(Function(r) r(Orderkey))
            Else
                rows = tbl.AsEnumerable().Where(Function(r) r(Oyakey) = StartKey)
            End If

            For Each row As DataRow In rows
                If row.Table.Columns.Contains("T040_M032") AndAlso Not row.IsNull("T040_M032") Then
                    strM032 = CStr(row("T040_M032"))
                    If strM032.Contains("A011=") OrElse strM032.Contains("A012=") Then
                        row("T040_A011") = GetM032名称規格(CStr(row("T040_M032")), "A011")
                        row("T040_A012") = GetM032名称規格(CStr(row("T040_M032")), "A012")
                    End If
                End If

                KaisoSortedDataTable.ImportRow(row)
                lngID = CLng(row(IDkey))
                TableSortSub(tbl, Oyakey, IDkey, Orderkey, row(IDkey), KaisoSortedDataTable)
            Next
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
End Namespace
