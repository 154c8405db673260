<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelp))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdClose = New CButton.CButton
        Me.cmdRoaster = New CButton.CButton
        Me.cmdDatalogger = New CButton.CButton
        Me.cmdCSManual = New CButton.CButton
        Me.cmdPhantom = New CButton.CButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(31, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(393, 47)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Find what you're looking for - in PDF!"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.Theme2
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(140, 302)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(151, 44)
        Me.cmdClose.TabIndex = 76
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.IndianRed
        '
        'cmdRoaster
        '
        Me.cmdRoaster.BackColor = System.Drawing.Color.Transparent
        Me.cmdRoaster.ButtonTheme = CButton.CButton.Themes.Theme2
        Me.cmdRoaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRoaster.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdRoaster.Location = New System.Drawing.Point(57, 130)
        Me.cmdRoaster.Name = "cmdRoaster"
        Me.cmdRoaster.Size = New System.Drawing.Size(323, 48)
        Me.cmdRoaster.TabIndex = 75
        Me.cmdRoaster.Text = "Coffee Roast Manual"
        Me.cmdRoaster.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(215, Byte), Integer))
        '
        'cmdDatalogger
        '
        Me.cmdDatalogger.BackColor = System.Drawing.Color.Transparent
        Me.cmdDatalogger.ButtonTheme = CButton.CButton.Themes.Theme2
        Me.cmdDatalogger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDatalogger.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDatalogger.Location = New System.Drawing.Point(57, 184)
        Me.cmdDatalogger.Name = "cmdDatalogger"
        Me.cmdDatalogger.Size = New System.Drawing.Size(323, 48)
        Me.cmdDatalogger.TabIndex = 73
        Me.cmdDatalogger.Text = "Datalogger Manual"
        Me.cmdDatalogger.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(215, Byte), Integer))
        '
        'cmdCSManual
        '
        Me.cmdCSManual.BackColor = System.Drawing.Color.Transparent
        Me.cmdCSManual.ButtonTheme = CButton.CButton.Themes.Theme2
        Me.cmdCSManual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCSManual.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdCSManual.Location = New System.Drawing.Point(57, 76)
        Me.cmdCSManual.Name = "cmdCSManual"
        Me.cmdCSManual.Size = New System.Drawing.Size(323, 48)
        Me.cmdCSManual.TabIndex = 72
        Me.cmdCSManual.Text = "Coffee Server (CS) Manual"
        Me.cmdCSManual.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(215, Byte), Integer))
        '
        'cmdPhantom
        '
        Me.cmdPhantom.BackColor = System.Drawing.Color.Transparent
        Me.cmdPhantom.ButtonTheme = CButton.CButton.Themes.Theme2
        Me.cmdPhantom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPhantom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdPhantom.Location = New System.Drawing.Point(57, 238)
        Me.cmdPhantom.Name = "cmdPhantom"
        Me.cmdPhantom.Size = New System.Drawing.Size(323, 48)
        Me.cmdPhantom.TabIndex = 77
        Me.cmdPhantom.Text = "Phantom Usb Manual"
        Me.cmdPhantom.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(117, Byte), Integer), CType(CType(215, Byte), Integer))
        '
        'frmHelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(436, 351)
        Me.Controls.Add(Me.cmdPhantom)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdRoaster)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdDatalogger)
        Me.Controls.Add(Me.cmdCSManual)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdCSManual As CButton.CButton
    Friend WithEvents cmdDatalogger As CButton.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdRoaster As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdPhantom As CButton.CButton
End Class
