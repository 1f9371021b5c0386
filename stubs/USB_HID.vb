' Stands in for the USB HID link to the controller (the Windows HID DLLs): each frame goes to
' ControllerStandIn.Answer, and its reply waits here until ReadReport fetches it.
Module USB_HID
    Dim Reply() As Byte

    ''' <summary>
    ''' Returns the number of bytes sent; 0 means it failed.
    ''' </summary>
    Public Function WriteReport(ByVal frame() As Byte) As Integer
        Reply = ControllerStandIn.Answer(frame)
        Return frame.Length
    End Function

    ''' <summary>
    ''' True once a reply of the buffer's length is waiting and copied into it.
    ''' </summary>
    Public Function ReadReport(ByVal buffer() As Byte) As Boolean
        If Reply Is Nothing OrElse Reply.Length <> buffer.Length Then Return False
        Reply.CopyTo(buffer, 0)
        Reply = Nothing
        Return True
    End Function
End Module
