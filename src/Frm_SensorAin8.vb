' Edits the settings of one AIN8 analog input sensor: its type, curve, open-circuit action,
' shutdown and warning limits, and custom name. InitForm reads the sensor number from the node tag
' on Define.fr and resolves one Config_SensorAIN8 key per setting. ReadValue and WriteValue use
' those keys to copy values between the ContrConfig AIN8 list and the controls. The Load,
' EnabledChanged and FormClosed events decide which of the two runs. Selecting a sensor type
' rebuilds the curve list and the unit, range and view text of the six limit editors.
Imports NorleNix.Mod_ComProtocol
Imports NorleNix.Define
Imports NorleNix.ParaSet

Public Class Frm_SensorAIN8
    ''' <summary>
    ''' Set by ReadValue and checked first thing in WriteValue, so a page whose controls were only
    ''' partly filled never copies them back over the stored configuration.
    ''' </summary>
    Dim ReadFailed As Boolean    'the last ReadValue stopped partway: WriteValue stores nothing
    ''' <summary>
    ''' Stays False until Load has run InitForm and saved the checkbox captions, so
    ''' ComboBox1_SelectedIndexChanged does nothing before the lists and captions it relies on
    ''' exist.
    ''' </summary>
    Dim ComboBoxLoad As Boolean = False
    ''' <summary>
    ''' Parsed from the tag of the node that opened the form; SensorID copies it and selects both
    ''' the enum keys and the custom name slot (1 to 8).
    ''' </summary>
    Dim frmTagSensorNum As Byte
    Dim SensorID As Byte


    ''' <summary>
    ''' Each _Index field holds the Config_SensorAIN8 member for one setting of this sensor and is
    ''' resolved once in InitForm; ReadValue and WriteValue index ConfigList with the same fields,
    ''' which keeps a read and a later write on the same entries.
    ''' </summary>
    Private SensorType_Index As Config_SensorAIN8
    Private CurveType_Index As Config_SensorAIN8
    Private Action_Index As Config_SensorAIN8
    Private OverStEn_Index As Config_SensorAIN8
    Private OverStSetVal_Index As Config_SensorAIN8
    Private OverStDelay_Index As Config_SensorAIN8
    Private UnderStEn_Index As Config_SensorAIN8
    Private UnderStSetVal_Index As Config_SensorAIN8
    Private UnderStDelay_Index As Config_SensorAIN8
    Private OverWarnEn_Index As Config_SensorAIN8
    Private OverWarnSetVal_Index As Config_SensorAIN8
    Private OverWarnReturn_Index As Config_SensorAIN8
    Private OverWarnDelay_Index As Config_SensorAIN8
    Private UnderWarnEn_Index As Config_SensorAIN8
    Private UnderWarnSetVal_Index As Config_SensorAIN8
    Private UnderWarnReturn_Index As Config_SensorAIN8
    Private UnderWarnDelay_Index As Config_SensorAIN8

    ''' <summary>
    ''' Designer captions of CheckBox1 and CheckBox2, saved in Load so every sensor type change can
    ''' put the same text back.
    ''' </summary>
    Private OverShutDownStr As String
    Private UnderShutDownStr As String


    ''' <summary>
    ''' A change in the form's enabled state reads or writes depending on the shared
    ''' Define.ReadWriteFlag; after a read the curve button follows the curve choice, as in
    ''' ComboBox2_SelectedIndexChanged.
    ''' </summary>
    Private Sub Frm_Sensor_Config_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged


        If Define.ReadWriteFlag = True Then
            ReadValue()   '读取
            If ComboBox2.SelectedIndex = 0 Then
                Button1.Enabled = False
            Else
                Button1.Enabled = True
            End If
        Else
            WriteValue()
        End If

    End Sub

    ''' <summary>
    ''' Closing the form copies the controls back into the configuration, unless WriteValue's own
    ''' guards stop it.
    ''' </summary>
    Private Sub Frm_Sensor_Config_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()

    End Sub

    ''' <summary>
    ''' The order matters: captions are captured before ComboBoxLoad is set, because the type
    ''' handler that fires during ReadValue resets the checkbox text from these saved strings.
    ''' </summary>
    Private Sub Frm_Sensor_Config_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitForm()
        OverShutDownStr = CheckBox1.Text
        UnderShutDownStr = CheckBox2.Text
        ComboBoxLoad = True
        ReadValue()
    End Sub

    ''' <summary>
    ''' Enum.Parse builds each member name from a fixed prefix, the sensor number and a field
    ''' suffix; for sensor 3 every key names a sensor 3 entry. Enum.Parse throws ArgumentException
    ''' when no member has that name, and nothing here catches it.
    ''' </summary>
    Private Sub InitForm()

        GroupBox1.Text = FrmMain.Label1.Text
        ' The tag on Define.fr is cast to NodeTagInfo and its frmInfo text is turned into a number
        ' with Val; text with no leading number gives 0.
        Dim c As Define.NodeTagInfo = Define.fr.Tag
        Me.frmTagSensorNum = Val(c.frmInfo)
        Me.SensorID = Me.frmTagSensorNum

        ' The curve list gets the temperature items at first; ComboBox1_SelectedIndexChanged
        ' replaces them once a sensor type is chosen.
        ComboBox1.Items.AddRange(ParaSet.StrList.SensorTypeAIN8)
        ComboBox2.Items.AddRange(ParaSet.StrList.TemperatureTypeAIN8)
        ComboBox3.Items.AddRange(ParaSet.StrList.SensorAction)

        SensorType_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "类型"), Config_SensorAIN8)
        CurveType_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "曲线类型"), Config_SensorAIN8)
        Action_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "开路动作"), Config_SensorAIN8)
        OverStEn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限停机值使能"), Config_SensorAIN8)
        OverStSetVal_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限停机值阈值或百分比"), Config_SensorAIN8)
        OverStDelay_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限停机值延时值"), Config_SensorAIN8)
        UnderStEn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限停机值使能"), Config_SensorAIN8)
        UnderStSetVal_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限停机值阈值或百分比"), Config_SensorAIN8)
        UnderStDelay_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限停机值延时值"), Config_SensorAIN8)
        OverWarnEn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限警告值使能"), Config_SensorAIN8)
        OverWarnSetVal_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限警告值阈值或百分比"), Config_SensorAIN8)
        OverWarnReturn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限警告值返回值或百分比"), Config_SensorAIN8)
        OverWarnDelay_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "上限警告值延时值"), Config_SensorAIN8)
        UnderWarnEn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限警告值使能"), Config_SensorAIN8)
        UnderWarnSetVal_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限警告值阈值或百分比"), Config_SensorAIN8)
        UnderWarnReturn_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限警告值返回值或百分比"), Config_SensorAIN8)
        UnderWarnDelay_Index = CType([Enum].Parse(GetType(Config_SensorAIN8), "传感器" & SensorID & "下限警告值延时值"), Config_SensorAIN8)

    End Sub

    ''' <summary>
    ''' Fills every control from the AIN8 configuration block. Any exception sets ReadFailed and
    ''' shows a message instead of leaving the error to the caller.
    ''' </summary>
    Private Sub ReadValue()
        Dim CustomSensorName As String = ""
        Try
            ReadFailed = False

            With ContrConfig.RWConfigList(BigConfig.AIN8设置)
                ' ComboBox1 is set first because, with ComboBoxLoad True, its change handler
                ' clears and refills ComboBox2 and resets ComboBox2 and ComboBox3 to index 0. The
                ' two lines after it then put the stored indices back. If the stored type equals
                ' the current selection, the handler does not fire and the list stays as it was.
                ComboBox1.SelectedIndex = .ConfigList(SensorType_Index).IndataValue
                ComboBox2.SelectedIndex = .ConfigList(CurveType_Index).IndataValue
                ComboBox3.SelectedIndex = .ConfigList(Action_Index).IndataValue

                ' Any nonzero stored value counts as enabled; WriteValue always writes back 1 or
                ' 0.
                CheckBox1.Checked = .ConfigList(OverStEn_Index).IndataValue <> 0
                EditConfig_1.CValue = .ConfigList(OverStSetVal_Index).IndataValue
                EditConfig_2.CValue = .ConfigList(OverStDelay_Index).IndataValue

                CheckBox2.Checked = .ConfigList(UnderStEn_Index).IndataValue <> 0
                EditConfig_3.CValue = .ConfigList(UnderStSetVal_Index).IndataValue
                EditConfig_4.CValue = .ConfigList(UnderStDelay_Index).IndataValue

                CheckBox3.Checked = .ConfigList(OverWarnEn_Index).IndataValue <> 0
                EditConfig_5.CValue = .ConfigList(OverWarnSetVal_Index).IndataValue
                EditConfig_6.CValue = .ConfigList(OverWarnReturn_Index).IndataValue
                EditConfig_7.CValue = .ConfigList(OverWarnDelay_Index).IndataValue

                CheckBox4.Checked = .ConfigList(UnderWarnEn_Index).IndataValue <> 0
                EditConfig_8.CValue = .ConfigList(UnderWarnSetVal_Index).IndataValue
                EditConfig_9.CValue = .ConfigList(UnderWarnReturn_Index).IndataValue
                EditConfig_10.CValue = .ConfigList(UnderWarnDelay_Index).IndataValue

            End With

            '自定义传感器名称
            Select Case Me.SensorID
                ' A SensorID outside 1 to 8 matches no case, so the name stays empty and the
                ' prompt text is shown.
                Case 1
                    CustomSensorName = Config_string.AIN8传感器1字符串
                Case 2
                    CustomSensorName = Config_string.AIN8传感器2字符串
                Case 3
                    CustomSensorName = Config_string.AIN8传感器3字符串
                Case 4
                    CustomSensorName = Config_string.AIN8传感器4字符串
                Case 5
                    CustomSensorName = Config_string.AIN8传感器5字符串
                Case 6
                    CustomSensorName = Config_string.AIN8传感器6字符串
                Case 7
                    CustomSensorName = Config_string.AIN8传感器7字符串
                Case 8
                    CustomSensorName = Config_string.AIN8传感器8字符串
            End Select

            ' Both ends are trimmed here, while WriteValue removes only leading spaces before
            ' storing.
            TextBox1.Text = Trim(CustomSensorName)

            ' An empty name shows the grey prompt text in place of a value; TextBox1_MouseClick
            ' clears it again.
            If Len(Trim(TextBox1.Text)) = 0 Then
                TextBox1.Text = Info(info_Text.输入传感器名称)
                TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
            Else
                TextBox1.ForeColor = Color.Black
            End If

        Catch ex As Exception
            ReadFailed = True
            ReadWriteFlag = False    'the read ends here: the box disabling the page must not read again
            MsgBox(ex.Message & ControlChars.Cr & _
                    "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the controls back into the configuration. Nothing is stored when NewCtrl is set or
    ''' when the last read failed.
    ''' </summary>
    Private Sub WriteValue()
        If NewCtrl Then Exit Sub
        If ReadFailed Then Exit Sub
        Dim CustomSensorName As String = ""
        Try

            With ContrConfig.RWConfigList(BigConfig.AIN8设置)

                .ConfigList(SensorType_Index).IndataValue = ComboBox1.SelectedIndex
                .ConfigList(CurveType_Index).IndataValue = ComboBox2.SelectedIndex
                .ConfigList(Action_Index).IndataValue = ComboBox3.SelectedIndex

                ' IIf returns the boxed 1 or 0, which is then assigned to IndataValue.
                .ConfigList(OverStEn_Index).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                .ConfigList(OverStSetVal_Index).IndataValue = EditConfig_1.CValue
                .ConfigList(OverStDelay_Index).IndataValue = EditConfig_2.CValue

                .ConfigList(UnderStEn_Index).IndataValue = IIf(CheckBox2.Checked, 1, 0)
                .ConfigList(UnderStSetVal_Index).IndataValue = EditConfig_3.CValue
                .ConfigList(UnderStDelay_Index).IndataValue = EditConfig_4.CValue

                .ConfigList(OverWarnEn_Index).IndataValue = IIf(CheckBox3.Checked, 1, 0)
                .ConfigList(OverWarnSetVal_Index).IndataValue = EditConfig_5.CValue
                .ConfigList(OverWarnReturn_Index).IndataValue = EditConfig_6.CValue
                .ConfigList(OverWarnDelay_Index).IndataValue = EditConfig_7.CValue

                .ConfigList(UnderWarnEn_Index).IndataValue = IIf(CheckBox4.Checked, 1, 0)
                .ConfigList(UnderWarnSetVal_Index).IndataValue = EditConfig_8.CValue
                .ConfigList(UnderWarnReturn_Index).IndataValue = EditConfig_9.CValue
                .ConfigList(UnderWarnDelay_Index).IndataValue = EditConfig_10.CValue

            End With

            '自定义传感器名称
            If Me.TextBox1.Text <> ParaSet.StrList.info_Text(info_Text.输入传感器名称) Then
                CustomSensorName = LTrim(TextBox1.Text)
                ' The box is rewritten with the left-trimmed text so that the screen matches what
                ' is stored.
                TextBox1.Text = CustomSensorName
            Else
                CustomSensorName = ""
            End If


            ' Same 1 to 8 mapping as ReadValue; any other SensorID stores no name.
            Select Case Me.SensorID
                Case 1
                    Config_string.AIN8传感器1字符串 = CustomSensorName
                Case 2
                    Config_string.AIN8传感器2字符串 = CustomSensorName
                Case 3
                    Config_string.AIN8传感器3字符串 = CustomSensorName
                Case 4
                    Config_string.AIN8传感器4字符串 = CustomSensorName
                Case 5
                    Config_string.AIN8传感器5字符串 = CustomSensorName
                Case 6
                    Config_string.AIN8传感器6字符串 = CustomSensorName
                Case 7
                    Config_string.AIN8传感器7字符串 = CustomSensorName
                Case 8
                    Config_string.AIN8传感器8字符串 = CustomSensorName
            End Select


        Catch ex As Exception
            MsgBox(ex.Message & ControlChars.Cr & _
                    "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub



    ''' <summary>
    ''' Each enable checkbox turns its own panel on or off: CheckBox1 with Panel5, CheckBox2 with
    ''' Panel2, CheckBox3 with Panel3, CheckBox4 with Panel4.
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

    ''' <summary>
    ''' Sets everything that depends on the sensor type. Index 0 disables FlowLayoutPanel2 and
    ''' Panel9 and any other index enables them. Only the six value editors (1, 3, 5, 6, 8, 9) get
    ''' new units; the delay editors 2, 4, 7 and 10 are left alone.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBoxLoad = False Then Exit Sub
        If ComboBox1.SelectedIndex = 0 Then
            FlowLayoutPanel2.Enabled = False
            Panel9.Enabled = False
        ElseIf ComboBox1.SelectedIndex <> 0 Then
            FlowLayoutPanel2.Enabled = True
            Panel9.Enabled = True
        End If
        ' Clearing the list drops the current curve choice; the SelectedIndex = 0 at the end picks
        ' the first item of the new list.
        ComboBox2.Items.Clear()

        CheckBox1.Text = OverShutDownStr

        CheckBox2.Text = UnderShutDownStr

        Select Case ComboBox1.SelectedIndex
            ' Types 0 and 1 share the temperature list and the Celsius display.
            Case 0, 1
                ComboBox2.Items.AddRange(ParaSet.StrList.TemperatureTypeAIN8)
                EditConfig_1.CUnit = "°C"
                EditConfig_3.CUnit = "°C"
                EditConfig_5.CUnit = "°C"
                EditConfig_6.CUnit = "°C"
                EditConfig_8.CUnit = "°C"
                EditConfig_9.CUnit = "°C"


                EditConfig_1.CRange = "(0-9000)°C"
                EditConfig_3.CRange = "(0-9000)°C"
                EditConfig_5.CRange = "(0-9000)°C"
                EditConfig_6.CRange = "(0-9000)°C"
                EditConfig_8.CRange = "(0-9000)°C"
                EditConfig_9.CRange = "(0-9000)°C"

                ' The view adds Fahrenheit as 32 + C × 1.8 with format "###", for example 100
                ' gives "100°C(212°F)".
                EditConfig_1.CView = EditConfig_1.CValue & "°C" & "(" & Format(32 + EditConfig_1.CValue * 1.8, "###") & "°F)"
                EditConfig_3.CView = EditConfig_3.CValue & "°C" & "(" & Format(32 + EditConfig_3.CValue * 1.8, "###") & "°F)"
                EditConfig_5.CView = EditConfig_5.CValue & "°C" & "(" & Format(32 + EditConfig_5.CValue * 1.8, "###") & "°F)"
                EditConfig_6.CView = EditConfig_6.CValue & "°C" & "(" & Format(32 + EditConfig_6.CValue * 1.8, "###") & "°F)"
                EditConfig_8.CView = EditConfig_8.CValue & "°C" & "(" & Format(32 + EditConfig_8.CValue * 1.8, "###") & "°F)"
                EditConfig_9.CView = EditConfig_9.CValue & "°C" & "(" & Format(32 + EditConfig_9.CValue * 1.8, "###") & "°F)"

            Case 2
                ComboBox2.Items.AddRange(ParaSet.StrList.PressureTypeAIN8)

                EditConfig_1.CUnit = "kPa"
                EditConfig_3.CUnit = "kPa"
                EditConfig_5.CUnit = "kPa"
                EditConfig_6.CUnit = "kPa"
                EditConfig_8.CUnit = "kPa"
                EditConfig_9.CUnit = "kPa"


                EditConfig_1.CRange = "(0-9000)kPa"
                EditConfig_3.CRange = "(0-9000)kPa"
                EditConfig_5.CRange = "(0-9000)kPa"
                EditConfig_6.CRange = "(0-9000)kPa"
                EditConfig_8.CRange = "(0-9000)kPa"
                EditConfig_9.CRange = "(0-9000)kPa"

                ' Pressure shows psi as kPa × 0.145 and bar as kPa / 100, both with two decimals,
                ' for example 1000 gives "1000kPa(145.00Psi,10.00Bar)".
                EditConfig_1.CView = EditConfig_1.CValue & "kPa" & "(" & Format(EditConfig_1.CValue * 0.145, "0.00") & _
                "Psi," & Format(EditConfig_1.CValue / 100, "0.00") & "Bar)"
                EditConfig_3.CView = EditConfig_3.CValue & "kPa" & "(" & Format(EditConfig_3.CValue * 0.145, "0.00") & _
               "Psi," & Format(EditConfig_3.CValue / 100, "0.00") & "Bar)"
                EditConfig_5.CView = EditConfig_5.CValue & "kPa" & "(" & Format(EditConfig_5.CValue * 0.145, "0.00") & _
                "Psi," & Format(EditConfig_5.CValue / 100, "0.00") & "Bar)"
                EditConfig_6.CView = EditConfig_6.CValue & "kPa" & "(" & Format(EditConfig_6.CValue * 0.145, "0.00") & _
                "Psi," & Format(EditConfig_6.CValue / 100, "0.00") & "Bar)"
                EditConfig_8.CView = EditConfig_8.CValue & "kPa" & "(" & Format(EditConfig_8.CValue * 0.145, "0.00") & _
               "Psi," & Format(EditConfig_8.CValue / 100, "0.00") & "Bar)"
                EditConfig_9.CView = EditConfig_9.CValue & "kPa" & "(" & Format(EditConfig_9.CValue * 0.145, "0.00") & _
               "Psi," & Format(EditConfig_9.CValue / 100, "0.00") & "Bar)"

            Case 3
                ComboBox2.Items.AddRange(ParaSet.StrList.PercentageTypeAIN8)

                EditConfig_1.CUnit = "%"
                EditConfig_3.CUnit = "%"
                EditConfig_5.CUnit = "%"
                EditConfig_6.CUnit = "%"
                EditConfig_8.CUnit = "%"
                EditConfig_9.CUnit = "%"

                EditConfig_1.CRange = "(0-9000)%"
                EditConfig_3.CRange = "(0-9000)%"
                EditConfig_5.CRange = "(0-9000)%"
                EditConfig_6.CRange = "(0-9000)%"
                EditConfig_8.CRange = "(0-9000)%"
                EditConfig_9.CRange = "(0-9000)%"

                EditConfig_1.CView = EditConfig_1.CValue & "%"
                EditConfig_3.CView = EditConfig_3.CValue & "%"
                EditConfig_5.CView = EditConfig_5.CValue & "%"
                EditConfig_6.CView = EditConfig_6.CValue & "%"
                EditConfig_8.CView = EditConfig_8.CValue & "%"
                EditConfig_9.CView = EditConfig_9.CValue & "%"

            Case 4
                ComboBox2.Items.AddRange(ParaSet.StrList.SharkTypeAIN8)

                EditConfig_1.CUnit = "mm/s"
                EditConfig_3.CUnit = "mm/s"
                EditConfig_5.CUnit = "mm/s"
                EditConfig_6.CUnit = "mm/s"
                EditConfig_8.CUnit = "mm/s"
                EditConfig_9.CUnit = "mm/s"

                EditConfig_1.CRange = "(0-9000)mm/s"
                EditConfig_3.CRange = "(0-9000)mm/s"
                EditConfig_5.CRange = "(0-9000)mm/s"
                EditConfig_6.CRange = "(0-9000)mm/s"
                EditConfig_8.CRange = "(0-9000)mm/s"
                EditConfig_9.CRange = "(0-9000)mm/s"

                EditConfig_1.CView = EditConfig_1.CValue & "mm/s"
                EditConfig_3.CView = EditConfig_3.CValue & "mm/s"
                EditConfig_5.CView = EditConfig_5.CValue & "mm/s"
                EditConfig_6.CView = EditConfig_6.CValue & "mm/s"
                EditConfig_8.CView = EditConfig_8.CValue & "mm/s"
                EditConfig_9.CView = EditConfig_9.CValue & "mm/s"
        End Select

        ' Resetting ComboBox2 to index 0 fires ComboBox2_SelectedIndexChanged, which disables
        ' Button1 until another curve is picked.
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Shared by the six value editors. It rebuilds the sender's view text with the same formulas
    ''' as the type handler, so a typed value and a type change give the same display. A type index
    ''' outside 0 to 4 leaves the view unchanged.
    ''' </summary>
    Private Sub EditConfig_3_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditConfig_1.CValueChange, EditConfig_3.CValueChange, EditConfig_5.CValueChange, EditConfig_6.CValueChange, EditConfig_8.CValueChange, EditConfig_9.CValueChange
        Dim Edit As EditConfig_ = sender
        Select Case ComboBox1.SelectedIndex
            Case 0, 1
                ' Example: 50 gives 32 + 90 = 122, shown as "50°C(122°F)".
                Edit.CView = Edit.CValue & "°C" & "(" & Format(32 + Edit.CValue * 1.8, "###") & "°F)"
            Case 2
                Edit.CView = Edit.CValue & "kPa" & "(" & Format(Edit.CValue * 0.145, "0.00") & _
                "Psi," & Format(Edit.CValue / 100, "0.00") & "Bar)"
            Case 3
                Edit.CView = Edit.CValue & "%"
            Case 4
                Edit.CView = Edit.CValue & "mm/s"
        End Select


    End Sub


    ''' <summary>
    ''' When the box loses focus while empty or blank, the grey prompt comes back.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        If Len(Trim(TextBox1.Text)) = 0 Then
            TextBox1.Text = Info(info_Text.输入传感器名称)
            TextBox1.ForeColor = Color.FromArgb(124, 124, 124)
        End If
    End Sub

    ''' <summary>
    ''' Clicking the box clears the prompt so that typing starts from an empty, black-text box. A
    ''' real name is not touched.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick
        If TextBox1.Text = ParaSet.StrList.info_Text(info_Text.输入传感器名称) Then
            TextBox1.Text = ""
            TextBox1.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' The prompt is skipped, so only text the user types goes to ChkTxtMaxByte with the limit 20.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = ParaSet.StrList.info_Text(info_Text.输入传感器名称) Then Exit Sub
        ChkTxtMaxByte(TextBox1, 20)
    End Sub


    ''' <summary>
    ''' The curve button is enabled only when an entry other than the first curve item is selected.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.SelectedIndex = 0 Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The sensor type index minus one chooses Define.Curve_Type. Type 0 gives -1, which matches no
    ''' case, so Curve_Type keeps its earlier value. The pressure case also sets PressureUnit to kPa
    ''' before the curve dialog opens.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Select Case ComboBox1.SelectedIndex - 1
            Case 0
                Define.Curve_Type = CurveType.温度曲线
            Case 1
                Define.PressureUnit = Pressure_Unit.kPa
                Define.Curve_Type = CurveType.油压曲线
            Case 2
                Define.Curve_Type = CurveType.液位曲线
            Case 3
                Define.Curve_Type = 6

        End Select

        ' The dialog receives the caption and a reference to ComboBox2 itself through Define, not
        ' a copy of its selection.
        Define.Curve_Caption = Me.Text & "--" & ComboBox1.Text
        Define.Curve_CommBox = ComboBox2
        ' ShowDialog blocks until the curve dialog is dismissed, and Close is called on that form
        ' afterwards.
        Frm_curveAIN8.ShowDialog()
        Frm_curveAIN8.Close()

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub


End Class
