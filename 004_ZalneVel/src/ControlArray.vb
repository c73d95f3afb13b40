' Groups the thirty-two checkboxes and four channel text boxes of the default frmMain_USB_REL_32
' instance into arrays, so other code can reach them by index instead of by name. The checkboxes
' are split into four consecutive blocks of eight.
Option Strict On
Option Explicit On


Module ControlArray
      ''' <summary>
      ''' Checkbox n lands in array (n-1)\8+1 at index (n-1) Mod 8, so CheckBox20 is
      ''' myCheckBoxen3(3).
      ''' </summary>
      Public myCheckBoxen1 As CheckBox() = New CheckBox() {frmMain_USB_REL_32.Checkbox1, frmMain_USB_REL_32.CheckBox2, frmMain_USB_REL_32.CheckBox3, frmMain_USB_REL_32.CheckBox4, frmMain_USB_REL_32.CheckBox5, frmMain_USB_REL_32.CheckBox6, frmMain_USB_REL_32.CheckBox7, frmMain_USB_REL_32.CheckBox8}
      Public myCheckBoxen2 As CheckBox() = New CheckBox() {frmMain_USB_REL_32.CheckBox9, frmMain_USB_REL_32.CheckBox10, frmMain_USB_REL_32.CheckBox11, frmMain_USB_REL_32.CheckBox12, frmMain_USB_REL_32.CheckBox13, frmMain_USB_REL_32.CheckBox14, frmMain_USB_REL_32.CheckBox15, frmMain_USB_REL_32.CheckBox16}
      Public myCheckBoxen3 As CheckBox() = New CheckBox() {frmMain_USB_REL_32.CheckBox17, frmMain_USB_REL_32.CheckBox18, frmMain_USB_REL_32.CheckBox19, frmMain_USB_REL_32.CheckBox20, frmMain_USB_REL_32.CheckBox21, frmMain_USB_REL_32.CheckBox22, frmMain_USB_REL_32.CheckBox23, frmMain_USB_REL_32.CheckBox24}
      Public myCheckBoxen4 As CheckBox() = New CheckBox() {frmMain_USB_REL_32.CheckBox25, frmMain_USB_REL_32.CheckBox26, frmMain_USB_REL_32.CheckBox27, frmMain_USB_REL_32.CheckBox28, frmMain_USB_REL_32.CheckBox29, frmMain_USB_REL_32.CheckBox30, frmMain_USB_REL_32.CheckBox31, frmMain_USB_REL_32.CheckBox32}
      ''' <summary>
      ''' Holds txtch1 to txtch4 at indices 0 to 3, one entry for each of the four checkbox arrays.
      ''' </summary>
      Public myChannel As TextBox() = New TextBox() {frmMain_USB_REL_32.txtch1, frmMain_USB_REL_32.txtch2, frmMain_USB_REL_32.txtch3, frmMain_USB_REL_32.txtch4}
End Module
