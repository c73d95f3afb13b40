Imports System.Runtime.InteropServices

''' <summary>
''' What a board says of itself over USB: its product name and serial number.
''' </summary>
<ComVisible(True)>
<Guid("68DB6492-D95A-485D-885E-C9F9D22D78A8")>
Public Class DeviceDefinition
    Public Property ProductName As String
    Public Property SerialNumber As String
End Class
