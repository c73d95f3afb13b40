' Lists present HID device interfaces through SetupAPI and keeps those whose device path contains
' both a vendor marker and a product marker. GetDevicePathes returns the matching path strings.
' GetDevices wraps each match in a Device and can initialize it, and GetDevicesAsync runs
' GetDevices on a worker thread. Both enumerators follow the same order: open a device info set,
' walk its members by index, query each interface detail twice (first to size a native buffer,
' then to fill it), read the path, and free the buffer and the info set at the end.
Imports System.Runtime.InteropServices

Friend Class DeviceManager
    ''' <summary>
    ''' These flags are combined for SetupDiGetClassDevs, so only attached devices are listed and
    ''' the GUID is treated as a device interface class.
    ''' </summary>
    Friend Const DIGCF_PRESENT As Integer = 2
    Friend Const DIGCF_DEVICEINTERFACE As Integer = &H10
    ''' <summary>
    ''' Win32 values for registering device-change notifications with a window handle and for
    ''' recognising device-interface broadcasts.
    ''' </summary>
    Friend Const DEVICE_NOTIFY_WINDOW_HANDLE As Integer = 0
    Friend Const DBT_DEVTYP_DEVICEINTERFACE As Integer = 5

    ''' <summary>
    ''' Filtering is a case-sensitive substring test. With vendorId "1234" and productId "abcd",
    ''' only paths containing both "vid_1234" and "pid_abcd" are kept, so the ids must match the
    ''' casing used in the path. An empty list is returned when nothing matches.
    ''' </summary>
    Friend Shared Function GetDevicePathes(ByVal vendorId As String, ByVal productId As String) As List(Of String)
        Dim interfaceClassGuid As Guid = DeviceInterfaceClass.HID
        Dim deviceInfoSet As IntPtr
        Dim deviceInterfaceDetailDataBuffer As IntPtr
        Dim requiredSize As Integer
        Dim memberIndex As Integer
        Dim deviceInterfaceData As Api.SP_DEVICE_INTERFACE_DATA
        Dim success As Boolean
        Dim devicePathName As String
        Dim pathPtr As IntPtr

        Dim devicePathes = New List(Of String)
        Dim vid = "vid_" + vendorId
        Dim pid = "pid_" + productId

        Try
            deviceInfoSet = Api.SetupDiGetClassDevs(interfaceClassGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)
            memberIndex = 0
            deviceInterfaceData.cbSize = Marshal.SizeOf(deviceInterfaceData)
            Do
                ' Enumeration stops at the first index the call reports as failed, which is how
                ' the end of the set is detected.
                success = Api.SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, interfaceClassGuid, memberIndex, deviceInterfaceData)

                If Not success Then
                    Exit Do
                End If

                ' This call passes no buffer and only learns requiredSize, so its failure result
                ' is expected and ignored.
                Api.SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInterfaceData, IntPtr.Zero, 0, requiredSize, IntPtr.Zero)
                ' The previous device's buffer is released before one is sized for this device, so
                ' only one buffer is held at a time.
                If deviceInterfaceDetailDataBuffer <> IntPtr.Zero Then
                    Marshal.FreeHGlobal(deviceInterfaceDetailDataBuffer)
                End If
                deviceInterfaceDetailDataBuffer = Marshal.AllocHGlobal(requiredSize)
                ' The detail struct's cbSize is its fixed header size, not the buffer length. On
                ' 32-bit it is 4 plus one character, which gives 6 with two-byte characters. On
                ' 64-bit it is 8 because of padding.
                Marshal.WriteInt32(deviceInterfaceDetailDataBuffer, Convert.ToInt32(IIf(IntPtr.Size = 4, 4 + Marshal.SystemDefaultCharSize, 8)))
                Api.SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInterfaceData, deviceInterfaceDetailDataBuffer, requiredSize, requiredSize, IntPtr.Zero)

                ' The path text starts right after the 4-byte cbSize field, so the pointer moves
                ' by 4 on either bitness.
                If Environment.Is64BitProcess Then
                    pathPtr = New IntPtr(deviceInterfaceDetailDataBuffer.ToInt64() + 4)
                Else
                    pathPtr = New IntPtr(deviceInterfaceDetailDataBuffer.ToInt32() + 4)
                End If

                devicePathName = Marshal.PtrToStringAuto(pathPtr)
                If devicePathName.Contains(vid) AndAlso devicePathName.Contains(pid) Then
                    devicePathes.Add(devicePathName)
                End If

                memberIndex += 1
            Loop Until Not success
        Catch ex As Exception
            Throw
        Finally
            If deviceInterfaceDetailDataBuffer <> IntPtr.Zero Then
                Marshal.FreeHGlobal(deviceInterfaceDetailDataBuffer)
            End If

            If deviceInfoSet <> IntPtr.Zero Then
                Api.SetupDiDestroyDeviceInfoList(deviceInfoSet)
            End If
        End Try

        Return devicePathes
    End Function

    ''' <summary>
    ''' Builds a Device for one path and initializes it at once, the same work GetDevices does for
    ''' each match when asked to.
    ''' </summary>
    Friend Shared Function GetDevice(ByVal id As String)
        Dim d As Device = New Device(id)
        d.Initialize()
        Return d
    End Function


    ''' <summary>
    ''' Uses the same enumeration and case-sensitive vid/pid filter as GetDevicePathes. When
    ''' initializeDevices is False, Initialize is left to the caller. An exception from Initialize
    ''' ends the whole enumeration after cleanup.
    ''' </summary>
    Friend Shared Function GetDevices(ByVal vendorId As String, ByVal productId As String, ByVal initializeDevices As Boolean) As List(Of Device)
        Dim interfaceClassGuid As Guid = DeviceInterfaceClass.HID
        Dim deviceInfoSet As IntPtr
        Dim deviceInterfaceDetailDataBuffer As IntPtr
        Dim requiredSize As Integer
        Dim memberIndex As Integer
        Dim deviceInterfaceData As Api.SP_DEVICE_INTERFACE_DATA
        Dim success As Boolean
        Dim devicePathName As String
        Dim pathPtr As IntPtr
        Dim foundDevice As Device
        Dim devices = New List(Of Device)
        Dim vid = "vid_" + vendorId
        Dim pid = "pid_" + productId

        Try
            deviceInfoSet = Api.SetupDiGetClassDevs(interfaceClassGuid, IntPtr.Zero, IntPtr.Zero, DIGCF_PRESENT Or DIGCF_DEVICEINTERFACE)
            memberIndex = 0
            deviceInterfaceData.cbSize = Marshal.SizeOf(deviceInterfaceData)
            Do
                success = Api.SetupDiEnumDeviceInterfaces(deviceInfoSet, IntPtr.Zero, interfaceClassGuid, memberIndex, deviceInterfaceData)
                If Not success Then
                    Exit Do
                End If

                Api.SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInterfaceData, IntPtr.Zero, 0, requiredSize, IntPtr.Zero)
                If deviceInterfaceDetailDataBuffer <> IntPtr.Zero Then
                    Marshal.FreeHGlobal(deviceInterfaceDetailDataBuffer)
                End If
                deviceInterfaceDetailDataBuffer = Marshal.AllocHGlobal(requiredSize)
                Marshal.WriteInt32(deviceInterfaceDetailDataBuffer, Convert.ToInt32(IIf(IntPtr.Size = 4, 4 + Marshal.SystemDefaultCharSize, 8)))
                Api.SetupDiGetDeviceInterfaceDetail(deviceInfoSet, deviceInterfaceData, deviceInterfaceDetailDataBuffer, requiredSize, requiredSize, IntPtr.Zero)

                If Environment.Is64BitProcess Then
                    pathPtr = New IntPtr(deviceInterfaceDetailDataBuffer.ToInt64() + 4)
                Else
                    pathPtr = New IntPtr(deviceInterfaceDetailDataBuffer.ToInt32() + 4)
                End If

                devicePathName = Marshal.PtrToStringAuto(pathPtr)
                If devicePathName.Contains(vid) AndAlso devicePathName.Contains(pid) Then
                    foundDevice = New Device(devicePathName)
                    If initializeDevices Then
                        foundDevice.Initialize()
                    End If
                    devices.Add(foundDevice)
                End If

                memberIndex += 1
            Loop Until Not success
        Catch ex As Exception
            Throw
        Finally
            If deviceInterfaceDetailDataBuffer <> IntPtr.Zero Then
                Marshal.FreeHGlobal(deviceInterfaceDetailDataBuffer)
            End If

            If deviceInfoSet <> IntPtr.Zero Then
                Api.SetupDiDestroyDeviceInfoList(deviceInfoSet)
            End If
        End Try

        Return devices
    End Function

    Public Shared Async Function GetDevicesAsync(ByVal vendorId As String, ByVal productId As String) As Task(Of List(Of Device))
        ' Runs the blocking enumeration on the thread pool with initialization on, so callers can
        ' await it without blocking their own thread.
        Return Await Task.Run(Function() GetDevices(vendorId, productId, True))
    End Function

End Class
