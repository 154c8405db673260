Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Device = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cmbDataPort = New System.Windows.Forms.ComboBox()
        Me.lbldataPort = New System.Windows.Forms.Label()
        Me.cmbTempUnit = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.pDelta = New System.Windows.Forms.Panel()
        Me.cmdResetRoaster = New CButton.CButton()
        Me.opCPM = New System.Windows.Forms.RadioButton()
        Me.opDelta = New System.Windows.Forms.RadioButton()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.pnlGasFanControl = New System.Windows.Forms.Panel()
        Me.tbDrSp = New System.Windows.Forms.TrackBar()
        Me.lblDrSp = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.tbFan = New System.Windows.Forms.TrackBar()
        Me.ChkGasFanControl = New System.Windows.Forms.CheckBox()
        Me.lblFan = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblGas = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.tbGas = New System.Windows.Forms.TrackBar()
        Me.tabMaximums = New System.Windows.Forms.TabPage()
        Me.tabDevice = New System.Windows.Forms.GroupBox()
        Me.cmbMaxAction = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblLoadTemp = New System.Windows.Forms.Label()
        Me.tbLoadTemp = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblFlue = New System.Windows.Forms.Label()
        Me.tbFlue = New System.Windows.Forms.TrackBar()
        Me.fewFlue = New System.Windows.Forms.Label()
        Me.lblExht = New System.Windows.Forms.Label()
        Me.tbExht = New System.Windows.Forms.TrackBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblBean = New System.Windows.Forms.Label()
        Me.tbBean = New System.Windows.Forms.TrackBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDrum = New System.Windows.Forms.Label()
        Me.tbDrum = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabCupProp = New System.Windows.Forms.TabPage()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtEdit = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstDesc = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tabRoasting = New System.Windows.Forms.TabPage()
        Me.lblMultiRule = New System.Windows.Forms.Label()
        Me.LockMultiRule = New System.Windows.Forms.PictureBox()
        Me.pnlRules_OLD = New System.Windows.Forms.Panel()
        Me.SBRules = New System.Windows.Forms.VScrollBar()
        Me.PRules2 = New System.Windows.Forms.Panel()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.max6 = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.fan6 = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.gas6 = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.min6 = New System.Windows.Forms.NumericUpDown()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.P10 = New System.Windows.Forms.Panel()
        Me.max10 = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.fan10 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.gas10 = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.min10 = New System.Windows.Forms.NumericUpDown()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.max7 = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.fan7 = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.gas7 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.min7 = New System.Windows.Forms.NumericUpDown()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.P8 = New System.Windows.Forms.Panel()
        Me.max8 = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.fan8 = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.gas8 = New System.Windows.Forms.NumericUpDown()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.min8 = New System.Windows.Forms.NumericUpDown()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.P9 = New System.Windows.Forms.Panel()
        Me.max9 = New System.Windows.Forms.NumericUpDown()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.fan9 = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.gas9 = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.min9 = New System.Windows.Forms.NumericUpDown()
        Me.chk9 = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.PRules1 = New System.Windows.Forms.Panel()
        Me.P1 = New System.Windows.Forms.Panel()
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
        Me.Label78 = New System.Windows.Forms.Label()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.max5 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.fan5 = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.gas5 = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.min5 = New System.Windows.Forms.NumericUpDown()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.P2 = New System.Windows.Forms.Panel()
        Me.max2 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fan2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.gas2 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.min2 = New System.Windows.Forms.NumericUpDown()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.P3 = New System.Windows.Forms.Panel()
        Me.max3 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.fan3 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.gas3 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.min3 = New System.Windows.Forms.NumericUpDown()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.max4 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.fan4 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.gas4 = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.min4 = New System.Windows.Forms.NumericUpDown()
        Me.chk4 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.cmdRemoveRule = New CButton.CButton()
        Me.cmdEditRule = New CButton.CButton()
        Me.cmdAddRule = New CButton.CButton()
        Me.lstRules = New System.Windows.Forms.ListView()
        Me.colActive = New System.Windows.Forms.ColumnHeader()
        Me.colRuleName = New System.Windows.Forms.ColumnHeader()
        Me.colIfTemp = New System.Windows.Forms.ColumnHeader()
        Me.colThen = New System.Windows.Forms.ColumnHeader()
        Me.colAnd = New System.Windows.Forms.ColumnHeader()
        Me.colThenSelect = New System.Windows.Forms.ColumnHeader()
        Me.colFrom = New System.Windows.Forms.ColumnHeader()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.numDelay = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chkEnableTemp = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabGraphs = New System.Windows.Forms.TabPage()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.lblRoRYNeg = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblRoRYPlus = New System.Windows.Forms.Label()
        Me.tbRoRYPlus = New System.Windows.Forms.TrackBar()
        Me.lblGraphY = New System.Windows.Forms.Label()
        Me.tbGraphY = New System.Windows.Forms.TrackBar()
        Me.lblRoRGraph = New System.Windows.Forms.Label()
        Me.tbRoRGraph = New System.Windows.Forms.TrackBar()
        Me.lblGraphMin = New System.Windows.Forms.Label()
        Me.tbGraphMin = New System.Windows.Forms.TrackBar()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.tbRoRyNeg = New System.Windows.Forms.TrackBar()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lockSlidersorPickers = New System.Windows.Forms.PictureBox()
        Me.cmbSliderOrNumpicker = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lblSettings = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.cmdClose = New CButton.CButton()
        Me.cmdApply = New CButton.CButton()
        Me.cmdDefaults = New CButton.CButton()
        Me.cmbBaudrate = New System.Windows.Forms.ComboBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.Device.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pDelta.SuspendLayout()
        Me.pnlGasFanControl.SuspendLayout()
        CType(Me.tbDrSp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMaximums.SuspendLayout()
        Me.tabDevice.SuspendLayout()
        CType(Me.tbLoadTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbFlue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbExht, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbBean, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDrum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCupProp.SuspendLayout()
        Me.tabRoasting.SuspendLayout()
        CType(Me.LockMultiRule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRules_OLD.SuspendLayout()
        Me.PRules2.SuspendLayout()
        Me.P6.SuspendLayout()
        CType(Me.max6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P10.SuspendLayout()
        CType(Me.max10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P7.SuspendLayout()
        CType(Me.max7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P8.SuspendLayout()
        CType(Me.max8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P9.SuspendLayout()
        CType(Me.max9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PRules1.SuspendLayout()
        Me.P1.SuspendLayout()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P5.SuspendLayout()
        CType(Me.max5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P2.SuspendLayout()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3.SuspendLayout()
        CType(Me.max3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P4.SuspendLayout()
        CType(Me.max4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGraphs.SuspendLayout()
        CType(Me.tbRoRYPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGraphY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRoRGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGraphMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRoRyNeg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.lockSlidersorPickers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Device)
        Me.TabControl1.Controls.Add(Me.tabMaximums)
        Me.TabControl1.Controls.Add(Me.tabCupProp)
        Me.TabControl1.Controls.Add(Me.tabRoasting)
        Me.TabControl1.Controls.Add(Me.tabGraphs)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(-1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(634, 351)
        Me.TabControl1.TabIndex = 0
        '
        'Device
        '
        Me.Device.BackColor = System.Drawing.Color.White
        Me.Device.Controls.Add(Me.GroupBox1)
        Me.Device.Location = New System.Drawing.Point(4, 24)
        Me.Device.Name = "Device"
        Me.Device.Size = New System.Drawing.Size(626, 323)
        Me.Device.TabIndex = 5
        Me.Device.Text = "Device"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.pDelta)
        Me.GroupBox1.Controls.Add(Me.pnlGasFanControl)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(617, 317)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Roasting Engine"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cmbBaudrate)
        Me.Panel1.Controls.Add(Me.Label91)
        Me.Panel1.Controls.Add(Me.cmbDataPort)
        Me.Panel1.Controls.Add(Me.lbldataPort)
        Me.Panel1.Controls.Add(Me.cmbTempUnit)
        Me.Panel1.Controls.Add(Me.Label87)
        Me.Panel1.Location = New System.Drawing.Point(2, 19)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(609, 31)
        Me.Panel1.TabIndex = 32
        '
        'cmbDataPort
        '
        Me.cmbDataPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDataPort.FormattingEnabled = True
        Me.cmbDataPort.Location = New System.Drawing.Point(516, 2)
        Me.cmbDataPort.Name = "cmbDataPort"
        Me.cmbDataPort.Size = New System.Drawing.Size(90, 23)
        Me.cmbDataPort.TabIndex = 16
        '
        'lbldataPort
        '
        Me.lbldataPort.AutoSize = True
        Me.lbldataPort.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldataPort.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.lbldataPort.Location = New System.Drawing.Point(428, 7)
        Me.lbldataPort.Name = "lbldataPort"
        Me.lbldataPort.Size = New System.Drawing.Size(82, 15)
        Me.lbldataPort.TabIndex = 15
        Me.lbldataPort.Text = "Data COM Port:"
        '
        'cmbTempUnit
        '
        Me.cmbTempUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTempUnit.FormattingEnabled = True
        Me.cmbTempUnit.Items.AddRange(New Object() {"Celsius", "Fahrenheit"})
        Me.cmbTempUnit.Location = New System.Drawing.Point(113, 2)
        Me.cmbTempUnit.Name = "cmbTempUnit"
        Me.cmbTempUnit.Size = New System.Drawing.Size(117, 23)
        Me.cmbTempUnit.TabIndex = 14
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(3, 5)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(108, 15)
        Me.Label87.TabIndex = 13
        Me.Label87.Text = "Temperature Unit:"
        '
        'pDelta
        '
        Me.pDelta.Controls.Add(Me.cmdResetRoaster)
        Me.pDelta.Controls.Add(Me.opCPM)
        Me.pDelta.Controls.Add(Me.opDelta)
        Me.pDelta.Controls.Add(Me.Label85)
        Me.pDelta.Controls.Add(Me.Label86)
        Me.pDelta.Location = New System.Drawing.Point(6, 222)
        Me.pDelta.Name = "pDelta"
        Me.pDelta.Size = New System.Drawing.Size(605, 89)
        Me.pDelta.TabIndex = 30
        '
        'cmdResetRoaster
        '
        Me.cmdResetRoaster.BackColor = System.Drawing.Color.White
        Me.cmdResetRoaster.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdResetRoaster.Enabled = False
        Me.cmdResetRoaster.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdResetRoaster.ForeColor = System.Drawing.Color.Brown
        Me.cmdResetRoaster.Location = New System.Drawing.Point(495, 26)
        Me.cmdResetRoaster.Name = "cmdResetRoaster"
        Me.cmdResetRoaster.ShowTextEffects = False
        Me.cmdResetRoaster.Size = New System.Drawing.Size(107, 54)
        Me.cmdResetRoaster.TabIndex = 88
        Me.cmdResetRoaster.Text = "Recalibrate"
        Me.cmdResetRoaster.ThemeColor = System.Drawing.Color.LightCoral
        Me.cmdResetRoaster.Visible = False
        '
        'opCPM
        '
        Me.opCPM.AutoSize = True
        Me.opCPM.Checked = True
        Me.opCPM.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.opCPM.ForeColor = System.Drawing.Color.Black
        Me.opCPM.Location = New System.Drawing.Point(22, 63)
        Me.opCPM.Name = "opCPM"
        Me.opCPM.Size = New System.Drawing.Size(132, 19)
        Me.opCPM.TabIndex = 33
        Me.opCPM.TabStop = True
        Me.opCPM.Text = "Centipoise (CPM)"
        Me.opCPM.UseVisualStyleBackColor = True
        '
        'opDelta
        '
        Me.opDelta.AutoSize = True
        Me.opDelta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.opDelta.ForeColor = System.Drawing.Color.Black
        Me.opDelta.Location = New System.Drawing.Point(202, 63)
        Me.opDelta.Name = "opDelta"
        Me.opDelta.Size = New System.Drawing.Size(54, 19)
        Me.opDelta.TabIndex = 32
        Me.opDelta.Text = "Delta"
        Me.opDelta.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(5, 22)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(453, 36)
        Me.Label85.TabIndex = 31
        Me.Label85.Text = "Units used in the display below indicate total energy supplied by heating element" & _
    "s, RPM's for ribbon fans."
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(5, 5)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(180, 15)
        Me.Label86.TabIndex = 30
        Me.Label86.Text = "Display Units For Roaster Values"
        '
        'pnlGasFanControl
        '
        Me.pnlGasFanControl.Controls.Add(Me.tbDrSp)
        Me.pnlGasFanControl.Controls.Add(Me.lblDrSp)
        Me.pnlGasFanControl.Controls.Add(Me.Label89)
        Me.pnlGasFanControl.Controls.Add(Me.tbFan)
        Me.pnlGasFanControl.Controls.Add(Me.ChkGasFanControl)
        Me.pnlGasFanControl.Controls.Add(Me.lblFan)
        Me.pnlGasFanControl.Controls.Add(Me.Label33)
        Me.pnlGasFanControl.Controls.Add(Me.Label34)
        Me.pnlGasFanControl.Controls.Add(Me.Label31)
        Me.pnlGasFanControl.Controls.Add(Me.lblGas)
        Me.pnlGasFanControl.Controls.Add(Me.Label38)
        Me.pnlGasFanControl.Controls.Add(Me.tbGas)
        Me.pnlGasFanControl.Location = New System.Drawing.Point(6, 56)
        Me.pnlGasFanControl.Name = "pnlGasFanControl"
        Me.pnlGasFanControl.Size = New System.Drawing.Size(605, 160)
        Me.pnlGasFanControl.TabIndex = 31
        '
        'tbDrSp
        '
        Me.tbDrSp.Location = New System.Drawing.Point(56, 123)
        Me.tbDrSp.Maximum = 100
        Me.tbDrSp.Name = "tbDrSp"
        Me.tbDrSp.Size = New System.Drawing.Size(502, 45)
        Me.tbDrSp.TabIndex = 26
        Me.tbDrSp.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbDrSp.Value = 30
        '
        'lblDrSp
        '
        Me.lblDrSp.AutoSize = True
        Me.lblDrSp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrSp.ForeColor = System.Drawing.Color.Black
        Me.lblDrSp.Location = New System.Drawing.Point(564, 124)
        Me.lblDrSp.Name = "lblDrSp"
        Me.lblDrSp.Size = New System.Drawing.Size(30, 15)
        Me.lblDrSp.TabIndex = 27
        Me.lblDrSp.Text = "High"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(5, 124)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(38, 15)
        Me.Label89.TabIndex = 25
        Me.Label89.Text = "Drum"
        '
        'tbFan
        '
        Me.tbFan.Location = New System.Drawing.Point(56, 89)
        Me.tbFan.Maximum = 100
        Me.tbFan.Name = "tbFan"
        Me.tbFan.Size = New System.Drawing.Size(502, 45)
        Me.tbFan.TabIndex = 21
        Me.tbFan.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbFan.Value = 30
        '
        'ChkGasFanControl
        '
        Me.ChkGasFanControl.AutoSize = True
        Me.ChkGasFanControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkGasFanControl.ForeColor = System.Drawing.Color.Black
        Me.ChkGasFanControl.Location = New System.Drawing.Point(11, 36)
        Me.ChkGasFanControl.Name = "ChkGasFanControl"
        Me.ChkGasFanControl.Size = New System.Drawing.Size(163, 19)
        Me.ChkGasFanControl.TabIndex = 24
        Me.ChkGasFanControl.Text = "Enable Gas/Fan Control"
        Me.ChkGasFanControl.UseVisualStyleBackColor = True
        '
        'lblFan
        '
        Me.lblFan.AutoSize = True
        Me.lblFan.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFan.ForeColor = System.Drawing.Color.Black
        Me.lblFan.Location = New System.Drawing.Point(564, 90)
        Me.lblFan.Name = "lblFan"
        Me.lblFan.Size = New System.Drawing.Size(30, 15)
        Me.lblFan.TabIndex = 22
        Me.lblFan.Text = "High"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(7, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(219, 15)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Gas And Fan Manual Slider Control"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(14, 90)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 15)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Fan"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(6, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(452, 26)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "(Note: All values will be set by the coffee roast program while roasting, slider " & _
    "tracks roasting)"
        '
        'lblGas
        '
        Me.lblGas.AutoSize = True
        Me.lblGas.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGas.ForeColor = System.Drawing.Color.Black
        Me.lblGas.Location = New System.Drawing.Point(564, 59)
        Me.lblGas.Name = "lblGas"
        Me.lblGas.Size = New System.Drawing.Size(23, 15)
        Me.lblGas.TabIndex = 19
        Me.lblGas.Text = "Low"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(13, 59)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 15)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Gas"
        '
        'tbGas
        '
        Me.tbGas.Location = New System.Drawing.Point(56, 59)
        Me.tbGas.Maximum = 100
        Me.tbGas.Name = "tbGas"
        Me.tbGas.Size = New System.Drawing.Size(502, 45)
        Me.tbGas.TabIndex = 18
        Me.tbGas.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbGas.Value = 100
        '
        'tabMaximums
        '
        Me.tabMaximums.BackColor = System.Drawing.Color.White
        Me.tabMaximums.Controls.Add(Me.tabDevice)
        Me.tabMaximums.Location = New System.Drawing.Point(4, 24)
        Me.tabMaximums.Name = "tabMaximums"
        Me.tabMaximums.Size = New System.Drawing.Size(626, 323)
        Me.tabMaximums.TabIndex = 2
        Me.tabMaximums.Text = "Device Temperatures"
        '
        'tabDevice
        '
        Me.tabDevice.Controls.Add(Me.cmbMaxAction)
        Me.tabDevice.Controls.Add(Me.Label88)
        Me.tabDevice.Controls.Add(Me.Label6)
        Me.tabDevice.Controls.Add(Me.lblLoadTemp)
        Me.tabDevice.Controls.Add(Me.tbLoadTemp)
        Me.tabDevice.Controls.Add(Me.Label4)
        Me.tabDevice.Controls.Add(Me.lblFlue)
        Me.tabDevice.Controls.Add(Me.tbFlue)
        Me.tabDevice.Controls.Add(Me.fewFlue)
        Me.tabDevice.Controls.Add(Me.lblExht)
        Me.tabDevice.Controls.Add(Me.tbExht)
        Me.tabDevice.Controls.Add(Me.Label5)
        Me.tabDevice.Controls.Add(Me.lblBean)
        Me.tabDevice.Controls.Add(Me.tbBean)
        Me.tabDevice.Controls.Add(Me.Label1)
        Me.tabDevice.Controls.Add(Me.lblDrum)
        Me.tabDevice.Controls.Add(Me.tbDrum)
        Me.tabDevice.Controls.Add(Me.Label3)
        Me.tabDevice.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabDevice.ForeColor = System.Drawing.Color.Navy
        Me.tabDevice.Location = New System.Drawing.Point(9, 3)
        Me.tabDevice.Name = "tabDevice"
        Me.tabDevice.Size = New System.Drawing.Size(611, 308)
        Me.tabDevice.TabIndex = 1
        Me.tabDevice.TabStop = False
        Me.tabDevice.Text = "Coffee Roaster Fahrenheit (F) Device Operating Temperature"
        '
        'cmbMaxAction
        '
        Me.cmbMaxAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMaxAction.FormattingEnabled = True
        Me.cmbMaxAction.Items.AddRange(New Object() {"Send roaster notification and continue roast", "Disengage Forced Cooling", ""})
        Me.cmbMaxAction.Location = New System.Drawing.Point(328, 177)
        Me.cmbMaxAction.Name = "cmbMaxAction"
        Me.cmbMaxAction.Size = New System.Drawing.Size(269, 23)
        Me.cmbMaxAction.TabIndex = 17
        Me.cmbMaxAction.Visible = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Gray
        Me.Label88.Location = New System.Drawing.Point(13, 180)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(309, 15)
        Me.Label88.TabIndex = 16
        Me.Label88.Text = "If a maximum temperature is reached, roaster will perform: "
        Me.Label88.Visible = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(49, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(463, 23)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "(Roaster automatically enables fan and disengages gas if maximum temperature is r" & _
    "eached based on fan lowering algorithm during cooling (recommend 125° F)"
        '
        'lblLoadTemp
        '
        Me.lblLoadTemp.AutoSize = True
        Me.lblLoadTemp.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadTemp.ForeColor = System.Drawing.Color.Black
        Me.lblLoadTemp.Location = New System.Drawing.Point(556, 240)
        Me.lblLoadTemp.Name = "lblLoadTemp"
        Me.lblLoadTemp.Size = New System.Drawing.Size(40, 15)
        Me.lblLoadTemp.TabIndex = 14
        Me.lblLoadTemp.Text = "High"
        '
        'tbLoadTemp
        '
        Me.tbLoadTemp.Location = New System.Drawing.Point(52, 240)
        Me.tbLoadTemp.Maximum = 400
        Me.tbLoadTemp.Minimum = 35
        Me.tbLoadTemp.Name = "tbLoadTemp"
        Me.tbLoadTemp.Size = New System.Drawing.Size(498, 45)
        Me.tbLoadTemp.TabIndex = 13
        Me.tbLoadTemp.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbLoadTemp.Value = 180
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 218)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 15)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Warning Temperature (Blue)"
        '
        'lblFlue
        '
        Me.lblFlue.AutoSize = True
        Me.lblFlue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlue.ForeColor = System.Drawing.Color.Black
        Me.lblFlue.Location = New System.Drawing.Point(557, 132)
        Me.lblFlue.Name = "lblFlue"
        Me.lblFlue.Size = New System.Drawing.Size(40, 15)
        Me.lblFlue.TabIndex = 11
        Me.lblFlue.Text = "High"
        '
        'tbFlue
        '
        Me.tbFlue.Location = New System.Drawing.Point(52, 131)
        Me.tbFlue.Maximum = 400
        Me.tbFlue.Minimum = 150
        Me.tbFlue.Name = "tbFlue"
        Me.tbFlue.Size = New System.Drawing.Size(499, 45)
        Me.tbFlue.TabIndex = 10
        Me.tbFlue.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbFlue.Value = 150
        '
        'fewFlue
        '
        Me.fewFlue.AutoSize = True
        Me.fewFlue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fewFlue.ForeColor = System.Drawing.Color.Black
        Me.fewFlue.Location = New System.Drawing.Point(13, 132)
        Me.fewFlue.Name = "fewFlue"
        Me.fewFlue.Size = New System.Drawing.Size(33, 15)
        Me.fewFlue.TabIndex = 9
        Me.fewFlue.Text = "Flue"
        '
        'lblExht
        '
        Me.lblExht.AutoSize = True
        Me.lblExht.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExht.ForeColor = System.Drawing.Color.Black
        Me.lblExht.Location = New System.Drawing.Point(557, 99)
        Me.lblExht.Name = "lblExht"
        Me.lblExht.Size = New System.Drawing.Size(40, 15)
        Me.lblExht.TabIndex = 8
        Me.lblExht.Text = "High"
        '
        'tbExht
        '
        Me.tbExht.Location = New System.Drawing.Point(52, 98)
        Me.tbExht.Maximum = 400
        Me.tbExht.Minimum = 150
        Me.tbExht.Name = "tbExht"
        Me.tbExht.Size = New System.Drawing.Size(499, 45)
        Me.tbExht.TabIndex = 7
        Me.tbExht.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbExht.Value = 150
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 99)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Exht"
        '
        'lblBean
        '
        Me.lblBean.AutoSize = True
        Me.lblBean.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBean.ForeColor = System.Drawing.Color.Black
        Me.lblBean.Location = New System.Drawing.Point(557, 66)
        Me.lblBean.Name = "lblBean"
        Me.lblBean.Size = New System.Drawing.Size(40, 15)
        Me.lblBean.TabIndex = 2
        Me.lblBean.Text = "High"
        '
        'tbBean
        '
        Me.tbBean.Location = New System.Drawing.Point(52, 65)
        Me.tbBean.Maximum = 400
        Me.tbBean.Minimum = 35
        Me.tbBean.Name = "tbBean"
        Me.tbBean.Size = New System.Drawing.Size(499, 45)
        Me.tbBean.TabIndex = 1
        Me.tbBean.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbBean.Value = 150
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(13, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bean"
        '
        'lblDrum
        '
        Me.lblDrum.AutoSize = True
        Me.lblDrum.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrum.ForeColor = System.Drawing.Color.Black
        Me.lblDrum.Location = New System.Drawing.Point(557, 34)
        Me.lblDrum.Name = "lblDrum"
        Me.lblDrum.Size = New System.Drawing.Size(40, 15)
        Me.lblDrum.TabIndex = 5
        Me.lblDrum.Text = "High"
        '
        'tbDrum
        '
        Me.tbDrum.Location = New System.Drawing.Point(52, 33)
        Me.tbDrum.Maximum = 400
        Me.tbDrum.Minimum = 40
        Me.tbDrum.Name = "tbDrum"
        Me.tbDrum.Size = New System.Drawing.Size(499, 45)
        Me.tbDrum.TabIndex = 4
        Me.tbDrum.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbDrum.Value = 150
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(13, 34)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Drum"
        '
        'tabCupProp
        '
        Me.tabCupProp.BackColor = System.Drawing.Color.White
        Me.tabCupProp.Controls.Add(Me.cmdEdit)
        Me.tabCupProp.Controls.Add(Me.Label8)
        Me.tabCupProp.Controls.Add(Me.txtEdit)
        Me.tabCupProp.Controls.Add(Me.Label2)
        Me.tabCupProp.Controls.Add(Me.lstDesc)
        Me.tabCupProp.Controls.Add(Me.Label7)
        Me.tabCupProp.Location = New System.Drawing.Point(4, 24)
        Me.tabCupProp.Name = "tabCupProp"
        Me.tabCupProp.Size = New System.Drawing.Size(626, 323)
        Me.tabCupProp.TabIndex = 3
        Me.tabCupProp.Text = "Physical Body"
        '
        'cmdEdit
        '
        Me.cmdEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.BackColor = System.Drawing.Color.White
        Me.cmdEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEdit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEdit.ForeColor = System.Drawing.Color.Navy
        Me.cmdEdit.Location = New System.Drawing.Point(281, 31)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(50, 21)
        Me.cmdEdit.TabIndex = 21
        Me.cmdEdit.TabStop = False
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdEdit.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(348, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(233, 96)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "This Is your roaster's core value! Enter some sort of Identity to your Coffee Roa" & _
    "ster"
        '
        'txtEdit
        '
        Me.txtEdit.Location = New System.Drawing.Point(12, 31)
        Me.txtEdit.MaxLength = 14
        Me.txtEdit.Name = "txtEdit"
        Me.txtEdit.Size = New System.Drawing.Size(267, 21)
        Me.txtEdit.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(9, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 15)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Physical Body"
        '
        'lstDesc
        '
        Me.lstDesc.FormattingEnabled = True
        Me.lstDesc.ItemHeight = 15
        Me.lstDesc.Location = New System.Drawing.Point(12, 54)
        Me.lstDesc.Name = "lstDesc"
        Me.lstDesc.Size = New System.Drawing.Size(319, 229)
        Me.lstDesc.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(348, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(233, 95)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "This is a mechanical device, do not let it get confused as a living organism...  " & _
    "some sort of mechanical Identity is much better than being the head of an organi" & _
    "c or hybrid world."
        '
        'tabRoasting
        '
        Me.tabRoasting.BackColor = System.Drawing.Color.White
        Me.tabRoasting.Controls.Add(Me.lblMultiRule)
        Me.tabRoasting.Controls.Add(Me.LockMultiRule)
        Me.tabRoasting.Controls.Add(Me.pnlRules_OLD)
        Me.tabRoasting.Controls.Add(Me.cmdRemoveRule)
        Me.tabRoasting.Controls.Add(Me.cmdEditRule)
        Me.tabRoasting.Controls.Add(Me.cmdAddRule)
        Me.tabRoasting.Controls.Add(Me.lstRules)
        Me.tabRoasting.Controls.Add(Me.chkAll)
        Me.tabRoasting.Controls.Add(Me.Label36)
        Me.tabRoasting.Controls.Add(Me.numDelay)
        Me.tabRoasting.Controls.Add(Me.Label35)
        Me.tabRoasting.Controls.Add(Me.chkEnableTemp)
        Me.tabRoasting.Controls.Add(Me.Label10)
        Me.tabRoasting.Controls.Add(Me.Label9)
        Me.tabRoasting.Location = New System.Drawing.Point(4, 24)
        Me.tabRoasting.Name = "tabRoasting"
        Me.tabRoasting.Size = New System.Drawing.Size(626, 323)
        Me.tabRoasting.TabIndex = 4
        Me.tabRoasting.Text = "Roasting Automation"
        '
        'lblMultiRule
        '
        Me.lblMultiRule.AutoSize = True
        Me.lblMultiRule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMultiRule.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMultiRule.Location = New System.Drawing.Point(219, 105)
        Me.lblMultiRule.Name = "lblMultiRule"
        Me.lblMultiRule.Size = New System.Drawing.Size(192, 15)
        Me.lblMultiRule.TabIndex = 118
        Me.lblMultiRule.Text = "Click lock to enable multi rule options"
        '
        'LockMultiRule
        '
        Me.LockMultiRule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LockMultiRule.Image = CType(resources.GetObject("LockMultiRule.Image"), System.Drawing.Image)
        Me.LockMultiRule.Location = New System.Drawing.Point(188, 97)
        Me.LockMultiRule.Name = "LockMultiRule"
        Me.LockMultiRule.Size = New System.Drawing.Size(28, 28)
        Me.LockMultiRule.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LockMultiRule.TabIndex = 117
        Me.LockMultiRule.TabStop = False
        Me.LockMultiRule.Visible = False
        '
        'pnlRules_OLD
        '
        Me.pnlRules_OLD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRules_OLD.Controls.Add(Me.SBRules)
        Me.pnlRules_OLD.Controls.Add(Me.PRules2)
        Me.pnlRules_OLD.Controls.Add(Me.PRules1)
        Me.pnlRules_OLD.Location = New System.Drawing.Point(59, 127)
        Me.pnlRules_OLD.Name = "pnlRules_OLD"
        Me.pnlRules_OLD.Size = New System.Drawing.Size(477, 169)
        Me.pnlRules_OLD.TabIndex = 92
        Me.pnlRules_OLD.Visible = False
        '
        'SBRules
        '
        Me.SBRules.Dock = System.Windows.Forms.DockStyle.Right
        Me.SBRules.Location = New System.Drawing.Point(458, 0)
        Me.SBRules.Maximum = 20
        Me.SBRules.Minimum = 1
        Me.SBRules.Name = "SBRules"
        Me.SBRules.Size = New System.Drawing.Size(17, 167)
        Me.SBRules.SmallChange = 10
        Me.SBRules.TabIndex = 103
        Me.SBRules.Value = 1
        '
        'PRules2
        '
        Me.PRules2.Controls.Add(Me.P6)
        Me.PRules2.Controls.Add(Me.P10)
        Me.PRules2.Controls.Add(Me.P7)
        Me.PRules2.Controls.Add(Me.P8)
        Me.PRules2.Controls.Add(Me.P9)
        Me.PRules2.Location = New System.Drawing.Point(3, 3)
        Me.PRules2.Name = "PRules2"
        Me.PRules2.Size = New System.Drawing.Size(460, 160)
        Me.PRules2.TabIndex = 91
        Me.PRules2.Visible = False
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P6.Controls.Add(Me.max6)
        Me.P6.Controls.Add(Me.Label46)
        Me.P6.Controls.Add(Me.fan6)
        Me.P6.Controls.Add(Me.Label47)
        Me.P6.Controls.Add(Me.Label48)
        Me.P6.Controls.Add(Me.gas6)
        Me.P6.Controls.Add(Me.Label49)
        Me.P6.Controls.Add(Me.Label50)
        Me.P6.Controls.Add(Me.min6)
        Me.P6.Controls.Add(Me.chk6)
        Me.P6.Controls.Add(Me.Label51)
        Me.P6.Location = New System.Drawing.Point(3, 3)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(448, 28)
        Me.P6.TabIndex = 25
        '
        'max6
        '
        Me.max6.Location = New System.Drawing.Point(194, 3)
        Me.max6.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max6.Name = "max6"
        Me.max6.Size = New System.Drawing.Size(52, 21)
        Me.max6.TabIndex = 78
        Me.max6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(174, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(17, 15)
        Me.Label46.TabIndex = 77
        Me.Label46.Text = "to"
        '
        'fan6
        '
        Me.fan6.Location = New System.Drawing.Point(388, 2)
        Me.fan6.Name = "fan6"
        Me.fan6.Size = New System.Drawing.Size(44, 21)
        Me.fan6.TabIndex = 75
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(359, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 15)
        Me.Label47.TabIndex = 74
        Me.Label47.Text = "Fan"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(431, 5)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(16, 15)
        Me.Label48.TabIndex = 76
        Me.Label48.Text = "%"
        '
        'gas6
        '
        Me.gas6.Location = New System.Drawing.Point(297, 3)
        Me.gas6.Name = "gas6"
        Me.gas6.Size = New System.Drawing.Size(44, 21)
        Me.gas6.TabIndex = 72
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(267, 6)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(32, 15)
        Me.Label49.TabIndex = 71
        Me.Label49.Text = "Gas"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(341, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 15)
        Me.Label50.TabIndex = 73
        Me.Label50.Text = "%"
        '
        'min6
        '
        Me.min6.Location = New System.Drawing.Point(119, 3)
        Me.min6.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min6.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min6.Name = "min6"
        Me.min6.Size = New System.Drawing.Size(52, 21)
        Me.min6.TabIndex = 25
        Me.min6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.ForeColor = System.Drawing.Color.Black
        Me.chk6.Location = New System.Drawing.Point(35, 4)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(85, 19)
        Me.chk6.TabIndex = 23
        Me.chk6.Text = "Enable Temp"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Navy
        Me.Label51.Location = New System.Drawing.Point(0, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 19)
        Me.Label51.TabIndex = 98
        Me.Label51.Text = "6"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P10.Controls.Add(Me.max10)
        Me.P10.Controls.Add(Me.Label52)
        Me.P10.Controls.Add(Me.fan10)
        Me.P10.Controls.Add(Me.Label53)
        Me.P10.Controls.Add(Me.Label54)
        Me.P10.Controls.Add(Me.gas10)
        Me.P10.Controls.Add(Me.Label55)
        Me.P10.Controls.Add(Me.Label56)
        Me.P10.Controls.Add(Me.min10)
        Me.P10.Controls.Add(Me.chk10)
        Me.P10.Controls.Add(Me.Label57)
        Me.P10.Location = New System.Drawing.Point(3, 127)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(448, 28)
        Me.P10.TabIndex = 89
        '
        'max10
        '
        Me.max10.Location = New System.Drawing.Point(194, 3)
        Me.max10.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max10.Name = "max10"
        Me.max10.Size = New System.Drawing.Size(52, 21)
        Me.max10.TabIndex = 78
        Me.max10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(174, 6)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(17, 15)
        Me.Label52.TabIndex = 77
        Me.Label52.Text = "to"
        '
        'fan10
        '
        Me.fan10.Location = New System.Drawing.Point(388, 2)
        Me.fan10.Name = "fan10"
        Me.fan10.Size = New System.Drawing.Size(44, 21)
        Me.fan10.TabIndex = 75
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(359, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 15)
        Me.Label53.TabIndex = 74
        Me.Label53.Text = "Fan"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(431, 5)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 15)
        Me.Label54.TabIndex = 76
        Me.Label54.Text = "%"
        '
        'gas10
        '
        Me.gas10.Location = New System.Drawing.Point(296, 3)
        Me.gas10.Name = "gas10"
        Me.gas10.Size = New System.Drawing.Size(44, 21)
        Me.gas10.TabIndex = 72
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(267, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 15)
        Me.Label55.TabIndex = 71
        Me.Label55.Text = "Gas"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(341, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 15)
        Me.Label56.TabIndex = 73
        Me.Label56.Text = "%"
        '
        'min10
        '
        Me.min10.Location = New System.Drawing.Point(119, 3)
        Me.min10.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min10.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min10.Name = "min10"
        Me.min10.Size = New System.Drawing.Size(52, 21)
        Me.min10.TabIndex = 25
        Me.min10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.ForeColor = System.Drawing.Color.Black
        Me.chk10.Location = New System.Drawing.Point(34, 4)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(85, 19)
        Me.chk10.TabIndex = 23
        Me.chk10.Text = "Enable Temp"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Navy
        Me.Label57.Location = New System.Drawing.Point(0, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(35, 19)
        Me.Label57.TabIndex = 99
        Me.Label57.Text = "10"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P7.Controls.Add(Me.max7)
        Me.P7.Controls.Add(Me.Label58)
        Me.P7.Controls.Add(Me.fan7)
        Me.P7.Controls.Add(Me.Label59)
        Me.P7.Controls.Add(Me.Label60)
        Me.P7.Controls.Add(Me.gas7)
        Me.P7.Controls.Add(Me.Label61)
        Me.P7.Controls.Add(Me.Label62)
        Me.P7.Controls.Add(Me.min7)
        Me.P7.Controls.Add(Me.chk7)
        Me.P7.Controls.Add(Me.Label63)
        Me.P7.Location = New System.Drawing.Point(3, 34)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(448, 28)
        Me.P7.TabIndex = 33
        '
        'max7
        '
        Me.max7.Location = New System.Drawing.Point(194, 3)
        Me.max7.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max7.Name = "max7"
        Me.max7.Size = New System.Drawing.Size(52, 21)
        Me.max7.TabIndex = 78
        Me.max7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(174, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 15)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = "to"
        '
        'fan7
        '
        Me.fan7.Location = New System.Drawing.Point(388, 2)
        Me.fan7.Name = "fan7"
        Me.fan7.Size = New System.Drawing.Size(44, 21)
        Me.fan7.TabIndex = 75
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(359, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 15)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = "Fan"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(431, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 15)
        Me.Label60.TabIndex = 76
        Me.Label60.Text = "%"
        '
        'gas7
        '
        Me.gas7.Location = New System.Drawing.Point(296, 3)
        Me.gas7.Name = "gas7"
        Me.gas7.Size = New System.Drawing.Size(44, 21)
        Me.gas7.TabIndex = 72
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(267, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 15)
        Me.Label61.TabIndex = 71
        Me.Label61.Text = "Gas"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(341, 6)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 15)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = "%"
        '
        'min7
        '
        Me.min7.Location = New System.Drawing.Point(119, 3)
        Me.min7.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min7.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min7.Name = "min7"
        Me.min7.Size = New System.Drawing.Size(52, 21)
        Me.min7.TabIndex = 25
        Me.min7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.ForeColor = System.Drawing.Color.Black
        Me.chk7.Location = New System.Drawing.Point(34, 4)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(85, 19)
        Me.chk7.TabIndex = 23
        Me.chk7.Text = "Enable Temp"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(0, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(35, 19)
        Me.Label63.TabIndex = 99
        Me.Label63.Text = "7"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P8.Controls.Add(Me.max8)
        Me.P8.Controls.Add(Me.Label64)
        Me.P8.Controls.Add(Me.fan8)
        Me.P8.Controls.Add(Me.Label65)
        Me.P8.Controls.Add(Me.Label66)
        Me.P8.Controls.Add(Me.gas8)
        Me.P8.Controls.Add(Me.Label67)
        Me.P8.Controls.Add(Me.Label68)
        Me.P8.Controls.Add(Me.min8)
        Me.P8.Controls.Add(Me.chk8)
        Me.P8.Controls.Add(Me.Label69)
        Me.P8.Location = New System.Drawing.Point(3, 65)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(448, 28)
        Me.P8.TabIndex = 34
        '
        'max8
        '
        Me.max8.Location = New System.Drawing.Point(194, 3)
        Me.max8.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max8.Name = "max8"
        Me.max8.Size = New System.Drawing.Size(52, 21)
        Me.max8.TabIndex = 78
        Me.max8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(174, 6)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 15)
        Me.Label64.TabIndex = 77
        Me.Label64.Text = "to"
        '
        'fan8
        '
        Me.fan8.Location = New System.Drawing.Point(388, 2)
        Me.fan8.Name = "fan8"
        Me.fan8.Size = New System.Drawing.Size(44, 21)
        Me.fan8.TabIndex = 75
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(359, 5)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 15)
        Me.Label65.TabIndex = 74
        Me.Label65.Text = "Fan"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(431, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(16, 15)
        Me.Label66.TabIndex = 76
        Me.Label66.Text = "%"
        '
        'gas8
        '
        Me.gas8.Location = New System.Drawing.Point(296, 3)
        Me.gas8.Name = "gas8"
        Me.gas8.Size = New System.Drawing.Size(44, 21)
        Me.gas8.TabIndex = 72
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(267, 6)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(32, 15)
        Me.Label67.TabIndex = 71
        Me.Label67.Text = "Gas"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(341, 6)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 15)
        Me.Label68.TabIndex = 73
        Me.Label68.Text = "%"
        '
        'min8
        '
        Me.min8.Location = New System.Drawing.Point(119, 3)
        Me.min8.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min8.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min8.Name = "min8"
        Me.min8.Size = New System.Drawing.Size(52, 21)
        Me.min8.TabIndex = 25
        Me.min8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.ForeColor = System.Drawing.Color.Black
        Me.chk8.Location = New System.Drawing.Point(34, 4)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(85, 19)
        Me.chk8.TabIndex = 23
        Me.chk8.Text = "Enable Temp"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Navy
        Me.Label69.Location = New System.Drawing.Point(0, 4)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(35, 19)
        Me.Label69.TabIndex = 99
        Me.Label69.Text = "8"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P9.Controls.Add(Me.max9)
        Me.P9.Controls.Add(Me.Label70)
        Me.P9.Controls.Add(Me.fan9)
        Me.P9.Controls.Add(Me.Label71)
        Me.P9.Controls.Add(Me.Label72)
        Me.P9.Controls.Add(Me.gas9)
        Me.P9.Controls.Add(Me.Label73)
        Me.P9.Controls.Add(Me.Label74)
        Me.P9.Controls.Add(Me.min9)
        Me.P9.Controls.Add(Me.chk9)
        Me.P9.Controls.Add(Me.Label75)
        Me.P9.Location = New System.Drawing.Point(3, 96)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(448, 28)
        Me.P9.TabIndex = 35
        '
        'max9
        '
        Me.max9.Location = New System.Drawing.Point(194, 3)
        Me.max9.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max9.Name = "max9"
        Me.max9.Size = New System.Drawing.Size(52, 21)
        Me.max9.TabIndex = 78
        Me.max9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(174, 6)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(17, 15)
        Me.Label70.TabIndex = 77
        Me.Label70.Text = "to"
        '
        'fan9
        '
        Me.fan9.Location = New System.Drawing.Point(388, 2)
        Me.fan9.Name = "fan9"
        Me.fan9.Size = New System.Drawing.Size(44, 21)
        Me.fan9.TabIndex = 75
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(359, 5)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(30, 15)
        Me.Label71.TabIndex = 74
        Me.Label71.Text = "Fan"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(431, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(16, 15)
        Me.Label72.TabIndex = 76
        Me.Label72.Text = "%"
        '
        'gas9
        '
        Me.gas9.Location = New System.Drawing.Point(296, 3)
        Me.gas9.Name = "gas9"
        Me.gas9.Size = New System.Drawing.Size(44, 21)
        Me.gas9.TabIndex = 72
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(267, 6)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(32, 15)
        Me.Label73.TabIndex = 71
        Me.Label73.Text = "Gas"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(341, 6)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 15)
        Me.Label74.TabIndex = 73
        Me.Label74.Text = "%"
        '
        'min9
        '
        Me.min9.Location = New System.Drawing.Point(119, 3)
        Me.min9.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min9.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min9.Name = "min9"
        Me.min9.Size = New System.Drawing.Size(52, 21)
        Me.min9.TabIndex = 25
        Me.min9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.ForeColor = System.Drawing.Color.Black
        Me.chk9.Location = New System.Drawing.Point(34, 4)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(85, 19)
        Me.chk9.TabIndex = 23
        Me.chk9.Text = "Enable Temp"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Navy
        Me.Label75.Location = New System.Drawing.Point(0, 3)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(35, 19)
        Me.Label75.TabIndex = 99
        Me.Label75.Text = "9"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRules1
        '
        Me.PRules1.Controls.Add(Me.P1)
        Me.PRules1.Controls.Add(Me.P5)
        Me.PRules1.Controls.Add(Me.P2)
        Me.PRules1.Controls.Add(Me.P3)
        Me.PRules1.Controls.Add(Me.P4)
        Me.PRules1.Location = New System.Drawing.Point(3, 3)
        Me.PRules1.Name = "PRules1"
        Me.PRules1.Size = New System.Drawing.Size(460, 159)
        Me.PRules1.TabIndex = 90
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.P1.Controls.Add(Me.Label78)
        Me.P1.Location = New System.Drawing.Point(3, 3)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(448, 28)
        Me.P1.TabIndex = 25
        '
        'max1
        '
        Me.max1.Location = New System.Drawing.Point(194, 3)
        Me.max1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max1.Name = "max1"
        Me.max1.Size = New System.Drawing.Size(52, 21)
        Me.max1.TabIndex = 78
        Me.max1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(174, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 15)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "to"
        '
        'fan1
        '
        Me.fan1.Location = New System.Drawing.Point(388, 2)
        Me.fan1.Name = "fan1"
        Me.fan1.Size = New System.Drawing.Size(44, 21)
        Me.fan1.TabIndex = 75
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(359, 5)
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
        Me.Label18.Location = New System.Drawing.Point(431, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 15)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "%"
        '
        'gas1
        '
        Me.gas1.Location = New System.Drawing.Point(297, 3)
        Me.gas1.Name = "gas1"
        Me.gas1.Size = New System.Drawing.Size(44, 21)
        Me.gas1.TabIndex = 72
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(267, 6)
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
        Me.Label20.Location = New System.Drawing.Point(341, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 15)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "%"
        '
        'min1
        '
        Me.min1.Location = New System.Drawing.Point(119, 3)
        Me.min1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(52, 21)
        Me.min1.TabIndex = 25
        Me.min1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.ForeColor = System.Drawing.Color.Black
        Me.chk1.Location = New System.Drawing.Point(35, 4)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(85, 19)
        Me.chk1.TabIndex = 23
        Me.chk1.Text = "Enable Temp"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Navy
        Me.Label78.Location = New System.Drawing.Point(0, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 19)
        Me.Label78.TabIndex = 98
        Me.Label78.Text = "1"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5.Controls.Add(Me.max5)
        Me.P5.Controls.Add(Me.Label32)
        Me.P5.Controls.Add(Me.fan5)
        Me.P5.Controls.Add(Me.Label37)
        Me.P5.Controls.Add(Me.Label39)
        Me.P5.Controls.Add(Me.gas5)
        Me.P5.Controls.Add(Me.Label40)
        Me.P5.Controls.Add(Me.Label41)
        Me.P5.Controls.Add(Me.min5)
        Me.P5.Controls.Add(Me.chk5)
        Me.P5.Controls.Add(Me.Label45)
        Me.P5.Location = New System.Drawing.Point(3, 127)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(448, 28)
        Me.P5.TabIndex = 89
        '
        'max5
        '
        Me.max5.Location = New System.Drawing.Point(194, 3)
        Me.max5.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max5.Name = "max5"
        Me.max5.Size = New System.Drawing.Size(52, 21)
        Me.max5.TabIndex = 78
        Me.max5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(174, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(17, 15)
        Me.Label32.TabIndex = 77
        Me.Label32.Text = "to"
        '
        'fan5
        '
        Me.fan5.Location = New System.Drawing.Point(388, 2)
        Me.fan5.Name = "fan5"
        Me.fan5.Size = New System.Drawing.Size(44, 21)
        Me.fan5.TabIndex = 75
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(359, 5)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 15)
        Me.Label37.TabIndex = 74
        Me.Label37.Text = "Fan"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(431, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 15)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "%"
        '
        'gas5
        '
        Me.gas5.Location = New System.Drawing.Point(296, 3)
        Me.gas5.Name = "gas5"
        Me.gas5.Size = New System.Drawing.Size(44, 21)
        Me.gas5.TabIndex = 72
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(267, 6)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 15)
        Me.Label40.TabIndex = 71
        Me.Label40.Text = "Gas"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(341, 6)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 15)
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "%"
        '
        'min5
        '
        Me.min5.Location = New System.Drawing.Point(119, 3)
        Me.min5.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min5.Name = "min5"
        Me.min5.Size = New System.Drawing.Size(52, 21)
        Me.min5.TabIndex = 25
        Me.min5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.ForeColor = System.Drawing.Color.Black
        Me.chk5.Location = New System.Drawing.Point(34, 4)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(85, 19)
        Me.chk5.TabIndex = 23
        Me.chk5.Text = "Enable Temp"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Navy
        Me.Label45.Location = New System.Drawing.Point(0, 4)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 19)
        Me.Label45.TabIndex = 99
        Me.Label45.Text = "5"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2.Controls.Add(Me.max2)
        Me.P2.Controls.Add(Me.Label12)
        Me.P2.Controls.Add(Me.fan2)
        Me.P2.Controls.Add(Me.Label13)
        Me.P2.Controls.Add(Me.Label14)
        Me.P2.Controls.Add(Me.gas2)
        Me.P2.Controls.Add(Me.Label15)
        Me.P2.Controls.Add(Me.Label16)
        Me.P2.Controls.Add(Me.min2)
        Me.P2.Controls.Add(Me.chk2)
        Me.P2.Controls.Add(Me.Label42)
        Me.P2.Location = New System.Drawing.Point(3, 34)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(448, 28)
        Me.P2.TabIndex = 33
        '
        'max2
        '
        Me.max2.Location = New System.Drawing.Point(194, 3)
        Me.max2.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max2.Name = "max2"
        Me.max2.Size = New System.Drawing.Size(52, 21)
        Me.max2.TabIndex = 78
        Me.max2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(174, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 15)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = "to"
        '
        'fan2
        '
        Me.fan2.Location = New System.Drawing.Point(388, 2)
        Me.fan2.Name = "fan2"
        Me.fan2.Size = New System.Drawing.Size(44, 21)
        Me.fan2.TabIndex = 75
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(359, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 15)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Fan"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(431, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 15)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "%"
        '
        'gas2
        '
        Me.gas2.Location = New System.Drawing.Point(296, 3)
        Me.gas2.Name = "gas2"
        Me.gas2.Size = New System.Drawing.Size(44, 21)
        Me.gas2.TabIndex = 72
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(267, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 15)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Gas"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(341, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 15)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "%"
        '
        'min2
        '
        Me.min2.Location = New System.Drawing.Point(119, 3)
        Me.min2.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(52, 21)
        Me.min2.TabIndex = 25
        Me.min2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.ForeColor = System.Drawing.Color.Black
        Me.chk2.Location = New System.Drawing.Point(34, 4)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(85, 19)
        Me.chk2.TabIndex = 23
        Me.chk2.Text = "Enable Temp"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Navy
        Me.Label42.Location = New System.Drawing.Point(0, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(35, 19)
        Me.Label42.TabIndex = 99
        Me.Label42.Text = "2"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P3.Controls.Add(Me.max3)
        Me.P3.Controls.Add(Me.Label21)
        Me.P3.Controls.Add(Me.fan3)
        Me.P3.Controls.Add(Me.Label22)
        Me.P3.Controls.Add(Me.Label23)
        Me.P3.Controls.Add(Me.gas3)
        Me.P3.Controls.Add(Me.Label24)
        Me.P3.Controls.Add(Me.Label25)
        Me.P3.Controls.Add(Me.min3)
        Me.P3.Controls.Add(Me.chk3)
        Me.P3.Controls.Add(Me.Label43)
        Me.P3.Location = New System.Drawing.Point(3, 65)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(448, 28)
        Me.P3.TabIndex = 34
        '
        'max3
        '
        Me.max3.Location = New System.Drawing.Point(194, 3)
        Me.max3.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max3.Name = "max3"
        Me.max3.Size = New System.Drawing.Size(52, 21)
        Me.max3.TabIndex = 78
        Me.max3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(174, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 15)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = "to"
        '
        'fan3
        '
        Me.fan3.Location = New System.Drawing.Point(388, 2)
        Me.fan3.Name = "fan3"
        Me.fan3.Size = New System.Drawing.Size(44, 21)
        Me.fan3.TabIndex = 75
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(359, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 15)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = "Fan"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(431, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 15)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = "%"
        '
        'gas3
        '
        Me.gas3.Location = New System.Drawing.Point(296, 3)
        Me.gas3.Name = "gas3"
        Me.gas3.Size = New System.Drawing.Size(44, 21)
        Me.gas3.TabIndex = 72
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(267, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 15)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = "Gas"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(341, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 15)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = "%"
        '
        'min3
        '
        Me.min3.Location = New System.Drawing.Point(119, 3)
        Me.min3.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(52, 21)
        Me.min3.TabIndex = 25
        Me.min3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.ForeColor = System.Drawing.Color.Black
        Me.chk3.Location = New System.Drawing.Point(34, 4)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(85, 19)
        Me.chk3.TabIndex = 23
        Me.chk3.Text = "Enable Temp"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Navy
        Me.Label43.Location = New System.Drawing.Point(0, 4)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(35, 19)
        Me.Label43.TabIndex = 99
        Me.Label43.Text = "3"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P4.Controls.Add(Me.max4)
        Me.P4.Controls.Add(Me.Label26)
        Me.P4.Controls.Add(Me.fan4)
        Me.P4.Controls.Add(Me.Label27)
        Me.P4.Controls.Add(Me.Label28)
        Me.P4.Controls.Add(Me.gas4)
        Me.P4.Controls.Add(Me.Label29)
        Me.P4.Controls.Add(Me.Label30)
        Me.P4.Controls.Add(Me.min4)
        Me.P4.Controls.Add(Me.chk4)
        Me.P4.Controls.Add(Me.Label44)
        Me.P4.Location = New System.Drawing.Point(3, 96)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(448, 28)
        Me.P4.TabIndex = 35
        '
        'max4
        '
        Me.max4.Location = New System.Drawing.Point(194, 3)
        Me.max4.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max4.Name = "max4"
        Me.max4.Size = New System.Drawing.Size(52, 21)
        Me.max4.TabIndex = 78
        Me.max4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(174, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 15)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = "to"
        '
        'fan4
        '
        Me.fan4.Location = New System.Drawing.Point(388, 2)
        Me.fan4.Name = "fan4"
        Me.fan4.Size = New System.Drawing.Size(44, 21)
        Me.fan4.TabIndex = 75
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(359, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 15)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = "Fan"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(431, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 15)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "%"
        '
        'gas4
        '
        Me.gas4.Location = New System.Drawing.Point(296, 3)
        Me.gas4.Name = "gas4"
        Me.gas4.Size = New System.Drawing.Size(44, 21)
        Me.gas4.TabIndex = 72
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(267, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 15)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "Gas"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(341, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 15)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "%"
        '
        'min4
        '
        Me.min4.Location = New System.Drawing.Point(119, 3)
        Me.min4.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min4.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.min4.Name = "min4"
        Me.min4.Size = New System.Drawing.Size(52, 21)
        Me.min4.TabIndex = 25
        Me.min4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.ForeColor = System.Drawing.Color.Black
        Me.chk4.Location = New System.Drawing.Point(34, 4)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(85, 19)
        Me.chk4.TabIndex = 23
        Me.chk4.Text = "Enable Temp"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.Location = New System.Drawing.Point(0, 3)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(35, 19)
        Me.Label44.TabIndex = 99
        Me.Label44.Text = "4"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdRemoveRule
        '
        Me.cmdRemoveRule.BackColor = System.Drawing.Color.White
        Me.cmdRemoveRule.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdRemoveRule.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdRemoveRule.Location = New System.Drawing.Point(527, 85)
        Me.cmdRemoveRule.Name = "cmdRemoveRule"
        Me.cmdRemoveRule.ShowTextEffects = False
        Me.cmdRemoveRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdRemoveRule.TabIndex = 114
        Me.cmdRemoveRule.Text = "Remove Rule"
        Me.cmdRemoveRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdEditRule
        '
        Me.cmdEditRule.BackColor = System.Drawing.Color.White
        Me.cmdEditRule.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdEditRule.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdEditRule.Location = New System.Drawing.Point(426, 85)
        Me.cmdEditRule.Name = "cmdEditRule"
        Me.cmdEditRule.ShowTextEffects = False
        Me.cmdEditRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdEditRule.TabIndex = 113
        Me.cmdEditRule.Text = "Edit"
        Me.cmdEditRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdAddRule
        '
        Me.cmdAddRule.BackColor = System.Drawing.Color.White
        Me.cmdAddRule.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdAddRule.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdAddRule.Location = New System.Drawing.Point(325, 85)
        Me.cmdAddRule.Name = "cmdAddRule"
        Me.cmdAddRule.ShowTextEffects = False
        Me.cmdAddRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdAddRule.TabIndex = 112
        Me.cmdAddRule.Text = "Add Rule"
        Me.cmdAddRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'lstRules
        '
        Me.lstRules.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colActive, Me.colRuleName, Me.colIfTemp, Me.colThen, Me.colAnd, Me.colThenSelect, Me.colFrom})
        Me.lstRules.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRules.FullRowSelect = True
        Me.lstRules.GridLines = True
        Me.lstRules.Location = New System.Drawing.Point(3, 113)
        Me.lstRules.Name = "lstRules"
        Me.lstRules.Size = New System.Drawing.Size(620, 184)
        Me.lstRules.TabIndex = 111
        Me.lstRules.UseCompatibleStateImageBehavior = False
        Me.lstRules.View = System.Windows.Forms.View.Details
        '
        'colActive
        '
        Me.colActive.Text = "Active?"
        Me.colActive.Width = 79
        '
        'colRuleName
        '
        Me.colRuleName.Text = "Rule Name"
        Me.colRuleName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colRuleName.Width = 70
        '
        'colIfTemp
        '
        Me.colIfTemp.Text = "If Temp"
        Me.colIfTemp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colIfTemp.Width = 74
        '
        'colThen
        '
        Me.colThen.Text = "Then"
        Me.colThen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colThen.Width = 73
        '
        'colAnd
        '
        Me.colAnd.Text = "And"
        Me.colAnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colAnd.Width = 71
        '
        'colThenSelect
        '
        Me.colThenSelect.Text = "Then Select"
        Me.colThenSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colThenSelect.Width = 117
        '
        'colFrom
        '
        Me.colFrom.Text = "From"
        Me.colFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.colFrom.Width = 67
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.ForeColor = System.Drawing.Color.Maroon
        Me.chkAll.Location = New System.Drawing.Point(61, 301)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(79, 19)
        Me.chkAll.TabIndex = 36
        Me.chkAll.Text = "Enable All"
        Me.chkAll.UseVisualStyleBackColor = True
        Me.chkAll.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(240, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 14)
        Me.Label36.TabIndex = 32
        Me.Label36.Text = "Seconds"
        '
        'numDelay
        '
        Me.numDelay.Location = New System.Drawing.Point(188, 77)
        Me.numDelay.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.numDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDelay.Name = "numDelay"
        Me.numDelay.Size = New System.Drawing.Size(52, 21)
        Me.numDelay.TabIndex = 31
        Me.numDelay.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(9, 80)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(177, 14)
        Me.Label35.TabIndex = 30
        Me.Label35.Text = "Delay Between Roaster Rules:"
        '
        'chkEnableTemp
        '
        Me.chkEnableTemp.AutoSize = True
        Me.chkEnableTemp.ForeColor = System.Drawing.Color.Black
        Me.chkEnableTemp.Location = New System.Drawing.Point(12, 55)
        Me.chkEnableTemp.Name = "chkEnableTemp"
        Me.chkEnableTemp.Size = New System.Drawing.Size(183, 19)
        Me.chkEnableTemp.TabIndex = 29
        Me.chkEnableTemp.Text = "Allow Roaster To Take Actions"
        Me.chkEnableTemp.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(7, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(608, 31)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "(Control events within the Coffee Roast based on preloaded configurations and sen" & _
    "sor heat data over specific temperatures or a specific time periods)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(9, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 15)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Roasting Automation"
        '
        'tabGraphs
        '
        Me.tabGraphs.Controls.Add(Me.Label79)
        Me.tabGraphs.Controls.Add(Me.lblRoRYNeg)
        Me.tabGraphs.Controls.Add(Me.Label80)
        Me.tabGraphs.Controls.Add(Me.Label84)
        Me.tabGraphs.Controls.Add(Me.Label83)
        Me.tabGraphs.Controls.Add(Me.Label81)
        Me.tabGraphs.Controls.Add(Me.Label82)
        Me.tabGraphs.Controls.Add(Me.lblRoRYPlus)
        Me.tabGraphs.Controls.Add(Me.tbRoRYPlus)
        Me.tabGraphs.Controls.Add(Me.lblGraphY)
        Me.tabGraphs.Controls.Add(Me.tbGraphY)
        Me.tabGraphs.Controls.Add(Me.lblRoRGraph)
        Me.tabGraphs.Controls.Add(Me.tbRoRGraph)
        Me.tabGraphs.Controls.Add(Me.lblGraphMin)
        Me.tabGraphs.Controls.Add(Me.tbGraphMin)
        Me.tabGraphs.Controls.Add(Me.Label76)
        Me.tabGraphs.Controls.Add(Me.Label77)
        Me.tabGraphs.Controls.Add(Me.tbRoRyNeg)
        Me.tabGraphs.Location = New System.Drawing.Point(4, 24)
        Me.tabGraphs.Name = "tabGraphs"
        Me.tabGraphs.Size = New System.Drawing.Size(626, 323)
        Me.tabGraphs.TabIndex = 6
        Me.tabGraphs.Text = "Roasting Trends"
        Me.tabGraphs.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label79.Location = New System.Drawing.Point(21, 178)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(165, 14)
        Me.Label79.TabIndex = 40
        Me.Label79.Text = "-* RoR Y Axis Negative Side"
        '
        'lblRoRYNeg
        '
        Me.lblRoRYNeg.AutoSize = True
        Me.lblRoRYNeg.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRYNeg.ForeColor = System.Drawing.Color.Black
        Me.lblRoRYNeg.Location = New System.Drawing.Point(540, 194)
        Me.lblRoRYNeg.Name = "lblRoRYNeg"
        Me.lblRoRYNeg.Size = New System.Drawing.Size(37, 15)
        Me.lblRoRYNeg.TabIndex = 39
        Me.lblRoRYNeg.Text = "Low"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Gray
        Me.Label80.Location = New System.Drawing.Point(7, 245)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(484, 32)
        Me.Label80.TabIndex = 28
        Me.Label80.Text = "(These values will have a delay when being used, keep in consideration about chan" & _
    "ges occurring to fast which can impact the effectiveness of the roast)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label84.Location = New System.Drawing.Point(21, 134)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(162, 14)
        Me.Label84.TabIndex = 37
        Me.Label84.Text = "-* RoR Y Axis Positive Side"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label83.Location = New System.Drawing.Point(21, 93)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(135, 14)
        Me.Label83.TabIndex = 36
        Me.Label83.Text = "-* Graph Y Axis Maximum"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Navy
        Me.Label81.Location = New System.Drawing.Point(9, 228)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(170, 15)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "Temperature Tracking"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label82.Location = New System.Drawing.Point(21, 54)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(65, 14)
        Me.Label82.TabIndex = 35
        Me.Label82.Text = "Wait Time"
        '
        'lblRoRYPlus
        '
        Me.lblRoRYPlus.AutoSize = True
        Me.lblRoRYPlus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRYPlus.ForeColor = System.Drawing.Color.Black
        Me.lblRoRYPlus.Location = New System.Drawing.Point(540, 150)
        Me.lblRoRYPlus.Name = "lblRoRYPlus"
        Me.lblRoRYPlus.Size = New System.Drawing.Size(40, 15)
        Me.lblRoRYPlus.TabIndex = 34
        Me.lblRoRYPlus.Text = "High"
        '
        'tbRoRYPlus
        '
        Me.tbRoRYPlus.BackColor = System.Drawing.Color.White
        Me.tbRoRYPlus.Location = New System.Drawing.Point(12, 150)
        Me.tbRoRYPlus.Maximum = 60
        Me.tbRoRYPlus.Minimum = 10
        Me.tbRoRYPlus.Name = "tbRoRYPlus"
        Me.tbRoRYPlus.Size = New System.Drawing.Size(517, 45)
        Me.tbRoRYPlus.TabIndex = 33
        Me.tbRoRYPlus.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbRoRYPlus.Value = 20
        '
        'lblGraphY
        '
        Me.lblGraphY.AutoSize = True
        Me.lblGraphY.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGraphY.ForeColor = System.Drawing.Color.Black
        Me.lblGraphY.Location = New System.Drawing.Point(540, 109)
        Me.lblGraphY.Name = "lblGraphY"
        Me.lblGraphY.Size = New System.Drawing.Size(40, 15)
        Me.lblGraphY.TabIndex = 32
        Me.lblGraphY.Text = "High"
        '
        'tbGraphY
        '
        Me.tbGraphY.BackColor = System.Drawing.Color.White
        Me.tbGraphY.LargeChange = 50
        Me.tbGraphY.Location = New System.Drawing.Point(12, 109)
        Me.tbGraphY.Maximum = 400
        Me.tbGraphY.Minimum = 200
        Me.tbGraphY.Name = "tbGraphY"
        Me.tbGraphY.Size = New System.Drawing.Size(517, 45)
        Me.tbGraphY.SmallChange = 50
        Me.tbGraphY.TabIndex = 31
        Me.tbGraphY.TickFrequency = 50
        Me.tbGraphY.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbGraphY.Value = 400
        '
        'lblRoRGraph
        '
        Me.lblRoRGraph.AutoSize = True
        Me.lblRoRGraph.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRGraph.ForeColor = System.Drawing.Color.Black
        Me.lblRoRGraph.Location = New System.Drawing.Point(540, 283)
        Me.lblRoRGraph.Name = "lblRoRGraph"
        Me.lblRoRGraph.Size = New System.Drawing.Size(58, 15)
        Me.lblRoRGraph.TabIndex = 30
        Me.lblRoRGraph.Text = "Every 2 s"
        '
        'tbRoRGraph
        '
        Me.tbRoRGraph.BackColor = System.Drawing.Color.White
        Me.tbRoRGraph.Location = New System.Drawing.Point(12, 282)
        Me.tbRoRGraph.Maximum = 5
        Me.tbRoRGraph.Minimum = 1
        Me.tbRoRGraph.Name = "tbRoRGraph"
        Me.tbRoRGraph.Size = New System.Drawing.Size(517, 45)
        Me.tbRoRGraph.TabIndex = 29
        Me.tbRoRGraph.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbRoRGraph.Value = 1
        '
        'lblGraphMin
        '
        Me.lblGraphMin.AutoSize = True
        Me.lblGraphMin.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGraphMin.ForeColor = System.Drawing.Color.Black
        Me.lblGraphMin.Location = New System.Drawing.Point(540, 69)
        Me.lblGraphMin.Name = "lblGraphMin"
        Me.lblGraphMin.Size = New System.Drawing.Size(70, 15)
        Me.lblGraphMin.TabIndex = 26
        Me.lblGraphMin.Text = "20 Minutes"
        '
        'tbGraphMin
        '
        Me.tbGraphMin.BackColor = System.Drawing.Color.White
        Me.tbGraphMin.Location = New System.Drawing.Point(12, 69)
        Me.tbGraphMin.Maximum = 30
        Me.tbGraphMin.Minimum = 10
        Me.tbGraphMin.Name = "tbGraphMin"
        Me.tbGraphMin.Size = New System.Drawing.Size(517, 45)
        Me.tbGraphMin.TabIndex = 25
        Me.tbGraphMin.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbGraphMin.Value = 25
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(7, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(484, 49)
        Me.Label76.TabIndex = 24
        Me.Label76.Text = "(Some computers have difficulty processing data which is vital for graphical repr" & _
    "esentation on the main screen, these following suggestions can help your coffee " & _
    "roast program)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Navy
        Me.Label77.Location = New System.Drawing.Point(9, 6)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(104, 15)
        Me.Label77.TabIndex = 23
        Me.Label77.Text = "Trends Settings"
        '
        'tbRoRyNeg
        '
        Me.tbRoRyNeg.BackColor = System.Drawing.Color.White
        Me.tbRoRyNeg.Location = New System.Drawing.Point(12, 194)
        Me.tbRoRyNeg.Maximum = 60
        Me.tbRoRyNeg.Name = "tbRoRyNeg"
        Me.tbRoRyNeg.Size = New System.Drawing.Size(517, 45)
        Me.tbRoRyNeg.TabIndex = 38
        Me.tbRoRyNeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbRoRyNeg.Value = 20
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lockSlidersorPickers)
        Me.TabPage1.Controls.Add(Me.cmbSliderOrNumpicker)
        Me.TabPage1.Controls.Add(Me.Label90)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(626, 323)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "Slider Preference"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lockSlidersorPickers
        '
        Me.lockSlidersorPickers.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockSlidersorPickers.Image = CType(resources.GetObject("lockSlidersorPickers.Image"), System.Drawing.Image)
        Me.lockSlidersorPickers.Location = New System.Drawing.Point(380, 12)
        Me.lockSlidersorPickers.Name = "lockSlidersorPickers"
        Me.lockSlidersorPickers.Size = New System.Drawing.Size(24, 24)
        Me.lockSlidersorPickers.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockSlidersorPickers.TabIndex = 119
        Me.lockSlidersorPickers.TabStop = False
        Me.lockSlidersorPickers.Visible = False
        '
        'cmbSliderOrNumpicker
        '
        Me.cmbSliderOrNumpicker.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSliderOrNumpicker.FormattingEnabled = True
        Me.cmbSliderOrNumpicker.Items.AddRange(New Object() {"Sliders", "Numeric Picker"})
        Me.cmbSliderOrNumpicker.Location = New System.Drawing.Point(203, 12)
        Me.cmbSliderOrNumpicker.Name = "cmbSliderOrNumpicker"
        Me.cmbSliderOrNumpicker.Size = New System.Drawing.Size(172, 23)
        Me.cmbSliderOrNumpicker.TabIndex = 16
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(11, 15)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(183, 15)
        Me.Label90.TabIndex = 15
        Me.Label90.Text = "Manual Slider Input Preference:"
        '
        'lblSettings
        '
        Me.lblSettings.AutoSize = True
        Me.lblSettings.Location = New System.Drawing.Point(217, 365)
        Me.lblSettings.Name = "lblSettings"
        Me.lblSettings.Size = New System.Drawing.Size(102, 15)
        Me.lblSettings.TabIndex = 12
        Me.lblSettings.Text = "Client Connected"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.White
        Me.TrackBar1.Location = New System.Drawing.Point(12, 200)
        Me.TrackBar1.Maximum = 60
        Me.TrackBar1.Minimum = 10
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(387, 45)
        Me.TrackBar1.TabIndex = 38
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 20
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClose.Location = New System.Drawing.Point(538, 356)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(93, 29)
        Me.cmdClose.TabIndex = 88
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdApply
        '
        Me.cmdApply.BackColor = System.Drawing.Color.White
        Me.cmdApply.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdApply.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdApply.Location = New System.Drawing.Point(439, 356)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(93, 29)
        Me.cmdApply.TabIndex = 87
        Me.cmdApply.Text = "Save"
        Me.cmdApply.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdDefaults
        '
        Me.cmdDefaults.BackColor = System.Drawing.Color.White
        Me.cmdDefaults.ButtonTheme = CButton.CButton.Themes.Magic
        Me.cmdDefaults.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDefaults.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDefaults.Location = New System.Drawing.Point(3, 355)
        Me.cmdDefaults.Name = "cmdDefaults"
        Me.cmdDefaults.Size = New System.Drawing.Size(122, 30)
        Me.cmdDefaults.TabIndex = 86
        Me.cmdDefaults.Text = "Restore Defaults"
        Me.cmdDefaults.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmbBaudrate
        '
        Me.cmbBaudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBaudrate.FormattingEnabled = True
        Me.cmbBaudrate.Items.AddRange(New Object() {"38400", "56000"})
        Me.cmbBaudrate.Location = New System.Drawing.Point(312, 2)
        Me.cmbBaudrate.Name = "cmbBaudrate"
        Me.cmbBaudrate.Size = New System.Drawing.Size(104, 23)
        Me.cmbBaudrate.TabIndex = 18
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(238, 7)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(68, 15)
        Me.Label91.TabIndex = 17
        Me.Label91.Text = "Baud Rate:"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(635, 389)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.cmdDefaults)
        Me.Controls.Add(Me.lblSettings)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Coffee Roast Settings"
        Me.TabControl1.ResumeLayout(False)
        Me.Device.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pDelta.ResumeLayout(False)
        Me.pDelta.PerformLayout()
        Me.pnlGasFanControl.ResumeLayout(False)
        Me.pnlGasFanControl.PerformLayout()
        CType(Me.tbDrSp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMaximums.ResumeLayout(False)
        Me.tabDevice.ResumeLayout(False)
        Me.tabDevice.PerformLayout()
        CType(Me.tbLoadTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbFlue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbExht, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbBean, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDrum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCupProp.ResumeLayout(False)
        Me.tabCupProp.PerformLayout()
        Me.tabRoasting.ResumeLayout(False)
        Me.tabRoasting.PerformLayout()
        CType(Me.LockMultiRule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRules_OLD.ResumeLayout(False)
        Me.PRules2.ResumeLayout(False)
        Me.P6.ResumeLayout(False)
        Me.P6.PerformLayout()
        CType(Me.max6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P10.ResumeLayout(False)
        Me.P10.PerformLayout()
        CType(Me.max10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P7.ResumeLayout(False)
        Me.P7.PerformLayout()
        CType(Me.max7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P8.ResumeLayout(False)
        Me.P8.PerformLayout()
        CType(Me.max8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P9.ResumeLayout(False)
        Me.P9.PerformLayout()
        CType(Me.max9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PRules1.ResumeLayout(False)
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P5.ResumeLayout(False)
        Me.P5.PerformLayout()
        CType(Me.max5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P2.ResumeLayout(False)
        Me.P2.PerformLayout()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3.ResumeLayout(False)
        Me.P3.PerformLayout()
        CType(Me.max3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P4.ResumeLayout(False)
        Me.P4.PerformLayout()
        CType(Me.max4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabGraphs.ResumeLayout(False)
        Me.tabGraphs.PerformLayout()
        CType(Me.tbRoRYPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGraphY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRoRGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGraphMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRoRyNeg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.lockSlidersorPickers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
