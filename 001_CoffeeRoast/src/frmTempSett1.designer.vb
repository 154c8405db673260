<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTempSett1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTempSett1))
        Me.lstRules = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.imList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.numDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chkEnableTemp = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmdUpdate = New CButton.CButton()
        Me.cmdClose = New CButton.CButton()
        Me.cmdRemoveRule = New CButton.CButton()
        Me.cmdEditRule = New CButton.CButton()
        Me.cmdAddRule = New CButton.CButton()
        Me.chkOnTop = New System.Windows.Forms.CheckBox()
        CType(Me.numDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstRules
        '
        Me.lstRules.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader7, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lstRules.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRules.FullRowSelect = True
        Me.lstRules.GridLines = True
        Me.lstRules.Location = New System.Drawing.Point(12, 143)
        Me.lstRules.Name = "lstRules"
        Me.lstRules.Size = New System.Drawing.Size(588, 243)
        Me.lstRules.SmallImageList = Me.imList
        Me.lstRules.TabIndex = 115
        Me.lstRules.UseCompatibleStateImageBehavior = False
        Me.lstRules.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "T Condition"
        Me.ColumnHeader1.Width = 79
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "From"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 70
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "To"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 74
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Gas"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 73
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Fan"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 71
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Drum speed"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 117
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Instances"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 67
        '
        'imList
        '
        Me.imList.ImageStream = CType(resources.GetObject("imList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imList.TransparentColor = System.Drawing.Color.Transparent
        Me.imList.Images.SetKeyName(0, "Icon1.ico")
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(245, 79)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 14)
        Me.Label36.TabIndex = 124
        Me.Label36.Text = "seconds"
        '
        'numDelay
        '
        Me.numDelay.Location = New System.Drawing.Point(193, 76)
        Me.numDelay.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.numDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDelay.Name = "numDelay"
        Me.numDelay.Size = New System.Drawing.Size(52, 20)
        Me.numDelay.TabIndex = 123
        Me.numDelay.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Maroon
        Me.Label35.Location = New System.Drawing.Point(14, 79)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(177, 14)
        Me.Label35.TabIndex = 122
        Me.Label35.Text = "Delay between value adjustments"
        '
        'chkEnableTemp
        '
        Me.chkEnableTemp.AutoSize = True
        Me.chkEnableTemp.ForeColor = System.Drawing.Color.Black
        Me.chkEnableTemp.Location = New System.Drawing.Point(17, 53)
        Me.chkEnableTemp.Name = "chkEnableTemp"
        Me.chkEnableTemp.Size = New System.Drawing.Size(157, 17)
        Me.chkEnableTemp.TabIndex = 121
        Me.chkEnableTemp.Text = "Enable Temperature Control"
        Me.chkEnableTemp.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(12, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(425, 31)
        Me.Label10.TabIndex = 120
        Me.Label10.Text = "The temperature control will adjust the gas, fan and drum speed to approximate th" & _
            "e desired temperature range in the setup below."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(14, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 15)
        Me.Label9.TabIndex = 119
        Me.Label9.Text = "Temperature Control"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 398)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 128
        Me.Label1.Text = "Continuous Roast"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(12, 394)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(27, 23)
        Me.Panel1.TabIndex = 127
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.White
        Me.cmdUpdate.ButtonTheme = CButton.CButton.Themes.Theme3
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdUpdate.Location = New System.Drawing.Point(419, 394)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(86, 29)
        Me.cmdUpdate.TabIndex = 126
        Me.cmdUpdate.Text = "Save"
        Me.cmdUpdate.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.Theme3
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClose.Location = New System.Drawing.Point(511, 394)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(86, 29)
        Me.cmdClose.TabIndex = 125
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdRemoveRule
        '
        Me.cmdRemoveRule.BackColor = System.Drawing.Color.White
        Me.cmdRemoveRule.ButtonTheme = CButton.CButton.Themes.Theme3
        Me.cmdRemoveRule.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdRemoveRule.Location = New System.Drawing.Point(506, 114)
        Me.cmdRemoveRule.Name = "cmdRemoveRule"
        Me.cmdRemoveRule.ShowTextEffects = False
        Me.cmdRemoveRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdRemoveRule.TabIndex = 118
        Me.cmdRemoveRule.Text = "- Remove Rule"
        Me.cmdRemoveRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdEditRule
        '
        Me.cmdEditRule.BackColor = System.Drawing.Color.White
        Me.cmdEditRule.ButtonTheme = CButton.CButton.Themes.Theme3
        Me.cmdEditRule.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdEditRule.Location = New System.Drawing.Point(405, 114)
        Me.cmdEditRule.Name = "cmdEditRule"
        Me.cmdEditRule.ShowTextEffects = False
        Me.cmdEditRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdEditRule.TabIndex = 117
        Me.cmdEditRule.Text = "- Edit Rule"
        Me.cmdEditRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdAddRule
        '
        Me.cmdAddRule.BackColor = System.Drawing.Color.White
        Me.cmdAddRule.ButtonTheme = CButton.CButton.Themes.Theme3
        Me.cmdAddRule.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdAddRule.Location = New System.Drawing.Point(304, 114)
        Me.cmdAddRule.Name = "cmdAddRule"
        Me.cmdAddRule.ShowTextEffects = False
        Me.cmdAddRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdAddRule.TabIndex = 116
        Me.cmdAddRule.Text = "+ Add Rule"
        Me.cmdAddRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'chkOnTop
        '
        Me.chkOnTop.AutoSize = True
        Me.chkOnTop.Checked = True
        Me.chkOnTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOnTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOnTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkOnTop.Location = New System.Drawing.Point(450, 11)
        Me.chkOnTop.Name = "chkOnTop"
        Me.chkOnTop.Size = New System.Drawing.Size(151, 26)
        Me.chkOnTop.TabIndex = 129
        Me.chkOnTop.Text = "always on top"
        Me.chkOnTop.UseVisualStyleBackColor = True
        '
        'frmTempSett1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(609, 434)
        Me.Controls.Add(Me.chkOnTop)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.numDelay)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.chkEnableTemp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmdRemoveRule)
        Me.Controls.Add(Me.cmdEditRule)
        Me.Controls.Add(Me.cmdAddRule)
        Me.Controls.Add(Me.lstRules)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(625, 473)
        Me.MinimumSize = New System.Drawing.Size(625, 144)
        Me.Name = "frmTemProfileRu"
        Me.Text = "Temperature profile with rules"
        CType(Me.numDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdRemoveRule As CButton.CButton
    Friend WithEvents cmdEditRule As CButton.CButton
    Friend WithEvents cmdAddRule As CButton.CButton
    Friend WithEvents lstRules As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents numDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents chkEnableTemp As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents imList As System.Windows.Forms.ImageList
    Friend WithEvents chkOnTop As System.Windows.Forms.CheckBox
End Class
