' Defines the late-bound COM event interface that clients implement to hear about devices being
' checked, read, connected, disconnected or changed, with calls matched by DispId. Delegates with
' the same signatures follow for .NET callers.
Imports System.Runtime.InteropServices
<ComVisible(True)> _
<Guid("8403C952-E751-4DE1-BD91-F35DEE19206E")> _
<InterfaceType(ComInterfaceType.InterfaceIsIDispatch)> _
Public Interface IEvents
    <DispId(1)> _
    Sub OnChecked()
    <DispId(2)> _
    Sub OnRead(device As Device, data As ReadData)
    <DispId(3)> _
    Sub OnDeviceConnected(device As Device)
    <DispId(4)> _
    Sub OnDeviceDisconnected(device As Device)
    ''' <summary>
    ''' Gets three arrays: the devices just connected, those just disconnected, and the complete
    ''' current list.
    ''' </summary>
    <DispId(5)> _
    Sub OnDevicesChanged(contected As Device(), disconnected As Device(), devices As Device())
End Interface

Public Delegate Sub OnCheckedDelegate()
Public Delegate Sub OnDeviceConnectedDelegate(device As Device)
Public Delegate Sub OnDeviceDisconnectedDelegate(device As Device)
Public Delegate Sub OnDevicesChangedDelegate(contected As Device(), disconnected As Device(), devices As Device())
Public Delegate Sub OnReadDelegate(device As Device, data As ReadData)
