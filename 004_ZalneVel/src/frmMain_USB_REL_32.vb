''' <summary>
''' Controls a 32-relay board through a device server. SendeBytes holds one byte per bank of eight
''' relays, and four rows of checkboxes mirror it. Reads from the board chosen in ComboBox1
''' overwrite SendeBytes and the checkboxes. Checkbox clicks and the all-on and all-off buttons
''' change SendeBytes and send all four bytes to that board through Senden. When the set of devices
''' changes, the address list is rebuilt and addresses shared by several boards are reported. Both
''' server handlers use Invoke before touching any control, and the server runs from form load until
''' closing.
''' </summary>
Public Class frmMain_USB_REL_32

    Private WithEvents YMcom As NorsaDex.DeviceServer

    ''' <summary>
    ''' One byte a bank of eight relays, bank 1 to 4; bit i is the bank's checkbox i + 1.
    ''' </summary>
    Private SendeBytes(3) As Byte
    ''' <summary>
    ''' The order of Banks must match SendeBytes: _UpdateCheckboxes goes by index, and
    ''' Checkbox_Click finds the bank by which array holds the clicked box.
    ''' </summary>
    Private Banks As CheckBox()()

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Banks = {ControlArray.myCheckBoxen1, ControlArray.myCheckBoxen2, ControlArray.myCheckBoxen3, ControlArray.myCheckBoxen4}
        ' Each checkbox gets one Click handler. Setting Checked from code in _UpdateCheckboxes
        ' therefore sends nothing back to the board.
        For Each MyCheckbox In Banks.SelectMany(Function(b) b)
            AddHandler MyCheckbox.Click, AddressOf Checkbox_Click
        Next

        YMcom = New NorsaDex.DeviceServer

        YMcom.ReadAllDevicesInterval = 1
        ' With continuous reading, OnRead keeps firing, so the checkboxes follow the board's
        ' actual relay state.
        YMcom.ReadAllDevicesContinuously = True
        YMcom.Start()
    End Sub

    Private Sub _server_OnRead(device As NorsaDex.Device, data As NorsaDex.ReadData) Handles YMcom.OnRead
        Me.Invoke(
            Sub()
                ' Only reads from the selected address are shown. With "3" selected, reads from
                ' device 5 are ignored. The index check comes first so that Convert never sees an
                ' empty selection.
                If ComboBox1.SelectedIndex > -1 AndAlso Not String.IsNullOrEmpty(ComboBox1.Text) AndAlso Convert.ToInt32(ComboBox1.Text) = device.Adresse Then
                    _UpdateCheckboxes(data)
                End If
            End Sub)
    End Sub

    Private Sub _server_OnDevicesChanged(conntected As NorsaDex.Device(), disconnected As NorsaDex.Device(), devices As NorsaDex.Device()) Handles YMcom.OnDevicesChanged
        Dim _adressen As Integer() = devices.Select(Function(d) d.Adresse).ToArray()
        ' For example, addresses 2, 5, 2 group into one key, 2, with count 2, giving duplicates
        ' "2".
        Dim duplicateAddresses As List(Of String) = _adressen.GroupBy(Function(i) i).Where(Function(g) g.Count > 1).Select(Function(g) g.Key.ToString()).ToList()

        Me.Invoke(
            Sub()
                ' The selection is restored only if that address is still connected.
                Dim selectedDevice As Integer = If(ComboBox1.SelectedIndex > -1, Convert.ToInt32(ComboBox1.Text), -1)
                ComboBox1.Text = ""
                ComboBox1.Items.Clear()
                ' The items are strings, so the selection is restored below by setting
                ' SelectedItem to a string.
                ComboBox1.Items.AddRange(_adressen.Select(Function(a) CObj(a.ToString)).ToArray())
                If selectedDevice > -1 AndAlso _adressen.Contains(selectedDevice) Then
                    ComboBox1.SelectedItem = selectedDevice.ToString
                End If

                If devices.Count > 0 Then
                    If duplicateAddresses.Count > 0 Then
                        warningLabel.Text = "Duplicated Addressen: " & String.Join(", ", duplicateAddresses) & vbCrLf & "Writing and Reading is only possible for unique addresses"
                    Else
                        warningLabel.Text = ""
                    End If
                End If
            End Sub)
    End Sub

    Private Sub _UpdateCheckboxes(ByVal readData As NorsaDex.ReadData)
        ' The read replaces SendeBytes, so the next click builds on the state the board reported
        ' rather than the last one sent.
        SendeBytes = {readData.RelaisCount1, readData.RelaisCount2, readData.RelaisCount3, readData.RelaisCount4}
        For bank = 0 To 3
            For i = 0 To 7
                ' For example, a bank byte of 5 (binary 101) checks boxes 1 and 3 of that bank.
                Banks(bank)(i).Checked = ((SendeBytes(bank) And (1 << i)) > 0)
            Next i
        Next bank
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedIndex > -1 Then
            Dim definition As NorsaDex.Device = YMcom.GetDevice(Convert.ToInt32(ComboBox1.Text))
            ' If no device has that address, the product and serial fields keep their old text.
            If Not definition Is Nothing Then
                txtProduktName.Text = definition.Definition.ProductName
                txtSerialNr.Text = definition.Definition.SerialNumber
            End If
        End If
    End Sub

    Private Sub btnAllON_Click(sender As Object, e As EventArgs) Handles btnAllON.Click
        ' &HFF sets all eight bits of each bank. The checkboxes catch up on the next read of the
        ' selected board.
        SendeBytes = {&HFF, &HFF, &HFF, &HFF}
        SchaltZustandSenden()
    End Sub

    Private Sub btnAllOFF_Click(sender As Object, e As EventArgs) Handles btnAllOFF.Click
        SendeBytes = {0, 0, 0, 0}
        SchaltZustandSenden()
    End Sub

    Private Sub Checkbox_Click(sender As Object, e As EventArgs)
        Dim MyCheckbox As CheckBox = sender
        Dim bank = Array.FindIndex(Banks, Function(b) b.Contains(MyCheckbox))
        ' The Tag is the relay's bit in its bank's byte.
        If MyCheckbox.CheckState = CheckState.Checked Then
            ' Or sets the bit and And Not clears it. With Tag 4, byte 1 becomes 5, and unchecking
            ' turns 5 back into 1.
            SendeBytes(bank) = SendeBytes(bank) Or CByte(MyCheckbox.Tag)
        Else
            SendeBytes(bank) = SendeBytes(bank) And Not CByte(MyCheckbox.Tag)
        End If
        ' All four bytes are sent, not just the bank that changed.
        SchaltZustandSenden()
    End Sub

    Private Sub AboutBox_Click(sender As Object, e As EventArgs) Handles AboutBox.Click
        YMcom.CALL_ABOUT_BOX()
    End Sub

    Private Sub SchaltZustandSenden()
        ' The lambda delays CInt until it runs inside Senden's Try, so a bad selection is reported
        ' rather than thrown.
        Senden(Sub() YMcom.SEND_OUTPUT_STATUS_32(CInt(ComboBox1.Text), SendeBytes(0), SendeBytes(1), SendeBytes(2), SendeBytes(3)))
    End Sub

    ''' <summary>
    ''' The watchdog switches off the relays of the channel bytes, one field a bank, when the board
    ''' hears nothing for the timeout.
    ''' </summary>
    Private Sub btnWatchdogON_Click(sender As Object, e As EventArgs) Handles btnWatchdogON.Click
        ' CByte throws for text that is not a number from 0 to 255, and Senden reports that error.
        Senden(Sub() YMcom.TIMEOUT_INTERVAL_AND_CHANNEL_32(CInt(ComboBox1.Text), CByte(txtTimeout.Text), CByte(ControlArray.myChannel(0).Text), CByte(ControlArray.myChannel(1).Text), CByte(ControlArray.myChannel(2).Text), CByte(ControlArray.myChannel(3).Text)))
    End Sub

    Private Sub btnWatchdogOFF_Click(sender As Object, e As EventArgs) Handles btnWatchdogOFF.Click
        Senden(Sub() YMcom.TIMEOUT_DISABLE(CInt(ComboBox1.Text)))
    End Sub

    ''' <summary>
    ''' Runs one call to the selected board and shows its outcome in the status text. CInt and CByte
    ''' fail on an empty selection or field, and the catch then shows the error.
    ''' </summary>
    Private Sub Senden(ByVal aufruf As Action)
        Try
            aufruf()
            WriteOutput.Text = "Succeeded"
        Catch ex As Exception
            WriteOutput.Text = "error or no device found by adresse/" & ex.Message
        End Try
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' YMcom is only created in frmMain_Load, so it is checked before Stop is called.
        If Not YMcom Is Nothing Then
            YMcom.Stop()
        End If
    End Sub

End Class
