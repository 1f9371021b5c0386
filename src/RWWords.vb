''' <summary>
''' The user's texts (Config_string / Monitor_string) and the controller's character table.
''' Each of the 36 texts is 10 configuration entries (20 bytes); entry k holds byte 2k in its high
''' byte and byte 2k+1 in its low byte. Bytes: an ASCII character (below &amp;H80) is one byte, its
''' code; any other character is two bytes, &amp;H80 Or (place >> 8) then place And &amp;HFF, where place
''' counts from 0 through the table MainWork step 15 reads (StrWord, OtherStrWord, OtherStrAsc,
''' LabelStrWord one after another); 0 fills the rest. A character that does not fit in 20 bytes is
''' dropped whole, as Common.ChkTxtMaxByte does. "温度A" is &amp;H80,p1, &amp;H80,p2, &amp;H41, then zeros.
''' Characters the table lacks join the end of LabelStrWord, so no place moves: their codes go to
''' register 20004 + (all counts), the label count to 20003. Glyphs are 12x12 (a 20-byte text fits
''' the 132-dot line), 24 bytes: 12 rows from the top, 2 bytes a row, the left dot in bit 7 of the
''' first byte, the last 4 bits 0, 1 = lit. StrWord's glyphs are at ZK.Chinese_Addr, the later
''' groups' at ZK.Other_Addr in table order: place p is at Other_Addr + (p - ZK_Num_HZ) * 24.
''' Language strings (Frm_Translate) are at ZK.MainotherString_Addr: the language name and each
''' menu string in the bytes above, each ended by 0, then one more 0.
''' </summary>
Module RWWords
    '字库中没有的字符, 写入时加到 LabelStrWord 之后
    Public NewWord As String = ""
    '36个文本: 字段名, 组(RWConfigList 的序号), 第一个配置项(共10个)
    Dim TextPos(,) As Object = { _
        {"传感器1字符串", BigConfig.传感器设置, Config_Sensor.传感器1字符串1}, _
        {"传感器2字符串", BigConfig.传感器设置, Config_Sensor.传感器2字符串1}, _
        {"传感器3字符串", BigConfig.传感器设置, Config_Sensor.传感器3字符串1}, _
        {"传感器4字符串", BigConfig.传感器设置, Config_Sensor.传感器4字符串1}, _
        {"传感器5字符串", BigConfig.传感器设置, Config_Sensor.传感器5字符串1}, _
        {"传感器6字符串", BigConfig.传感器设置, Config_Sensor.传感器6字符串1}, _
        {"传感器7字符串", BigConfig.传感器设置, Config_Sensor.传感器7字符串1}, _
        {"传感器8字符串", BigConfig.传感器设置, Config_Sensor.传感器8字符串1}, _
        {"传感器9字符串", BigConfig.传感器设置, Config_Sensor.传感器9字符串1}, _
        {"传感器10字符串", BigConfig.传感器设置, Config_Sensor.传感器10字符串1}, _
        {"开关量输入口1显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口1显示字符串1}, _
        {"开关量输入口2显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口2显示字符串1}, _
        {"开关量输入口3显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口3显示字符串1}, _
        {"开关量输入口4显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口4显示字符串1}, _
        {"开关量输入口5显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口5显示字符串1}, _
        {"开关量输入口6显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口6显示字符串1}, _
        {"开关量输入口7显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口7显示字符串1}, _
        {"开关量输入口8显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口8显示字符串1}, _
        {"开关量输入口9显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口9显示字符串1}, _
        {"开关量输入口10显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口10显示字符串1}, _
        {"开关量输入口11显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口11显示字符串1}, _
        {"开关量输入口12显示字符串", BigConfig.输入口设置, Config_Input.开关量输入口12显示字符串1}, _
        {"维护报警显示字符串", BigConfig.维护设置, 100}, _
        {"维护1标签", BigConfig.维护设置, 10}, _
        {"维护2标签", BigConfig.维护设置, 30}, _
        {"维护3标签", BigConfig.维护设置, 50}, _
        {"维护4标签", BigConfig.维护设置, 70}, _
        {"维护5标签", BigConfig.维护设置, 90}, _
        {"AIN8传感器1字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器1字符串1}, _
        {"AIN8传感器2字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器2字符串1}, _
        {"AIN8传感器3字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器3字符串1}, _
        {"AIN8传感器4字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器4字符串1}, _
        {"AIN8传感器5字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器5字符串1}, _
        {"AIN8传感器6字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器6字符串1}, _
        {"AIN8传感器7字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器7字符串1}, _
        {"AIN8传感器8字符串", BigConfig.AIN8设置, Config_SensorAIN8.传感器8字符串1}}

    '读取配置后: 配置项 IndataValue -> Config_string
    Sub Get_Config_string()
        Dim s As ValueType = Config_string
        ReadTexts(ContrConfig, s, False)
        Config_string = s
    End Sub

    '监控: 连接的控制器的配置项 ModValue -> Monitor_string
    Sub Get_Monitor_string()
        Dim s As ValueType = Monitor_string
        ReadTexts(ContrMonitor, s, True)
        Monitor_string = s
    End Sub

    Private Sub ReadTexts(ByVal con As Controller, ByVal s As ValueType, ByVal ModFlag As Boolean)
        Dim b(19) As Byte
        Dim i, k As Integer
        Dim v As UShort
        For i = 0 To TextPos.GetLength(0) - 1
            If Not HasText(con, i) Then Continue For
            With con.RWConfigList(TextPos(i, 1))
                For k = 0 To 9
                    v = IIf(ModFlag, .ConfigList(TextPos(i, 2) + k).ModValue, .ConfigList(TextPos(i, 2) + k).IndataValue)
                    b(2 * k) = v >> 8
                    b(2 * k + 1) = v And &HFF
                Next
            End With
            s.GetType.GetField(TextPos(i, 0)).SetValue(s, BytesToText(b))
        Next
    End Sub

    '该型号有这个文本的配置项 (如 AIN8 组只有 FPC915 有)
    Private Function HasText(ByVal con As Controller, ByVal i As Integer) As Boolean
        Return TextPos(i, 1) < con.RWConfigList.Count AndAlso TextPos(i, 2) + 9 < con.RWConfigList(TextPos(i, 1)).ConfigList.Count
    End Function

    '写入配置前: Config_string -> 配置项. 新的字符经USB与配置一起写入(ZK.ByteNum 为其点阵), 否则提示用户并取消写入
    Sub Set_Config_string_Position()
        Dim s As ValueType = Config_string
        Dim Bytes(TextPos.GetLength(0) - 1) As List(Of Byte)
        Dim i, k As Integer
        NewWord = ""
        For i = 0 To TextPos.GetLength(0) - 1
            If HasText(ContrConfig, i) Then Bytes(i) = TextToBytes(s.GetType.GetField(TextPos(i, 0)).GetValue(s))
        Next
        If NewWord <> "" And ComStyle <> ComType.USB Then
            MsgBox(Info(info_Text.用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替) & vbCrLf & NewWord, MsgBoxStyle.Exclamation, Info(info_Text.字符不存在_请选用其它字符))
            NewWord = ""
            CancelFlag = True
            Exit Sub
        End If
        ZK.ByteNum = Glyphs(NewWord)
        For i = 0 To TextPos.GetLength(0) - 1
            If Bytes(i) Is Nothing Then Continue For
            Do While Bytes(i).Count < 20
                Bytes(i).Add(0)
            Loop
            For k = 0 To 9
                ContrConfig.RWConfigList(TextPos(i, 1)).ConfigList(TextPos(i, 2) + k).IndataValue = (CUShort(Bytes(i)(2 * k)) << 8) Or Bytes(i)(2 * k + 1)
            Next
        Next
    End Sub

    '文本 -> 字节(最多20个); 字库中没有的字符加到 NewWord
    Function TextToBytes(ByVal Str As String) As List(Of Byte)
        Dim Words As String = ZK.StrWord & ZK.OtherStrWord & ZK.OtherStrAsc & ZK.LabelStrWord
        Dim b As New List(Of Byte)
        Dim c As Char
        Dim p As Integer
        For i As Integer = 1 To Len(Str)
            c = Mid(Str, i, 1)
            If AscW(c) < &H80 Then
                If b.Count + 1 > 20 Then Exit For
                b.Add(AscW(c))
            Else
                If b.Count + 2 > 20 Then Exit For
                p = InStr(Words & NewWord, c) - 1
                If p < 0 Then
                    NewWord = NewWord & c
                    p = Len(Words & NewWord) - 1
                End If
                b.Add(&H80 Or (p >> 8))
                b.Add(p And &HFF)
            End If
        Next
        Return b
    End Function

    '字节 -> 文本, 到第一个0为止
    Function BytesToText(ByVal b() As Byte) As String
        Dim Words As String = ZK.StrWord & ZK.OtherStrWord & ZK.OtherStrAsc & ZK.LabelStrWord
        Dim Str As String = ""
        Dim n As Integer = 0
        Do While n < b.Length AndAlso b(n) <> 0
            If b(n) < &H80 Then
                Str = Str & ChrW(b(n))
                n += 1
            Else
                Str = Str & Mid(Words, (((b(n) And &H7F) << 8) Or b(n + 1)) + 1, 1)
                n += 2
            End If
        Loop
        Return Str
    End Function

    '字符的12x12点阵, 每字节两位十六进制
    Function Glyphs(ByVal Str As String) As String
        Dim Hz As String = ""
        Dim bmp As New Bitmap(12, 12)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim f As New Font("宋体", 12, GraphicsUnit.Pixel)
        Dim sf As New StringFormat
        Dim i, x, y, row As Integer
        sf.LineAlignment = StringAlignment.Center
        g.TextRenderingHint = Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        For i = 1 To Len(Str)
            g.Clear(Color.White)
            ' DrawString leaves 1/6 em (2 dots) before the character
            g.DrawString(Mid(Str, i, 1), f, Brushes.Black, New RectangleF(-2, -6, 24, 24), sf)
            For y = 0 To 11
                row = 0
                For x = 0 To 11
                    If bmp.GetPixel(x, y).R < 128 Then row = row Or (&H8000 >> x)
                Next
                Hz = Hz & Mid(Hex(row + &H10000), 2, 4)
            Next
        Next
        g.Dispose()
        bmp.Dispose()
        Return Hz
    End Function

    '第一个新字符的点阵地址
    Private Function NewGlyphAddr() As ULong
        Return ZK.Other_Addr + (ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label) * 24
    End Function

    'MainWork 第12步: 清除新字符的点阵区 (功能9长度0清除4KB)
    Sub ClrFlashZK()
        For k As Integer = 0 To (Len(ZK.ByteNum) \ 2 - 1) \ &H1000
            If Not ReadWritePic(SysSetting.ModAddr, 9, NewGlyphAddr() + k * &H1000, 0, "0") Then
                WriteFailed()
                Exit Sub
            End If
        Next
    End Sub

    'MainWork 第13步: 写新字符的点阵
    Sub WriteFlashZK()
        If Not WriteFlash(NewGlyphAddr(), ZK.ByteNum) Then WriteFailed()
    End Sub

    'MainWork 第13步: 新字符的代码写入字库(20000起), 标签字符数加上
    Sub WriteUcode()
        If NewWord = "" Then Exit Sub
        Dim n As Integer = ZK.ZK_Num_HZ + ZK.ZK_Num_OHZ + ZK.ZK_Num_OASC + ZK.ZK_Num_Label
        For i As Integer = 1 To Len(NewWord)
            If Not ReadWriteData(SysSetting.ModAddr, 6, ZK.ChineseUcode_Addr + 4 + n + i - 1, AscW(Mid(NewWord, i, 1)), 0) Then
                WriteFailed()
                Exit Sub
            End If
            ZK.LabelStrWordUcode = ZK.LabelStrWordUcode & Mid(Hex(AscW(Mid(NewWord, i, 1)) + &H10000), 2, 4)
        Next
        If Not ReadWriteData(SysSetting.ModAddr, 6, ZK.ChineseUcode_Addr + 3, ZK.ZK_Num_Label + Len(NewWord), 0) Then
            WriteFailed()
            Exit Sub
        End If
        ZK.ZK_Num_Label = ZK.ZK_Num_Label + Len(NewWord)
        ZK.LabelStrWord = ZK.LabelStrWord & NewWord
        NewWord = ""
        ProgressBar.Visible = False
    End Sub

    'MainWork 第14步: 语言名称和菜单字符串写到 ZK.MainotherString_Addr
    Sub WriteFlashString()
        Dim b As New List(Of Byte)
        Dim Str As String = ""
        b.AddRange(TextToBytes(ZK.LanguageNameStr))
        b.Add(0)
        For Each s As String In Split(ZK.MenuString, vbLf)
            b.AddRange(TextToBytes(s))
            b.Add(0)
        Next
        b.Add(0)
        For Each v As Byte In b
            Str = Str & Mid(Hex(v + &H100), 2, 2)
        Next
        ProgressBar.Value = 0
        ProgressBar.Visible = True
        For k As Integer = 0 To (b.Count - 1) \ &H1000
            If Not ReadWritePic(SysSetting.ModAddr, 9, ZK.MainotherString_Addr + k * &H1000, 0, "0") Then
                WriteFailed()
                Exit Sub
            End If
        Next
        If Not WriteFlash(ZK.MainotherString_Addr, Str) Then
            WriteFailed()
            Exit Sub
        End If
        ProgressBar.Visible = False
        MsgBox(Info(info_Text.模块配置写入完成), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub

    '功能9长度1, 功能10写数据, 功能9长度2 (与 WritePicture 相同)
    Private Function WriteFlash(ByVal Addr As ULong, ByVal Data As String) As Boolean
        If Not ReadWritePic(SysSetting.ModAddr, 9, Addr, 1, "0") Then Return False
        If Not ReadWritePic(SysSetting.ModAddr, 10, Addr, Len(Data) \ 2, Data, 10, 90) Then Return False
        Return ReadWritePic(SysSetting.ModAddr, 9, Addr, 2, "0")
    End Function

    Private Sub WriteFailed()
        NewWord = ""
        ComCmd.WriteLangString = False
        WorkNum = 0
        ProgressBar.Visible = False
        MsgBox(Info(info_Text.写入数据失败), MsgBoxStyle.Information, Info(info_Text.提示))
    End Sub
End Module
