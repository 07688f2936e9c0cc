''' <summary>
''' Viewing results of the USB HID bridge's API calls while debugging (no call reads one yet).
''' </summary>
Public Class Debugging

End Class
