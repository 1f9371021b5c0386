''' <summary>
''' 历史记录页. 读取和清除由 MainWork 第8、9步完成, 本页只置命令标志.
''' MainWork 经默认实例重新使能 Button1, 而树建的是另一个实例, 所以本页从不禁用 Button1.
''' </summary>
Public Class Frm_Event
    ''' <summary>
    ''' 发命令时取当时的 ContrMonitor (MainWork 第2步和换语言会换成新的 Controller), 它的事件才是读/清除时发出的.
    ''' </summary>
    Dim WithEvents Contr As Controller

    Private Sub Frm_Event_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '列标题不在 InitControlsName 的范围内, 按列名取本页的文字
        Dim dic As Dictionary(Of String, String) = ContrConfig.RXml.GetDictionary(Me.Name)
        ' Columns without an entry keep their designer text.
        For Each col As ColumnHeader In ListView1.Columns
            If dic.ContainsKey(col.Name) Then col.Text = dic(col.Name)
        Next
    End Sub

    '读历史记录
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reassigning a WithEvents field moves the handlers to the new controller, so events from
        ' a replaced one no longer reach this list.
        Contr = ContrMonitor
        ComCmd.ReadEventLog = True
    End Sub

    '清除历史记录
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only OK sets the clear flag; Cancel leaves both Contr and the controller's log
        ' untouched.
        If MsgBox(Info(info_Text.清除历史记录提示), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Ok Then
            Contr = ContrMonitor
            ComCmd.ClrEventLog = True
        End If
    End Sub

    Private Sub Contr_ReadOverEvent() Handles Contr.ReadOverEvent
        ' Each finished read rebuilds the list from the shared EventRecord, so repeated reads
        ' replace rows instead of adding to them.
        ListView1.Items.Clear()
        For Each rec As _EventRecord In EventRecord
            ListView1.Items.Add(New ListViewItem(New String() {rec.EventType, rec.EventItem, rec.EventDate, rec.EventTime}))
        Next
    End Sub

    Private Sub Contr_Clear_Event() Handles Contr.Clear_Event
        ListView1.Items.Clear()
    End Sub

    '保存历史记录 (每行: 类型, 内容, 日期, 时间, 以 Tab 分隔)
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Saving uses the rows shown, not EventRecord, so nothing is written until a read has
        ' filled the list.
        If ListView1.Items.Count = 0 Then
            MsgBox(Info(info_Text.没有要保存的内容), MsgBoxStyle.Information, Info(info_Text.提示))
            Exit Sub
        End If
        Dim dlg As New SaveFileDialog
        dlg.Filter = "*.txt|*.txt"
        If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The header uses the current column texts, so the file follows the page's language; each
        ' record then adds one tab-separated line.
        Dim Str As String = ColumnHeader1.Text & vbTab & ColumnHeader2.Text & vbTab & ColumnHeader3.Text & vbTab & ColumnHeader4.Text & vbCrLf
        For Each item As ListViewItem In ListView1.Items
            Str = Str & item.Text & vbTab & item.SubItems(1).Text & vbTab & item.SubItems(2).Text & vbTab & item.SubItems(3).Text & vbCrLf
        Next
        ' False overwrites an existing file instead of appending to it.
        My.Computer.FileSystem.WriteAllText(dlg.FileName, Str, False)
        MsgBox(Info(info_Text.保存历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub
End Class
