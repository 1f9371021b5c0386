''' <summary>
''' Partial with the designer file; InitializeComponent there sets every control's range and
''' default.
''' </summary>
Public Class Frm_Mains_Option

    Private Sub Frm_Mains_Option_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
