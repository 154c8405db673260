<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddEditRule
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
        Dim ColorPack1 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack2 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack3 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient1 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient2 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddEditRule))
        Dim ColorPack4 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack5 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack6 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient3 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient4 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorPack7 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack8 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack9 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient5 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient6 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorPack10 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack11 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack12 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack13 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient7 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient8 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorPack14 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack15 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack16 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient9 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient10 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorPack17 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack18 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorPack19 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient11 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient12 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.numDrum = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.numInstances = New System.Windows.Forms.NumericUpDown()
        Me.numTo = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.numFan = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.numGas = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.numFrom = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblT1 = New System.Windows.Forms.Label()
        Me.lblT2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdCancel = New CButton.CButton()
        Me.cmdOK = New CButton.CButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblDeg1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblcvbGas = New System.Windows.Forms.Label()
        Me.lblGas = New System.Windows.Forms.NumericUpDown()
        Me.lblFan = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDrSp = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblInstances = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxval = New System.Windows.Forms.NumericUpDown()
        Me.lblMinval = New System.Windows.Forms.NumericUpDown()
        Me.lblDeg = New System.Windows.Forms.Label()
        Me.tbRangeMax = New CSTrackBar.gTrackBar()
        Me.tbInstances = New CSTrackBar.gTrackBar()
        Me.tbFan = New CSTrackBar.gTrackBar()
        Me.tbGas = New CSTrackBar.gTrackBar()
        Me.tbDSpeed = New CSTrackBar.gTrackBar()
        Me.tbRangeMin = New CSTrackBar.gTrackBar()
        Me.chkEnabled = New Coffee_Roast.ucPowerSwitch()
        Me.lockDSP = New System.Windows.Forms.PictureBox()
        CType(Me.numDrum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInstances, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDrSp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInstances, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMaxval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMinval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockDSP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Location = New System.Drawing.Point(1160, 132)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(33, 15)
        Me.Label91.TabIndex = 99
        Me.Label91.Text = "Drum"
        '
        'numDrum
        '
        Me.numDrum.Location = New System.Drawing.Point(1117, 130)
        Me.numDrum.Name = "numDrum"
        Me.numDrum.Size = New System.Drawing.Size(44, 20)
        Me.numDrum.TabIndex = 97
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(9, 281)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(74, 14)
        Me.Label90.TabIndex = 98
        Me.Label90.Text = "Drum Speed"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(898, 194)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(63, 15)
        Me.Label83.TabIndex = 96
        Me.Label83.Text = "Instances"
        '
        'numInstances
        '
        Me.numInstances.Location = New System.Drawing.Point(852, 191)
        Me.numInstances.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numInstances.Name = "numInstances"
        Me.numInstances.Size = New System.Drawing.Size(43, 20)
        Me.numInstances.TabIndex = 5
        '
        'numTo
        '
        Me.numTo.Location = New System.Drawing.Point(959, 61)
        Me.numTo.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numTo.Name = "numTo"
        Me.numTo.Size = New System.Drawing.Size(52, 20)
        Me.numTo.TabIndex = 2
        Me.numTo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(922, 63)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(28, 15)
        Me.Label85.TabIndex = 77
        Me.Label85.Text = "Fan"
        '
        'numFan
        '
        Me.numFan.Location = New System.Drawing.Point(968, 130)
        Me.numFan.Name = "numFan"
        Me.numFan.Size = New System.Drawing.Size(44, 20)
        Me.numFan.TabIndex = 4
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(23, 187)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(63, 29)
        Me.Label86.TabIndex = 74
        Me.Label86.Text = "Drum"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(1011, 132)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(16, 15)
        Me.Label87.TabIndex = 76
        Me.Label87.Text = "Cv"
        '
        'numGas
        '
        Me.numGas.Location = New System.Drawing.Point(873, 130)
        Me.numGas.Name = "numGas"
        Me.numGas.Size = New System.Drawing.Size(44, 20)
        Me.numGas.TabIndex = 3
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(21, 127)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(65, 29)
        Me.Label88.TabIndex = 71
        Me.Label88.Text = "Power"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(917, 133)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 15)
        Me.Label89.TabIndex = 73
        Me.Label89.Text = "Cv"
        '
        'numFrom
        '
        Me.numFrom.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFrom.Location = New System.Drawing.Point(845, 61)
        Me.numFrom.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numFrom.Name = "numFrom"
        Me.numFrom.Size = New System.Drawing.Size(52, 21)
        Me.numFrom.TabIndex = 1
        Me.numFrom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(840, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 15)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Apply this From/To range:"
        '
        'lblT1
        '
        Me.lblT1.AutoSize = True
        Me.lblT1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT1.ForeColor = System.Drawing.Color.Black
        Me.lblT1.Location = New System.Drawing.Point(898, 63)
        Me.lblT1.Name = "lblT1"
        Me.lblT1.Size = New System.Drawing.Size(18, 15)
        Me.lblT1.TabIndex = 101
        Me.lblT1.Text = "°C"
        '
        'lblT2
        '
        Me.lblT2.AutoSize = True
        Me.lblT2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblT2.ForeColor = System.Drawing.Color.Black
        Me.lblT2.Location = New System.Drawing.Point(1011, 63)
        Me.lblT2.Name = "lblT2"
        Me.lblT2.Size = New System.Drawing.Size(18, 15)
        Me.lblT2.TabIndex = 102
        Me.lblT2.Text = "°C"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(844, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 15)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "Use these settings to control:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(846, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(352, 15)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Values are in relation to the list of roast instances below."
        '
        'cmdCancel
        '
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.clear
        Me.cmdCancel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.ForeColor = System.Drawing.Color.Black
        Me.cmdCancel.Location = New System.Drawing.Point(405, 407)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(171, 52)
        Me.cmdCancel.TabIndex = 105
        Me.cmdCancel.Text = "Close Without Adding New Rule"
        Me.cmdCancel.ThemeColor = System.Drawing.Color.IndianRed
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdOK.ButtonTheme = CButton.CButton.Themes.clear
        Me.cmdOK.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.Color.Black
        Me.cmdOK.Location = New System.Drawing.Point(176, 407)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(171, 52)
        Me.cmdOK.TabIndex = 106
        Me.cmdOK.Text = "Accept New Rule"
        Me.cmdOK.ThemeColor = System.Drawing.Color.YellowGreen
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 254)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 29)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "SubDrive"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(173, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 29)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "IF Temp"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(423, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 41)
        Me.Label8.TabIndex = 138
        Me.Label8.Text = "¬"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDeg1
        '
        Me.lblDeg1.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeg1.ForeColor = System.Drawing.Color.DimGray
        Me.lblDeg1.Location = New System.Drawing.Point(570, 8)
        Me.lblDeg1.Name = "lblDeg1"
        Me.lblDeg1.Size = New System.Drawing.Size(54, 41)
        Me.lblDeg1.TabIndex = 139
        Me.lblDeg1.Text = "°C"
        Me.lblDeg1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(15, 323)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 29)
        Me.Label10.TabIndex = 141
        Me.Label10.Text = "Repeat"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(16, 352)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(62, 14)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Instances"
        '
        'lblcvbGas
        '
        Me.lblcvbGas.AutoSize = True
        Me.lblcvbGas.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcvbGas.ForeColor = System.Drawing.Color.DimGray
        Me.lblcvbGas.Location = New System.Drawing.Point(719, 120)
        Me.lblcvbGas.Name = "lblcvbGas"
        Me.lblcvbGas.Size = New System.Drawing.Size(49, 41)
        Me.lblcvbGas.TabIndex = 143
        Me.lblcvbGas.Text = "Cv"
        Me.lblcvbGas.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblGas
        '
        Me.lblGas.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblGas.ForeColor = System.Drawing.Color.DimGray
        Me.lblGas.Location = New System.Drawing.Point(645, 116)
        Me.lblGas.Name = "lblGas"
        Me.lblGas.Size = New System.Drawing.Size(79, 48)
        Me.lblGas.TabIndex = 148
        Me.lblGas.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'lblFan
        '
        Me.lblFan.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblFan.ForeColor = System.Drawing.Color.DimGray
        Me.lblFan.Location = New System.Drawing.Point(645, 182)
        Me.lblFan.Name = "lblFan"
        Me.lblFan.Size = New System.Drawing.Size(79, 48)
        Me.lblFan.TabIndex = 150
        Me.lblFan.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(719, 186)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 41)
        Me.Label5.TabIndex = 149
        Me.Label5.Text = "Cv"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDrSp
        '
        Me.lblDrSp.Enabled = False
        Me.lblDrSp.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblDrSp.ForeColor = System.Drawing.Color.DimGray
        Me.lblDrSp.Location = New System.Drawing.Point(645, 245)
        Me.lblDrSp.Name = "lblDrSp"
        Me.lblDrSp.Size = New System.Drawing.Size(79, 48)
        Me.lblDrSp.TabIndex = 152
        Me.lblDrSp.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(719, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 41)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "Cv"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInstances
        '
        Me.lblInstances.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblInstances.ForeColor = System.Drawing.Color.DimGray
        Me.lblInstances.Location = New System.Drawing.Point(645, 312)
        Me.lblInstances.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.lblInstances.Name = "lblInstances"
        Me.lblInstances.Size = New System.Drawing.Size(79, 48)
        Me.lblInstances.TabIndex = 153
        Me.lblInstances.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblMaxval
        '
        Me.lblMaxval.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaxval.ForeColor = System.Drawing.Color.DimGray
        Me.lblMaxval.Location = New System.Drawing.Point(470, 5)
        Me.lblMaxval.Maximum = New Decimal(New Integer() {270, 0, 0, 0})
        Me.lblMaxval.Name = "lblMaxval"
        Me.lblMaxval.Size = New System.Drawing.Size(94, 48)
        Me.lblMaxval.TabIndex = 154
        Me.lblMaxval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblMinval
        '
        Me.lblMinval.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblMinval.ForeColor = System.Drawing.Color.DimGray
        Me.lblMinval.Location = New System.Drawing.Point(272, 5)
        Me.lblMinval.Maximum = New Decimal(New Integer() {270, 0, 0, 0})
        Me.lblMinval.Name = "lblMinval"
        Me.lblMinval.Size = New System.Drawing.Size(95, 48)
        Me.lblMinval.TabIndex = 156
        Me.lblMinval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblDeg
        '
        Me.lblDeg.Font = New System.Drawing.Font("Segoe UI", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeg.ForeColor = System.Drawing.Color.DimGray
        Me.lblDeg.Location = New System.Drawing.Point(371, 8)
        Me.lblDeg.Name = "lblDeg"
        Me.lblDeg.Size = New System.Drawing.Size(54, 41)
        Me.lblDeg.TabIndex = 155
        Me.lblDeg.Text = "°C"
        Me.lblDeg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbRangeMax
        '
        Me.tbRangeMax.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbRangeMax.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMax.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMax.BackColor = System.Drawing.Color.Transparent
        Me.tbRangeMax.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        Me.tbRangeMax.ChangeLarge = 5
        ColorPack1.Border = System.Drawing.Color.Teal
        ColorPack1.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack1.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMax.ColorDown = ColorPack1
        ColorPack2.Border = System.Drawing.Color.Teal
        ColorPack2.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack2.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMax.ColorHover = ColorPack2
        ColorPack3.Border = System.Drawing.Color.Teal
        ColorPack3.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack3.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMax.ColorUp = ColorPack3
        Me.tbRangeMax.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRangeMax.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbRangeMax.Label = ""
        Me.tbRangeMax.Location = New System.Drawing.Point(439, 58)
        Me.tbRangeMax.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbRangeMax.MaxValue = 270
        Me.tbRangeMax.Name = "tbRangeMax"
        Me.tbRangeMax.ShowFocus = False
        Me.tbRangeMax.Size = New System.Drawing.Size(329, 45)
        Me.tbRangeMax.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbRangeMax.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient1.ColorA = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(220, Byte), Integer))
        ColorLinearGradient1.ColorB = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.tbRangeMax.SliderColorHigh = ColorLinearGradient1
        ColorLinearGradient2.ColorA = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(165, Byte), Integer))
        ColorLinearGradient2.ColorB = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.tbRangeMax.SliderColorLow = ColorLinearGradient2
        Me.tbRangeMax.SliderImage = CType(ComponentResourceManager.GetObject("tbRangeMax.SliderImage"), System.Drawing.Bitmap)
        Me.tbRangeMax.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbRangeMax.SliderWidthHigh = 10.0!
        Me.tbRangeMax.SliderWidthLow = 10.0!
        Me.tbRangeMax.TabIndex = 147
        Me.tbRangeMax.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMax.TickThickness = 2.0!
        Me.tbRangeMax.Value = 151
        Me.tbRangeMax.ValueAdjusted = 151.0!
        Me.tbRangeMax.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbRangeMax.ValueStrFormat = "0"
        '
        'tbInstances
        '
        Me.tbInstances.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbInstances.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbInstances.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbInstances.BackColor = System.Drawing.Color.Transparent
        Me.tbInstances.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        ColorPack4.Border = System.Drawing.Color.Teal
        ColorPack4.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack4.Highlight = System.Drawing.Color.Cyan
        Me.tbInstances.ColorDown = ColorPack4
        ColorPack5.Border = System.Drawing.Color.Teal
        ColorPack5.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack5.Highlight = System.Drawing.Color.Cyan
        Me.tbInstances.ColorHover = ColorPack5
        ColorPack6.Border = System.Drawing.Color.Teal
        ColorPack6.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack6.Highlight = System.Drawing.Color.Cyan
        Me.tbInstances.ColorUp = ColorPack6
        Me.tbInstances.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbInstances.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbInstances.Label = "Instances"
        Me.tbInstances.Location = New System.Drawing.Point(102, 316)
        Me.tbInstances.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbInstances.MaxValue = 10
        Me.tbInstances.Name = "tbInstances"
        Me.tbInstances.ShowFocus = False
        Me.tbInstances.Size = New System.Drawing.Size(531, 45)
        Me.tbInstances.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbInstances.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient3.ColorA = System.Drawing.Color.LightCoral
        ColorLinearGradient3.ColorB = System.Drawing.Color.IndianRed
        Me.tbInstances.SliderColorHigh = ColorLinearGradient3
        ColorLinearGradient4.ColorA = System.Drawing.Color.IndianRed
        ColorLinearGradient4.ColorB = System.Drawing.Color.LightCoral
        Me.tbInstances.SliderColorLow = ColorLinearGradient4
        Me.tbInstances.SliderImage = CType(ComponentResourceManager.GetObject("tbInstances.SliderImage"), System.Drawing.Bitmap)
        Me.tbInstances.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbInstances.SliderWidthHigh = 10.0!
        Me.tbInstances.SliderWidthLow = 10.0!
        Me.tbInstances.TabIndex = 140
        Me.tbInstances.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbInstances.TickThickness = 2.0!
        Me.tbInstances.Value = 0
        Me.tbInstances.ValueAdjusted = 0.0!
        Me.tbInstances.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbInstances.ValueStrFormat = "0"
        '
        'tbFan
        '
        Me.tbFan.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbFan.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbFan.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbFan.BackColor = System.Drawing.Color.Transparent
        Me.tbFan.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        Me.tbFan.ChangeLarge = 5
        ColorPack7.Border = System.Drawing.Color.Teal
        ColorPack7.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack7.Highlight = System.Drawing.Color.Cyan
        Me.tbFan.ColorDown = ColorPack7
        ColorPack8.Border = System.Drawing.Color.Teal
        ColorPack8.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack8.Highlight = System.Drawing.Color.Cyan
        Me.tbFan.ColorHover = ColorPack8
        ColorPack9.Border = System.Drawing.Color.Teal
        ColorPack9.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack9.Highlight = System.Drawing.Color.Cyan
        Me.tbFan.ColorUp = ColorPack9
        Me.tbFan.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbFan.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbFan.Label = ""
        Me.tbFan.Location = New System.Drawing.Point(102, 187)
        Me.tbFan.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbFan.MaxValue = 100
        Me.tbFan.Name = "tbFan"
        Me.tbFan.ShowFocus = False
        Me.tbFan.Size = New System.Drawing.Size(531, 39)
        Me.tbFan.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbFan.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient5.ColorA = System.Drawing.Color.MediumAquamarine
        ColorLinearGradient5.ColorB = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbFan.SliderColorHigh = ColorLinearGradient5
        ColorLinearGradient6.ColorA = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorLinearGradient6.ColorB = System.Drawing.Color.MediumAquamarine
        Me.tbFan.SliderColorLow = ColorLinearGradient6
        Me.tbFan.SliderImage = CType(ComponentResourceManager.GetObject("tbFan.SliderImage"), System.Drawing.Bitmap)
        Me.tbFan.SliderSize = New System.Drawing.Size(45, 45)
        Me.tbFan.SliderWidthHigh = 10.0!
        Me.tbFan.SliderWidthLow = 10.0!
        Me.tbFan.TabIndex = 133
        Me.tbFan.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbFan.TickThickness = 2.0!
        Me.tbFan.Value = 0
        Me.tbFan.ValueAdjusted = 0.0!
        Me.tbFan.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbFan.ValueStrFormat = "0"
        '
        'tbGas
        '
        ColorPack10.Border = System.Drawing.Color.Black
        ColorPack10.Face = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ColorPack10.Highlight = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbGas.AButColor = ColorPack10
        Me.tbGas.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbGas.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbGas.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbGas.BackColor = System.Drawing.Color.Transparent
        Me.tbGas.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        Me.tbGas.ChangeLarge = 5
        ColorPack11.Border = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack11.Face = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack11.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbGas.ColorDown = ColorPack11
        ColorPack12.Border = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack12.Face = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack12.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbGas.ColorHover = ColorPack12
        ColorPack13.Border = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack13.Face = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorPack13.Highlight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbGas.ColorUp = ColorPack13
        Me.tbGas.FloatValue = False
        Me.tbGas.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbGas.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbGas.Label = ""
        Me.tbGas.Location = New System.Drawing.Point(102, 120)
        Me.tbGas.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbGas.MaxValue = 100
        Me.tbGas.Name = "tbGas"
        Me.tbGas.ShowFocus = False
        Me.tbGas.Size = New System.Drawing.Size(531, 39)
        Me.tbGas.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbGas.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient7.ColorA = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        ColorLinearGradient7.ColorB = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tbGas.SliderColorHigh = ColorLinearGradient7
        ColorLinearGradient8.ColorA = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorLinearGradient8.ColorB = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tbGas.SliderColorLow = ColorLinearGradient8
        Me.tbGas.SliderImage = CType(ComponentResourceManager.GetObject("tbGas.SliderImage"), System.Drawing.Bitmap)
        Me.tbGas.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbGas.SliderWidthHigh = 10.0!
        Me.tbGas.SliderWidthLow = 10.0!
        Me.tbGas.TabIndex = 132
        Me.tbGas.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbGas.TickThickness = 2.0!
        Me.tbGas.Value = 0
        Me.tbGas.ValueAdjusted = 0.0!
        Me.tbGas.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbGas.ValueStrFormat = "0"
        '
        'tbDSpeed
        '
        Me.tbDSpeed.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbDSpeed.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDSpeed.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDSpeed.BackColor = System.Drawing.Color.Transparent
        Me.tbDSpeed.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        Me.tbDSpeed.ChangeLarge = 5
        ColorPack14.Border = System.Drawing.Color.Teal
        ColorPack14.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack14.Highlight = System.Drawing.Color.Cyan
        Me.tbDSpeed.ColorDown = ColorPack14
        ColorPack15.Border = System.Drawing.Color.Teal
        ColorPack15.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack15.Highlight = System.Drawing.Color.Cyan
        Me.tbDSpeed.ColorHover = ColorPack15
        ColorPack16.Border = System.Drawing.Color.Teal
        ColorPack16.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack16.Highlight = System.Drawing.Color.Cyan
        Me.tbDSpeed.ColorUp = ColorPack16
        Me.tbDSpeed.Enabled = False
        Me.tbDSpeed.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDSpeed.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbDSpeed.Label = "Instances"
        Me.tbDSpeed.Location = New System.Drawing.Point(102, 247)
        Me.tbDSpeed.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbDSpeed.MaxValue = 100
        Me.tbDSpeed.Name = "tbDSpeed"
        Me.tbDSpeed.ShowFocus = False
        Me.tbDSpeed.Size = New System.Drawing.Size(531, 45)
        Me.tbDSpeed.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbDSpeed.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient9.ColorA = System.Drawing.Color.Silver
        ColorLinearGradient9.ColorB = System.Drawing.Color.Gray
        Me.tbDSpeed.SliderColorHigh = ColorLinearGradient9
        ColorLinearGradient10.ColorA = System.Drawing.Color.Gray
        ColorLinearGradient10.ColorB = System.Drawing.Color.Silver
        Me.tbDSpeed.SliderColorLow = ColorLinearGradient10
        Me.tbDSpeed.SliderImage = CType(ComponentResourceManager.GetObject("tbDSpeed.SliderImage"), System.Drawing.Bitmap)
        Me.tbDSpeed.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbDSpeed.SliderWidthHigh = 10.0!
        Me.tbDSpeed.SliderWidthLow = 10.0!
        Me.tbDSpeed.TabIndex = 130
        Me.tbDSpeed.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDSpeed.TickThickness = 2.0!
        Me.tbDSpeed.Value = 0
        Me.tbDSpeed.ValueAdjusted = 0.0!
        Me.tbDSpeed.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbDSpeed.ValueStrFormat = "0"
        '
        'tbRangeMin
        '
        Me.tbRangeMin.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbRangeMin.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMin.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMin.BackColor = System.Drawing.Color.Transparent
        Me.tbRangeMin.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.ButtonFaceStyle
        Me.tbRangeMin.ChangeLarge = 5
        ColorPack17.Border = System.Drawing.Color.Teal
        ColorPack17.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack17.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMin.ColorDown = ColorPack17
        ColorPack18.Border = System.Drawing.Color.Teal
        ColorPack18.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack18.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMin.ColorHover = ColorPack18
        ColorPack19.Border = System.Drawing.Color.Teal
        ColorPack19.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorPack19.Highlight = System.Drawing.Color.Cyan
        Me.tbRangeMin.ColorUp = ColorPack19
        Me.tbRangeMin.FloatValueFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRangeMin.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbRangeMin.Label = ""
        Me.tbRangeMin.Location = New System.Drawing.Point(102, 58)
        Me.tbRangeMin.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbRangeMin.MaxValue = 270
        Me.tbRangeMin.Name = "tbRangeMin"
        Me.tbRangeMin.ShowFocus = False
        Me.tbRangeMin.Size = New System.Drawing.Size(333, 45)
        Me.tbRangeMin.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbRangeMin.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient11.ColorA = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(220, Byte), Integer))
        ColorLinearGradient11.ColorB = System.Drawing.Color.FromArgb(CType(CType(52, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.tbRangeMin.SliderColorHigh = ColorLinearGradient11
        ColorLinearGradient12.ColorA = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(165, Byte), Integer))
        ColorLinearGradient12.ColorB = System.Drawing.Color.FromArgb(CType(CType(114, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.tbRangeMin.SliderColorLow = ColorLinearGradient12
        Me.tbRangeMin.SliderImage = CType(ComponentResourceManager.GetObject("tbRangeMin.SliderImage"), System.Drawing.Bitmap)
        Me.tbRangeMin.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbRangeMin.SliderWidthHigh = 10.0!
        Me.tbRangeMin.SliderWidthLow = 10.0!
        Me.tbRangeMin.TabIndex = 126
        Me.tbRangeMin.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbRangeMin.TickThickness = 2.0!
        Me.tbRangeMin.Value = 150
        Me.tbRangeMin.ValueAdjusted = 150.0!
        Me.tbRangeMin.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.IntValue
        Me.tbRangeMin.ValueStrFormat = "0"
        '
        'chkEnabled
        '
        Me.chkEnabled.isEnabled = True
        Me.chkEnabled.IsOn = True
        Me.chkEnabled.Location = New System.Drawing.Point(10, 7)
        Me.chkEnabled.Name = "chkEnabled"
        Me.chkEnabled.Size = New System.Drawing.Size(82, 82)
        Me.chkEnabled.TabIndex = 131
        '
        'lockDSP
        '
        Me.lockDSP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockDSP.Image = CType(ComponentResourceManager.GetObject("lockDSP.Image"), System.Drawing.Image)
        Me.lockDSP.Location = New System.Drawing.Point(89, 255)
        Me.lockDSP.Name = "lockDSP"
        Me.lockDSP.Size = New System.Drawing.Size(28, 29)
        Me.lockDSP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockDSP.TabIndex = 157
        Me.lockDSP.TabStop = False
        Me.lockDSP.Visible = False
        '
        'frmAddEditRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 470)
        Me.Controls.Add(Me.lockDSP)
        Me.Controls.Add(Me.lblMinval)
        Me.Controls.Add(Me.lblDeg)
        Me.Controls.Add(Me.lblMaxval)
        Me.Controls.Add(Me.lblInstances)
        Me.Controls.Add(Me.lblDrSp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblFan)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblGas)
        Me.Controls.Add(Me.tbRangeMax)
        Me.Controls.Add(Me.lblcvbGas)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbInstances)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tbFan)
        Me.Controls.Add(Me.tbGas)
        Me.Controls.Add(Me.chkEnabled)
        Me.Controls.Add(Me.tbDSpeed)
        Me.Controls.Add(Me.tbRangeMin)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numTo)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.numFrom)
        Me.Controls.Add(Me.numDrum)
        Me.Controls.Add(Me.numGas)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.numFan)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.numInstances)
        Me.Controls.Add(Me.lblT2)
        Me.Controls.Add(Me.lblT1)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.lblDeg1)
        Me.Controls.Add(Me.Label8)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.Icon = CType(ComponentResourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddEditRule"
        Me.Text = "Heating Curve Rule Lab"
        CType(Me.numDrum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInstances, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDrSp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInstances, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMaxval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMinval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockDSP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents numDrum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents numInstances As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents numFan As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents numGas As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents numFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblT1 As System.Windows.Forms.Label
    Friend WithEvents lblT2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents cmdOK As CButton.CButton
    Friend WithEvents tbRangeMin As CSTrackBar.gTrackBar
    Friend WithEvents tbDSpeed As CSTrackBar.gTrackBar
    Friend WithEvents chkEnabled As Coffee_Roast.ucPowerSwitch
    Friend WithEvents tbFan As CSTrackBar.gTrackBar
    Friend WithEvents tbGas As CSTrackBar.gTrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblDeg1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbInstances As CSTrackBar.gTrackBar
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblcvbGas As System.Windows.Forms.Label
    Friend WithEvents tbRangeMax As CSTrackBar.gTrackBar
    Friend WithEvents lblGas As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFan As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblDrSp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblInstances As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMaxval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDeg As System.Windows.Forms.Label
    Friend WithEvents lockDSP As System.Windows.Forms.PictureBox
End Class
