Partial Class frmProfiles
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblProfTitle As System.Windows.Forms.Label
    Friend WithEvents opFlue As System.Windows.Forms.CheckBox
    Friend WithEvents opExht As System.Windows.Forms.CheckBox
    Friend WithEvents opDrum As System.Windows.Forms.CheckBox
    Friend WithEvents opBean As System.Windows.Forms.CheckBox
    Friend WithEvents cmbProfiles As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents opGas As System.Windows.Forms.CheckBox
    Friend WithEvents opFan As System.Windows.Forms.CheckBox
    Friend WithEvents SSMain As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GBMain As System.Windows.Forms.GroupBox
    Friend WithEvents txtProfName As System.Windows.Forms.TextBox
    Friend WithEvents lblHumidity1 As System.Windows.Forms.Label
    Friend WithEvents lblAmbientTemp1 As System.Windows.Forms.Label
    Friend WithEvents lblDumpTemp1 As System.Windows.Forms.Label
    Friend WithEvents lblLoadTemp1 As System.Windows.Forms.Label
    Friend WithEvents lblProfTime1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblProfName As System.Windows.Forms.Label
    Friend WithEvents lblModified1 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentPlotPoint As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents radGas As System.Windows.Forms.RadioButton
    Friend WithEvents radFan As System.Windows.Forms.RadioButton
    Friend WithEvents lblProfTime As System.Windows.Forms.Label
    Friend WithEvents lblHumidity As System.Windows.Forms.Label
    Friend WithEvents lblAmbientTemp As System.Windows.Forms.Label
    Friend WithEvents lblModified As System.Windows.Forms.Label
    Friend WithEvents cmdCupProperties As System.Windows.Forms.Button
    Friend WithEvents txtBatchSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents chVisualEdit As System.Windows.Forms.CheckBox
    Friend WithEvents cmdUpdateVals As System.Windows.Forms.Button
    Friend WithEvents txtLoadTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTU1 As System.Windows.Forms.Label
    Friend WithEvents lblCompare As System.Windows.Forms.Label
    Friend WithEvents cmbCompare As System.Windows.Forms.ComboBox
    Friend WithEvents PB As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents cmdLoadProfile As CButton.CButton
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents cmdDeleteLocal As CButton.CButton
    Friend WithEvents cmdExport As CButton.CButton
End Class
