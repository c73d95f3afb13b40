Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

''' <summary>
''' The 4-relay program's window as its start makes it, on the Windows HID stand-in.
''' </summary>
Module FormTests
    ''' <summary>
    ''' A user's click: the checkbox toggles and raises Click.
    ''' </summary>
    Private Sub ClickOn(box As CheckBox)
        GetType(CheckBox).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Public Sub ListsBoardsAndSwitchesTheSelectedOne()
        Environment.SetEnvironmentVariable("NORSADEX_HID_BOARDS", "1:USB-REL4:R4-1;3:USB-REL4:R4-3;3:USB-REL4:R4-4")
        Dim app = DalraRa.My.MyProject.Application
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), DalraRa.frmMain_USB_REL_4)
        Check(form Is DalraRa.My.MyProject.Forms.frmMain_USB_REL_4, "the main form is the default instance")
        Dim board As New DeviceServer With {.ReadAllDevicesInterval = 20}
        board.Start()
        form.Show()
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
