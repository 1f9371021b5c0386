''' <summary>
''' Edits the settings of one programmable pressure sensor, chosen by the number in the form tag,
''' against the shared RWConfigList tables: curve type, open-circuit action, pressure unit, rated
''' pressure, upper and lower stop and warning limits with their delays, and a display name.
''' InitForm resolves the per-sensor Config_Sensor indexes once by building enum member names from
''' SensorID. ReadValue then copies table values into the controls, and WriteValue copies them back
''' in the same order. Load, EnabledChanged and FormClosed drive the exchange: the page reads when
''' its enabled state changes with ReadWriteFlag set, writes when it changes with the flag cleared,
''' and writes again on close. ReadFailed stops a partial read from being written back, and isLoad
''' keeps the unit rescale in ComboBox4_SelectedIndexChanged from running during the first load.
''' </summary>
Public Class Frm_Sensor_Pipe
    Dim ReadFailed As Boolean    'the last ReadValue stopped partway: WriteValue stores nothing
    ''' <summary>
    ''' False until Load has finished its first ReadValue; ComboBox4_SelectedIndexChanged exits at
    ''' once while it is False.
    ''' </summary>
    Private isLoad As Boolean = False
    Private ComboBoxLoad As Boolean = False
    ''' <summary>
    ''' SensorID is frmTagSensorNum plus 3, so sensor 1 maps to 4 and sensor 7 to 10, the range that
    ''' the name Select Case blocks in ReadValue and WriteValue cover.
    ''' </summary>
    Private frmTagSensorNum, SensorID As Byte
    ''' <summary>
    ''' Each *_Index holds a Config_Sensor member found by name in InitForm and is used as a
    ''' position in ConfigList; until InitForm runs they hold the enum default, so ReadValue and
    ''' WriteValue rely on InitForm having run first.
    ''' </summary>
    Dim SensorType_Index, CurveType_Index, Action_Index As Mod_ComProtocol.Config_Sensor
    Dim OverStEn_Index, OverStSetVal_Index, OverStDelay_Index As Mod_ComProtocol.Config_Sensor
    Dim UnderStEn_Index, UnderStSetVal_Index, UnderStDelay_Index As Mod_ComProtocol.Config_Sensor
    Dim OverWarnEn_Index, OverWarnSetVal_Index, OverWarnReturn_Index, OverWarnDelay_Index As Mod_ComProtocol.Config_Sensor
    Dim UnderWarnEn_Index, UnderWarnSetVal_Index, UnderWarnReturn_Index, UnderWarnDelay_Index As Mod_ComProtocol.Config_Sensor
    Dim OverShutDownStr, UnderShutDownStr As String '记忆可编程扩展传感器的关停和开停语言

    Private Sub Frm_Sensor_Pipe_EnabledChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles Me.EnabledChanged

        ' ReadWriteFlag picks the direction each time the enabled state flips: True reloads the
        ' controls from the tables, False pushes the controls back.
        If ReadWriteFlag Then
            ReadValue()
            ' Repeats the ComboBox2 rule because setting SelectedIndex in ReadValue raises
            ' SelectedIndexChanged only when the index actually changes, so Button1 could
            ' otherwise keep a stale state.
            If ComboBox2.SelectedIndex = 0 Then
                Button1.Enabled = False
            Else
                Button1.Enabled = True
            End If

            ' Sensor number 2 gives SensorID 5, the same sensor that ReadValue names by default
            ' when the flag at RWConfigList(BigConfig.调速设置).ConfigList(5) equals 1.
            If frmTagSensorNum = 2 Then
                If ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(5).IndataValue = 1 Then
                    ' The caption is mirrored to FrmMain.Label1 so the main form shows the same
                    ' title as the group box.
                    If SysSetting.Language = LanguageType.简体中文 Then
                        GroupBox1.Text = "可编程传感器2(进水压力)"
                        FrmMain.Label1.Text = GroupBox1.Text
                    Else
                        GroupBox1.Text = "Flexible Sensor 2(Inlet Pressure)"
                        FrmMain.Label1.Text = GroupBox1.Text
                    End If
                Else
                    ' Otherwise the caption comes from the configName of the tag on a fixed tree
                    ' node (first root, its child 2, that child's child 4); a tag that is not a
                    ' NodeTagInfo makes this assignment throw.
                    Dim tagInfo As Define.NodeTagInfo = FrmMain.TreeView1.Nodes.Item(0).Nodes.Item(2).Nodes.Item(4).Tag
                    GroupBox1.Text = tagInfo.configName
                    FrmMain.Label1.Text = GroupBox1.Text
                End If
            End If

        Else
            ' WriteValue returns at once after a failed read, so disabling the page then changes
            ' nothing in the tables.
            WriteValue()
        End If

    End Sub
    Private Sub Frm_Sensor_Pipe_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing also saves, so edits made since the last disable are kept; the ReadFailed guard
        ' still applies.
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Pipe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' InitForm must come first: it fills the combo item lists and sets the index fields that
        ' ReadValue uses.
        InitForm()
        ' Taken after InitForm has set the language-specific check box texts, so the remembered
        ' strings follow the chosen language.
        OverShutDownStr = CheckBox1.Text    '记忆可编程扩展传感器的关停和开停语言
        UnderShutDownStr = CheckBox2.Text   '记忆可编程扩展传感器的关停和开停语言
        ' isLoad is set only after ReadValue, so setting ComboBox4 during the first load does not
        ' run the unit rescale in ComboBox4_SelectedIndexChanged.
        ComboBoxLoad = True
        ReadValue()
        isLoad = True
    End Sub

    Private Sub InitForm()
        GroupBox1.Text = FrmMain.Label1.Text
        ' Val reads the leading number of frmInfo and the result is stored as a Byte; for frmInfo
        ' "2", frmTagSensorNum is 2 and SensorID becomes 5.
        frmTagSensorNum = Val(CType(fr.Tag, Define.NodeTagInfo).frmInfo)

        SensorID = frmTagSensorNum + 3
        ' Item lists are filled here, before ReadValue assigns SelectedIndex; a stored index past
        ' the end of a list throws and ends ReadValue at that field.
        ComboBox3.Items.AddRange(ParaSet.StrList.SensorAction)
        ' Each index is looked up by a name built from SensorID, e.g. SensorID 5 gives "传感器5类型";
        ' Enum.Parse throws ArgumentException when no member has that name, and nothing in
        ' InitForm catches it, so every sensor number in use needs all of these names in
        ' Config_Sensor.
        SensorType_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "类型")
        CurveType_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "曲线类型")
        Action_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "开路动作")

        OverStEn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限停机值使能")
        OverStSetVal_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限停机值阈值或百分比")
        OverStDelay_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限停机值延时值")
        UnderStEn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限停机值使能")
        UnderStSetVal_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限停机值阈值或百分比")
        UnderStDelay_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限停机值延时值")

        OverWarnEn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限警告值使能")
        OverWarnSetVal_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限警告值阈值或百分比")
        OverWarnReturn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限警告值返回值或百分比")
        OverWarnDelay_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "上限警告值延时值")
        UnderWarnEn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限警告值使能")
        UnderWarnSetVal_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限警告值阈值或百分比")
        UnderWarnReturn_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限警告值返回值或百分比")
        UnderWarnDelay_Index = [Enum].Parse(GetType(Mod_ComProtocol.Config_Sensor), "传感器" & SensorID & "下限警告值延时值")
        ComboBox2.Items.AddRange(ParaSet.StrList.PressureType)
        Panel6.Visible = True
        ' These texts replace the designer texts and are then captured by Load into
        ' OverShutDownStr and UnderShutDownStr.
        If SysSetting.Language = LanguageType.简体中文 Then
            CheckBox1.Text = "开机返回"
            CheckBox2.Text = "过低开机"
        Else
            CheckBox1.Text = "Over Stop"
            CheckBox2.Text = "Under Start"
        End If
    End Sub

    ''' <summary>
    ''' Loads controls from RWConfigList(BigConfig.传感器设置) in order. An exception on any field jumps to the message
    ''' box and leaves all later fields unread.
    ''' </summary>
    Private Sub ReadValue()
        Dim sStr As String = ""
        Dim Config As RWConfig
        Try
            ' Cleared at the start so a read that now succeeds allows writing again after an
            ' earlier failure.
            ReadFailed = False
            Config = ContrConfig.RWConfigList(BigConfig.传感器设置)
            ' Setting SelectedIndex raises ComboBox2_SelectedIndexChanged, which turns Button1 on
            ' or off for the curve editor.
            ComboBox2.SelectedIndex = Config.ConfigList(CurveType_Index).IndataValue
            ComboBox3.SelectedIndex = Config.ConfigList(Action_Index).IndataValue
            ' The unit index comes from another table, 管网设置 entry 21. It is set before the
            ' pressure values, so on a re-read after Load, a unit change rescales the editors
            ' first and the new values are then assigned under the new scale.
            ComboBox4.SelectedIndex = ContrConfig.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue
            ' The rated pressure uses the fixed 管网额定压力 entry, not a per-sensor index, so every
            ' sensor shown on this form edits the same value.
            EditConfig_00.CValue = ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.管网额定压力).IndataValue
            ' Assigning to Checked turns any nonzero value into True; a stored 2 shows as checked
            ' and WriteValue stores it back as 1. A change in Checked also runs the matching
            ' CheckedChanged handler, which enables that limit's panel.
            CheckBox1.Checked = Config.ConfigList(OverStEn_Index).IndataValue
            EditConfig_1.CValue = Config.ConfigList(OverStSetVal_Index).IndataValue
            EditConfig_2.CValue = Config.ConfigList(OverStDelay_Index).IndataValue
            CheckBox2.Checked = Config.ConfigList(UnderStEn_Index).IndataValue
            EditConfig_3.CValue = Config.ConfigList(UnderStSetVal_Index).IndataValue
            EditConfig_4.CValue = Config.ConfigList(UnderStDelay_Index).IndataValue

            CheckBox3.Checked = Config.ConfigList(OverWarnEn_Index).IndataValue
            EditConfig_5.CValue = Config.ConfigList(OverWarnSetVal_Index).IndataValue
            EditConfig_6.CValue = Config.ConfigList(OverWarnReturn_Index).IndataValue
            EditConfig_7.CValue = Config.ConfigList(OverWarnDelay_Index).IndataValue
            CheckBox4.Checked = Config.ConfigList(UnderWarnEn_Index).IndataValue
            EditConfig_8.CValue = Config.ConfigList(UnderWarnSetVal_Index).IndataValue
            EditConfig_9.CValue = Config.ConfigList(UnderWarnReturn_Index).IndataValue
            EditConfig_10.CValue = Config.ConfigList(UnderWarnDelay_Index).IndataValue
            Config = Nothing
            ' The name string is chosen by SensorID; an ID outside 4 to 10 leaves sStr empty, so
            ' the prompt is shown.
            Select Case SensorID
                Case 4
                    sStr = Config_string.传感器4字符串
                Case 5
                    ' With entry 5 of 调速设置 equal to 1 and no saved name, sensor 5 gets a default
                    ' label in the UI language; that label is not the prompt text, so the next
                    ' WriteValue saves it as the sensor name.
                    If ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(5).IndataValue = 1 And Trim(Config_string.传感器5字符串) = "" Then
                        If SysSetting.Language = LanguageType.简体中文 Then
                            sStr = "进水压力"
                        Else
                            sStr = "Inlet Pressure"
                        End If
                    Else
                        sStr = Config_string.传感器5字符串
                    End If
                Case 6
                    sStr = Config_string.传感器6字符串
                Case 7
                    sStr = Config_string.传感器7字符串
                Case 8
                    sStr = Config_string.传感器8字符串
                Case 9
                    sStr = Config_string.传感器9字符串
                Case 10
                    sStr = Config_string.传感器10字符串
            End Select
            TextBox1.Text = Trim(sStr)
            ' A blank name shows the prompt from Info in grey (124,124,124) rather than an empty
            ' box; black marks a real name.
            If Len(Trim(TextBox1.Text)) = 0 Then
                TextBox1.Text = Info(ParaSet.info_Text.输入传感器名称)
                TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                TextBox1.ForeColor = Color.Black
            End If

        Catch ex As Exception
            ReadFailed = True
            ReadWriteFlag = False    'the read ends here: the box disabling the page must not read again
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Writes every control back into RWConfigList(BigConfig.传感器设置) in the same order ReadValue reads them, then
    ''' stores the name string for this SensorID.
    ''' </summary>
    Private Sub WriteValue()
        ' Stops controls left half-filled by a failed ReadValue from overwriting the tables; the
        ' flag stays set until the next ReadValue begins.
        If ReadFailed Then Exit Sub
        Dim sStr As String = ""
        Dim Config As RWConfig
        Try
            Config = ContrConfig.RWConfigList(BigConfig.传感器设置)
            Config.ConfigList(CurveType_Index).IndataValue = ComboBox2.SelectedIndex
            Config.ConfigList(Action_Index).IndataValue = ComboBox3.SelectedIndex
            ' Goes back to the same 管网设置 entry 21 and 管网额定压力 entry that ReadValue read, so a save
            ' from any sensor page changes these shared values.
            ContrConfig.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue = ComboBox4.SelectedIndex
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.管网额定压力).IndataValue = EditConfig_00.CValue
            ' Check states are stored as 1 or 0, whatever nonzero value was read.
            Config.ConfigList(OverStEn_Index).IndataValue = IIf(CheckBox1.Checked, 1, 0)
            Config.ConfigList(OverStSetVal_Index).IndataValue = EditConfig_1.CValue
            Config.ConfigList(OverStDelay_Index).IndataValue = EditConfig_2.CValue

            Config.ConfigList(UnderStEn_Index).IndataValue = IIf(CheckBox2.Checked, 1, 0)
            Config.ConfigList(UnderStSetVal_Index).IndataValue = EditConfig_3.CValue
            Config.ConfigList(UnderStDelay_Index).IndataValue = EditConfig_4.CValue

            Config.ConfigList(OverWarnEn_Index).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            Config.ConfigList(OverWarnSetVal_Index).IndataValue = EditConfig_5.CValue
            Config.ConfigList(OverWarnReturn_Index).IndataValue = EditConfig_6.CValue
            Config.ConfigList(OverWarnDelay_Index).IndataValue = EditConfig_7.CValue

            Config.ConfigList(UnderWarnEn_Index).IndataValue = IIf(CheckBox4.Checked, 1, 0)
            Config.ConfigList(UnderWarnSetVal_Index).IndataValue = EditConfig_8.CValue
            Config.ConfigList(UnderWarnReturn_Index).IndataValue = EditConfig_9.CValue
            Config.ConfigList(UnderWarnDelay_Index).IndataValue = EditConfig_10.CValue

            Config = Nothing

            ' Text equal to the 输入传感器名称 text is taken as the prompt and stored as an empty name.
            ' Anything else is only left-trimmed, so trailing spaces are kept.
            If TextBox1.Text <> ParaSet.StrList.info_Text(ParaSet.info_Text.输入传感器名称) Then
                sStr = LTrim(TextBox1.Text)
                ' The box is updated with the left-trimmed text so the page shows exactly what is
                ' stored.
                TextBox1.Text = sStr
            Else
                sStr = ""
            End If

            ' An ID outside 4 to 10 matches no case, so no name is stored for it.
            Select Case SensorID
                Case 4
                    Config_string.传感器4字符串 = sStr
                Case 5
                    Config_string.传感器5字符串 = sStr
                Case 6
                    Config_string.传感器6字符串 = sStr
                Case 7
                    Config_string.传感器7字符串 = sStr
                Case 8
                    Config_string.传感器8字符串 = sStr
                Case 9
                    Config_string.传感器9字符串 = sStr
                Case 10
                    Config_string.传感器10字符串 = sStr
            End Select
        Catch ex As Exception
            ' A write failure does not set ReadFailed or ReadWriteFlag, and fields assigned before
            ' the error stay changed in the tables.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try

    End Sub


    ''' <summary>
    ''' Each enable box gates one panel: CheckBox1 gates Panel5, CheckBox2 Panel2, CheckBox3 Panel3
    ''' and CheckBox4 Panel4. These handlers also run whenever ReadValue changes Checked, which
    ''' keeps the panels in step with the loaded values.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Panel5.Enabled = CheckBox1.Checked
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel2.Enabled = CheckBox2.Checked
    End Sub
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel3.Enabled = CheckBox3.Checked
    End Sub
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel4.Enabled = CheckBox4.Checked
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If ComboBoxLoad = False Then Exit Sub
        ComboBox2.Items.Clear()
        CheckBox1.Text = OverShutDownStr
        CheckBox2.Text = UnderShutDownStr
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Serves the seven pressure editors that ComboBox4 also rescales; the delay editors are not
    ''' wired here. With ComboBox4 at index 1, CValue 50 shows as "5.0Mpa(725Psi)", tenths of CValue
    ''' and CValue times 14.5. With any other index, CValue 500 shows as "500kPa(72.50Psi)", CValue
    ''' and CValue times 0.145.
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_3.CValueChange, EditConfig_5.CValueChange, EditConfig_6.CValueChange, EditConfig_8.CValueChange, EditConfig_9.CValueChange, EditConfig_00.CValueChange
        Dim cfgview As EditConfig_ = DirectCast(sender, EditConfig_)
        cfgview.CView = cfgview.CValue & "kPa(" & Format(cfgview.CValue / 10, "0.0") & "Mpa," & Format(cfgview.CValue * 0.145, "0.00") & "Psi," & Format(cfgview.CValue / 100, "0.00") & "Bar)"
        If ComboBox4.SelectedIndex = 1 Then
            cfgview.CView = Format(cfgview.CValue / 10, "0.0") & "Mpa(" & Format(cfgview.CValue * 14.5, "0") & "Psi)"
        Else
            cfgview.CView = cfgview.CValue & "kPa(" & Format(cfgview.CValue * 0.145, "0.00") & "Psi)"
        End If
    End Sub

    ''' <summary>
    ''' A blank or empty box gets the grey prompt back when it loses focus.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If Len(Trim(TextBox1.Text)) = 0 Then
            TextBox1.Text = Info(ParaSet.info_Text.输入传感器名称)
            TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        ' Only a mouse click clears the prompt and switches to black so typed text reads as a real
        ' name; entering the box by keyboard leaves the prompt in place, and a real name is never
        ' cleared here.
        If TextBox1.Text = ParaSet.StrList.info_Text(ParaSet.info_Text.输入传感器名称) Then
            TextBox1.Text = ""
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The prompt itself is exempt from ChkTxtMaxByte with limit 20, so only text the user
        ' enters is checked.
        If TextBox1.Text <> ParaSet.StrList.info_Text(ParaSet.info_Text.输入传感器名称) Then
            ChkTxtMaxByte(TextBox1, 20)
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Index 0 turns off Button1, which opens the curve editor; any other curve type enables
        ' it.
        If ComboBox2.SelectedIndex = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Passes the unit, the curve kind, the ComboBox2 control itself and this form's caption to
    ''' Frm_curve through shared variables, then shows it modally; Close runs only after the dialog
    ''' returns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Index 1 gives MPa and every other index, Bar included, gives kPa, as on the page.
        If ComboBox4.SelectedIndex <> 1 Then
            PressureUnit = Pressure_Unit.kPa
        Else
            PressureUnit = Pressure_Unit.MPa
        End If
        Curve_Type = CurveType.水压曲线
        Curve_CommBox = ComboBox2
        Curve_Caption = Me.Text
        Frm_curve.ShowDialog()
        Frm_curve.Close()
    End Sub

    ''' <summary>
    ''' After the first load, a unit switch reconfigures each of the seven pressure editors in turn
    ''' and then rebuilds all their views; the delay editors keep their settings.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Dim L1, L2 As Long
        If isLoad = False Then Exit Sub '不能在次事件中其它的事件
        ' MPa mode: scale 10, step 0.1, one decimal place and range text 0-900.0; PressureUnit is
        ' set to match the choice Button1_Click makes.
        If ComboBox4.SelectedIndex = 1 Then
            PressureUnit = Pressure_Unit.MPa
            EditConfig_00.CUnit = "MPa"
            EditConfig_00.CRange = "(0-900.0)MPa"
            ' The value is captured before CNTScale, CNumIncrement and CNumPoint change and
            ' assigned back after them, so the editor keeps the number it held before the switch.
            L1 = EditConfig_00.CValue
            EditConfig_00.CNTScale = 10
            EditConfig_00.CNumIncrement = 0.1
            EditConfig_00.CNumPoint = 1
            EditConfig_00.CValue = L1

            EditConfig_1.CUnit = "MPa"
            EditConfig_1.CRange = "(0-900.0)MPa"
            L1 = EditConfig_1.CValue
            EditConfig_1.CNTScale = 10
            EditConfig_1.CNumIncrement = 0.1
            EditConfig_1.CNumPoint = 1
            EditConfig_1.CValue = L1

            EditConfig_3.CUnit = "MPa"
            EditConfig_3.CRange = "(0-900.0)MPa"
            L2 = EditConfig_3.CValue
            EditConfig_3.CNTScale = 10
            EditConfig_3.CNumIncrement = 0.1
            EditConfig_3.CNumPoint = 1
            EditConfig_3.CValue = L2

            EditConfig_5.CUnit = "MPa"
            EditConfig_5.CRange = "(0-900.0)MPa"
            L1 = EditConfig_5.CValue
            EditConfig_5.CNTScale = 10
            EditConfig_5.CNumIncrement = 0.1
            EditConfig_5.CNumPoint = 1
            EditConfig_5.CValue = L1

            EditConfig_6.CUnit = "MPa"
            EditConfig_6.CRange = "(0-900.0)MPa"
            L1 = EditConfig_6.CValue
            EditConfig_6.CNTScale = 10
            EditConfig_6.CNumIncrement = 0.1
            EditConfig_6.CNumPoint = 1
            EditConfig_6.CValue = L1

            EditConfig_8.CUnit = "MPa"
            EditConfig_8.CRange = "(0-900.0)MPa"
            L1 = EditConfig_8.CValue
            EditConfig_8.CNTScale = 10
            EditConfig_8.CNumIncrement = 0.1
            EditConfig_8.CNumPoint = 1
            EditConfig_8.CValue = L1


            EditConfig_9.CUnit = "MPa"
            EditConfig_9.CRange = "(0-900.0)MPa"
            L1 = EditConfig_9.CValue
            EditConfig_9.CNTScale = 10
            EditConfig_9.CNumIncrement = 0.1
            EditConfig_9.CNumPoint = 1
            EditConfig_9.CValue = L1

            ' Views are rebuilt only after every value has been restored; CValue 50 gives
            ' "5.0MPa(725Psi)", 50 divided by 10 and 50 times 14.5.
            EditConfig_00.CView = Format(EditConfig_00.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_00.CValue * 14.5, "0") & "Psi)"
            EditConfig_1.CView = Format(EditConfig_1.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_1.CValue * 14.5, "0") & "Psi)"
            EditConfig_3.CView = Format(EditConfig_3.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_3.CValue * 14.5, "0") & "Psi)"
            EditConfig_5.CView = Format(EditConfig_5.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_5.CValue * 14.5, "0") & "Psi)"
            EditConfig_6.CView = Format(EditConfig_6.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_6.CValue * 14.5, "0") & "Psi)"
            EditConfig_8.CView = Format(EditConfig_8.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_8.CValue * 14.5, "0") & "Psi)"
            EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "MPa(" & Format(EditConfig_9.CValue * 14.5, "0") & "Psi)"


        Else
            ' Any index other than 1 selects kPa: scale 1, step 1, no decimals and range text
            ' 0-9000.
            PressureUnit = Pressure_Unit.kPa
            EditConfig_00.CUnit = "kPa"
            EditConfig_00.CRange = "(0-9000)kPa"
            ' Same capture-and-restore of CValue around the scale change as in the MPa branch.
            L1 = EditConfig_00.CValue
            EditConfig_00.CNTScale = 1
            EditConfig_00.CNumIncrement = 1
            EditConfig_00.CNumPoint = 0
            EditConfig_00.CValue = L1

            EditConfig_1.CUnit = "kPa"
            EditConfig_1.CRange = "(0-9000)kPa"
            L1 = EditConfig_1.CValue
            EditConfig_1.CNTScale = 1
            EditConfig_1.CNumIncrement = 1
            EditConfig_1.CNumPoint = 0
            EditConfig_1.CValue = L1

            EditConfig_3.CUnit = "kPa"
            EditConfig_3.CRange = "(0-9000)kPa"
            L2 = EditConfig_3.CValue
            EditConfig_3.CNTScale = 1
            EditConfig_3.CNumIncrement = 1
            EditConfig_3.CNumPoint = 0
            EditConfig_3.CValue = L2

            EditConfig_5.CUnit = "kPa"
            EditConfig_5.CRange = "(0-9000)kPa"
            L1 = EditConfig_5.CValue
            EditConfig_5.CNTScale = 1
            EditConfig_5.CNumIncrement = 1
            EditConfig_5.CNumPoint = 0
            EditConfig_5.CValue = L1

            EditConfig_6.CUnit = "kPa"
            EditConfig_6.CRange = "(0-9000)kPa"
            L1 = EditConfig_6.CValue
            EditConfig_6.CNTScale = 1
            EditConfig_6.CNumIncrement = 1
            EditConfig_6.CNumPoint = 0
            EditConfig_6.CValue = L1

            EditConfig_8.CUnit = "kPa"
            EditConfig_8.CRange = "(0-9000)kPa"
            L1 = EditConfig_8.CValue
            EditConfig_8.CNTScale = 1
            EditConfig_8.CNumIncrement = 1
            EditConfig_8.CNumPoint = 0
            EditConfig_8.CValue = L1

            EditConfig_9.CUnit = "kPa"
            EditConfig_9.CRange = "(0-9000)kPa"
            L1 = EditConfig_9.CValue
            EditConfig_9.CNTScale = 1
            EditConfig_9.CNumIncrement = 1
            EditConfig_9.CNumPoint = 0
            EditConfig_9.CValue = L1

            ' kPa view is CValue followed by CValue times 0.145 to two decimals; CValue 1000 gives
            ' "1000kPa(145.00Psi)".
            EditConfig_00.CView = EditConfig_00.CValue & "kPa(" & Format(EditConfig_00.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_1.CView = EditConfig_1.CValue & "kPa(" & Format(EditConfig_1.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_3.CView = EditConfig_3.CValue & "kPa(" & Format(EditConfig_3.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_5.CView = EditConfig_5.CValue & "kPa(" & Format(EditConfig_5.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_6.CView = EditConfig_6.CValue & "kPa(" & Format(EditConfig_6.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_8.CView = EditConfig_8.CValue & "kPa(" & Format(EditConfig_8.CValue * 0.145, "0.00") & "Psi)"
            EditConfig_9.CView = EditConfig_9.CValue & "kPa(" & Format(EditConfig_9.CValue * 0.145, "0.00") & "Psi)"

        End If
    End Sub
End Class
