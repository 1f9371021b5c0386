' Manages calibration display state on the form. Five InitValue routines each read one sensor's
' type from the sensor settings configuration. Only when that type differs from the one remembered
' in the matching NumericUpDown's Tag, a routine resets the control to a type-specific default,
' selects the matching radio button and fixes its step to 0.1. The ReadSensorValue overloads turn
' a raw 16-bit register reading into label text, showing markers for two reserved values and
' otherwise the reading in tenths. ReadValue and ReadXishu hold sensor and battery register arrays
' as form-level state.
Partial Public Class Frm_Calibrate_FPC915
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each array field is Nothing until an array is assigned to it, so it must be sized before any
    ''' element is read or written.
    ''' </summary>
    Public Structure ReadValue
        Public Sensor() As UShort
        Public Battery() As UShort
    End Structure
    Public Structure ReadXishu
        Public Sensor() As UShort
        Public Battery() As UShort
    End Structure
    ' JZSJData(n) = register n + CompanyJZAddr: 1-10 sensor factors, 17/18/34 battery factors
    ' (Battery 0/2/1), 19-28 sensor readings, 29-31 battery readings (Battery 0-2), 35-44 sensor
    ' offsets, 57 deadline action, 58-60 date (year, month, day); 0, 11-16, 32, 33 and 45-56 are unused.
    Dim RValue As ReadValue
    Dim RXishu As ReadXishu
    '获取液位传感器单位的更新节点个数
    Private Sub 液位传感器InitValue()
        ' The type is read from the configuration on every call, so a type changed elsewhere is
        ' picked up the next time this runs.
        Dim SensorType As UShort = Define.ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器3类型).ModValue
        ' Tag holds the sensor type last applied, so the value is reset only when the type changes,
        ' and user edits survive repeated calls. A Nothing Tag converts to 0, so a type of 0
        ' never triggers a reset.
        Dim OldType As UShort = CType(NumericUpDown13.Tag, UShort)
        If OldType <> SensorType Then
            ' Type 2 defaults to 12.0 and any other type defaults to 300.0. Both values must
            ' lie within the control's Minimum and Maximum, or the assignment throws.
            If SensorType = 2 Then
                NumericUpDown13.Value = 12
                RadioButton32.Checked = True
                NumericUpDown13.DecimalPlaces = 1
                NumericUpDown13.Increment = 0.1
            Else
                NumericUpDown13.Value = 300
                RadioButton31.Checked = True
                NumericUpDown13.DecimalPlaces = 1
                NumericUpDown13.Increment = 0.1
            End If
            NumericUpDown13.Tag = SensorType
        End If
    End Sub


    ''' <summary>
    ''' Applies the same reset-on-type-change rule as 液位传感器InitValue to NumericUpDown14, using
    ''' 传感器4类型. Type 2 selects RadioButton42 and 12, and any other type selects RadioButton41 and
    ''' 300.
    ''' </summary>
    Private Sub 可编程传感器1InitValue()
        Dim SensorType As UShort = Define.ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器4类型).ModValue
        Dim OldType As UShort = CType(NumericUpDown14.Tag, UShort)
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown14.Value = 12
                RadioButton42.Checked = True
                NumericUpDown14.DecimalPlaces = 1
                NumericUpDown14.Increment = 0.1
            Else
                NumericUpDown14.Value = 300
                RadioButton41.Checked = True
                NumericUpDown14.DecimalPlaces = 1
                NumericUpDown14.Increment = 0.1
            End If
            NumericUpDown14.Tag = SensorType
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule to NumericUpDown15, using 传感器5类型, with RadioButton52 for type 2 and
    ''' RadioButton51 otherwise.
    ''' </summary>
    Private Sub 可编程传感器2InitValue()
        Dim SensorType As UShort = Define.ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器5类型).ModValue
        Dim OldType As UShort = CType(NumericUpDown15.Tag, UShort)
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown15.Value = 12
                RadioButton52.Checked = True
                NumericUpDown15.DecimalPlaces = 1
                NumericUpDown15.Increment = 0.1
            Else
                NumericUpDown15.Value = 300
                RadioButton51.Checked = True
                NumericUpDown15.DecimalPlaces = 1
                NumericUpDown15.Increment = 0.1
            End If
            NumericUpDown15.Tag = SensorType
        End If
    End Sub

    ''' <summary>
    ''' Applies the same rule to NumericUpDown19, using 传感器9类型, with RadioButton62 for type 2 and
    ''' RadioButton61 otherwise.
    ''' </summary>
    Private Sub 管网压力InitValue()
        Dim SensorType As UShort = Define.ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器9类型).ModValue
        Dim OldType As UShort = CType(NumericUpDown19.Tag, UShort)
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown19.Value = 12
                RadioButton62.Checked = True
                NumericUpDown19.DecimalPlaces = 1
                NumericUpDown19.Increment = 0.1
            Else
                NumericUpDown19.Value = 300
                RadioButton61.Checked = True
                NumericUpDown19.DecimalPlaces = 1
                NumericUpDown19.Increment = 0.1
            End If
            NumericUpDown19.Tag = SensorType
        End If
    End Sub


    ''' <summary>
    ''' Applies the same rule to NumericUpDown110, using 传感器10类型, with RadioButton72 for type 2 and
    ''' RadioButton71 otherwise.
    ''' </summary>
    Private Sub 出水压力传感器InitValue()
        Dim SensorType As UShort = Define.ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器10类型).ModValue
        Dim OldType As UShort = CType(NumericUpDown110.Tag, UShort)
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown110.Value = 12
                RadioButton72.Checked = True
                NumericUpDown110.DecimalPlaces = 1
                NumericUpDown110.Increment = 0.1
            Else
                NumericUpDown110.Value = 300
                RadioButton71.Checked = True
                NumericUpDown110.DecimalPlaces = 1
                NumericUpDown110.Increment = 0.1
            End If
            NumericUpDown110.Tag = SensorType
        End If
    End Sub

    ''' <summary>
    ''' The two reserved values are tested before scaling, so they never show as the numbers 3276.7
    ''' or 6553.5.
    ''' </summary>
    Private Sub ReadSensorValue(ByVal SValue As UShort, ByVal Lbl As System.Windows.Forms.Label)
        If SValue = &H7FFF Then
            Lbl.Text = "+ + +"
        ElseIf SValue = &HFFFF Then
            Lbl.Text = "x x x"
        Else
            ' Dividing a UShort by 10 yields a Double, and the format keeps one decimal and a
            ' leading zero, so 1234 shows as 123.4 and 5 shows as 0.5.
            Lbl.Text = Format(SValue / 10, "#0.0")
        End If
    End Sub


    ''' <summary>
    ''' This overload takes the sensor type, and its reserved-value checks match the two-argument
    ''' version.
    ''' </summary>
    Private Sub ReadSensorValue(ByVal SValue As UShort, ByVal Lbl As System.Windows.Forms.Label, ByVal SType As UShort)
        If SValue = &H7FFF Then
            Lbl.Text = "+ + +"
        ElseIf SValue = &HFFFF Then
            Lbl.Text = "x x x"
        Else
            ' For every SType the reading is shown as SValue / 10 with one decimal, so type 2 and
            ' other types give the same text. For example, 120 shows as 12.0.
            If SType = 2 Then
                Lbl.Text = Format(SValue / 10, "#0.0")
            Else
                Lbl.Text = Format(SValue / 10, "#0.0")
            End If
        End If
    End Sub

End Class
