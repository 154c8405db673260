<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaveProfile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSaveProfile))
        Me.cmdCancel = New CButton.CButton()
        Me.cmdNewProfile = New CButton.CButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdCup = New CButton.CButton()
        Me.lockLabSweet = New System.Windows.Forms.PictureBox()
        CType(Me.lockLabSweet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.Flat
        Me.cmdCancel.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(51, 235)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(299, 58)
        Me.cmdCancel.TabIndex = 80
        Me.cmdCancel.Text = "Текущее окно"
        Me.cmdCancel.ThemeColor = System.Drawing.Color.IndianRed
        '
        'cmdNewProfile
        '
        Me.cmdNewProfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdNewProfile.ButtonTheme = CButton.CButton.Themes.Flat
        Me.cmdNewProfile.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNewProfile.ForeColor = System.Drawing.Color.DarkGray
        Me.cmdNewProfile.Location = New System.Drawing.Point(51, 61)
        Me.cmdNewProfile.Name = "cmdNewProfile"
        Me.cmdNewProfile.Size = New System.Drawing.Size(299, 62)
        Me.cmdNewProfile.TabIndex = 81
        Me.cmdNewProfile.Text = "Новый профиль"
        Me.cmdNewProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Trebuchet MS", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(26, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(338, 18)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Куда сохранять результаты обжарки?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdCup
        '
        Me.cmdCup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCup.ButtonTheme = CButton.CButton.Themes.Flat
        Me.cmdCup.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCup.ForeColor = System.Drawing.Color.DarkGray
        Me.cmdCup.Location = New System.Drawing.Point(51, 144)
        Me.cmdCup.Name = "cmdCup"
        Me.cmdCup.Size = New System.Drawing.Size(299, 62)
        Me.cmdCup.TabIndex = 82
        Me.cmdCup.Text = "К лучшему профилю"
        Me.cmdCup.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'lockLabSweet
        '
        Me.lockLabSweet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockLabSweet.Image = CType(resources.GetObject("lockLabSweet.Image"), System.Drawing.Image)
        Me.lockLabSweet.Location = New System.Drawing.Point(352, 162)
        Me.lockLabSweet.Name = "lockLabSweet"
        Me.lockLabSweet.Size = New System.Drawing.Size(33, 33)
        Me.lockLabSweet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockLabSweet.TabIndex = 123
        Me.lockLabSweet.TabStop = False
        Me.lockLabSweet.Visible = False
        '
        'frmSaveProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(390, 309)
        Me.Controls.Add(Me.cmdCup)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdNewProfile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lockLabSweet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSaveProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Выбор профиля"
        CType(Me.lockLabSweet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents cmdNewProfile As CButton.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdCup As CButton.CButton
    Friend WithEvents lockLabSweet As System.Windows.Forms.PictureBox
End Class
