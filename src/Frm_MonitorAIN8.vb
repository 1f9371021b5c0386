''' <summary>
''' Shows live readings for eight analog sensor channels on a timer. On load, the designer text of
''' the eight caption labels is saved as fallback captions. Each Timer1 tick turns the timer off. If
''' a communication error flag is set or RealTimeData(170) is below 39, it blanks every value and
''' restores the saved captions. Otherwise it refreshes captions from Monitor_string and formats
''' each channel through ReadConfigSensor, which picks units from the configured sensor type. The
''' timer is turned back on before the tick ends.
''' </summary>
Public Class Frm_MonitorAIN8
    ''' <summary>
    ''' New String(7) has an upper bound of 7, so the array holds eight captions at indices 0 to 7,
    ''' one per LblC label.
    ''' </summary>
    Dim ConfigSensorStr() As String = New String(7) {}
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turned off first so no tick is raised while this refresh runs; it is turned back on at
        ' the end of the sub.
        Timer1.Enabled = False
        ComCmd.RModeConfig = True
        ' Or does not short-circuit, so RealTimeData(170) is read even when an error flag is
        ' already set.
        If ComData_Err Or Com_Err Or RealTimeData(170) < 39 Then
            LblV_1.Text = "---"
            LblV_2.Text = "---"
            LblV_3.Text = "---"
            LblV_4.Text = "---"
            LblV_5.Text = "---"
            LblV_6.Text = "---"
            LblV_7.Text = "---"
            LblV_8.Text = "---"
            LblC_1.Text = ConfigSensorStr(0)
            LblC_2.Text = ConfigSensorStr(1)
            LblC_3.Text = ConfigSensorStr(2)
            LblC_4.Text = ConfigSensorStr(3)
            LblC_5.Text = ConfigSensorStr(4)
            LblC_6.Text = ConfigSensorStr(5)
            LblC_7.Text = ConfigSensorStr(6)
            LblC_8.Text = ConfigSensorStr(7)
        Else
            Get_Monitor_string()
            ' A device string that is empty or only spaces falls back to the caption saved at
            ' load.
            If Trim(Monitor_string.AIN8传感器1字符串) = "" Then
                LblC_1.Text = ConfigSensorStr(0)
            Else
                LblC_1.Text = Monitor_string.AIN8传感器1字符串
            End If
            ' Each channel reads a fixed JianKong slot of RealAIN8TimeData, e.g. channel 1 uses
            ' 市电UBC and channel 8 uses 市电UC相位.
            ReadConfigSensor(Config_SensorAIN8.传感器1类型, Config_SensorAIN8.传感器1曲线类型, JianKong.市电UBC, LblC_1, LblV_1)

            If Trim(Monitor_string.AIN8传感器2字符串) = "" Then
                LblC_2.Text = ConfigSensorStr(1)
            Else
                LblC_2.Text = Monitor_string.AIN8传感器2字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器2类型, Config_SensorAIN8.传感器2曲线类型, JianKong.市电UCA, LblC_2, LblV_2)

            If Trim(Monitor_string.AIN8传感器3字符串) = "" Then
                LblC_3.Text = ConfigSensorStr(2)
            Else
                LblC_3.Text = Monitor_string.AIN8传感器3字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器3类型, Config_SensorAIN8.传感器3曲线类型, JianKong.市电UA, LblC_3, LblV_3)

            If Trim(Monitor_string.AIN8传感器4字符串) = "" Then
                LblC_4.Text = ConfigSensorStr(3)
            Else
                LblC_4.Text = Monitor_string.AIN8传感器4字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器4类型, Config_SensorAIN8.传感器4曲线类型, JianKong.市电UB, LblC_4, LblV_4)

            If Trim(Monitor_string.AIN8传感器5字符串) = "" Then
                LblC_5.Text = ConfigSensorStr(4)
            Else
                LblC_5.Text = Monitor_string.AIN8传感器5字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器5类型, Config_SensorAIN8.传感器5曲线类型, JianKong.市电UC, LblC_5, LblV_5)

            If Trim(Monitor_string.AIN8传感器6字符串) = "" Then
                LblC_6.Text = ConfigSensorStr(5)
            Else
                LblC_6.Text = Monitor_string.AIN8传感器6字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器6类型, Config_SensorAIN8.传感器6曲线类型, JianKong.市电UA相位, LblC_6, LblV_6)

            If Trim(Monitor_string.AIN8传感器7字符串) = "" Then
                LblC_7.Text = ConfigSensorStr(6)
            Else
                LblC_7.Text = Monitor_string.AIN8传感器7字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器7类型, Config_SensorAIN8.传感器7曲线类型, JianKong.市电UB相位, LblC_7, LblV_7)

            If Trim(Monitor_string.AIN8传感器8字符串) = "" Then
                LblC_8.Text = ConfigSensorStr(7)
            Else
                LblC_8.Text = Monitor_string.AIN8传感器8字符串
            End If
            ReadConfigSensor(Config_SensorAIN8.传感器8类型, Config_SensorAIN8.传感器8曲线类型, JianKong.市电UC相位, LblC_8, LblV_8)
        End If
        ' The error branch above calls no ReadConfigSensor, so the timer is re-armed here too.
        Timer1.Enabled = True
    End Sub

    Private Sub ReadConfigSensor(ByVal SensorType As Config_SensorAIN8, ByVal CurveType As Config_SensorAIN8, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label)
        ' A zero in either the curve-type or the sensor-type setting greys out both labels and
        ' shows "- - -" instead of a reading.
        If (ContrMonitor.RWConfigList(BigConfig.AIN8设置).ConfigList(CurveType).ModValue = 0) Or (ContrMonitor.RWConfigList(BigConfig.AIN8设置).ConfigList(SensorType).ModValue = 0) Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            ' Types 1 to 4 give temperature, pressure, percent and mm/s. Any other value leaves
            ' LblV showing its text from the previous refresh.
            Select Case ContrMonitor.RWConfigList(BigConfig.AIN8设置).ConfigList(SensorType).ModValue
                Case 1
                    ' Readings of &H7FFF and &H7FFE are shown as the placeholder strings below,
                    ' not as numbers.
                    If RealAIN8TimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++°C,++++°F"
                    ElseIf RealAIN8TimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####°C,####°F"
                    Else
                        ' The Fahrenheit value is 32 + C × 1.8, formatted with "###". For example,
                        ' 25 gives "25°C,77°F".
                        LblV.Text = Cint16(RealAIN8TimeData(SensorValue)) & "°C," & Format(32 + Cint16(RealAIN8TimeData(SensorValue)) * 1.8, "###") & "°F"
                    End If
                Case 2
                    If RealAIN8TimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++kPa,++++bar,++++psi"
                    ElseIf RealAIN8TimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####kPa,####bar,####psi"
                    Else
                        ' The raw value is shown as kPa, divided by 100 for bar, and multiplied by
                        ' 0.145 for psi. For example, 250 gives "250kPa,2.50bar,36.25psi".
                        LblV.Text = RealAIN8TimeData(SensorValue) & "kPa," & Format(RealAIN8TimeData(SensorValue) / 100, "0.00") & "bar," & Format(RealAIN8TimeData(SensorValue) * 0.145, "0.00") & "psi"
                    End If
                Case 3
                    If RealAIN8TimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++%"
                    ElseIf RealAIN8TimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####%"
                    Else
                        LblV.Text = RealAIN8TimeData(SensorValue) & "%"
                    End If
                Case 4
                    If RealAIN8TimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++mm/s"
                    ElseIf RealAIN8TimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####mm/s"
                    Else
                        LblV.Text = RealAIN8TimeData(SensorValue) & "mm/s"
                    End If
            End Select
        End If
        ' The timer is turned on here after each channel as well as at the end of the tick.
        Timer1.Enabled = True
    End Sub

    Private Sub Frm_MonitorAIN8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The labels still hold their designer text here, before any tick overwrites them, so that
        ' text becomes the fallback caption.
        ConfigSensorStr(0) = LblC_1.Text
        ConfigSensorStr(1) = LblC_2.Text
        ConfigSensorStr(2) = LblC_3.Text
        ConfigSensorStr(3) = LblC_4.Text
        ConfigSensorStr(4) = LblC_5.Text
        ConfigSensorStr(5) = LblC_6.Text
        ConfigSensorStr(6) = LblC_7.Text
        ConfigSensorStr(7) = LblC_8.Text
        Timer1.Enabled = True
    End Sub
End Class
