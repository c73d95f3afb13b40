Option Strict On
Option Explicit On


''' <summary>
''' Filled on first use of this module with the relay checkboxes of the form's default instance,
''' index 0 to 3 being relay 1 to 4.
''' </summary>
Module ControlArray
      Public myCheckBoxen1 As CheckBox() = New CheckBox() {frmMain_USB_REL_4.Checkbox1, frmMain_USB_REL_4.CheckBox2, frmMain_USB_REL_4.CheckBox3, frmMain_USB_REL_4.CheckBox4}
End Module
