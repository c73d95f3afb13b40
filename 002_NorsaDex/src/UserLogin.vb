''' <summary>
''' Edits user login entries through a shared YMTCPData instance, one slot at a time, with the slot
''' chosen in ComboBox1. Changing the selection clicks Button2, which clears the fields and requests
''' that slot's data. The reply comes back through the CallUSERFromDLLForm event, and Holen fills
''' the four text boxes from it. Saving sends the fields with the slot text, then moves to the next
''' slot, which reloads the form in turn.
''' </summary>
Public Class UserLogin

    Friend WithEvents DaltalinCom As YMTCPData = New YMTCPData()

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub btnSetNewData_Click(sender As Object, e As EventArgs) Handles btnSetNewData.Click
        DaltalinCom.SET_NEW_USER_LOGIN(txtNewFirstName.Text, txtNewLastName.Text, txtNewEmail.Text, txtNewPassword.Text, ComboBox1.Text)
        txtNewFirstName.Text = ""
        txtNewLastName.Text = ""
        txtNewEmail.Text = ""
        txtNewPassword.Text = ""
        ' Raising SelectedIndex fires SelectedIndexChanged and loads the next slot; at index 2 the
        ' selection stays put.
        If (ComboBox1.SelectedIndex = 2) = False Then
            ComboBox1.SelectedIndex = ComboBox1.SelectedIndex + 1
        End If
    End Sub

    Private Sub Holen(e As String) Handles DaltalinCom.CallUSERFromDLLForm
        ' Fields are taken by position, so "a|b|c|d" gives first name a and password d; fewer than
        ' four parts throws.
        Dim SearchString() As String = Split(e, "|")

        txtNewFirstName.Text = SearchString(0)
        txtNewLastName.Text = SearchString(1)
        txtNewEmail.Text = SearchString(2)
        txtNewPassword.Text = SearchString(3)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        txtNewFirstName.Text = ""
        txtNewLastName.Text = ""
        txtNewEmail.Text = ""
        txtNewPassword.Text = ""
        DaltalinCom.USER_Parameter_Abrufen(ComboBox1.Text)
    End Sub

    Private Sub UserLogin_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Moving the selection from -1 to 0 fires SelectedIndexChanged, so slot 0 loads on open.
        ComboBox1.SelectedIndex = 0
        ' A NewIP of "2" shows Label1 and disables saving and both deletes; any other value
        ' enables them.
        If DaltalinCom.NewIP = "2" Then
            Label1.Visible = True
            btnSetNewData.Enabled = False
            Button3.Enabled = False
            Button4.Enabled = False
        ElseIf DaltalinCom.NewIP <> "2" Then
            Label1.Visible = False
            btnSetNewData.Enabled = True
            Button3.Enabled = True
            Button4.Enabled = True
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Button2.PerformClick()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        DaltalinCom.DELETE_ALL_USER_LOGIN()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        DaltalinCom.DELETE_INDEX_USER(ComboBox1.Text)
    End Sub

End Class
