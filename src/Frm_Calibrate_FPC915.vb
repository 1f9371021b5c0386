' Calibration screen that asks for sensor type and calibration data, then shows the readings and
' coefficients that come back. Load sets the request flags on Define.ComCmd, fills the
' deadline-action list, resets the display through InitValue and starts both timers. Timer1
' refreshes each sensor's type-dependent setup on every tick and, once JZSJData is present, copies
' readings into RValue and coefficients or offsets into RXishu, shows them and enables the
' calibrate buttons. Timer2 sets the sensor-type request flag again on each of its ticks.
' JZSJData, RValue, RXishu and Define.ComCmd are state shared with code outside this class.
Partial Public Class Frm_Calibrate_FPC915
    Inherits System.Windows.Forms.Form

    Friend WithEvents Dtp_31 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents LblV_41 As System.Windows.Forms.Label
    Friend WithEvents LblV_42 As System.Windows.Forms.Label
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblV_45 As System.Windows.Forms.Label
    Friend WithEvents LblV_44 As System.Windows.Forms.Label
    Friend WithEvents LblV_43 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_A1 As System.Windows.Forms.Label
    Friend WithEvents LblC_A2 As System.Windows.Forms.Label
    Friend WithEvents LblC_A3 As System.Windows.Forms.Label
    Friend WithEvents LblC_A4 As System.Windows.Forms.Label
    Friend WithEvents LblC_A5 As System.Windows.Forms.Label
    Friend WithEvents LblC_A6 As System.Windows.Forms.Label
    Friend WithEvents LblC_A7 As System.Windows.Forms.Label
    Friend WithEvents Btn_57 As System.Windows.Forms.Button
    Friend WithEvents Btn_56 As System.Windows.Forms.Button
    Friend WithEvents Btn_55 As System.Windows.Forms.Button
    Friend WithEvents Btn_54 As System.Windows.Forms.Button
    Friend WithEvents Btn_53 As System.Windows.Forms.Button
    Friend WithEvents Btn_52 As System.Windows.Forms.Button
    Friend WithEvents Btn_51 As System.Windows.Forms.Button
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Btn_50 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its Tick handler does nothing but set the sensor-type read flag again.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    Private Sub Frm_Calibrate_FPC915_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Define.ComCmd.ReadSensorType = True
        Define.ComCmd.ReadJZData = True
        ' Cbo_31 must be filled before Timer1 runs, because Timer1 checks JZSJData(57) against
        ' Items.Count and uses it as an index into this list.
        Cbo_31.Items.AddRange(ParaSet.StrList.DeadlineAction)
        Cbo_31.SelectedIndex = 0

        Define.WorkNum = 9
        ' The reset runs before either timer starts, so the buttons stay disabled until Timer1
        ' finds data.
        InitValue()
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    ''' <summary>
    ''' Puts the form in its no-data state. Every control in Panel2 must be a Label, or the For Each
    ''' cast throws InvalidCastException. Assigning 0 to Text is converted implicitly to "0".
    ''' </summary>
    Private Sub InitValue()
        Dim lbl As Label
        For Each lbl In Panel2.Controls
            lbl.Text = 0
        Next
        LblV_21.Text = 0
        LblV_22.Text = 0
        LblV_23.Text = 0

        ' Every calibrate and init button starts disabled. Timer1 enables all of them except
        ' Btn_41 and Btn_42.
        Btn_11.Enabled = False
        Btn_12.Enabled = False
        Btn_13.Enabled = False
        Btn_14.Enabled = False
        Btn_15.Enabled = False
        Btn_16.Enabled = False
        Btn_17.Enabled = False
        Btn_18.Enabled = False
        Btn_19.Enabled = False
        Btn_110.Enabled = False
        Btn_Init_1.Enabled = False
        Btn_All_1.Enabled = False

        Btn_21.Enabled = False
        Btn_22.Enabled = False
        Btn_23.Enabled = False
        Btn_Init_2.Enabled = False
        Btn_All_2.Enabled = False

        Btn_31.Enabled = False
        Btn_32.Enabled = False

        Btn_41.Enabled = False
        Btn_42.Enabled = False

        ' Radio colours go back to black before the per-sensor InitValue routines below run.
        RadioButton11.ForeColor = System.Drawing.Color.Black
        RadioButton12.ForeColor = System.Drawing.Color.Black
        RadioButton21.ForeColor = System.Drawing.Color.Black
        RadioButton22.ForeColor = System.Drawing.Color.Black
        RadioButton31.ForeColor = System.Drawing.Color.Black
        RadioButton32.ForeColor = System.Drawing.Color.Black
        RadioButton41.ForeColor = System.Drawing.Color.Black
        RadioButton42.ForeColor = System.Drawing.Color.Black
        RadioButton51.ForeColor = System.Drawing.Color.Black
        RadioButton52.ForeColor = System.Drawing.Color.Black
        RadioButton61.ForeColor = System.Drawing.Color.Black
        RadioButton62.ForeColor = System.Drawing.Color.Black
        RadioButton71.ForeColor = System.Drawing.Color.Black
        RadioButton72.ForeColor = System.Drawing.Color.Black

        温度传感器InitValue()
        压力传感器InitValue()
        液位传感器InitValue()
        可编程传感器1InitValue()
        可编程传感器2InitValue()
        管网压力InitValue()
        出水压力传感器InitValue()
    End Sub

    ''' <summary>
    ''' Shows what MainWork step 10 read into JZSJData (layout at RValue in Frm_Calibrate_FPC915.Sensors.vb)
    ''' and enables the calibrate buttons once there is data to calibrate against.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The three arrays run in parallel: index i picks the same sensor's NumericUpDown, value
        ' label and button, and JZSJData offsets are counted from that same i.
        Dim Num() As NumericUpDown = {NumericUpDown11, NumericUpDown12, NumericUpDown13, NumericUpDown14, NumericUpDown15, _
                                      NumericUpDown16, NumericUpDown17, NumericUpDown18, NumericUpDown19, NumericUpDown110}
        Dim Lbl() As Label = {LblV_11, LblV_12, LblV_13, LblV_14, LblV_15, LblV_16, LblV_17, LblV_18, LblV_19, LblV_110}
        Dim Btn() As Button = {Btn_11, Btn_12, Btn_13, Btn_14, Btn_15, Btn_16, Btn_17, Btn_18, Btn_19, Btn_110}
        ' 传感器类型 (ModValue) 决定比例或偏移校准和单选按钮
        温度传感器InitValue()
        压力传感器InitValue()
        液位传感器InitValue()
        可编程传感器1InitValue()
        可编程传感器2InitValue()
        管网压力InitValue()
        出水压力传感器InitValue()
        ' With no data yet, only the sensor-type refresh above runs, and the buttons stay as
        ' InitValue left them.
        If JZSJData Is Nothing Then Return

        ' ReDim without Preserve makes fresh ten-element arrays, indexes 0 to 9, on every tick.
        ' Earlier contents are discarded and rebuilt from the current JZSJData.
        ReDim RValue.Sensor(9), RXishu.Sensor(9)
        For i As Byte = 0 To 9
            ' Readings come from JZSJData indexes 19 to 28. For example, i = 3 reads index 22.
            RValue.Sensor(i) = JZSJData(19 + i)
            ' 比例校准用系数 (1-10)，偏移校准用偏移量 (35-44)
            RXishu.Sensor(i) = IIf(CUShort(Num(i).Tag) = 2, JZSJData(1 + i), JZSJData(35 + i))
            ' Only the sensor channels pass the Tag to ReadSensorValue. The battery calls below
            ' leave it out.
            ReadSensorValue(RValue.Sensor(i), Lbl(i), Num(i).Tag)
            Btn(i).Enabled = True
        Next
        ' The three battery readings are contiguous, at indexes 29 to 31. Their coefficients are
        ' not: they sit at 17, 34 and 18, in that order.
        RValue.Battery = New UShort() {JZSJData(29), JZSJData(30), JZSJData(31)}
        RXishu.Battery = New UShort() {JZSJData(17), JZSJData(34), JZSJData(18)}
        ReadSensorValue(RValue.Battery(0), LblV_21)
        ReadSensorValue(RValue.Battery(1), LblV_22)
        ReadSensorValue(RValue.Battery(2), LblV_23)
        ' If the stored action index is past the end of the list, LblV_31 keeps its previous text
        ' rather than throwing.
        If JZSJData(57) < Cbo_31.Items.Count Then LblV_31.Text = Cbo_31.Items(JZSJData(57))
        ' Each of the three bytes is padded to two digits, and "20" is put in front of the first
        ' one to form the year.
        LblV_32.Text = "20" & Format(JZSJData(58), "00") & "-" & Format(JZSJData(59), "00") & "-" & Format(JZSJData(60), "00")
        For Each b As Button In New Button() {Btn_Init_1, Btn_All_1, Btn_21, Btn_22, Btn_23, Btn_Init_2, Btn_All_2, Btn_31, Btn_32}
            b.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Sets the same flag that Load sets, on each tick for as long as Timer2 is enabled.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Define.ComCmd.ReadSensorType = True
    End Sub
End Class
