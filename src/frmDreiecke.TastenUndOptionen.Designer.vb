Partial Class frmDreiecke
    Inherits System.Windows.Forms.Form

    Friend WithEvents btOben As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents btUnten As System.Windows.Forms.Button
    Friend WithEvents btRechts As System.Windows.Forms.Button
    Friend WithEvents btLinks As System.Windows.Forms.Button
    Friend WithEvents btPlus As System.Windows.Forms.Button
    Friend WithEvents btMinus As System.Windows.Forms.Button
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblNewColor As System.Windows.Forms.Label
    Friend WithEvents btNormal As System.Windows.Forms.Button
    Friend WithEvents btSchriftfarbe As System.Windows.Forms.Button
    Friend WithEvents lblReg As System.Windows.Forms.Label
    Friend WithEvents cbMSC As System.Windows.Forms.CheckBox
    Friend WithEvents cbMSB As System.Windows.Forms.CheckBox
    Friend WithEvents cbMSA As System.Windows.Forms.CheckBox
    Friend WithEvents lblColMS As System.Windows.Forms.Label
    Friend WithEvents btStart As System.Windows.Forms.Button
    Friend WithEvents btGut As System.Windows.Forms.Button
    Friend WithEvents btSchlecht As System.Windows.Forms.Button
    Friend WithEvents btHelp As System.Windows.Forms.Button
    Friend WithEvents btColorReset As System.Windows.Forms.Button
    Friend WithEvents btBackground As System.Windows.Forms.Button
    Friend WithEvents btClear As System.Windows.Forms.Button
    Friend WithEvents cbEinheit As System.Windows.Forms.ComboBox
    Friend WithEvents txtShiftY As System.Windows.Forms.TextBox
    Friend WithEvents txtShiftX As System.Windows.Forms.TextBox
    Friend WithEvents cbShift As System.Windows.Forms.CheckBox
    Friend WithEvents ob2 As System.Windows.Forms.RadioButton
    Friend WithEvents ob1 As System.Windows.Forms.RadioButton
    Friend WithEvents lblVariante As System.Windows.Forms.Label
    Friend WithEvents cbSHB As System.Windows.Forms.CheckBox
    Friend WithEvents cbSHA As System.Windows.Forms.CheckBox
    Friend WithEvents cbRI As System.Windows.Forms.CheckBox
    Friend WithEvents cbRU As System.Windows.Forms.CheckBox
    Friend WithEvents cbWHC As System.Windows.Forms.CheckBox
    Friend WithEvents cbWHB As System.Windows.Forms.CheckBox
    Friend WithEvents cbWHA As System.Windows.Forms.CheckBox
    Friend WithEvents cbHC As System.Windows.Forms.CheckBox
    Friend WithEvents cbHB As System.Windows.Forms.CheckBox
    Friend WithEvents cbHA As System.Windows.Forms.CheckBox
    Friend WithEvents lbl23 As System.Windows.Forms.Label
    Friend WithEvents lbl22 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents txtSHC As System.Windows.Forms.TextBox
    Friend WithEvents cbSHC As System.Windows.Forms.CheckBox
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents txtSHB As System.Windows.Forms.TextBox
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents txtSHA As System.Windows.Forms.TextBox
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents txtWHC As System.Windows.Forms.TextBox

End Class
