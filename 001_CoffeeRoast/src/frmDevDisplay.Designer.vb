<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDevDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDevDisplay))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdAbout = New CButton.CButton()
        Me.CButton1 = New CButton.CButton()
        Me.CButton2 = New CButton.CButton()
        Me.cmdMenuPointer = New CButton.CButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(37, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Device Display"
        '
        'cmdAbout
        '
        Me.cmdAbout.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAbout.BackColor = System.Drawing.Color.White
        Me.cmdAbout.ButtonTheme = CButton.CButton.Themes.Aurora
        Me.cmdAbout.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbout.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdAbout.Location = New System.Drawing.Point(28, 252)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(215, 43)
        Me.cmdAbout.TabIndex = 86
        Me.cmdAbout.Text = "About"
        Me.cmdAbout.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'CButton1
        '
        Me.CButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton1.Location = New System.Drawing.Point(28, 54)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(215, 55)
        Me.CButton1.TabIndex = 87
        Me.CButton1.Text = "Display Reports"
        '
        'CButton2
        '
        Me.CButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton2.Location = New System.Drawing.Point(28, 176)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(215, 55)
        Me.CButton2.TabIndex = 88
        Me.CButton2.Text = "Configure Hardware"
        '
        'cmdMenuPointer
        '
        Me.cmdMenuPointer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMenuPointer.Location = New System.Drawing.Point(28, 115)
        Me.cmdMenuPointer.Name = "cmdMenuPointer"
        Me.cmdMenuPointer.Size = New System.Drawing.Size(215, 55)
        Me.cmdMenuPointer.TabIndex = 89
        Me.cmdMenuPointer.Text = "Menu Pointer"
        '
        'frmDevDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(270, 305)
        Me.Controls.Add(Me.cmdMenuPointer)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDevDisplay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Device Display"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdAbout As CButton.CButton
    Friend WithEvents CButton1 As CButton.CButton
    Friend WithEvents CButton2 As CButton.CButton
    Friend WithEvents cmdMenuPointer As CButton.CButton
End Class
