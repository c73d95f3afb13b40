''' <summary>
''' The 32-relay program's window as its start makes it, on the Windows HID stand-in.
''' </summary>
Module FormTests
    Public Sub SwitchesABankAndTheWatchdog()
        ' The board answers at address 2, the value the combo box lists and every
        ' ReadFromDevice(2) below reads, and its product name and serial number come from the same
        ' string.
        Dim board = StartServer("2:USB-REL32:R32-2")
        Dim form = CType(StartedMainForm(ZalneVel.My.MyProject.Application), ZalneVel.frmMain_USB_REL_32)
        Try
            Check(WaitFor(Function() form.ComboBox1.Items.Count = 1), "board listed")
            ' Setting the index raises SelectedIndexChanged, which fills both text boxes from the
            ' server's device definition.
            form.ComboBox1.SelectedIndex = 0
            Same("USB-REL32 R32-2", form.txtProduktName.Text & " " & form.txtSerialNr.Text, "product name and serial number")

            ' Relay 20 is bank 3's fourth relay: bit 8 of the board's third byte.
            ClickOn(form.CheckBox20)
            Same("Succeeded", form.WriteOutput.Text, "status")
            Same("0 0 8 0", String.Join(" ", {board.ReadFromDevice(2)}.SelectMany(Function(r) {r.RelaisCount1, r.RelaisCount2, r.RelaisCount3, r.RelaisCount4})), "relay bytes")
            ' Byte three gets 16 (relay 21) and byte four 128 (relay 32), so the form's next read
            ' replaces its own bytes and clears relay 20.
            board.SEND_OUTPUT_STATUS_32(2, 0, 0, 16, 128)
            Check(WaitFor(Function() form.CheckBox21.Checked AndAlso form.CheckBox32.Checked AndAlso Not form.CheckBox20.Checked), "the read sets the checkboxes from the board")

            ' A one-second watchdog over relay 21 alone.
            form.txtTimeout.Text = "1"
            form.txtch1.Text = "0" : form.txtch2.Text = "0" : form.txtch3.Text = "16" : form.txtch4.Text = ""
            form.btnWatchdogON.PerformClick()
            ' CByte fails on the empty field inside Senden, whose catch only writes the error
            ' text, so the board's timer stays off.
            Check(form.WriteOutput.Text.StartsWith("error or no device found by adresse/"), "an empty channel field: " & form.WriteOutput.Text)
            Same(CByte(0), board.ReadFromDevice(2).Isttimeraktiviert, "watchdog still off")
            form.txtch4.Text = "0"
            form.btnWatchdogON.PerformClick()
            Same("Succeeded", form.WriteOutput.Text, "status")
            Same(CByte(1), board.ReadFromDevice(2).Isttimeraktiviert, "watchdog on")
            ' No send follows for the one-second timeout, so the board clears relay 21 while relay
            ' 32 stays on.
            Check(WaitFor(Function() Not form.CheckBox21.Checked AndAlso form.CheckBox32.Checked), "the watchdog switched off its channel's relay")
            form.btnWatchdogOFF.PerformClick()
            Same(CByte(0), board.ReadFromDevice(2).Isttimeraktiviert, "watchdog off")
        Finally
            ' Closing raises FormClosing, which stops the form's server before the board stops.
            form.Close()
            board.Stop()
        End Try
    End Sub
End Module
