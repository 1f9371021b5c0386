''' <summary>
''' The dialogs: InPW's levels against MainWork's write (7), clear (9) and calibration (11) steps
''' and Options > 操作权限; OperateSet; FrmWarning; Frm_UpDate against a page served here;
''' Frm_DownLoadPic's picture sent by a Write to the controller stand-in; PrintConfig through the
''' PDF printer (cups-pdf).
''' </summary>
Public Class DialogTests
    Implements IDisposable
    Dim Shown As New List(Of String)        'each dialog that came up: a message box's text, or the form's name
    Dim Passwords As New Queue(Of String)   'typed into InPW in turn; cancelled when none is left
    Dim Answer As Boolean = True            'FrmWarning and the print dialog: OK or cancel
    Dim Answered As New List(Of Form)
    Dim WithEvents Closer As New Timer With {.Interval = 50}

    Sub New()
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1 : OperatePower = 0
        ComCmd = New Define.Cmd
        CancelFlag = False
        ContrConfig = New Controller("FPC915", "FPC915_C")
        ContrMonitor = New Controller("FPC915", "FPC915_C")
        Clear_Config_String()
        SysSetting.EngineerPw = "e1"
        SysSetting.UserPw = "t1"
        For Each f As Form In Application.OpenForms
            If TypeOf f Is FrmMain Then CType(f, FrmMain).TmrMain.Stop()     'a shown main form would run MainWork between the steps here
        Next
        Closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
        Answered.Add(NorleNix.My.MyProject.Forms.InPW)
        For Each f As Form In Answered
            f.Dispose()     'a shown form left to the finalizer breaks Mono's exit
        Next
    End Sub

    ' Answers the topmost modal dialog; clicks go through BeginInvoke so that a box they raise is
    ' answered on a later tick.
    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        Dim f As Form = Nothing
        For Each o As Form In Application.OpenForms
            If o.Visible And o.Modal Then f = o
        Next
        If f Is Nothing Then Exit Sub
        Select Case f.GetType.Name
            Case "MessageBoxForm"
                Shown.Add(f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
                f.Close()
            Case "InPW"
                Shown.Add("InPW")
                If Passwords.Count = 0 Then
                    f.Close()
                Else
                    CType(f, InPW).TextBox1.Text = Passwords.Dequeue
                    f.BeginInvoke(New MethodInvoker(AddressOf CType(f, InPW).Button1.PerformClick))
                End If
            Case Else
                Shown.Add(f.GetType.Name)
                Answered.Add(f)
                If Answer And f.AcceptButton IsNot Nothing And f.GetType.Name <> "OperateSet" Then
                    f.BeginInvoke(New MethodInvoker(AddressOf CType(f.AcceptButton, Button).PerformClick))
                Else
                    f.Close()
                End If
        End Select
    End Sub

    Private Sub RunStep(ByVal before As Byte)
        WorkNum = before
        MainWork()
    End Sub

    ' Engineer: level 1, every right. Technician: 1 + UserLimit (bit 0 write, bit 1 calibrate), and
    ' with no rights (UserLimit 0) the password is refused. Every level that entered may clear the
    ' log and open OperateSet; a step refused asks for the password again (cancelled here).
    <Theory>
    <InlineData("e1", 0, True, True)>
    <InlineData("t1", 1, True, False)>
    <InlineData("t1", 2, False, True)>
    <InlineData("t1", 3, True, True)>
    <InlineData("t1", 0, False, False)>
    Public Sub PasswordLevelOpensItsStepsAndNoOthers(ByVal pw As String, ByVal limit As Byte, ByVal canWrite As Boolean, ByVal canCalibrate As Boolean)
        Dim entered As Boolean = pw = "e1" Or limit > 0
        SysSetting.UserLimit = limit
        For Each g As RWConfig In ContrConfig.RWConfigList
            g.IfRWValue = g Is ContrConfig.RWConfigList(BigConfig.模块设置)     'one group keeps the write short
        Next
        ContrConfig.RWConfigList(BigConfig.模块设置).ConfigList(0).IndataValue = 77
        Passwords.Enqueue(pw)
        Assert.Equal(IIf(entered, DialogResult.OK, DialogResult.Cancel), NorleNix.My.MyProject.Forms.InPW.ShowDialog())
        Assert.Equal(Not entered, Shown.Contains(Info(info_Text.密码错误或无权操作)))

        ComCmd.WConfig = True
        RunStep(6)
        Assert.Equal(canWrite, Shown.Contains(Info(info_Text.模块配置写入完成)))
        Assert.Equal(canWrite, ControllerStandIn.Registers(ContrConfig.RWConfigList(BigConfig.模块设置).Addr) = 77)

        ComCmd.ClrEventLog = True
        RunStep(8)
        Assert.Equal(entered, Shown.Contains(Info(info_Text.清除历史记录成功)))

        JZDataBuf = {123}
        ComCmd.WriteJZData = &H10000 Or CompanyJZAddr
        MainWork()
        Assert.Equal(canCalibrate, ControllerStandIn.Registers(CompanyJZAddr) = 123)

        Passwords.Enqueue(pw)
        NorleNix.My.MyProject.Forms.FrmMain.LimitToolStripMenuItem.PerformClick()
        Assert.Equal(entered, Shown.Contains("OperateSet"))
    End Sub

    ' Passwords typed twice must agree before anything is kept; then SaveConfig keeps them.
    <Fact>
    Public Sub OperateSetKeepsOnlyMatchingPasswords()
        SysSetting.UserLimit = 1
        Dim f As New OperateSet
        f.Show()
        f.TextBox1.Text = "e2"
        f.Button1.PerformClick()
        Assert.Equal({Info(info_Text.密码输入不一致)}, Shown.ToArray)
        Assert.Equal("e1", SysSetting.EngineerPw)
        f.TextBox2.Text = "e2"
        f.TextBox3.Text = "" : f.TextBox4.Text = ""
        f.CheckBox1.Checked = False : f.CheckBox2.Checked = True
        f.Button1.PerformClick()
        Assert.Equal(DialogResult.OK, f.DialogResult)
        Assert.Equal({"e2", "", "2"}, {SysSetting.EngineerPw, SysSetting.UserPw, SysSetting.UserLimit.ToString})
        Assert.Equal("e2", NorleNix.My.MySettings.Default.工程师密码)
        f.Close()
    End Sub

    ' FPC615_S05: FrmWarning's OK goes on to the write (step 7 is queued), Cancel stops it.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub WarningBeforeAnS05WriteGoesOnOnlyWithOK(ByVal ok As Boolean)
        ContrConfig = New Controller("FPC615_S05", "FPC615_S05_C")
        ContrMonitor.Name = "FPC615_S05"
        Answer = ok
        With NorleNix.My.MyProject.Forms.FrmMain.WriteToolStripButton
            .Enabled = True
            .PerformClick()
        End With
        Assert.Equal({"FrmWarning"}, Shown.ToArray)
        Assert.Equal(ok, ComCmd.WConfig)
    End Sub

    ' Serves page (GB2312) at the update address, or nothing when page is Nothing, and opens the
    ' update dialog as Help > 检测更新 does; returns it once it has its answer.
    Private Function CheckUpdate(ByVal page As String) As Frm_UpDate
        Dim port As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        port.Start()
        Dim url As String = "http://localhost:" & CType(port.LocalEndpoint, Net.IPEndPoint).Port & "/"
        port.Stop()
        NorleNix.My.MySettings.Default("更新网址") = url & "update.htm"
        Using l As New Net.HttpListener
            If page IsNot Nothing Then
                l.Prefixes.Add(url)
                l.Start()
                l.BeginGetContext(Sub(ar)
                                      Dim c As Net.HttpListenerContext = l.EndGetContext(ar)
                                      Dim b() As Byte = Text.Encoding.GetEncoding("GB2312").GetBytes(page)
                                      c.Response.OutputStream.Write(b, 0, b.Length)
                                      c.Response.Close()
                                  End Sub, Nothing)
            End If
            Click_OnLineUpdate = True
            Dim f As New Frm_UpDate
            f.Show()
            Do While f.Timer1.Enabled
                Application.DoEvents()
            Loop
            Return f
        End Using
    End Function

    Private Function Link(ByVal ver As String) As String
        Return "<html><title>下载</title><a href=""soft/shuomingshu/FPC915" & ver & ".rar"">FPC915</a></html>"
    End Function

    ' The program is 1.0.0.0: a newer page version may be fetched, the same one may not.
    <Theory>
    <InlineData("V1.0.0.1", True)>
    <InlineData("V1.0.0.0", False)>
    Public Sub UpdatePageVersionIsComparedWithTheProgramsVersion(ByVal ver As String, ByVal newer As Boolean)
        Dim f As Frm_UpDate = CheckUpdate(Link(ver))
        Assert.Equal({Info(info_Text.当前版本) & ": V1.0.0.0", Info(info_Text.最新版本) & ": " & ver, ""}, {f.Label1.Text, f.Label2.Text, f.Label3.Text})
        Assert.Equal(newer, f.Button1.Enabled)
        f.Close()
    End Sub

    <Theory>
    <InlineData("V1.0.10.0", CInt(info_Text.您的版本号有误_请通知厂商))>
    <InlineData("", CInt(info_Text.该控制器软件尚未上传_请通知厂商))>
    <InlineData(Nothing, CInt(info_Text.网络检测失败))>
    Public Sub UpdateReportsAMalformedVersionAMissingLinkAndNoNetwork(ByVal ver As String, ByVal msg As Integer)
        Dim f As Frm_UpDate = CheckUpdate(IIf(ver Is Nothing, Nothing, IIf(ver = "", "<html></html>", Link(ver))))
        Assert.Equal(Info(msg), f.Label3.Text)
        Assert.False(f.Button1.Enabled)
        f.Close()
    End Sub

    ' A 132x64 picture with black dots at (0,0), (5,9) and (131,63): byte row y \ 8, bit y Mod 8 of
    ' column x. The next Write (step 7) sends the 1056 bytes to flash &H803F000 before the groups.
    <Fact>
    Public Sub PictureBecomesPicDataAndTheNextWriteSendsIt()
        Dim bmp As New Bitmap(132, 64)
        Graphics.FromImage(bmp).Clear(Color.White)
        bmp.SetPixel(0, 0, Color.Black)
        bmp.SetPixel(5, 9, Color.Black)
        bmp.SetPixel(131, 63, Color.Black)
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath, "norlenix_pic.png")
        bmp.Save(file, Imaging.ImageFormat.Png)
        Dim f As New Frm_DownLoadPic
        f.Show()
        f.LoadPicture(file)
        f.Close()
        Dim sent(1055) As Byte
        Buffer.BlockCopy(PicDefine.PicData, 0, sent, 0, 1056)
        Assert.Equal(New Byte() {1, 2, 128}, {sent(0), sent(132 + 5), sent(7 * 132 + 131)})
        Assert.Equal(3, sent.Where(Function(b) b <> 0).Count)

        OperatePower = 1
        For Each g As RWConfig In ContrConfig.RWConfigList
            g.IfRWValue = False
        Next
        ComCmd.WConfig = True
        RunStep(6)
        Assert.Equal(sent, Enumerable.Range(0, 1056).Select(Function(k) ControllerStandIn.Flash(&H803F000 + k)).ToArray)
        Assert.False(ComCmd.WritePicture)
    End Sub

    ' File > Print: the print dialog's OK prints to the PDF printer; the PDF has the title, every
    ' group with its entries' names and values past the page breaks, the custom texts, and a value
    ' typed on the open page.
    <Fact>
    Public Sub PrintPutsTheConfigurationInAPdf()
        Dim dir As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim since As Date = Now
        ContrConfig.RWConfigList(BigConfig.模块设置).ConfigList(1).IndataValue = 4321
        Config_string.传感器1字符串 = "油压A"
        Dim page As New Frm_Mains_Option
        fr = page
        page.Show()
        CType(page.EditConfig_3.Controls(0), NumericUpDown).Value = 3217     '市电正常延时, not yet handed on
        PrintConfig.StartPrintFrmFun()
        page.Close()
        Assert.Equal(Info(info_Text.打印完毕), Shown.Last)
        Dim expected As New List(Of String) From {"FPC915"}       'each line's name, in order
        For Each rw As RWConfig In ContrConfig.RWConfigList
            expected.Add(rw.Name)
            expected.AddRange(rw.ConfigList.Select(Function(c) c.Name))
        Next
        expected.Add("自定义字符串")
        expected.AddRange(GetType(_Config_string).GetFields.Select(Function(fi) fi.Name))
        Dim lastText As String = expected.Last
        Dim text As String = ""
        Dim until As Date = Now.AddSeconds(60)
        Do While Not text.Contains(lastText) And Now < until
            Threading.Thread.Sleep(500)
            Dim pdf As String = Nothing
            If IO.Directory.Exists(dir) Then pdf = IO.Directory.GetFiles(dir, "*.pdf").FirstOrDefault(Function(n) IO.File.GetLastWriteTime(n) >= since.AddSeconds(-1))
            If pdf Is Nothing Then Continue Do
            Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            text = p.StandardOutput.ReadToEnd
        Loop
        Assert.Equal(expected, text.Split(vbLf).Select(Function(l) l.Trim.Split(" "c)(0)).Where(Function(w) w <> ""))
        For Each s As String In {ContrConfig.RWConfigList(BigConfig.模块设置).ConfigList(1).Name & " +4321", "传感器1字符串 +油压A", "市电正常延时 +3217"}
            Assert.Matches(s, text)
        Next
    End Sub
End Class
