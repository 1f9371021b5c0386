''' <summary>
''' The controller's own menu strings in another language (Tools menu). The text file
''' (ZK.LanguagePath, UTF-8) holds the language name on its first line and one menu string on each
''' line after it. Writing goes through MainWork steps 12-14 (USB only).
''' </summary>
Public Class Frm_Translate

    Private Sub Frm_Translate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControlsName(Me.Name, Me)
        TextBox1.Text = ZK.LanguageNameStr
        ' ZK.MenuString keeps the menu strings joined by vbLf; splitting restores one string per
        ' line, and Button3 joins them again with the same separator.
        TextBox2.Lines = Split(ZK.MenuString, vbLf)
        Label2.Text = ZK.LanguagePath
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The 20-byte limit matches TextToBytes, which stops encoding at 20 bytes.
        ChkTxtMaxByte(TextBox1, 20)
    End Sub

    '打开
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Dlg As New OpenFileDialog
        Dlg.Filter = "*.txt|*.txt"
        If Dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Try
                Dim Lines As New List(Of String)(IO.File.ReadAllLines(Dlg.FileName))
                TextBox1.Text = Lines(0)
                Lines.RemoveAt(0)
                TextBox2.Lines = Lines.ToArray
                ZK.LanguagePath = Dlg.FileName
                Label2.Text = ZK.LanguagePath
            Catch ex As Exception
                MsgBox(Info(info_Text.打开文件时出错), vbExclamation, Info(info_Text.提示))
            End Try
        End If
    End Sub

    '保存
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim Dlg As New SaveFileDialog
        Dlg.Filter = "*.txt|*.txt"
        Dlg.FileName = ZK.LanguagePath
        If Dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ZK.LanguagePath = Dlg.FileName
            Label2.Text = ZK.LanguagePath
            Dim Lines As New List(Of String)(TextBox2.Lines)
            ' The name goes back on the first line, so Button1 reads the saved file the same way.
            Lines.Insert(0, TextBox1.Text)
            IO.File.WriteAllLines(ZK.LanguagePath, Lines.ToArray)
            MsgBox(Info(info_Text.文件保存成功), vbExclamation, Info(info_Text.保存))
        End If
    End Sub

    '写入控制器: 新的字符与写配置时一样先经第12, 13步写入, 然后第14步写字符串
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If ComStyle <> ComType.USB Then
            MsgBox(Info(info_Text.仅当端口通过USB连接时可用), MsgBoxStyle.Exclamation, Info(info_Text.提示))
            Exit Sub
        End If
        ZK.LanguageNameStr = TextBox1.Text
        ZK.MenuString = Join(TextBox2.Lines, vbLf)
        ' NewWord is cleared so it collects only the characters missing from this name and these
        ' strings. TextToBytes is called here only for that side effect, and its bytes are
        ' discarded. Glyphs then draws those characters into ZK.ByteNum. With no new characters,
        ' steps 12 and 13 are not requested and only the string write follows.
        NewWord = ""
        TextToBytes(ZK.LanguageNameStr)
        For Each s As String In TextBox2.Lines
            TextToBytes(s)
        Next
        ZK.ByteNum = Glyphs(NewWord)
        If NewWord <> "" Then
            ComCmd.WriteClearFlash = True
            ComCmd.WriteChars = True
        End If
        ComCmd.WriteLangString = True
    End Sub
End Class
