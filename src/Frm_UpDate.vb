''' <summary>
''' 在线更新: 用 FrmMain.GetPage 读更新网页 (My.Settings.更新网址) 上的最新版本, 与本程序的版本
''' (程序集版本) 比较.
''' 页面在 Timer1 到时前没有回答时为网络连接超时. 不是点击菜单 (Click_OnLineUpdate) 进来的检测,
''' 没有新版本时不显示.
''' </summary>
Public Class Frm_UpDate
    Dim Main As FrmMain
    Dim NewVer As String

    Private Sub Frm_UpDate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Label1.Text = Info(ParaSet.info_Text.当前版本) + ": V" + My.Application.Info.Version.ToString
        Label2.Text = Info(ParaSet.info_Text.最新版本) + ": "
        Label3.Text = ""
        Button1.Enabled = False
        CheckBox1.Checked = SysSetting.StartUpdate
        Main = FrmMain
        If Not BackgroundWorker1.IsBusy Then BackgroundWorker1.RunWorkerAsync()
        Timer1.Start()
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        e.Result = Main.GetPage(My.Settings.更新网址)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Label3.Text = Info(ParaSet.info_Text.网络连接超时)
        If Not Click_OnLineUpdate Then Me.Close()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If Not Timer1.Enabled Then Exit Sub '已超时
        Timer1.Stop()
        NewVer = e.Result
        If GetType(FrmMain).GetField("NetErr", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main) Then 'TEMP: Main.NetErr once FrmMain has Public NetErr
            Label3.Text = Info(ParaSet.info_Text.网络检测失败)
        ElseIf NewVer = "" Then
            Label3.Text = Info(ParaSet.info_Text.该控制器软件尚未上传_请通知厂商)
        Else
            Label2.Text = Info(ParaSet.info_Text.最新版本) + ": " + NewVer
            ' 0 有新版本, 1 已是最新, 2 本程序版本号错误, 3 网页上的版本号错误
            Select Case ChkVersionType(My.Application.Info.Version.ToString, NewVer)
                Case 0
                    Button1.Enabled = True
                Case 2, 3
                    Label3.Text = Info(ParaSet.info_Text.您的版本号有误_请通知厂商)
            End Select
        End If
        If Not Click_OnLineUpdate And Not Button1.Enabled Then Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox(Info(ParaSet.info_Text.您确定要更新吗), vbQuestion + vbOKCancel, Info(ParaSet.info_Text.提示)) = MsgBoxResult.Ok Then
            Process.Start(New Uri(New Uri(My.Settings.更新网址), "soft/shuomingshu/FPC915" + NewVer + ".rar").ToString)
            Me.Close()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SysSetting.StartUpdate = CheckBox1.Checked
    End Sub
End Class
