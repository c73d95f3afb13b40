''' <summary>
''' The 4-relay program's window as its start makes it, on the Windows HID stand-in.
''' </summary>
Module FormTests
    Public Sub ListsBoardsAndSwitchesTheSelectedOne()
        Dim board = StartServer("1:USB-REL4:R4-1;3:USB-REL4:R4-3;3:USB-REL4:R4-4")
        Dim form = CType(StartedMainForm(DalraRa.My.MyProject.Application), DalraRa.frmMain_USB_REL_4)
        Check(form Is DalraRa.My.MyProject.Forms.frmMain_USB_REL_4, "the main form is the default instance")
        Try
            Check(WaitFor(Function() form.ComboBox1.Items.Count = 3), "boards listed")
            Same("1,3,3", String.Join(",", form.ComboBox1.Items.Cast(Of String)), "addresses")
            Check(form.warningLabel.Text.StartsWith("Duplicated Addressen: 3"), form.warningLabel.Text)

            ClickOn(form.CheckBox3)
            Check(form.WriteOutput.Text.StartsWith("error or no device found by adresse/"), "no board selected: " & form.WriteOutput.Text)

            form.ComboBox1.SelectedIndex = 0
            Same("USB-REL4 R4-1", form.txtProduktName.Text & " " & form.txtSerialNr.Text, "product name and serial number")
            WaitFor(Function() Not form.CheckBox3.Checked)
            ClickOn(form.CheckBox2)
            Same("Succeeded", form.WriteOutput.Text, "status")
            Same(CByte(2), board.ReadFromDevice(1).RelaisCount1, "relay 2 switched on the board")

            board.SEND_OUTPUT_STATUS_4(1, 8)
            Check(WaitFor(Function() form.CheckBox4.Checked AndAlso Not form.CheckBox2.Checked), "the read sets the checkboxes from the board")
        Finally
            form.Close()
            board.Stop()
        End Try
    End Sub
End Module
