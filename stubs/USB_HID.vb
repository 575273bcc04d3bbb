''' <summary>
''' Stand-in for the USB HID link and the controller behind it.
''' </summary>
Public Class USB_HID
    Public Shared Function WriteReport(ByVal Frame() As Byte) As Integer
        Return 0
    End Function

    Public Shared Function ReadReport(ByVal Buffer() As Byte) As Boolean
        Return False
    End Function
End Class
