<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEndRoast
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
        Me.cmdCancel = New CButton.CButton()
        Me.cmdBCD = New CButton.CButton()
        Me.lblName = New System.Windows.Forms.Label()
        Me.cmdCRS = New CButton.CButton()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.Aurora
        Me.cmdCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Location = New System.Drawing.Point(28, 231)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.ShowTextEffects = False
        Me.cmdCancel.Size = New System.Drawing.Size(302, 60)
        Me.cmdCancel.TabIndex = 87
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.ThemeColor = System.Drawing.Color.LightCoral
        '
        'cmdBCD
        '
        Me.cmdBCD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdBCD.ButtonTheme = CButton.CButton.Themes.Aurora
        Me.cmdBCD.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBCD.Location = New System.Drawing.Point(28, 65)
        Me.cmdBCD.Name = "cmdBCD"
        Me.cmdBCD.ShowTextEffects = False
        Me.cmdBCD.Size = New System.Drawing.Size(302, 60)
        Me.cmdBCD.TabIndex = 88
        Me.cmdBCD.Text = "Save Drift Data with Data Logging"
        Me.cmdBCD.ThemeColor = System.Drawing.Color.CornflowerBlue
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblName.Location = New System.Drawing.Point(7, 19)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(360, 16)
        Me.lblName.TabIndex = 89
        Me.lblName.Text = "How would you like to store this roast data ?"
        '
        'cmdCRS
        '
        Me.cmdCRS.BackColor = System.Drawing.Color.Transparent
        Me.cmdCRS.ButtonTheme = CButton.CButton.Themes.Aurora
        Me.cmdCRS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCRS.Location = New System.Drawing.Point(28, 145)
        Me.cmdCRS.Name = "cmdCRS"
        Me.cmdCRS.ShowTextEffects = False
        Me.cmdCRS.Size = New System.Drawing.Size(302, 60)
        Me.cmdCRS.TabIndex = 91
        Me.cmdCRS.Text = "Save Roast Data and Return to Main Screen"
        Me.cmdCRS.ThemeColor = System.Drawing.Color.CornflowerBlue
        '
        'frmEndRoast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(374, 308)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdCRS)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.cmdBCD)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEndRoast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Save Method"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents cmdBCD As CButton.CButton
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents cmdCRS As CButton.CButton
End Class
