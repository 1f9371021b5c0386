''' <summary>
''' Each time the form is shown, it clears the prior dialog result, sets a localized title and shows
''' the application's name and "V"-prefixed version.
''' </summary>
Public Class Frm_About

    Private Sub Frm_About_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.None     'Mono 的 ShowDialog 不复位上一次的结果
        Me.Text = Info(ParaSet.info_Text.关于)
        Label1.Text = Application.ProductName
        Label2.Text = "V" + Application.ProductVersion
    End Sub
End Class
