' Refreshes a generator status screen on each tick of Timer1. It reads shared data: word values
' from RealTimeData, bit words from BitData, settings from ContrMonitor.RWConfigList, and text
' from Monitor_string. With this data it fills labels, indicator pictures and alarm lists. The
' handler stops the timer while it works and turns it back on in Finally, so polling goes on even
' after an exception. If a communication error flag is set, it resets the view instead. Otherwise
' it updates every section in turn, then sorts the active entries of ContrMonitor.AlarmList into
' five list boxes by alarm type.
Imports System.data.OleDb
Imports System.Math
Imports System.IO.Ports

Partial Public Class Frm_GensState
    Inherits Form

    ''' <summary>
    ''' Runs every section in one pass on the UI thread. Sections that read Monitor_string must come
    ''' after the RWWords.Get_Monitor_string call further down, because that call refreshes the
    ''' strings first.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

        ' i counts every entry of ContrMonitor.AlarmList, active or not, so it matches the entry's
        ' position in that list. m is a Byte index used when comparing list box items with the new
        ' alarm lists.
        Dim i As Integer
        Dim m As Byte
        Dim 压力单位 As UInt16
        Dim lbl As Label
        Dim 监控项 As Alarm

        ' Stopping the timer here means no further Tick fires until this update is done. The
        ' Finally block below turns it back on.
        Timer1.Enabled = False
        ' This flag is set on every tick, before the error check, so it is set even on the error
        ' path.
        ComCmd.RModeConfig = True

        Try
            ' "=" binds tighter than "Or", so this reads as ComData_Err Or (Com_Err = True).
            ' Either flag sends the screen to InitView and disables the engine group, and nothing
            ' else is refreshed on this tick.
            If ComData_Err Or Com_Err = True Then
                InitView()
                GroupBox3.Enabled = False

            Else
                ' The value 32767 is shown as "++++" and 32766 as "####". This pair of checks
                ' repeats for every analog value below, and any other value is shown as a number.
                ' Speed is shown as the raw integer with no scaling.
                If RealTimeData(93) = 32767 Then
                    LblV_11.Text = "++++ r/min "
                ElseIf RealTimeData(93) = 32766 Then
                    LblV_11.Text = "#### r/min "
                Else
                    LblV_11.Text = CStr(RealTimeData(93)) + " r/min "
                End If

                If RealTimeData(95) = 32767 Then
                    LblV_12.Text = "++++ V"
                ElseIf RealTimeData(95) = 32766 Then
                    LblV_12.Text = "#### V"
                Else
                    ' Voltages are stored in tenths of a volt. For example, a raw 2305 shows as
                    ' "230.5 V".
                    LblV_12.Text = Format(RealTimeData(95) / 10, "###0.0") + " V "
                End If

                If RealTimeData(94) = 32767 Then
                    LblV_13.Text = "++++ V"
                ElseIf RealTimeData(94) = 32766 Then
                    LblV_13.Text = "#### V"
                Else
                    LblV_13.Text = Format(RealTimeData(94) / 10, "###0.0") + " V"
                End If

                If RealTimeData(97) = 32767 Then
                    LblV_14.Text = "++++ V"
                ElseIf RealTimeData(97) = 32766 Then
                    LblV_14.Text = "#### V"
                Else
                    LblV_14.Text = Format(RealTimeData(97) / 10, "###0.0") + " V"
                End If

                If RealTimeData(99) = 32767 Then
                    LblV_15.Text = "++++ %"
                ElseIf RealTimeData(99) = 32766 Then
                    LblV_15.Text = "#### %"
                Else
                    ' Shown as the raw integer with a percent sign, with no scaling.
                    LblV_15.Text = CStr(RealTimeData(99)) + " %"
                End If

                ' A sensor type of 0 in the sensor settings disables the caption and value labels
                ' and shows the "++++" text. The value word is then not read at all. Sensors 1, 2,
                ' 9 and 10 use the same pattern.
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器3类型).ModValue = 0 Then
                    LblC_21.Enabled = False
                    LblV_21.Enabled = False
                    LblV_21.Text = "++++%"
                Else
                    If RealTimeData(105) = 32767 Then
                        LblV_21.Text = "++++%"
                    ElseIf RealTimeData(105) = 32766 Then
                        LblV_21.Text = "####%"
                    Else
                        LblV_21.Text = CStr(RealTimeData(105)) + "%"
                    End If
                    LblC_21.Enabled = True
                    LblV_21.Enabled = True
                End If

                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器1类型).ModValue = 0 Then
                    LblC_210.Enabled = False
                    LblV_210.Enabled = False
                    LblV_210.Text = "++++°C,++++°F"
                Else
                    If RealTimeData(101) = 32767 Then
                        LblV_210.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(101) = 32766 Then
                        LblV_210.Text = "####°C,####°F"
                    Else
                        ' Celsius is the raw word passed through Common.Cint16. Fahrenheit is
                        ' computed as 32 + C × 1.8 and formatted with "###", which rounds to a
                        ' whole number. For example, 25 gives "25°C,77°F".
                        LblV_210.Text = CStr(Common.Cint16(RealTimeData(101))) + "°C," + Format(32 + (Common.Cint16(RealTimeData(101)) * 1.8), "###") + "°F"
                    End If
                    LblC_210.Enabled = True
                    LblV_210.Enabled = True
                End If

                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器2类型).ModValue = 0 Then
                    LblC_22.Enabled = False
                    LblV_22.Enabled = False
                    LblV_22.Text = "++++kPa,++++bar,++++psi"
                Else
                    If RealTimeData(103) = 32767 Then
                        LblV_22.Text = "++++kPa,++++bar,++++psi"
                    ElseIf RealTimeData(103) = 32766 Then
                        LblV_22.Text = "####kPa,####bar,####psi"
                    Else
                        ' The raw value is kPa. Bar is kPa / 100 and psi is kPa × 0.145. For
                        ' example, 250 gives "250kPa,2.50bar,36.25psi".
                        LblV_22.Text = CStr(RealTimeData(103)) + "kPa," + Format(RealTimeData(103) / 100, "0.00") + "bar," + Format(RealTimeData(103) * 0.145, "0.00") + "psi"
                    End If
                    LblC_22.Enabled = True
                    LblV_22.Enabled = True
                End If

                ' Reloads Monitor_string. The custom sensor, input and maintenance labels read
                ' from it later on this tick depend on this call coming first.
                RWWords.Get_Monitor_string()
                ' A custom name that is empty or only whitespace falls back to ConfigSensorStr(0).
                ' Otherwise the user's string is used as the caption.
                If Trim(Monitor_string.传感器4字符串) = "" Then
                    LblC_24.Text = ConfigSensorStr(0)
                Else
                    LblC_24.Text = Monitor_string.传感器4字符串
                End If
                ' ReadConfigSensor handles sensor 4 using its type, its curve type and its value
                ' selector from JianKong, and writes into the caption and value labels passed in.
                ReadConfigSensor(Config_Sensor.传感器4类型, Config_Sensor.传感器4曲线类型, JianKong.传感器4数值, LblC_24, LblV_24)

                ' Same fallback as sensor 4, but the default comes from ConfigSensorStr(1).
                If Trim(Monitor_string.传感器5字符串) = "" Then
                    LblC_25.Text = ConfigSensorStr(1)
                Else
                    LblC_25.Text = Monitor_string.传感器5字符串
                End If
                ReadConfigSensor(Config_Sensor.传感器5类型, Config_Sensor.传感器5曲线类型, JianKong.传感器5数值, LblC_25, LblV_25)

                If RealTimeData(98) = 32767 Then
                    LblV_26.Text = "++++ m³/h"
                ElseIf RealTimeData(98) = 32766 Then
                    LblV_26.Text = "#### m³/h"
                Else
                    LblV_26.Text = CStr(RealTimeData(98)) + " m³/h"
                End If

                ' Total flow is split across two words: 156 is the high 16 bits and 155 the low 16
                ' bits. For example, 156 = 1 and 155 = 500 gives 65536 + 500 = 66036 m³. This
                ' value has no "++++"/"####" check.
                LblV_27.Text = CStr((CInt(RealTimeData(156)) << 16) + RealTimeData(155)) + " m³"

                ' 压力单位 picks the unit for the value below. With 1 it is scaled as MPa, and with any
                ' other value it is shown as plain kPa.
                压力单位 = ContrMonitor.RWConfigList(BigConfig.管网设置).ConfigList(34).ModValue
                ' Sensor 10 uses the unit read from entry 34 of the network settings. Every
                ' branch, including the disabled one, picks the MPa or kPa text by that unit.
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器10类型).ModValue = 0 Then
                    LblC_23.Enabled = False
                    LblV_23.Enabled = False
                    If 压力单位 = Pressure_Unit.MPa Then
                        LblV_23.Text = "++++MPa,++++bar,++++psi"
                    Else
                        LblV_23.Text = "++++kPa,++++bar,++++psi"
                    End If
                Else
                    If RealTimeData(130) = 32767 Then
                        If 压力单位 = Pressure_Unit.MPa Then
                            LblV_23.Text = "++++MPa,++++bar,++++psi"
                        Else
                            LblV_23.Text = "++++kPa,++++bar,++++psi"
                        End If
                    ElseIf RealTimeData(130) = 32766 Then
                        If 压力单位 = Pressure_Unit.MPa Then
                            LblV_23.Text = "####MPa,####bar,####psi"
                        Else
                            LblV_23.Text = "####kPa,####bar,####psi"
                        End If
                    Else
                        If 压力单位 = Pressure_Unit.MPa Then
                            ' In MPa mode the raw value is tenths of an MPa. Bar = raw × 1000 / 10
                            ' / 100, which works out to raw itself. Psi = raw × 100 × 0.145. For
                            ' example, raw 12 gives "1.2MPa,12.0bar,174.0psi".
                            LblV_23.Text = Format(RealTimeData(130) / 10, "0.0") + "MPa," + Format((RealTimeData(130) * 1000) / 10 / 100, "0.0#") + "bar," + Format(((RealTimeData(130) * 1000) / 10) * 0.145, "0.0#") + "psi"
                        Else
                            ' In kPa mode the conversions match the sensor 2 line, but the format
                            ' is "0.0#", so bar and psi show one or two decimals.
                            LblV_23.Text = CStr(RealTimeData(130)) + "kPa," + Format(RealTimeData(130) / 100, "0.0#") + "bar," + Format(RealTimeData(130) * 0.145, "0.0#") + "psi"
                        End If
                    End If
                    LblC_23.Enabled = True
                    LblV_23.Enabled = True
                End If

                压力单位 = ContrMonitor.RWConfigList(BigConfig.管网设置).ConfigList(21).ModValue
                ' Sensor 9 repeats the sensor 10 logic with words 128 and 21. Its unit comes from
                ' entry 21 of the network settings, read just above, instead of entry 34.
                If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器9类型).ModValue = 0 Then
                    LblC_28.Enabled = False
                    LblV_28.Enabled = False
                    If 压力单位 = Pressure_Unit.MPa Then
                        LblV_28.Text = "++++MPa,++++bar,++++psi"
                    Else
                        LblV_28.Text = "++++kPa,++++bar,++++psi"
                    End If
                Else
                    If RealTimeData(128) = 32767 Then
                        If 压力单位 = Pressure_Unit.MPa Then
                            LblV_28.Text = "++++MPa,++++bar,++++psi"
                        Else
                            LblV_28.Text = "++++kPa,++++bar,++++psi"
                        End If
                    ElseIf RealTimeData(128) = 32766 Then
                        If 压力单位 = Pressure_Unit.MPa Then
                            LblV_28.Text = "####MPa,####bar,####psi"
                        Else
                            LblV_28.Text = "####kPa,####bar,####psi"
                        End If
                    Else
                        If 压力单位 = Pressure_Unit.MPa Then
                            ' Same MPa scaling as sensor 10. For example, raw 5 gives
                            ' "0.5MPa,5.0bar,72.5psi".
                            LblV_28.Text = Format(RealTimeData(128) / 10, "0.0") + "MPa," + Format((RealTimeData(128) * 1000) / 10 / 100, "0.0#") + "bar," + Format(((RealTimeData(128) * 1000) / 10) * 0.145, "0.0#") + "psi"
                        Else
                            LblV_28.Text = CStr(RealTimeData(128)) + "kPa," + Format(RealTimeData(128) / 100, "0.0#") + "bar," + Format(RealTimeData(128) * 0.145, "0.0#") + "psi"
                        End If
                    End If
                    LblC_28.Enabled = True
                    LblV_28.Enabled = True
                End If

                ' Engine type 0 (entry 0 of 发动机设置) means no engine.
                ' Every control in GroupBox3 is walked as a Label, so the group must hold Labels
                ' only or the loop throws.
                If ContrMonitor.RWConfigList(BigConfig.发动机设置).ConfigList(0).ModValue = 0 Then                                 'no engine
                    GroupBox3.Enabled = False
                    ' Only labels whose name starts with "LblV" are blanked to "- - -". Caption
                    ' labels keep their text while the group is disabled.
                    For Each lbl In GroupBox3.Controls
                        If (lbl.Name.StartsWith("LblV")) Then
                            lbl.Text = "- - -"
                        End If
                    Next
                Else
                    ' When an engine is configured, each engine value below is refreshed from its
                    ' own word. The Chinese comments name each reading.
                    GroupBox3.Enabled = True

                    If RealTimeData(117) = 32767 Then               '冷却液压力
                        LblV_31.Text = "++++kPa"
                    ElseIf RealTimeData(117) = 32766 Then
                        LblV_31.Text = "####kPa"
                    Else
                        LblV_31.Text = CStr(RealTimeData(117)) + "kPa"
                    End If

                    If RealTimeData(118) = 32767 Then              '冷却液温度
                        LblV_32.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(118) = 32766 Then
                        LblV_32.Text = "####°C,####°F"
                    Else
                        ' Engine temperatures use the same Cint16 and ×1.8 + 32 conversion as
                        ' sensor 1.
                        LblV_32.Text = CStr(Common.Cint16(RealTimeData(118))) + "°C," + Format(32 + (Common.Cint16(RealTimeData(118)) * 1.8), "###") + "°F"
                    End If

                    If RealTimeData(115) = 32767 Then              '进气温度
                        LblV_33.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(115) = 32766 Then
                        LblV_33.Text = "####°C,####°F"
                    Else
                        LblV_33.Text = CStr(Common.Cint16(RealTimeData(115))) + "°C," + Format(32 + (Common.Cint16(RealTimeData(115)) * 1.8), "###") + "°F"
                    End If

                    If RealTimeData(119) = 32767 Then              '排气A温度
                        LblV_34.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(119) = 32766 Then
                        LblV_34.Text = "####°C,####°F"
                    Else
                        LblV_34.Text = CStr(Common.Cint16(RealTimeData(119))) + "°C," + Format(32 + (Common.Cint16(RealTimeData(119)) * 1.8), "###") + "°F"
                    End If

                    If RealTimeData(120) = 32767 Then              '排气B温度
                        LblV_35.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(120) = 32766 Then
                        LblV_35.Text = "####°C,####°F"
                    Else
                        LblV_35.Text = CStr(Common.Cint16(RealTimeData(120))) + "°C," + Format(32 + (Common.Cint16(RealTimeData(120)) * 1.8), "###") + "°F"
                    End If

                    If RealTimeData(121) = 32767 Then              '进气压力
                        LblV_36.Text = "++++kPa"
                    ElseIf RealTimeData(121) = 32766 Then
                        LblV_36.Text = "####kPa"
                    Else
                        LblV_36.Text = CStr(RealTimeData(121)) + "kPa"
                    End If

                    If RealTimeData(114) = 32767 Then              '空滤堵塞
                        LblV_37.Text = "++++%"
                    ElseIf RealTimeData(114) = 32766 Then
                        LblV_37.Text = "####%"
                    Else
                        LblV_37.Text = CStr(RealTimeData(114)) + "%"
                    End If

                    If RealTimeData(116) = 32767 Then              '机油压力
                        LblV_38.Text = "++++kPa"
                    ElseIf RealTimeData(116) = 32766 Then
                        LblV_38.Text = "####kPa"
                    Else
                        LblV_38.Text = CStr(RealTimeData(116)) + "kPa"
                    End If

                    If RealTimeData(122) = 32767 Then              '燃油流量
                        LblV_39.Text = "++++ L/h"
                    ElseIf RealTimeData(122) = 32766 Then
                        LblV_39.Text = "#### L/h"
                    Else
                        ' Fuel flow is stored in tenths of a litre per hour. For example, 125
                        ' shows as "12.5 L/h".
                        LblV_39.Text = Format(RealTimeData(122) / 10, "#######0.0") + " L/h"
                    End If

                    ' Total fuel joins word 124 (high) and word 123 (low) into one 32-bit value.
                    ' Int32.MaxValue and Int32.MaxValue − 1 play the same role here as 32767 and
                    ' 32766 do for single words.
                    If ((CInt(RealTimeData(124)) << 16) + RealTimeData(123)) = Int32.MaxValue Then
                        LblV_310.Text = "++++ L"
                    ElseIf ((CInt(RealTimeData(124)) << 16) + RealTimeData(123)) = (Int32.MaxValue - 1) Then
                        LblV_310.Text = "#### L"
                    Else
                        LblV_310.Text = CStr((CInt(RealTimeData(124)) << 16) + RealTimeData(123)) + " L"
                    End If

                End If
                ' Each digital input caption comes from GetInputString. It is given that input's
                ' setting entry, its custom display string from Monitor_string and the input
                ' number 1 to 8.
                LblC_41.Text = GetInputString(Config_Input.开关量输入口1设置, Monitor_string.开关量输入口1显示字符串, 1)
                LblC_42.Text = GetInputString(Config_Input.开关量输入口2设置, Monitor_string.开关量输入口2显示字符串, 2)
                LblC_43.Text = GetInputString(Config_Input.开关量输入口3设置, Monitor_string.开关量输入口3显示字符串, 3)
                LblC_44.Text = GetInputString(Config_Input.开关量输入口4设置, Monitor_string.开关量输入口4显示字符串, 4)
                LblC_45.Text = GetInputString(Config_Input.开关量输入口5设置, Monitor_string.开关量输入口5显示字符串, 5)
                LblC_46.Text = GetInputString(Config_Input.开关量输入口6设置, Monitor_string.开关量输入口6显示字符串, 6)
                LblC_47.Text = GetInputString(Config_Input.开关量输入口7设置, Monitor_string.开关量输入口7显示字符串, 7)
                LblC_48.Text = GetInputString(Config_Input.开关量输入口8设置, Monitor_string.开关量输入口8显示字符串, 8)
                ' The third argument picks the position within the word. Inputs 1 to 8 use
                ' positions 1 to 8 of BitData(35), and position 0 of that word drives the
                ' emergency-stop image below.
                Common.DigitalDisplayN(Pic_Input1, BitData(35), 1)          'IN1～IN8
                Common.DigitalDisplayN(Pic_Input2, BitData(35), 2)
                Common.DigitalDisplayN(Pic_Input3, BitData(35), 3)
                Common.DigitalDisplayN(Pic_Input4, BitData(35), 4)
                Common.DigitalDisplayN(Pic_Input5, BitData(35), 5)
                Common.DigitalDisplayN(Pic_Input6, BitData(35), 6)
                Common.DigitalDisplayN(Pic_Input7, BitData(35), 7)
                Common.DigitalDisplayN(Pic_Input8, BitData(35), 8)

                ' Inputs 9 and 10 use positions 0 and 1 of BitData(36).
                Common.DigitalDisplayN(Pic_Input9, BitData(36), 0)          'IN9 IN10
                Common.DigitalDisplayN(Pic_Input10, BitData(36), 1)


                ' The mapping skips positions: inputs 12 and 13 use positions 2 and 3, and inputs
                ' 14 to 19 use positions 6 to 11.
                Common.DigitalDisplayN(Pic_Input12, BitData(36), 2)
                Common.DigitalDisplayN(Pic_Input13, BitData(36), 3)
                Common.DigitalDisplayN(Pic_Input14, BitData(36), 6)
                Common.DigitalDisplayN(Pic_Input15, BitData(36), 7)
                Common.DigitalDisplayN(Pic_Input16, BitData(36), 8)
                Common.DigitalDisplayN(Pic_Input17, BitData(36), 9)
                Common.DigitalDisplayN(Pic_Input18, BitData(36), 10)
                Common.DigitalDisplayN(Pic_Input19, BitData(36), 11)

                ' Position 0 of BitData(35) chooses between the two emergency-stop images.
                If Common.BitDataN(BitData(35), 0) Then                     'Emerg-stop
                    Pic_Stop.Image = My.Resources.急停_合
                Else
                    Pic_Stop.Image = My.Resources.急停_断
                End If

                ' The first three output captions come from GetOutputString, given each output's
                ' setting entry and its number.
                LblC_81.Text = GetOutputString(Config_Output.开关量输出口1设置, 1)
                LblC_82.Text = GetOutputString(Config_Output.开关量输出口2设置, 2)
                LblC_83.Text = GetOutputString(Config_Output.开关量输出口3设置, 3)

                ' Outputs 1 to 3 use positions 5 to 7 of BitData(37), and output 4 uses position
                ' 0.
                Common.LedDisplayN1(Pic_Output1, BitData(37), 5, True)
                Common.LedDisplayN1(Pic_Output2, BitData(37), 6, True)
                Common.LedDisplayN1(Pic_Output3, BitData(37), 7, True)
                Common.LedDisplayN1(Pic_Output4, BitData(37), 0, True)

                ' Outputs 5 to 8 use positions 1 to 4 of BitData(37).
                Common.LedDisplayN1(Pic_Output5, BitData(37), 1, True)
                Common.LedDisplayN1(Pic_Output6, BitData(37), 2, True)
                Common.LedDisplayN1(Pic_Output7, BitData(37), 3, True)
                Common.LedDisplayN1(Pic_Output8, BitData(37), 4, True)

                ' Outputs 9 and 10 use positions 8 and 9, and output 11 uses position 11. Output
                ' 12 reads position 9 of BitData(00) and passes False as the last argument, unlike
                ' the others.
                Common.LedDisplayN1(Pic_Output9, BitData(37), 8, True)
                Common.LedDisplayN1(Pic_Output10, BitData(37), 9, True)
                Common.LedDisplayN1(Pic_Output11, BitData(37), 11, True) '油泵
                Common.LedDisplayN1(Pic_Output12, BitData(00), 9, False)

                ' Pic_Oil reads the same position as Pic_Output4, and Pic_Start the same as
                ' Pic_Output5, so each pair always shows the same state.
                Common.LedDisplayN1(Pic_Oil, BitData(37), 0, True)

                Common.LedDisplayN1(Pic_Start, BitData(37), 1, True)

                ' RemoteOutput sets the button pair for each of the three outputs, based on that
                ' output's setting entry.
                RemoteOutput(Config_Output.开关量输出口1设置, Btn_11, Btn_12)
                RemoteOutput(Config_Output.开关量输出口2设置, Btn_21, Btn_22)
                RemoteOutput(Config_Output.开关量输出口3设置, Btn_31, Btn_32)


                ' The state indicators read positions 11, 10, 8, 9, 0 and 15 of BitData(00).
                ' Position 9 is shared with Pic_Output12 but uses a different last argument.
                Common.LedDisplayN1(Pic_state1, BitData(00), 11, True)    'T1
                Common.LedDisplayN1(Pic_state2, BitData(00), 10, True)    'T2
                Common.LedDisplayN1(Pic_state3, BitData(00), 8, True)    'T3
                Common.LedDisplayN1(Pic_state4, BitData(00), 9, True)    'T4
                Common.LedDisplayN1(Pic_state5, BitData(00), 0, True)
                Common.LedDisplayN1(Pic_state6, BitData(00), 15, True)   '启动标志

                ' Running time comes from three words as hours, minutes and seconds. Minutes and
                ' seconds are zero-padded. For example, 1234, 5 and 7 shows as "1234:05:07".
                LblV_51.Text = Format(RealTimeData(151), "######0:") + Format(RealTimeData(152), "00:") + Format(RealTimeData(153), "00")
                ' This count is shown as the raw integer.
                LblV_52.Text = CStr(RealTimeData(154))

                ' Same hours:minutes:seconds layout, from words 222 to 224, with the count from
                ' word 225.
                LblV_71.Text = Format(RealTimeData(222), "######0:") + Format(RealTimeData(223), "00:") + Format(RealTimeData(224), "00")
                LblV_72.Text = CStr(RealTimeData(225))

                ' Same layout, from words 228 to 230, with the count from word 231.
                LblV_1101.Text = Format(RealTimeData(228), "######0:") + Format(RealTimeData(229), "00:") + Format(RealTimeData(230), "00")
                LblV_1102.Text = CStr(RealTimeData(231))

                ' Maintenance items are enabled by entries 0, 20, 40, 60 and 80 of the maintenance
                ' settings, 20 apart. A value of 0 shows "- - -". Otherwise the item shows its
                ' hours:minutes:seconds from three words in sequence.
                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(0).ModValue = 0 Then
                    LblV_1201.Text = "- - -"
                Else
                    LblV_1201.Text = Format(RealTimeData(163), "######0:") + Format(RealTimeData(164), "00:") + Format(RealTimeData(165), "00")
                End If

                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(20).ModValue = 0 Then
                    LblV_1202.Text = "- - -"
                Else
                    LblV_1202.Text = Format(RealTimeData(210), "######0:") + Format(RealTimeData(211), "00:") + Format(RealTimeData(212), "00")
                End If

                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(40).ModValue = 0 Then
                    LblV_1203.Text = "- - -"
                Else
                    LblV_1203.Text = Format(RealTimeData(213), "######0:") + Format(RealTimeData(214), "00:") + Format(RealTimeData(215), "00")
                End If

                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(60).ModValue = 0 Then
                    LblV_1204.Text = "- - -"
                Else
                    LblV_1204.Text = Format(RealTimeData(216), "######0:") + Format(RealTimeData(217), "00:") + Format(RealTimeData(218), "00")
                End If

                If ContrMonitor.RWConfigList(BigConfig.维护设置).ConfigList(80).ModValue = 0 Then
                    LblV_1205.Text = "- - -"
                Else
                    LblV_1205.Text = Format(RealTimeData(219), "######0:") + Format(RealTimeData(220), "00:") + Format(RealTimeData(221), "00")
                End If

                ' A maintenance caption that is empty or only whitespace falls back to WHStr,
                ' using indexes 0 to 4 in order. Otherwise the user's label is used.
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

                ' The year word is zero-padded to two digits and prefixed with "20". Month and day
                ' follow, each two digits.
                LblV_101.Text = "20" + Format(RealTimeData(177), "00") + "-" + Format(RealTimeData(178), "00") + "-" + Format(RealTimeData(179), "00")
                ' The time of day is built from words 181 to 183, each zero-padded to two digits.
                LblV_102.Text = Format(RealTimeData(181), "00") + ":" + Format(RealTimeData(182), "00") + ":" + Format(RealTimeData(183), "00")

                ' The lists are rebuilt from scratch each tick, so an alarm that clears drops out
                ' of its list box on the next pass.
                Dim alarmList1 As New List(Of String) '进入停机
                Dim alarmList2 As New List(Of String) '立刻停机
                Dim alarmList3 As New List(Of String) '延时停机
                Dim alarmList4 As New List(Of String) '报警
                Dim alarmList5 As New List(Of String) '传感器未使用
                Dim alarm As String
                i = 0
                For Each 监控项 In ContrMonitor.AlarmList
                    If (监控项.State = True) Then
                        ' Types 1 and 4 get their text from getAIN8StringAlarm, passed the entry's
                        ' position i. Types 2, 3 and 5 use AlarmName unchanged. Any other type is
                        ' not shown.
                        Select Case (监控项.AlarmType)

                            Case 1
                                alarm = getAIN8StringAlarm(i, 监控项.AlarmName)
                                alarmList1.Add(alarm)
                            Case 2
                                alarmList2.Add(监控项.AlarmName)
                            Case 3
                                alarmList3.Add(监控项.AlarmName)
                            Case 4
                                alarm = getAIN8StringAlarm(i, 监控项.AlarmName)
                                alarmList4.Add(alarm)
                            Case 5
                                alarmList5.Add(监控项.AlarmName)
                        End Select

                    End If
                    ' i is increased for every entry, not just active ones, so it always equals
                    ' the entry's index in AlarmList.
                    i = i + 1
                Next
                ' An empty group hides both its list box and its heading. A non-empty group shows
                ' its heading as the label text followed by the count in brackets.
                If (alarmList1.Count > 0) Then
                    ListBox1.Visible = True
                    Lbl_Alarm1.Visible = True
                    Lbl_Alarm1.Text = AlarmLbl(0) + "(" + CStr(alarmList1.Count) + ")"
                    ' Each tick swaps the back and fore colors between red and white, so the
                    ' heading flashes at the timer's rate while alarms are active.
                    If Lbl_Alarm1.BackColor = Color.Red Then
                        Lbl_Alarm1.BackColor = Color.White
                        Lbl_Alarm1.ForeColor = Color.Red
                    Else
                        Lbl_Alarm1.BackColor = Color.Red
                        Lbl_Alarm1.ForeColor = Color.White
                    End If
                    ' The list box is only cleared and refilled when the count differs or an item
                    ' differs at the same position. An unchanged list is left alone rather than
                    ' rebuilt every tick.
                    If (alarmList1.Count = ListBox1.Items.Count) Then
                        ' This loop is reached only when the count is at least 1, since alarmList1
                        ' is non-empty and the counts match. The upper bound is therefore never
                        ' negative.
                        For m = 0 To CByte(ListBox1.Items.Count - 1) Step 1
                            If ListBox1.Items(m).ToString() <> alarmList1(m) Then
                                ListBox1.Items.Clear()
                                ListBox1.Items.AddRange(alarmList1.ToArray())
                                Exit For
                            End If
                        Next
                    Else
                        ListBox1.Items.Clear()
                        ListBox1.Items.AddRange(alarmList1.ToArray())
                    End If
                Else
                    ListBox1.Visible = False
                    Lbl_Alarm1.Visible = False
                End If

                ' Same show, flash, compare and refill logic as group 1, using purple and
                ' AlarmLbl(1).
                If (alarmList2.Count > 0) Then
                    ListBox2.Visible = True
                    Lbl_Alarm2.Visible = True
                    Lbl_Alarm2.Text = AlarmLbl(1) + "(" + CStr(alarmList2.Count) + ")"
                    If Lbl_Alarm2.BackColor = Color.Purple Then
                        Lbl_Alarm2.BackColor = Color.White
                        Lbl_Alarm2.ForeColor = Color.Purple
                    Else
                        Lbl_Alarm2.BackColor = Color.Purple
                        Lbl_Alarm2.ForeColor = Color.White
                    End If
                    If (alarmList2.Count = ListBox2.Items.Count) Then
                        For m = 0 To CByte(ListBox2.Items.Count - 1) Step 1
                            If (ListBox2.Items(m).ToString() <> alarmList2(m)) Then
                                ListBox2.Items.Clear()
                                ListBox2.Items.AddRange(alarmList2.ToArray())
                                Exit For
                            End If
                        Next
                    Else
                        ListBox2.Items.Clear()
                        ListBox2.Items.AddRange(alarmList2.ToArray())
                    End If
                Else
                    ListBox2.Visible = False
                    Lbl_Alarm2.Visible = False
                End If

                ' Same logic using olive and AlarmLbl(2).
                If (alarmList3.Count > 0) Then
                    ListBox3.Visible = True
                    Lbl_Alarm3.Visible = True
                    Lbl_Alarm3.Text = AlarmLbl(2) + "(" + CStr(alarmList3.Count) + ")"
                    If Lbl_Alarm3.BackColor = Color.Olive Then
                        Lbl_Alarm3.BackColor = Color.White
                        Lbl_Alarm3.ForeColor = Color.Olive
                    Else
                        Lbl_Alarm3.BackColor = Color.Olive
                        Lbl_Alarm3.ForeColor = Color.White
                    End If
                    If (alarmList3.Count = ListBox3.Items.Count) Then
                        For m = 0 To CByte(ListBox3.Items.Count - 1) Step 1
                            If (ListBox3.Items(m).ToString() <> alarmList3(m)) Then
                                ListBox3.Items.Clear()
                                ListBox3.Items.AddRange(alarmList3.ToArray())
                                Exit For
                            End If
                        Next
                    Else
                        ListBox3.Items.Clear()
                        ListBox3.Items.AddRange(alarmList3.ToArray())
                    End If
                Else
                    ListBox3.Visible = False
                    Lbl_Alarm3.Visible = False
                End If

                If (alarmList4.Count > 0) Then
                    ListBox4.Visible = True
                    Lbl_Alarm4.Visible = True
                    Lbl_Alarm4.Text = AlarmLbl(3) + "(" + CStr(alarmList4.Count) + ")"
                    ' For this group only the back color toggles between yellow and white. The
                    ' fore color is never changed here.
                    If Lbl_Alarm4.BackColor = Color.Yellow Then
                        Lbl_Alarm4.BackColor = Color.White
                    Else
                        Lbl_Alarm4.BackColor = Color.Yellow
                    End If
                    If (alarmList4.Count = ListBox4.Items.Count) Then
                        For m = 0 To CByte(ListBox4.Items.Count - 1) Step 1
                            If (ListBox4.Items(m).ToString() <> alarmList4(m)) Then
                                ListBox4.Items.Clear()
                                ListBox4.Items.AddRange(alarmList4.ToArray())
                                Exit For
                            End If
                        Next
                    Else
                        ListBox4.Items.Clear()
                        ListBox4.Items.AddRange(alarmList4.ToArray())
                    End If
                Else
                    ListBox4.Visible = False
                    Lbl_Alarm4.Visible = False
                End If
                'List alarm of sensor type is not used 
                If (alarmList5.Count > 0) Then
                    ListBox5.Visible = True
                    Lbl_Alarm5.Visible = True
                    Lbl_Alarm5.Text = AlarmLbl(4) + "(" + CStr(alarmList5.Count) + ")"
                    If Lbl_Alarm5.BackColor = Color.LimeGreen Then
                        Lbl_Alarm5.BackColor = Color.White
                        Lbl_Alarm5.ForeColor = Color.LimeGreen
                    Else
                        Lbl_Alarm5.BackColor = Color.LimeGreen
                        Lbl_Alarm5.ForeColor = Color.White
                    End If
                    If (alarmList5.Count = ListBox5.Items.Count) Then
                        For m = 0 To CByte(ListBox5.Items.Count - 1) Step 1
                            If (ListBox5.Items(m).ToString() <> alarmList5(m)) Then
                                ListBox5.Items.Clear()
                                ListBox5.Items.AddRange(alarmList5.ToArray())
                                Exit For
                            End If
                        Next
                    Else
                        ListBox5.Items.Clear()
                        ListBox5.Items.AddRange(alarmList5.ToArray())
                    End If
                Else
                    ListBox5.Visible = False
                    Lbl_Alarm5.Visible = False
                End If

            End If

        Catch ex As Exception
        Finally
            ' Runs after a normal pass, the error path or an exception. The empty Catch drops any
            ' exception silently, which leaves the remaining labels unchanged until the next tick.
            Timer1.Enabled = True
        End Try

    End Sub

End Class
