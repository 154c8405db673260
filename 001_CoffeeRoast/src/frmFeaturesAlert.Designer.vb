<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeaturesAlert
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeaturesAlert))
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.pbShield = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdCancel = New CButton.CButton()
        Me.cmdSignin = New CButton.CButton()
        CType(Me.pbShield, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.ForeColor = System.Drawing.Color.MediumBlue
        Me.lblInfo.Location = New System.Drawing.Point(27, 9)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(313, 15)
        Me.lblInfo.TabIndex = 0
        Me.lblInfo.Text = "ADVANCED FEATURES AVAILABLE TO LICENSED USERS"
        '
        'pbShield
        '
        Me.pbShield.Image = CType(resources.GetObject("pbShield.Image"), System.Drawing.Image)
        Me.pbShield.Location = New System.Drawing.Point(131, 127)
        Me.pbShield.Name = "pbShield"
        Me.pbShield.Size = New System.Drawing.Size(85, 85)
        Me.pbShield.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbShield.TabIndex = 1
        Me.pbShield.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 85)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.DarkBlue
        Me.cmdCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdCancel.Location = New System.Drawing.Point(197, 226)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(157, 40)
        Me.cmdCancel.TabIndex = 74
        Me.cmdCancel.Text = "CANCEL"
        Me.cmdCancel.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(230, Byte), Integer))
        '
        'cmdSignin
        '
        Me.cmdSignin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSignin.ButtonTheme = CButton.CButton.Themes.DarkBlue
        Me.cmdSignin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSignin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdSignin.Location = New System.Drawing.Point(15, 226)
        Me.cmdSignin.Name = "cmdSignin"
        Me.cmdSignin.Size = New System.Drawing.Size(157, 40)
        Me.cmdSignin.TabIndex = 73
        Me.cmdSignin.Text = "SIGN IN"
        Me.cmdSignin.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(230, Byte), Integer))
        '
        'frmFeaturesAlert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(366, 284)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSignin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pbShield)
        Me.Controls.Add(Me.lblInfo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFeaturesAlert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "TRACK Roast - Alert!"
        CType(Me.pbShield, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents pbShield As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents cmdSignin As CButton.CButton
End Class
