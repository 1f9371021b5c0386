''' <summary>
''' 管道压力记录页. 读取和清除由 MainWork 第16、17步完成, 本页只置命令标志.
''' </summary>
Public Class Frm_PipePressure
    ''' <summary>
    ''' 发命令时取当时的 ContrMonitor (MainWork 第2步和换语言会换成新的 Controller).
    ''' </summary>
    Dim WithEvents Contr As Controller

    ''' <summary>
    ''' A column whose name has no entry in this page's dictionary keeps the text it was given in
    ''' the designer.
    ''' </summary>
    Private Sub Frm_PipePressure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '列标题不在 InitControlsName 的范围内, 按列名取本页的文字
        Dim dic As Dictionary(Of String, String) = ContrConfig.RXml.GetDictionary(Me.Name)
        For Each col As ColumnHeader In ListView1.Columns
            If dic.ContainsKey(col.Name) Then col.Text = dic(col.Name)
        Next
    End Sub

    Private Sub TSBRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBRead.Click
        ' Contr has to be set before the flag is raised, because the handlers below only receive
        ' events from the object held in Contr when that object raises them.
        Contr = ContrMonitor
        ComCmd.ReadPressEventLog = True
    End Sub

    Private Sub TSBClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBClear.Click
        If MsgBox(Info(info_Text.清除历史记录提示), MsgBoxStyle.OkCancel + MsgBoxStyle.Question, Info(info_Text.提示)) = MsgBoxResult.Ok Then
            Contr = ContrMonitor
            ComCmd.ClrPressEventLog = True
        End If
    End Sub

    Private Sub Contr_ReadOverPressEvent() Handles Contr.ReadOverPressEvent
        ' The list is rebuilt from the shared PressEventRecord on every read, so a second read
        ' replaces the rows instead of adding them again; each record fills the first column with
        ' EventData and the second with EventTime.
        ListView1.Items.Clear()
        For Each rec As _PressEventRecord In PressEventRecord
            ListView1.Items.Add(New ListViewItem(New String() {rec.EventData, rec.EventTime}))
        Next
    End Sub

    Private Sub Contr_Clear_PressEvent() Handles Contr.Clear_PressEvent
        ListView1.Items.Clear()
    End Sub

    '曲线窗口以 TSBCurve 的文字为标题
    Private Sub TSBCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSBCurve.Click
        Dim frm As New Frm_PipePressCurve
        frm.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frm.Dispose()
    End Sub
End Class
