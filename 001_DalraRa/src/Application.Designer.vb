Namespace My
    ''' <summary>
    ''' The program's start: its main window is the default instance of frmMain_USB_REL_4, whose
    ''' checkboxes ControlArray reads.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalraRa.frmMain_USB_REL_4
        End Sub
    End Class
End Namespace
