Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents SS As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStatus2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents opBean As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCPMDelta As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblFlueMin As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblFlueTemp As System.Windows.Forms.Label
    Friend WithEvents opFlue As System.Windows.Forms.CheckBox
    Friend WithEvents lblExhtMin As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblExhaustTemp As System.Windows.Forms.Label
    Friend WithEvents opExht As System.Windows.Forms.CheckBox
    Friend WithEvents lblDrumMin As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblDrumTemp As System.Windows.Forms.Label
    Friend WithEvents opDrum As System.Windows.Forms.CheckBox
    Friend WithEvents lblBeanMin As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblBeanTemp As System.Windows.Forms.Label
    Friend WithEvents lblAmbientlbl As System.Windows.Forms.Label
    Friend WithEvents lblHumiditylbl As System.Windows.Forms.Label
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents tbFan As System.Windows.Forms.TrackBar
    Friend WithEvents lblGasFlow As System.Windows.Forms.Label
    Friend WithEvents tbGas As System.Windows.Forms.TrackBar
    Friend WithEvents lblControl As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblCurrentPlotPoint As System.Windows.Forms.Label
    Friend WithEvents OpGas As System.Windows.Forms.CheckBox
    Friend WithEvents lblFanFlow As System.Windows.Forms.Label
    Friend WithEvents opFan As System.Windows.Forms.CheckBox
    Friend WithEvents lblAmbient As System.Windows.Forms.Label
    Friend WithEvents lblHumidity As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents lblDumpTemp As System.Windows.Forms.Label
    Friend WithEvents lblLoadTemp As System.Windows.Forms.Label
    Friend WithEvents lblProfTime As System.Windows.Forms.Label
    Friend WithEvents lblBatchSize As System.Windows.Forms.Label
    Friend WithEvents lblProfName As System.Windows.Forms.Label
End Class
