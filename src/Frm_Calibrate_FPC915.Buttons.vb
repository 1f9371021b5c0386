' Calibration and configuration button handlers for this form. Most of them fill JZDataBuf, then
' set ComCmd.WriteJZData to a start address offset by CompanyJZAddr or by the sensor-settings
' block address. Each handler that writes first returns while WriteJZData is nonzero, so only one
' request can be queued at a time. Sensor calibration uses either a ratio factor (allowed
' 700–1300) or a 16-bit offset (allowed within ±200, stored in two's complement), chosen by each
' NumericUpDown's Tag. The two InitValue routines keep that Tag in step with the configured sensor
' type.
Partial Public Class Frm_Calibrate_FPC915
    Inherits Form


#Region "Calibrate Forms Items Ctrls"
    
    ''' <summary>
    ''' Builds the full 44-slot sensor calibration block from seven of the ten inputs, rejects
    ''' out-of-range factors per sensor, and queues one write starting at CompanyJZAddr + 1.
    ''' </summary>
    Private Sub Btn_All_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_1.Click


        ' A nonzero WriteJZData means a write is still queued, so the buffer must not be rebuilt
        ' under it.
        If ComCmd.WriteJZData Then Return
        ' A ratio factor that cannot be computed (reading 0, or above 65535) leaves its slot at 0,
        ' which the range check below flags like any factor out of range.
        On Error Resume Next

        ' Slots 0–9 hold ratio factors and slots 34–43 hold offsets for the same ten sensors.
        ' Everything starts at 0xFFFF, so a sensor gets at most one of its two slots filled.
        ReDim JZDataBuf(43)

        For i As Byte = 0 To 43
            JZDataBuf(i) = &HFFFF
        Next

        ' Tag 2 selects the ratio path. For example, an entry of 30.0, an RXishu factor of 1000
        ' and a reading of 300 give 30 × 100 × 1000 / 3000 = 1000.
        If CUShort(NumericUpDown11.Tag) = 2 Then
            JZDataBuf(0) = 0
            JZDataBuf(0) = NumericUpDown11.Value * 100 * RXishu.Sensor(0) / (RValue.Sensor(0) * 10)
        Else
            ' Otherwise an offset is computed in tenths: the entry × 10, minus the reading, plus
            ' the current offset. For example, 30.0 with a reading of 290 and an offset of 0 gives
            ' 300 − 290 + 0 = 10.
            JZDataBuf(34) = Cuint16(Cint16(CUShort(NumericUpDown11.Value * 10)) - Cint16(RValue.Sensor(0)) + Cint16(RXishu.Sensor(0)))
        End If
        If CUShort(NumericUpDown12.Tag) = 2 Then
            JZDataBuf(1) = 0
            JZDataBuf(1) = NumericUpDown12.Value * 100 * RXishu.Sensor(1) / (RValue.Sensor(1) * 10)
        Else
            JZDataBuf(35) = Cuint16(Cint16(CUShort(NumericUpDown12.Value * 10)) - Cint16(RValue.Sensor(1)) + Cint16(RXishu.Sensor(1)))
        End If
        If CUShort(NumericUpDown13.Tag) = 2 Then
            JZDataBuf(2) = 0
            JZDataBuf(2) = NumericUpDown13.Value * 100 * RXishu.Sensor(2) / (RValue.Sensor(2) * 10)
        Else
            JZDataBuf(36) = Cuint16(Cint16(CUShort(NumericUpDown13.Value * 10)) - Cint16(RValue.Sensor(2)) + Cint16(RXishu.Sensor(2)))
        End If
        If CUShort(NumericUpDown14.Tag) = 2 Then
            JZDataBuf(3) = 0
            JZDataBuf(3) = NumericUpDown14.Value * 100 * RXishu.Sensor(3) / (RValue.Sensor(3) * 10)
        Else
            JZDataBuf(37) = Cuint16(Cint16(CUShort(NumericUpDown14.Value * 10)) - Cint16(RValue.Sensor(3)) + Cint16(RXishu.Sensor(3)))
        End If
        If CUShort(NumericUpDown15.Tag) = 2 Then
            JZDataBuf(4) = 0
            JZDataBuf(4) = NumericUpDown15.Value * 100 * RXishu.Sensor(4) / (RValue.Sensor(4) * 10)
        Else
            JZDataBuf(38) = Cuint16(Cint16(CUShort(NumericUpDown15.Value * 10)) - Cint16(RValue.Sensor(4)) + Cint16(RXishu.Sensor(4)))
        End If

        ' Sensors 6–8 (NumericUpDown16–18) are not computed here. Their slots stay 0xFFFF, and the
        ' checks below skip them.
        If CUShort(NumericUpDown19.Tag) = 2 Then
            JZDataBuf(8) = 0
            JZDataBuf(8) = NumericUpDown19.Value * 100 * RXishu.Sensor(8) / (RValue.Sensor(8) * 10)
        Else
            JZDataBuf(42) = Cuint16(Cint16(CUShort(NumericUpDown19.Value * 10)) - Cint16(RValue.Sensor(8)) + Cint16(RXishu.Sensor(8)))
        End If
        If CUShort(NumericUpDown110.Tag) = 2 Then
            JZDataBuf(9) = 0
            JZDataBuf(9) = NumericUpDown110.Value * 100 * RXishu.Sensor(9) / (RValue.Sensor(9) * 10)
        Else
            JZDataBuf(43) = Cuint16(Cint16(CUShort(NumericUpDown110.Value * 10)) - Cint16(RValue.Sensor(9)) + Cint16(RXishu.Sensor(9)))
        End If

        ' Maps a sensor index 0–9 to its input control so that errors appear next to the right
        ' field.
        Dim Num() As NumericUpDown = {NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, _
                                      NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown110}

        ErrorProvider1.Clear()

        ' A computed ratio outside 700–1300 is put back to 0xFFFF and flagged. The remaining valid
        ' slots are still written.
        For nindex As Byte = 0 To 9
            If JZDataBuf(nindex) = 65535 Then
                Continue For
            ElseIf JZDataBuf(nindex) < 700 Or JZDataBuf(nindex) > 1300 Then
                JZDataBuf(nindex) = &HFFFF
                ErrorProvider1.SetIconAlignment(Num(nindex), ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(Num(nindex), Info(ParaSet.info_Text.误差太大_不能写入))
            End If
        Next
        ' Keeps values from 0 to 200 and from 65336 upward, which is −200..200 as a signed 16-bit
        ' value. For example, 10 passes, while 250 is reset and flagged.
        For nindex As Byte = 34 To 43
            If JZDataBuf(nindex) = 65535 Then
                Continue For
            ElseIf JZDataBuf(nindex) < 65536 - 200 And JZDataBuf(nindex) > 200 Then
                JZDataBuf(nindex) = &HFFFF
                ErrorProvider1.SetIconAlignment(Num(nindex - 34), ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(Num(nindex - 34), Info(ParaSet.info_Text.误差太大_不能写入))
            End If
        Next

        ' Queues the whole buffer. The write is issued even if every slot ended up as 0xFFFF.
        ComCmd.WriteJZData = 1 + CompanyJZAddr

    End Sub

    ''' <summary>
    ''' 单个传感器校准: sensor n gets ratio slot n or offset slot n + 34 as in Btn_All_1; the other slots
    ''' stay 0xFFFF, so only that register is written.
    ''' </summary>
    Private Sub Btn_1n_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, _
        Btn_13.Click, Btn_14.Click, Btn_15.Click, Btn_16.Click, Btn_17.Click, Btn_18.Click, Btn_19.Click, Btn_110.Click
        If ComCmd.WriteJZData Then Return
        Dim Num() As NumericUpDown = {NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, _
                                      NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown110}
        ' The handler is bound only to these ten buttons, so n is 0–9. Unlike the all-sensor
        ' button, sensors 6–8 can be calibrated here.
        Dim n As Integer = Array.IndexOf(New Button() {Btn_11, Btn_12, Btn_13, Btn_14, Btn_15, Btn_16, Btn_17, Btn_18, Btn_19, Btn_110}, sender)

        ReDim JZDataBuf(43)
        For i As Byte = 0 To 43
            JZDataBuf(i) = &HFFFF
        Next
        ' Clears only this sensor's error mark. Marks on other fields are left as they were.
        ErrorProvider1.SetError(Num(n), "")
        ' Any conversion or division failure is swallowed. The slot then stays 0xFFFF, and the
        ' test below treats that as a rejection.
        Try
            If CUShort(Num(n).Tag) = 2 Then
                JZDataBuf(n) = Num(n).Value * 100 * RXishu.Sensor(n) / (RValue.Sensor(n) * 10)
                If JZDataBuf(n) < 700 Or JZDataBuf(n) > 1300 Then JZDataBuf(n) = &HFFFF
            Else
                JZDataBuf(n + 34) = Cuint16(Cint16(CUShort(Num(n).Value * 10)) - Cint16(RValue.Sensor(n)) + Cint16(RXishu.Sensor(n)))
                If JZDataBuf(n + 34) < 65536 - 200 And JZDataBuf(n + 34) > 200 Then JZDataBuf(n + 34) = &HFFFF
            End If
        Catch ex As Exception
        End Try
        ' Only one of the two slots was attempted, so both being 0xFFFF means the value failed or
        ' was out of range. No write is queued in that case.
        If JZDataBuf(n) = &HFFFF And JZDataBuf(n + 34) = &HFFFF Then
            ErrorProvider1.SetIconAlignment(Num(n), ErrorIconAlignment.MiddleLeft)
            ErrorProvider1.SetError(Num(n), Info(ParaSet.info_Text.误差太大_不能写入))
            Return
        End If
        ComCmd.WriteJZData = 1 + CompanyJZAddr
    End Sub

    ''' <summary>
    ''' Restores neutral calibration: a factor of 1000 for the seven used ratio slots, 0 for every
    ''' offset, and 0xFFFF for the unused slots 5–7 and 10–33.
    ''' </summary>
    Private Sub Btn_Init_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_1.Click
        If ComCmd.WriteJZData Then Return

        ReDim JZDataBuf(43)

        'ptc1_温度采样 
        JZDataBuf(0) = 1000
        'ptc2_压力采样 
        JZDataBuf(1) = 1000
        'ptc3_预留 
        JZDataBuf(2) = 1000
        'ptc4_预留 
        JZDataBuf(3) = 1000
        'ptc5_预留 
        JZDataBuf(4) = 1000
        'ptc6_预留 
        JZDataBuf(5) = &HFFFF
        'ptc7_预留 
        JZDataBuf(6) = &HFFFF
        'ptc8_预留 
        JZDataBuf(7) = &HFFFF
        'c9_温度采样（手） 
        JZDataBuf(8) = 1000
        'ptc10_压力采样（手） 
        JZDataBuf(9) = 1000
        '预留 
        For i As Byte = 10 To 33
            JZDataBuf(i) = &HFFFF
        Next
        ' An offset of 0 leaves the reading unchanged, while a ratio of 1000 is the neutral factor
        ' that the 700–1300 window centres on.
        For i As Byte = 34 To 43
            JZDataBuf(i) = 0
        Next

        ' The write is queued before old error marks are cleared. Both happen in the same click.
        ComCmd.WriteJZData = 1 + CompanyJZAddr

        ErrorProvider1.Clear()

    End Sub

    ''' <summary>
    ''' Calibrates the first Battery channel on its own and writes the single value to CompanyJZAddr
    ''' + 17.
    ''' </summary>
    Private Sub Btn_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_21.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)
        ' The divisor |reading − 1| + 1 is at least 1, so there is no division by zero. For
        ' example, an entry of 50.0, a factor of 1000 and a reading of 501 give 50 × 10 × 1000 /
        ' 501 ≈ 998, which is accepted.
        Try
            '油位1
            JZDataBuf(0) = NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1)
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        Catch ex As Exception
            ' If the result overflows the buffer element, the slot keeps the 0 from ReDim, and
            ' this same range test rejects it.
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        End Try

        ' Address 17 is the register that slot 0 of the combined write in Btn_All_2 lands on.
        ComCmd.WriteJZData = 17 + CompanyJZAddr
        ErrorProvider1.SetError(NumericUpDown21, "")
    End Sub

    Private Sub Btn_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_22.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)
        Try
            '油位2
            JZDataBuf(0) = NumericUpDown22.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1)
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        Catch ex As Exception
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        End Try
        ' 34 = 17 + 17, which matches slot 17 of the combined write, where the second Battery
        ' channel goes.
        ComCmd.WriteJZData = 34 + CompanyJZAddr
        ErrorProvider1.SetError(NumericUpDown22, "")
    End Sub

    Private Sub Btn_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_23.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)
        Try
            '油位3
            JZDataBuf(0) = NumericUpDown23.Value * 10 * RXishu.Battery(2) / (Math.Abs(RValue.Battery(2) - 1) + 1)
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        Catch ex As Exception
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                Call MsgBox(Info(ParaSet.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Info(ParaSet.info_Text.提示))
                Return
            End If
        End Try
        ' 18 = 17 + 1, which matches slot 1 of the combined write, where the third Battery channel
        ' goes.
        ComCmd.WriteJZData = 18 + CompanyJZAddr
        ErrorProvider1.SetError(NumericUpDown23, "")
    End Sub

    ''' <summary>
    ''' Writes all three Battery calibrations as one 18-slot block starting at CompanyJZAddr + 17.
    ''' Channel 0 goes to slot 0, channel 2 to slot 1, and channel 1 to slot 17.
    ''' </summary>
    Private Sub Btn_All_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_All_2.Click
        If ComCmd.WriteJZData Then Return
        Try
            ReDim JZDataBuf(17)

            ' Each channel is computed in its own Try, so one failure marks only that slot 0xFFFF
            ' and does not stop the others.
            Try
                JZDataBuf(0) = NumericUpDown21.Value * 10 * RXishu.Battery(0) / (Math.Abs(RValue.Battery(0) - 1) + 1)
            Catch ex As Exception
                JZDataBuf(0) = &HFFFF
            End Try
            Try
                JZDataBuf(1) = NumericUpDown23.Value * 10 * RXishu.Battery(2) / (Math.Abs(RValue.Battery(2) - 1) + 1)
            Catch ex As Exception
                JZDataBuf(1) = &HFFFF
            End Try

            ' Slots 2–16 cover registers 19–33, which are not touched by this form and get the
            ' 0xFFFF fill.
            For nindex As Byte = 2 To 16
                JZDataBuf(nindex) = &HFFFF
            Next

            Try
                JZDataBuf(17) = NumericUpDown22.Value * 10 * RXishu.Battery(1) / (Math.Abs(RValue.Battery(1) - 1) + 1)
            Catch ex As Exception
                JZDataBuf(17) = &HFFFF
            End Try
            ErrorProvider1.Clear()
            ' Out-of-range or failed values are reset and flagged next to their own input. A
            ' failed slot is already 0xFFFF and lands here too, because 65535 > 1300.
            If JZDataBuf(0) < 700 Or JZDataBuf(0) > 1300 Then
                JZDataBuf(0) = &HFFFF
                ErrorProvider1.SetIconAlignment(NumericUpDown21, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown21, Info(ParaSet.info_Text.误差太大_不能写入))
            End If
            If JZDataBuf(1) < 700 Or JZDataBuf(1) > 1300 Then
                JZDataBuf(1) = &HFFFF
                ErrorProvider1.SetIconAlignment(NumericUpDown23, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown23, Info(ParaSet.info_Text.误差太大_不能写入))
            End If
            If JZDataBuf(17) < 700 Or JZDataBuf(17) > 1300 Then
                JZDataBuf(17) = &HFFFF
                ErrorProvider1.SetIconAlignment(NumericUpDown22, ErrorIconAlignment.MiddleLeft)
                ErrorProvider1.SetError(NumericUpDown22, Info(ParaSet.info_Text.误差太大_不能写入))
            End If
            ' Queued even if some or all channels were rejected. Rejected slots go out as 0xFFFF.
            ComCmd.WriteJZData = 17 + CompanyJZAddr

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the three Battery factors to 1000 at the same slots Btn_All_2 uses, and keeps the
    ''' 0xFFFF fill in between.
    ''' </summary>
    Private Sub Btn_Init_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Init_2.Click
        If ComCmd.WriteJZData Then Return

        ReDim JZDataBuf(17)


        JZDataBuf(0) = 1000
        JZDataBuf(1) = 1000
        For i As Byte = 2 To 16
            JZDataBuf(i) = &HFFFF
        Next
        JZDataBuf(17) = 1000

        ErrorProvider1.Clear()

        ComCmd.WriteJZData = 17 + CompanyJZAddr

    End Sub

    Private Sub Btn_31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_31.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)
        ' Sends the combo box's position, not its text, to register CompanyJZAddr + 57.
        JZDataBuf(0) = Cbo_31.SelectedIndex
        ComCmd.WriteJZData = 57 + CompanyJZAddr
    End Sub

    Private Sub Btn_32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_32.Click
        If ComCmd.WriteJZData Then Return

        ReDim JZDataBuf(2)
        ' Right takes the last two characters of the year, so only a two-digit year is sent. Month
        ' and day follow in registers 58 + 1 and 58 + 2.
        JZDataBuf(0) = Microsoft.VisualBasic.Right(Dtp_31.Value.Year, 2)
        JZDataBuf(1) = Dtp_31.Value.Month
        JZDataBuf(2) = Dtp_31.Value.Day

        ComCmd.WriteJZData = 58 + CompanyJZAddr
    End Sub

    Private Sub Btn_41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_41.Click
        If ComCmd.WriteJZData Then Return
        ' Sets a remote-control command instead of a calibration write. It still waits while a
        ' calibration write is queued.
        ComCmd.RemoteControl = &H22
    End Sub

    Private Sub Btn_42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_42.Click
        If ComCmd.WriteJZData Then Return
        ComCmd.RemoteControl = &H21
    End Sub

    ''' <summary>
    ''' Writes sensor 1's type into the sensor-settings block. The address is the field's position
    ''' plus that block's base address.
    ''' </summary>
    Private Sub Btn_51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_51.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        ' Type 2 is the value that the InitValue routines copy into Tag, which switches
        ' calibration to ratio mode. If neither option is checked, the slot keeps the 0 from
        ' ReDim.
        If RadioButton11.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton12.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器1类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_52.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        If RadioButton21.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton22.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器2类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_53.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        If RadioButton31.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton32.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器3类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_54.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        If RadioButton41.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton42.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器4类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_55.Click
        If ComCmd.WriteJZData Then Return

        ReDim JZDataBuf(0)

        If RadioButton51.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton52.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器5类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_56.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        If RadioButton61.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton62.Checked Then
            JZDataBuf(0) = 2
        End If

        ' This button sets sensor 9's type, and Btn_57 sets sensor 10's. The index is not Btn_56's
        ' own number.
        ComCmd.WriteJZData = Config_Sensor.传感器9类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr
    End Sub

    Private Sub Btn_57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_57.Click
        If ComCmd.WriteJZData Then Return
        ReDim JZDataBuf(0)

        If RadioButton71.Checked Then
            JZDataBuf(0) = 1
        ElseIf RadioButton72.Checked Then
            JZDataBuf(0) = 2
        End If

        ComCmd.WriteJZData = Config_Sensor.传感器10类型 + ContrConfig.RWConfigList(BigConfig.传感器设置).Addr

    End Sub

    ''' <summary>
    ''' Requests a sensor-type read-back and sets WorkNum to 9. Unlike the other buttons, it does
    ''' not wait for a queued write.
    ''' </summary>
    Private Sub Btn_50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_50.Click
        ComCmd.ReadSensorType = True
        WorkNum = 9
    End Sub

#End Region


#Region "温度传感器InitValue"
    ''' <summary>
    ''' Syncs NumericUpDown11 with sensor 1's configured type. The calibration handlers later read
    ''' its Tag to choose between the ratio and offset paths.
    ''' </summary>
    Private Sub 温度传感器InitValue()
        Dim SensorType As UInt16 = ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器1类型).ModValue
        ' A Tag of Nothing converts to 0, so the first call with a nonzero configured type always
        ' applies it.
        Dim OldType As UInt16 = NumericUpDown11.Tag
        ' The value is reset only when the type changes, so a value the user typed survives later
        ' refreshes with the same type.
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown11.Value = 12
                RadioButton12.Checked = True
                NumericUpDown11.DecimalPlaces = 1
                NumericUpDown11.Increment = 0.1
            Else
                NumericUpDown11.Value = 300
                RadioButton11.Checked = True
                NumericUpDown11.DecimalPlaces = 1
                NumericUpDown11.Increment = 0.1
            End If
            ' Records the type that was applied. Tag 2 makes Btn_All_1 and Btn_1n compute a ratio
            ' factor, and any other value makes them compute an offset.
            NumericUpDown11.Tag = SensorType
        End If
    End Sub
#End Region

#Region "压力传感器InitValue"
    Private Sub 压力传感器InitValue()
        ' Follows the same rule as 温度传感器InitValue, using 传感器2类型 and NumericUpDown12.
        Dim SensorType As UInt16 = ContrConfig.RWConfigList(BigConfig.传感器设置).ConfigList(Config_Sensor.传感器2类型).ModValue
        Dim OldType As UInt16 = NumericUpDown12.Tag
        If OldType <> SensorType Then
            If SensorType = 2 Then
                NumericUpDown12.Value = 12
                RadioButton22.Checked = True
                NumericUpDown12.DecimalPlaces = 1
                NumericUpDown12.Increment = 0.1
            Else
                NumericUpDown12.Value = 300
                RadioButton21.Checked = True
                NumericUpDown12.DecimalPlaces = 1
                NumericUpDown12.Increment = 0.1
            End If
            ' This Tag is what the calibration handlers test for sensor index 1 when they pick
            ' between ratio slot 1 and offset slot 35.
            NumericUpDown12.Tag = SensorType
        End If
    End Sub
#End Region


End Class
