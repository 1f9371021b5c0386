Public Class Frm_About

    Private Sub Frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Info(ParaSet.info_Text.关于)
        Label1.Text = Application.ProductName
        Label2.Text = "V" + Application.ProductVersion
    End Sub
End Class
