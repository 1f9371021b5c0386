''' <summary>
''' 设置工程师和技术员的密码 (输入两次) 及技术员权限: UserLimit 位0 写入配置, 位1 校准.
''' </summary>
Public Class OperateSet

    Private Sub OperateSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = SysSetting.EngineerPw
        TextBox2.Text = SysSetting.EngineerPw
        TextBox3.Text = SysSetting.UserPw
        TextBox4.Text = SysSetting.UserPw
        ' Bit 0 of UserLimit maps to CheckBox1 and bit 1 to CheckBox2.
        CheckBox1.Checked = BitDataN(SysSetting.UserLimit, 0)
        CheckBox2.Checked = BitDataN(SysSetting.UserLimit, 1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If either pair differs, nothing is saved, including the permissions.
        If TextBox1.Text <> TextBox2.Text Or TextBox3.Text <> TextBox4.Text Then
            MsgBox(Info(ParaSet.info_Text.密码输入不一致), MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
            Exit Sub
        End If
        SysSetting.EngineerPw = TextBox1.Text
        SysSetting.UserPw = TextBox3.Text
        ' UserLimit is rebuilt from the two bits alone: both boxes checked gives 1 + 2 = 3. Any
        ' higher bits held before are not kept.
        SysSetting.UserLimit = IIf(CheckBox1.Checked, 1, 0) + IIf(CheckBox2.Checked, 2, 0)
        ' SaveConfig runs before OK is returned, so the new passwords persist.
        SaveConfig()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
