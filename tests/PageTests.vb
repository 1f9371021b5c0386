''' <summary>
''' The configuration pages and curve dialogs. A page is opened as FrmMain opens it (fr, Tag with
''' frmInfo), a read is ContrConfig.ReadConfigs from the controller stand-in followed by FrmMain's
''' enable toggle with ReadWriteFlag set (MainWork step 6), and a store is the toggle with it clear
''' (FrmMain.SaveFile, MainWork step 7).
''' </summary>
Public Class PageTests
    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test and starts each
    ''' from reset registers, Chinese texts and a fresh FPC915 configuration.
    ''' </summary>
    Sub New()
        fr.Close()      'the last test's page; a dialog would toggle it too
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1 : SysSetting.Language = LanguageType.简体中文
        NewCtrl = False
        ContrConfig = New Controller("FPC915", "FPC915_C")
    End Sub

    ''' <summary>
    ''' fr must be the page, because Read and Stored toggle fr.Enabled to make it load or store.
    ''' </summary>
    Private Function Open(Of T As Form)(ByVal page As T, Optional ByVal info As String = "") As T
        Dim tag As NodeTagInfo
        tag.frmInfo = info
        page.Tag = tag
        fr = page
        page.Show()
        Return page
    End Function

    ''' <summary>Registers n.. = values, then Read configuration.</summary>
    Private Sub Read(ByVal group As Integer, ByVal entry As Integer, ByVal ParamArray values() As UShort)
        ' The values go to consecutive entries from entry onward; for example, Read(5, 0, 1, 400,
        ' 600) sets entries 0, 1 and 2.
        values.CopyTo(ControllerStandIn.Registers, ContrConfig.RWConfigList(group).Addr + entry)
        Assert.True(ContrConfig.ReadConfigs())
        ' Disabling and re-enabling with ReadWriteFlag set makes the page load its controls from
        ' the configuration.
        ReadWriteFlag = True
        fr.Enabled = False
        fr.Enabled = True
    End Sub

    Private Function Stored(ByVal group As Integer, ByVal entry As Integer) As Integer
        ' With the flag clear, the same toggle makes the page store its controls, and the entry's
        ' new IndataValue is returned.
        ReadWriteFlag = False
        fr.Enabled = False
        fr.Enabled = True
        Return ContrConfig.RWConfigList(group).ConfigList(entry).IndataValue
    End Function

    <Fact>
    Public Sub MainsOption()
        Dim f = Open(New Frm_Mains_Option)
        ' Entry 0 = 1 selects index 1, and 600 is shown with one decimal as 60.0.
        Read(5, 0, 1, 400, 600)
        Assert.Equal(1, f.ComboBox1.SelectedIndex)
        Assert.Equal("60.0", f.EditConfig_2.Controls(0).Text)
        f.CheckBox1.Checked = True
        Assert.Equal(1, Stored(5, 7))
    End Sub

    <Fact>
    Public Sub SpeedAdjustAndItsDirectWrite()
        ContrMonitor = ContrConfig      'its timer shows the live values
        Dim f = Open(New Frm_SpeedAdjust)
        ' Entry 25 = 150 is shown by EditConfig_3; EditConfig_4 stores to entry 23.
        Read(13, 25, 150)
        Assert.Equal(150L, f.EditConfig_3.CValue)
        f.EditConfig_4.CValue = 35
        Assert.Equal(35, Stored(13, 23))
        OperatePower = 1
        f.Button4.PerformClick()
        MainWork()      'step 11: one register with function 6
        ' The direct write is expected to have put 35 in register 2923.
        Assert.Equal(35, CInt(ControllerStandIn.Registers(2900 + 23)))
        f.Close()
    End Sub

    <Fact>
    Public Sub ECUDisPlay()
        Dim f = Open(New Frm_ECUDisPlay)
        ' 5 sets bits 0 and 2, so CheckBox1 and CheckBox3 are checked and CheckBox2 is not.
        Read(2, 44, 5)
        Assert.True(f.CheckBox1.Checked And f.CheckBox3.Checked And Not f.CheckBox2.Checked)
        f.CheckBox10.Checked = True
        ' 517 = 5 + 512: CheckBox10 adds bit 9 and keeps the bits already read.
        Assert.Equal(517, Stored(2, 44))
    End Sub

    <Fact>
    Public Sub StateDelay()
        ContrConfig = New Controller("FPC615", "FPC615_C")
        Dim f = Open(New FPC615_Frm_StateDelay)
        ' 3725 s = 3600 + 120 + 5, shown as 1h 2min 5s.
        Read(1, 0, 3725)
        Assert.Equal("1h 2min 5s", f.EditConfig_1.CView)
        f.EditConfig_8.CValue = 30
        Assert.Equal(30, Stored(1, 1))
    End Sub

    <Fact>
    Public Sub SensorOilTemp()
        ContrConfig = New Controller("FPC615", "FPC615_C")
        Dim f = Open(New FPC615_Frm_Sensor_OilTemp)
        Read(9, 52, 3)
        Assert.Equal(3, f.ComboBox1.SelectedIndex)
        f.EditConfig_1.CValue = 110
        ' 110 °C * 9 / 5 + 32 = 230 °F.
        Assert.Equal("110°C(230°F)", f.EditConfig_1.CView)
        Assert.Equal(110, Stored(9, 55))
    End Sub

    <Fact>
    Public Sub SensorPipeAndItsPressureUnitSwitch()
        Dim f = Open(New Frm_Sensor_Pipe, "1")      'sensor 4
        Read(9, Config_Sensor.传感器4上限停机值阈值或百分比, 350)
        ' 350 kPa is shown with its psi value, 50.75.
        Assert.Equal("350kPa(50.75Psi)", f.EditConfig_1.CView)
        f.ComboBox4.SelectedIndex = 1               'MPa: same raw value, shown in tenths
        Assert.Equal(Pressure_Unit.MPa, PressureUnit)
        ' In MPa the raw 350 reads as 35.0, and the psi value is scaled the same way: 5075.
        Assert.Equal("35.0MPa(5075Psi)", f.EditConfig_1.CView)
        Assert.Equal("35.0", f.EditConfig_1.Controls(0).Text)
        f.EditConfig_3.CValue = 120
        Assert.Equal(120, Stored(9, Config_Sensor.传感器4下限停机值阈值或百分比))
        ' The unit switch leaves the stored raw value at 350, and entry 21 of group 14 holds the
        ' chosen unit index, 1.
        Assert.Equal(350, Stored(9, Config_Sensor.传感器4上限停机值阈值或百分比))
        Assert.Equal(1, Stored(14, 21))
    End Sub

    ' A list value the page has no entry for stops its load with one message: the page then stores
    ' nothing, and the fields after that one keep what was read.
    <Fact>
    Public Sub SensorPipeKeepsTheConfigurationWhenItsLoadFails()
        ' This closer is not stopped by its own handler, so it closes every message box until it
        ' is stopped after the read.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    For Each fm As Form In Application.OpenForms
                                        If fm.GetType.Name = "MessageBoxForm" Then fm.Close() : Exit For
                                    Next
                                End Sub
        closer.Start()
        Open(New Frm_Sensor_Pipe, "1")              'sensor 4
        ' Curve type 99 has no entry in the page's list, so loading the page fails.
        ControllerStandIn.Registers(ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + Config_Sensor.传感器4曲线类型) = 99
        Read(9, Config_Sensor.传感器4上限停机值阈值或百分比, 350)
        closer.Stop()
        Assert.Equal(350, Stored(9, Config_Sensor.传感器4上限停机值阈值或百分比))
        Assert.Equal(99, Stored(9, Config_Sensor.传感器4曲线类型))
    End Sub

    <Fact>
    Public Sub SensorAIN8AndItsTypeChange()
        Dim f = Open(New Frm_SensorAIN8, "3")
        ' Five consecutive sensor 3 entries starting at its type: type 1, curve 2, then 1, 1 and
        ' the limit 90.
        Read(17, Config_SensorAIN8.传感器3类型, 1, 2, 1, 1, 90)
        Assert.Equal(2, f.ComboBox2.SelectedIndex)
        ' 90 °C is shown as 194 °F.
        Assert.Equal("90°C(194°F)", f.EditConfig_1.CView)
        f.ComboBox1.SelectedIndex = 2               'pressure: curve and action back to 0, kPa
        Assert.Equal(0, f.ComboBox2.SelectedIndex)
        Assert.Equal(0, f.ComboBox3.SelectedIndex)
        ' The curve list is refilled with the pressure types, so its item count equals that list's
        ' length.
        Assert.Equal(ParaSet.StrList.PressureTypeAIN8.Length, f.ComboBox2.Items.Count)
        Assert.Equal("kPa", f.EditConfig_1.CUnit)
        Assert.Equal(2, Stored(17, Config_SensorAIN8.传感器3类型))
        Assert.Equal(0, Stored(17, Config_SensorAIN8.传感器3曲线类型))
        f.ComboBox1.SelectedIndex = 4               'vibration: the limits in mm/s
        ' The same raw 90 is shown in mm/s, with no second unit.
        Assert.Equal("90mm/s", f.EditConfig_1.CView)
    End Sub

    <Fact>
    Public Sub EditConfigScaleAndRange()
        Dim e As New EditConfig_
        Dim raised As Integer
        AddHandler e.CValueChange, Sub() raised += 1
        ' Scale 10 with one decimal; the box runs 10 to 75 and the track 100 to 750.
        e.CNTScale = 10 : e.CNumPoint = 1 : e.CNumMax = 75 : e.CNumMin = 10
        e.CTrackMax = 750 : e.CTrackMin = 100 : e.CUnit = "Hz"
        ' The box shows 505 / 10 = 50.5.
        e.CValue = 505
        Dim num As NumericUpDown = e.Controls(0)
        Assert.Equal(50.5D, num.Value)
        Assert.Equal("50.5Hz", e.CView)
        ' A box value of 60 gives a raw value of 60 * 10 = 600.
        num.Value = 60                              'the user: raw = shown * scale
        Assert.Equal(600L, e.CValue)
        ' Two raises are expected after the two changes above.
        Assert.Equal(2, raised)
        e.CValue = 900                              'outside: box and track at their ends, value kept
        Assert.Equal(75D, num.Value)
        Assert.Equal(750, CType(e.Controls(4), TrackBar).Value)
        Assert.Equal(900L, e.CValue)
    End Sub

    ''' <summary>
    ''' Clicks the page's curve button; edit runs on the dialog when it is shown, then OK.
    ''' </summary>
    Private Sub Curve(ByVal dlg As Frm_curve, ByVal button As Button, ByVal edit As Action(Of Frm_curve))
        ' The edit and OK run in the dialog's Shown handler, so they act on the dialog after it is
        ' shown and filled from the page.
        AddHandler dlg.Shown, Sub()
                                  edit(dlg)
                                  dlg.Button1.PerformClick()
                              End Sub
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Builds an "x,y;" string for each row, so whole grids can be compared by prefix or suffix.
    ''' </summary>
    Private Function Grid(ByVal d As Frm_curve) As String
        Dim s As String = ""
        For Each r As DataGridViewRow In d.DataGridView1.Rows
            s &= r.Cells(0).Value & "," & r.Cells(1).Value & ";"
        Next
        Return s
    End Function

    <Fact>
    Public Sub CurveOfSensorPipeInItsUnit()
        Dim f = Open(New Frm_Sensor_Pipe, "1")      'sensor 4
        f.Text = "可编程传感器1"                      'as FrmMain names it; another page's title is left
        Curve_Caption = "扩展传感器1--压力传感器"
        f.ComboBox2.SelectedIndex = 1
        Dim shown As String = ""
        ' Row 1, column 1 is Y2 of the curve, and it is stored as 250.
        Curve(NorleNix.My.MyProject.Forms.Frm_curve, f.Button1, Sub(d) d.DataGridView1.Rows(1).Cells(1).Value = "250")
        Assert.Equal(250, Stored(9, Config_Sensor.传感器4曲线Y2))
        f.ComboBox4.SelectedIndex = 1               'MPa: the same point shows 25.0
        Curve(NorleNix.My.MyProject.Forms.Frm_curve, f.Button1, Sub(d) shown = d.Text & d.ColumnY.HeaderText & Grid(d))
        ' The caption is the page title, and in MPa the Y header and the point read 25.0 for the
        ' raw 250.
        Assert.StartsWith("可编程传感器1Y(MPa)0,0.0;0,25.0;", shown)
        f.ComboBox4.SelectedIndex = 2               'Bar: the page keeps kPa, and so does the curve
        Curve(NorleNix.My.MyProject.Forms.Frm_curve, f.Button1, Sub(d) shown = d.ColumnY.HeaderText & Grid(d))
        Assert.StartsWith("Y(kPa)0,0;0,250;", shown)
    End Sub

    <Fact>
    Public Sub CurveOfSensorAIN8HandsTheChoiceBack()
        Dim f = Open(New Frm_SensorAIN8, "8")
        f.ComboBox1.SelectedIndex = 1
        f.ComboBox2.SelectedIndex = 1
        ' The dialog's curve choice (index 2) is handed back to the page's ComboBox2, and row 7,
        ' column 0 is X8.
        Curve(NorleNix.My.MyProject.Forms.Frm_curveAIN8, f.Button1, Sub(d)
                                                              d.ComboBox1.SelectedIndex = 2
                                                              d.DataGridView1.Rows(7).Cells(0).Value = "400"
                                                          End Sub)
        Assert.Equal(2, f.ComboBox2.SelectedIndex)
        Assert.Equal(400, Stored(17, Config_SensorAIN8.传感器8曲线X8))
        Dim shown As String = ""
        Curve(NorleNix.My.MyProject.Forms.Frm_curveAIN8, f.Button1, Sub(d) shown = Grid(d))
        Assert.EndsWith(";400,0;", shown)
    End Sub

    <Fact>
    Public Sub CurveOfOilTempAndCurveZero()
        ContrConfig = New Controller("FPC615", "FPC615_C")
        Dim f = Open(New FPC615_Frm_Sensor_OilTemp)
        f.ComboBox1.SelectedIndex = 1
        ' Row 0, column 0 is X1, and it is stored as 7.
        Curve(NorleNix.My.MyProject.Forms.FPC615_Frm_curve, f.Button1, Sub(d) d.DataGridView1.Rows(0).Cells(0).Value = "7")
        Assert.Equal(7, Stored(9, Config_Sensor.传感器2曲线X1))
        Dim editable As Boolean = True
        ' Choosing curve 0 disables the grid, and the 9 typed into it is not stored; the page then
        ' shows curve 0 and disables its curve button.
        Curve(NorleNix.My.MyProject.Forms.FPC615_Frm_curve, f.Button1, Sub(d)
                                                                 d.ComboBox1.SelectedIndex = 0      'no editable curve
                                                                 editable = d.DataGridView1.Enabled
                                                                 d.DataGridView1.Rows(0).Cells(0).Value = "9"
                                                             End Sub)
        Assert.False(editable)
        Assert.Equal(7, Stored(9, Config_Sensor.传感器2曲线X1))
        Assert.Equal(0, f.ComboBox1.SelectedIndex)
        Assert.False(f.Button1.Enabled)
    End Sub
End Class
