Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblProfSelected As System.Windows.Forms.Label
    Friend WithEvents lblClearProf As System.Windows.Forms.Label
    Friend WithEvents lblLoadbeansNow As System.Windows.Forms.Label
    Friend WithEvents imList As System.Windows.Forms.ImageList
    Friend WithEvents lblTempcontrol As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStopRules As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tmrRoast As System.Windows.Forms.Timer
    Friend WithEvents tmrCmdCheck As System.Windows.Forms.Timer
    Friend WithEvents tmrTempControl As System.Windows.Forms.Timer
    Friend WithEvents tmrWriteProfile As System.Windows.Forms.Timer
    Friend WithEvents tmrFindPort As System.Windows.Forms.Timer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmdConnect As CButton.CButton
    Friend WithEvents cmdProfiles As CButton.CButton
    Friend WithEvents cmdSettings As CButton.CButton
    Friend WithEvents cmdAbout As CButton.CButton
    Friend WithEvents cmdHelp As CButton.CButton
    Friend WithEvents cmdStart As CButton.CButton
    Friend WithEvents cmd1stCrack As CButton.CButton
    Friend WithEvents cmd2ndCrack As CButton.CButton
    Friend WithEvents cmdEditProfile As CButton.CButton
    Friend WithEvents lblRoRMode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tmrCmdTimeout As System.Windows.Forms.Timer
    Friend WithEvents lblViewRules As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDevTComp2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblDevTComp1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
