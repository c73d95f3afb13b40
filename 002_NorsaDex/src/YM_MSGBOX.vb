''' <summary>
''' Dialog that asks its YMTCPData instance for message text on load, shows the latest line raised
''' in Label1, and closes on Button1.
''' </summary>
Friend Class YM_MSGBOX
    Friend WithEvents DaltalinMSGBOX As New YMTCPData()

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub YM_MSGBOX_Load(sender As Object, e As EventArgs) Handles Me.Load
        DaltalinMSGBOX.MSG_Parameter_Abrufen()
    End Sub
    Private Sub Holen(ZeileDaten As String) Handles DaltalinMSGBOX.CallMSGFromDLLForm
        Label1.Text = ZeileDaten
    End Sub
End Class
