<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuPointer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuPointer))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMenu = New System.Windows.Forms.Label()
        Me.lblSubMenu = New System.Windows.Forms.Label()
        Me.chkOnTop = New System.Windows.Forms.CheckBox()
        Me.cmdLog = New CButton.CButton()
        Me.cmdClear = New CButton.CButton()
        Me.CButton1 = New CButton.CButton()
        Me.CButton2 = New CButton.CButton()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Menu Level"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(97, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Sub Menu Level"
        '
        'lblMenu
        '
        Me.lblMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMenu.Location = New System.Drawing.Point(6, 44)
        Me.lblMenu.Name = "lblMenu"
        Me.lblMenu.Size = New System.Drawing.Size(71, 45)
        Me.lblMenu.TabIndex = 2
        Me.lblMenu.Text = "0"
        Me.lblMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSubMenu
        '
        Me.lblSubMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubMenu.Location = New System.Drawing.Point(109, 44)
        Me.lblSubMenu.Name = "lblSubMenu"
        Me.lblSubMenu.Size = New System.Drawing.Size(71, 45)
        Me.lblSubMenu.TabIndex = 3
        Me.lblSubMenu.Text = "0"
        Me.lblSubMenu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkOnTop
        '
        Me.chkOnTop.AutoSize = True
        Me.chkOnTop.Location = New System.Drawing.Point(39, 5)
        Me.chkOnTop.Name = "chkOnTop"
        Me.chkOnTop.Size = New System.Drawing.Size(105, 17)
        Me.chkOnTop.TabIndex = 5
        Me.chkOnTop.Text = "Always on Top"
        Me.chkOnTop.UseVisualStyleBackColor = True
        '
        'cmdLog
        '
        Me.cmdLog.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdLog.ButtonTheme = CButton.CButton.Themes.Default
        Me.cmdLog.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLog.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdLog.Location = New System.Drawing.Point(9, 98)
        Me.cmdLog.Name = "cmdLog"
        Me.cmdLog.Size = New System.Drawing.Size(86, 23)
        Me.cmdLog.TabIndex = 6
        Me.cmdLog.Text = "Start Log"
        Me.cmdLog.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(230, Byte), Integer))
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClear.ButtonTheme = CButton.CButton.Themes.Default
        Me.cmdClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClear.Location = New System.Drawing.Point(108, 98)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(86, 23)
        Me.cmdClear.TabIndex = 7
        Me.cmdClear.Text = "Clear Log"
        Me.cmdClear.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(230, Byte), Integer))
        '
        'CButton1
        '
        Me.CButton1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CButton1.ButtonTheme = CButton.CButton.Themes.Default
        Me.CButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CButton1.Location = New System.Drawing.Point(9, 372)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(190, 23)
        Me.CButton1.TabIndex = 8
        Me.CButton1.Text = "Copy to Clipboard"
        Me.CButton1.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(230, Byte), Integer))
        '
        'CButton2
        '
        Me.CButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CButton2.ButtonTheme = CButton.CButton.Themes.Default
        Me.CButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CButton2.Location = New System.Drawing.Point(9, 402)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(190, 38)
        Me.CButton2.TabIndex = 9
        Me.CButton2.Text = "Close"
        Me.CButton2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'txtLog
        '
        Me.txtLog.Location = New System.Drawing.Point(14, 130)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLog.Size = New System.Drawing.Size(179, 236)
        Me.txtLog.TabIndex = 10
        '
        'frmMenuPointer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(211, 447)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdLog)
        Me.Controls.Add(Me.chkOnTop)
        Me.Controls.Add(Me.lblSubMenu)
        Me.Controls.Add(Me.lblMenu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMenuPointer"
        Me.Text = "Menu Pointer Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblMenu As System.Windows.Forms.Label
    Friend WithEvents lblSubMenu As System.Windows.Forms.Label
    Friend WithEvents chkOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents cmdLog As CButton.CButton
    Friend WithEvents cmdClear As CButton.CButton
    Friend WithEvents CButton1 As CButton.CButton
    Friend WithEvents CButton2 As CButton.CButton
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
End Class
