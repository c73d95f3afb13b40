Namespace My
    ''' <summary>
    ''' The program's start: its main window is the default instance of frmMain_USB_REL_32, whose
    ''' checkboxes and channel fields ControlArray reads.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZalneVel.frmMain_USB_REL_32
        End Sub
    End Class
End Namespace
