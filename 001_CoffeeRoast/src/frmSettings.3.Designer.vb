Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents max2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents fan2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gas2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents min2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents max4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents fan4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents gas4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents min4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents max3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents fan3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gas3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents min3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDefaults As CButton.CButton
    Friend WithEvents cmdApply As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents Device As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFan As System.Windows.Forms.Label
    Friend WithEvents tbFan As System.Windows.Forms.TrackBar
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblGas As System.Windows.Forms.Label
    Friend WithEvents tbGas As System.Windows.Forms.TrackBar
    Friend WithEvents Label38 As System.Windows.Forms.Label

End Class
