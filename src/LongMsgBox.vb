''' <summary>
''' Shows long text, such as the device list or an app's version lines, in LoadData.
''' </summary>
Public Class LongMsgBox
End Class
