' Main MDI window of a configuration tool for controller modules: it builds the page tree, menus
' and toolbar from the selected model's parameter set, opens one child page per tree node, and
' polls the connection on a timer. ChangeLanguage is the central rebuild step: it picks the
' language-suffixed parameter set, creates ContrConfig (the values being edited) and ContrMonitor
' (the values and alarms of the connected module), then refreshes the port list. TmrMain_Tick
' calls MainWork repeatedly and reflects Com_Err/ComData_Err in the status bar. Read and write
' requests are only flags (ComCmd.RConfig, ComCmd.WConfig, WorkNum) that MainWork picks up on a
' later tick. Opening or saving a file round-trips ContrConfig values plus 36 display strings held
' in Config_string.
Imports System.IO.Ports
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Public Class FrmMain
    ''' <summary>
    ''' True while the side panel is pinned open; DrawSplit draws "&lt;" in that state and "&gt;"
    ''' when the panel is collapsed.
    ''' </summary>
    Public SplitState As Boolean = True
    ''' <summary>
    ''' Set by a splitter toggle so that the next mouse-capture change repaints the whole form once.
    ''' </summary>
    Dim SplitRefresh As Boolean = False
    ''' <summary>
    ''' Holds the last page node of tree group 2 when its tag is marked "hide". It is detached from
    ''' the tree and restored or removed again by the key sequence in FrmMain_KeyPress.
    ''' </summary>
    Dim AdjustNode As TreeNode
    ''' <summary>
    ''' Set by GetPage: True when the request or the read threw, False after the response was read
    ''' to the end or to a match.
    ''' </summary>
    Public NetErr As Boolean = False
    ''' <summary>
    ''' True only while ChangeLanguage is rebuilding the controllers and the tree, so other code can
    ''' tell a rebuild apart from user edits.
    ''' </summary>
    Public newControl As Boolean = False
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Tracks a two-key sequence in KeyName: Ctrl+J (line feed) appends "J" and Ctrl+Z (char 26)
    ''' appends "Z". Any other key clears the buffer, so only an exact J-then-Z gives "JZ". "JJZ"
    ''' does not match, and the buffer is not cleared until another key arrives.
    ''' </summary>
    Private Sub FrmMain_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = vbLf Then
            KeyName = KeyName + "J"
        ElseIf e.KeyChar = Chr(26) Then
            KeyName = KeyName + "Z"
        Else
            KeyName = ""
        End If
        '条件检查，无论在哪个页面都进行检查
        If (KeyName = "JZ") Then
            ' Toggles the hidden node: if it is currently the last child of group 2 it is
            ' detached. Otherwise it is appended and selected, which opens its page through
            ' AfterSelect. Nothing happens if no node was marked hidden.
            If Me.TreeView1.Nodes(2).LastNode Is AdjustNode Then
                Me.TreeView1.Nodes(2).LastNode.Remove()
            ElseIf AdjustNode IsNot Nothing Then
                Me.TreeView1.Nodes(2).Nodes.Add(AdjustNode)
                Me.TreeView1.SelectedNode = Me.TreeView1.Nodes(2).LastNode
            End If
            KeyName = ""
        End If
    End Sub
    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        warnFrm = New Frm_DownLoadPic

        ' ReadConfig must run before InitValue, since InitValue reads SysSetting (model name,
        ' address, stop bits, language). The timer starts last, because each tick uses
        ' ContrMonitor, which ChangeLanguage creates inside InitValue.
        ReadConfig()
        InitValue()
        If SysSetting.StartUpdate Then Frm_UpDate.ShowDialog()
        TmrMain.Start()
    End Sub

    ''' <summary>
    ''' Builds the first controllers and tree for the saved model, sizes the shared data buffers,
    ''' fills the address list and sets the fixed serial parameters.
    ''' </summary>
    Sub InitValue()
        Dim i As Integer
        ChangeLanguage(SysSetting.ModName, True)

        TreeView1.Nodes(1).Expand()
        TreeView1.SelectedNode = TreeView1.Nodes(1)

        ' VB array bounds are upper indices, so these buffers hold 48, 246 and 16 UInt16 values.
        BitData = New UInt16(47) {}
        RealTimeData = New UInt16(245) {}
        RealAIN8TimeData = New UInt16(15) {}

        ToolStripTextBox3.BeginUpdate()                 'modbusaddress
        ' Address choices 1 to 254. The saved address is then shown as text, so a value outside
        ' this list still appears in the box.
        For i = 1 To 254
            ToolStripTextBox3.Items.Add(i)
        Next
        ToolStripTextBox3.EndUpdate()
        ToolStripTextBox3.Text = SysSetting.ModAddr

        COM.BaudRate = 9600
        COM.DataBits = 8
        ' Only a saved stop-bit value of 2 gives two stop bits; any other value gives one. The
        ' combo Tag gets the matching index, 1 or 0, the same mapping
        ' ToolStripComboBox3_SelectedIndexChanged keeps.
        COM.StopBits = IIf(SysSetting.StopBit = 2, StopBits.Two, StopBits.One)
        ToolStripComboBox3.Tag = IIf(SysSetting.StopBit = 2, 1, 0)
    End Sub

    ''' <summary>
    ''' Rebuilds everything that depends on the model and the language. ConName selects the model,
    ''' FirstFrmFlag skips selecting the first page (used at startup, where InitValue selects group
    ''' 1), and ShouldSave keeps the current ContrConfig values instead of creating a fresh
    ''' controller. Language switches pass ShouldSave so edits survive; model changes do not, so
    ''' they start from the parameter set's defaults.
    ''' </summary>
    Sub ChangeLanguage(ByVal ConName As String, Optional ByVal FirstFrmFlag As Boolean = False, Optional ByVal ShouldSave As Boolean = False)
        Dim Menu As System.Windows.Forms.ToolStripMenuItem
        Dim Tool As System.Windows.Forms.ToolStripMenuItem
        newControl = True
        Dim XmlName As String
        ' The parameter-set name is ConName plus a language suffix: with ConName "X", Chinese
        ' gives "X_C", traditional Chinese "X_F" and anything else "X_E". The traditional branch
        ' leaves the two language check marks as they were.
        Select Case SysSetting.Language
            Case LanguageType.简体中文
                XmlName = ConName + "_C"
                ChineseToolStripMenuItem.Checked = True
                EnglishToolStripMenuItem.Checked = False
            Case LanguageType.繁体中文
                XmlName = ConName + "_F"
            Case Else
                XmlName = ConName + "_E"
                ChineseToolStripMenuItem.Checked = False
                EnglishToolStripMenuItem.Checked = True
        End Select

        ' Clears every model check mark in both the menu and the toolbar drop-down, then checks
        ' the pair for ConName. A name outside the listed cases leaves none checked.
        For Each Menu In NewToolStripMenuItem.DropDownItems
            Menu.Checked = False
        Next
        For Each Tool In NewToolStripSplitButton.DropDownItems
            Tool.Checked = False
        Next
        Select Case ConName
            Case "FPC915"
                FPC915ToolStripMenuItem1.Checked = True
                FPC915ToolStripMenuItem.Checked = True
            Case "FPC915A"
                FPC915AToolStripMenuItem1.Checked = True
                FPC915AToolStripMenuItem.Checked = True
            Case "FPC915B"
                FPC915BToolStripMenuItem1.Checked = True
                FPC915BToolStripMenuItem.Checked = True
            Case "FPC615"
                FPC615ToolStripMenuItem.Checked = True
                FPC615ToolStripMenuItem1.Checked = True
            Case "FPC615_S05"
                FPC615S05ToolStripMenuItem.Checked = True
                FPC615S05ToolStripMenuItem1.Checked = True
        End Select

        ' Only with a page open. With ShouldSave, the page is cycled once with ReadWriteFlag False
        ' and once with it True; otherwise only with True. The flag is left False in both cases.
        If (Not (fr.Name = "")) Then
            If (ShouldSave) Then
                ReadWriteFlag = False
                fr.Visible = False
                fr.Enabled = False
                ReadWriteFlag = True
                fr.Visible = True
                fr.Enabled = True
            Else
                ReadWriteFlag = True
                fr.Visible = False
                fr.Enabled = False
                fr.Visible = True
                fr.Enabled = True
            End If
            ' 读入后改回保存: Mono 的模态对话框也会使页面失效, 不能再覆盖未保存的修改
            ReadWriteFlag = False
        End If
        ' Without ShouldSave a new controller replaces the current one; with it, the existing
        ' ContrConfig and its values are reused and only the parameter array and the UI are
        ' reinitialised for XmlName.
        If (Not ShouldSave) Then
            ContrConfig = New Controller(ConName, XmlName, False)
        End If
        ContrConfig.InitParaArr(XmlName)
        ContrConfig.InitForm(Me.MenuStrip, Me.ToolStrip, Me.TreeView1)
        ' Stop-bit setting 1 or 2 maps to index 0 or 1. Setting SelectedIndex raises
        ' ToolStripComboBox3_SelectedIndexChanged, which writes StopBit and Tag back.
        ToolStripComboBox3.SelectedIndex = SysSetting.StopBit - 1           '初始化停止位
        ' InitForm rebuilds the tree, so a last page in group 2 whose tag info is "hide" (any
        ' case) is detached again after each rebuild and kept in AdjustNode for the key toggle.
        If CType(TreeView1.Nodes(2).LastNode.Tag, NodeTagInfo).frmInfo.ToLower = "hide" Then
            AdjustNode = TreeView1.Nodes(2).LastNode
            TreeView1.Nodes(2).LastNode.Remove()
        End If
        If Not FirstFrmFlag Then
            TreeView1.Nodes(0).Expand()
            TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
        End If
        If (Not ShouldSave) Then
            ContrConfig = New Controller(ConName, XmlName, False)
        End If
        ContrConfig.InitParaArr(XmlName)
        ContrConfig.InitForm(Me.MenuStrip, Me.ToolStrip, Me.TreeView1)
        ToolStripComboBox3.SelectedIndex = SysSetting.StopBit - 1           '初始化停止位

        ' ContrMonitor is always recreated, even with ShouldSave, so the connected-module view
        ' starts with fresh alarms.
        ContrMonitor = New Controller(ConName, XmlName, False)
        ContrMonitor.InitAlarm()
        If CType(TreeView1.Nodes(2).LastNode.Tag, NodeTagInfo).frmInfo.ToLower = "hide" Then
            AdjustNode = TreeView1.Nodes(2).LastNode
            TreeView1.Nodes(2).LastNode.Remove()
        End If
        If Not FirstFrmFlag Then
            TreeView1.Nodes(0).Expand()
            TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
        End If
        ' The port list is rebuilt last, because ComCheck offers USB depending on
        ' ContrConfig.Name. Selecting the first page of group 0 then opens it through AfterSelect.
        ComCheck()
        TreeView1.Nodes(0).Expand()
        TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
        Clear_Config_String()

        newControl = False

    End Sub

    ''' <summary>
    ''' Opens the page for the selected node as the only MDI child. The node's NodeTagInfo.frmName
    ''' is resolved to a form type by reflection in this class's namespace.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim frmTypeName As String
        Dim AssemblyRef As Reflection.Assembly
        Text = ContrConfig.Name.Replace("_", "-") + "  V" + Application.ProductVersion
        ' The previous page is closed first; any exception from closing it is ignored so the new
        ' page still opens.
        If (Not fr Is Nothing) Then
            Try
                fr.Close()
            Catch ex As Exception
            End Try
        End If
        Try
            AssemblyRef = System.Reflection.Assembly.GetExecutingAssembly()
            NodeTag = CType(TreeView1.SelectedNode.Tag, NodeTagInfo)
            frmTypeName = System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType.Namespace() + "." + NodeTag.frmName
            ' CreateInstance returns Nothing for an unknown type name. The next line then throws,
            ' and the catch shows the "Can't Find Form" message instead of a page.
            fr = AssemblyRef.CreateInstance(frmTypeName)
            fr.Tag = NodeTag
            fr.Text = TreeView1.SelectedNode.Text
            Me.Label1.Text = TreeView1.SelectedNode.Text
            fr.WindowState = FormWindowState.Maximized
            fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
            fr.AutoScroll = True
            ' A maximized child ignores AutoSize; under Mono it sends the MDI layout into a loop.
            fr.AutoSize = False
            fr.MdiParent = Me                                                  'MdiParent子窗体父窗体绑定
            fr.ControlBox = False
            ' One calibration page reuses another page's control-name entries; every other page
            ' uses its own form name.
            InitControlsName(IIf(fr.Name = "Frm_Calibrate_FPC915_2", "Frm_Calibrate_FPC915A", fr.Name), fr)

            fr.Show()

        Catch ex As Exception
            MsgBox(ex.Message & "Can't Find Form")
        End Try
    End Sub

    ''' <summary>
    ''' Choosing "USB" hides the Modbus address and stop-bit controls and opens no serial port. Any
    ''' other entry is treated as a serial port name and OpenCom is called.
    ''' </summary>
    Private Sub ToolStripSplitButton1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSplitButton1.SelectedIndexChanged
        SysSetting.ComName = ToolStripSplitButton1.Text

        If SysSetting.ComName = "USB" Then
            ComStyle = ComType.USB
            AddressToolStrip.Visible = False
            ToolStripTextBox3.Visible = False
            ToolStripComboBox3.Visible = False
        Else
            ComStyle = ComType.Com
            AddressToolStrip.Visible = True
            ToolStripTextBox3.Visible = True
            ToolStripComboBox3.Visible = True
        End If

        If ComStyle <> ComType.USB Then
            OpenCom()
        End If
    End Sub

    ''' <summary>
    ''' Polling loop: each pass runs MainWork and then adapts the interval, 10 ms while
    ''' communication is healthy and 500 ms while it is failing.
    ''' </summary>
    Private Sub TmrMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TmrMain.Tick

        ' The timer is stopped during MainWork, so the interval counts from the end of each pass
        ' rather than from its start.
        TmrMain.Stop()
        MainWork()
        If (Not ComData_Err) And (Not Com_Err) Then
            TmrMain.Interval = 10

            ToolStripStatusLabel2.Text = Info(ParaSet.info_Text.已连接) + "-" + ContrMonitor.Name
            ToolStripStatusLabel2.Image = My.Resources.通讯正常

            ReadToolStripButton.Enabled = True
            WriteToolStripButton.Enabled = True
            ReadConfigToolStripMenuItem.Enabled = True
            WriteToolStripMenuItem.Enabled = True

            With ToolStripStatusLabel6                                        '报警状态
                ' Only one alarm is shown, by priority: entry 1 first, then 2, 3 and 4. With none
                ' active the label is hidden.
                If ContrMonitor.AlarmList(1).State Then
                    .Visible = True
                    .Text = Info(ParaSet.info_Text.停机报警)                   '停机报警 
                    .ForeColor = Color.White
                    .BackColor = Color.Red
                ElseIf (ContrMonitor.AlarmList(2).State) Then
                    .Visible = True
                    .Text = Info(ParaSet.info_Text.警告报警)                   '警告报警 
                    .ForeColor = Color.Black
                    .BackColor = Color.Yellow
                ElseIf (ContrMonitor.AlarmList(3).State) Then
                    .Visible = True
                    .Text = Info(ParaSet.info_Text.公共散热停机报警)           '公共散热停机报警 
                    .ForeColor = Color.White
                    .BackColor = Color.Purple
                ElseIf (ContrMonitor.AlarmList(4).State) Then
                    .Visible = True
                    .Text = Info(ParaSet.info_Text.公共故障怠速报警)           '公共故障怠速报警 
                    .ForeColor = Color.White
                    .BackColor = Color.Olive
                Else
                    .Text = ""
                    .Visible = False
                End If
            End With
            ' Only on the first healthy pass after FirstConnect was cleared does the user get
            ' asked once whether to read the module's configuration. OK queues the same read
            ' request as the Read button.
            If (Not FirstConnect) Then
                If MsgBox(Info(ParaSet.info_Text.通讯已连接是否读取配置), vbInformation + vbOKCancel) = MsgBoxResult.Ok Then
                    WorkNum = 5
                    ComCmd.RConfig = True
                End If
                FirstConnect = True
            End If
        Else
            ' While disconnected, the read and write commands are disabled so no request can be
            ' queued.
            TmrMain.Interval = 500

            ToolStripStatusLabel2.Text = Info(ParaSet.info_Text.未连接)
            ReadToolStripButton.Enabled = False
            WriteToolStripButton.Enabled = False
            ReadConfigToolStripMenuItem.Enabled = False
            WriteToolStripMenuItem.Enabled = False

            ' Tag alternates 1 and 0 on each 500 ms failed pass, swapping the two images to make
            ' the status icon blink. An unset Tag takes the Else branch first.
            If ToolStripStatusLabel2.Tag = 1 Then
                ToolStripStatusLabel2.Image = My.Resources.通讯故障
                ToolStripStatusLabel2.Tag = 0
            Else
                ToolStripStatusLabel2.Image = My.Resources.通讯连接
                ToolStripStatusLabel2.Tag = 1
            End If

            ' A read or write that was in progress loses its progress bar and cancel button once
            ' communication fails.
            If ComCmd.RModeConfig Or ComCmd.WConfig Then
                ProgressBar.Visible = False
                Button1.Visible = False
            End If
        End If
        TmrMain.Start()
    End Sub

    ''' <summary>
    ''' Settings are saved before the question, so they are saved even when the user cancels. OK
    ''' ends the whole program with End; Cancel keeps the window open.
    ''' </summary>
    Private Sub FrmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SaveConfig()
        Dim Temp As MsgBoxResult = MsgBox(Info(ParaSet.info_Text.退出), MsgBoxStyle.OkCancel + MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
        If Temp = MsgBoxResult.Ok Then
            e.Cancel = False
            End
        ElseIf Temp = MsgBoxResult.Cancel Then
            e.Cancel = True
        End If
    End Sub
    Private Sub RefreshToolStrip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStrip.Click
        Com_Err = False
        ComCheck()
    End Sub
    ''' <summary>
    ''' Rebuilds the port choices in both the toolbar combo and the Port menu in the same order:
    ''' "USB" first when offered, then the serial port names.
    ''' PortToolStripMenuItem_DropDownItemClicked relies on that order to map indices.
    ''' </summary>
    Sub ComCheck()
        ' Any failing step is skipped and the next one runs, so a port enumeration or selection
        ' error leaves a partly filled list instead of an exception.
        On Error Resume Next
        Dim PortNum As Byte

        PortToolStripMenuItem.DropDownItems.Clear()
        ToolStripSplitButton1.Items.Clear()


        ' USB is offered for every model except the one named here.
        If ContrConfig.Name <> "FPC615" Then
            PortToolStripMenuItem.DropDownItems.Add("USB")
            ToolStripSplitButton1.Items.Add("USB")
        End If

        ToolStripSplitButton1.Items.AddRange(SerialPort.GetPortNames)

        For PortNum = 0 To SerialPort.GetPortNames.GetLongLength(0) - 1
            PortToolStripMenuItem.DropDownItems.Add(SerialPort.GetPortNames(PortNum))
        Next

        If ToolStripSplitButton1.Items.Count > 0 Then
            ' With no saved port, the first entry is selected. That runs the selection handler,
            ' and ComStyle is then forced to USB, so the OpenCom below is skipped.
            If Len(SysSetting.ComName) = 0 Then
                ToolStripSplitButton1.SelectedIndex = 0
                PortToolStripMenuItem.DropDownItems(0).Select()

                ComStyle = ComType.USB
            Else
                ' A saved port name that is no longer among the items leaves nothing selected, so
                ' the first entry is taken instead.
                ToolStripSplitButton1.SelectedItem = SysSetting.ComName

                If ToolStripSplitButton1.SelectedItem Is Nothing Then
                    ToolStripSplitButton1.SelectedIndex = 0
                End If
            End If

            If ComStyle <> ComType.USB Then
                OpenCom()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Queues a read of the module's configuration and clears the shown file path, since the values
    ''' will no longer come from a file.
    ''' </summary>
    Private Sub ReadToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadToolStripButton.Click
        ToolStripTextBox4.Text = ""
        ConfigFileToolStrip.Visible = False
        ToolStripTextBox4.Visible = False
        ComCmd.RConfig = True
        WorkNum = 5
    End Sub
    Private Sub NewToolStripSplitButton_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripSplitButton.ButtonClick

    End Sub

    ''' <summary>
    ''' Writing is allowed only when the edited model (ContrConfig) equals the connected model
    ''' (ContrMonitor). After confirmation it queues the write together with ZK.WriteZiKuFlag.
    ''' </summary>
    Private Sub WriteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteToolStripButton.Click, WriteToolStripMenuItem.Click
        Dim Frm As Form
        If Not (ContrConfig.Name = ContrMonitor.Name) Then
            MsgBox(Info(ParaSet.info_Text.当前模块与连接模块的型号不符), MsgBoxStyle.Exclamation, Info(ParaSet.info_Text.警告))
        Else
            ' This model is confirmed through the FrmWarning dialog instead of the message box;
            ' both paths queue the same write.
            If (ContrConfig.Name = "FPC615_S05") Then
                Frm = New FrmWarning
                If (Frm.ShowDialog = Windows.Forms.DialogResult.OK) Then
                    ZK.WriteZiKuFlag = True
                    ComCmd.WConfig = True
                    WorkNum = 6
                End If

            Else
                If (MsgBox(Info(ParaSet.info_Text.确认将配置写入模块_非专业人员请勿操作), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then
                    ZK.WriteZiKuFlag = True
                    ComCmd.WConfig = True
                    WorkNum = 6
                End If
            End If

        End If


    End Sub

    ''' <summary>
    ''' The settings dialog opens only if the password dialog was not cancelled and left
    ''' OperatePower above 0.
    ''' </summary>
    Private Sub LimitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitToolStripMenuItem.Click
        If InPW.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        If OperatePower > 0 Then
            OperateSet.ShowDialog()
            OperateSet.Close()
        End If
    End Sub

    ''' <summary>
    ''' Sets CancelFlag for whatever read or write is running; the button is hidden so it can be
    ''' pressed only once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox(Info(ParaSet.info_Text.确定要取消), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok Then
            CancelFlag = True
            Me.Button1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' ShouldSave keeps the current values while the language changes. Control names on the open
    ''' page are then reapplied in the new language.
    ''' </summary>
    Private Sub ChineseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChineseToolStripMenuItem.Click
        SysSetting.Language = LanguageType.简体中文
        ChangeLanguage(ContrConfig.Name, ShouldSave:=True)
        InitControlsName(fr.Name, fr)
        Clear_Config_String()
    End Sub
    Private Sub EnglishToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnglishToolStripMenuItem.Click
        SysSetting.Language = LanguageType.英文
        ChangeLanguage(ContrConfig.Name, ShouldSave:=True)
        InitControlsName(fr.Name, fr)
        Clear_Config_String()
    End Sub

    ''' <summary>
    ''' Replaces the current page with the translation form directly, outside the tree, using the
    ''' same MDI setup as AfterSelect.
    ''' </summary>
    Private Sub ToolsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolsMenu.Click
        fr.Close()
        fr = Frm_Translate
        fr.AutoScroll = True
        fr.AutoSize = False
        fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        fr.MdiParent = Me                                                  'MdiParent子窗体父窗体绑定
        fr.ControlBox = False
        fr.WindowState = Windows.Forms.FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>
    ''' Paints the collapse arrow at the splitter's middle, offset by (-8, -20). With height 400 the
    ''' text starts at y 180, inside the 178 to 202 band that MouseMove and MouseUp treat as the
    ''' arrow.
    ''' </summary>
    Private Sub DrawSplit()
        Dim g As Graphics
        Dim f As Font
        Dim brush As SolidBrush
        g = Splitter1.CreateGraphics
        f = New Font("宋体", 14)
        brush = New SolidBrush(Color.Black)
        g.Clear(Splitter1.BackColor)
        If SplitState Then
            g.DrawString("<", f, brush, Splitter1.Width / 2 - 8, Splitter1.Height / 2 - 20)
        Else
            g.DrawString(">", f, brush, Splitter1.Width / 2 - 8, Splitter1.Height / 2 - 20)
        End If
        g.Dispose()
        f.Dispose()
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Repaints the whole form once after a toggle, so the layout redraws after Panel1 is shown or
    ''' hidden.
    ''' </summary>
    Private Sub Splitter1_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseCaptureChanged
        If SplitRefresh Then
            Me.Refresh()
            SplitRefresh = False
        End If
    End Sub

    Private Sub Splitter1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Splitter1.MouseMove
        ' Inside the arrow band the cursor stays normal to signal a click target; elsewhere it
        ' shows the resize cursor. VB "/" is floating division, so odd heights give half-pixel
        ' limits.
        If (e.Y > (Splitter1.Height / 2 - 22) And e.Y < (Splitter1.Height / 2 + 2)) Then
            Splitter1.Cursor = Cursors.Default

        Else
            Splitter1.Cursor = Cursors.SizeWE

        End If
    End Sub

    ''' <summary>
    ''' A release inside the arrow band toggles the panel and SplitState together; releases
    ''' elsewhere leave them unchanged.
    ''' </summary>
    Private Sub Splitter1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Splitter1.MouseUp
        If (e.Y > (Splitter1.Height / 2 - 22) And e.Y < (Splitter1.Height / 2 + 2)) Then
            If SplitState Then
                SplitState = False
                Panel1.Visible = False
                SplitRefresh = True
            Else
                SplitState = True
                Panel1.Visible = True
                SplitRefresh = True
            End If

        End If
    End Sub

    Private Sub Splitter1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Splitter1.Paint
        DrawSplit()
    End Sub
    Private Sub FrmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        DrawSplit()
    End Sub
    ''' <summary>
    ''' When collapsed, hovering the splitter shows Panel1 without changing SplitState, so the arrow
    ''' still reads as collapsed.
    ''' </summary>
    Private Sub Splitter1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseEnter
        If ((Not SplitState) And (Not Panel1.Visible)) Then
            Panel1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Queues a read without setting WorkNum or clearing the file path, unlike the Read button.
    ''' </summary>
    Private Sub ReadConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadConfigToolStripMenuItem.Click
        ComCmd.RConfig = True
    End Sub

    ''' <summary>
    ''' Finds the menu item marked Selected and selects the combo entry at the same index, which
    ''' runs the combo's port-change handler. The two lists are built in the same order in ComCheck.
    ''' </summary>
    Private Sub PortToolStripMenuItem_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PortToolStripMenuItem.DropDownItemClicked
        Dim PortNum As Byte

        For PortNum = 0 To PortToolStripMenuItem.DropDownItems.Count - 1
            If PortToolStripMenuItem.DropDownItems(PortNum).Selected Then
                ToolStripSplitButton1.SelectedIndex = PortNum
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves to the current path. If that fails (for example when no file is open and the path is
    ''' empty), it falls back to Save As.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If (Not SaveFile(ToolStripTextBox4.Text)) Then
            SaveAsToolStripMenuItem_Click(sender, e)
        End If
    End Sub
    Private Function SaveFile(ByVal FileName As String) As Boolean
        ' The page is disabled and re-enabled with ReadWriteFlag False before the values are
        ' collected.
        ReadWriteFlag = False
        fr.Enabled = False
        fr.Enabled = True

        ' 36 "Name=value" lines: 10 sensors, 12 inputs, 1 maintenance alarm, 5 maintenance labels
        ' and 8 AIN8 sensors. The index order must match the order OpenToolStripButton_Click reads
        ' them back in.
        Dim SomeConfigString As String() = New String(35) {}
        SomeConfigString(0) = "Sensor 1 String=" + Config_string.传感器1字符串
        SomeConfigString(1) = "Sensor 2 String=" + Config_string.传感器2字符串
        SomeConfigString(2) = "Sensor 3 String=" + Config_string.传感器3字符串
        SomeConfigString(3) = "Sensor 4 String=" + Config_string.传感器4字符串
        SomeConfigString(4) = "Sensor 5 String=" + Config_string.传感器5字符串
        SomeConfigString(5) = "Sensor 6 String=" + Config_string.传感器6字符串
        SomeConfigString(6) = "Sensor 7 String=" + Config_string.传感器7字符串
        SomeConfigString(7) = "Sensor 8 String=" + Config_string.传感器8字符串
        SomeConfigString(8) = "Sensor 9 String=" + Config_string.传感器9字符串
        SomeConfigString(9) = "Sensor 10 String=" + Config_string.传感器10字符串
        SomeConfigString(10) = "Input 1 String=" + Config_string.开关量输入口1显示字符串
        SomeConfigString(11) = "Input 2 String=" + Config_string.开关量输入口2显示字符串
        SomeConfigString(12) = "Input 3 String=" + Config_string.开关量输入口3显示字符串
        SomeConfigString(13) = "Input 4 String=" + Config_string.开关量输入口4显示字符串
        SomeConfigString(14) = "Input 5 String=" + Config_string.开关量输入口5显示字符串
        SomeConfigString(15) = "Input 6 String=" + Config_string.开关量输入口6显示字符串
        SomeConfigString(16) = "Input 7 String=" + Config_string.开关量输入口7显示字符串
        SomeConfigString(17) = "Input 8 String=" + Config_string.开关量输入口8显示字符串
        SomeConfigString(18) = "Input 9 String=" + Config_string.开关量输入口9显示字符串
        SomeConfigString(19) = "Input 10 String=" + Config_string.开关量输入口10显示字符串
        SomeConfigString(20) = "Input 11 String=" + Config_string.开关量输入口11显示字符串
        SomeConfigString(21) = "Input 12 String=" + Config_string.开关量输入口12显示字符串
        SomeConfigString(22) = "Maintain String=" + Config_string.维护报警显示字符串
        SomeConfigString(23) = "Maintain 1 String=" + Config_string.维护1标签
        SomeConfigString(24) = "Maintain 2 String=" + Config_string.维护2标签
        SomeConfigString(25) = "Maintain 3 String=" + Config_string.维护3标签
        SomeConfigString(26) = "Maintain 4 String=" + Config_string.维护4标签
        SomeConfigString(27) = "Maintain 5 String=" + Config_string.维护5标签
        SomeConfigString(28) = "AIN8Sensor 1 String=" + Config_string.AIN8传感器1字符串
        SomeConfigString(29) = "AIN8Sensor 2 String=" + Config_string.AIN8传感器2字符串
        SomeConfigString(30) = "AIN8Sensor 3 String=" + Config_string.AIN8传感器3字符串
        SomeConfigString(31) = "AIN8Sensor 4 String=" + Config_string.AIN8传感器4字符串
        SomeConfigString(32) = "AIN8Sensor 5 String=" + Config_string.AIN8传感器5字符串
        SomeConfigString(33) = "AIN8Sensor 6 String=" + Config_string.AIN8传感器6字符串
        SomeConfigString(34) = "AIN8Sensor 7 String=" + Config_string.AIN8传感器7字符串
        SomeConfigString(35) = "AIN8Sensor 8 String=" + Config_string.AIN8传感器8字符串

        ' The result comes straight from ContrConfig.SaveConfigs; callers use False to choose Save
        ' As or to show an error.
        Return ContrConfig.SaveConfigs(FileName, SomeConfigString)
    End Function
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        SaveToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim dlg As New SaveFileDialog()
        With dlg
            .FileName = ""
            ' Filter is display text, a bar, then the pattern, so only .hgm files are listed.
            .Filter = "config.hgm|*.hgm;"

            If .ShowDialog = Windows.Forms.DialogResult.OK Then        '判断用户是选择了“取消”还是“确定”按钮
                ToolStripTextBox4.Visible = True
                ToolStripTextBox4.Text = .FileName

                If (SaveFile(ToolStripTextBox4.Text)) Then
                    MsgBox(Info(ParaSet.info_Text.文件保存成功), vbExclamation, Info(ParaSet.info_Text.保存))
                Else
                    MsgBox(Info(ParaSet.info_Text.错误))
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Loads a .hgm file into ContrConfig and the 36 display strings, then pushes the values into
    ''' the open page.
    ''' </summary>
    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        Dim Dlg As New OpenFileDialog
        Dim LoadFilePath As String
        Dlg.Filter = "config.hgm|*.hgm;"

        If Dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            LoadFilePath = Dlg.FileName
            ToolStripTextBox4.Text = LoadFilePath
            ToolStripTextBox4.Visible = True
            ConfigFileToolStrip.Visible = True
            Dim SomeConfigString(35) As String
            ' The page is disabled while loading, so it is not refreshed from partly loaded
            ' values.
            ReadWriteFlag = False
            fr.Enabled = False

            If ContrConfig.LoadConfigs(LoadFilePath, SomeConfigString) Then             '有些参数，来自motower／modem需要判断

                ' Values read from a file are clamped per model. Out-of-range selections are reset
                ' to the parameter's InitValue; for example a stored 3 where the maximum is 2
                ' becomes the default.
                If (ContrConfig.Name = "FPC615") Then
                    If ContrConfig.RWConfigList(BigConfig.输出口设置).ConfigList(Config_Output.开关量输出口1与输出有效类型).IndataValue > 1 Then
                        ContrConfig.RWConfigList(BigConfig.输出口设置).ConfigList(Config_Output.开关量输出口1与输出有效类型).IndataValue = ContrConfig.RWConfigList(BigConfig.输出口设置).ConfigList(Config_Output.开关量输出口1与输出有效类型).InitValue
                    End If
                ElseIf (ContrConfig.Name = "FPC915") Then 'max=2

                    If ContrConfig.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue > 2 Then
                        ContrConfig.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue = ContrConfig.RWConfigList(BigConfig.管网设置).ConfigList(21).InitValue
                    End If

                End If

                ' Indices here mirror SaveFile: 0 to 9 sensors, 10 to 21 inputs, 22 the
                ' maintenance alarm, 23 to 27 maintenance labels, 28 to 35 AIN8 sensors.
                Config_string.传感器1字符串 = SomeConfigString(0)
                Config_string.传感器2字符串 = SomeConfigString(1)
                Config_string.传感器3字符串 = SomeConfigString(2)
                Config_string.传感器4字符串 = SomeConfigString(3)
                Config_string.传感器5字符串 = SomeConfigString(4)
                Config_string.传感器6字符串 = SomeConfigString(5)
                Config_string.传感器7字符串 = SomeConfigString(6)
                Config_string.传感器8字符串 = SomeConfigString(7)
                Config_string.传感器9字符串 = SomeConfigString(8)
                Config_string.传感器10字符串 = SomeConfigString(9)
                Config_string.开关量输入口1显示字符串 = SomeConfigString(10)
                Config_string.开关量输入口2显示字符串 = SomeConfigString(11)
                Config_string.开关量输入口3显示字符串 = SomeConfigString(12)
                Config_string.开关量输入口4显示字符串 = SomeConfigString(13)
                Config_string.开关量输入口5显示字符串 = SomeConfigString(14)
                Config_string.开关量输入口6显示字符串 = SomeConfigString(15)
                Config_string.开关量输入口7显示字符串 = SomeConfigString(16)
                Config_string.开关量输入口8显示字符串 = SomeConfigString(17)
                Config_string.开关量输入口9显示字符串 = SomeConfigString(18)
                Config_string.开关量输入口10显示字符串 = SomeConfigString(19)
                Config_string.开关量输入口11显示字符串 = SomeConfigString(20)
                Config_string.开关量输入口12显示字符串 = SomeConfigString(21)
                Config_string.维护报警显示字符串 = SomeConfigString(22)
                Config_string.维护1标签 = SomeConfigString(23)
                Config_string.维护2标签 = SomeConfigString(24)
                Config_string.维护3标签 = SomeConfigString(25)
                Config_string.维护4标签 = SomeConfigString(26)
                Config_string.维护5标签 = SomeConfigString(27)
                Config_string.AIN8传感器1字符串 = SomeConfigString(28)
                Config_string.AIN8传感器2字符串 = SomeConfigString(29)
                Config_string.AIN8传感器3字符串 = SomeConfigString(30)
                Config_string.AIN8传感器4字符串 = SomeConfigString(31)
                Config_string.AIN8传感器5字符串 = SomeConfigString(32)
                Config_string.AIN8传感器6字符串 = SomeConfigString(33)
                Config_string.AIN8传感器7字符串 = SomeConfigString(34)
                Config_string.AIN8传感器8字符串 = SomeConfigString(35)
                ' Enabling the page with ReadWriteFlag True is the step that pushes the loaded
                ' values into it; the flag is then set back to False.
                ReadWriteFlag = True
                fr.Enabled = True
                ' 读入后改回保存: Mono 的模态对话框也会使页面失效, 不能再覆盖未保存的修改
                ReadWriteFlag = False
            Else
                ' On a failed load the path is cleared and the page re-enabled without setting
                ' ReadWriteFlag to True, so the page is not refreshed from the file.
                ToolStripTextBox4.Text = ""
                ToolStripTextBox4.Visible = False
                ConfigFileToolStrip.Visible = False
                fr.Enabled = True
                MsgBox(Info(ParaSet.info_Text.打开文件时出错), vbExclamation, Info(ParaSet.info_Text.提示))
            End If
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Frm_About.ShowDialog()
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        Click_OnLineUpdate = True
        Frm_UpDate.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fetches a web page, decoded as GB2312, and returns the text between the pattern's fixed
    ''' prefix and its trailing '.rar"' on the first line that contains both. For example, prefix +
    ''' "_2" + '.rar"' yields "_2".
    ''' </summary>
    Public Function GetPage(ByVal WebUrl As String) As String
        Dim ur As New Uri(WebUrl)
        ' The lazy group stops at the first following 'rar"'. The "." before it matches any
        ' character, so the Contains check below makes sure there is a literal dot.
        Dim reg As String = "soft/shuomingshu/FPC915(.*?).rar""" ' 设置正则表达式和选项
        Dim match As String = "soft/shuomingshu/FPC915"
        Dim regx As New Regex(reg, RegexOptions.Multiline)
        Dim result As String = "" ' 取得匹配结果文本
        Try
            Dim req As HttpWebRequest = DirectCast(HttpWebRequest.Create(ur), HttpWebRequest)
            req.Method = "GET"
            ' 获取服务器返回的资源
            Dim re As HttpWebResponse = DirectCast(req.GetResponse(), HttpWebResponse)
            req.KeepAlive = False
            Dim sr As New StreamReader(re.GetResponseStream(), Encoding.GetEncoding("GB2312"))
            ' Each line overwrites result, and a non-matching line resets it to "". If no line
            ' qualifies, the return value is whatever the last line left, which is "" when that
            ' line did not match.
            While Not sr.EndOfStream
                result = sr.ReadLine()
                If regx.IsMatch(result) Then
                    result = regx.Match(result).Value
                    If (result.Contains(".rar" + Chr(34))) Then
                        result = result.Replace(match, "")
                        result = result.Replace(".rar" + Chr(34), "")
                        Exit While
                    End If
                Else
                    result = ""
                End If
            End While
            re.Close()
            NetErr = False
            Return result
        Catch ex As Exception
            NetErr = True
            Return result
        End Try

    End Function

    ''' <summary>
    ''' Stores the chosen Modbus address (1 to 254 from InitValue's list) as text in the settings.
    ''' </summary>
    Private Sub ToolStripTextBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox3.SelectedIndexChanged


        SysSetting.ModAddr = ToolStripTextBox3.Text

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintConfig.StartPrintFrmFun()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenToolStripButton_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts a new configuration for this model after confirmation. NewCtrl stays True for the
    ''' whole rebuild, and ChangeLanguage without ShouldSave replaces ContrConfig with fresh values.
    ''' </summary>
    Private Sub FPC915AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPC915AToolStripMenuItem.Click, FPC915AToolStripMenuItem1.Click
        If (MsgBox(Info(ParaSet.info_Text.新建), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then


            NewCtrl = True

            ChangeLanguage("FPC915A")

            ' ModName is stored after the rebuild; at startup InitValue passes SysSetting.ModName
            ' to ChangeLanguage. The file path is cleared because the values are no longer those
            ' of an opened file.
            SysSetting.ModName = "FPC915A"
            ToolStripTextBox4.Text = ""
            ConfigFileToolStrip.Visible = False
            ToolStripTextBox4.Visible = False
            NewCtrl = False
        End If
    End Sub

    Private Sub FPC915BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPC915BToolStripMenuItem.Click, FPC915BToolStripMenuItem1.Click
        If (MsgBox(Info(ParaSet.info_Text.新建), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then
            ChangeLanguage("FPC915B")
            SysSetting.ModName = "FPC915B"
        End If
    End Sub

    Private Sub FPC915ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPC915ToolStripMenuItem.Click, FPC915ToolStripMenuItem1.Click
        If (MsgBox(Info(ParaSet.info_Text.新建), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then


            NewCtrl = True

            ChangeLanguage("FPC915")

            SysSetting.ModName = "FPC915"
            ToolStripTextBox4.Text = ""
            ConfigFileToolStrip.Visible = False
            ToolStripTextBox4.Visible = False
            NewCtrl = False
        End If
    End Sub

    Private Sub FPC615ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPC615ToolStripMenuItem.Click, FPC615ToolStripMenuItem1.Click
        If (MsgBox(Info(ParaSet.info_Text.新建), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then


            NewCtrl = True

            ChangeLanguage("FPC615")

            SysSetting.ModName = "FPC615"
            ToolStripTextBox4.Text = ""
            ConfigFileToolStrip.Visible = False
            ToolStripTextBox4.Visible = False
            NewCtrl = False
        End If
    End Sub

    Private Sub FPC615S05ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FPC615S05ToolStripMenuItem.Click, FPC615S05ToolStripMenuItem1.Click
        If (MsgBox(Info(ParaSet.info_Text.新建), vbCritical + vbQuestion + vbOKCancel, Info(ParaSet.info_Text.警告)) = MsgBoxResult.Ok) Then


            NewCtrl = True

            ChangeLanguage("FPC615_S05")

            SysSetting.ModName = "FPC615_S05"
            ToolStripTextBox4.Text = ""
            ConfigFileToolStrip.Visible = False
            ToolStripTextBox4.Visible = False
            NewCtrl = False
        End If
    End Sub

    ''' <summary>
    ''' Shows the all-users application data folder path in a message box.
    ''' </summary>
    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click
        MessageBox.Show(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData)
    End Sub

    ''' <summary>
    ''' The stop-bit setting is the combo index plus one (index 0 gives 1, index 1 gives 2). Tag
    ''' mirrors the index the same way InitValue sets it.
    ''' </summary>
    Private Sub ToolStripComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox3.SelectedIndexChanged
        SysSetting.StopBit = ToolStripComboBox3.SelectedIndex + 1
        ToolStripComboBox3.Tag = ToolStripComboBox3.SelectedIndex
    End Sub
End Class
