' Declares the dual COM interfaces clients use: a device server with polling settings, lookup by
' address and command methods; a device with an id, an address, Read and Write; read data exposing
' byte fields; and a read callback. Dual interfaces serve both early-bound vtable calls and
' late-bound IDispatch calls.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.Devices
''' <summary>
''' Clients bind to this fixed GUID; because vtable slots follow declaration order, reordering or
''' inserting members breaks already compiled early-bound clients.
''' </summary>
<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("72EE3DEA-7D60-4AAA-B465-836546204F59")> _
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)> _
Public Interface IDevice
    ReadOnly Property Id As String
    ReadOnly Property Adresse As Integer

    Function Read() As ReadData
    ''' <summary>
    ''' Late-bound clients must pass each of the thirteen Byte arguments as 0 to 255; larger values
    ''' fail conversion before the call arrives.
    ''' </summary>
    Sub Write(DatenArt As String, DataWert1 As Byte, DataWert2 As Byte, DataWert3 As Byte, DataWert4 As Byte, DataWert5 As Byte, DataWert6 As Byte, DataWert7 As Byte, DataWert8 As Byte, PING As Byte, TimeOutAktivieren As Byte, TOWert As Byte, TOWertSetzenErlauben As Byte)

    ReadOnly Property Definition As DeviceDefinition
End Interface

<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("60E42463-97E1-4DC6-B1CC-A894ED87F5B1")> _
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)> _
Public Interface IReadCallback
    ''' <summary>
    ''' Same argument shape as IEvents.OnRead and OnReadDelegate.
    ''' </summary>
    Sub Read(ByVal device As Device, ByVal readData As ReadData)
End Interface

<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("77E54E87-68F5-4BA7-8CCB-4CA2BC6B76AE")> _
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)> _
Public Interface IReadData
    ''' <summary>
    ''' Every member is a read-write Byte, so COM clients can also set these values.
    ''' </summary>
    Property RelaisCount1 As Byte
    Property RelaisCount2 As Byte
    Property RelaisCount3 As Byte
    Property RelaisCount4 As Byte
    Property RelaisCount5 As Byte
    Property RelaisCount6 As Byte
    Property RelaisCount7 As Byte
    Property RelaisCount8 As Byte
    Property DeviceAdresse As Byte
    Property Zt_Reset As Byte

    Property Isttimeraktiviert As Byte
    Property Timeout_ausgeloest As Byte

End Interface


<System.Runtime.InteropServices.ComVisible(True)> _
<System.Runtime.InteropServices.Guid("DD573043-DCD5-4B6D-AF6E-45674E562168")> _
<System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsDual)> _
Public Interface IDeviceServer
    Property ReadAllDevicesContinuously As Boolean
    Property ReadAllDevicesInterval As Integer

    ''' <summary>
    ''' Stop is bracketed because it is a Visual Basic keyword; COM clients still see it as Stop.
    ''' </summary>
    Sub Start()
    Sub [Stop]()
    ''' <summary>
    ''' Addresses are passed as Integer here, while IReadData.DeviceAdresse is a Byte.
    ''' </summary>
    Function GetDevice(adresse As Integer) As Device
    Function ReadFromDevice(adresse As Integer) As ReadData
    Function GetConnectedDevices() As Device()
    Sub CALL_ABOUT_BOX()
    ''' <summary>
    ''' Unlike the other commands, this one takes a Device object rather than an address.
    ''' </summary>
    Sub PING_SEND(device As Device)
    Sub TIMEOUT_DISABLE(adresse As Integer)
    Sub HW_RESET(adresse As Integer)
    ''' <summary>
    ''' Channel bytes follow the suffix divided by eight: _16 takes 2, _32 takes 4, _64 takes 8, and
    ''' the _4 and unsuffixed forms take one byte.
    ''' </summary>
    Sub TIMEOUT_INTERVAL_AND_CHANNEL_4(adresse As Integer, TOvalue As Byte, Ch1 As Byte)
    Sub TIMEOUT_INTERVAL_AND_CHANNEL(adresse As Integer, TOvalue As Byte, Ch1 As Byte)
    Sub TIMEOUT_INTERVAL_AND_CHANNEL_16(adresse As Integer, TOvalue As Byte, Ch1 As Byte, Ch2 As Byte)
    Sub TIMEOUT_INTERVAL_AND_CHANNEL_32(adresse As Integer, TOvalue As Byte, Ch1 As Byte, Ch2 As Byte, Ch3 As Byte, Ch4 As Byte)
    Sub TIMEOUT_INTERVAL_AND_CHANNEL_64(adresse As Integer, TOvalue As Byte, Ch1 As Byte, Ch2 As Byte, Ch3 As Byte, Ch4 As Byte, Ch5 As Byte, Ch6 As Byte, Ch7 As Byte, Ch8 As Byte)
    ''' <summary>
    ''' Data bytes follow the same rule: _4 and _8 take one, _16 two, _32 four, _64 eight.
    ''' </summary>
    Sub SEND_OUTPUT_STATUS_4(adresse As Integer, DataWert1 As Byte)
    Sub SEND_OUTPUT_STATUS_8(adresse As Integer, DataWert1 As Byte)
    Sub SEND_OUTPUT_STATUS_16(adresse As Integer, DataWert1 As Byte, DataWert2 As Byte)
    Sub SEND_OUTPUT_STATUS_32(adresse As Integer, DataWert1 As Byte, DataWert2 As Byte, DataWert3 As Byte, DataWert4 As Byte)
    Sub SEND_OUTPUT_STATUS_64(adresse As Integer, DataWert1 As Byte, DataWert2 As Byte, DataWert3 As Byte, DataWert4 As Byte, DataWert5 As Byte, DataWert6 As Byte, DataWert7 As Byte, DataWert8 As Byte)
    ''' <summary>
    ''' Only 8, 16 and 32 forms exist, with one, two and four data bytes.
    ''' </summary>
    Sub SEND_HYBRID_STATUS_8(adresse As Integer, DataWert1 As Byte)
    Sub SEND_HYBRID_STATUS_16(adresse As Integer, DataWert1 As Byte, DataWert2 As Byte)
    Sub SEND_HYBRID_STATUS_32(adresse As Integer, DataWert1 As Byte, DataWert2 As Byte, DataWert3 As Byte, DataWert4 As Byte)
End Interface
