''' <summary>
''' The controller model (ReadXml, RWConfig, Alarm, the data files) through Controller, against the
''' controller stand-in.
''' </summary>
Public Class ModelTests
    Private Sub Connect()
        ControllerStandIn.Reset()
        ComStyle = ComType.USB : Com_Err = False : SysSetting.ModAddr = 1
        ComCmd = New Define.Cmd
        BitData = New UInt16(47) {}
        RealTimeData = New UInt16(245) {}
        RealAIN8TimeData = New UInt16(15) {}
    End Sub

    ' Every model file in both languages: three top nodes, each node opens a page class of the
    ' program, the hidden calibration page last under tools, and a text for every info_Text.
    <Fact>
    Public Sub EveryModelsTreeAndTextsLoad()
        ' Page classes are looked up in the assembly that holds Controller, under the NorleNix
        ' namespace, so a node whose frmName names no class fails the test.
        Dim asm As Reflection.Assembly = GetType(Controller).Assembly
        For Each m In {"FPC915", "FPC915A", "FPC915B", "FPC615", "FPC615_S05"}
            For Each l In {"_C", "_E"}
                Dim c As New Controller(m, m & l)
                ' info_Text.总数 is compared with the length of the loaded text list, so each model
                ' file must supply exactly one text per info_Text member.
                Assert.Equal(ParaSet.info_Text.总数, CType(ParaSet.StrList.info_Text.Length, ParaSet.info_Text))
                Dim tv As New TreeView
                c.RXml.InitTreeView(tv)
                Assert.Equal(3, tv.Nodes.Count)
                Dim nodes As New List(Of TreeNode)
                ' Recursive walk that collects every node depth first, each parent before its
                ' children, so the checks below cover all levels of the tree.
                Dim walk As Action(Of TreeNodeCollection) = Sub(ns)
                                                               For Each n As TreeNode In ns
                                                                   nodes.Add(n) : walk(n.Nodes)
                                                               Next
                                                           End Sub
                walk(tv.Nodes)
                For Each n In nodes
                    Dim tag As NodeTagInfo = n.Tag
                    Assert.NotNull(asm.GetType("NorleNix." & tag.frmName))
                    Assert.NotNull(tag.frmInfo)
                    ' the AIN8 pages read group 17, which only FPC915 has
                    If c.RWConfigList.Count = 17 Then Assert.DoesNotContain("AIN8", tag.frmName)
                Next
                ' The third top node (tools) must end with the calibration page, marked by frmInfo
                ' "hide".
                Assert.Equal("hide", CType(tv.Nodes(2).LastNode.Tag, NodeTagInfo).frmInfo)
                ' FPC915 has 18 groups and the other models 17, which is why a count of 17 rules
                ' out AIN8 pages in the loop above.
                Assert.Equal(If(m = "FPC915", 18, 17), c.RWConfigList.Count)
            Next
        Next
        ' The English file is checked separately: its texts are English, and node 0/2/4 opens the
        ' pipe sensor page for instance "2".
        Dim e As New Controller("FPC915", "FPC915_E")
        Assert.Equal("Not connected", Info(ParaSet.info_Text.未连接))
        Dim t As New TreeView
        e.RXml.InitTreeView(t)
        Dim pipe2 As NodeTagInfo = t.Nodes(0).Nodes(2).Nodes(4).Tag
        Assert.Equal("Frm_Sensor_Pipe", pipe2.frmName)
        Assert.Equal("2", pipe2.frmInfo)
    End Sub

    ' ReadConfigs fills IndataValue from the registers, an edit goes back with WriteConfigs.
    <Fact>
    Public Sub GroupReadsIsEditedAndWritesBack()
        Connect()
        Dim c As New Controller("FPC915", "FPC915_C")
        ' Entry 3 of the speed group sits at register g.Addr + 3, and an AIN8 entry sits at its
        ' group address plus its enum offset.
        Dim g As RWConfig = c.RWConfigList(BigConfig.调速设置)
        ControllerStandIn.Registers(g.Addr + 3) = 2
        ControllerStandIn.Registers(c.RWConfigList(BigConfig.AIN8设置).Addr + Mod_ComProtocol.Config_SensorAIN8.传感器8类型) = 4
        Assert.True(c.ReadConfigs())
        Assert.Equal(2, CInt(g.ConfigList(3).IndataValue))
        Assert.Equal(4, CInt(c.RWConfigList(BigConfig.AIN8设置).ConfigList(Mod_ComProtocol.Config_SensorAIN8.传感器8类型).IndataValue))
        ' Only IndataValue is edited, and CancelFlag is cleared so that WriteConfigs is not
        ' stopped.
        g.ConfigList(3).IndataValue = 1
        CancelFlag = False
        Assert.True(c.WriteConfigs())
        Assert.Equal(1, CInt(ControllerStandIn.Registers(g.Addr + 3)))
        ' After the write the register holds 1, while ModValue is expected to still hold 2, the
        ' value last read.
        Assert.Equal(2, CInt(g.ConfigList(3).ModValue))
    End Sub

    ' Cancel stops the writes before the first register; InitValue restores the file's values.
    <Fact>
    Public Sub CancelStopsWritingAndInitValueRestores()
        Connect()
        Dim c As New Controller("FPC915", "FPC915_C")
        Dim g As RWConfig = c.RWConfigList(BigConfig.调速设置)
        ' Entry 25 starts at 100, the value given in the model file.
        Assert.Equal(100, CInt(g.ConfigList(25).IndataValue))
        g.ConfigList(25).IndataValue = 7
        CancelFlag = True
        ' With CancelFlag set, WriteConfig returns False and writes nothing, so register g.Addr +
        ' 25 stays 0.
        Assert.False(g.WriteConfig(30, 4))
        CancelFlag = False
        Assert.Equal(0, CInt(ControllerStandIn.Registers(g.Addr + 25)))
        c.InitValue()
        Assert.Equal(100, CInt(g.ConfigList(25).IndataValue))
    End Sub

    ' Alarm i is bit i Mod 16 of word i \ 16 of the bit block.
    <Fact>
    Public Sub MonitoringSetsAlarmStatesFromTheBitWords()
        Connect()
        ' &H12 sets bits 1 and 4 of word 0, so alarms 1 and 4 are raised.
        ControllerStandIn.Registers(0) = &H12               ' alarms 1 and 4
        ' Word 20 bit 3 gives alarm 20 * 16 + 3 = 323.
        ControllerStandIn.Registers(20) = &H8               ' alarm 323
        Dim c As New Controller("FPC915", "FPC915_E")
        c.InitAlarm()
        ' 768 alarms = 48 bit words * 16 bits, matching the 48-word BitData.
        Assert.Equal(768, c.AlarmList.Count)
        Assert.True(c.ReadMonitoring())
        Assert.True(c.AlarmList(1).State And c.AlarmList(4).State And c.AlarmList(323).State)
        Assert.False(c.AlarmList(2).State Or c.AlarmList(3).State)
        Assert.Equal("Charge fail", c.AlarmList(323).AlarmName)
        Assert.Equal(4, CInt(c.AlarmList(323).AlarmType))
        ' Clearing the word clears the state on the next read, so states are not latched.
        ControllerStandIn.Registers(0) = 0
        Assert.True(c.ReadMonitoring())
        Assert.False(c.AlarmList(1).State)
    End Sub

    ' A saved .hgm comes back by position into ContrConfig; the legacy key=value text is read
    ' into the instance, and a file of another model is refused.
    <Fact>
    Public Sub LoadConfigsReadsXmlAndLegacyText()
        Dim c As New Controller("FPC915", "FPC915_C")
        ' LoadConfigs is checked through ContrConfig, so the instance under test is assigned
        ' there.
        ContrConfig = c
        ' 36 station names in "NameN=value" form; only index 3 is non-empty, so reading back shows
        ' that names are placed by index.
        Dim names(35) As String
        For i = 0 To 35
            names(i) = "Name" & i & "=" & If(i = 3, "泵房", "")
        Next
        Dim f As String = IO.Path.GetTempFileName & ".hgm"
        c.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue = 2
        Assert.True(c.SaveConfigs(f, names))
        ' Zeroing the entry before loading means only the file can bring back the 2.
        c.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue = 0
        Dim back(35) As String
        Assert.True(c.LoadConfigs(f, back))
        Assert.Equal(2, CInt(c.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue))
        Assert.Equal("泵房", back(3))

        ' Legacy text has ConName first, then one Name=value line per entry (300 for speed entry
        ' 25, 0 elsewhere), then station lines "Si= 站i "; the spaces are expected to be trimmed.
        Dim lines As New List(Of String) From {"ConName=FPC915"}
        For Each g In c.RWConfigList
            For Each cf In g.ConfigList
                lines.Add(cf.Name & "=" & If(g Is c.RWConfigList(BigConfig.调速设置) AndAlso cf Is g.ConfigList(25), "300", "0"))
            Next
        Next
        For i = 0 To 35
            lines.Add("S" & i & "= 站" & i & " ")
        Next
        IO.File.WriteAllLines(f, lines)
        Assert.True(c.LoadConfigs(f, back))
        Assert.Equal(300, CInt(c.RWConfigList(BigConfig.调速设置).ConfigList(25).IndataValue))
        Assert.Equal(0, CInt(c.RWConfigList(BigConfig.管网设置).ConfigList(21).IndataValue))
        Assert.Equal("站35", back(35))

        ' The same text with another model's ConName must be refused.
        lines(0) = "ConName=FPC615"
        IO.File.WriteAllLines(f, lines)
        Assert.False(c.LoadConfigs(f, back))
        IO.File.Delete(f)
    End Sub

    ' A failed read stops ReadConfigs with its message and hides the bar.
    <Fact>
    Public Sub ReadConfigsFailsWhenTheLinkFails()
        Connect()
        Dim c As New Controller("FPC915", "FPC915_C")
        ' Setting a 9 in the register makes a read that wrongly succeeded visible in entry 0.
        ControllerStandIn.Registers(c.RWConfigList(BigConfig.模块设置).Addr) = 9
        Com_Err = True
        ' ReadConfigs shows a message box on failure; this timer closes it so the test can go on,
        ' then stops itself.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                     For Each fm As Form In Application.OpenForms
                                         If fm.GetType.Name = "MessageBoxForm" Then fm.Close() : closer.Stop() : Exit For
                                     Next
                                 End Sub
        closer.Start()
        Assert.False(c.ReadConfigs())
        Com_Err = False
        Assert.False(ProgressBar.Visible)
        Assert.Equal(0, CInt(c.RWConfigList(BigConfig.模块设置).ConfigList(0).IndataValue))
    End Sub
End Class
