''' <summary>
''' The user's texts and the controller's character table (RWWords, MainWork steps 6, 7, 12-15,
''' Frm_Translate) against the controller stand-in. Its table starts with 温 and 度 (places 0, 1).
''' </summary>
Public Class TextTests
    Implements IDisposable
    ''' <summary>
    ''' Each message box the timer closed, as "caption:message", in the order closed. Tests read the
    ''' last entry to see which message was shown.
    ''' </summary>
    Dim Shown As New List(Of String)
    ''' <summary>
    ''' A message box is modal, so this 50 ms timer is what lets a test that raises one go on.
    ''' </summary>
    Dim WithEvents Closer As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Each test gets fresh controller registers, a USB link with no error and a new command set.
    ''' It ends by reading the character table, so ZK already holds 温 and 度 when any test starts.
    ''' </summary>
    Sub New()
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1 : OperatePower = 1
        ComCmd = New Define.Cmd
        CancelFlag = False
        ControllerStandIn.Registers(20000) = 2
        ' The table's characters sit one per register from 20004, so place 2 is 20006, as the 油
        ' assertions below expect.
        ControllerStandIn.Registers(20004) = AscW("温"c)
        ControllerStandIn.Registers(20005) = AscW("度"c)
        ContrConfig = New Controller("FPC915", "FPC915_C")
        ContrMonitor = New Controller("FPC915", "FPC915_C")
        Clear_Config_String()
        ComCmd.ReadUcode = True
        ' WorkNum names the step before the one wanted: MainWork runs the next one, here the table
        ' read enabled by ReadUcode.
        RunStep(14)           'step 15 reads the table
        Closer.Start()
    End Sub

    ' Answers each message box (they are modal) and keeps its text.
    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        ' The boxes are collected first and closed afterwards, because closing a form while
        ' enumerating Application.OpenForms changes that collection.
        Dim Boxes As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.GetType.Name = "MessageBoxForm" Then Boxes.Add(f)
        Next
        For Each f As Form In Boxes
            ' The message text comes from the private msgbox_text field by reflection, since Text
            ' gives only the caption.
            Shown.Add(f.Text & ":" & f.GetType.GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f))
            f.Close()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Stop()
    End Sub

    Private Sub RunStep(ByVal before As Byte)
        WorkNum = before
        MainWork()
    End Sub

    ''' <summary>
    ''' Step 7 writes Config_string. When it raises WriteChars, steps 12 and 13 run and step 7 runs
    ''' again, so the entries are rewritten once the new characters have places.
    ''' </summary>
    Private Sub WriteConfiguration()
        ZK.WriteZiKuFlag = True
        ComCmd.WConfig = True
        RunStep(6)
        If ComCmd.WriteChars Then
            RunStep(11)
            RunStep(12)
            RunStep(6)
        End If
    End Sub

    ''' <summary>
    ''' The i-th register of sensor 1's name: the AIN8 block address plus the name's offset plus i.
    ''' </summary>
    Private Function Entry(ByVal i As Integer) As UShort
        Return ControllerStandIn.Registers(ContrConfig.RWConfigList(BigConfig.AIN8设置).Addr + Config_SensorAIN8.传感器1字符串1 + i)
    End Function

    <Fact>
    Public Sub SensorNameRoundTripsThroughWriteAndRead()
        Config_string.AIN8传感器1字符串 = "Oil温度"
        WriteConfiguration()
        ' Two bytes per register, high byte first. A table character is &H80 followed by its
        ' place, so "Oil温度" becomes 4F 69 6C 80 00 80 01 00.
        Assert.Equal(&H4F69, CInt(Entry(0)))        '"Oi"
        Assert.Equal(&H6C80, CInt(Entry(1)))        '"l", 温 at place 0
        Assert.Equal(&H80, CInt(Entry(2)))
        Assert.Equal(&H100, CInt(Entry(3)))         '度 at place 1, then 0
        ' Clearing the text makes the next two checks depend only on what the controller returned.
        Config_string.AIN8传感器1字符串 = ""
        RunStep(2)          'step 3: the connected controller's entries (ModValue)
        Get_Monitor_string()
        Assert.Equal("Oil温度", Monitor_string.AIN8传感器1字符串)
        ComCmd.RConfig = True
        RunStep(5)
        Assert.Equal("Oil温度", Config_string.AIN8传感器1字符串)
    End Sub

    <Fact>
    Public Sub NewCharacterJoinsTheTableWithItsGlyph()
        Config_string.AIN8传感器1字符串 = "油温"
        WriteConfiguration()
        Assert.Equal(1, CInt(ControllerStandIn.Registers(20003)))
        Assert.Equal(AscW("油"c), CInt(ControllerStandIn.Registers(20006)))
        Assert.Equal(&H8002, CInt(Entry(0)))        '油 at place 2, then 温 at 0
        Assert.Equal(&H8000, CInt(Entry(1)))
        ' A blank glyph is all zeros, so OR-ing its 24 flash bytes gives nonzero only if something
        ' was stored.
        Dim Lit As Integer = 0
        For i As Integer = 0 To 23
            Lit = Lit Or ControllerStandIn.Flash(ZK.Other_Addr + i)    '油's glyph at place 2 - ZK_Num_HZ
        Next
        Assert.NotEqual(0, Lit)
        RunStep(14)
        Assert.Equal("温度油", ZK.StrWord & ZK.LabelStrWord)
        Assert.Equal(Info(ParaSet.info_Text.提示) & ":" & Info(ParaSet.info_Text.模块配置写入完成), Shown(Shown.Count - 1))
    End Sub

    <Fact>
    Public Sub LanguageStringsReachTheFlash()
        Dim f As New Frm_Translate
        f.Show()
        f.TextBox1.Text = "English"
        f.TextBox2.Lines = {"Stop油", "温"}
        f.Button3.PerformClick()
        RunStep(11)
        RunStep(12)
        RunStep(13)
        ' Expected bytes: the language name and a zero, then each line encoded like the entries (油
        ' as 80 02, 温 as 80 00), with zero bytes after the lines.
        Dim b As New List(Of Byte)(System.Text.Encoding.ASCII.GetBytes("English"))
        b.AddRange(New Byte() {0, &H53, &H74, &H6F, &H70, &H80, 2, 0, &H80, 0, 0, 0})
        For i As Integer = 0 To b.Count - 1
            Assert.Equal(b(i), ControllerStandIn.Flash(ZK.MainotherString_Addr + i))
        Next
        Assert.Equal(AscW("油"c), CInt(ControllerStandIn.Registers(20006)))
        Assert.False(ComCmd.WriteLangString)
        f.Close()
    End Sub

    <Fact>
    Public Sub TextsKeepAtMost20BytesDroppingWholeCharacters()
        ' A table character takes two bytes. Nineteen letters plus 温 would need 21 bytes, so 温 is
        ' dropped whole, leaving 19. Eighteen letters plus 温 fit exactly in 20.
        Assert.Equal(20, TextToBytes(New String("A"c, 25)).Count)
        Assert.Equal(19, TextToBytes("ABCDEFGHIJKLMNOPQRS温").Count)
        Assert.Equal(20, TextToBytes("ABCDEFGHIJKLMNOPQR温").Count)
    End Sub

    <Fact>
    Public Sub BlankNamesAreZerosAndReadBackEmpty()
        Config_string.维护报警显示字符串 = Nothing        'Clear_Config_String leaves it
        ' A nonzero leftover shows that a blank name is written as zeros.
        ContrConfig.RWConfigList(BigConfig.AIN8设置).ConfigList(Config_SensorAIN8.传感器1字符串1).IndataValue = &H4142
        Set_Config_string_Position()
        Assert.Equal(0, CInt(ContrConfig.RWConfigList(BigConfig.AIN8设置).ConfigList(Config_SensorAIN8.传感器1字符串1).IndataValue))
        Assert.Equal("", ZK.ByteNum)
        Config_string.AIN8传感器1字符串 = "x"
        ' Zero entries read back as empty text, replacing "x".
        Get_Config_string()
        Assert.Equal("", Config_string.AIN8传感器1字符串)
        Assert.Equal("", Config_string.维护报警显示字符串)
    End Sub

    <Fact>
    Public Sub NewCharacterCannotBeAddedOverSerial()
        ' Over a serial link a character missing from the table is refused. A box names it,
        ' CancelFlag is raised and its entry stays zero.
        ComStyle = ComType.Com
        Config_string.AIN8传感器1字符串 = "油"
        Set_Config_string_Position()
        Application.DoEvents()
        Assert.Contains("油", Shown(Shown.Count - 1))
        Assert.True(CancelFlag)
        Assert.Equal(0, CInt(ContrConfig.RWConfigList(BigConfig.AIN8设置).ConfigList(Config_SensorAIN8.传感器1字符串1).IndataValue))
        Dim f As New Frm_Translate
        f.Show()
        f.Button3.PerformClick()
        Assert.Equal(Info(ParaSet.info_Text.提示) & ":" & Info(ParaSet.info_Text.仅当端口通过USB连接时可用), Shown(Shown.Count - 1))
        Assert.False(ComCmd.WriteLangString)
        f.Close()
    End Sub
End Class
