''' <summary>
''' The link to the controller over USB: Common.ReadWriteData frames through the USB_HID stand-in to
''' ControllerStandIn (stubs/), whose registers play the controller.
''' </summary>
Public Class LinkTests
    Sub New()
        ControllerStandIn.Reset()
        ControllerStandIn.OverSerial = False
        ComStyle = ComType.USB
        Com_Err = False
        WorkNum = 0
        SysSetting.ModAddr = 1
        SysSetting.ModName = "FPC915"
        BitData = New UInt16(47) {}
        RealTimeData = New UInt16(245) {}
        RealAIN8TimeData = New UInt16(15) {}
    End Sub

    <Fact>
    Public Sub ConnectReadsTheModelAndTheAlarmBits()
        ControllerStandIn.Registers(217) = 61505
        ControllerStandIn.Registers(0) = 2     'alarm 1 (the banner's shutdown alarm)
        ContrMonitor = New Controller("FPC915", "FPC915_C", True)
        ContrMonitor.InitAlarm()
        WorkNum = 1
        MainWork()     'step 2: ReadName, then ReadMonitoring
        Assert.False(ComData_Err)
        Assert.Equal("FPC615_S05", ContrMonitor.Name)
        Assert.True(ContrMonitor.AlarmList(1).State)
    End Sub

    <Fact>
    Public Sub GensStateShowsTheSpeedRegister()
        ControllerStandIn.Registers(JianKongAddr + 93) = 1500
        For Each w As Integer In New Integer() {35, 36, 37, 38, 43}    'inputs, outputs, states
            ControllerStandIn.Registers(w) = &HFFFF
        Next
        ContrMonitor = New Controller("FPC915", "FPC915_C", True)
        ContrMonitor.InitAlarm()
        Assert.True(ContrMonitor.ReadMonitoring())
        Assert.DoesNotContain(ContrMonitor.AlarmList, Function(a) a.State And a.AlarmType > 0)
        Dim f As New Frm_GensState
        f.Show()
        Dim until As Date = Now.AddSeconds(3)
        Do While f.LblV_11.Text <> "1500 r/min " And Now < until
            Application.DoEvents()
        Loop
        Assert.Equal("1500 r/min ", f.LblV_11.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OutputButtonReachesTheControllerAsACoilWrite()
        ContrMonitor = New Controller("FPC915", "FPC915_C", True)
        Dim f As New Frm_GensState
        f.Show()
        f.Btn_12.Visible = True    'shown for output function 26
        f.Btn_12.PerformClick()    'output 1 off: RemoteControl 21, WorkNum 3
        MainWork()                 'step 4 sends function 5 to coil RemoteControl - 1
        f.Close()
        Assert.Equal(New Integer() {20}, ControllerStandIn.Coils.ToArray())
        Assert.Equal(0, CInt(ComCmd.RemoteControl))
    End Sub

    <Fact>
    Public Sub PanelButtonAreaSendsItsCommandAndItsLampsShowTheStates()
        ContrMonitor = New Controller("FPC915", "FPC915_C")
        Dim f As New Frm_Panel
        f.Show()
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        GetType(Frm_Panel).GetMethod("Label4_Click", flags).Invoke(f, {f.Label7, EventArgs.Empty})
        WorkNum = 3
        MainWork()                 'step 4 sends function 5 to coil RemoteControl - 1
        Assert.Equal(New Integer() {5}, ControllerStandIn.Coils.ToArray())
        BitData(43) = &H18         'bits 3 and 4: Pic_5 and Pic_6 lit
        GetType(Frm_Panel).GetMethod("Timer1_Tick", flags).Invoke(f, {f.Timer1, EventArgs.Empty})
        Dim lit As Color = CType(f.Pic_5.Image, Bitmap).GetPixel(8, 8)
        Assert.NotEqual(lit, CType(f.Pic_1.Image, Bitmap).GetPixel(8, 8))
        Assert.Equal(lit, CType(f.Pic_6.Image, Bitmap).GetPixel(8, 8))
        f.Close()
    End Sub

    ''' <summary>
    ''' After a communication error the AIN8 page goes on refreshing once the link is back.
    ''' </summary>
    <Fact>
    Public Sub MonitorAin8RefreshesAgainAfterAnError()
        ContrMonitor = New Controller("FPC915", "FPC915_C")
        RealTimeData(170) = 39
        ComData_Err = True
        Dim f As New Frm_MonitorAIN8
        f.Show()
        Dim until As Date = Now.AddSeconds(3)
        Do While f.LblV_1.Text <> "---" And Now < until
            Application.DoEvents()
        Loop
        ComData_Err = False
        Do While f.LblV_1.Text = "---" And Now < until
            Application.DoEvents()
        Loop
        Assert.Equal("- - -", f.LblV_1.Text)     'channel 1 not configured
        f.Close()
    End Sub

    <Fact>
    Public Sub CalcCrcIsTheModbusCrcLowByteFirst()
        CRCL = &HFF
        CRCH = &HFF
        For Each b As Byte In New Byte() {1, 3, 0, 0, 0, 10}
            Calc_CRC(b)
        Next
        Assert.Equal(&HC5, CInt(CRCL))
        Assert.Equal(&HCD, CInt(CRCH))
    End Sub

    <Fact>
    Public Sub LongReadsGoInChunksOf93RegistersOverUsb()
        For i As Integer = 0 To 199
            ControllerStandIn.Registers(15000 + i) = i + 1
        Next
        YzCode = 0
        Assert.True(ReadWriteData(1, 3, 15000, 200))
        Assert.Equal(3, CInt(YzCode))     'one rolling address per frame: 93 + 93 + 14
        Assert.Equal(Enumerable.Range(1, 200).Select(Function(x) CUShort(x)).ToArray(), InData)
    End Sub

    ''' <summary>
    ''' A missing reply leaves the buffer zero, so its CRC check fails like a corrupt one: the read
    ''' is retried (three tries per call), then ComData_Err is set.
    ''' </summary>
    <Fact>
    Public Sub NoReplyIsRetriedThenReportedAsComDataErr()
        Dim c As New Controller With {.Name = "FPC615"}
        ControllerStandIn.Address = 99
        ControllerStandIn.OverSerial = True     'answers address 99 only: the frames go unanswered
        Try
            Using t As New Threading.Timer(Sub(o) ControllerStandIn.OverSerial = False, Nothing, 500, -1)
                Assert.Equal("FPC915", c.ReadName())    'the second try is answered
            End Using
            Assert.False(ComData_Err)
            ControllerStandIn.OverSerial = True
            Assert.Equal("FPC615", c.ReadName())        'a failed read keeps the current name
            Assert.True(ComData_Err)
        Finally
            ControllerStandIn.OverSerial = False
        End Try
    End Sub

    ''' <summary>
    ''' A chunk whose three tries go unanswered fails the read though a later chunk is answered; a
    ''' picture write with no reply fails; a coil write answered on its second try reads the reply
    ''' as the first try would.
    ''' </summary>
    <Fact>
    Public Sub UnansweredTriesFailAndARetryReadsItsReplyRight()
        YzCode = 0
        ControllerStandIn.Address = 99
        ControllerStandIn.OverSerial = True     'answers address 99 only: the frames go unanswered
        Try
            Using t As New Threading.Timer(Sub(o) ControllerStandIn.OverSerial = False, Nothing, 2500, -1)
                Assert.False(ReadWriteData(1, 3, 15000, 200))     'tries at 0, 1 and 2 s; the next chunk would be answered
            End Using
            ControllerStandIn.OverSerial = True
            Assert.False(ReadWritePic(1, 10, &H1000, 2, "ABCD"))
            Using t As New Threading.Timer(Sub(o) ControllerStandIn.OverSerial = False, Nothing, 500, -1)
                Assert.True(ReadWriteData(1, 5, 20, &HFF00))
            End Using
            Assert.Equal(&HFF00, CInt(InData(0)))
        Finally
            ControllerStandIn.OverSerial = False
        End Try
    End Sub

    <Theory>
    <InlineData(915, "FPC915")>
    <InlineData(10915, "FPC915A")>
    <InlineData(615, "FPC615")>
    <InlineData(61505, "FPC615_S05")>
    <InlineData(1234, "FPC915")>
    Public Sub ReadNameMapsTheModelCode(ByVal code As Integer, ByVal name As String)
        ControllerStandIn.Registers(217) = code
        Assert.Equal(name, New Controller().ReadName())
    End Sub

    <Theory>
    <InlineData(39, "FPC915", 77)>
    <InlineData(38, "FPC915", 0)>
    <InlineData(39, "FPC915A", 0)>
    Public Sub ReadMonitoringReadsAin8OnlyForFpc915From39(ByVal version As Integer, ByVal model As String, ByVal ain1 As Integer)
        ControllerStandIn.Registers(JianKongAddr + 170) = version
        ControllerStandIn.Registers(JianKongAIN8Addr) = 77
        SysSetting.ModName = model
        Assert.True(New Controller().ReadMonitoring())
        Assert.Equal(ain1, CInt(RealAIN8TimeData(0)))
    End Sub
End Class
