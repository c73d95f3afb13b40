Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' The Ethernet dialogs on the stand-in board of stubs/ethernet-board, which App.config names.
''' </summary>
Module EthernetDialogTests
    ''' <summary>
    ''' One request straight to the board, to look behind the dialogs or to flip its DIP switch 2.
    ''' </summary>
    Private Function Board(request As String) As String()
        Using client As New TcpClient("127.0.0.1", 5025)
            Dim bytes = Text.Encoding.UTF8.GetBytes(request & vbLf)
            client.GetStream().Write(bytes, 0, bytes.Length)
            Return New StreamReader(client.GetStream()).ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>
    ''' Runs the action, closing each YM_MSGBOX it opens; gives their texts.
    ''' </summary>
    Private Function MessageBoxesOf(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "YM_MSGBOX").ToList()
                        texts.Add(Find(Of Label)(box, "Label1").Text)
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    Private Function Opened(Of T As {Form, New})() As T
        Dim form As New T
        form.Show()
        Return form
    End Function

    Public Sub IPvalidateShowsTheBoardsSettings()
        Dim form = Opened(Of IPvalidate)()
        Dim shown = {"txtNewIP", "txtNewSubmaske", "txtNewGateway", "txtNewPort", "lbDeviceSerialNo", "lbDeviceMAC", "lbDeviceType"}.Select(Function(n) Find(Of Control)(form, n).Text)
        Same(Board("IP")(1), "IP|" & String.Join("|", shown), "fields")
        Same("The device data can be changed.", Find(Of Label)(form, "Label1").Text, "info")
        Check(Find(Of Button)(form, "btnSetNewData").Enabled, "set button enabled")
    End Sub

    Public Sub NewIPSettingsAreSavedAndFetchedAgain()
        Dim form = Opened(Of IPvalidate)()
        Find(Of TextBox)(form, "txtNewIP").Text = "192.168.7.7"
        Find(Of TextBox)(form, "txtNewPort").Text = "6000"
        Same("The new IP settings are stored.", String.Join("/", MessageBoxesOf(Sub() Find(Of Button)(form, "btnSetNewData").PerformClick())), "message box")
        Dim again = Opened(Of IPvalidate)()
        Same("192.168.7.7:6000", Find(Of TextBox)(again, "txtNewIP").Text & ":" & Find(Of TextBox)(again, "txtNewPort").Text, "fetched again")
    End Sub

    Public Sub MalformedSettingsShowTheirErrorAndSendNothing()
        Dim before = Board("IP")(1)
        For Each c In {({"txtNewIP", "192.168.1.300", "The IP address is not in proper format!"}),
                       ({"txtNewSubmaske", "255.255.0", "The Submaske is not in proper format!"}),
                       ({"txtNewGateway", "gateway", "The Gateway is not in proper format!"}),
                       ({"txtNewPort", "", "The Port field can not be empty"}),
                       ({"txtNewPort", "70000", "Valid port numbers are 0 to 65535"}),
                       ({"txtNewPort", "80a", "Please enter only number"})}
            Dim form = Opened(Of IPvalidate)()
            Find(Of TextBox)(form, c(0)).Text = c(1)
            Same(0, MessageBoxesOf(Sub() Find(Of Button)(form, "btnSetNewData").PerformClick()).Count, "nothing sent for " & c(1))
            Same(c(2), Find(Of Label)(form, "Label2").Text, "error")
            form.Dispose()
        Next
        Same(before, Board("IP")(1), "the board's settings")

        Dim typed As New KeyPressEventArgs("x"c)
        Dim dialog = Opened(Of IPvalidate)()
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Find(Of TextBox)(dialog, "txtNewPort"), {typed})
        Check(typed.Handled, "a letter is kept out of the port field")
        Same("Please enter only number", Find(Of Label)(dialog, "Label2").Text, "error")
    End Sub

    Public Sub UserLoginSetsFetchesAndDeletesASlot()
        Dim form = Opened(Of UserLogin)()
        Dim slot = Find(Of ComboBox)(form, "ComboBox1")
        Dim fields = {"txtNewFirstName", "txtNewLastName", "txtNewEmail", "txtNewPassword"}.Select(Function(n) Find(Of TextBox)(form, n)).ToArray()
        slot.SelectedIndex = 1
        fields(0).Text = "Ada" : fields(1).Text = "Lovelace" : fields(2).Text = "ada@example.org" : fields(3).Text = "1815"
        Same("User 2 is stored.", String.Join("/", MessageBoxesOf(Sub() Find(Of Button)(form, "btnSetNewData").PerformClick())), "message box")
        Same("3", slot.Text, "moved on to the next slot")

        slot.SelectedIndex = 1
        Same("Ada|Lovelace|ada@example.org|1815", String.Join("|", fields.Select(Function(f) f.Text)), "slot 2 fetched")
        Same("User 2 is deleted.", String.Join("/", MessageBoxesOf(Sub() Find(Of Button)(form, "Button3").PerformClick())), "message box")
        Find(Of Button)(form, "Button2").PerformClick()
        Same("|||", String.Join("|", fields.Select(Function(f) f.Text)), "slot 2 empty")
    End Sub

    Public Sub WriteProtectionDisablesTheSetButtons()
        Board("DIP2|1")
        Try
            Dim ip = Opened(Of IPvalidate)()
            Check(Not Find(Of Button)(ip, "btnSetNewData").Enabled, "IPvalidate's set button disabled")
            Dim users = Opened(Of UserLogin)()
            Check({"btnSetNewData", "Button3", "Button4"}.All(Function(n) Not Find(Of Button)(users, n).Enabled), "UserLogin's set and delete buttons disabled")
            Check(Find(Of Label)(users, "Label1").Visible, "the write protection note")
        Finally
            Board("DIP2|0")
        End Try
    End Sub
End Module
