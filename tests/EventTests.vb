''' <summary>
''' Frm_Event, Frm_PipePressure and Frm_PipePressCurve against the controller stand-in: a page's
''' button queues the command, Controller reads or clears the log as MainWork steps 8, 9, 16 and
''' 17 call it (those steps then only show a message box), and the page shows what was raised.
''' </summary>
Public Class EventTests
    ' count records in the log at 10000 (events) or 15000 (pressure). Record k: event type typ,
    ' item 0, or pressure 1000 + k; dated 2025-06-30 10:mm:ss with k = mm * 60 + ss.
    Private Sub PutLog(ByVal log As Integer, ByVal count As Integer, ByVal pointer As Integer, Optional ByVal typ As Integer = 0)
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1
        ComCmd = New Define.Cmd
        ContrConfig = New Controller("FPC915", "FPC915_C")
        ContrMonitor = New Controller("FPC915", "FPC915_C")
        ContrMonitor.InitAlarm()
        Dim r() As UShort = ControllerStandIn.Registers
        r(log) = count
        r(log + 1) = pointer
        For k As Integer = 0 To count - 1
            r(log + 2 + 4 * k) = IIf(log = 10000, typ << 8, 1000 + k)
            r(log + 3 + 4 * k) = &H1906
            r(log + 4 + 4 * k) = &H1E0A
            r(log + 5 + 4 * k) = ((k \ 60) << 8) Or (k Mod 60)
        Next
    End Sub

    Private Function ReadEvents() As Frm_Event
        Dim f As New Frm_Event
        f.Show()
        f.Button1.PerformClick()
        Assert.True(ComCmd.ReadEventLog)
        Assert.True(ContrMonitor.ReadEventlogF())
        Return f
    End Function

    Private Function Column(ByVal lv As ListView, ByVal n As Integer) As String()
        Dim s(lv.Items.Count - 1) As String
        For i As Integer = 0 To s.Length - 1
            s(i) = lv.Items(i).SubItems(n).Text
        Next
        Return s
    End Function

    <Fact>
    Public Sub EventPageShowsTheLogNewestFirstAndEmptiesOnClear()
        PutLog(10000, 3, 3)
        Dim f As Frm_Event = ReadEvents()
        Assert.Equal({"10:00:02", "10:00:01", "10:00:00"}, Column(f.ListView1, 3))
        Assert.Equal({Info(info_Text.开停机事件), ParaSet.StrList.EventMark(0), "2025-06-30"}, {f.ListView1.Items(0).Text, f.ListView1.Items(0).SubItems(1).Text, f.ListView1.Items(0).SubItems(2).Text})
        Assert.True(ContrMonitor.ClearEvent())
        Assert.Equal(0, f.ListView1.Items.Count)
        Assert.Equal(0, ControllerStandIn.Registers(10000) + ControllerStandIn.Registers(10001))
        f.Close()
    End Sub

    <Fact>
    Public Sub PressurePageShowsTheRecordsAndEmptiesOnClear()
        PutLog(15000, 2, 2)
        Dim f As New Frm_PipePressure
        f.Show()
        f.TSBRead.PerformClick()
        Assert.True(ComCmd.ReadPressEventLog)
        Assert.True(ContrMonitor.ReadPressEvent())
        Assert.Equal({"1001", "1000"}, Column(f.ListView1, 0))
        Assert.Equal("2025-06-30 10:00:01", f.ListView1.Items(0).SubItems(1).Text)
        Assert.True(ContrMonitor.ClearPressEvent())
        Assert.Equal(0, f.ListView1.Items.Count)
        Assert.Equal(0, ControllerStandIn.Registers(15000) + ControllerStandIn.Registers(15001))
        f.Close()
    End Sub

    ' The curve plots the records oldest first and opens on the last page of 20.
    <Fact>
    Public Sub CurvePlotsThePressureRecords()
        PutLog(15000, 25, 25)
        Assert.True(ContrMonitor.ReadPressEvent())
        Dim page As New Frm_PipePressure
        fr = page
        page.Show()
        Dim c As New Frm_PipePressCurve
        c.Show()
        Assert.Equal(page.TSBCurve.Text & "-kPa", c.Text)
        With c.AxTChart1.Series(0)
            Assert.Equal(25, .XValues.Count)
            For i As Integer = 0 To 24
                Assert.Equal(1000.0 + i, .YValues(i))
            Next
        End With
        Assert.True(c.AxTChart1.Axis.Bottom.Minimum > 4 And c.AxTChart1.Axis.Bottom.Maximum >= 24)
        c.Close()
        page.Close()
    End Sub

    ' AIN8 shutdown alarms in the log and on the state page: offsets 0, 1 and 2 of a sensor's block
    ' of four are open, high and low.
    <Fact>
    Public Sub Ain8ShutdownAlarmsNameTheirKind()
        PutLog(10000, 3, 3, 1)
        ControllerStandIn.Registers(10002) = &H146    'items 70, 81, 82: alarms 86, 97, 98
        ControllerStandIn.Registers(10006) = &H151
        ControllerStandIn.Registers(10010) = &H152
        SysSetting.Language = LanguageType.简体中文
        ContrMonitor.RWConfigList(BigConfig.AIN8设置).ConfigList(Config_SensorAIN8.传感器2字符串1).ModValue = &H5332    '"S2"
        ContrMonitor.RWConfigList(BigConfig.AIN8设置).ConfigList(Config_SensorAIN8.传感器5字符串1).ModValue = &H5335
        Dim f As Frm_Event = ReadEvents()
        Assert.Equal({"S5低停机", "S5高停机", "S2低停机"}, Column(f.ListView1, 1))
        Dim g As New Frm_GensState
        Assert.Equal({"S2低停机", "S5高停机", "S5低停机"}, {g.getAIN8StringAlarm(86, ""), g.getAIN8StringAlarm(97, ""), g.getAIN8StringAlarm(98, "")})
        g.Dispose()
        f.Close()
    End Sub

    ' A full log (99 records) is reversed on each side of the pointer: 2, 1, 0, 98, ..., 3.
    <Fact>
    Public Sub FullEventLogIsReversedAroundThePointer()
        PutLog(10000, 99, 3)
        Dim f As Frm_Event = ReadEvents()
        Dim t() As String = Column(f.ListView1, 3)
        Assert.Equal({"10:00:02", "10:00:01", "10:00:00", "10:01:38"}, {t(0), t(1), t(2), t(3)})
        Assert.Equal("10:00:03", t(98))
        f.Close()
    End Sub

    ' An empty log raises nothing: the page stays empty.
    <Fact>
    Public Sub EmptyEventLogLeavesThePageEmpty()
        PutLog(10000, 0, 0)
        Dim f As Frm_Event = ReadEvents()
        Assert.Equal(0, f.ListView1.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub UnknownEventTypeShowsBlankTypeAndStars()
        PutLog(10000, 1, 1, 9)
        Dim f As Frm_Event = ReadEvents()
        Assert.Equal({" ", "***"}, {f.ListView1.Items(0).Text, f.ListView1.Items(0).SubItems(1).Text})
        f.Close()
    End Sub
End Class
