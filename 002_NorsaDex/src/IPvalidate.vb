' Reads a device's network settings and lets the user write new ones. On load, the form marks
' itself active on its YMTCPData object and asks it for the current parameters. The results arrive
' back through two events as pipe-separated strings: one fills the address fields and device
' labels, and the other sets a status text whose leading code picks the window layout. New
' settings are checked locally and passed on as text only when every field passes. Closing the
' form clears the active flag.
Imports System.Runtime.InteropServices
Imports System.Text
Public Class IPvalidate

    Friend WithEvents DaltalinCom As New YMTCPData

    Private Sub btnGetSetData_Click(sender As Object, e As EventArgs) Handles btnGetSetData.Click
        DaltalinCom.IP_Parameter_Abrufen()
    End Sub
    Private rx As New Text.RegularExpressions.Regex("^(?:(?:25[0-5]|2[0-4]\d|[01]\d\d|\d?\d)(?(?=\.?\d)\.)){4}$")

    Private Sub btnSetNewData_Click(sender As Object, e As EventArgs) Handles btnSetNewData.Click
        Label2.Text = ""
        Label2.Visible = False
        If rx.IsMatch(txtNewIP.Text) = False Then
            Label2.Visible = True
            Label2.Text = "The IP address is not in proper format!"
            txtNewIP.SelectAll()
            Exit Sub
        End If

        If rx.IsMatch(txtNewSubmaske.Text) = False Then
            Label2.Visible = True
            Label2.Text = "The Submaske is not in proper format!"
            txtNewSubmaske.SelectAll()
            Exit Sub
        End If

        If rx.IsMatch(txtNewGateway.Text) = False Then
            Label2.Visible = True
            Label2.Text = "The Gateway is not in proper format!"
            txtNewGateway.SelectAll()
            Exit Sub
        End If

        If txtNewPort.Text = "" Then
            Label2.Visible = True
            Label2.Text = "The Port field can not be empty"
            Exit Sub
        End If

        ' The key filter doesn't cover pasted text or the port that the device data filled in.
        Dim port As Integer
        ' NumberStyles.None allows digits only, so signs, spaces and values past Integer.MaxValue
        ' all fail here.
        If Not Integer.TryParse(txtNewPort.Text, Globalization.NumberStyles.None, Nothing, port) Then
            Label2.Visible = True
            Label2.Text = "Please enter only number"
            Exit Sub
        End If

        If port > 65535 Then
            Label2.Visible = True
            Label2.Text = "Valid port numbers are 0 to 65535"
            Exit Sub
        End If
        ' The port goes out as the typed text, not the parsed number.
        DaltalinCom.SET_NEW_IP_CONFIG(txtNewIP.Text, txtNewSubmaske.Text, txtNewGateway.Text, txtNewPort.Text)
    End Sub

    Private Sub txtNewPort_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNewPort.KeyPress
        Try
            Select Case Asc(e.KeyChar)
                ' 48 to 57 are the character codes of 0 to 9, and Keys.Back is 8, the backspace
                ' character.
                Case 48 To 57, Keys.Back
                    'Zahlen 0 bis 9 und die Backspace
                    'werden akzeptiert
                    Label2.Text = ""
                    Label2.Visible = False
                Case Else
                    'alle anderen Eingaben werden unterdrückt
                    e.Handled = True
                    Label2.Visible = True
                    Label2.Text = "Please enter only number"
            End Select
        Catch ex As Exception
            'Do Nothing
        End Try

    End Sub

    Private Sub IPvalidate_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        DaltalinCom.IPvalidate_Fenster_activ = False
    End Sub
    Private Sub IPvalidate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DaltalinCom.IPvalidate_Fenster_activ = True
        btnGetSetData.PerformClick()
        ' The button state depends on NewIP as it stands right after the fetch request returns.
        If DaltalinCom.NewIP = "2" Then
            btnSetNewData.Enabled = False
            Exit Sub
        Else
            If DaltalinCom.NewIP <> "2" Then btnSetNewData.Enabled = True
        End If
    End Sub
    Private Sub Holen1(ByVal myStringAusEVTENEX As String) Handles DaltalinCom.CallINFOFromDLLForm
        Dim MyArrayINFO = Split(myStringAusEVTENEX, "|")

        Label2.Text = ""
        Label2.Visible = False

        ' The first field is a status code. "GG" gives the tallest layout in green and "GR" a
        ' medium one in dark red, while anything else gives the shortest layout and leaves the
        ' colour unchanged. Button1 moves so it stays below the group box.
        Select Case MyArrayINFO(0)
            Case "GG"
                grbChangeData.Height = 220
                Button1.Top = 330
                Me.Size = New Size(355, 400)
                Label1.ForeColor = Color.Green
            Case "GR"
                grbChangeData.Height = 160
                Button1.Top = 270
                Me.Size = New Size(355, 340)
                Label1.ForeColor = Color.DarkRed
            Case Else
                Me.Size = New Size(355, 300)
                grbChangeData.Height = 120
                Button1.Top = 230
        End Select
        Label1.Text = MyArrayINFO(1)
    End Sub
    Private Sub Holen(ByVal myStringAusEVTENEX As String) Handles DaltalinCom.CallIPFromDLLForm
        ' Fields come in fixed order: IP, mask, gateway, port, serial number, MAC and device type,
        ' so the string needs at least seven parts.
        Dim MyArrayIP = Split(myStringAusEVTENEX, "|")
        txtNewIP.Text = MyArrayIP(0)
        txtNewSubmaske.Text = MyArrayIP(1)
        txtNewGateway.Text = MyArrayIP(2)
        txtNewPort.Text = MyArrayIP(3)
        lbDeviceSerialNo.Text = MyArrayIP(4)
        lbDeviceMAC.Text = MyArrayIP(5)
        lbDeviceType.Text = MyArrayIP(6)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
