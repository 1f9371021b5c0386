''' <summary>
''' MainWork is a polled state machine that runs one step of a serial work cycle per call. It
''' advances WorkNum and performs the matching step, usually only when a ComCmd request flag is set.
''' Any communication failure sets WorkNum to 0, so the next call runs step 1, which resets the
''' request flags and reopens the port. ReadWriteData fills the shared InData buffer, and each step
''' reads InData immediately after its own call, before another request can overwrite it.
''' getSensorType is used by step 10 to copy sensor type registers into ContrConfig before the
''' calibration block is read.
''' </summary>
Module MainFun
    Sub MainWork()
        Dim Str, ModeName As String
        Dim i As Integer

        ' Keeps the port's stop bits in step with the settings on every call: a setting of 2
        ' selects two stop bits, and any other value selects one.
        If SysSetting.StopBit <> COM.StopBits Then COM.StopBits = IIf(SysSetting.StopBit = 2, IO.Ports.StopBits.Two, IO.Ports.StopBits.One)
        ' The counter is advanced before dispatch, so each call runs the step after the last one
        ' that ran, even if that step returned early.
        WorkNum += 1

        ' A pending calibration write takes priority over the normal order: whatever step would
        ' have run, this call runs step 11 instead.
        If ComCmd.WriteJZData > 0 Then WorkNum = 11
        ' Most steps return at once when their flag is clear, so an idle step costs one call. A
        ' step that waits on another flag leaves its own flag set and tries again on the next
        ' pass.
        Select Case WorkNum
            Case 1
                ComCmd.RConfig = False
                ComCmd.WConfig = False
                ComCmd.WriteClearFlash = False
                ComCmd.WriteChars = False
                ComCmd.RLCDDisPlay = True
                ComCmd.RModeConfig = True
                ComCmd.ReadUcode = True
                ComCmd.WriteJZData = 0
                ComCmd.ReadSensorType = False
                ComCmd.RemoteControl = 0
                ComCmd.RData = 0
                ComCmd.ReadPressEventLog = False
                ComCmd.ClrPressEventLog = False
                ComCmd.WritePicture = False
                ' If the port is flagged in error or fails to open, WorkNum stays at 0, so every
                ' call retries step 1 until the port opens.
                If Not Com_Err Then
                    If Not OpenCom() Then
                        WorkNum = 0
                        Exit Sub
                    End If
                Else
                    WorkNum = 0
                    Exit Sub
                End If
                ' Jumps to 14 so that the next call runs step 15. ReadUcode was just set, so the
                ' device's character tables are read before the first monitoring pass.
                WorkNum = 14
            Case 2
                ' When the device reports a different model name, the monitor controller is
                ' rebuilt under a language-suffixed name; for example, model "X" with Simplified
                ' Chinese selected becomes "X_C".
                ModeName = ContrMonitor.ReadName()
                If ModeName <> ContrMonitor.Name Then
                    Select Case SysSetting.Language
                        Case LanguageType.简体中文
                            Str = ModeName & "_C"
                        Case LanguageType.繁体中文
                            Str = ModeName & "_F"
                        Case Else
                            Str = ModeName & "_E"
                    End Select

                    ContrMonitor = New Controller(ModeName, Str, True)
                    ContrMonitor.InitAlarm()

                End If
                ' A monitoring read failure restarts the cycle at step 1. The 调速设置 group is read
                ' here only while ReadGOVModconfig is set.
                If Not ContrMonitor.ReadMonitoring() Then
                    WorkNum = 0
                    Exit Sub
                Else
                    If ReadGOVModconfig Then
                        If Not ContrMonitor.RWConfigList(BigConfig.调速设置).ReadModValue() Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If

                End If
            Case 3
                ' The flag is cleared even when the read fails, so a failed read is not retried
                ' until step 7 or step 1 sets it again.
                If Not ComCmd.RModeConfig Then Exit Sub
                If Not ContrMonitor.ReadModConfigs() Then
                    WorkNum = 0
                End If
                ComCmd.RModeConfig = False
            Case 4
                ' RemoteControl holds a coil number plus one, and 0 means no command. For example,
                ' a value of 3 writes coil 2 with function code 5 (write single coil).
                If ComCmd.RemoteControl = 0 Then Exit Sub
                ' The first command after start-up sends 0 (coil off). RemoteContorlFlag is then
                ' set to 1 and is not cleared in this module, so later commands send &HFF00 (coil
                ' on).
                If RemoteContorlFlag = 0 Then
                    If Not ReadWriteData(SysSetting.ModAddr, &H5, ComCmd.RemoteControl - 1, 0, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                Else
                    If Not ReadWriteData(SysSetting.ModAddr, &H5, ComCmd.RemoteControl - 1, &HFF00, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 0
            Case 5
            Case 6
                ' Step 6 waits while a mode-config read, a character-table read or Com_Hold is
                ' pending. RConfig stays set, so the read runs on a later pass.
                If Not ComCmd.RConfig Then Exit Sub
                If ComCmd.RModeConfig Then Exit Sub
                If ComCmd.ReadUcode Then Exit Sub
                If Com_Hold Then Exit Sub
                ' When the configuration controller holds a different model from the monitored
                ' one, the UI language and the saved model name are switched first, so the
                ' configuration is read against the monitored model.
                If ContrConfig.Name <> ContrMonitor.Name Then
                    FrmMain.ChangeLanguage(ContrMonitor.Name, False, False)
                    SysSetting.ModName = ContrMonitor.Name
                End If
                If ContrConfig.ReadConfigs() Then
                    Get_Config_string()
                    ' Toggling fr.Enabled with ReadWriteFlag set refreshes the page from the
                    ' values just read.
                    ReadWriteFlag = True
                    fr.Enabled = False
                    fr.Enabled = True
                    ' 读入后改回保存: Mono 的模态对话框也会使页面失效, 不能再覆盖未保存的修改
                    ReadWriteFlag = False
                    MsgBox(Info(info_Text.读取配置完成), MsgBoxStyle.Information, Info(info_Text.提示))
                Else
                    MsgBox(Info(info_Text.读取数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
                ComCmd.RConfig = False
            Case 7
                If Not ComCmd.WConfig Then Exit Sub
                If ComCmd.ReadUcode Then Exit Sub
                ' Levels 0 and 3 are asked for a password, and OperatePower is checked again after
                ' the dialog. If the level is still not allowed, nothing is written, but WConfig
                ' is still cleared below and the request is dropped.
                If OperatePower = 0 Or OperatePower = 3 Then InPW.ShowDialog()
                If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 4 Or OperatePower = 5 Then
                    If ComCmd.RModeConfig Then Exit Sub
                    ReadWriteFlag = False
                    fr.Enabled = False
                    fr.Enabled = True

                    CancelFlag = False
                    If Com_Hold Then Exit Sub
                    Set_Config_string_Position()

                    ' If font data is pending, the flash-clear and character-write requests are
                    ' raised. Step 7 then returns on every pass, keeping WConfig set, until steps
                    ' 12 and 13 have cleared those flags; only then is the configuration written.
                    If Len(ZK.ByteNum) = 0 Or ZK.WriteZiKuFlag = False Then
                        ZK.ByteNum = ""
                    ElseIf Len(ZK.ByteNum) <> 0 And ZK.WriteZiKuFlag = True Then
                        ComCmd.WriteClearFlash = True
                        ComCmd.WriteChars = True
                    End If
                    If ComCmd.WriteChars Then Exit Sub
                    ' Button1 is shown only while the picture and configuration writes run, and it
                    ' is hidden again on success and on each failure.
                    FrmMain.Button1.Visible = True
                    If ComCmd.WritePicture Then
                        ComCmd.WritePicture = False
                        If Not WritePicture() Then
                            FrmMain.Button1.Visible = False
                            MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                            WorkNum = 0
                            Exit Sub
                        End If
                    End If
                    If ContrConfig.WriteConfigs() Then
                        FrmMain.Button1.Visible = False
                        MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
                    Else
                        FrmMain.Button1.Visible = False
                        WorkNum = 0
                        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
                        Exit Sub
                    End If
                End If
                ComCmd.WConfig = False
                ' Asks step 3 to re-read the mode configs after a write, so the monitor shows what
                ' the device now holds.
                ComCmd.RModeConfig = True '采集数据
            Case 8
                If Not ComCmd.ReadEventLog Then Exit Sub
                ' The request is cleared before the read, so a failed read is reported once and is
                ' not repeated on each cycle.
                ComCmd.ReadEventLog = False
                If ContrMonitor.ReadEventlogF() Then
                    MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
                    Frm_Event.Button1.Enabled = True
                Else
                    MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Frm_Event.Button1.Enabled = True
                End If
            Case 9
                If Not ComCmd.ClrEventLog Then Exit Sub
                ' Clearing the event log asks for a password only at level 0; levels 1 to 5 may
                ' clear it.
                If OperatePower = 0 Then
                    InPW.ShowDialog()
                End If
                If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                    If Not ContrMonitor.ClearEvent() Then
                        MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Else
                        MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
                    End If
                End If
                ComCmd.ClrEventLog = False
            Case 10
                ' ReadJZData is not cleared here, so while it is set the calibration block is read
                ' again on every cycle.
                If Not ComCmd.ReadJZData Then Exit Sub
                ' Sensor types are read once per request, because ReadSensorType is cleared after
                ' a successful read or when no read was asked for.
                If ComCmd.ReadSensorType Then
                    If Not getSensorType() Then
                        WorkNum = 0
                        Exit Sub
                    End If
                End If
                ComCmd.ReadSensorType = False
                ' Reads &H3D (61) registers from CompanyJZAddr. ReDim with bound 60 gives 61
                ' elements, so InData(0) to InData(60) are copied exactly.
                If Not ReadWriteData(SysSetting.ModAddr, &H3, CompanyJZAddr, &H3D, 0) Then
                    WorkNum = 0
                    Exit Sub
                Else
                    ReDim JZSJData(60)
                    For i = 0 To 60
                        JZSJData(i) = InData(i)
                    Next
                End If

            Case 11
                If ComCmd.WriteJZData = 0 Then Exit Sub
                ' Calibration writes prompt at levels 0 and 2 and are allowed at levels 1, 3, 4
                ' and 5.
                If OperatePower = 0 Or OperatePower = 2 Then
                    InPW.ShowDialog()
                End If
                If OperatePower = 1 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                    ' WriteJZData packs the slave address in its upper 16 bits and the start
                    ' register in its lower 16. For example, &H10064 writes slave 1 at registers
                    ' 100+i. Entries equal to &HFFFF are skipped and not sent.
                    For i = 0 To JZDataBuf.Length - 1
                        If JZDataBuf(i) <> &HFFFF Then
                            If Not ReadWriteData(ComCmd.WriteJZData >> 16, &H6, (ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0) Then
                                WorkNum = 0
                                ComCmd.WriteJZData = 0
                                Exit Sub
                            End If
                        End If
                    Next
                End If
                ' Cleared whether or not the password allowed the write, so a refused request is
                ' dropped rather than retried.
                ComCmd.WriteJZData = 0
            Case 12
                If Not ComCmd.WriteClearFlash Then Exit Sub
                ' Step 12 runs before step 13 in each pass, so the flash is cleared before the
                ' characters are written.
                ProgressBar.Value = 0
                ProgressBar.Visible = True
                ClrFlashZK()
                ComCmd.WriteClearFlash = False
            Case 13
                If Not ComCmd.WriteChars Then Exit Sub
                ' Also waits on WriteClearFlash, so characters are never written over flash that
                ' has not been cleared.
                If ComCmd.WriteClearFlash Then Exit Sub
                WriteFlashZK()
                WriteUcode()
                ComCmd.WriteChars = False
                ZK.WriteZiKuFlag = False
            Case 14
                ' Language strings are written only after both font steps have finished.
                If ComCmd.WriteClearFlash Then Exit Sub
                If ComCmd.WriteChars Then Exit Sub
                If Not ComCmd.WriteLangString Then Exit Sub
                WriteFlashString()
                ComCmd.WriteLangString = False
            Case 15
                If Not ComCmd.ReadUcode Then Exit Sub
                ' Cleared before the read, so a failed read is not retried until step 1 sets the
                ' flag again.
                ComCmd.ReadUcode = False
                If Not ReadWriteData(SysSetting.ModAddr, &H3, ZK.ChineseUcode_Addr, 4, 0) Then
                    WorkNum = 0
                    Exit Sub
                Else
                    ' The four words at ChineseUcode_Addr are the counts of the four character
                    ' groups. The groups follow back to back from ChineseUcode_Addr+4, so one read
                    ' of the summed count returns them all.
                    If InData(0) > 1000 Then
                        ZK.WStrWordUcodeFlag = True  '不支持显效中英文语言切换
                    Else
                        ZK.ZK_Num_HZ = InData(0)
                        ZK.ZK_Num_OHZ = InData(1)
                        ZK.ZK_Num_OASC = InData(2)
                        ZK.ZK_Num_Label = InData(3)
                        If Not ReadWriteData(SysSetting.ModAddr, &H3, ZK.ChineseUcode_Addr + 4, ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label, 0) Then
                            WorkNum = 0
                            Exit Sub
                        Else
                            ZK.StrWord = ""
                            ZK.StrWordUcode = ""
                            ZK.OtherStrWord = ""
                            ZK.OtherStrWordUcode = ""
                            ZK.OtherStrAsc = ""
                            ZK.OtherStrAscUcode = ""
                            ZK.LabelStrWord = ""
                            ZK.LabelStrWordUcode = ""
                            For i = 0 To ZK.ZK_Num_HZ - 1
                                ' Adding &H10000 forces a five-digit hex string, and Mid drops the
                                ' leading 1 to leave four zero-padded digits. For example, &H41
                                ' becomes "10041", then "0041", and ChrW of &H0041 appends "A".
                                Str = Mid(Hex(InData(i) + &H10000), 2, 4)
                                ZK.StrWordUcode = ZK.StrWordUcode & Str
                                ZK.StrWord = ZK.StrWord & ChrW("&H" & Str)
                            Next
                            For i = 0 To ZK.ZK_Num_OHZ - 1
                                ' Each later group is indexed past the total length of the groups
                                ' before it in InData.
                                Str = Mid(Hex(InData(i + ZK.ZK_Num_HZ) + &H10000), 2, 4)
                                ZK.OtherStrWordUcode = ZK.OtherStrWordUcode & Str
                                ZK.OtherStrWord = ZK.OtherStrWord & ChrW("&H" & Str)
                            Next
                            For i = 0 To ZK.ZK_Num_OASC - 1
                                Str = Mid(Hex(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ) + &H10000), 2, 4)
                                ZK.OtherStrAscUcode = ZK.OtherStrAscUcode & Str
                                ZK.OtherStrAsc = ZK.OtherStrAsc & ChrW("&H" & Str)
                            Next
                            For i = 0 To ZK.ZK_Num_Label - 1
                                Str = Mid(Hex(InData(i + ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC) + &H10000), 2, 4)
                                ZK.LabelStrWordUcode = ZK.LabelStrWordUcode & Str
                                ZK.LabelStrWord = ZK.LabelStrWord & ChrW("&H" & Str)
                            Next
                            ComCmd.ReadUcode = False
                        End If
                    End If
                End If
            Case 16
                ' The progress bar is hidden, and the request cleared, on both success and
                ' failure.
                If Not ComCmd.ReadPressEventLog Then Exit Sub
                ProgressBar.Value = 0
                ProgressBar.Visible = True
                If ContrMonitor.ReadPressEvent Then
                    ComCmd.ReadPressEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
                Else
                    ComCmd.ReadPressEventLog = False
                    ProgressBar.Visible = False
                    MsgBox(Info(info_Text.读历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                End If
            Case 17
                If Not ComCmd.ClrPressEventLog Then Exit Sub
                ' Cleared before the password check, so a refused or failed clear is not retried.
                ComCmd.ClrPressEventLog = False
                If OperatePower = 0 Then
                    InPW.ShowDialog()
                End If
                If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                    If Not ContrMonitor.ClearPressEvent() Then
                        MsgBox(Info(info_Text.清除历史记录失败), MsgBoxStyle.Information, Info(info_Text.提示))
                    Else
                        ' The cached records are dropped only after the device confirms the clear.
                        PressEventRecord = Nothing
                        MsgBox(Info(info_Text.清除历史记录成功), MsgBoxStyle.Information, Info(info_Text.提示))
                    End If
                End If
            Case Else
                ' Past the last step the counter is set to 1, so the next call runs step 2. Step 1
                ' and the port open run again only after a failure.
                WorkNum = 1
        End Select
    End Sub

    ''' <summary>
    ''' Reads the type register of sensors 1 to 5, 9 and 10, one register each at the 传感器设置 group's
    ''' Addr plus the sensor's enum offset. Each value is stored in ContrConfig's ModValue. A failed
    ''' read leaves that ModValue unchanged and moves on to the next sensor. Each read overwrites
    ''' the result, so the returned value reflects only the final read of 传感器10类型.
    ''' </summary>
    Public Function getSensorType() As Boolean
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器1类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器1类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器2类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器2类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器3类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器3类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器4类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器4类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器5类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器5类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器9类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器9类型).ModValue = InData(0)
            getSensorType = True
        End If
        If Not ReadWriteData(SysSetting.ModAddr, &H3, ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器10类型, 1, 0) Then
            getSensorType = False
        Else
            ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器10类型).ModValue = InData(0)
            getSensorType = True
        End If
    End Function

End Module
