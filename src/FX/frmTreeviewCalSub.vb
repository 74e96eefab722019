Imports System.Runtime.InteropServices
Imports SkClasses

Namespace FX
Public Class frmTreeviewCalSub

   Private Declare Function SetWindowPos Lib "user32" (ByVal hWnd As Long, _
    ByVal hWndInsertAfter As Long, _
    ByVal X As Long, ByVal Y As Long, _
    ByVal cx As Long, ByVal cy As Long, _
    ByVal wFlags As Long) As Long

   Private Sub Form_Load()
      cmbMode.Visible = False
   End Sub

   ''' <summary>
   ''' Sets up a detail view sorted ascending by the first column's text, with columns 項目 (100 px)
   ''' and 内容 (200 px) plus a third header with no text and default width. Columns are appended, so
   ''' calling this twice duplicates them.
   ''' </summary>
   Public Sub InitializeListView()
      'ビュー
      ListView1.FullRowSelect = True
      ListView1.GridLines = True
      ListView1.Sorting = Windows.Forms.SortOrder.Ascending
      ListView1.View = Windows.Forms.View.Details
      'カラムヘッダの設定
      Dim columnHeader0 As New System.Windows.Forms.ColumnHeader
      Dim columnHeader1 As New System.Windows.Forms.ColumnHeader
      Dim columnHeader2 As New System.Windows.Forms.ColumnHeader
      '列幅
      columnHeader0.Text = "項目"
      columnHeader0.Width = 100
      columnHeader1.Text = "内容"
      columnHeader1.Width = 200
      '追加表示
      Dim columnHeaders() As System.Windows.Forms.ColumnHeader = _
          New System.Windows.Forms.ColumnHeader() {columnHeader0, columnHeader1, columnHeader2}
      ListView1.Columns.AddRange(columnHeaders)
   End Sub

   ''' <summary>
   ''' Replaces the button captions with 32x32 icons that GetImage_FX loads into the image list.
   ''' Each icon is looked up by key, and a key not in the list yields Nothing, which leaves that
   ''' button blank.
   ''' </summary>
   Public Sub InitializeBottom()
      Dim c As New SkClasses.Common.SkImage.SkImage

      Dim buttonIcons As New System.Windows.Forms.ImageList()
      buttonIcons.ImageSize = New Size(32, 32)

      c.GetImage_FX(buttonIcons)

      btnKakudai.Text = ""
      btnSyuksyou.Text = ""
      btnKaiten90.Text = ""
      btnKaiten180.Text = ""
      btnKaiten270.Text = ""
      btnFill.Text = ""

      ' Assign each of the button images from our ImageList.
      btnKakudai.Image = buttonIcons.Images("ZoomIn")
      btnSyuksyou.Image = buttonIcons.Images("ZoomOut")
      btnKaiten90.Image = buttonIcons.Images("Kaiten90")
      btnKaiten180.Image = buttonIcons.Images("Kaiten180")
      btnKaiten270.Image = buttonIcons.Images("Kaiten270")
      btnFill.Image = buttonIcons.Images("motosize")
   End Sub
   ''' <summary>
   ''' Appends six display modes and selects 属性 by its text; calling it again duplicates the items.
   ''' </summary>
   Friend Sub setcbxMode()
      cmbMode.Items.Add("属性")
      cmbMode.Items.Add("写真")
      cmbMode.Items.Add("両方(縦1)")
      cmbMode.Items.Add("両方(横1)")
      cmbMode.Items.Add("両方(縦2)")
      cmbMode.Items.Add("両方(横2)")
      cmbMode.Text = "属性"
   End Sub
   ''' <summary>
   ''' Only a user close is cancelled, with a message pointing to the photo screen's checkbox. Every
   ''' other reason falls through, so owner, application, task manager and shutdown closes still
   ''' proceed. This pairs with the CS_NOCLOSE class style that hides the close button.
   ''' </summary>
   Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
      Select Case e.CloseReason
         Case CloseReason.ApplicationExitCall
         Case CloseReason.FormOwnerClosing
         Case CloseReason.MdiFormClosing
         Case CloseReason.TaskManagerClosing
         Case CloseReason.UserClosing
            MessageBox.Show("フォームの「閉じる」ボタンではこのwindowを閉じることができません。" & vbCrLf & "写真表示画面上部の「□詳細画面を表示」のチェックを外して、このwindowを閉じてください。")
            e.Cancel = True
         Case CloseReason.WindowsShutDown
         Case CloseReason.None
      End Select
   End Sub
   ''' <summary>
   ''' Returns the splitter position as a fraction of the form's height, not the container's,
   ''' converted to a string. For example, a distance of 188 on a form 470 high gives "0.4".
   ''' </summary>
   Public Function getSplitDistance() As String
      Dim RituDistance As String
      Dim SplitDistance As Integer

      SplitDistance = SplitContainer1.SplitterDistance
      RituDistance = (SplitDistance / Me.Height)   '比率を保存

      getSplitDistance = RituDistance
   End Function

   ''' <summary>
   ''' The string is converted implicitly and multiplied by the current form height; the product is
   ''' rounded when assigned. For example, a height of 500 with "0.4" gives a distance of 200.
   ''' </summary>
   Public Sub setSplitDistance(ByRef strDistanceRitu As String)
      SplitContainer1.SplitterDistance = Me.Height * strDistanceRitu
   End Sub

   ''' <summary>
   ''' Draws a 2x magnifier into Picture1 while the left button is held. It works on a copy of the
   ''' shown image, which is disposed after each move.
   ''' </summary>
   Private Sub PimageKakudai_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PimageKakudai.MouseMove

      If e.Button <> Windows.Forms.MouseButtons.Left Then
         Exit Sub
      End If

      Picture1.Visible = True

      If PimageKakudai.Image Is Nothing Then
         Exit Sub
      End If
      Dim _Image As New Bitmap(PimageKakudai.Image)

      Dim _XRitu As Decimal
      Dim _YRitu As Decimal
      Dim dblXAdj As Integer = 0
      Dim dblYAdj As Integer = 0

      'select size
      If (_Image.Height / _Image.Width) > (PimageKakudai.Height / PimageKakudai.Width) Then
         _YRitu = PimageKakudai.Height / _Image.Height
         _XRitu = ((PimageKakudai.Height * (_Image.Width / _Image.Height)) / _Image.Width)

         dblXAdj = (PimageKakudai.Width - (PimageKakudai.Height * (_Image.Width / _Image.Height))) / 2

      Else
         _XRitu = PimageKakudai.Width / _Image.Width
         _YRitu = ((PimageKakudai.Width * (_Image.Height / _Image.Width)) / _Image.Height)

         dblYAdj = (PimageKakudai.Height - (PimageKakudai.Width * (_Image.Height / _Image.Width))) / 2

      End If

      Dim intBairitu As Decimal = 2

      Dim _area As RectangleF
      Dim _dispArea As RectangleF
      ' Maps the cursor back to image pixels and starts the source rectangle there, not centred on
      ' it. With the numbers above, mouse (148,94) maps to (212.8,200), and the 57x52 magnifier
      ' takes about 60.6x55.3 source pixels: twice the on-screen scale.
      _dispArea = New RectangleF((e.X - dblXAdj) / _XRitu, (e.Y - dblYAdj) / _YRitu, (Picture1.Width / _XRitu / intBairitu), (Picture1.Height / _YRitu / intBairitu))


      '描画範囲の指定
      _area = New RectangleF(0, 0, Picture1.Width, Picture1.Height)

      Dim pc As Graphics = Picture1.CreateGraphics
      pc.DrawImage(_Image, _area, _dispArea, GraphicsUnit.Pixel)

      ' Moves the magnifier's top-left corner to the cursor.
      Picture1.Top = e.Y
      Picture1.Left = e.X

      _Image.Dispose()
      pc.Dispose()

   End Sub

   Private Sub PimageKakudai_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PimageKakudai.MouseUp
      Picture1.Visible = False
   End Sub

   ''' <summary>
   ''' Undocks the picture so an explicit size holds; Panel1's AutoScroll then scrolls it. Each
   ''' click grows it by 1.5 while the height is under 3.6 times the panel's. With a panel of 188:
   ''' 188, 282, 423, 634, 951, and then the next click is refused.
   ''' </summary>
   Private Sub btnKakudai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKakudai.Click

      If PimageKakudai.Height < SplitContainer1.Panel1.Height * 1.5 * 1.5 * 1.6 Then
         PimageKakudai.SizeMode = PictureBoxSizeMode.Zoom
         PimageKakudai.Dock = System.Windows.Forms.DockStyle.None
         PimageKakudai.Height = PimageKakudai.Height * 1.5
         PimageKakudai.Width = PimageKakudai.Width * 1.5
      Else
         MessageBox.Show("これ以上拡大できません")
      End If

   End Sub

   ''' <summary>
   ''' Each click shrinks by 1.5 while the height exceeds the panel height divided by 3.15. With
   ''' 188: 125, 83, 55, and then the next click is refused because 55 is below 59.7.
   ''' </summary>
   Private Sub btnSyuksyou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyuksyou.Click
      If PimageKakudai.Height > SplitContainer1.Panel1.Height / 1.5 / 1.5 / 1.4 Then
         PimageKakudai.SizeMode = PictureBoxSizeMode.Zoom
         PimageKakudai.Dock = System.Windows.Forms.DockStyle.None
         PimageKakudai.Height = PimageKakudai.Height / 1.5
         PimageKakudai.Width = PimageKakudai.Width / 1.5
      Else
         MessageBox.Show("これ以上縮小できません")
      End If
   End Sub

   ''' <summary>
   ''' Restores the unrotated source from Picture2, sizes the picture to the panel, then docks it to
   ''' fill.
   ''' </summary>
   Private Sub btnFill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFill.Click

      PimageKakudai.Image = Picture2.Image
      If _rotatedImage IsNot Nothing Then _rotatedImage.Dispose()
      _rotatedImage = Nothing
      PimageKakudai.Dock = System.Windows.Forms.DockStyle.None

      PimageKakudai.Height = SplitContainer1.Panel1.Height
      PimageKakudai.Width = SplitContainer1.Panel1.Width

      PimageKakudai.Dock = System.Windows.Forms.DockStyle.Fill

      Dim ImageSize As New Dictionary(Of String, String)

   End Sub

   ''' <summary>
   ''' Each rotation starts from Picture2's image rather than the shown one, so rotations never
   ''' accumulate: pressing 90 twice still shows 90. The current zoom size is kept.
   ''' </summary>
   Private Sub btnKaiten90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKaiten90.Click

      Dim _Image As New Bitmap(Picture2.Image)
      _Image.RotateFlip(RotateFlipType.Rotate90FlipNone)

      SetRotatedImage(_Image)

   End Sub

   Private Sub btnKaiten180_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKaiten180.Click
      Dim _Image As New Bitmap(Picture2.Image)
      _Image.RotateFlip(RotateFlipType.Rotate180FlipNone)

      SetRotatedImage(_Image)
   End Sub

   Private Sub btnKaiten270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKaiten270.Click
      Dim _Image As New Bitmap(Picture2.Image)
      _Image.RotateFlip(RotateFlipType.Rotate270FlipNone)

      SetRotatedImage(_Image)
   End Sub

   Private _rotatedImage As Bitmap

   Private Sub SetRotatedImage(ByVal newImage As Bitmap)
      Dim oldImage As Bitmap = _rotatedImage
      _rotatedImage = newImage
      PimageKakudai.Image = newImage
      If oldImage IsNot Nothing Then oldImage.Dispose()
   End Sub

End Class
End Namespace
