Friend Class DeviceInterfaceClass
    ''' <summary>
    ''' The Windows device interface class of HID devices (GUID_DEVINTERFACE_HID).
    ''' </summary>
    Friend Shared ReadOnly HID As New Guid("4D1E55B2-F16F-11CF-88CB-001111000030")
End Class
