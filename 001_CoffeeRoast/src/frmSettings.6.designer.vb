Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents lblRoRYPlus As System.Windows.Forms.Label
    Friend WithEvents tbRoRYPlus As System.Windows.Forms.TrackBar
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents lblRoRYNeg As System.Windows.Forms.Label
    Friend WithEvents tbRoRyNeg As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents pDelta As System.Windows.Forms.Panel
    Friend WithEvents opCPM As System.Windows.Forms.RadioButton
    Friend WithEvents opDelta As System.Windows.Forms.RadioButton
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents pnlGasFanControl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbTempUnit As System.Windows.Forms.ComboBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents cmbDataPort As System.Windows.Forms.ComboBox
    Friend WithEvents lbldataPort As System.Windows.Forms.Label
    Friend WithEvents tbDrSp As System.Windows.Forms.TrackBar
    Friend WithEvents lblDrSp As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents cmdRemoveRule As CButton.CButton
    Friend WithEvents cmdEditRule As CButton.CButton
    Friend WithEvents cmdAddRule As CButton.CButton
    Friend WithEvents lstRules As System.Windows.Forms.ListView
    Friend WithEvents colActive As System.Windows.Forms.ColumnHeader
    Friend WithEvents colRuleName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colIfTemp As System.Windows.Forms.ColumnHeader
    Friend WithEvents colThen As System.Windows.Forms.ColumnHeader
    Friend WithEvents colAnd As System.Windows.Forms.ColumnHeader
    Friend WithEvents colThenSelect As System.Windows.Forms.ColumnHeader
    Friend WithEvents colFrom As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents cmbMaxAction As System.Windows.Forms.ComboBox
    Friend WithEvents lblMultiRule As System.Windows.Forms.Label
    Friend WithEvents LockMultiRule As System.Windows.Forms.PictureBox
    Friend WithEvents cmdResetRoaster As CButton.CButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmbSliderOrNumpicker As System.Windows.Forms.ComboBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
End Class
