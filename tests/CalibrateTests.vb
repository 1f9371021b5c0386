Imports System.Reflection

''' <summary>
''' Frm_Calibrate_FPC915 against the controller stand-in: the page's Load asks for the calibration
''' data, MainWork step 10 reads it, Timer1 shows it, and step 11 writes what the buttons queue.
''' </summary>
Public Class CalibrateTests
    ' 温度传感器 (group 9 entry 1) of the given kind, its reading, factor 1000 and offset 5;
    ' 电池1 reading 12.5, date 2025-06-30.
    Private Function OpenPage(ByVal kind As UShort, ByVal reading As UShort) As Frm_Calibrate_FPC915
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1 : OperatePower = 1
        ComCmd = New Define.Cmd
        JZSJData = Nothing
        ContrConfig = New Controller("FPC915", "FPC915_C")
        Dim r() As UShort = ControllerStandIn.Registers
        r(ContrConfig.RWConfigList(BigConfig.传感器设置).Addr + 1) = kind
        r(CompanyJZAddr + 1) = 1000
        r(CompanyJZAddr + 19) = reading
        r(CompanyJZAddr + 29) = 125
        r(CompanyJZAddr + 35) = 5
        r(CompanyJZAddr + 58) = 25
        r(CompanyJZAddr + 59) = 6
        r(CompanyJZAddr + 60) = 30
        Dim f As New Frm_Calibrate_FPC915
        f.Show()
        MainWork()
        GetType(Frm_Calibrate_FPC915).GetMethod("Timer1_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {f.Timer1, EventArgs.Empty})
        Return f
    End Function

    <Fact>
    Public Sub SingleCalibrateWritesItsSensorsOffsetThroughStep11()
        Dim f As Frm_Calibrate_FPC915 = OpenPage(1, 2990)
        f.Btn_11.PerformClick()
        MainWork()
        Assert.Equal(15, CInt(ControllerStandIn.Registers(CompanyJZAddr + 35)))     ' 300.0 - 299.0 + 0.5
        Assert.Equal(1000, CInt(ControllerStandIn.Registers(CompanyJZAddr + 1)))
        f.Close()
    End Sub

    <Fact>
    Public Sub TimerShowsTheStandInsReadings()
        Dim f As Frm_Calibrate_FPC915 = OpenPage(1, 2990)
        Assert.Equal("299.0", f.LblV_11.Text)
        Assert.Equal("12.5", f.LblV_21.Text)
        Assert.Equal("2025-06-30", f.LblV_32.Text)
        Assert.True(f.Btn_11.Enabled And f.Btn_All_1.Enabled)
        f.Close()
    End Sub

    ' Kind 2 (mA) is ratio calibration: 12.0 entered, reading 11.8 and factor 1000 give factor 1017.
    <Fact>
    Public Sub KindTwoCalibratesTheRatioInsteadOfTheOffset()
        Dim f As Frm_Calibrate_FPC915 = OpenPage(2, 118)
        Assert.True(f.RadioButton12.Checked)
        f.Btn_11.PerformClick()
        MainWork()
        Assert.Equal(1017, CInt(ControllerStandIn.Registers(CompanyJZAddr + 1)))
        Assert.Equal(5, CInt(ControllerStandIn.Registers(CompanyJZAddr + 35)))
        f.Close()
    End Sub

    ' Offset 350.0 - 299.0 + 0.5 = 51.5 is beyond ±20.0; ratio 12.0 / 6.0 × 1000 = 2000 is beyond 1300.
    <Theory>
    <InlineData(1, 2990, 350)>
    <InlineData(2, 60, 12)>
    Public Sub OutOfRangeShowsTheErrorAndWritesNothing(ByVal kind As UShort, ByVal reading As UShort, ByVal value As Integer)
        Dim f As Frm_Calibrate_FPC915 = OpenPage(kind, reading)
        f.NumericUpDown11.Value = value
        f.Btn_11.PerformClick()
        Assert.NotEqual("", f.ErrorProvider1.GetError(f.NumericUpDown11))
        Assert.Equal(0UI, ComCmd.WriteJZData)
        f.Close()
    End Sub

    ' A ratio reading of 0 gives no factor: calibrating all flags it like a factor out of range.
    <Fact>
    Public Sub CalibrateAllFlagsARatioItCannotCompute()
        Dim f As Frm_Calibrate_FPC915 = OpenPage(2, 0)
        f.Btn_All_1.PerformClick()
        Assert.NotEqual("", f.ErrorProvider1.GetError(f.NumericUpDown11))
        f.Close()
    End Sub

    <Fact>
    Public Sub PendingWriteBlocksTheNext()
        Dim f As Frm_Calibrate_FPC915 = OpenPage(1, 2990)
        f.Btn_11.PerformClick()
        f.Dtp_31.Value = New Date(2030, 1, 1)
        f.Btn_32.PerformClick()
        MainWork()
        Assert.Equal(15, CInt(ControllerStandIn.Registers(CompanyJZAddr + 35)))
        Assert.Equal(25, CInt(ControllerStandIn.Registers(CompanyJZAddr + 58)))
        f.Close()
    End Sub
End Class
