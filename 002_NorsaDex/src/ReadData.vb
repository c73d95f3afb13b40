' Holds twelve byte values that COM clients reach through the IReadData interface; each property
' stores whatever a caller assigns.
Imports System.Runtime.InteropServices

''' <summary>
''' With ClassInterfaceType.None no class interface is generated, so COM callers reach these members
''' only through IReadData, and the fixed Guid keeps the class identity stable across registrations.
''' </summary>
<ComVisible(True)>
<Guid("F402748B-6D22-4952-BA88-EEF6A8888AA1")>
<ClassInterface(ClassInterfaceType.None)>
Public Class ReadData
    Implements IReadData

    ''' <summary>
    ''' These are auto-properties with no validation; each holds 0 to 255 and is 0 until set.
    ''' </summary>
    Public Property RelaisCount1 As Byte Implements IReadData.RelaisCount1
    Public Property RelaisCount2 As Byte Implements IReadData.RelaisCount2
    Public Property RelaisCount3 As Byte Implements IReadData.RelaisCount3
    Public Property RelaisCount4 As Byte Implements IReadData.RelaisCount4
    Public Property RelaisCount5 As Byte Implements IReadData.RelaisCount5
    Public Property RelaisCount6 As Byte Implements IReadData.RelaisCount6
    Public Property RelaisCount7 As Byte Implements IReadData.RelaisCount7
    Public Property RelaisCount8 As Byte Implements IReadData.RelaisCount8
    Public Property DeviceAdresse As Byte Implements IReadData.DeviceAdresse
    Public Property Zt_Reset As Byte Implements IReadData.Zt_Reset
    Public Property Isttimeraktiviert As Byte Implements IReadData.Isttimeraktiviert
    Public Property Timeout_ausgeloest As Byte Implements IReadData.Timeout_ausgeloest


End Class
