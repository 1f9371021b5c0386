''' <summary>
''' 打印当前配置: 每组的参数名称和值 (ContrConfig.RWConfigList), 及自定义字符串 (Config_string).
''' </summary>
Module PrintConfig
    Dim PrintLines As List(Of String())     '{名称, 值}; 值为 Nothing 的是标题行
    ''' <summary>
    ''' LineNum is the index of the next line to print; it carries over between Doc_PrintPage calls,
    ''' so each page continues where the last one stopped.
    ''' </summary>
    Dim LineNum As Integer

    Public Sub StartPrintFrmFun()
        Dim Doc As New System.Drawing.Printing.PrintDocument
        Dim Dlg As New PrintDialog
        Try
            '先让打开的页面把值交回配置 (同 FrmMain.SaveFile)
            ReadWriteFlag = False
            fr.Enabled = False
            fr.Enabled = True
            PrintLines = New List(Of String())
            ' The value is Nothing, so Doc_PrintPage prints this header in bold as a title.
            PrintLines.Add(New String() {ContrConfig.Name.Replace("_", "-") + "  " + Format(Now, "yyyy-MM-dd HH:mm"), Nothing})
            For Each rw As RWConfig In ContrConfig.RWConfigList
                PrintLines.Add(New String() {rw.Name, Nothing})
                For Each cf As ConfigItem In rw.ConfigList
                    PrintLines.Add(New String() {cf.Name, cf.IndataValue})
                Next
            Next
            PrintLines.Add(New String() {"自定义字符串", Nothing})
            For Each fi As Reflection.FieldInfo In GetType(_Config_string).GetFields
                ' Every field of _Config_string becomes a row through reflection; & "" turns a
                ' Nothing value into an empty string, so the row is not mistaken for a title.
                PrintLines.Add(New String() {fi.Name, fi.GetValue(Config_string) & ""})
            Next
            ' Resetting LineNum here makes every print job start at the first line.
            LineNum = 0
            Doc.DocumentName = ContrConfig.Name
            ' The handler is attached to a new PrintDocument on each call, so it is never attached
            ' twice.
            AddHandler Doc.PrintPage, AddressOf Doc_PrintPage
            Dlg.Document = Doc
            If Dlg.ShowDialog = DialogResult.OK Then
                Doc.Print()
                MsgBox(Info(ParaSet.info_Text.打印完毕), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
            End If
        Catch ex As Exception
            MsgBox(Info(ParaSet.info_Text.打印发生错误) + vbCrLf + ex.Message, MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
        End Try
    End Sub

    Private Sub Doc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim f As New Font("宋体", 9)
        Dim fb As New Font("宋体", 10, FontStyle.Bold)
        'Mono 的打印不理 PageUnit, 一个单位画成一点 (1/72 英寸); 缩成 MarginBounds 的 1/100 英寸, 一页才放得下它画的行
        If Type.GetType("Mono.Runtime") IsNot Nothing Then e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        ' The bold font's height is used as the line height for both fonts.
        Dim h As Single = fb.GetHeight(e.Graphics)
        Dim y As Single = e.MarginBounds.Top
        ' A line is drawn only if its full height fits above the bottom margin; otherwise it waits
        ' for the next page.
        While LineNum < PrintLines.Count And y + h <= e.MarginBounds.Bottom
            If PrintLines(LineNum)(1) Is Nothing Then
                e.Graphics.DrawString(PrintLines(LineNum)(0), fb, Brushes.Black, e.MarginBounds.Left, y)
            Else
                e.Graphics.DrawString(PrintLines(LineNum)(0), f, Brushes.Black, e.MarginBounds.Left + 20, y)
                ' Values start 320 units to the right of the margin, so names longer than that run
                ' into the value column.
                e.Graphics.DrawString(PrintLines(LineNum)(1), f, Brushes.Black, e.MarginBounds.Left + 320, y)
            End If
            y += h
            LineNum += 1
        End While
        ' When HasMorePages is True, PrintDocument raises PrintPage again, and the next page
        ' resumes from LineNum.
        e.HasMorePages = LineNum < PrintLines.Count
    End Sub
End Module
