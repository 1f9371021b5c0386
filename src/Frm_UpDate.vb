''' <summary>
''' 在线更新: 用 FrmMain.GetPage 读更新网页 (My.Settings.更新网址) 上的最新版本, 与本程序的版本
''' (程序集版本) 比较.
''' 网页在另一线程上读, Timer1 等它; 10 秒没有回答为网络连接超时. 不是点击菜单 (Click_OnLineUpdate) 进来的检测,
''' 没有新版本时不显示.
''' </summary>
Public Class Frm_UpDate
    Dim Main As FrmMain
    Dim NewVer As String
    Dim Done As Boolean         '网页已读完
    Dim NetFail As Boolean      '没有读到网页
    Dim Waited As Integer       'Timer1 的次数, 100 次 (10 秒) 为超时

    Private Sub Frm_UpDate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Me.DialogResult = Windows.Forms.DialogResult.None     'Mono 的 ShowDialog 不复位上次的结果, Close 后再显示会一点就关: 都用 DialogResult
        Label1.Text = Info(ParaSet.info_Text.当前版本) + ": V" + Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        Label2.Text = Info(ParaSet.info_Text.最新版本) + ": "
        Label3.Text = ""
        Button1.Enabled = False
        CheckBox1.Checked = SysSetting.StartUpdate
        ' The default instance FrmMain is read here on the UI thread. GetVersion runs on a pool
        ' thread, where that name would not refer to the same form.
        Main = FrmMain
        ' Done and Waited are reset on each showing, so a later check cannot reuse the last
        ' result. NetFail is not reset here, but GetVersion sets it on both of its paths before it
        ' sets Done.
        Done = False
        Waited = 0
        Threading.ThreadPool.QueueUserWorkItem(AddressOf GetVersion, My.Settings.更新网址)
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' This runs on a thread-pool thread and only sets fields. Done is set last, after NewVer and
    ''' NetFail, and Timer1_Tick reads those two only once Done is True.
    ''' </summary>
    Private Sub GetVersion(ByVal Url As Object)
        Try
            NewVer = Main.GetPage(Url)
            NetFail = Main.NetErr
        Catch ex As Exception       '网址有误 (GetPage 的 New Uri)
            NetFail = True
        End Try
        Done = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Waited += 1
        ' The first tick after Done is set goes on to show the result; otherwise the ticks
        ' continue until Waited reaches 100.
        If Not Done And Waited < 100 Then Exit Sub
        Timer1.Stop()
        If Not Done Then
            Label3.Text = Info(ParaSet.info_Text.网络连接超时)
        ElseIf NetFail Then
            Label3.Text = Info(ParaSet.info_Text.网络检测失败)
        ElseIf NewVer = "" Then
            Label3.Text = Info(ParaSet.info_Text.该控制器软件尚未上传_请通知厂商)
        Else
            Label2.Text = Info(ParaSet.info_Text.最新版本) + ": " + NewVer
            ' 0 有新版本, 1 已是最新, 2 本程序版本号错误, 3 网页上的版本号错误
            Select Case ChkVersionType(Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString, NewVer)
                Case 0
                    Button1.Enabled = True
                Case 2, 3
                    Label3.Text = Info(ParaSet.info_Text.您的版本号有误_请通知厂商)
            End Select
        End If
        ' For an automatic check, the dialog closes unless a newer version enabled Button1, so
        ' timeouts and errors also close it without a message.
        If Not Click_OnLineUpdate And Not Button1.Enabled Then Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox(Info(ParaSet.info_Text.您确定要更新吗), vbQuestion + vbOKCancel, Info(ParaSet.info_Text.提示)) = MsgBoxResult.Ok Then
            ' Resolving the relative path against the update address replaces whatever follows the
            ' address's last slash; the file name includes NewVer exactly as read from the page.
            Dim Link As String = New Uri(New Uri(My.Settings.更新网址), "soft/shuomingshu/FPC915" + NewVer + ".rar").ToString
            Try
                Process.Start(Link)
            Catch ex As Exception       '没有能打开网址的程序 (如 Mono)
                MsgBox(ex.Message + vbCrLf + Link, MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.提示))
            End Try
            ' The dialog closes with OK even when Process.Start failed, since the link has already
            ' been shown to the user.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        SysSetting.StartUpdate = CheckBox1.Checked
    End Sub
End Class
