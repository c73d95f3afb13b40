''' <summary>
''' Drives a four-relay device through a NorsaDex.DeviceServer that polls all devices continuously
''' from form load until the form closes. When the device list changes, the address combo box is
''' refilled and duplicate addresses are flagged. Reads for the selected address refresh four
''' checkboxes. Button and checkbox clicks edit the shared bitmask SendeByte1 and send it to the
''' selected address. Server events reach the controls through Invoke.
''' </summary>
Public Class frmMain_USB_REL_4

    Private WithEvents YMcom As NorsaDex.DeviceServer

    Private SendeByte1 As Byte
    Private _closing As Boolean

    Private Sub TestForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        YMcom = New NorsaDex.DeviceServer

        YMcom.ReadAllDevicesInterval = 1
        YMcom.ReadAllDevicesContinuously = True
        YMcom.Start()
    End Sub

    Private Sub _server_OnChecked() Handles YMcom.OnChecked
    End Sub

    Private Sub _server_OnDeviceConnected(device As NorsaDex.Device) Handles YMcom.OnDeviceConnected
    End Sub

    Private Sub _server_OnDeviceDisconnected(device As NorsaDex.Device) Handles YMcom.OnDeviceDisconnected
    End Sub

    ''' <summary>
    ''' Invoke runs the body on the UI thread so the combo box and checkboxes can be touched from
    ''' the server callback.
    ''' </summary>
    Private Sub _server_OnRead(device As NorsaDex.Device, data As NorsaDex.ReadData) Handles YMcom.OnRead
        Me.Invoke(
            Sub()
                Dim index As Integer = ComboBox1.SelectedIndex
                Dim selectedValueString As String = ComboBox1.Text

                If index > -1 AndAlso Not String.IsNullOrEmpty(selectedValueString) Then
                    ' Only data from the device whose address matches the selected entry updates
                    ' the checkboxes.
                    If Convert.ToInt32(selectedValueString) = device.Adresse Then
                        _UpdateChechboxes(data)
                    End If
                End If
            End Sub
        )

    End Sub

    Private Sub _server_OnDevicesChanged(conntected As NorsaDex.Device(), disconnected As NorsaDex.Device(), devices As NorsaDex.Device()) Handles YMcom.OnDevicesChanged

        Dim _adressen As Integer() = devices.Select(Function(d) d.Adresse).ToArray()

        ' Groups the addresses and keeps keys that occur more than once, e.g. addresses 1, 2, 2
        ' give the list "2".
        Dim duplicateAddresses As List(Of String) = _adressen.GroupBy(Function(i) i).Where(Function(g) g.Count > 1).Select(Function(g) g.Key.ToString()).ToList()

        Me.Invoke(
            Sub()
            ' The old selection is captured before the list is cleared, so it can be restored if
            ' that address is still present.
            Dim selectedDevice As Integer = -1
            If ComboBox1.SelectedIndex > -1 Then
                selectedDevice = Convert.ToInt32(ComboBox1.Text)
            End If

            ComboBox1.Text = ""
            ComboBox1.Items.Clear()

            For Each _adresse In _adressen
                ComboBox1.Items.Add(_adresse.ToString)
            Next

            If selectedDevice > -1 AndAlso devices.Any(Function(d) d.Adresse = selectedDevice) Then
                ComboBox1.SelectedItem = selectedDevice.ToString
            End If

            ' With no devices, the warning label keeps whatever text it had before.
            If devices.Count > 0 Then

                If duplicateAddresses.Count > 0 Then
                    warningLabel.Text = "Duplicated Addressen: " & String.Join(", ", duplicateAddresses) & vbCrLf & "Writing and Reading is only possible for unique addresses"
                Else
                    warningLabel.Text = ""
                End If

            End If
        End Sub)


    End Sub

    Private Sub _UpdateChechboxes(ByVal readData As NorsaDex.ReadData)
        ' Syncing SendeByte1 with the device means the next checkbox click edits the device's
        ' current relay state. Bit i drives checkbox i, e.g. 5 (binary 0101) checks boxes 0 and 2.
        SendeByte1 = readData.RelaisCount1
        For i = 0 To 3
            ControlArray.myCheckBoxen1(i).Checked = ((readData.RelaisCount1 And (1 << i)) > 0)
        Next i
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex > -1 Then
            Dim definition As NorsaDex.Device = YMcom.GetDevice(Convert.ToInt32(ComboBox1.Text))
            If Not definition Is Nothing Then
                txtProduktName.Text = definition.Definition.ProductName
                txtSerialNr.Text = definition.Definition.SerialNumber
            End If
        End If
    End Sub

    Private Sub btnAllON_Click(sender As Object, e As EventArgs) Handles btnAllON.Click
        ' &HF sets the low four bits, one per relay.
        SendeByte1 = &HF
        SchaltZustandSenden()
    End Sub

    Private Sub btnAllOFF_Click(sender As Object, e As EventArgs) Handles btnAllOFF.Click
        SendeByte1 = 0
        SchaltZustandSenden()
    End Sub

    Private Sub Checkbox1_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click, CheckBox3.Click, CheckBox2.Click, Checkbox1.Click
        Dim MyCheckbox As CheckBox = sender
        ' Tag holds this relay's bit value: Or sets it and And Not clears it, e.g. 5 with Tag 2
        ' checked gives 7.
        If MyCheckbox.CheckState = CheckState.Checked Then
            SendeByte1 = SendeByte1 Or CByte(MyCheckbox.Tag)
        Else
            SendeByte1 = SendeByte1 And Not CByte(MyCheckbox.Tag)
        End If
        SchaltZustandSenden()
    End Sub

    Private Sub AboutBox_Click(sender As Object, e As EventArgs) Handles AboutBox.Click
        YMcom.CALL_ABOUT_BOX()
    End Sub
    Private Sub SchaltZustandSenden()
        Try
            ' CInt of an empty or non-numeric combo text throws, which is reported through
            ' WriteOutput like a send failure.
            YMcom.SEND_OUTPUT_STATUS_4(CInt(ComboBox1.Text), SendeByte1)

            WriteOutput.Text = "Succeeded"
        Catch ex As Exception
            WriteOutput.Text = "error or no device found by adresse/" & ex.Message
        End Try
    End Sub

    Private Sub TestForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' YMcom is Nothing if Load never ran.
        If Not YMcom Is Nothing Then
            YMcom.Stop()
        End If
    End Sub

End Class
