Partial Class frmProfiles
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmdAutoRun As CButton.CButton
    Friend WithEvents cmdUploadProfile As CButton.CButton
    Friend WithEvents cmdDLDevice As CButton.CButton
    Friend WithEvents cmdRoasterProfiles As CButton.CButton
    Friend WithEvents cmdCompare As CButton.CButton
    Friend WithEvents cmdClearCompare As CButton.CButton
    Friend WithEvents cmdAdvancedEdit As System.Windows.Forms.Button
    Friend WithEvents numDumpTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTU2 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents lblDevTime2 As System.Windows.Forms.Label
    Friend WithEvents lblDevTime1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkAdjustTime As System.Windows.Forms.CheckBox
    Friend WithEvents lblDevTimeC2 As System.Windows.Forms.Label
    Friend WithEvents lblDevTimeC1 As System.Windows.Forms.Label
    Friend WithEvents lblDevTDiff1 As System.Windows.Forms.Label
    Friend WithEvents lblDevTDiff2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblDevRoast2 As System.Windows.Forms.Label
    Friend WithEvents lblDevRoast1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblDevCrack2 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblDevCrack1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblDevCRoast1 As System.Windows.Forms.Label
    Friend WithEvents lblDevCRoast2 As System.Windows.Forms.Label
    Friend WithEvents lblDevTDiffRoast2 As System.Windows.Forms.Label
    Friend WithEvents lblDevCRoastComp1 As System.Windows.Forms.Label
    Friend WithEvents lblDevTDiffRoast1 As System.Windows.Forms.Label
    Friend WithEvents lblDevCRoastComp2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdFilter As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCompareFilter As System.Windows.Forms.PictureBox
    Friend WithEvents chkZoom As System.Windows.Forms.CheckBox
End Class
