''' <summary>
''' 写入 FPC615_S05 配置前的警告: 确定继续写入, 取消不写.
''' </summary>
Public Class FrmWarning

    ''' <summary>
    ''' The title and message are localized Info lookups, and the icon is the system warning icon
    ''' converted to a bitmap.
    ''' </summary>
    Private Sub FrmWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Info(ParaSet.info_Text.警告)
        PictureBox1.Image = SystemIcons.Warning.ToBitmap
        Label1.Text = Info(ParaSet.info_Text.确认将配置写入模块_非专业人员请勿操作)
    End Sub
End Class
