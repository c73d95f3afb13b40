' Declares the Win32 calls and native structures used to find HID devices, talk to them and watch
' for them being plugged in or removed. SetupAPI does the finding: SetupDiGetClassDevs returns a
' device information set, SetupDiEnumDeviceInterfaces walks its interfaces,
' SetupDiGetDeviceInterfaceDetail gives each interface's device path, and
' SetupDiDestroyDeviceInfoList frees the set. CreateFile opens a path as a handle for the HidD_*
' report and string calls, and CloseHandle releases it. RegisterDeviceNotification and
' UnregisterDeviceNotification bracket the period in which a window receives device-change
' messages.
Imports System.Runtime.InteropServices
Module Api
    ''' <summary>
    ''' SetLastError lets Marshal.GetLastWin32Error read the failure code after any of these calls
    ''' returns False or an invalid handle.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="CloseHandle", SetLastError:=True)> _
    Public Function CloseHandle(Handle As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' On failure this returns INVALID_HANDLE_VALUE (-1), not zero.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="CreateFile", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function CreateFile(FileName As String, DesiredAccess As Integer, ShareMode As Integer, SecurityAttributes As IntPtr, CreationDisposition As Integer, FlagsAndAttributes As Integer, TemplateFile As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The buffer's first byte is the report ID; the board fills the rest.
    ''' </summary>
    <DllImport("hid.dll", EntryPoint:="HidD_GetInputReport", SetLastError:=True)> _
    Public Function HidD_GetInputReport(HidDeviceObject As IntPtr, <[In], Out> ReportBuffer As Byte(), ReportBufferLength As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Both string calls fill the buffer with UTF-16 text and its terminating zero, whatever the
    ''' process's character set.
    ''' </summary>
    <DllImport("hid.dll", EntryPoint:="HidD_GetProductString", SetLastError:=True)> _
    Public Function HidD_GetProductString(HidDeviceObject As IntPtr, <[In], Out> Buffer As Byte(), BufferLength As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Same UTF-16 buffer rules as the product string; decode with Encoding.Unicode and stop at the
    ''' first zero character.
    ''' </summary>
    <DllImport("hid.dll", EntryPoint:="HidD_GetSerialNumberString", SetLastError:=True)> _
    Public Function HidD_GetSerialNumberString(HidDeviceObject As IntPtr, <[In], Out> Buffer As Byte(), BufferLength As Integer) As Boolean
    End Function

    ''' <summary>
    ''' As with input reports, the buffer's first byte is the report ID and the device's data
    ''' follows it.
    ''' </summary>
    <DllImport("hid.dll", EntryPoint:="HidD_SetOutputReport", SetLastError:=True)> _
    Public Function HidD_SetOutputReport(HidDeviceObject As IntPtr, ReportBuffer As Byte(), ReportBufferLength As Integer) As Boolean
    End Function

    ''' <summary>
    ''' NotificationFilter must point to unmanaged memory that begins with a DEV_BROADCAST_HDR; a
    ''' zero return means failure, and a nonzero handle must later go to
    ''' UnregisterDeviceNotification.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="RegisterDeviceNotification", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function RegisterDeviceNotification(hRecipient As IntPtr, NotificationFilter As IntPtr, Flags As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Returns nonzero on success; it takes the set handle from SetupDiGetClassDevs and must be
    ''' called once per set.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiDestroyDeviceInfoList", SetLastError:=True)> _
    Public Function SetupDiDestroyDeviceInfoList(DeviceInfoSet As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' MemberIndex counts up from 0 until the call returns False with ERROR_NO_MORE_ITEMS;
    ''' DeviceInterfaceData.cbSize must be set before the first call.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiEnumDeviceInterfaces", SetLastError:=True)> _
    Public Function SetupDiEnumDeviceInterfaces(DeviceInfoSet As IntPtr, DeviceInfoData As IntPtr, ByRef InterfaceClassGuid As Guid, MemberIndex As Integer, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA) As Boolean
    End Function

    ''' <summary>
    ''' Returns INVALID_HANDLE_VALUE (-1) on failure, like CreateFile.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetClassDevs", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function SetupDiGetClassDevs(ByRef ClassGuid As Guid, Enumerator As IntPtr, hwndParent As IntPtr, Flags As Integer) As IntPtr
    End Function

    ''' <summary>
    ''' Usually called twice: first with a zero pointer and size 0 to learn RequiredSize, which
    ''' fails with ERROR_INSUFFICIENT_BUFFER, then with an unmanaged buffer of that size whose
    ''' leading cbSize field is set.
    ''' </summary>
    <DllImport("setupapi.dll", EntryPoint:="SetupDiGetDeviceInterfaceDetail", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Function SetupDiGetDeviceInterfaceDetail(DeviceInfoSet As IntPtr, ByRef DeviceInterfaceData As SP_DEVICE_INTERFACE_DATA, DeviceInterfaceDetailData As IntPtr, DeviceInterfaceDetailDataSize As Integer, ByRef RequiredSize As Integer, DeviceInfoData As IntPtr) As Boolean
    End Function

    <DllImport("user32.dll", EntryPoint:="UnregisterDeviceNotification", SetLastError:=True)> _
    Public Function UnregisterDeviceNotification(Handle As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Header of every device-change payload; dbch_devicetype tells which broadcast structure the
    ''' pointer really holds, and dbch_size is that whole structure's size.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Friend Class DEV_BROADCAST_HDR
        Friend dbch_size As Integer
        Friend dbch_devicetype As Integer
        Friend dbch_reserved As Integer
    End Class

    ''' <summary>
    ''' cbSize must equal Marshal.SizeOf of this structure: 4+16+4+4 = 28 bytes in a 32-bit process,
    ''' and 32 in a 64-bit one because Reserved grows to 8 bytes and is aligned.
    ''' </summary>
    Friend Structure SP_DEVICE_INTERFACE_DATA
        Friend cbSize As Integer
        Friend InterfaceClassGuid As Guid
        Friend Flags As Integer
        Friend Reserved As IntPtr
    End Structure

    ''' <summary>
    ''' The native call expects cbSize to be the fixed header size, not the buffer size: 8 in a
    ''' 64-bit process, 6 in a 32-bit Unicode one.
    ''' </summary>
    Friend Structure SP_DEVICE_INTERFACE_DETAIL_DATA
        Friend cbSize As Integer
        Friend DevicePath As String
    End Structure

    ''' <summary>
    ''' cbSize must be set to the structure's size before it is passed to SetupAPI.
    ''' </summary>
    Friend Structure SP_DEVINFO_DATA
        Friend cbSize As Integer
        Friend ClassGuid As Guid
        Friend DevInst As Integer
        Friend Reserved As Integer
    End Structure
End Module
