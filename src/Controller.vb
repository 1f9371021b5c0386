' Ties one controller model's parameter groups, alarm list and XML-loaded text tables to the
' device link in Common and the shared buffers in Define. The constructor sets the name and XML
' file, builds the parameter groups and, unless in monitor mode, loads the string tables;
' InitAlarm must run before ReadMonitoring or the event-log readers, which index into the alarm
' list. Each Common.ReadWriteData read leaves its reply in Define.InData, so every reader copies
' or decodes that buffer before its next call overwrites it. Long reads and writes drive
' Define.ProgressBar. Decoded logs go into Define arrays, after which an event tells listeners to
' refresh, and parameter values can be saved to XML and loaded back from XML or a line-based text
' file.
Imports System.Xml

Public Class Controller
    ''' <summary>
    ''' Set to True only inside WriteConfigs, so ReadModConfigs moves the progress bar during a
    ''' write and leaves it alone when called on its own.
    ''' </summary>
    Private _ShowProessBar As Boolean = False
    ''' <summary>
    ''' Shared XML reader; the XmlName setter keeps its XmlName equal to this controller's, so every
    ''' later RXml lookup reads the same file.
    ''' </summary>
    Public RXml As ReadXml = New ReadXml

    ''' <summary>
    ''' ReadOverEvent and ReadOverPressEvent are raised only after a log has been fully decoded into
    ''' Define; the two Clear events are raised only after both clear writes succeed.
    ''' </summary>
    Public Event ReadOverEvent()
    Public Event Clear_Event()
    Public Event ReadOverPressEvent()
    Public Event Clear_PressEvent()

    ''' <summary>
    ''' Alarm i is driven by bit i of Define.BitData in SetAlarmBit, and EventLogName looks alarm
    ''' names up by offset into this list, so its order must match the device's alarm numbering.
    ''' </summary>
    Private _AlarmList As List(Of Alarm) = New List(Of Alarm)
    ''' <summary>
    ''' One RWConfig per parameter group, filled by InitConfigs in enum order; the progress
    ''' arithmetic and the text-file loader both depend on this order.
    ''' </summary>
    Private _RWConfigList As List(Of RWConfig) = New List(Of RWConfig)


    ''' <summary>
    ''' Read-only only as a reference: callers can still change the list's items, and InitAlarm
    ''' swaps in a new list, so a reference held from before InitAlarm goes stale.
    ''' </summary>
    Public ReadOnly Property AlarmList() As List(Of Alarm)
        Get
            Return _AlarmList
        End Get
    End Property

    Public Property RWConfigList() As List(Of RWConfig)
        Get
            Return _RWConfigList
        End Get
        Set(ByVal value As List(Of RWConfig))
            _RWConfigList = value
        End Set
    End Property

    Private _Name As String
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Private _XmlName As String
    ''' <summary>
    ''' Setting this also pushes the file name into RXml, so assigning XmlName alone is enough to
    ''' redirect later menu, tree, alarm and string-table reads.
    ''' </summary>
    Public Property XmlName() As String
        Get
            Return _XmlName
        End Get
        Set(ByVal value As String)
            _XmlName = value
            RXml.XmlName = _XmlName
        End Set
    End Property


    ''' <summary>
    ''' Leaves Name and XmlName unset and both lists empty; the list-based methods need InitConfigs,
    ''' and the alarm-based ones need InitAlarm, before use.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' Name must be assigned before InitConfigs because the group count depends on it; in monitor
    ''' mode the string tables are not loaded here, so InitParaArr has to be called separately
    ''' before text lookups such as EventLogName kind 0.
    ''' </summary>
    Public Sub New(ByVal ControlName As String, ByVal xmlFilename As String, Optional ByVal isMonitor As Boolean = False)
        Name = ControlName
        XmlName = xmlFilename
        RXml.XmlName = XmlName
        InitConfigs()
        If Not isMonitor Then InitParaArr()

    End Sub

    ''' <summary>
    ''' Builds the menu, tool strip and tree view from the XML file currently set in RXml, so
    ''' XmlName must be set first.
    ''' </summary>
    Public Sub InitForm(ByVal MenuS As MenuStrip, ByVal ToolS As ToolStrip, ByVal TV As TreeView)
        RXml.InitMenu(MenuS, ToolS)
        RXml.InitTreeView(TV)
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the group list, so any values held in the old RWConfig objects are
    ''' discarded.
    ''' </summary>
    Public Sub InitConfigs()
        RWConfigList.Clear()
        Dim i As Byte
        Dim rw As RWConfig

        ' An "FPC915" controller gets enum values 0 to 17 (18 groups); any other name gets 0 to 16
        ' (17 groups), without the last one.
        If Me._Name = "FPC915" Then

            For i = 0 To 17
                ' Each group is named after the BigConfig member for value i; that name becomes
                ' the XML element name in SaveConfigs and LoadConfigs.
                rw = New RWConfig(Me, System.Enum.GetName(GetType(Mod_ComProtocol.BigConfig), CType(i, Mod_ComProtocol.BigConfig)))
                RWConfigList.Add(rw)
            Next
        Else
            For i = 0 To 16
                rw = New RWConfig(Me, System.Enum.GetName(GetType(Mod_ComProtocol.BigConfig), CType(i, Mod_ComProtocol.BigConfig)))
                RWConfigList.Add(rw)
            Next
        End If

    End Sub
    ''' <summary>
    ''' Replaces the whole alarm list with a fresh one from the XML file's "Alarm" section.
    ''' </summary>
    Public Sub InitAlarm()
        _AlarmList = RXml.GetAlarms("Alarm")
    End Sub
    ''' <summary>
    ''' Reads every group marked IfRWValue from the device in list order and stops at the first
    ''' failure, showing a message and hiding the bar; returns True only when every enabled group
    ''' was read.
    ''' </summary>
    Public Function ReadConfigs() As Boolean
        Define.ProgressBar.Value = 0
        Define.ProgressBar.Visible = True
        ' Spreads 98 percent over the groups with integer division: with 18 groups each step is 98
        ' \ 18 = 5, so the bar ends at 18 * 5 = 90 before it is hidden.
        Dim ValuePer As Byte = 98 \ RWConfigList.Count
        Dim k As Byte = 1
        For Each con In RWConfigList
            If con.IfRWValue Then
                Dim right As Boolean = con.ReadConfig()
                If right Then
                    Define.ProgressBar.Value = k * ValuePer
                Else
                    MsgBox(Common.Info(ParaSet.info_Text.读取数据失败), MsgBoxStyle.Information)
                    Define.ProgressBar.Visible = False
                    Return (False)
                End If
            End If
            ' k counts every group, including skipped ones, so the bar position follows the list
            ' index rather than the number of reads done.
            k += 1
        Next
        Define.ProgressBar.Visible = False
        Return (True)
    End Function

    ''' <summary>
    ''' Reads the device values of each enabled group through ReadModValue; it fills the first 30
    ''' percent of the bar only when called from WriteConfigs, and it never shows or hides the bar
    ''' itself.
    ''' </summary>
    Public Function ReadModConfigs() As Boolean
        ' With 17 or 18 groups, 30 \ count = 1, so the bar advances one point per group, ending at
        ' 17 or 18.
        Dim ValuePer As Byte = 30 \ RWConfigList.Count
        Dim k As Byte = 1
        Dim right As Boolean
        For Each con In RWConfigList
            ' Checked before every group: once remote control is set, the loop stops and reports
            ' success, leaving the remaining groups unread.
            If Define.ComCmd.RemoteControl Then
                Return True
            End If
            If con.IfRWValue Then
                right = con.ReadModValue()
                If right Then
                    If _ShowProessBar Then
                        Define.ProgressBar.Value = k * ValuePer
                    End If
                Else
                    ' Returns without touching the bar's visibility; WriteConfigs hides it on this
                    ' path.
                    Return (False)
                End If
            End If
            k += 1
        Next
        Return (True)
    End Function

    ''' <summary>
    ''' Polls the device in three steps: 48 status words from address 0, then 246 real-time words
    ''' from JianKongAddr, then, only when the condition below holds, 16 more words from
    ''' JianKongAIN8Addr. It returns False at the first failed read, leaving later buffers as they
    ''' were.
    ''' </summary>
    Public Function ReadMonitoring() As Boolean
        If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, 0, 48, 0) = False Then
            Return (False)
        Else
            ' Copied out at once because the next ReadWriteData call reuses Define.InData.
            Define.InData.CopyTo(Define.BitData, 0)
        End If


        If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Mod_ComProtocol.JianKongAddr, 246, 0) = False Then
            Return (False)
        Else
            Define.InData.CopyTo(Define.RealTimeData, 0)
        End If
        ' The extra AIN8 block is read only when real-time word 170 is at least 39 and the
        ' configured model name is "FPC915"; otherwise Define.RealAIN8TimeData keeps its earlier
        ' contents.
        If Define.RealTimeData(170) >= 39 And Define.SysSetting.ModName = "FPC915" Then

            If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Mod_ComProtocol.JianKongAIN8Addr, 16, 0) = False Then
                Return (False)
            Else
                Define.InData.CopyTo(Define.RealAIN8TimeData, 0)
            End If
        End If

        ' Runs only after all reads succeed, so alarm states always come from a complete poll.
        SetAlarmBit()
        Return (True)
    End Function

    ''' <summary>
    ''' Alarm i takes bit i Mod 16 of status word i \ 16; for example alarm 37 reads bit 5 of
    ''' BitData(2). With 48 status words, at most 768 alarms can be mapped.
    ''' </summary>
    Private Sub SetAlarmBit()
        Dim i As Int16
        For i = 0 To _AlarmList.Count - 1
            If Common.BitDataN(Define.BitData(i \ 16), i Mod 16) Then
                _AlarmList.Item(i).State = True
            Else
                _AlarmList.Item(i).State = False
            End If
        Next


    End Sub

    ''' <summary>
    ''' Reads register 217 and maps the model code to one of the ControllType names; if the read
    ''' fails, the current Name is returned unchanged.
    ''' </summary>
    Public Function ReadName() As String
        If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, 217, 1, 0) = False Then
            Return (Name)
        Else
            Dim ModelCode As UInt16
            ModelCode = Define.InData(0)
            Dim strname As String
            If ModelCode = Define.ControllType.FPC915_UShort Then
                strname = Define.ControllType.FPC915
            ElseIf ModelCode = Define.ControllType.FPC915A_UShort Then
                strname = Define.ControllType.FPC915A
            ElseIf ModelCode = Define.ControllType.FPC615_UShort Then
                strname = Define.ControllType.FPC615
            ElseIf ModelCode = Define.ControllType.FPC615_S05_UShort Then
                strname = Define.ControllType.FPC615_S05
            Else
                ' Any unrecognised model code is reported as FPC915.
                strname = Define.ControllType.FPC915

            End If

            Return strname
        End If



    End Function

    ''' <summary>
    ''' Writes all enabled groups to the device. ReadModConfigs runs first and fills 0–30 percent of
    ''' the bar, then each WriteConfig gets its own slice of the remaining 70 percent; the first
    ''' failure hides the bar and returns False.
    ''' </summary>
    Public Function WriteConfigs() As Boolean
        Define.ProgressBar.Value = 0
        Define.ProgressBar.Visible = True
        ' Reset on both paths below, so a later stand-alone ReadModConfigs does not move the bar.
        _ShowProessBar = True
        If Me.ReadModConfigs() = False Then
            Define.ProgressBar.Visible = False
            _ShowProessBar = False
            Return (False)
        End If

        _ShowProessBar = False
        ' With 18 groups OnePer is 70 \ 18 = 3, so group k starts at 30 + 3k: 30 for the first and
        ' 81 for the last.
        Dim OnePer As Byte = 70 \ RWConfigList.Count
        Dim k As Byte = 0
        For Each con In RWConfigList
            If con.IfRWValue Then
                ' The start value and slice width let WriteConfig advance the bar itself within
                ' its slice.
                If (con.WriteConfig(30 + k * OnePer, OnePer) = False) Then
                    Define.ProgressBar.Visible = False
                    Return (False)
                End If
            End If
            k += 1
        Next
        Define.ProgressBar.Visible = False
        Return (True)
    End Function
    ''' <summary>
    ''' Calls InitValue on every group, whether or not it is marked IfRWValue.
    ''' </summary>
    Public Sub InitValue()
        For Each con In RWConfigList
            con.InitValue()
        Next
    End Sub

    '读历史记录
    Public Function ReadEventlogF() As Boolean
        ' Reads a 2-word header at EventAddr holding the stored event count and a pointer, then 4
        ' words per event starting at EventAddr + 2.
        If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Define.EventAddr, 2, 0) = False Then
            Return False
        Else
            Dim EventNumber As Int16 = Convert.ToInt16(Define.InData(0))
            Dim EventPointer As Int16 = Convert.ToInt16(Define.InData(1))
            If EventNumber = 0 Then
                ' With no events, EventRecord becomes a one-element array holding a default
                ' record, unlike ReadPressEvent, which sets its array to Nothing; ReadOverEvent is
                ' not raised on this path.
                ReDim Define.EventRecord(0)
                Return True
            Else
                ReDim Define.EventRecord(EventNumber - 1)
            End If

            ' The record block is read in one call, so the count times 4 must fit in what
            ' ReadWriteData can return.
            If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Define.EventAddr + 2, 4 * EventNumber, 0) = False Then
                Return False
            End If
            ' Called before the decoding loop because getAIN8StringAlarm, reached through
            ' EventLogName, reads the Define.Monitor_string fields.
            RWWords.Get_Monitor_string()

            Dim i As Int16
            Dim n As Int16 = 0

            Dim ItemName As String
            ' Each record is 4 words: the high byte of word 0 is the event kind and its low byte
            ' the item index; words 1 to 3 hold six date-and-time bytes in high-then-low order.
            For i = 0 To EventNumber * 4 - 1 Step 4
                Select Case CByte(Define.InData(i) >> 8)
                    Case 0
                        Define.EventRecord(n).EventType = Common.Info(ParaSet.info_Text.开停机事件)
                    Case 1
                        Define.EventRecord(n).EventType = Common.Info(ParaSet.info_Text.停机报警事件)
                    Case 2
                        Define.EventRecord(n).EventType = Common.Info(ParaSet.info_Text.散热停机报警)
                    Case 3
                        Define.EventRecord(n).EventType = Common.Info(ParaSet.info_Text.故障怠速报警)
                    Case 4
                        Define.EventRecord(n).EventType = Common.Info(ParaSet.info_Text.警告)
                    Case Else
                        Define.EventRecord(n).EventType = " "
                End Select

                ' For example, word 0 = &H0105 gives kind 1 and item 5, so the name comes from
                ' alarm index 16 + 5 = 21.
                ItemName = EventLogName(CByte(Define.InData(i) >> 8), CByte(Define.InData(i) Mod 256))
                Define.EventRecord(n).EventItem = ItemName

                ' Builds "20" plus the year byte, then month and day, each zero-padded to two
                ' digits; Right keeps only the last two digits if a byte is above 99.
                Define.EventRecord(n).EventDate = "20" & Right(Format(CByte(Define.InData(i + 1) >> 8), "00"), 2) & "-" + Right(Format(CByte(Define.InData(i + 1) Mod 256), "00"), 2) + "-" & Right(Format(CByte(Define.InData(i + 2) >> 8), "00"), 2)
                Define.EventRecord(n).EventTime = Format(CByte(Define.InData(i + 2) Mod 256), "00") + ":" + Format(CByte(Define.InData(i + 3) >> 8), "00") + ":" + Format(CByte(Define.InData(i + 3) Mod 256), "00")
                n = n + 1
            Next

            ' Below 99 stored events the whole array is reversed. At 99 or more, with a non-zero
            ' pointer, the two parts on either side of the pointer are reversed separately.
            If EventNumber < 99 Then
                Array.Reverse(Define.EventRecord)
            Else
                If EventPointer = 0 Then
                    Array.Reverse(Define.EventRecord)
                Else
                    ' For example, 99 events with pointer 10 reverse entries 0–9 and then entries
                    ' 10–98 as two separate blocks.
                    Array.Reverse(Define.EventRecord, 0, EventPointer)
                    Array.Reverse(Define.EventRecord, EventPointer, EventNumber - EventPointer)
                End If
            End If
            ' Raised only after the array has been filled and reordered, so handlers can read
            ' Define.EventRecord directly.
            RaiseEvent ReadOverEvent()
            Return True
        End If

    End Function
    ''' <summary>
    ''' Maps an event kind and item index to a name: kind 0 uses the EventMark string table; kinds 1
    ''' to 4 use the alarm list at offsets 16, 192, 256 and 320. Kinds 1 and 4 then pass through
    ''' getAIN8StringAlarm.
    ''' </summary>
    Private Function EventLogName(ByVal EventKind As Byte, ByVal ItemIndex As Byte) As String
        Select Case EventKind
            Case 0
                Return ParaSet.StrList.EventMark(ItemIndex)
            Case 1
                ' For example, kind 1 with item 64 gives alarm index 80, which getAIN8StringAlarm
                ' turns into sensor 1's text plus the type-0 suffix.
                Dim Index As Integer = 16 + ItemIndex
                Dim Str As String = _AlarmList.Item(16 + ItemIndex).AlarmName
                Return getAIN8StringAlarm(Index, Str)
            Case 2
                Return _AlarmList.Item(192 + ItemIndex).AlarmName
            Case 3
                Return _AlarmList.Item(256 + ItemIndex).AlarmName
            Case 4
                Dim Index As Integer = 320 + ItemIndex
                Dim Str As String = _AlarmList(320 + ItemIndex).AlarmName
                Return getAIN8StringAlarm(Index, Str)
            Case Else
                ' Unknown kinds get a fixed placeholder instead of an alarm lookup.
                Return ("***")
        End Select

    End Function

    ''' <summary>
    ''' Replaces certain alarm names with AIN8 sensor text. Indexes 80–111 form eight groups of
    ''' four, one per sensor, whose first three entries map to suffix types 0, 1 and 2; the fourth
    ''' entry of each group, such as 83, falls through unchanged.
    ''' </summary>
    Public Function getAIN8StringAlarm(ByVal Index As Integer, ByVal Str As String) As String
        Select Case Index
            Case 80
                Return getStr(0, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 81
                Return getStr(1, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 82
                Return getStr(2, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 84
                Return getStr(0, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 85
                Return getStr(1, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 86
                Return getStr(2, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 88
                Return getStr(0, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 89
                Return getStr(1, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 90
                Return getStr(2, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 92
                Return getStr(0, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 93
                Return getStr(1, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 94
                Return getStr(2, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 96
                Return getStr(0, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 97
                Return getStr(1, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 98
                Return getStr(2, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 100
                Return getStr(0, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 101
                Return getStr(1, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 102
                Return getStr(2, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 104
                Return getStr(0, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 105
                Return getStr(1, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 106
                Return getStr(2, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 108
                Return getStr(0, Define.Monitor_string.AIN8传感器8字符串, Str)
            Case 109
                Return getStr(1, Define.Monitor_string.AIN8传感器8字符串, Str)
            Case 110
                Return getStr(2, Define.Monitor_string.AIN8传感器8字符串, Str)
            ' The block from 400 uses the same group-of-four layout as the block from 80, but its
            ' second and third entries map to suffix types 3 and 4 instead of 1 and 2.
            Case 400
                Return getStr(0, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 401
                Return getStr(3, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 402
                Return getStr(4, Define.Monitor_string.AIN8传感器1字符串, Str)
            Case 404
                Return getStr(0, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 405
                Return getStr(3, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 406
                Return getStr(4, Define.Monitor_string.AIN8传感器2字符串, Str)
            Case 408
                Return getStr(0, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 409
                Return getStr(3, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 410
                Return getStr(4, Define.Monitor_string.AIN8传感器3字符串, Str)
            Case 412
                Return getStr(0, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 413
                Return getStr(3, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 414
                Return getStr(4, Define.Monitor_string.AIN8传感器4字符串, Str)
            Case 416
                Return getStr(0, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 417
                Return getStr(3, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 418
                Return getStr(4, Define.Monitor_string.AIN8传感器5字符串, Str)
            Case 420
                Return getStr(0, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 421
                Return getStr(3, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 422
                Return getStr(4, Define.Monitor_string.AIN8传感器6字符串, Str)
            Case 424
                Return getStr(0, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 425
                Return getStr(3, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 426
                Return getStr(4, Define.Monitor_string.AIN8传感器7字符串, Str)
            Case 428
                Return getStr(0, Define.Monitor_string.AIN8传感器8字符串, Str)
            Case 429
                Return getStr(3, Define.Monitor_string.AIN8传感器8字符串, Str)
            Case 430
                Return getStr(4, Define.Monitor_string.AIN8传感器8字符串, Str)
            ' Every other index keeps the alarm name passed in.
            Case Else
                Return Str
        End Select
    End Function
    ''' <summary>
    ''' If the sensor text Str is not blank, it gets a suffix chosen by type and by the English or
    ''' Chinese language setting; if it is blank, the base alarm name is returned instead.
    ''' </summary>
    Public Function getStr(ByVal type As Byte, ByVal Str As String, ByVal BaseStr As String) As String
        Select Case type
            Case 0
                If (Str.Trim.Length > 0) Then
                    If Define.SysSetting.Language = LanguageType.英文 Then
                        Str = Str & "Open"
                    Else
                        Str = Str & "开路"
                    End If
                Else
                    ' This fallback is what lets an unnamed sensor keep its generic alarm name.
                    Str = BaseStr
                End If
            Case 1
                If (Str.Trim.Length > 0) Then
                    If Define.SysSetting.Language = LanguageType.英文 Then
                        Str = Str & "High"
                    Else
                        Str = Str & "高停机"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 2
                If (Str.Trim.Length > 0) Then
                    If Define.SysSetting.Language = LanguageType.英文 Then
                        Str = Str & "Low"
                    Else
                        Str = Str & "低停机"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 3
                If (Str.Trim.Length > 0) Then
                    If Define.SysSetting.Language = LanguageType.英文 Then
                        Str = Str & "High"
                    Else
                        Str = Str & "高警告"
                    End If
                Else
                    Str = BaseStr
                End If
            Case 4
                If (Str.Trim.Length > 0) Then
                    If Define.SysSetting.Language = LanguageType.英文 Then
                        Str = Str & "Low"
                    Else
                        Str = Str & "低警告"
                    End If
                Else
                    Str = BaseStr
                End If
        End Select
        ' A type outside 0–4 returns the sensor text unchanged, even if it is blank.
        Return Str
    End Function

    '清除历史记录
    Public Function ClearEvent() As Boolean
        ' Clears the log by writing 0 to the count word at EventAddr and then to the pointer word
        ' after it, both with code 6 and a first argument of 0 rather than ModAddr. If the first
        ' write fails, the second is not tried.
        If Common.ReadWriteData(0, 6, Define.EventAddr, 0, 0) = False Then
            Return False
        Else
            If Common.ReadWriteData(0, 6, Define.EventAddr + 1, 0, 0) = False Then
                Return False
            Else
                ' Raised only when both writes succeed; the local Define.EventRecord is not
                ' cleared here.
                RaiseEvent Clear_Event()
                Return (True)
            End If
        End If
    End Function


    ''' <summary>
    ''' Same header and 4-word record layout as ReadEventlogF, but word 0 is stored as a raw value,
    ''' and date and time are joined into a single EventTime string.
    ''' </summary>
    Public Function ReadPressEvent() As Boolean
        '发送压力记录

        If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Define.PressEventAddr, 2, 0) = False Then
            Return False
        Else
            Dim EventNumber As Int16 = Convert.ToInt16(Define.InData(0))
            Dim EventPointer As Int16 = Convert.ToInt16(Define.InData(1))
            If EventNumber = 0 Then
                ' With no records the array becomes Nothing, so listeners must handle a null
                ' array; ReadOverPressEvent is not raised on this path.
                Define.PressEventRecord = Nothing
                Return True
            Else
                ReDim Define.PressEventRecord(EventNumber - 1)
            End If
            If Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Define.PressEventAddr + 2, 4 * EventNumber, 0) = False Then
                Return False
            End If

            Dim i As Int16
            Dim n As Int16 = 0
            Dim date_str As String
            For i = 0 To EventNumber * 4 - 1 Step 4
                ' The date bytes are not passed through CByte here, so Right(..., 2) is what keeps
                ' each part to two characters.
                Define.PressEventRecord(n).EventData = Define.InData(i)
                date_str = "20" & Right(Format(Define.InData(i + 1) >> 8, "00"), 2) & "-" + Right(Format(Define.InData(i + 1) Mod 256, "00"), 2) + "-" & Right(Format(Define.InData(i + 2) >> 8, "00"), 2)
                Define.PressEventRecord(n).EventTime = date_str & " " & Format(Define.InData(i + 2) Mod 256, "00") + ":" + Format(Define.InData(i + 3) >> 8, "00") + ":" + Format(Define.InData(i + 3) Mod 256, "00")
                n = n + 1
            Next

            ' The full-buffer threshold is Define.PressEventCount here, instead of the fixed 99
            ' used for the event log.
            If EventNumber < Define.PressEventCount Then
                Array.Reverse(Define.PressEventRecord)
            Else
                If EventPointer = 0 Then
                    Array.Reverse(Define.PressEventRecord)
                Else
                    Array.Reverse(Define.PressEventRecord, 0, EventPointer)
                    Array.Reverse(Define.PressEventRecord, EventPointer, EventNumber - EventPointer)
                End If
            End If


            RaiseEvent ReadOverPressEvent()
            Return True
        End If
    End Function
    '清除历史记录
    Public Function ClearPressEvent() As Boolean
        ' Clears the pressure log by zeroing the count and pointer words at PressEventAddr with
        ' code 6, in the same order and with the same all-or-nothing event rule as ClearEvent.
        If Common.ReadWriteData(0, 6, Define.PressEventAddr, 0, 0) = False Then
            Return False
        Else
            If Common.ReadWriteData(0, 6, Define.PressEventAddr + 1, 0, 0) = False Then
                Return False
            Else
                RaiseEvent Clear_PressEvent()
                Return (True)
            End If
        End If
    End Function

    '保存为XML
    Public Function SaveConfigs(ByVal FileName As String, ByVal ConfigNames() As String) As Boolean
        ' Names shorter than 5 characters are rejected before a file is created; otherwise the
        ' method returns True once the document is written.
        If Len(FileName) < 5 Then Return False
        Dim settings As XmlWriterSettings = New XmlWriterSettings
        settings.Indent = True
        Using w As XmlWriter = System.Xml.XmlWriter.Create(FileName, settings)
            w.WriteStartElement("Controller")

            w.WriteStartElement("Info")
            w.WriteElementString("Version", Application.ProductVersion)
            w.WriteElementString("ConName", Name)
            w.WriteEndElement()

            w.WriteStartElement("Config")
            ' The counter runs across all groups without being reset, so child names are unique
            ' across the whole file: a second group whose first predecessor had 12 entries starts
            ' at N0013.
            Dim I As Integer = 0
            For Each con In RWConfigList
                w.WriteStartElement(con.Name)
                If con.IfRWValue Then
                    For Each cf In con.ConfigList
                        I = I + 1
                        ' Values are written in ConfigList order, which is the order LoadConfigs
                        ' reads them back by position.
                        w.WriteStartElement("N" & Format(I, "0000"))
                        w.WriteAttributeString("Value", cf.IndataValue)
                        w.WriteAttributeString("Name", cf.Name)



                        w.WriteEndElement()
                    Next
                End If
                w.WriteEndElement()
            Next
            w.WriteEndElement()

            w.WriteStartElement("ConfigNames")
            Dim Parts As String()
            For Each Entry In ConfigNames
                ' Each entry is expected to be "key=value"; the key with its spaces removed
                ' becomes the element name, so "Site Name=A1" is written as
                ' <SiteName>A1</SiteName>.
                Parts = Split(Entry, "=")
                w.WriteElementString(Parts(0).Replace(" ", ""), Parts(1))
            Next
            w.WriteEndElement()

            w.WriteEndElement()
            w.Flush()
            Return True
        End Using
    End Function
    '加载参数从文件
    Public Function LoadConfigs(ByVal FileName As String, ByVal ConfigNames() As String) As Boolean
        ' Tries the XML format first; any exception switches to the line-based text format. A
        ' controller-name mismatch returns False in either format, and values assigned before an
        ' error stay changed.
        Dim k As Int32 = 0
        Try
            Dim doc As New XmlDocument()
            ' Setting XmlResolver to Nothing stops the document from resolving external DTDs or
            ' entities while loading.
            doc.XmlResolver = Nothing
            doc.Load(FileName)
            Dim node As XmlNode

            node = doc.SelectSingleNode("//ConName")
            Dim ConName As String
            ConName = node.InnerText
            ' A file saved for another controller name is refused without changing any value.
            If ConName <> Me.Name Then Return (False)

            ' Values go into the groups of Define.ContrConfig, not this instance, so loading
            ' through any Controller fills the shared configuration.
            For Each con In Define.ContrConfig.RWConfigList
                If con.IfRWValue Then
                    node = doc.SelectSingleNode("//" & con.Name)
                    k = 0
                    If node Is Nothing = False Then
                        Dim subNode As XmlNode
                        For Each subNode In node.ChildNodes
                            ' Children are matched by position, not by their Name attribute; a
                            ' file with more children than ConfigList entries raises an exception,
                            ' which sends control to the text fallback.
                            con.ConfigList(k).IndataValue = Val(subNode.Attributes("Value").Value)
                            k = k + 1
                        Next
                    End If
                End If
            Next
            node = doc.SelectSingleNode("//ConfigNames")
            k = 0
            Dim subnode2 As XmlNode
            ' ConfigNames is filled in element order and must already be at least as long as the
            ' saved list.
            For Each subnode2 In node.ChildNodes
                ConfigNames(k) = subnode2.InnerText
                k = k + 1
            Next
            Return True
        Catch ex As Exception
            ' The fallback expects one "key=value" line per value: the controller name first, then
            ' every entry of each enabled group in list order, then one line per ConfigNames slot.
            Dim stream As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(FileName)

            Try
                Dim lineText As String = stream.ReadLine
                ' Everything after the first "="; a line without "=" gives IndexOf -1, so the
                ' whole line is used.
                lineText = lineText.Substring(lineText.IndexOf("=") + 1)
                If lineText <> Me.Name Then
                    Return (False)
                End If
                For Each con In Me.RWConfigList
                    If con.IfRWValue Then
                        k = 0
                        For Each cf In con.ConfigList
                            lineText = stream.ReadLine
                            lineText = lineText.Substring(lineText.IndexOf("=") + 1)
                            cf.IndataValue = Val(lineText)
                        Next
                    End If
                Next
                ' Reads exactly ConfigNames.Length lines, so the caller's array size must match
                ' the file.
                For k = 0 To ConfigNames.Length - 1
                    lineText = stream.ReadLine
                    lineText = lineText.Substring(lineText.IndexOf("=") + 1)
                    ConfigNames(k) = Trim(lineText)
                Next
                Return True
            Catch ex2 As Exception
                Return False
            Finally
                ' Closes the reader on every exit from the text fallback, including the early
                ' name-mismatch return.
                stream.Close()

            End Try
        End Try
    End Function


    ''' <summary>
    ''' An optional new file name first redirects RXml, then every ParaSet.StrList table is reloaded
    ''' from its named section of that file.
    ''' </summary>
    Public Sub InitParaArr(Optional ByVal xmlFilename As String = Nothing)
        If xmlFilename IsNot Nothing Then
            XmlName = xmlFilename
            RXml.XmlName = XmlName
        End If
        ' These tables back later text lookups, such as Common.Info messages and the EventMark
        ' names used for event-log kind 0.
        ParaSet.StrList.info_Text = RXml.GetParaArr("InfoText")
        ParaSet.StrList.EngineType = RXml.GetParaArr("发动机组类型")
        ParaSet.StrList.ActionType = RXml.GetParaArr("动作类型")
        ParaSet.StrList.TemperatureType = RXml.GetParaArr("温度曲线类型")
        ParaSet.StrList.TemperatureTypeWithVolt = RXml.GetParaArr("温度曲线类型_有电压")
        ParaSet.StrList.PressureType = RXml.GetParaArr("压力曲线类型")
        ParaSet.StrList.PercentageType = RXml.GetParaArr("液位曲线类型")
        ParaSet.StrList.SensorAction = RXml.GetParaArr("传感器动作类型")
        ParaSet.StrList.SensorType = RXml.GetParaArr("传感器类型")
        ParaSet.StrList.SensorOtherType = RXml.GetParaArr("其他传感器类型")
        ParaSet.StrList.MPaType = RXml.GetParaArr("MPa曲线类型")
        ParaSet.StrList.FlowType = RXml.GetParaArr("流量曲线类型")
        ParaSet.StrList.Input = RXml.GetParaArr("输入口")
        ParaSet.StrList.InputAV = RXml.GetParaArr("输入口有效类型")
        ParaSet.StrList.InputRanage = RXml.GetParaArr("输入口有效范围")
        ParaSet.StrList.Output = RXml.GetParaArr("输出口")
        ParaSet.StrList.OutputAV = RXml.GetParaArr("输出口有效类型")
        ParaSet.StrList.OutputStopOutPut = RXml.GetParaArr("停机输出口设置内容")
        ParaSet.StrList.OutputAndAV = RXml.GetParaArr("与输出有效类型")
        ParaSet.StrList.PowerMode = RXml.GetParaArr("上电模式")
        ParaSet.StrList.LanguageMode = RXml.GetParaArr("语言")
        ParaSet.StrList.LoadMode = RXml.GetParaArr("带载设置")
        ParaSet.StrList.CycleMode = RXml.GetParaArr("循环设置")
        ParaSet.StrList.WeekList = RXml.GetParaArr("星期设置")
        ParaSet.StrList.DayHourMin = RXml.GetParaArr("日时分")
        ParaSet.StrList.AdjustSpeedInterface = RXml.GetParaArr("调速接口类型")
        ParaSet.StrList.EventMark = RXml.GetParaArr("历史记录标示")
        ParaSet.StrList.GensState = RXml.GetParaArr("发电机状态")
        ParaSet.StrList.RemoteStartState = RXml.GetParaArr("远程开机状态")
        ParaSet.StrList.EnableStr = RXml.GetParaArr("使能设置")
        ParaSet.StrList.StartCondition = RXml.GetParaArr("启动条件")
        ParaSet.StrList.DeadlineAction = RXml.GetParaArr("授权时间到动作")
        ParaSet.StrList.ClockType = RXml.GetParaArr("维护计时方式")
        ParaSet.StrList.UnitDisplay = RXml.GetParaArr("单位显示设置")
        ParaSet.StrList.AdjustSpeedTarget = RXml.GetParaArr("调速稳定对象")
        ParaSet.StrList.UloadIdleRunEnable = RXml.GetParaArr("未带载时怠速运行")
        ParaSet.StrList.TempUnit = RXml.GetParaArr("温度单位设置")
        ParaSet.StrList.PressUnit = RXml.GetParaArr("压力单位设置")
        ParaSet.StrList.StopBit = RXml.GetParaArr("停止位")
        ParaSet.StrList.ECUSourse = RXml.GetParaArr("ECU来源")
        ParaSet.StrList.SensorTypeAIN8 = RXml.GetParaArr("传感器类型AIN8")
        ParaSet.StrList.SharkTypeAIN8 = RXml.GetParaArr("震动曲线类型")
        ParaSet.StrList.TemperatureTypeAIN8 = RXml.GetParaArr("温度曲线类型AIN8")
        ParaSet.StrList.PressureTypeAIN8 = RXml.GetParaArr("压力曲线类型AIN8")
        ParaSet.StrList.PercentageTypeAIN8 = RXml.GetParaArr("液位曲线类型AIN8")

    End Sub
End Class
