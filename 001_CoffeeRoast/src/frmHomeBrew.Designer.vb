<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHomeBrew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHomeBrew))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numLoadTemp = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblFanFlow = New System.Windows.Forms.Label()
        Me.tbFan = New System.Windows.Forms.TrackBar()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbGas = New System.Windows.Forms.TrackBar()
        Me.lblGasFlow = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdStart = New CButton.CButton()
        Me.cmdCancel = New CButton.CButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblDSP = New System.Windows.Forms.Label()
        Me.tbDSP = New System.Windows.Forms.TrackBar()
        CType(Me.numLoadTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tbDSP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 9)
        Me.Label2.Name = My.Resources.Strings.Form151_Label2_Name
        Me.Label2.Size = New System.Drawing.Size(332, 46)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = My.Resources.Strings.STR_BREW_LOAD_INSTRUCTION
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 62)
        Me.Label1.Name = My.Resources.Strings.Form151_Label1_Name
        Me.Label1.Size = New System.Drawing.Size(142, 18)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = My.Resources.Strings.STR_BREW_LOAD_INSTRUCTION1
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numLoadTemp
        '
        Me.numLoadTemp.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLoadTemp.Location = New System.Drawing.Point(160, 60)
        Me.numLoadTemp.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.numLoadTemp.Minimum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.numLoadTemp.Name = My.Resources.Strings.Form151_num_LoadTemp_Name
        Me.numLoadTemp.Size = New System.Drawing.Size(66, 22)
        Me.numLoadTemp.TabIndex = 26
        Me.numLoadTemp.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(12, 109)
        Me.Label3.Name = My.Resources.Strings.Form151_Label3_Name
        Me.Label3.Size = New System.Drawing.Size(287, 18)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = My.Resources.Strings.STR_COFFEE_AUTO_PI_MODIFIER
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel12
        '
        Me.Panel12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel12.Controls.Add(Me.Label5)
        Me.Panel12.Controls.Add(Me.lblFanFlow)
        Me.Panel12.Controls.Add(Me.tbFan)
        Me.Panel12.Location = New System.Drawing.Point(33, 181)
        Me.Panel12.Name = My.Resources.Strings.Form151_Panel12_Name
        Me.Panel12.Size = New System.Drawing.Size(290, 33)
        Me.Panel12.TabIndex = 43
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 8)
        Me.Label5.Name = My.Resources.Strings.STR_FAN_SPEED_PERCENT_LBL_NAME
        Me.Label5.Size = New System.Drawing.Size(44, 19)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = My.Resources.Strings.STR_FAN_SPEED_PERCENT
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFanFlow
        '
        Me.lblFanFlow.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanFlow.Location = New System.Drawing.Point(230, 8)
        Me.lblFanFlow.Name = My.Resources.Strings.Form151_lblFanFlow_Name
        Me.lblFanFlow.Size = New System.Drawing.Size(53, 19)
        Me.lblFanFlow.TabIndex = 5
        Me.lblFanFlow.Text = My.Resources.Strings.STR_LITRES_PER_MINUTE
        Me.lblFanFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbFan
        '
        Me.tbFan.Location = New System.Drawing.Point(59, 7)
        Me.tbFan.Maximum = 100
        Me.tbFan.Name = My.Resources.Strings.Form151_tbFan_Name
        Me.tbFan.Size = New System.Drawing.Size(182, 45)
        Me.tbFan.TabIndex = 1
        Me.tbFan.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Panel11
        '
        Me.Panel11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.tbGas)
        Me.Panel11.Controls.Add(Me.lblGasFlow)
        Me.Panel11.Location = New System.Drawing.Point(33, 144)
        Me.Panel11.Name = My.Resources.Strings.Form151_Panel11_Name
        Me.Panel11.Size = New System.Drawing.Size(290, 33)
        Me.Panel11.TabIndex = 42
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 9)
        Me.Label4.Name = My.Resources.Strings.STR_BLOWER_PERCENT_LBL_NAME
        Me.Label4.Size = New System.Drawing.Size(45, 19)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = My.Resources.Strings.STR_BLOWER_PERCENT
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tbGas
        '
        Me.tbGas.Location = New System.Drawing.Point(59, 6)
        Me.tbGas.Maximum = 100
        Me.tbGas.Name = My.Resources.Strings.Form151_tbGas_Name
        Me.tbGas.Size = New System.Drawing.Size(182, 45)
        Me.tbGas.TabIndex = 0
        Me.tbGas.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lblGasFlow
        '
        Me.lblGasFlow.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGasFlow.Location = New System.Drawing.Point(232, 9)
        Me.lblGasFlow.Name = My.Resources.Strings.Form151_lblGasFlow_Name
        Me.lblGasFlow.Size = New System.Drawing.Size(52, 19)
        Me.lblGasFlow.TabIndex = 2
        Me.lblGasFlow.Text = My.Resources.Strings.STR_LITRES_PER_MINUTE
        Me.lblGasFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(232, 63)
        Me.Label6.Name = My.Resources.Strings.STR_KG_LBL_NAME
        Me.Label6.Size = New System.Drawing.Size(22, 18)
        Me.Label6.TabIndex = 44
        Me.Label6.Text = My.Resources.Strings.STR_KG
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdStart
        '
        Me.cmdStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdStart.ButtonTheme = CButton.CButton.Themes.Aqua_Button
        Me.cmdStart.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(51, 268)
        Me.cmdStart.Name = My.Resources.Strings.STR_START_BREW_LBL_NAME
        Me.cmdStart.Size = New System.Drawing.Size(103, 38)
        Me.cmdStart.TabIndex = 77
        Me.cmdStart.Text = My.Resources.Strings.STR_BEGIN_ROAST
        Me.cmdStart.ThemeColor = System.Drawing.Color.YellowGreen
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.Aqua_Button
        Me.cmdCancel.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(191, 268)
        Me.cmdCancel.Name = My.Resources.Strings.STR_CANCEL_LBL_NAME
        Me.cmdCancel.Size = New System.Drawing.Size(103, 38)
        Me.cmdCancel.TabIndex = 76
        Me.cmdCancel.Text = My.Resources.Strings.STR_BUTTON_CLOSE
        Me.cmdCancel.ThemeColor = System.Drawing.Color.IndianRed
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lblDSP)
        Me.Panel1.Controls.Add(Me.tbDSP)
        Me.Panel1.Location = New System.Drawing.Point(33, 218)
        Me.Panel1.Name = My.Resources.Strings.STR_DSP_PANEL_NAME
        Me.Panel1.Size = New System.Drawing.Size(290, 33)
        Me.Panel1.TabIndex = 78
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(2, 8)
        Me.Label7.Name = My.Resources.Strings.STR_PRE_DSP_LBL_NAME
        Me.Label7.Size = New System.Drawing.Size(48, 19)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = My.Resources.Strings.STR_PRE_DSP
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDSP
        '
        Me.lblDSP.Font = New System.Drawing.Font(My.Resources.Strings.Form151_Label2_Font, 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDSP.Location = New System.Drawing.Point(230, 8)
        Me.lblDSP.Name = My.Resources.Strings.STR_DSP_LBL_NAME
        Me.lblDSP.Size = New System.Drawing.Size(53, 19)
        Me.lblDSP.TabIndex = 5
        Me.lblDSP.Text = My.Resources.Strings.STR_LITRES_PER_MINUTE
        Me.lblDSP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbDSP
        '
        Me.tbDSP.Location = New System.Drawing.Point(59, 7)
        Me.tbDSP.Maximum = 100
        Me.tbDSP.Name = My.Resources.Strings.Form151_tbDSP_Name
        Me.tbDSP.Size = New System.Drawing.Size(182, 45)
        Me.tbDSP.TabIndex = 1
        Me.tbDSP.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'frmHomeBrew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(352, 318)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numLoadTemp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject(My.Resources.Strings.BLANK_IMAGE), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = My.Resources.Strings.Form151_Name
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = My.Resources.Strings.FORM151_TITLE
        CType(Me.numLoadTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.tbDSP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numLoadTemp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblFanFlow As System.Windows.Forms.Label
    Friend WithEvents tbFan As System.Windows.Forms.TrackBar
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbGas As System.Windows.Forms.TrackBar
    Friend WithEvents lblGasFlow As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdStart As CButton.CButton
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblDSP As System.Windows.Forms.Label
    Friend WithEvents tbDSP As System.Windows.Forms.TrackBar
End Class
