''' <summary>
''' Stand-in for the USB HID link, which needs a Windows DLL: it reports no USB device, so every
''' report fails and the serial line is the way in.
''' </summary>
Friend Module USB_HID_HED300
    ''' <summary>Returns the number of bytes sent; 0 means failure.</summary>
    Public Function WriteReport(ByVal Data() As Byte) As Integer
        Return 0
    End Function

    Public Function ReadReport(ByVal Data() As Byte) As Boolean
        Return False
    End Function
End Module
