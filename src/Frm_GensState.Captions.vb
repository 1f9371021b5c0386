' Builds and refreshes the captions and live readouts of a generator-state form. Load copies the
' designer-set label texts into the string arrays, and InitView later writes some of them back
' while resetting value labels, indicator images and alarm lists to their idle look.
' getAIN8StringAlarm and getStr turn a numeric alarm index into a sensor name plus a
' language-dependent suffix. GetInputString, GetOutputString, RemoteOutput and ReadConfigSensor
' read configuration values from ContrMonitor.RWConfigList to label ports, show remote buttons and
' format sensor readings. One shared click handler turns any of twenty buttons into a
' ComCmd.RemoteControl code and updates the shared RemoteContorlFlag and WorkNum. Load must run
' before InitView, or the arrays are still Nothing and the restored captions come out blank.
Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Six slots (0 to 5). Load fills only slots 0 and 1, from LblC_24 and LblC_25.
    ''' </summary>
    Dim ConfigSensorStr(5) As String
    ''' <summary>
    ''' Ten slots. Load fills them from LblC_41 to LblC_49 and then LblC_410, in that order.
    ''' InitView restores only slots 0 to 7.
    ''' </summary>
    Dim InputStr(9) As String
    ''' <summary>
    ''' Ten slots, filled by Load from LblC_81 to LblC_89 and then LblC_810. InitView restores only
    ''' slots 0 to 2.
    ''' </summary>
    Dim OutputStr(9) As String
    ''' <summary>
    ''' Six slots, of which Load fills 0 to 4 from LblC_1201 to LblC_1205.
    ''' </summary>
    Dim WHStr(5) As String
    ''' <summary>
    ''' Five slots, filled by Load from the design-time texts of Lbl_Alarm1 to Lbl_Alarm5.
    ''' </summary>
    Dim AlarmLbl(4) As String

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm3 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm5 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm2 As System.Windows.Forms.Label
    Friend WithEvents Pic_Stop As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Input As System.Windows.Forms.Panel
    Friend WithEvents LblC_49 As System.Windows.Forms.Label
    Friend WithEvents LblC_48 As System.Windows.Forms.Label
    Friend WithEvents LblC_47 As System.Windows.Forms.Label
    Friend WithEvents LblC_46 As System.Windows.Forms.Label
    Friend WithEvents LblC_45 As System.Windows.Forms.Label
    Friend WithEvents LblC_44 As System.Windows.Forms.Label
    Friend WithEvents LblC_43 As System.Windows.Forms.Label
    Friend WithEvents LblC_41 As System.Windows.Forms.Label
    Friend WithEvents LblC_42 As System.Windows.Forms.Label
    Friend WithEvents LblC_410 As System.Windows.Forms.Label
    Friend WithEvents Pic_Oil As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_62 As System.Windows.Forms.Button
    Friend WithEvents Btn_52 As System.Windows.Forms.Button
    Friend WithEvents Btn_42 As System.Windows.Forms.Button
    Friend WithEvents Btn_32 As System.Windows.Forms.Button
    Friend WithEvents Btn_22 As System.Windows.Forms.Button
    Friend WithEvents Btn_12 As System.Windows.Forms.Button
    Friend WithEvents Btn_61 As System.Windows.Forms.Button
    Friend WithEvents Btn_51 As System.Windows.Forms.Button
    Friend WithEvents Btn_41 As System.Windows.Forms.Button
    Friend WithEvents Btn_31 As System.Windows.Forms.Button
    Friend WithEvents Btn_21 As System.Windows.Forms.Button
    Friend WithEvents Btn_11 As System.Windows.Forms.Button
    Friend WithEvents Panel_Output As System.Windows.Forms.Panel
    Friend WithEvents LblC_88 As System.Windows.Forms.Label
    Friend WithEvents LblC_87 As System.Windows.Forms.Label
    Friend WithEvents LblC_86 As System.Windows.Forms.Label
    Friend WithEvents LblC_85 As System.Windows.Forms.Label
    Friend WithEvents LblC_84 As System.Windows.Forms.Label
    Friend WithEvents LblC_83 As System.Windows.Forms.Label
    Friend WithEvents LblC_81 As System.Windows.Forms.Label
    Friend WithEvents LblC_82 As System.Windows.Forms.Label
    Friend WithEvents Pic_Start As System.Windows.Forms.PictureBox
    Friend WithEvents Btn_82 As System.Windows.Forms.Button
    Friend WithEvents Btn_72 As System.Windows.Forms.Button
    Friend WithEvents Btn_81 As System.Windows.Forms.Button
    Friend WithEvents Btn_71 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_State As System.Windows.Forms.Panel
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Btn_102 As System.Windows.Forms.Button

    ''' <summary>
    ''' Index falls in two bands, 80 to 110 and 400 to 430. In each band every block of four indices
    ''' belongs to one sensor string: the sensor number is (Index - base) \ 4 + 1. Within a block,
    ''' offsets 0/1/2 pick getStr types 0/1/2 in the low band and types 0/3/4 in the high band.
    ''' Offset 3 (for example 83 or 403) and any index outside the bands match no Case. Example: 93
    ''' gives 13 \ 4 = 3, so sensor 4 with offset 1, type 1. Example: 421 gives 21 \ 4 = 5, so
    ''' sensor 6 with offset 1, type 3.
    ''' </summary>
    Public Function getAIN8StringAlarm(ByVal Index As Integer, ByVal Str As String) As String
        ' Sets the default result up front. An unmatched Index therefore returns the caller's Str
        ' untouched.
        getAIN8StringAlarm = Str
        Select Case Index
            Case 80
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器1字符串, Str)
            Case 81
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器1字符串, Str)
            Case 82
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器1字符串, Str)
            Case 84
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器2字符串, Str)
            Case 85
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器2字符串, Str)
            Case 86
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器2字符串, Str)
            Case 88
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器3字符串, Str)
            Case 89
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器3字符串, Str)
            Case 90
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器3字符串, Str)
            Case 92
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器4字符串, Str)
            Case 93
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器4字符串, Str)
            Case 94
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器4字符串, Str)
            Case 96
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器5字符串, Str)
            Case 97
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器5字符串, Str)
            Case 98
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器5字符串, Str)
            Case 100
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器6字符串, Str)
            Case 101
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器6字符串, Str)
            Case 102
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器6字符串, Str)
            Case 104
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器7字符串, Str)
            Case 105
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器7字符串, Str)
            Case 106
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器7字符串, Str)
            Case 108
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器8字符串, Str)
            Case 109
                getAIN8StringAlarm = getStr(1, Monitor_string.AIN8传感器8字符串, Str)
            Case 110
                getAIN8StringAlarm = getStr(2, Monitor_string.AIN8传感器8字符串, Str)

            ' High band. Offset 0 again means type 0, but offsets 1 and 2 map to types 3 and 4
            ' instead of 1 and 2.
            Case 400
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器1字符串, Str)
            Case 401
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器1字符串, Str)
            Case 402
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器1字符串, Str)
            Case 404
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器2字符串, Str)
            Case 405
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器2字符串, Str)
            Case 406
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器2字符串, Str)
            Case 408
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器3字符串, Str)
            Case 409
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器3字符串, Str)
            Case 410
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器3字符串, Str)
            Case 412
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器4字符串, Str)
            Case 413
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器4字符串, Str)
            Case 414
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器4字符串, Str)
            Case 416
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器5字符串, Str)
            Case 417
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器5字符串, Str)
            Case 418
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器5字符串, Str)
            Case 420
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器6字符串, Str)
            Case 421
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器6字符串, Str)
            Case 422
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器6字符串, Str)
            Case 424
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器7字符串, Str)
            Case 425
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器7字符串, Str)
            Case 426
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器7字符串, Str)
            Case 428
                getAIN8StringAlarm = getStr(0, Monitor_string.AIN8传感器8字符串, Str)
            Case 429
                getAIN8StringAlarm = getStr(3, Monitor_string.AIN8传感器8字符串, Str)
            Case 430
                getAIN8StringAlarm = getStr(4, Monitor_string.AIN8传感器8字符串, Str)
        End Select


    End Function
    ''' <summary>
    ''' Appends a suffix for type 0 to 4 to the name in Str. No separator is inserted, so Str must
    ''' carry any space it wants before the suffix. Example: Str "Oil " with type 2 in English gives
    ''' "Oil Low". In English, types 1 and 3 both give "High" and types 2 and 4 both give "Low";
    ''' only the Chinese suffixes tell them apart. A type above 4 returns Str unchanged, even when
    ''' it is blank.
    ''' </summary>
    Public Function getStr(ByVal type As Byte, ByVal Str As String, ByVal BaseStr As String) As String
        Select Case type
            Case 0
                ' A blank or whitespace-only name never gets a suffix. The caller's BaseStr comes
                ' back instead, so the alarm keeps its default text.
                If Str.Trim.Length > 0 Then
                    ' The language is read from SysSetting on every call. Any value other than 英文
                    ' gets the Chinese suffix.
                    If SysSetting.Language = LanguageType.英文 Then
                        Str += "Open"
                    Else
                        Str += "开路"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 1
                If Str.Trim.Length > 0 Then
                    If SysSetting.Language = LanguageType.英文 Then
                        Str += "High"
                    Else
                        Str += "高停机"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 2
                If Str.Trim.Length > 0 Then
                    If SysSetting.Language = LanguageType.英文 Then
                        Str += "Low"
                    Else
                        Str += "低停机"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 3
                If Str.Trim.Length > 0 Then
                    If SysSetting.Language = LanguageType.英文 Then
                        Str += "High"
                    Else
                        Str += "高警告"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 4
                If Str.Trim.Length > 0 Then
                    If SysSetting.Language = LanguageType.英文 Then
                        Str += "Low"
                    Else
                        Str += "低警告"
                    End If
                Else
                    Str = BaseStr
                End If
        End Select
        ' Str is a ByVal copy, so the caller's variable is never changed; only this return value
        ' carries the result.
        Return Str
    End Function

    ''' <summary>
    ''' Uses the input port's configured ModValue as an index into StrList.Input. The first three
    ''' characters of that entry are dropped and the result is prefixed with ID and two spaces.
    ''' Example: an entry "abcXYZ" (length 6) gives Mid(s, 4, 3) = "XYZ", so ID 5 yields "5  XYZ".
    ''' Entries shorter than three characters make the Mid length negative, which throws.
    ''' </summary>
    Private Function GetInputString(ByVal Index As Config_Input, ByVal MonitorStr As String, ByVal ID As Byte) As String
        GetInputString = StrList.Input(ContrMonitor.RWConfigList(BigConfig.输入口设置).ConfigList(Index).ModValue)
        GetInputString = ID & "  " & Mid(GetInputString, 4, GetInputString.Length - 3)
        ' Only for ModValue 0 can the caller's MonitorStr replace the list text. A blank or
        ' whitespace-only MonitorStr keeps the list text. IIf evaluates both branches, which is
        ' harmless here because both are plain strings.
        If ContrMonitor.RWConfigList(BigConfig.输入口设置).ConfigList(Index).ModValue = 0 Then
            GetInputString = IIf(Trim(MonitorStr) = "", GetInputString, ID & "  " & MonitorStr)
        End If

    End Function
    ''' <summary>
    ''' Same lookup as GetInputString, but on StrList.Output and the output port settings, and four
    ''' leading characters are dropped (Mid from position 5, length minus 4).
    ''' </summary>
    Private Function GetOutputString(ByVal Index As Config_Output, ByVal ID As Byte) As String
        GetOutputString = StrList.Output(ContrMonitor.RWConfigList(BigConfig.输出口设置).ConfigList(Index).ModValue)
        GetOutputString = ID & "  " & Mid(GetOutputString, 5, GetOutputString.Length - 4)
    End Function
    ''' <summary>
    ''' The pair of remote buttons is shown only when the output port's configured ModValue is 26.
    ''' Every other value hides both.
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
    ''' When either the curve setting or the sensor-type setting is 0, both labels are disabled and
    ''' show "- - -". Otherwise the sensor type picks the format: 1 gives °C/°F, 2 gives
    ''' kPa/bar/psi, 3 gives percent. Any other type enables the labels but leaves LblV's old text.
    ''' The raw values &amp;H7FFF and &amp;H7FFE are rendered as "++++" and "####" in place of a
    ''' number.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal SensorType As Config_Sensor, ByVal CurveType As Config_Sensor, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label)
        ' Or does not short-circuit, so both configuration lookups are always made, even when the
        ' first is already 0.
        If ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(CurveType).ModValue = 0 Or ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            Select Case ContrMonitor.RWConfigList(BigConfig.传感器设置).ConfigList(SensorType).ModValue
                Case 1
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++°C,++++°F"
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####°C,####°F"
                    Else
                        ' The Fahrenheit value is 32 + C × 1.8, and Format "###" rounds it to a
                        ' whole number. Example: a converted value of 100 gives "100°C,212°F".
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "°C," & Format(32.0 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") & "°F"
                    End If
                Case 2
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++kPa,++++bar,++++psi"
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####kPa,####bar,####psi"
                    Else
                        ' The raw value is shown as kPa directly. bar is kPa / 100 and psi is kPa
                        ' × 0.145. Example: 250 gives "250kPa,2.50bar,36.25psi".
                        LblV.Text = RealTimeData(SensorValue) & "kPa," & Format(RealTimeData(SensorValue) / 100, "0.00") & "bar," & Format(RealTimeData(SensorValue) * 0.145, "0.00") & "psi"
                    End If
                Case 3
                    If RealTimeData(SensorValue) = &H7FFF Then
                        LblV.Text = "++++%"
                    ElseIf RealTimeData(SensorValue) = &H7FFE Then
                        LblV.Text = "####%"
                    Else
                        LblV.Text = RealTimeData(SensorValue) & "%"
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Puts the form into its idle look: placeholders in value labels, off images on indicators,
    ''' saved captions on the port labels, and hidden alarm lists. It relies on Load having filled
    ''' InputStr, OutputStr and WHStr first.
    ''' </summary>
    Private Sub InitView()
        ' Every child of each group box is cast to Label by the For Each. These boxes must
        ' therefore hold only labels, and only those whose name starts with "LblV" are blanked.
        For Each Lbl As Label In GroupBox1.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox2.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox3.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox5.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox6.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox7.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox11.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        For Each Lbl As Label In GroupBox12.Controls
            If Lbl.Name.StartsWith("LblV") Then
                Lbl.Text = "- - -"
            End If
        Next
        ' The date and time labels get fixed X placeholders instead of the "- - -" used for other
        ' values.
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"

        ' As with the group boxes, each child of these panels is cast to PictureBox, so the panels
        ' must contain only picture boxes.
        For Each pic As PictureBox In Panel_Input.Controls
            pic.Image = My.Resources.开关_断
        Next
        Pic_Stop.Image = My.Resources.急停_断
        For Each pic As PictureBox In Panel_Output.Controls
            pic.Image = My.Resources.LED暗
        Next
        Pic_Oil.Image = My.Resources.LED暗
        Pic_Start.Image = My.Resources.LED暗
        For Each pic As PictureBox In Panel_State.Controls
            pic.Image = My.Resources.LED暗
        Next
        ' Restores captions that the configuration-driven methods may have replaced. Only the
        ' first eight inputs, three outputs and five WH labels are put back.
        LblC_41.Text = InputStr(0)
        LblC_42.Text = InputStr(1)
        LblC_43.Text = InputStr(2)
        LblC_44.Text = InputStr(3)
        LblC_45.Text = InputStr(4)
        LblC_46.Text = InputStr(5)
        LblC_47.Text = InputStr(6)
        LblC_48.Text = InputStr(7)
        LblC_81.Text = OutputStr(0)
        LblC_82.Text = OutputStr(1)
        LblC_83.Text = OutputStr(2)
        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)

        ' Alarm lists and their headers stay hidden until other code decides there is something to
        ' show.
        ListBox1.Visible = False
        ListBox2.Visible = False
        ListBox3.Visible = False
        ListBox4.Visible = False
        ListBox5.Visible = False
        Lbl_Alarm1.Visible = False
        Lbl_Alarm2.Visible = False
        Lbl_Alarm3.Visible = False
        Lbl_Alarm4.Visible = False
        Lbl_Alarm5.Visible = False
    End Sub
    ''' <summary>
    ''' Timer1 is enabled first, but its ticks are processed on the UI thread, so none can run until
    ''' this handler returns. The snapshot below therefore finishes before any tick. Texts are
    ''' copied from the designer values so InitView can later undo captions rewritten from
    ''' configuration.
    ''' </summary>
    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        ConfigSensorStr(0) = LblC_24.Text
        ConfigSensorStr(1) = LblC_25.Text
        InputStr(0) = LblC_41.Text
        InputStr(1) = LblC_42.Text
        InputStr(2) = LblC_43.Text
        InputStr(3) = LblC_44.Text
        InputStr(4) = LblC_45.Text
        InputStr(5) = LblC_46.Text
        InputStr(6) = LblC_47.Text
        InputStr(7) = LblC_48.Text
        InputStr(8) = LblC_49.Text
        InputStr(9) = LblC_410.Text
        OutputStr(0) = LblC_81.Text
        OutputStr(1) = LblC_82.Text
        OutputStr(2) = LblC_83.Text
        OutputStr(3) = LblC_84.Text
        OutputStr(4) = LblC_85.Text
        OutputStr(5) = LblC_86.Text
        OutputStr(6) = LblC_87.Text
        OutputStr(7) = LblC_88.Text
        OutputStr(8) = LblC_89.Text
        OutputStr(9) = LblC_810.Text
        AlarmLbl(0) = Lbl_Alarm1.Text
        AlarmLbl(1) = Lbl_Alarm2.Text
        AlarmLbl(2) = Lbl_Alarm3.Text
        AlarmLbl(3) = Lbl_Alarm4.Text
        AlarmLbl(4) = Lbl_Alarm5.Text
        WHStr(0) = LblC_1201.Text
        WHStr(1) = LblC_1202.Text
        WHStr(2) = LblC_1203.Text
        WHStr(3) = LblC_1204.Text
        WHStr(4) = LblC_1205.Text
    End Sub
    ''' <summary>
    ''' The buttons come in pairs Btn_n1 and Btn_n2 for n = 1 to 10, and both send RemoteControl
    ''' code 20 + n. The n1 button leaves RemoteContorlFlag at 1 and the n2 button clears it to 0.
    ''' Example: Btn_72 sends 27 with flag 0. Matching on Name requires every button in the Handles
    ''' list to have a distinct Name.
    ''' </summary>
    Private Sub Btn_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_11.Click, Btn_12.Click, Btn_21.Click, Btn_22.Click, Btn_31.Click, Btn_32.Click, Btn_41.Click, Btn_42.Click, Btn_51.Click, Btn_52.Click, Btn_61.Click, Btn_62.Click, Btn_71.Click, Btn_72.Click, Btn_81.Click, Btn_82.Click, Btn_91.Click, Btn_92.Click, Btn_101.Click, Btn_102.Click
        Try

            ' sender is assigned to a Button without a check. A non-button sender would throw here
            ' and be reported by the Catch.
            Dim btn As Button = sender
            ' Defaults to 1 so that the n1 buttons need no line of their own. The n2 cases then
            ' reset it to 0.
            RemoteContorlFlag = 1

            ' WorkNum is moved to 3 for every click unless it is already 4, which is left as is.
            If WorkNum <> 4 Then
                WorkNum = 3
            End If
            Select Case btn.Name
                Case Btn_11.Name
                    ComCmd.RemoteControl = 21
                Case Btn_12.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 21
                Case Btn_21.Name
                    ComCmd.RemoteControl = 22
                Case Btn_22.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 22
                Case Btn_31.Name
                    ComCmd.RemoteControl = 23
                Case Btn_32.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 23
                Case Btn_41.Name
                    ComCmd.RemoteControl = 24
                Case Btn_42.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 24
                Case Btn_51.Name
                    ComCmd.RemoteControl = 25
                Case Btn_52.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 25
                Case Btn_61.Name
                    ComCmd.RemoteControl = 26
                Case Btn_62.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 26
                Case Btn_71.Name
                    ComCmd.RemoteControl = 27
                Case Btn_72.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 27
                Case Btn_81.Name
                    ComCmd.RemoteControl = 28
                Case Btn_82.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 28
                Case Btn_91.Name
                    ComCmd.RemoteControl = 29
                Case Btn_92.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 29
                Case Btn_101.Name
                    ComCmd.RemoteControl = 30
                Case Btn_102.Name
                    RemoteContorlFlag = 0
                    ComCmd.RemoteControl = 30
            End Select
        Catch ex As Exception
            ' Any exception, including a failed cast of sender, is shown to the user in a message
            ' box instead of propagating.
            MsgBox(ex.ToString)
        End Try
    End Sub

End Class
