''' <summary>
''' Edits one sensor's settings held in a shared config group. ReadValue copies nine slots of that
''' group into the page's controls, and WriteValue copies the controls back into the same slots.
''' Load fills both combo boxes' item lists before reading. When the page's Enabled state changes,
''' Define.ReadWriteFlag chooses between reading and writing, unless FrmMain.newControl is set.
''' Closing the form calls WriteValue. ReadFailed links the two methods, so values from a read that
''' stopped partway are never written back.
''' </summary>
Public Class FPC615_Frm_Sensor_OilTemp
    Dim ReadFailed As Boolean    'the last ReadValue stopped partway: WriteValue stores nothing

    Private Sub Frm_Sensor_Temp_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        ' While FrmMain.newControl is True, enabling or disabling the page neither reads nor
        ' writes.
        If FrmMain.newControl = False Then
            If Define.ReadWriteFlag = True Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Sensor_Temp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_Temp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items must exist before ReadValue sets SelectedIndex. An index past the item count
        ' throws, and ReadValue's catch handles it.
        ComboBox1.Items.AddRange(ParaSet.StrList.TemperatureType)
        ComboBox2.Items.AddRange(ParaSet.StrList.SensorAction)
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ReadFailed = False
            ' WriteValue must use the same group and slots.
            Dim RWConfig As RWConfig = Define.ContrConfig.RWConfigList(BigConfig.传感器设置)
            ' Slots are addressed as three times a row plus an offset, e.g. 3 * 17 + 1 = 52. Rows
            ' 17 and 18 start at offset 1, while row 20 also uses offset 0 (slot 60).
            ComboBox1.SelectedIndex = RWConfig.ConfigList(3 * 17 + 1).IndataValue
            ComboBox2.SelectedIndex = RWConfig.ConfigList(3 * 17 + 2).IndataValue
            CheckBox1.Checked = RWConfig.ConfigList(3 * 17 + 3).IndataValue
            EditConfig_1.CValue = RWConfig.ConfigList(3 * 18 + 1).IndataValue
            EditConfig_2.CValue = RWConfig.ConfigList(3 * 18 + 2).IndataValue
            CheckBox2.Checked = RWConfig.ConfigList(3 * 20).IndataValue
            EditConfig_3.CValue = RWConfig.ConfigList(3 * 20 + 1).IndataValue
            EditConfig_4.CValue = RWConfig.ConfigList(3 * 20 + 2).IndataValue
            EditConfig_5.CValue = RWConfig.ConfigList(3 * 20 + 3).IndataValue
            RWConfig = Nothing
        Catch ex As Exception
            ReadFailed = True
            ReadWriteFlag = False    'the read ends here: the box disabling the page must not read again
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        If ReadFailed Then Exit Sub
        Try
            Dim RWConfig As RWConfig = Define.ContrConfig.RWConfigList(BigConfig.传感器设置)
            RWConfig.ConfigList(3 * 17 + 1).IndataValue = ComboBox1.SelectedIndex
            RWConfig.ConfigList(3 * 17 + 2).IndataValue = ComboBox2.SelectedIndex
            ' Check boxes are stored as 1 or 0, not as Boolean values.
            RWConfig.ConfigList(3 * 17 + 3).IndataValue = IIf(CheckBox1.Checked = True, 1, 0)
            RWConfig.ConfigList(3 * 18 + 1).IndataValue = EditConfig_1.CValue
            RWConfig.ConfigList(3 * 18 + 2).IndataValue = EditConfig_2.CValue
            RWConfig.ConfigList(3 * 20).IndataValue = IIf(CheckBox2.Checked = True, 1, 0)
            RWConfig.ConfigList(3 * 20 + 1).IndataValue = EditConfig_3.CValue
            RWConfig.ConfigList(3 * 20 + 2).IndataValue = EditConfig_4.CValue
            RWConfig.ConfigList(3 * 20 + 3).IndataValue = EditConfig_5.CValue
            RWConfig = Nothing
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' This also runs when ReadValue changes Checked, so the panel follows the loaded value.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Define.Curve_Caption = Me.Text
        Define.Curve_Type = CurveType.温度曲线
        ' The combo box control itself is handed over, not its index. All three shared fields must
        ' be set before ShowDialog, because the curve dialog receives its input only through
        ' Define.
        Define.Curve_CommBox = ComboBox1
        FPC615_Frm_curve.ShowDialog()
        FPC615_Frm_curve.Close()
    End Sub

    Private Sub EditConfig_1_CValueChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles EditConfig_4.CValueChange, EditConfig_3.CValueChange, EditConfig_1.CValueChange
        Dim EditConfig_ As EditConfig_ = CType(sender, EditConfig_)
        ' A CValue of 100 gives 32 + 100 * 1.8 = 212, which displays as "100°C(212°F)".
        EditConfig_.CView = EditConfig_.CValue & "°C(" & Format(32 + EditConfig_.CValue * 1.8, "###") & "°F)"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 disables Button1, so the curve dialog cannot be opened for that choice.
        If ComboBox1.SelectedIndex = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub
End Class
