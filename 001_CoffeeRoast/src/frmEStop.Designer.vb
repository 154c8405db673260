<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEStop
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEStop))
        Me.pbEStop = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdStart = New CButton.CButton()
        Me.GBMain = New System.Windows.Forms.GroupBox()
        Me.cmdClearCoolingTray = New CButton.CButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.cmdClose3 = New CButton.CButton()
        Me.cmdOpen3 = New CButton.CButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmdClose2 = New CButton.CButton()
        Me.cmdOpen2 = New CButton.CButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdClose1 = New CButton.CButton()
        Me.cmdOpen1 = New CButton.CButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.pbEStop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBMain.SuspendLayout()
        Me.SuspendLayout()
        'pbEStop
        Me.pbEStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbEStop.Image = CType(resources.GetObject("pbEStop.Image"), System.Drawing.Image)
        Me.pbEStop.Location = New System.Drawing.Point(12, 12)
        Me.pbEStop.Name = "pbEStop"
        Me.pbEStop.Size = New System.Drawing.Size(76, 76)
        Me.pbEStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbEStop.TabIndex = 76
        Me.pbEStop.TabStop = False
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(99, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(240, 18)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "ROASTER EMERGENCY STOP"
        'cmdStart
        Me.cmdStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdStart.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(130, 408)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(124, 38)
        Me.cmdStart.TabIndex = 79
        Me.cmdStart.Text = "START"
        Me.cmdStart.ThemeColor = System.Drawing.Color.YellowGreen
        'GBMain
        Me.GBMain.Controls.Add(Me.cmdClearCoolingTray)
        Me.GBMain.Controls.Add(Me.Label7)
        Me.GBMain.Controls.Add(Me.lblInfo)
        Me.GBMain.Controls.Add(Me.cmdClose3)
        Me.GBMain.Controls.Add(Me.cmdOpen3)
        Me.GBMain.Controls.Add(Me.Label5)
        Me.GBMain.Controls.Add(Me.cmdClose2)
        Me.GBMain.Controls.Add(Me.cmdOpen2)
        Me.GBMain.Controls.Add(Me.Label4)
        Me.GBMain.Controls.Add(Me.cmdClose1)
        Me.GBMain.Controls.Add(Me.cmdOpen1)
        Me.GBMain.Controls.Add(Me.Label2)
        Me.GBMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBMain.ForeColor = System.Drawing.Color.Navy
        Me.GBMain.Location = New System.Drawing.Point(12, 108)
        Me.GBMain.Name = "GBMain"
        Me.GBMain.Size = New System.Drawing.Size(361, 290)
        Me.GBMain.TabIndex = 81
        Me.GBMain.TabStop = False
        Me.GBMain.Text = "Resume roasting!"
        'cmdClearCoolingTray
        Me.cmdClearCoolingTray.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClearCoolingTray.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClearCoolingTray.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdClearCoolingTray.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearCoolingTray.ForeColor = System.Drawing.Color.Black
        Me.cmdClearCoolingTray.Location = New System.Drawing.Point(179, 242)
        Me.cmdClearCoolingTray.Name = "cmdClearCoolingTray"
        Me.cmdClearCoolingTray.Size = New System.Drawing.Size(176, 28)
        Me.cmdClearCoolingTray.TabIndex = 90
        Me.cmdClearCoolingTray.Text = "CLEAR DATA IMMEDIATELY!"
        Me.cmdClearCoolingTray.ThemeColor = System.Drawing.Color.YellowGreen
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 18)
        Me.Label7.TabIndex = 89
        Me.Label7.Text = "FORCE CLEAR TO:"
        'lblInfo
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.DimGray
        Me.lblInfo.Location = New System.Drawing.Point(19, 128)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(142, 34)
        Me.lblInfo.TabIndex = 88
        Me.lblInfo.Text = "Please resume roaster power:"
        'cmdClose3
        Me.cmdClose3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose3.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdClose3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose3.ForeColor = System.Drawing.Color.Black
        Me.cmdClose3.Location = New System.Drawing.Point(272, 178)
        Me.cmdClose3.Name = "cmdClose3"
        Me.cmdClose3.Size = New System.Drawing.Size(82, 28)
        Me.cmdClose3.TabIndex = 87
        Me.cmdClose3.Text = "CLOSE"
        Me.cmdClose3.ThemeColor = System.Drawing.Color.SandyBrown
        'cmdOpen3
        Me.cmdOpen3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOpen3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOpen3.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdOpen3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpen3.ForeColor = System.Drawing.Color.Black
        Me.cmdOpen3.Location = New System.Drawing.Point(178, 178)
        Me.cmdOpen3.Name = "cmdOpen3"
        Me.cmdOpen3.Size = New System.Drawing.Size(82, 28)
        Me.cmdOpen3.TabIndex = 86
        Me.cmdOpen3.Text = "OPEN"
        Me.cmdOpen3.ThemeColor = System.Drawing.Color.Khaki
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(46, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(99, 18)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "TRAY DRAIN"
        'cmdClose2
        Me.cmdClose2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose2.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdClose2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose2.ForeColor = System.Drawing.Color.Black
        Me.cmdClose2.Location = New System.Drawing.Point(272, 105)
        Me.cmdClose2.Name = "cmdClose2"
        Me.cmdClose2.Size = New System.Drawing.Size(82, 28)
        Me.cmdClose2.TabIndex = 84
        Me.cmdClose2.Text = "CLOSE"
        Me.cmdClose2.ThemeColor = System.Drawing.Color.SandyBrown
        'cmdOpen2
        Me.cmdOpen2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOpen2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOpen2.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdOpen2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpen2.ForeColor = System.Drawing.Color.Black
        Me.cmdOpen2.Location = New System.Drawing.Point(178, 105)
        Me.cmdOpen2.Name = "cmdOpen2"
        Me.cmdOpen2.Size = New System.Drawing.Size(82, 28)
        Me.cmdOpen2.TabIndex = 83
        Me.cmdOpen2.Text = "OPEN"
        Me.cmdOpen2.ThemeColor = System.Drawing.Color.Khaki
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(56, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 18)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "ROAST BIN"
        'cmdClose1
        Me.cmdClose1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose1.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdClose1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose1.ForeColor = System.Drawing.Color.Black
        Me.cmdClose1.Location = New System.Drawing.Point(272, 37)
        Me.cmdClose1.Name = "cmdClose1"
        Me.cmdClose1.Size = New System.Drawing.Size(82, 28)
        Me.cmdClose1.TabIndex = 81
        Me.cmdClose1.Text = "CLOSE"
        Me.cmdClose1.ThemeColor = System.Drawing.Color.SandyBrown
        'cmdOpen1
        Me.cmdOpen1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOpen1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOpen1.ButtonTheme = CButton.CButton.Themes.Orange
        Me.cmdOpen1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOpen1.ForeColor = System.Drawing.Color.Black
        Me.cmdOpen1.Location = New System.Drawing.Point(178, 37)
        Me.cmdOpen1.Name = "cmdOpen1"
        Me.cmdOpen1.Size = New System.Drawing.Size(82, 28)
        Me.cmdOpen1.TabIndex = 80
        Me.cmdOpen1.Text = "OPEN"
        Me.cmdOpen1.ThemeColor = System.Drawing.Color.Khaki
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(41, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 18)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "ROAST TRAY"
        'Label3
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(99, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 30)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "LOADING SHUTE EMERGENCY STOP"
        'Label6
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(12, 348)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(361, 30)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "CLEAR BOTH COOLING AND ROAST TRAY AND FORCE CLEAR TO CONTINUE CONNECTION WITH ROA" & _
    "STER!"
        'frmEStop
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(385, 452)
        Me.ControlBox = False
        Me.Controls.Add(Me.GBMain)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbEStop)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEStop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "EMERGENCY STOP !!!"
        CType(Me.pbEStop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBMain.ResumeLayout(False)
        Me.GBMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbEStop As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdStart As CButton.CButton
    Friend WithEvents GBMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents cmdClose3 As CButton.CButton
    Friend WithEvents cmdOpen3 As CButton.CButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmdClose2 As CButton.CButton
    Friend WithEvents cmdOpen2 As CButton.CButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdClose1 As CButton.CButton
    Friend WithEvents cmdOpen1 As CButton.CButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdClearCoolingTray As CButton.CButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
