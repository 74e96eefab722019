Imports SkClasses.Win
Imports FX.DataSet_FJ
Imports FX.DataSet_FI
Imports FX.DataSet_FX
Imports FX.DataSet_Fx.TableSagyouDataTable
Imports SkClasses.Win.SkWinControls
Imports System.Data.SqlClient
Imports SkClasses.Win.SKFileMath
Imports SkCommon = SkClasses.Common
Imports System.Runtime.InteropServices
Namespace FX
Partial Public Class skTreeviewClaClass

    ''' <summary>
    ''' Ｔａｇのチェックが１のとき、データテーブルに書き込む
    ''' </summary>
    ''' <param name="nodX"></param>
    ''' <param name="dt"></param>
    ''' <param name="intID1"></param>
    ''' <remarks></remarks>
    Private Sub TVChktodataTablMake(ByVal nodX As TreeNode, ByRef dt As DataSet_FJ.Table_PhotoDataTable, ByRef intID1 As Integer)

        Dim dt1 As New DataManager_FJ
        Dim dtBun As New DataManager_FI
        Dim parentID = 0   '親ＩＤ
        Dim gyo As Integer = 1
        Dim retu As Integer = 0    '写真項目用
        Dim kubun As Integer = 0
        Dim intBunkatuRow As Integer = 0   '写真レイアウト項目用
        Dim strField As String = ""
        Dim strText As String = ""
        Dim strFname As String = ""
        Dim strPath As String = ""
        Dim listFJ As New Dictionary(Of String, String)   'キーがフィールド,値がテキスト
        ' Only direct children are looped here; deeper levels are reached by the recursive call at
        ' the end of each pass, so rows come out in depth-first tree order.
        For Each nodY As Object In nodX.Nodes
            ' A node adds rows only when its Tag has check set to 1 and a non-empty filepath;
            ' AndAlso skips the filepath lookup when the node is unchecked.
            If skStringData.PrmGet(nodY.Tag, "check") = "1" AndAlso skStringData.PrmGet(nodY.Tag, "filepath") <> "" Then
                ' These are reset for each node so values from the previous child do not carry
                ' into this node's rows.
                parentID = 0
                gyo = 1
                retu = 0
                ' Any value other than 1, including empty, is treated as a photo (kubun 1, layout
                ' item 2); 1 marks a reference drawing (kubun 3, layout item 4).
                If skStringData.PrmGet(nodY.tag, "参考図") <> "1" Then
                    kubun = 1
                    intBunkatuRow = 2
                    ' The drive and colon are added only when fileDrive is not blank, as in the
                    ' reference drawing branch below.
                    If skStringData.PrmGet(nodY.Tag, "fileDrive").Trim <> "" Then
                        ' If fileDrive is D and ParentPath returns x/y, strPath becomes D:x\y.
                        strPath = skStringData.PrmGet(nodY.Tag, "fileDrive") & ":" & Replace(skWinConTV.ParentPath(skStringData.PrmGet(nodY.Tag, "filepath")), "/", "\")
                    Else
                        strPath = Replace(skWinConTV.ParentPath(skStringData.PrmGet(nodY.Tag, "filepath")), "/", "\")
                    End If
                    strFname = skStringData.PrmGet(nodY.tag, "orgFileName")
                    ' Cleared each time so the loop below adds exactly one name row for this node.
                    listFJ.Clear()
                    listFJ.Add("filenameJ_cal", "写真ファイル日本語名")
                Else
                    kubun = 3
                    intBunkatuRow = 4
                    strPath = If(skStringData.PrmGet(nodY.Tag, "fileDrive").Trim <> "", skStringData.PrmGet(nodY.Tag, "fileDrive") & ":", "") & Replace(skWinConTV.ParentPath(skStringData.PrmGet(nodY.Tag, "filepath")), "/", "\")
                    strFname = skStringData.PrmGet(nodY.tag, "FukaFName")
                    listFJ.Clear()
                    listFJ.Add("FukaFnameJ", "参考図ファイル日本語名")

                End If
                ''行追加
                dt1.NewPhotoDataRowAdd(dt, intID1, parentID, 1, retu, kubun, strFname, strPath, "", "")
                ' The name rows take the value of intID1 after the header row is added as their
                ' gyo.
                gyo = intID1
                For Each strField In listFJ.Keys
                    strText = listFJ(strField)
                    ' strFname is reused here to hold the Japanese name read from the Tag under
                    ' the field key.
                    strFname = skStringData.PrmGet(nodY.tag, strField)
                    dt1.NewPhotoDataRowAdd(dt, intID1, parentID, gyo, retu, intBunkatuRow, "", "", strText, strFname)
                    retu += 1
                Next

            End If
            ' A nonzero child count converts to True, so children are walked even when this node
            ' was not checked.
            If nodY.nodes.count Then
                TVChktodataTablMake(nodY, dt, intID1)
            End If
        Next


    End Sub

    Public Structure SNwind
        Public strBunkatu As String
        Public intTate As Integer
        Public intYoko As Integer
        Public intKaishi As Integer
        Public intSoeji As Integer
        Public Sub SetRect(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        End Sub
    End Structure


End Class
End Namespace
