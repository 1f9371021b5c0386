' Shared helpers for a Windows Forms tool that exchanges framed, CRC-checked requests and replies
' with a device over a serial port (COM) or USB HID, plus settings, caption and formatting
' helpers. ReadWriteData and ReadWritePic build each request, run every byte through Calc_CRC,
' which keeps a running CRC in the shared CRCH/CRCL bytes, send it, then poll for the reply until
' Tmr_Rxd sets Tmr_Rxd_Flag. Verified register words land in the shared InData array. Both
' exchanges set Com_Hold while running and leave ComData_Err reflecting the outcome. WritePicture
' drives ReadWritePic through a fixed command sequence, and ReadConfig/SaveConfig move SysSetting
' to and from My.Settings.
Imports System
Imports System.IO
Imports System.Text
Imports System.Threading
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions

Module Common
    '--------------------打印调试------------------
    Public debugFlag As Boolean = True      '调试开关
    Public debugLogFile As Boolean = True   '调试写入到文件
    Public debugException As Boolean = True '异常输出

    ''' <summary>
    ''' Applies captions from the dictionary loaded for NodeName to every control on the form,
    ''' walking nested containers through RecForm.
    ''' </summary>
    Sub InitControlsName(ByVal NodeName As String, ByVal frm As Form)
        Dim dic As Dictionary(Of String, String) = ContrConfig.RXml.GetDictionary(NodeName)
        For Each c As Control In frm.Controls
            RecForm(c, dic)
        Next
    End Sub

    ''' <summary>
    ''' Recursively captions one control and its children by looking up the control's Name in DicF.
    ''' GetType comparisons are exact, so a subclass of TextBox or GroupBox is treated like any
    ''' other control.
    ''' </summary>
    Private Sub RecForm(ByRef c As Control, ByVal DicF As Dictionary(Of String, String))
        ' A missing key makes the dictionary indexer throw; Resume Next skips that line, so the
        ' control keeps its caption and the walk carries on.
        On Error Resume Next
        ' EditConfig_ controls receive the looked-up string through CName instead of Text.
        If c.GetType Is GetType(EditConfig_) Then
            CType(c, EditConfig_).CName = DicF(c.Name)
        ElseIf Not c.GetType Is GetType(Panel) And Not c.GetType Is GetType(TextBox) And Not c.GetType Is GetType(ComboBox) And Not c.GetType Is GetType(TrackBar) And Not c.GetType Is GetType(NumericUpDown) And Not c.GetType Is GetType(PictureBox) Then
            ' A GroupBox is renamed only when it already shows a caption, so captionless frames
            ' stay blank.
            If c.GetType Is GetType(GroupBox) Then
                If c.Text <> "" Then
                    If DicF.ContainsKey(c.Name) Then
                        c.Text = DicF(Trim(c.Name))
                    End If
                End If
            Else
                If DicF.ContainsKey(c.Name) Then
                    c.Text = DicF(Trim(c.Name))
                End If
            End If
        End If

        ' Children of an EditConfig_ are not visited; that control is captioned as a whole through
        ' CName.
        If c.GetType IsNot GetType(EditConfig_) Then
            If c.HasChildren Then
                Dim c1 As Control
                For Each c1 In c.Controls
                    RecForm(c1, DicF)
                Next
            End If
        End If


        ' ToolStrip items are not in Controls, so they are captioned here from the same dictionary
        ' by item Name.
        If c.GetType Is GetType(ToolStrip) Then
            Dim ts As ToolStrip = c
            Dim ti As ToolStripItem
            For Each ti In ts.Items
                If DicF.ContainsKey(ti.Name) Then
                    ti.Text = DicF(Trim(ti.Name))
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Sends PicData to the device at fixed address &amp;H803F000 through ReadWritePic: a
    ''' function-9 command with length field 0, then one with 1, then the data with function 10,
    ''' then function 9 with length 2. A 100 ms pause on Tmr_Rxd follows every step except the last.
    ''' Any failed step returns False at once.
    ''' </summary>
    Public Function WritePicture() As Boolean

        Dim Addr As Integer = &H803F000
        Dim i As Integer
        Dim k As Integer
        Dim sendstring As String = ""
        ' Flattens PicData row by row into two hex digits per element; e.g. values 10 and 255 give
        ' "0AFF". ReadWritePic later parses this string back two characters per byte.
        For i = 0 To PicData.GetLength(0) - 1
            For k = 0 To PicData.GetLength(1) - 1
                sendstring = sendstring & Microsoft.VisualBasic.Right("0" & Hex(PicData(i, k)), 2)
            Next k
        Next i

        ' For function 9 the DataLeng argument only fills the frame's two-byte length field; the
        ' "0" string is not sent.
        If Not ReadWritePic(SysSetting.ModAddr, 9, Addr, 0, "0") Then Return False
        Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 100
        Tmr_Rxd.Enabled = True
        While (Not Tmr_Rxd_Flag)
            Application.DoEvents()
        End While
        Tmr_Rxd.Enabled = False

        ' Waits 100 ms by polling the timer flag while DoEvents keeps the window responsive.
        If Not ReadWritePic(SysSetting.ModAddr, 9, Addr, 1, "0") Then Return False
        Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 100
        Tmr_Rxd.Enabled = True
        While (Not Tmr_Rxd_Flag)
            Application.DoEvents()
        End While
        Tmr_Rxd.Enabled = False

        ProgressBar.Visible = True
        ' Byte count is half the hex string length; progress runs from 10 to 50 across the
        ' function-10 chunks.
        If Not ReadWritePic(SysSetting.ModAddr, 10, Addr, Microsoft.VisualBasic.Len(sendstring) / 2, sendstring, 10, 50) Then
            ProgressBar.Visible = False
            Return False
        Else
            ProgressBar.Visible = False
        End If

        Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 100
        Tmr_Rxd.Enabled = True
        While (Not Tmr_Rxd_Flag)
            Application.DoEvents()
        End While
        Tmr_Rxd.Enabled = False

        ' The final function-9 command with length field 2 closes the sequence; the progress bar
        ' is reset afterwards.
        If Not ReadWritePic(SysSetting.ModAddr, 9, Addr, 2, "0") Then Return False
        ProgressBar.Value = 0
        Return True
    End Function

    ''' <summary>
    ''' Sends function 9 (command with a 32-bit address and 16-bit length) or function 10 (32-bit
    ''' address plus up to 48 data bytes taken from the hex string ByteNum) and checks the CRC of
    ''' the reply. Data longer than 48 bytes is split into frames, each retried from l2 on a bad or
    ''' missing reply. Returns True only if the last frame verified; ComData_Err is set to the
    ''' opposite.
    ''' </summary>
    Public Function ReadWritePic(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As ULong, ByVal DataLeng As Integer, Optional ByVal ByteNum As String = "0", Optional ByVal startProgressBar As Integer = -1, Optional ByVal endProgressBar As Integer = -1) As Boolean

        Dim SendInfo() As Byte
        Dim Judge As Boolean
        Dim ReTryNum As Byte
        Dim k As UShort
        Dim ptr As UShort
        Dim everyClock As UShort
        Dim oneClock As UShort
        Dim ChunkCount As Short

        debugPrint("#######开机界面操作")
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWritePic停止位" & COM.StopBits & " 功能码" & FunNum & "起始地址" & vbTab & StartAddr & "长度" & DataLeng & "内容" & ByteNum)
        ReDim SendInfo(0)
        ' The retry budget is set once per call, not per chunk, so three failed frames in total
        ' end the whole transfer.
        ReTryNum = 3
        ptr = 0
        On Error GoTo L10
        Com_Hold = True
        ' Frame payload limit in bytes; the length byte of a function-10 frame must fit in one
        ' byte.
        oneClock = 48

        If startProgressBar <> -1 Then
            ' Number of chunks for progress scaling; e.g. DataLeng 100 gives Ceiling(100/48) = 3
            ' chunks.
            ChunkCount = IIf(DataLeng <= oneClock, 1, Math.Ceiling(DataLeng / oneClock))
        End If


l1:
        ' While a picture write is flagged, the bar creeps by 4 per chunk and wraps back to 2 near
        ' the top.
        If ComCmd.WritePicture Then
            If ProgressBar.Value < 98 - 1 Then
                ProgressBar.Value = ProgressBar.Value + 4
            Else
                ProgressBar.Value = 2
            End If
        End If

        ' Over USB the address byte is replaced by a rolling code 1..255 that wraps from 255 to 1;
        ' it changes per chunk at l1, so retries from l2 reuse the same code.
        If ComStyle = ComType.USB Then
            If YzCode = 255 Then YzCode = &H0
            YzCode = YzCode + 1
            Addr = YzCode
        End If

        ' Current chunk size: 48 until the last chunk, which carries the remainder; e.g. 100 bytes
        ' go as 48, 48, 4.
        If DataLeng > oneClock Then
            everyClock = oneClock
        Else
            everyClock = DataLeng
        End If
l2:
        Judge = False
        If Com_Err Then GoTo L10
        ' Function-9 frame, 10 bytes: address, function, 4-byte big-endian start address plus ptr,
        ' 2-byte length, then CRC low byte and high byte.
        If FunNum = 9 Then
            ReDim SendInfo(9)
            SendInfo(0) = Addr
            SendInfo(1) = FunNum
            SendInfo(2) = (StartAddr + ptr) >> 24        '起始地址高
            SendInfo(3) = ((StartAddr + ptr) >> 16) And &HFF
            SendInfo(4) = ((StartAddr + ptr) >> 8) And &HFF
            SendInfo(5) = (StartAddr + ptr) And &HFF
            SendInfo(6) = everyClock >> 8           '长度高
            SendInfo(7) = everyClock And &HFF       '长度低
            CRCH = &HFF
            CRCL = &HFF
            For k = 0 To 7
                Calc_CRC(SendInfo(k))
            Next
            SendInfo(8) = CRCL
            SendInfo(9) = CRCH
        ElseIf FunNum = 10 Then
            ' Function-10 frame is 9 + chunk bytes: 7 header bytes (one-byte length), the data,
            ' then two CRC bytes.
            ReDim SendInfo(7 + everyClock + 1)
            SendInfo(0) = Addr
            SendInfo(1) = FunNum
            SendInfo(2) = (StartAddr + ptr) >> 24        '起始地址高
            SendInfo(3) = ((StartAddr + ptr) >> 16) And &HFF
            SendInfo(4) = ((StartAddr + ptr) >> 8) And &HFF
            SendInfo(5) = (StartAddr + ptr) And &HFF
            SendInfo(6) = everyClock
            ' Data bytes for this chunk start at character 2 * ptr of the hex string, since ptr
            ' counts bytes.
            If everyClock = 0 Then
                SendInfo(7) = "&h" & ByteNum.Substring(2 * ptr, 2)
            ElseIf everyClock >= 1 Then
                For k = 0 To everyClock - 1
                    SendInfo(7 + k) = "&h" & ByteNum.Substring(2 * k + ptr * 2, 2)
                Next
            End If
            CRCH = &HFF
            CRCL = &HFF
            ' CRC covers the 7 header bytes and every data byte, i.e. indexes 0 to 6 + chunk size.
            For k = 0 To 8 + everyClock - 2
                Calc_CRC(SendInfo(k))
            Next
            SendInfo(7 + everyClock) = CRCL
            SendInfo(8 + everyClock) = CRCH
        End If
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWritePic发送数据" & vbTab & ByteArray2HexString(SendInfo))

        ' A zero return from WriteReport ends the call as failed; the serial path clears both
        ' buffers first so stale bytes cannot be taken as this reply.
        If ComStyle = ComType.USB Then
            If USB_HID.WriteReport(SendInfo) = 0 Then
                GoTo L10
            End If
        Else
            COM.WriteTimeout = 1000
            COM.ReadTimeout = 2000
            COM.DiscardOutBuffer()
            COM.DiscardInBuffer()
            COM.Write(SendInfo, 0, SendInfo.Length)
        End If

        ' Expected reply lengths: 10 bytes for function 9, 9 bytes for function 10; the fresh
        ' zeroed buffer also sets how many bytes the serial wait looks for.
        If FunNum = 9 Then
            ReDim SendInfo(9)
        ElseIf FunNum = 10 Then
            ReDim SendInfo(8)
        End If

        ' Reply timeout of 1000 ms; Tmr_Rxd_Tick sets the flag from the timer thread and the loop
        ' polls it with DoEvents.
        Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 1000
        Tmr_Rxd.Enabled = True
        If ComStyle = ComType.USB Then
            Do
                If Tmr_Rxd_Flag Then
                    Exit Do
                End If
                If USB_HID.ReadReport(SendInfo) Then Exit Do
                If Tmr_Rxd_Flag Then
                    Exit Do
                End If
                Application.DoEvents()
            Loop
            Tmr_Rxd.Enabled = False
        Else
            Do
                If Tmr_Rxd_Flag Then
                    Exit Do
                End If
                ' The serial wait ends only when exactly the expected number of bytes is buffered,
                ' or on timeout.
                If COM.BytesToRead = SendInfo.Length Then
                    Exit Do
                End If
                Application.DoEvents()
            Loop
            Tmr_Rxd.Enabled = False

            ' Bytes are read only on an exact length match, so a short or long reply leaves the
            ' zeroed buffer to fail the CRC check.
            If COM.BytesToRead = SendInfo.Length Then
                COM.Read(SendInfo, 0, SendInfo.Length)
            End If
        End If

        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(SendInfo))
        CRCH = &HFF
        CRCL = &HFF
        ' CRC runs over all but the last two bytes, which must hold the CRC low byte then high
        ' byte.
        For k = 0 To SendInfo.Length - 3
            Calc_CRC(SendInfo(k))
            Application.DoEvents()
        Next
        ' Function 9 and 10 replies are CRC-checked alike, so a timeout (nothing arrived) fails.
        If SendInfo(SendInfo.Length - 2) = CRCL And SendInfo(SendInfo.Length - 1) = CRCH Then
            Judge = True
        End If

        ' A failed check resends the same chunk from l2; when the budget reaches zero the call
        ' ends through L10.
        If Not Judge Then
            ReTryNum = ReTryNum - 1
            If ReTryNum > 0 Then GoTo l2
            GoTo L10
        End If

        If startProgressBar <> -1 Then
            ' Progress maps finished chunks onto start..end; e.g. 100 bytes, range 10 to 50: after
            ' the chunk at ptr 0 the bar shows 10 + Floor(1 * 40 / 3) = 23, then 36, then 50.
            ProgressBar.Value = startProgressBar + Math.Floor((ptr \ oneClock + 1) * (endProgressBar - startProgressBar) / ChunkCount)
        End If

        ' More data remains: advance the byte offset and reduced length, then build the next chunk
        ' from l1.
        If DataLeng > oneClock Then
            ptr = ptr + oneClock
            DataLeng = DataLeng - oneClock
            GoTo l1
        End If

' Common exit for success, exhausted retries, Com_Err and runtime errors (On Error GoTo L10);
' releases Com_Hold and publishes the result in ComData_Err.
L10:
        If Not Judge Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return Judge

    End Function
#Region "通信接口"
    ''' <summary>
    ''' Register-style exchange: sends an 8-byte request (address, function, 16-bit start, 16-bit
    ''' count, CRC) and decodes the verified reply's big-endian words into InData. Function 3 reads
    ''' are split into chunks of 93 registers over USB or 120 over serial. For function 3, 5 and 6
    ''' the reply length is derived here; other functions take it from ByteNum.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal FunNum As Byte, ByVal StartAddr As UShort, ByVal DataLeng As UShort, Optional ByVal ByteNum As UShort = 0) As Boolean

        Dim SendInfo() As Byte
        Dim SndLeng As UShort
        Dim RcvLeng As UShort
        Dim Judge As Boolean
        Dim ReTryNum As Byte
        Dim DataOffset As Byte
        Dim i As UShort, k As UShort
        Dim ptr As UShort
        Dim everyClock As UShort

        debugPrint("#############880 波特率" & COM.BaudRate)
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData停止位" & COM.StopBits & " 功能码" & FunNum & "起始地址" & vbTab & CStr(StartAddr) & "长度" & CStr(DataLeng))

        ptr = 0
        SndLeng = 0
        ReTryNum = 3
        ' Index of the first data byte in the reply; the default skips address, function and
        ' byte-count bytes.
        DataOffset = 3
        RcvLeng = 0
        On Error GoTo L10
        Com_Hold = True
        ' InData holds one UShort per requested register and is indexed by register offset ptr
        ' across chunks.
        ReDim InData(DataLeng - 1)

        '-------------读写通讯口-------------
l1:
        ' Chunk limit depends on the link; USB also swaps the address for the rolling 1..255 code,
        ' once per chunk.
        If ComStyle = ComType.USB Then
            everyClock = 93
            If YzCode = 255 Then YzCode = &H0
            YzCode = YzCode + 1
            Addr = YzCode
        Else
            everyClock = 120
        End If

        ' Only function 3 is capped at the chunk size; other functions request the full DataLeng
        ' in one frame.
        If DataLeng > everyClock And FunNum = 3 Then
            i = everyClock
        Else
            i = DataLeng
        End If

        If ComCmd.ReadPressEventLog Then
            If ProgressBar.Value > 95 Then
                ProgressBar.Value = 5
            Else
                ProgressBar.Value = ProgressBar.Value + 1
            End If
        End If

l2:
        Judge = False
        If Com_Err Then GoTo L10
        ' Reply length is derived for function 3 when the caller left ByteNum at 0, and always for
        ' functions 5 and 6.
        If ByteNum = 0 Or FunNum = 5 Or FunNum = 6 Then
            If FunNum = 3 Then
                ' Function 3 reply: address, function, byte count, 2 bytes per register, 2 CRC
                ' bytes; e.g. 10 registers give ByteNum 25 and SndLeng 20 data bytes.
                ByteNum = i * 2 + 5
                SndLeng = ByteNum - 5
                DataOffset = 3
            ElseIf FunNum = 5 Then
                ' Function 5 and 6 replies are 8 bytes long, on retries too. One word is taken from
                ' offset 4 for function 5 and from offset 3 for function 6.
                ByteNum = 8
                SndLeng = ByteNum - 6
                DataOffset = 4
                ReDim InData(SndLeng - 1)
            ElseIf FunNum = 6 Then
                ByteNum = 8
                SndLeng = ByteNum - 6
                DataOffset = 3
                ReDim InData(SndLeng - 1)
            End If

        Else
            ' Caller-sized replies: function 12 has its data from offset 2 with 4 framing bytes;
            ' others use offset 3 with 5 framing bytes.
            If FunNum = 12 Then
                SndLeng = ByteNum - 4
                DataOffset = 2
            Else
                SndLeng = ByteNum - 5
                DataOffset = 3

            End If
        End If

        ' Request frame: start address is StartAddr plus ptr so each chunk asks for the next
        ' block; CRC low byte goes before the high byte.
        ReDim SendInfo(7)
        SendInfo(0) = Addr
        SendInfo(1) = FunNum
        SendInfo(2) = (StartAddr + ptr) >> 8       '起始地址高
        SendInfo(3) = (StartAddr + ptr) And &HFF  '起始地址低
        SendInfo(4) = i >> 8             '长度高
        SendInfo(5) = i And &HFF       '长度低
        CRCH = &HFF
        CRCL = &HFF
        Calc_CRC(SendInfo(0))
        Calc_CRC(SendInfo(1))
        Calc_CRC(SendInfo(2))
        Calc_CRC(SendInfo(3))
        Calc_CRC(SendInfo(4))
        Calc_CRC(SendInfo(5))
        SendInfo(6) = CRCL
        SendInfo(7) = CRCH
        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData" & IIf(ComStyle = ComType.USB, "USB", "COM") & "发送数据" & vbTab & ByteArray2HexString(SendInfo))

        If ComStyle = ComType.USB Then
            If USB_HID.WriteReport(SendInfo) = 0 Then
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteDataUSB发送数据失败")
                GoTo L10
            End If
        Else
            debugPrint("发送波特率" & COM.BaudRate)
            COM.WriteTimeout = 1000
            COM.ReadTimeout = 1000
            COM.DiscardOutBuffer()
            COM.DiscardInBuffer()
            COM.Write(SendInfo, 0, 8)
        End If

        ' With no reply length known the request is sent without waiting, and Judge is still False
        ' when returned.
        If ByteNum = 0 Then
            Return Judge
        End If
        ' Reply buffer sized to the exact expected length; the serial wait compares BytesToRead to
        ' ByteNum.
        ReDim SendInfo(ByteNum - 1)

        Tmr_Rxd_Flag = False
        Tmr_Rxd.Interval = 1000
        Tmr_Rxd.Enabled = True
        If ComStyle = ComType.USB Then
            Do
                If Tmr_Rxd_Flag Then
                    Exit Do
                End If
                If USB_HID.ReadReport(SendInfo) Then Exit Do
                Application.DoEvents()
            Loop
            If Not Tmr_Rxd_Flag Then
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "数据失败Usb超时接收")
            End If
            Tmr_Rxd.Enabled = False
        Else
            Do
                If Tmr_Rxd_Flag Then
                    Exit Do
                End If
                If COM.BytesToRead = ByteNum Then
                    Exit Do
                End If
                Application.DoEvents()
            Loop
            If Not Tmr_Rxd_Flag Then
                debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "数据失败Com口没有回数据")
            End If
            Tmr_Rxd.Enabled = False
            ' Reads ByteNum bytes even after a timeout, then discards anything left so the next
            ' request starts clean.
            COM.Read(SendInfo, 0, ByteNum)
            COM.DiscardInBuffer()
        End If

        debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData收到数据" & vbTab & ByteArray2HexString(SendInfo))
        If ReTryNum < 3 Then
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "ReadWriteData的ReTryNum值是" & CStr(ReTryNum))
        End If
        '-------------计算校验
        CRCH = &HFF
        CRCL = &HFF
        ' CRC over all but the final two bytes, which must match CRCL then CRCH.
        For k = 0 To ByteNum - 3
            Calc_CRC(SendInfo(k))
            Application.DoEvents()
        Next
        If SendInfo(ByteNum - 2) = CRCL And SendInfo(ByteNum - 1) = CRCH Then
            ' Each pair of data bytes becomes one word, high byte first; e.g. 01 2C stores 300 in
            ' InData(ptr + k \ 2).
            For k = 0 To SndLeng - 1 Step 2
                InData(RcvLeng + (k \ 2) + ptr) = SendInfo(k + DataOffset)
                InData(RcvLeng + (k \ 2) + ptr) = (InData(RcvLeng + (k \ 2) + ptr) << 8) + SendInfo(k + DataOffset + 1)
            Next

            Judge = True
        End If

        If Judge = True Then
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "校验成功")
        Else
            debugPrint(Format(Now, "yyyy-MM-dd HH:mm:ss.fff") & "校验失败#######################################################################################################################")
        End If
        If Not Judge Then
            ReTryNum = ReTryNum - 1
            If ReTryNum > 0 Then GoTo l2
            GoTo L10
        End If

        ' Functions 1, 5 and 6 never continue. Otherwise the offset advances and ByteNum is
        ' cleared so the function-3 reply length is recomputed at l2 for the next chunk; e.g. 300
        ' registers over serial go as 120, 120, 60.
        If DataLeng > everyClock And FunNum <> 1 And FunNum <> 5 And FunNum <> 6 Then
            ptr = ptr + everyClock
            DataLeng = DataLeng - everyClock
            ByteNum = 0
            GoTo l1
        End If

' Shared exit: also reached on Com_Err and runtime errors; clears Com_Hold and sets ComData_Err to
' the opposite of the result.
L10:
        If Not Judge Then
            ComData_Err = True
        Else
            ComData_Err = False
        End If
        Com_Hold = False
        Return Judge

    End Function
#End Region

    '--------------计算校验--------------
    Public Sub Calc_CRC(ByVal Va As Byte)
        Dim k As Integer
        ' Adds one byte to the running CRC held in CRCH:CRCL, the reflected CRC-16 with polynomial
        ' &HA001 used by Modbus RTU. Callers must set both bytes to &HFF before the first byte.
        ' Each of the 8 steps shifts the 16-bit value right and, when the bit shifted out was 1,
        ' XORs in A0 01.
        CRCL = CRCL Xor Va
        For k = 0 To 7
            If (CRCL And &H1) = 1 Then
                ShiftR(CRCH, CRCL)
                CRCH = CRCH Xor &HA0
                CRCL = CRCL Xor &H1
            Else
                ShiftR(CRCH, CRCL)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shifts the 16-bit value VH:VL right by one bit, moving VH's lowest bit into VL's top bit;
    ''' e.g. 01 00 becomes 00 80.
    ''' </summary>
    Public Sub ShiftR(ByRef VH As Byte, ByRef VL As Byte)
        VL = VL \ 2
        If (VH And &H1) = 1 Then VL = VL Or &H80
        VH = VH \ 2
    End Sub

#Region "定时器"
    ''' <summary>
    ''' The Elapsed handler runs on a timer thread; the exchange loops only read the flag it sets,
    ''' polling it with DoEvents.
    ''' </summary>
    Public WithEvents Tmr_Rxd As New System.Timers.Timer
    ''' <summary>
    ''' One-shot behaviour: the first Elapsed sets the timeout flag and stops the timer until a
    ''' caller re-enables it.
    ''' </summary>
    Public Sub Tmr_Rxd_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr_Rxd.Elapsed
        Tmr_Rxd_Flag = True
        Tmr_Rxd.Enabled = False
    End Sub
#End Region

    Public Function Info(ByVal inftxt As ParaSet.info_Text) As String
        Info = ParaSet.StrList.info_Text(inftxt)
    End Function

#Region "写注册表"
    ''' <summary>
    ''' Copies stored settings into SysSetting, substituting a fixed module name when the stored one
    ''' is empty and "USB" when no link is stored.
    ''' </summary>
    Public Sub ReadConfig()
        If My.Settings.模块名称 = "" Then
            SysSetting.ModName = "FPC915"
        Else
            SysSetting.ModName = My.Settings.模块名称
        End If
        SysSetting.ModAddr = My.Settings.模块地址
        If My.Settings.通讯方式 = "" Then
            SysSetting.ComName = "USB"
        Else
            SysSetting.ComName = My.Settings.通讯方式
        End If
        SysSetting.EngineerPw = My.Settings.工程师密码
        SysSetting.UserPw = My.Settings.技术员密码
        SysSetting.UserLimit = My.Settings.技术员权限
        ' &HFF marks language as unset; the UI culture then chooses Simplified Chinese for any
        ' "zh" culture, English otherwise.
        If My.Settings.语言 = &HFF Then
            '默认为中文
            If Mid(Thread.CurrentThread.CurrentUICulture.CompareInfo.Name, 1, 2) = "zh" Then
                SysSetting.Language = LanguageType.简体中文
            Else
                SysSetting.Language = LanguageType.英文
            End If
        Else
            SysSetting.Language = My.Settings.语言
        End If
        SysSetting.StartUpdate = My.Settings.启动时检测更新
        SysSetting.StopBit = My.Settings.停止位
    End Sub
    ''' <summary>
    ''' Writes every SysSetting field back and persists them with My.Settings.Save.
    ''' </summary>
    Public Sub SaveConfig()
        My.Settings.模块名称 = SysSetting.ModName
        My.Settings.模块地址 = SysSetting.ModAddr
        My.Settings.通讯方式 = SysSetting.ComName
        My.Settings.工程师密码 = SysSetting.EngineerPw
        My.Settings.技术员密码 = SysSetting.UserPw
        My.Settings.技术员权限 = SysSetting.UserLimit
        My.Settings.语言 = SysSetting.Language
        My.Settings.启动时检测更新 = SysSetting.StartUpdate
        My.Settings.停止位 = SysSetting.StopBit
        My.Settings.Save()
    End Sub
#End Region

    ''' <summary>
    ''' Prepares the link chosen by ComStyle. USB mode closes any open serial port. Serial mode
    ''' reuses an already open port with the configured name, reopens when the name changed, and
    ''' refuses to retry a port that failed last time while Com_Err is set. Errors show a message
    ''' box and set Com_Err.
    ''' </summary>
    Public Function OpenCom() As Boolean
        Try
            If ComStyle = ComType.USB Then
                If COM.IsOpen Then COM.Close()
            Else
                If COM.IsOpen Then
                    If COM.PortName <> SysSetting.ComName Then
                        COM.Close()
                    Else
                        Com_Err = False
                        Return True
                    End If
                Else
                    If Com_Err And COM.PortName = SysSetting.ComName Then
                        Return False
                    End If
                End If
                COM.PortName = SysSetting.ComName
                COM.Open()
            End If
            Com_Err = False
            Return True
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            Com_Err = True
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reinterprets a 16-bit register value as signed two's complement; e.g. 65535 becomes -1 and
    ''' 32768 becomes -32768.
    ''' </summary>
    Public Function Cint16(ByVal Data As UShort) As Short
        If Data >= 32768 Then
            Return Data - 65536
        Else
            Return Data
        End If
    End Function
    ''' <summary>
    ''' Inverse of Cint16; e.g. -1 becomes 65535.
    ''' </summary>
    Public Function Cuint16(ByVal Data As Short) As UShort
        If Data < 0 Then
            Return 65536 + Data
        Else
            Return Data
        End If
    End Function
#Region "设置combobox的宽度以容纳内容"
    ''' <summary>
    ''' Widens the drop-down list to fit its longest item; the width never shrinks below the current
    ''' DropDownWidth.
    ''' </summary>
    Sub SetCombobox_DroplistWidth(ByVal Com As ComboBox)
        Dim maxLen As Short
        Dim tmp As Short
        Dim fnt As Font
        Dim gdi As Graphics
        Dim vbarw As Integer
        Dim obj As String

        maxLen = Com.DropDownWidth
        tmp = 0
        fnt = Com.Font
        gdi = Com.CreateGraphics()
        ' Scroll bar width is added only when the list has more items than it can show at once.
        vbarw = IIf(Com.Items.Count > Com.MaxDropDownItems, System.Windows.Forms.SystemInformation.VerticalScrollBarWidth, 0)
        Try
            ' Items are taken as String; an item of another type throws, and the Catch still
            ' applies the widest width measured so far.
            For Each obj In Com.Items
                If Not obj Is Nothing Then
                    Dim w As SizeF = gdi.MeasureString(obj.ToString().Trim(), fnt)
                    tmp = w.Width + vbarw
                    If maxLen < tmp Then
                        maxLen = tmp
                    End If
                End If
            Next
            Com.DropDownWidth = maxLen
        Catch ex As Exception
            Com.DropDownWidth = maxLen
        End Try
        gdi.Dispose()
    End Sub
#End Region
    ''' <summary>
    ''' Truncates a text control's contents to at most MaxByte bytes (default 20) in
    ''' Encoding.Default, keeping the caret position. The sender is late-bound, so it needs Text and
    ''' SelectionStart members.
    ''' </summary>
    Sub ChkTxtMaxByte(ByVal sender As Object, Optional ByVal MaxByte As Integer = &H14)
        Dim intSelect As Integer
        Dim intCurrent As Integer
        Dim lenCurrent As Integer

        With Encoding.Default
            If .GetBytes(sender.Text).Length > MaxByte Then
                intSelect = sender.SelectionStart
                ' Scans prefix lengths upward from MaxByte/2 and keeps the first prefix of exactly
                ' MaxByte bytes. When a two-byte character would cross the limit, it keeps one
                ' character fewer; e.g. MaxByte 20 and 15 two-byte characters keep the first 10.
                For intCurrent = Int(MaxByte / 2) To MaxByte
                    lenCurrent = System.Text.Encoding.Default.GetBytes(Left(sender.Text, intCurrent)).Length
                    If lenCurrent = MaxByte Then
                        sender.Text = Left(sender.Text, intCurrent)
                        sender.SelectionStart = intSelect
                        Exit Sub
                    ElseIf lenCurrent > MaxByte Then
                        sender.Text = Left(sender.Text, intCurrent - 1)
                        sender.SelectionStart = intSelect
                        Exit Sub
                    End If
                Next
            Else
                Exit Sub
            End If
        End With
    End Sub
    ''' <summary>
    ''' Tests one bit of D; the index is masked to 0..15, so d1 = 18 tests bit 2, and D = 5 with d1
    ''' = 2 gives True.
    ''' </summary>
    Public Function BitDataN(ByVal D As UShort, ByVal d1 As UShort) As Boolean
        'd从0~15，表示建值中的第几编号的位
        Return ((D >> (d1 And &HF)) And &H1) = 1
    End Function
    ''' <summary>
    ''' Shows the closed-switch image when the selected bit is 1, the open image when it is 0.
    ''' </summary>
    Public Sub DigitalDisplayN(ByRef Pbox As PictureBox, ByVal Bit As UShort, ByVal bit1 As UShort)
        If BitDataN(Bit, bit1) Then
            Pbox.Image = My.Resources.开关_合
        Else
            Pbox.Image = My.Resources.开关_断
        End If
    End Sub
    ''' <summary>
    ''' Shows the lit LED when the bit equals NotReverse; passing False inverts the logic, lighting
    ''' it for a 0 bit.
    ''' </summary>
    Public Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UShort, ByVal bit1 As UShort, Optional ByVal NotReverse As Boolean = True)
        If BitDataN(Bit, bit1) = NotReverse Then
            Pbox.Image = My.Resources.LED亮
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Resets every sensor, digital-input, maintenance and AIN8 label string in Config_string to
    ''' empty.
    ''' </summary>
    Sub Clear_Config_String()
        Config_string.传感器1字符串 = ""
        Config_string.传感器2字符串 = ""
        Config_string.传感器3字符串 = ""
        Config_string.传感器4字符串 = ""
        Config_string.传感器5字符串 = ""
        Config_string.传感器6字符串 = ""
        Config_string.传感器7字符串 = ""
        Config_string.传感器8字符串 = ""
        Config_string.传感器9字符串 = ""
        Config_string.传感器10字符串 = ""
        Config_string.开关量输入口1显示字符串 = ""
        Config_string.开关量输入口2显示字符串 = ""
        Config_string.开关量输入口3显示字符串 = ""
        Config_string.开关量输入口4显示字符串 = ""
        Config_string.开关量输入口5显示字符串 = ""
        Config_string.开关量输入口6显示字符串 = ""
        Config_string.开关量输入口7显示字符串 = ""
        Config_string.开关量输入口8显示字符串 = ""
        Config_string.开关量输入口9显示字符串 = ""
        Config_string.开关量输入口10显示字符串 = ""
        Config_string.开关量输入口11显示字符串 = ""
        Config_string.开关量输入口12显示字符串 = ""
        Config_string.维护1标签 = ""
        Config_string.维护2标签 = ""
        Config_string.维护3标签 = ""
        Config_string.维护4标签 = ""
        Config_string.维护5标签 = ""

        Config_string.AIN8传感器1字符串 = ""
        Config_string.AIN8传感器2字符串 = ""
        Config_string.AIN8传感器3字符串 = ""
        Config_string.AIN8传感器4字符串 = ""
        Config_string.AIN8传感器5字符串 = ""
        Config_string.AIN8传感器6字符串 = ""
        Config_string.AIN8传感器7字符串 = ""
        Config_string.AIN8传感器8字符串 = ""
    End Sub
    ''' <summary>
    ''' Compares two versions of exactly four single-digit parts after removing any V or v. Returns
    ''' 2 if Ver1 is malformed, 3 if Ver2 is, 0 if Ver1 is lower, and 1 if it is equal or higher.
    ''' </summary>
    Public Function ChkVersionType(ByVal Ver1 As String, ByVal Ver2 As String) As Byte
        Dim SVer1() As String, SVer2() As String
        Dim Pattern As String = "^(\d\.){3}\d$"
        Dim r1 As Regex = New Regex(Pattern)
        Dim i As Byte

        Ver1 = Trim(Ver1.Replace("V", ""))
        Ver1 = Trim(Ver1.Replace("v", ""))
        Ver2 = Trim(Ver2.Replace("V", ""))
        Ver2 = Trim(Ver2.Replace("v", ""))
        If Not r1.Match(Ver1).Success Then
            Return &H2
        End If
        If Not r1.Match(Ver2).Success Then
            Return &H3
        End If
        SVer1 = Ver1.Split(".")
        SVer2 = Ver2.Split(".")
        For i = 0 To SVer1.Length - 1
            If Val(SVer1(i)) < Val(SVer2(i)) Then
                GoTo L1
            ElseIf Val(SVer1(i)) > Val(SVer2(i)) Then
                Return 1
            End If
        Next
L1:
        ' A loop that ran to the end leaves i = 4, so equal versions return 1 like higher ones.
        If i <= SVer1.Length - 1 Then
            Return 0
        Else
            Return 1
        End If
    End Function

    ''' <summary>
    ''' Formats Sec * multiple seconds as d/h/min/s text, leaving out zero parts inside the hour
    ''' range; e.g. 3725 gives "1h 2min 5s" and 3605 gives "1h 5s".
    ''' </summary>
    Public Function DisTime(ByVal Sec As UInteger, Optional ByVal multiple As Decimal = 1) As String
        Dim hours As Short
        Dim min As Short
        Dim sec1 As Short
        Dim value As Decimal = multiple * Sec
        If value < 60 Then
            Return value & "s"
        ElseIf value < 3600 Then
            If value Mod 60 = 0 Then
                Return Int(value) \ 60 & "min "
            Else
                Return Int(value) \ 60 & "min " & value Mod 60 & "s"
            End If
        ElseIf value < 86400 Then
            If Int(value Mod 3600) \ 60 = 0 Then
                If value Mod 3600 Mod 60 = 0 Then
                    Return Int(value) \ 3600 & "h "
                Else
                    Return Int(value) \ 3600 & "h " & value Mod 3600 Mod 60 & "s"
                End If
            Else
                If value Mod 3600 Mod 60 = 0 Then
                    Return Int(value) \ 3600 & "h " & Int(value Mod 3600) \ 60 & "min "
                Else
                    Return Int(value) \ 3600 & "h " & Int(value Mod 3600) \ 60 & "min " & value Mod 3600 Mod 60 & "s"
                End If
            End If
        Else
            ' Values of a day or more are split into whole days plus the remainder; e.g. 90061
            ' gives "1d 1h 1min 1s " with a trailing space.
            hours = Int(value Mod 86400) \ 3600
            min = Int((value Mod 86400) Mod 3600) \ 60
            sec1 = (value Mod 86400 Mod 3600) Mod 60
            Dim hourStr As String = IIf(hours = 0, "", hours & "h ")
            Dim minStr As String = IIf(min = 0, "", min & "min ")
            Dim secStr As String = IIf(sec1 = 0, "", sec1 & "s ")
            Return Int(value) \ 86400 & "d " & hourStr & minStr & secStr

        End If
    End Function


    '打印调试信息
    Public Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
        Dim sFile As String = ""
        Dim sFile1 As String = ""
        ' File logging goes to Log.txt in the all-users application data folder, used when either
        ' the exception flag or debugLogFile is set.
        If exceptionFlag Or debugLogFile Then
            sFile = My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData + "\Log.txt"
        End If
        If exceptionFlag And debugException Then
            Debug.Print(msg)
            Try
                '文件超过512K日志换行
                If FileLen(sFile1) > 512 * 1024 Then
                    FileCopy(sFile1, sFile1 + Format(Now, "yyyyMMddHHmmss") & ".txt")
                    System.IO.File.Create(sFile1).Close()
                End If
                System.IO.File.AppendAllText(sFile1, msg + vbCrLf)
                If System.IO.File.Exists(sFile) Then
                    If FileLen(sFile) > 512 * 1024 Then
                        FileCopy(sFile, sFile + Format(Now, "yyyyMMddHHmmss") & ".txt")
                        System.IO.File.Create(sFile).Close()
                    End If
                    System.IO.File.AppendAllText(sFile, msg + vbCrLf)
                End If
            Catch ex As Exception

            End Try
        Else
            If Not debugFlag Then Exit Sub
            Debug.Print(msg)
            If Not debugLogFile Then Exit Sub
            Try
                ' Messages are appended only if Log.txt already exists. Past 512 KB the file is
                ' copied to a name with a timestamp suffix and emptied first. Any I/O error is
                ' swallowed so logging never breaks a caller.
                If System.IO.File.Exists(sFile) Then
                    If FileLen(sFile) > 512 * 1024 Then
                        FileCopy(sFile, sFile + Format(Now, "yyyyMMddHHmmss") & ".txt")
                        System.IO.File.Create(sFile).Close()
                    End If
                    System.IO.File.AppendAllText(sFile, msg + vbCrLf)
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    '将字节数组转成16进制的字符串
    Public Function ByteArray2HexString(ByVal data() As Byte) As String
        ' Each byte becomes two uppercase hex digits preceded by a space, so 1 and 171 give " 01
        ' AB"; Nothing or an empty array gives an empty string.
        Dim sRtn As String = ""
        Dim sTmp As String = ""
        If Not data Is Nothing AndAlso data.Length > 0 Then
            Dim bb As Byte
            For Each bb In data
                sTmp = Hex(bb)
                If sTmp.Length = 1 Then sTmp = "0" & sTmp
                sRtn = sRtn & " " & sTmp
            Next
        End If
        Return sRtn
    End Function



End Module
