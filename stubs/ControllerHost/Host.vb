' Stands in for the controller's serial port: serves ControllerStandIn on the serial line given by
' path (one end of a socat pty pair), read and written as a plain stream.
' Usage: mono ControllerHost.exe <device path> [modbus address, default 1]
Module Host
    Sub Main(ByVal args() As String)
        ControllerStandIn.OverSerial = True
        If args.Length > 1 Then ControllerStandIn.Address = CByte(args(1))
        Dim port As New IO.FileStream(args(0), IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
        Dim buf As New List(Of Byte)
        Dim chunk(511) As Byte
        Console.WriteLine("controller stand-in on " & args(0) & ", address " & ControllerStandIn.Address)
        Do
            Dim n As Integer = port.Read(chunk, 0, chunk.Length)
            If n = 0 Then Threading.Thread.Sleep(10) : Continue Do
            For i As Integer = 0 To n - 1
                buf.Add(chunk(i))
            Next
            ' frame length by function: 9 is 10 bytes, 10 is 9 + its byte count, the others 8
            Do While buf.Count >= 8
                Dim need As Integer = 8
                If buf(1) = 9 Then need = 10
                If buf(1) = 10 Then need = 9 + buf(6)
                If buf.Count < need Then Exit Do
                Dim reply() As Byte = ControllerStandIn.Answer(buf.GetRange(0, need).ToArray())
                If reply Is Nothing Then
                    buf.Clear()
                Else
                    buf.RemoveRange(0, need)
                    port.Write(reply, 0, reply.Length)
                    port.Flush()
                End If
            Loop
        Loop
    End Sub
End Module
