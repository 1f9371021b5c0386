''' <summary>
''' 操作权限: 工程师 OperatePower = 1 (全部权限); 技术员 OperatePower = 1 + UserLimit,
''' UserLimit 位0 写入配置, 位1 校准: 2 写入, 3 校准, 4 写入和校准. 1-5 都可以清除记录.
''' UserLimit = 0 的技术员无权操作. 0 为未输入密码.
''' </summary>
Public Class InPW

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = SysSetting.EngineerPw Then
            OperatePower = 1
        ElseIf TextBox1.Text = SysSetting.UserPw And SysSetting.UserLimit > 0 Then
            OperatePower = 1 + SysSetting.UserLimit
        Else
            MsgBox(Info(ParaSet.info_Text.密码错误或无权操作), MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
            TextBox1.Text = ""
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ' 每次显示都清空; Mono 的 ShowDialog 不复位 DialogResult, 关闭时会返回上一次的结果
    Private Sub InPW_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        TextBox1.Text = ""
        If Me.Visible Then Me.DialogResult = Windows.Forms.DialogResult.None
    End Sub
End Class
