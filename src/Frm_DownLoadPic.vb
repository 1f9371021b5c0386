''' <summary>
''' 开机画面: 打开一张图片, 缩成 132x64 黑白点存入 PicData (8 行字节 x 132 列, 每字节是一列的
''' 8 个竖直点, 位0 在上, 1 为黑), 并置 ComCmd.WritePicture, 下次写入配置时一起写入控制器.
''' </summary>
Public Class Frm_DownLoadPic

    Private Sub Frm_DownLoadPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Redraws from the stored PicData only once a picture has been loaded, so reopening the
        ' page shows the last picture.
        If isLoadPicture Then ShowPicture()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Dlg As New OpenFileDialog
        Dlg.Filter = "Image|*.bmp;*.jpg;*.jpeg;*.png;*.gif"
        If Dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            LoadPicture(Dlg.FileName)
        End If
    End Sub

    Sub LoadPicture(ByVal FileName As String)
        Dim x, y As Integer
        Dim Src As New Bitmap(FileName)
        Dim Pic As New Bitmap(picWidth, picHeight)
        Dim g As Graphics = Graphics.FromImage(Pic)
        g.Clear(Color.White)
        ' Drawing onto a white-cleared bitmap of the target size stretches the source to fill it,
        ' ignoring aspect ratio, and leaves transparent areas white.
        g.DrawImage(Src, 0, 0, picWidth, picHeight)
        g.Dispose()
        Src.Dispose()
        ' The loop below only sets bits, so old dots must be cleared first or they would survive
        ' into the new picture.
        Array.Clear(PicData, 0, PicData.Length)
        For y = 0 To picHeight - 1
            For x = 0 To picWidth - 1
                ' Darker pixels become black dots; for example, a dark pixel at y = 13 sets bit 5
                ' of byte row 1 in its column.
                If Pic.GetPixel(x, y).GetBrightness < 0.5 Then
                    PicData(y \ 8, x) = PicData(y \ 8, x) Or (1 << (y Mod 8))
                End If
            Next
        Next
        Pic.Dispose()
        isLoadPicture = True
        ComCmd.WritePicture = True
        Label1.Text = FileName
        ShowPicture()
    End Sub

    ''' <summary>
    ''' 按 PicData 画出, 每点放大 3 倍.
    ''' </summary>
    Sub ShowPicture()
        Dim x, y As Integer
        Dim bmp As New Bitmap(picWidth * 3, picHeight * 3)
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        For y = 0 To picHeight - 1
            For x = 0 To picWidth - 1
                If BitDataN(PicData(y \ 8, x), y Mod 8) Then g.FillRectangle(Brushes.Black, x * 3, y * 3, 3, 3)
            Next
        Next
        g.Dispose()
        PictureBox1.Image = bmp
    End Sub
End Class
