<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRule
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
        Me.P1 = New System.Windows.Forms.Panel()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.inst1 = New System.Windows.Forms.NumericUpDown()
        Me.max1 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fan1 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.gas1 = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.min1 = New System.Windows.Forms.NumericUpDown()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.P1.SuspendLayout()
        CType(Me.inst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1.Controls.Add(Me.lbl1)
        Me.P1.Controls.Add(Me.Label1)
        Me.P1.Controls.Add(Me.inst1)
        Me.P1.Controls.Add(Me.max1)
        Me.P1.Controls.Add(Me.Label11)
        Me.P1.Controls.Add(Me.fan1)
        Me.P1.Controls.Add(Me.Label17)
        Me.P1.Controls.Add(Me.Label18)
        Me.P1.Controls.Add(Me.gas1)
        Me.P1.Controls.Add(Me.Label19)
        Me.P1.Controls.Add(Me.Label20)
        Me.P1.Controls.Add(Me.min1)
        Me.P1.Controls.Add(Me.chk1)
        Me.P1.Controls.Add(Me.Label2)
        Me.P1.Location = New System.Drawing.Point(3, 3)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(598, 28)
        Me.P1.TabIndex = 90
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Location = New System.Drawing.Point(531, 6)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(63, 15)
        Me.lbl1.TabIndex = 96
        Me.lbl1.Text = "Wait time"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(437, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Instant"
        '
        'inst1
        '
        Me.inst1.Location = New System.Drawing.Point(485, 3)
        Me.inst1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst1.Name = "inst1"
        Me.inst1.Size = New System.Drawing.Size(43, 20)
        Me.inst1.TabIndex = 5
        '
        'max1
        '
        Me.max1.Location = New System.Drawing.Point(195, 3)
        Me.max1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max1.Name = "max1"
        Me.max1.Size = New System.Drawing.Size(52, 20)
        Me.max1.TabIndex = 2
        Me.max1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(175, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 15)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "To"
        '
        'fan1
        '
        Me.fan1.Location = New System.Drawing.Point(375, 2)
        Me.fan1.Name = "fan1"
        Me.fan1.Size = New System.Drawing.Size(44, 20)
        Me.fan1.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(346, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 15)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "Fan"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(418, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 15)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "%"
        '
        'gas1
        '
        Me.gas1.Location = New System.Drawing.Point(284, 3)
        Me.gas1.Name = "gas1"
        Me.gas1.Size = New System.Drawing.Size(44, 20)
        Me.gas1.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(254, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 15)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = "Gas"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(328, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 15)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "%"
        '
        'min1
        '
        Me.min1.Location = New System.Drawing.Point(120, 3)
        Me.min1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(52, 20)
        Me.min1.TabIndex = 1
        Me.min1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.ForeColor = System.Drawing.Color.Black
        Me.chk1.Location = New System.Drawing.Point(36, 5)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(77, 17)
        Me.chk1.TabIndex = 0
        Me.chk1.Text = "Setpoint"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(-3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 19)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = "R1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.P1)
        Me.Name = "ucRule"
        Me.Size = New System.Drawing.Size(604, 34)
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.inst1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents P1 As System.Windows.Forms.Panel
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents inst1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents fan1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents gas1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents min1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
