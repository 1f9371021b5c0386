' Stands in for the generator-set controller (the device at the other end of USB_HID or the
' serial line). It answers the Modbus-RTU-style frames that Common.ReadWriteData and
' Common.ReadWritePic send, from a register map: 3 reads, 5 records a coil write, 6 stores a
' register, 9 and 10 are the flash operations. USB_HID.vb and ControllerHost/ hand frames to it.
' Reset leaves every register 0 except the model code (217) and an erased character table
' (20000); the file named by NORLENIX_REGISTERS then sets initial values (lines register=value,
' # starts a comment). NORLENIX_COILLOG names a file that gets one line per coil write.
Public Module ControllerStandIn
    Public Registers(65535) As UShort
    Public Coils As New List(Of Integer)
    Public Flash As New Dictionary(Of Long, Byte)
    ' Over serial the controller answers only its own address and 0; over USB any address.
    Public Address As Byte = 1
    Public OverSerial As Boolean = False

    Sub New()
        Reset()
    End Sub

    Public Sub Reset()
        Array.Clear(Registers, 0, Registers.Length)
        Coils.Clear()
        Flash.Clear()
        Registers(217) = 915    '型号
        Registers(20000) = &HFFFF    'erased character table: above 1000 means none (MainWork step 15)
        Dim f As String = Environment.GetEnvironmentVariable("NORLENIX_REGISTERS")
        If f = "" Then Exit Sub
        For Each line As String In IO.File.ReadAllLines(f)
            Dim kv() As String = line.Split("#"c)(0).Split("="c)
            If kv.Length = 2 Then Registers(CInt(kv(0))) = CUShort(kv(1))
        Next
    End Sub

    ' Standard Modbus CRC-16 (polynomial A001, start FFFF), as Common.Calc_CRC computes it.
    Function Crc(ByVal b() As Byte, ByVal n As Integer) As UShort
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            c = c Xor b(i)
            For k As Integer = 0 To 7
                If (c And 1) = 1 Then c = (c >> 1) Xor &HA001 Else c = c >> 1
            Next
        Next
        Return c
    End Function

    Function Sealed(ByVal b() As Byte) As Byte()
        Dim c As UShort = Crc(b, b.Length - 2)
        b(b.Length - 2) = c And &HFF
        b(b.Length - 1) = c >> 8
        Return b
    End Function

    ''' <summary>
    ''' The reply to one request frame, or Nothing (no reply) for a bad CRC, another address or an
    ''' unknown function.
    ''' </summary>
    Public Function Answer(ByVal frame() As Byte) As Byte()
        If frame Is Nothing OrElse frame.Length < 4 Then Return Nothing
        If Crc(frame, frame.Length - 2) <> (frame(frame.Length - 2) Or (CInt(frame(frame.Length - 1)) << 8)) Then Return Nothing
        If OverSerial And frame(0) <> Address And frame(0) <> 0 Then Return Nothing
        Dim start As Integer = (CInt(frame(2)) << 8) Or frame(3)
        Dim count As Integer = (CInt(frame(4)) << 8) Or frame(5)
        Dim r() As Byte
        Select Case frame(1)
            Case 3
                ' addr, fn, byte count, data big-endian, CRC
                ReDim r(count * 2 + 4)
                r(0) = frame(0) : r(1) = 3 : r(2) = (count * 2) And &HFF
                For i As Integer = 0 To count - 1
                    r(3 + 2 * i) = Registers(start + i) >> 8
                    r(4 + 2 * i) = Registers(start + i) And &HFF
                Next
                Return Sealed(r)
            Case 5
                ' coil address, value FF00 (on) or 0; the reply is the echo
                Coils.Add(start)
                Dim log As String = Environment.GetEnvironmentVariable("NORLENIX_COILLOG")
                If log <> "" Then IO.File.AppendAllText(log, "coil " & start & " = " & Hex(count) & vbLf)
                Return frame.Clone()
            Case 6
                ' the value travels in the count field
                Registers(start) = count
                Return frame.Clone()
            Case 9, 10
                ' 32-bit flash address; 9: 16-bit length (0 erases the 4 KB block), 10: byte count and data
                Dim a As Long = (CLng(frame(2)) << 24) Or (CLng(frame(3)) << 16) Or (CLng(frame(4)) << 8) Or frame(5)
                If frame(1) = 9 Then
                    If count = 0 Then
                        For Each k As Long In New List(Of Long)(Flash.Keys)
                            If k >= a And k < a + &H1000 Then Flash.Remove(k)
                        Next
                    End If
                    Return frame.Clone()
                End If
                For i As Integer = 0 To frame(6) - 1
                    Flash(a + i) = frame(7 + i)
                Next
                ReDim r(8)
                Array.Copy(frame, r, 7)
                Return Sealed(r)
        End Select
        Return Nothing
    End Function
End Module
