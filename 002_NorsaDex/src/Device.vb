Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' One USB relay board, reached through the HID interface path that DeviceManager found. Both of
''' its reports are 14 bytes, byte 0 being the report ID 0:
''' output: 1 DatenArt (1 relay bytes, 0 watchdog setting or ping, 2 hardware reset), 2 to 9
''' DataWert1 to DataWert8 (the relay bytes, or the watchdog's channel bytes), 10 PING,
''' 11 TimeOutAktivieren, 12 TOWert, 13 TOWertSetzenErlauben;
''' input: 1 to 8 RelaisCount1 to RelaisCount8, 9 DeviceAdresse, 10 Zt_Reset, 11 Isttimeraktiviert,
''' 12 Timeout_ausgeloest.
''' </summary>
<ComVisible(True)>
<Guid("45921094-C438-4331-952B-3C0407AA0ACA")>
<ClassInterface(ClassInterfaceType.None)>
Public Class Device
    Implements IDevice

    Private Const ReportLength As Integer = 14
    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const FILE_SHARE_READ As Integer = 1
    Private Const FILE_SHARE_WRITE As Integer = 2
    Private Const OPEN_EXISTING As Integer = 3

    Private _handle As IntPtr
    ''' <summary>
    ''' The check loop reads while the caller's thread writes; one report at a time.
    ''' </summary>
    Private ReadOnly _lock As New Object

    Public Sub New(ByVal id As String)
        Me.Id = id
    End Sub

    Public ReadOnly Property Id As String Implements IDevice.Id
    Public Property Adresse As Integer Implements IDevice.Adresse
    Public Property Definition As DeviceDefinition Implements IDevice.Definition

    ''' <summary>
    ''' Opens the board and reads its product name, serial number and address.
    ''' </summary>
    Public Sub Initialize()
        _handle = Api.CreateFile(Id, GENERIC_READ Or GENERIC_WRITE, FILE_SHARE_READ Or FILE_SHARE_WRITE, IntPtr.Zero, OPEN_EXISTING, 0, IntPtr.Zero)
        If _handle = New IntPtr(-1) Then
            _handle = IntPtr.Zero
            Throw New Win32Exception(Marshal.GetLastWin32Error())
        End If
        Definition = New DeviceDefinition With {.ProductName = ReadString(AddressOf Api.HidD_GetProductString), .SerialNumber = ReadString(AddressOf Api.HidD_GetSerialNumberString)}
        Adresse = Read().DeviceAdresse
    End Sub

    Private Function ReadString(ByVal hidCall As Func(Of IntPtr, Byte(), Integer, Boolean)) As String
        Dim buffer(253) As Byte
        If Not hidCall(_handle, buffer, buffer.Length) Then
            Throw New Win32Exception(Marshal.GetLastWin32Error())
        End If
        Dim text = Encoding.Unicode.GetString(buffer)
        Return text.Substring(0, text.IndexOf(ChrW(0)))
    End Function

    Public Function Read() As ReadData Implements IDevice.Read
        Dim report(ReportLength - 1) As Byte
        SyncLock _lock
            If Not Api.HidD_GetInputReport(_handle, report, ReportLength) Then
                Throw New Win32Exception(Marshal.GetLastWin32Error())
            End If
        End SyncLock
        Return New ReadData With {
            .RelaisCount1 = report(1), .RelaisCount2 = report(2), .RelaisCount3 = report(3), .RelaisCount4 = report(4),
            .RelaisCount5 = report(5), .RelaisCount6 = report(6), .RelaisCount7 = report(7), .RelaisCount8 = report(8),
            .DeviceAdresse = report(9), .Zt_Reset = report(10), .Isttimeraktiviert = report(11), .Timeout_ausgeloest = report(12)}
    End Function

    Public Sub Write(DatenArt As String, DataWert1 As Byte, DataWert2 As Byte, DataWert3 As Byte, DataWert4 As Byte, DataWert5 As Byte, DataWert6 As Byte, DataWert7 As Byte, DataWert8 As Byte, PING As Byte, TimeOutAktivieren As Byte, TOWert As Byte, TOWertSetzenErlauben As Byte) Implements IDevice.Write
        Dim report As Byte() = {0, CByte(DatenArt), DataWert1, DataWert2, DataWert3, DataWert4, DataWert5, DataWert6, DataWert7, DataWert8, PING, TimeOutAktivieren, TOWert, TOWertSetzenErlauben}
        SyncLock _lock
            If Not Api.HidD_SetOutputReport(_handle, report, ReportLength) Then
                Throw New Win32Exception(Marshal.GetLastWin32Error())
            End If
        End SyncLock
    End Sub

    Friend Sub Close()
        SyncLock _lock
            If _handle <> IntPtr.Zero Then
                Api.CloseHandle(_handle)
                _handle = IntPtr.Zero
            End If
        End SyncLock
    End Sub
End Class
