' Refreshes a status form from shared real-time data on each tick of Timer1: sensor readings,
' input and output indicators, run hours and counts, maintenance countdowns, generator and
' remote-start state, the module clock and active alarms. Load saves the designer captions of
' several labels into the private arrays. InitView writes those captions back and blanks every
' value to "- - -" whenever ComData_Err or Com_Err is set. Sensor rows check ContrMonitor's sensor
' configuration to decide whether a row is enabled and which units it shows. Input captions come
' from GetInputString, which combines StrList.Input with optional user strings.
Imports System.Drawing.Color
Partial Public Class FPC615_S05_Frm_GensState
    Private ConfigSensorStr(5) As String
    ''' <summary>
    ''' Design-time captions of the input labels, saved in Load and restored by InitView; only
    ''' indices 0 to 2 are filled.
    ''' </summary>
    Private InputStr(9) As String
    ''' <summary>
    ''' Filled in Load at indices 3, 4, 6 and 7 from the matching output captions.
    ''' </summary>
    Private OutputStr(9) As String
    ''' <summary>
    ''' Design-time maintenance captions; Timer1_Tick falls back to them when the matching
    ''' Monitor_string label is blank, and InitView restores them.
    ''' </summary>
    Private WHStr(5) As String
    ''' <summary>
    ''' Base alarm captions saved in Load; Timer1_Tick appends the active count to them, and only
    ''' slots 0 and 3 are read.
    ''' </summary>
    Private AlarmLbl(4) As String
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is switched off first and back on in Finally, so the next tick cannot re-enter
        ' a refresh that is still running, and refresh keeps going even after an exception.
        Timer1.Enabled = False
        Try
            ' A Byte counter, so the list comparison loops below only work while a list holds at
            ' most 256 entries; a larger end value overflows and the tick ends in the Catch.
            Dim i As Byte
            ' On any communication error the whole form is reset to placeholders and no data is
            ' read this tick.
            If ComData_Err Or Com_Err Then
                Call InitView()
            Else
                ' &H7FFF and &H7FFE are tested before formatting, so they show as "++++" and
                ' "####" instead of numbers; the same pair is tested for every reading below.
                ' Speed is shown unscaled.
                If RealTimeData(93) = &H7FFF Then
                    LblV_11.Text = "++++" & " r/min " '发动机转速
                ElseIf RealTimeData(93) = &H7FFE Then
                    LblV_11.Text = "####" & " r/min "
                Else
                    LblV_11.Text = RealTimeData(93) & " r/min "
                End If
                If RealTimeData(95) = &H7FFF Then
                    LblV_12.Text = "++++" & " V" '充电机电压
                ElseIf RealTimeData(95) = &H7FFE Then
                    LblV_12.Text = "####" & " V"
                Else
                    ' Voltages arrive in tenths: a raw 245 is shown as "24.5 V ".
                    LblV_12.Text = Format(RealTimeData(95) / 10, "###0.0") & " V "
                End If
                If RealTimeData(94) = &H7FFF Then
                    LblV_13.Text = "++++" & " V" '蓄电池1电压
                ElseIf RealTimeData(94) = &H7FFE Then
                    LblV_13.Text = "####" & " V"
                Else
                    LblV_13.Text = Format(RealTimeData(94) / 10, "###0.0") & " V"
                End If
                If RealTimeData(97) = &H7FFF Then
                    LblV_14.Text = "++++" & " V" '蓄电池2电压
                ElseIf RealTimeData(97) = &H7FFE Then
                    LblV_14.Text = "####" & " V"
                Else
                    LblV_14.Text = Format(RealTimeData(97) / 10, "###0.0") & " V"
                End If
                If RealTimeData(99) = &H7FFF Then
                    LblV_15.Text = "++++" & " %" 'OUT4 GOV
                ElseIf RealTimeData(99) = &H7FFE Then
                    LblV_15.Text = "####" & " %"
                Else
                    LblV_15.Text = RealTimeData(99) & " %"
                End If
                ' A sensor type of 0 greys out the row and shows the "++++" text whatever the
                ' reading.
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器1类型).ModValue = 0 Then
                    LblC_210.Enabled = False
                    LblV_210.Enabled = False
                    LblV_210.Text = "++++°C,++++°F" '冷却液温度
                Else
                    If RealTimeData(101) = &H7FFF Then
                        LblV_210.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(101) = &H7FFE Then
                        LblV_210.Text = "####°C,####°F"
                    Else
                        ' Fahrenheit is 32 + C × 1.8, formatted without decimals; a Cint16 result
                        ' of 90 gives "90°C,194°F".
                        LblV_210.Text = Cint16(RealTimeData(101)) & "°C," & Format(32 + Cint16(RealTimeData(101)) * 1.8, "###") & "°F"
                    End If
                    LblC_210.Enabled = True
                    LblV_210.Enabled = True
                End If
                '---------油温---------
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(51).ModValue = 0 Then
                    LblC_21.Enabled = False
                    LblV_21.Enabled = False
                    LblV_21.Text = "++++°C,++++°F"
                ElseIf ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(51).ModValue = 1 Then
                    If RealTimeData(103) = &H7FFF Then
                        LblV_21.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(103) = &H7FFE Then
                        LblV_21.Text = "####°C,####°F"
                    Else
                        LblV_21.Text = Cint16(RealTimeData(103)) & "°C," & Format(32 + Cint16(RealTimeData(103)) * 1.8, "###") & "°F"
                    End If
                    LblC_21.Enabled = True
                    LblV_21.Enabled = True
                ElseIf ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(51).ModValue = 2 Then
                    If RealTimeData(103) = &H7FFF Then
                        LblV_21.Text = "++++kPa,++++psi,++++bar" '机油压力
                    ElseIf RealTimeData(103) = &H7FFE Then
                        LblV_21.Text = "####kPa,####psi,####bar"
                    Else
                        ' Pressure arrives in kPa: a raw 250 becomes "250kPa,2.50bar,36.25psi",
                        ' using kPa / 100 for bar and kPa × 0.145 for psi.
                        LblV_21.Text = RealTimeData(103) & "kPa," & Format(RealTimeData(103) / 100, "0.00") & "bar," & Format(RealTimeData(103) * 0.145, "0.00") & "psi"
                    End If
                    LblC_21.Enabled = True
                    LblV_21.Enabled = True
                ElseIf ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(51).ModValue = 3 Then
                    If RealTimeData(103) = &H7FFF Then
                        LblV_21.Text = "++++%" '机油液位
                    ElseIf RealTimeData(103) = &H7FFE Then
                        LblV_21.Text = "####%"
                    Else
                        LblV_21.Text = Cint16(RealTimeData(103)) & "%"
                    End If
                    LblC_21.Enabled = True
                    LblV_21.Enabled = True
                End If

                '--------------机油压力-------------
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器3类型).ModValue = 0 Then
                    LblC_22.Enabled = False
                    LblV_22.Enabled = False
                    LblV_22.Text = "++++kPa,++++bar,++++psi"
                Else
                    If RealTimeData(105) = &H7FFF Then
                        LblV_22.Text = "++++kPa,++++bar,++++psi" '机油压力
                    ElseIf RealTimeData(105) = &H7FFE Then
                        LblV_22.Text = "####kPa,####bar,####psi"
                    Else
                        LblV_22.Text = RealTimeData(105) & "kPa," & Format(RealTimeData(105) / 100, "0.00") & "bar," & Format(RealTimeData(105) * 0.145, "0.00") & "psi"
                    End If
                    LblC_22.Enabled = True
                    LblV_22.Enabled = True
                End If
                '输入口
                LblC_41.Text = GetInputString(Config_Input.开关量输入口1设置, Monitor_string.开关量输入口1显示字符串, "A")
                LblC_42.Text = GetInputString(Config_Input.开关量输入口2设置, Monitor_string.开关量输入口2显示字符串, "B")
                LblC_43.Text = GetInputString(Config_Input.开关量输入口3设置, Monitor_string.开关量输入口3显示字符串, "C")

                ' All three indicators read the same word, BitData(35), and differ only in the
                ' last argument.
                DigitalDisplayN(Pic_Input1, BitData(35), 1)
                DigitalDisplayN(Pic_Input2, BitData(35), 2)
                DigitalDisplayN(Pic_Input3, BitData(35), 3)

                '--------------输出口---------------
                LedDisplayN1(Pic_Output4, BitData(37), 0, True)                       '起动1输出口 
                LedDisplayN1(Pic_Output5, BitData(37), 1, True)                       '起动2输出口 
                LedDisplayN1(Pic_Output7, BitData(37), 3, True)                       '运行输出口    
                LedDisplayN1(Pic_Output8, BitData(37), 4, True)                        '超速输出口  
                LedDisplayN1(Pic_Output01, BitData(38), 0, True)                             '第1路继电器输出口
                LedDisplayN1(Pic_Output02, BitData(38), 1, True)                             '第2路继电器输出口
                LedDisplayN1(Pic_Output03, BitData(38), 2, True)                             '第3路继电器输出口
                LedDisplayN1(Pic_Output04, BitData(38), 3, True)                             '第4路继电器输出口
                LedDisplayN1(Pic_Output05, BitData(38), 4, True)                             '第5路继电器输出口
                LedDisplayN1(Pic_Output06, BitData(38), 5, True)                             '第6路继电器输出口

                '累计开机
                LblV_51.Text = Format(RealTimeData(151), "######0:") & Format(RealTimeData(152), "00:") & Format(RealTimeData(153), "00") '累计时间
                LblV_52.Text = RealTimeData(154) '累计次数

                '----------------维护倒计时----------------
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(0).ModValue = 0 Then
                    LblV_1201.Text = "- - -"
                Else
                    LblV_1201.Text = Format(RealTimeData(163), "######0:") & Format(RealTimeData(164), "00:") & Format(RealTimeData(165), "00")
                End If
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(20).ModValue = 0 Then
                    LblV_1202.Text = "- - -"
                Else
                    LblV_1202.Text = Format(RealTimeData(210), "######0:") & Format(RealTimeData(211), "00:") & Format(RealTimeData(212), "00")
                End If
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(40).ModValue = 0 Then
                    LblV_1203.Text = "- - -"
                Else
                    LblV_1203.Text = Format(RealTimeData(213), "######0:") & Format(RealTimeData(214), "00:") & Format(RealTimeData(215), "00")
                End If
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(60).ModValue = 0 Then
                    LblV_1204.Text = "- - -"
                Else
                    LblV_1204.Text = Format(RealTimeData(216), "######0:") & Format(RealTimeData(217), "00:") & Format(RealTimeData(218), "00")
                End If
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(80).ModValue = 0 Then
                    LblV_1205.Text = "- - -"
                Else
                    LblV_1205.Text = Format(RealTimeData(219), "######0:") & Format(RealTimeData(220), "00:") & Format(RealTimeData(221), "00")
                End If
                ' A blank or whitespace-only user label falls back to the caption saved in Load.
                If Trim(Monitor_string.维护1标签) = "" Then
                    LblC_1201.Text = WHStr(0)
                Else
                    LblC_1201.Text = Monitor_string.维护1标签
                End If
                If Trim(Monitor_string.维护2标签) = "" Then
                    LblC_1202.Text = WHStr(1)
                Else
                    LblC_1202.Text = Monitor_string.维护2标签
                End If
                If Trim(Monitor_string.维护3标签) = "" Then
                    LblC_1203.Text = WHStr(2)
                Else
                    LblC_1203.Text = Monitor_string.维护3标签
                End If
                If Trim(Monitor_string.维护4标签) = "" Then
                    LblC_1204.Text = WHStr(3)
                Else
                    LblC_1204.Text = Monitor_string.维护4标签
                End If
                If Trim(Monitor_string.维护5标签) = "" Then
                    LblC_1205.Text = WHStr(4)
                Else
                    LblC_1205.Text = Monitor_string.维护5标签
                End If

                '发电机状态，包含正在加速
                Select Case RealTimeData(141)
                    Case 0, 4, 8
                        Label4.Text = StrList.GensState(RealTimeData(141))
                    Case Else
                        If RealTimeData(142) = 0 Then
                            Label4.Text = StrList.GensState(RealTimeData(141))
                        Else
                            Label4.Text = StrList.GensState(RealTimeData(141)) & " " & RealTimeData(142) & "s"
                        End If
                End Select
                Select Case RealTimeData(143)
                    Case 0
                        Label3.Text = StrList.RemoteStartState(RealTimeData(143))
                    Case Else
                        If RealTimeData(144) = 0 Then '倒计时为零，无倒计时
                            Label3.Text = StrList.RemoteStartState(RealTimeData(143))
                        Else
                            ' This countdown is held in tenths and shown as whole seconds with at
                            ' least two digits, so a raw 150 becomes "15s".
                            Label3.Text = StrList.RemoteStartState(RealTimeData(143)) & " " & Format(RealTimeData(144) / 10, "00") & "s"
                        End If
                End Select

                ' Three state lamps read BitData(0), with 10, 9 and 14 as their last arguments, in
                ' that order.
                LedDisplayN1(Pic_state1, BitData(0), 10, True)
                LedDisplayN1(Pic_state2, BitData(0), 9, True)
                LedDisplayN1(Pic_state3, BitData(0), 14, True)

                ' The date is "20" followed by a two-digit year, month and day, with
                ' RealTimeData(180) in parentheses; the time is three two-digit fields.
                LblV_101.Text = "20" & Format(RealTimeData(177), "00") & "-" & Format(RealTimeData(178), "00") & "-" & Format(RealTimeData(179), "00") & "(" & RealTimeData(180) & ")"
                LblV_102.Text = Format(RealTimeData(181), "00") & ":" & Format(RealTimeData(182), "00") & ":" & Format(RealTimeData(183), "00")

                '报警
                Dim alarmList1 As New List(Of String)
                Dim alarmList2 As New List(Of String)
                Dim alarmList3 As New List(Of String)
                Dim alarmList4 As New List(Of String)
                Dim alarmList5 As New List(Of String)
                For Each tmpAlarm As Alarm In ContrMonitor.AlarmList
                    If tmpAlarm.State Then
                        Select Case tmpAlarm.AlarmType
                            Case 1
                                alarmList1.Add(tmpAlarm.AlarmName)
                            Case 2
                                alarmList2.Add(tmpAlarm.AlarmName)
                            Case 3
                                alarmList3.Add(tmpAlarm.AlarmName)
                            Case 4
                                alarmList4.Add(tmpAlarm.AlarmName)
                            Case 5
                                alarmList5.Add(tmpAlarm.AlarmName)
                        End Select
                    End If
                Next
                If alarmList1.Count > 0 Then
                    ListBox1.Visible = True
                    Lbl_Alarm1.Visible = True
                    ' The caption carries the count, so two active alarms give "<caption>(2)".
                    Lbl_Alarm1.Text = AlarmLbl(0) & "(" & CType(alarmList1.Count, String) & ")"
                    ' Red and white swap on every tick, so the caption flashes while alarms of
                    ' this type are active.
                    If Lbl_Alarm1.BackColor = Red Then
                        Lbl_Alarm1.BackColor = White
                        Lbl_Alarm1.ForeColor = Red
                    Else
                        Lbl_Alarm1.BackColor = Red
                        Lbl_Alarm1.ForeColor = White
                    End If
                    ' The list is rebuilt only when its count or an entry differs. An unchanged
                    ' alarm set is therefore not cleared on each tick, and the user's selection
                    ' survives.
                    If alarmList1.Count = ListBox1.Items.Count Then
                        For i = 0 To ListBox1.Items.Count - 1
                            If ListBox1.Items(i).ToString <> alarmList1(i) Then
                                ListBox1.Items.Clear()
                                ListBox1.Items.AddRange(alarmList1.ToArray)
                                Exit For
                            End If
                        Next
                    Else
                        ListBox1.Items.Clear()
                        ListBox1.Items.AddRange(alarmList1.ToArray)
                    End If
                Else
                    ListBox1.Visible = False
                    Lbl_Alarm1.Visible = False
                End If
                ' Type 3 alarms go to ListBox4 and Lbl_Alarm4 with caption slot 3, flashing
                ' between yellow and white without changing the text color.
                If alarmList3.Count > 0 Then
                    ListBox4.Visible = True
                    Lbl_Alarm4.Visible = True
                    Lbl_Alarm4.Text = AlarmLbl(3) & "(" & CType(alarmList3.Count, String) & ")"
                    If Lbl_Alarm4.BackColor = Yellow Then
                        Lbl_Alarm4.BackColor = White
                    Else
                        Lbl_Alarm4.BackColor = Yellow
                    End If
                    If alarmList3.Count = ListBox4.Items.Count Then
                        For i = 0 To ListBox4.Items.Count - 1
                            If ListBox4.Items(i).ToString <> alarmList3(i) Then
                                ListBox4.Items.Clear()
                                ListBox4.Items.AddRange(alarmList3.ToArray)
                                Exit For
                            End If
                        Next
                    Else
                        ListBox4.Items.Clear()
                        ListBox4.Items.AddRange(alarmList3.ToArray)
                    End If
                Else
                    ListBox4.Visible = False
                    Lbl_Alarm4.Visible = False
                End If
            End If
        Catch ex As Exception
        Finally
            Timer1.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the StrList.Input entry picked by the input's configured value, drops its first
    ''' three characters and adds ID and two spaces in front. For ID "A", a 10-character entry gives
    ''' "A  " plus its last 7 characters. An entry shorter than three characters makes Mid's length
    ''' negative, which throws.
    ''' </summary>
    Private Function GetInputString(ByVal Index As Config_Input, ByVal MonitorStr As String, ByVal ID As String) As String
        GetInputString = StrList.Input(ContrMonitor.RWConfigList(BigConfig.输入口设置).ConfigList(Index).ModValue)
        GetInputString = ID & "  " & Mid(GetInputString, 4, GetInputString.Length - 3)
        If ContrMonitor.RWConfigList(BigConfig.输入口设置).ConfigList(Index).ModValue = 0 Then
            ' Only configured value 0 allows a user string; a non-blank MonitorStr then replaces
            ' the looked-up name but keeps the ID prefix.
            Return IIf(Trim(MonitorStr) = "", GetInputString, ID & "  " & MonitorStr)
        Else
            Return GetInputString
        End If
    End Function
    ''' <summary>
    ''' Works like GetInputString for outputs, but with no user-string override. It drops four
    ''' leading characters and writes the Byte ID as decimal text, so ID 3 gives "3  " plus the
    ''' rest.
    ''' </summary>
    Private Function GetOutputString(ByVal Index As Config_Output, ByVal ID As Byte) As String
        GetOutputString = StrList.Output(ContrMonitor.RWConfigList(BigConfig.输出口设置).ConfigList(Index).ModValue)
        GetOutputString = ID & "  " & Mid(GetOutputString, 5, GetOutputString.Length - 4)
    End Function
    ''' <summary>
    ''' Both buttons are shown only when the output's configured value is exactly 26; any other
    ''' value hides them.
    ''' </summary>
    Private Sub RemoteOutput(ByVal Index As Config_Output, ByVal btn1 As Button, ByVal btn2 As Button)
        If ContrMonitor.RWConfigList(BigConfig.输出口设置).ConfigList(Index).ModValue = 26 Then
            btn1.Visible = True
            btn2.Visible = True
        Else
            btn1.Visible = False
            btn2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills one sensor row; the row is disabled and shows "- - -" if either the curve or the type
    ''' setting is 0. Type 1 shows temperature, 2 pressure and 3 percent, with the same sentinel
    ''' handling and conversions as Timer1_Tick. Any other type enables the row but leaves its text
    ''' unchanged. Unlike Timer1_Tick, the percent branch shows the raw value without Cint16.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal SensorType As Config_Sensor, ByVal CurveType As Config_Sensor, ByVal SensorValue As JianKong, _
            ByVal LblC As Label, ByVal LblV As Label)
        If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(CurveType).ModValue = 0 Or ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue = 1 Then '温度
                If RealTimeData(SensorValue) = &H7FFF Then
                    LblV.Text = "++++°C,++++°F"
                ElseIf RealTimeData(SensorValue) = &H7FFE Then
                    LblV.Text = "####°C,####°F"
                Else
                    LblV.Text = Cint16(RealTimeData(SensorValue)) & "°C," & Format(32 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") & "°F"
                End If
            ElseIf ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue = 2 Then '压力
                If RealTimeData(SensorValue) = &H7FFF Then
                    LblV.Text = "++++kPa,++++bar,++++psi"
                ElseIf RealTimeData(SensorValue) = &H7FFE Then
                    LblV.Text = "####kPa,####bar,####psi"
                Else
                    LblV.Text = RealTimeData(SensorValue) & "kPa," & Format(RealTimeData(SensorValue) / 100, "0.00") & "bar," & Format(RealTimeData(SensorValue) * 0.145, "0.00") & "psi"
                End If
            ElseIf ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue = 3 Then '百分比
                If RealTimeData(SensorValue) = &H7FFF Then
                    LblV.Text = "++++%"
                ElseIf RealTimeData(SensorValue) = &H7FFE Then
                    LblV.Text = "####%"
                Else
                    LblV.Text = RealTimeData(SensorValue) & "%"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the form into its no-data state. Every direct child of the five group boxes whose name
    ''' starts with "LblV" shows "- - -", lamps and switches show their off images, captions go back
    ''' to the values saved in Load, and the alarm areas are hidden. Controls nested deeper inside a
    ''' group box are not visited.
    ''' </summary>
    Private Sub InitView()
        Dim ctrl As Control
        For Each ctrl In GroupBox1.Controls
            If ctrl.Name.StartsWith("LblV") Then
                ctrl.Text = "- - -"
            End If
        Next
        For Each ctrl In GroupBox2.Controls
            If ctrl.Name.StartsWith("LblV") Then
                ctrl.Text = "- - -"
            End If
        Next
        For Each ctrl In GroupBox3.Controls
            If ctrl.Name.StartsWith("LblV") Then
                ctrl.Text = "- - -"
            End If
        Next
        For Each ctrl In GroupBox5.Controls
            If ctrl.Name.StartsWith("LblV") Then
                ctrl.Text = "- - -"
            End If
        Next
        For Each ctrl In GroupBox12.Controls
            If ctrl.Name.StartsWith("LblV") Then
                ctrl.Text = "- - -"
            End If
        Next

        Label4.Text = "- - -"
        Label3.Text = "- - -"

        ' These are set after the loops, so the date and time labels end with their own
        ' placeholders even if a loop above also reached them.
        LblV_101.Text = "XX-XX-XX" '模块日期
        LblV_102.Text = "XX:XX:XX" '模块时间

        Pic_Input1.Image = My.Resources.开关_断
        Pic_Input2.Image = My.Resources.开关_断
        Pic_Input3.Image = My.Resources.开关_断

        Pic_Output4.Image = My.Resources.Green_Ulight
        Pic_Output5.Image = My.Resources.Green_Ulight
        Pic_Output7.Image = My.Resources.Green_Ulight
        Pic_Output8.Image = My.Resources.Green_Ulight
        Pic_Output01.Image = My.Resources.Green_Ulight
        Pic_Output02.Image = My.Resources.Green_Ulight
        Pic_Output03.Image = My.Resources.Green_Ulight
        Pic_Output04.Image = My.Resources.Green_Ulight
        Pic_Output05.Image = My.Resources.Green_Ulight
        Pic_Output06.Image = My.Resources.Green_Ulight


        Pic_state1.Image = My.Resources.Green_Ulight
        Pic_state2.Image = My.Resources.Green_Ulight
        Pic_state3.Image = My.Resources.Green_Ulight

        ' These captions come from the arrays filled in Load; before Load runs the entries are
        ' Nothing.
        LblC_41.Text = InputStr(0)
        LblC_42.Text = InputStr(1)
        LblC_43.Text = InputStr(2)

        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)

        ListBox1.Visible = False
        ListBox4.Visible = False
        Lbl_Alarm1.Visible = False
        Lbl_Alarm4.Visible = False
    End Sub
    ''' <summary>
    ''' Saves the designer captions before any data overwrites them, for InitView and for the
    ''' caption fallbacks in Timer1_Tick.
    ''' </summary>
    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        ComCmd.RModeConfig = True
        InputStr(0) = LblC_41.Text
        InputStr(1) = LblC_42.Text
        InputStr(2) = LblC_43.Text

        OutputStr(3) = LblC_84.Text
        OutputStr(4) = LblC_85.Text

        OutputStr(6) = LblC_87.Text
        OutputStr(7) = LblC_88.Text

        AlarmLbl(0) = Lbl_Alarm1.Text
        AlarmLbl(3) = Lbl_Alarm4.Text

        WHStr(0) = LblC_1201.Text
        WHStr(1) = LblC_1202.Text
        WHStr(2) = LblC_1203.Text
        WHStr(3) = LblC_1204.Text
        WHStr(4) = LblC_1205.Text

    End Sub
End Class
