Imports System.Collections.Concurrent

''' <summary>
''' The USB boards through DeviceServer, on the Windows HID stand-in (stubs/windows-hid), whose
''' boards NORSADEX_HID_BOARDS names.
''' </summary>
Module DeviceServerTests
    Public Sub BoardsComeAndGoWithTheirEvents()
        Dim changes As New ConcurrentQueue(Of String)
        Dim server As New DeviceServer With {.ReadAllDevicesInterval = 20}
        AddHandler server.OnDeviceConnected, Sub(d) changes.Enqueue("+" & d.Definition.SerialNumber)
        AddHandler server.OnDeviceDisconnected, Sub(d) changes.Enqueue("-" & d.Definition.SerialNumber)
        AddHandler server.OnDevicesChanged, Sub(c, d, all) changes.Enqueue(c.Length & "/" & d.Length & "/" & String.Join(",", all.Select(Function(x) x.Adresse)))
        Environment.SetEnvironmentVariable("NORSADEX_HID_BOARDS", "1:USB-REL4:A1;3:USB-REL4:A3;3:USB-REL16:B3")
        server.Start()
        Try
            Check(WaitFor(Function() changes.Count = 4), "connected and changed")
            Same("+A1 +A3 +B3 3/0/1,3,3", String.Join(" ", changes), "events")
            Same("USB-REL16", server.GetConnectedDevices().Last().Definition.ProductName, "product name")
            Check(server.GetDevice(1) IsNot Nothing AndAlso server.GetDevice(3) Is Nothing, "only the unique address gives a device")

            Environment.SetEnvironmentVariable("NORSADEX_HID_BOARDS", "3:USB-REL16:B3")
            Check(WaitFor(Function() changes.Count = 7), "disconnected and changed")
            Same("-A1 -A3 0/2/3", String.Join(" ", changes.Skip(4)), "events")
            Same("B3", server.GetDevice(3).Definition.SerialNumber, "the address left is unique")
        Finally
            server.Stop()
        End Try
    End Sub

    Public Sub RelayByteWrittenIsReadBack()
        Dim server = StartServer("5:USB-REL4:C5")
        server.ReadAllDevicesContinuously = True
        Dim lastRead As Byte = 255
        AddHandler server.OnRead, Sub(d, data) lastRead = data.RelaisCount1
        Try
            Check(WaitFor(Function() lastRead = 0), "first read")
            server.SEND_OUTPUT_STATUS_4(5, 9)
            Check(WaitFor(Function() lastRead = 9), "OnRead gives the relays written")
            Same(CByte(9), server.ReadFromDevice(5).RelaisCount1, "ReadFromDevice")
            server.HW_RESET(5)
            Same(CByte(0), server.ReadFromDevice(5).RelaisCount1, "the reset clears the relays")
        Finally
            server.Stop()
        End Try
    End Sub

    Public Sub WatchdogSwitchedOnAndOff()
        Dim server = StartServer("7:USB-REL32:D7")
        Try
            Check(WaitFor(Function() server.GetDevice(7) IsNot Nothing), "board found")
            server.TIMEOUT_INTERVAL_AND_CHANNEL_32(7, 30, 1, 2, 4, 8)
            Same(CByte(1), server.ReadFromDevice(7).Isttimeraktiviert, "watchdog on")
            server.TIMEOUT_DISABLE(7)
            Same(CByte(0), server.ReadFromDevice(7).Isttimeraktiviert, "watchdog off")
        Finally
            server.Stop()
        End Try
    End Sub

    Public Sub NoUniqueBoardAtTheAddressThrows()
        Dim server = StartServer("2:USB-REL4:E2;2:USB-REL4:F2")
        Try
            Check(WaitFor(Function() server.GetConnectedDevices().Length = 2), "boards found")
            For Each adresse In {2, 4}
                Try
                    server.SEND_OUTPUT_STATUS_4(adresse, 1)
                    Throw New Exception("no exception for adresse " & adresse)
                Catch ex As InvalidOperationException
                    Check(ex.Message.StartsWith("No device found at adresse " & adresse), ex.Message)
                End Try
            Next
        Finally
            server.Stop()
        End Try
    End Sub
End Module
