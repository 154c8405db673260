<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPowerSwitch
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPowerSwitch))
        Me.pbMain = New System.Windows.Forms.PictureBox()
        Me.picOn = New System.Windows.Forms.PictureBox()
        Me.picOff = New System.Windows.Forms.PictureBox()
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbMain
        '
        Me.pbMain.BackColor = System.Drawing.Color.White
        Me.pbMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbMain.Image = CType(resources.GetObject("pbMain.Image"), System.Drawing.Image)
        Me.pbMain.Location = New System.Drawing.Point(0, 0)
        Me.pbMain.Name = "pbMain"
        Me.pbMain.Size = New System.Drawing.Size(109, 106)
        Me.pbMain.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbMain.TabIndex = 0
        Me.pbMain.TabStop = False
        '
        'picOn
        '
        Me.picOn.Image = CType(resources.GetObject("picOn.Image"), System.Drawing.Image)
        Me.picOn.Location = New System.Drawing.Point(3, 3)
        Me.picOn.Name = "picOn"
        Me.picOn.Size = New System.Drawing.Size(58, 49)
        Me.picOn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOn.TabIndex = 1
        Me.picOn.TabStop = False
        Me.picOn.Visible = False
        '
        'picOff
        '
        Me.picOff.Image = CType(resources.GetObject("picOff.Image"), System.Drawing.Image)
        Me.picOff.Location = New System.Drawing.Point(30, 35)
        Me.picOff.Name = "picOff"
        Me.picOff.Size = New System.Drawing.Size(58, 49)
        Me.picOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOff.TabIndex = 2
        Me.picOff.TabStop = False
        Me.picOff.Visible = False
        '
        'ucPowerSwitch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.picOff)
        Me.Controls.Add(Me.picOn)
        Me.Controls.Add(Me.pbMain)
        Me.Name = "ucPowerSwitch"
        Me.Size = New System.Drawing.Size(109, 106)
        CType(Me.pbMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbMain As System.Windows.Forms.PictureBox
    Friend WithEvents picOn As System.Windows.Forms.PictureBox
    Friend WithEvents picOff As System.Windows.Forms.PictureBox

End Class
