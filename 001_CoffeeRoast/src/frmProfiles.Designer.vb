Partial Class frmProfiles
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfiles))
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series27 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series33 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series34 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series35 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series36 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series37 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series38 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Me.lblProfTitle = New System.Windows.Forms.Label()
        Me.opFlue = New System.Windows.Forms.CheckBox()
        Me.opExht = New System.Windows.Forms.CheckBox()
        Me.opDrum = New System.Windows.Forms.CheckBox()
        Me.opBean = New System.Windows.Forms.CheckBox()
        Me.cmbProfiles = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.opGas = New System.Windows.Forms.CheckBox()
        Me.opFan = New System.Windows.Forms.CheckBox()
        Me.SSMain = New System.Windows.Forms.StatusStrip()
        Me.PB = New System.Windows.Forms.ToolStripProgressBar()
        Me.lblStatus1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GBMain = New System.Windows.Forms.GroupBox()
        Me.lbl1stCrackStart = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lockNotes = New System.Windows.Forms.PictureBox()
        Me.lockTpoint = New System.Windows.Forms.PictureBox()
        Me.chkAddNote = New System.Windows.Forms.CheckBox()
        Me.lblTurnPoint = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblDevRoast2 = New System.Windows.Forms.Label()
        Me.lblDevRoast1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblDevCrack2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblDevCrack1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkAdjustTime = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numDumpTemp = New System.Windows.Forms.NumericUpDown()
        Me.lblTU2 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtLoadTemp = New System.Windows.Forms.NumericUpDown()
        Me.txtBatchSize = New System.Windows.Forms.NumericUpDown()
        Me.lblModified = New System.Windows.Forms.Label()
        Me.lblProfTime = New System.Windows.Forms.Label()
        Me.lblHumidity = New System.Windows.Forms.Label()
        Me.lblAmbientTemp = New System.Windows.Forms.Label()
        Me.lblModified1 = New System.Windows.Forms.Label()
        Me.txtProfName = New System.Windows.Forms.TextBox()
        Me.lblHumidity1 = New System.Windows.Forms.Label()
        Me.lblAmbientTemp1 = New System.Windows.Forms.Label()
        Me.lblDumpTemp1 = New System.Windows.Forms.Label()
        Me.lblLoadTemp1 = New System.Windows.Forms.Label()
        Me.lblProfTime1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblProfName = New System.Windows.Forms.Label()
        Me.lblTU1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.cmdCupProperties = New System.Windows.Forms.Button()
        Me.lblCurrentPlotPoint = New System.Windows.Forms.Label()
        Me.pnlEdit = New System.Windows.Forms.Panel()
        Me.lockDspeed1 = New System.Windows.Forms.PictureBox()
        Me.radRPM = New System.Windows.Forms.RadioButton()
        Me.cmdUpdateVals = New System.Windows.Forms.Button()
        Me.chVisualEdit = New System.Windows.Forms.CheckBox()
        Me.radGas = New System.Windows.Forms.RadioButton()
        Me.radFan = New System.Windows.Forms.RadioButton()
        Me.lblCompare = New System.Windows.Forms.Label()
        Me.cmbCompare = New System.Windows.Forms.ComboBox()
        Me.cmdAdvancedEdit = New System.Windows.Forms.Button()
        Me.lblDevTime2 = New System.Windows.Forms.Label()
        Me.lblDevTime1 = New System.Windows.Forms.Label()
        Me.lblDevTimeC2 = New System.Windows.Forms.Label()
        Me.lblDevTimeC1 = New System.Windows.Forms.Label()
        Me.lblDevTDiff1 = New System.Windows.Forms.Label()
        Me.lblDevTDiff2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblDevCRoast2 = New System.Windows.Forms.Label()
        Me.lblDevTDiffRoast2 = New System.Windows.Forms.Label()
        Me.lblDevCRoastComp2 = New System.Windows.Forms.Label()
        Me.lblDevCRoast1 = New System.Windows.Forms.Label()
        Me.lblDevCRoastComp1 = New System.Windows.Forms.Label()
        Me.lblDevTDiffRoast1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkZoom = New System.Windows.Forms.CheckBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.SCMain = New System.Windows.Forms.SplitContainer()
        Me.Graph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GraphP = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.opDSpeed = New System.Windows.Forms.CheckBox()
        Me.opNotes = New System.Windows.Forms.CheckBox()
        Me.cmdCloud = New CButton.CButton()
        Me.cmdExport = New CButton.CButton()
        Me.cmdCupping = New CButton.CButton()
        Me.cmdProfCompare = New CButton.CButton()
        Me.cmdFS = New CButton.CButton()
        Me.cmdClearCompare = New CButton.CButton()
        Me.cmdCompare = New CButton.CButton()
        Me.cmdRoasterProfiles = New CButton.CButton()
        Me.cmdDLDevice = New CButton.CButton()
        Me.cmdUploadProfile = New CButton.CButton()
        Me.cmdAutoRun = New CButton.CButton()
        Me.cmdDeleteLocal = New CButton.CButton()
        Me.cmdUpdate = New CButton.CButton()
        Me.cmdLoadProfile = New CButton.CButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lockNotes1 = New System.Windows.Forms.PictureBox()
        Me.lockDspeed = New System.Windows.Forms.PictureBox()
        Me.lockZoom = New System.Windows.Forms.PictureBox()
        Me.lockCupping = New System.Windows.Forms.PictureBox()
        Me.cmdCompareFilter = New System.Windows.Forms.PictureBox()
        Me.cmdFilter = New System.Windows.Forms.PictureBox()
        Me.LockComparer = New System.Windows.Forms.PictureBox()
        Me.SSMain.SuspendLayout()
        Me.GBMain.SuspendLayout()
        CType(Me.lockNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockTpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDumpTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLoadTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBatchSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        CType(Me.lockDspeed1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.SCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCMain.Panel1.SuspendLayout()
        Me.SCMain.Panel2.SuspendLayout()
        Me.SCMain.SuspendLayout()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockNotes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockDspeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockZoom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockCupping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdCompareFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LockComparer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProfTitle
        '
        Me.lblProfTitle.AutoSize = True
        Me.lblProfTitle.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(83, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblProfTitle.Location = New System.Drawing.Point(226, 7)
        Me.lblProfTitle.Name = "lblProfTitle"
        Me.lblProfTitle.Size = New System.Drawing.Size(115, 22)
        Me.lblProfTitle.TabIndex = 23
        Me.lblProfTitle.Text = "Roast Profile"
        '
        'opFlue
        '
        Me.opFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opFlue.BackColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(71, Byte), Integer))
        Me.opFlue.Checked = True
        Me.opFlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFlue.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFlue.ForeColor = System.Drawing.Color.White
        Me.opFlue.Location = New System.Drawing.Point(426, 619)
        Me.opFlue.Name = "opFlue"
        Me.opFlue.Size = New System.Drawing.Size(52, 24)
        Me.opFlue.TabIndex = 42
        Me.opFlue.Text = "cmpFlueTemp2"
        Me.opFlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFlue.UseVisualStyleBackColor = False
        '
        'opExht
        '
        Me.opExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opExht.BackColor = System.Drawing.Color.Red
        Me.opExht.Checked = True
        Me.opExht.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opExht.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opExht.ForeColor = System.Drawing.Color.White
        Me.opExht.Location = New System.Drawing.Point(362, 619)
        Me.opExht.Name = "opExht"
        Me.opExht.Size = New System.Drawing.Size(61, 24)
        Me.opExht.TabIndex = 39
        Me.opExht.Text = "Exht Air"
        Me.opExht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opExht.UseVisualStyleBackColor = False
        '
        'opDrum
        '
        Me.opDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opDrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.opDrum.Checked = True
        Me.opDrum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDrum.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDrum.ForeColor = System.Drawing.Color.White
        Me.opDrum.Location = New System.Drawing.Point(299, 619)
        Me.opDrum.Name = "opDrum"
        Me.opDrum.Size = New System.Drawing.Size(60, 24)
        Me.opDrum.TabIndex = 36
        Me.opDrum.Text = "Drum"
        Me.opDrum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDrum.UseVisualStyleBackColor = False
        '
        'opBean
        '
        Me.opBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opBean.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.opBean.Checked = True
        Me.opBean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opBean.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opBean.ForeColor = System.Drawing.Color.White
        Me.opBean.Location = New System.Drawing.Point(238, 619)
        Me.opBean.Name = "opBean"
        Me.opBean.Size = New System.Drawing.Size(58, 24)
        Me.opBean.TabIndex = 33
        Me.opBean.Text = "Beans"
        Me.opBean.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opBean.UseVisualStyleBackColor = False
        '
        'cmbProfiles
        '
        Me.cmbProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfiles.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbProfiles.FormattingEnabled = True
        Me.cmbProfiles.Location = New System.Drawing.Point(8, 25)
        Me.cmbProfiles.Name = "cmbProfiles"
        Me.cmbProfiles.Size = New System.Drawing.Size(171, 22)
        Me.cmbProfiles.TabIndex = 46
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(5, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 18)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Roast Profile Files:"
        '
        'opGas
        '
        Me.opGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opGas.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.opGas.Checked = True
        Me.opGas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opGas.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opGas.ForeColor = System.Drawing.Color.White
        Me.opGas.Location = New System.Drawing.Point(481, 619)
        Me.opGas.Name = "opGas"
        Me.opGas.Size = New System.Drawing.Size(52, 24)
        Me.opGas.TabIndex = 53
        Me.opGas.Text = "Gas"
        Me.opGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opGas.UseVisualStyleBackColor = False
        '
        'opFan
        '
        Me.opFan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opFan.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.opFan.Checked = True
        Me.opFan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFan.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFan.ForeColor = System.Drawing.Color.White
        Me.opFan.Location = New System.Drawing.Point(536, 619)
        Me.opFan.Name = "opFan"
        Me.opFan.Size = New System.Drawing.Size(58, 24)
        Me.opFan.TabIndex = 54
        Me.opFan.Text = "Fan"
        Me.opFan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFan.UseVisualStyleBackColor = False
        '
        'SSMain
        '
        Me.SSMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PB, Me.lblStatus1})
        Me.SSMain.Location = New System.Drawing.Point(0, 650)
        Me.SSMain.Name = "SSMain"
        Me.SSMain.Size = New System.Drawing.Size(1295, 22)
        Me.SSMain.TabIndex = 59
        Me.SSMain.Text = "StatusStrip1"
        '
        'PB
        '
        Me.PB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(100, 16)
        Me.PB.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.PB.Visible = False
        '
        'lblStatus1
        '
        Me.lblStatus1.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus1.Name = "lblStatus1"
        Me.lblStatus1.Size = New System.Drawing.Size(1280, 17)
        Me.lblStatus1.Spring = True
        Me.lblStatus1.Text = "PROFILING SOFTWARE - SolveTo"
        Me.lblStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GBMain
        '
        Me.GBMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GBMain.Controls.Add(Me.lbl1stCrackStart)
        Me.GBMain.Controls.Add(Me.Label8)
        Me.GBMain.Controls.Add(Me.lockNotes)
        Me.GBMain.Controls.Add(Me.lockTpoint)
        Me.GBMain.Controls.Add(Me.chkAddNote)
        Me.GBMain.Controls.Add(Me.lblTurnPoint)
        Me.GBMain.Controls.Add(Me.Label5)
        Me.GBMain.Controls.Add(Me.Label7)
        Me.GBMain.Controls.Add(Me.lblDevRoast2)
        Me.GBMain.Controls.Add(Me.lblDevRoast1)
        Me.GBMain.Controls.Add(Me.Label10)
        Me.GBMain.Controls.Add(Me.lblDevCrack2)
        Me.GBMain.Controls.Add(Me.Label11)
        Me.GBMain.Controls.Add(Me.lblDevCrack1)
        Me.GBMain.Controls.Add(Me.Label12)
        Me.GBMain.Controls.Add(Me.Label13)
        Me.GBMain.Controls.Add(Me.chkAdjustTime)
        Me.GBMain.Controls.Add(Me.Label6)
        Me.GBMain.Controls.Add(Me.numDumpTemp)
        Me.GBMain.Controls.Add(Me.lblTU2)
        Me.GBMain.Controls.Add(Me.Label35)
        Me.GBMain.Controls.Add(Me.txtLoadTemp)
        Me.GBMain.Controls.Add(Me.txtBatchSize)
        Me.GBMain.Controls.Add(Me.lblModified)
        Me.GBMain.Controls.Add(Me.lblProfTime)
        Me.GBMain.Controls.Add(Me.lblHumidity)
        Me.GBMain.Controls.Add(Me.lblAmbientTemp)
        Me.GBMain.Controls.Add(Me.lblModified1)
        Me.GBMain.Controls.Add(Me.txtProfName)
        Me.GBMain.Controls.Add(Me.lblHumidity1)
        Me.GBMain.Controls.Add(Me.lblAmbientTemp1)
        Me.GBMain.Controls.Add(Me.lblDumpTemp1)
        Me.GBMain.Controls.Add(Me.lblLoadTemp1)
        Me.GBMain.Controls.Add(Me.lblProfTime1)
        Me.GBMain.Controls.Add(Me.Label4)
        Me.GBMain.Controls.Add(Me.lblProfName)
        Me.GBMain.Controls.Add(Me.lblTU1)
        Me.GBMain.Controls.Add(Me.Panel2)
        Me.GBMain.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBMain.ForeColor = System.Drawing.Color.Navy
        Me.GBMain.Location = New System.Drawing.Point(8, 170)
        Me.GBMain.Name = "GBMain"
        Me.GBMain.Size = New System.Drawing.Size(199, 354)
        Me.GBMain.TabIndex = 60
        Me.GBMain.TabStop = False
        Me.GBMain.Text = "Selected Profile Details:"
        '
        'lbl1stCrackStart
        '
        Me.lbl1stCrackStart.AutoSize = True
        Me.lbl1stCrackStart.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1stCrackStart.ForeColor = System.Drawing.Color.Black
        Me.lbl1stCrackStart.Location = New System.Drawing.Point(75, 242)
        Me.lbl1stCrackStart.Name = "lbl1stCrackStart"
        Me.lbl1stCrackStart.Size = New System.Drawing.Size(11, 14)
        Me.lbl1stCrackStart.TabIndex = 125
        Me.lbl1stCrackStart.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(15, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 14)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "1st Crack:"
        '
        'lockNotes
        '
        Me.lockNotes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockNotes.Image = CType(resources.GetObject("lockNotes.Image"), System.Drawing.Image)
        Me.lockNotes.Location = New System.Drawing.Point(12, 171)
        Me.lockNotes.Name = "lockNotes"
        Me.lockNotes.Size = New System.Drawing.Size(20, 20)
        Me.lockNotes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockNotes.TabIndex = 123
        Me.lockNotes.TabStop = False
        Me.lockNotes.Visible = False
        '
        'lockTpoint
        '
        Me.lockTpoint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockTpoint.Image = CType(resources.GetObject("lockTpoint.Image"), System.Drawing.Image)
        Me.lockTpoint.Location = New System.Drawing.Point(102, 250)
        Me.lockTpoint.Name = "lockTpoint"
        Me.lockTpoint.Size = New System.Drawing.Size(20, 20)
        Me.lockTpoint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockTpoint.TabIndex = 122
        Me.lockTpoint.TabStop = False
        Me.lockTpoint.Visible = False
        '
        'chkAddNote
        '
        Me.chkAddNote.AutoSize = True
        Me.chkAddNote.Enabled = False
        Me.chkAddNote.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkAddNote.Location = New System.Drawing.Point(16, 173)
        Me.chkAddNote.Name = "chkAddNote"
        Me.chkAddNote.Size = New System.Drawing.Size(162, 18)
        Me.chkAddNote.TabIndex = 85
        Me.chkAddNote.Text = "Add Notation with Save:"
        Me.chkAddNote.UseVisualStyleBackColor = True
        '
        'lblTurnPoint
        '
        Me.lblTurnPoint.AutoSize = True
        Me.lblTurnPoint.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnPoint.ForeColor = System.Drawing.Color.Black
        Me.lblTurnPoint.Location = New System.Drawing.Point(75, 258)
        Me.lblTurnPoint.Name = "lblTurnPoint"
        Me.lblTurnPoint.Size = New System.Drawing.Size(11, 14)
        Me.lblTurnPoint.TabIndex = 84
        Me.lblTurnPoint.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(13, 258)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 14)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Turn Point:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(132, 291)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 14)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Roasting"
        '
        'lblDevRoast2
        '
        Me.lblDevRoast2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevRoast2.Location = New System.Drawing.Point(125, 329)
        Me.lblDevRoast2.Name = "lblDevRoast2"
        Me.lblDevRoast2.Size = New System.Drawing.Size(68, 20)
        Me.lblDevRoast2.TabIndex = 81
        Me.lblDevRoast2.Text = "-"
        Me.lblDevRoast2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDevRoast1
        '
        Me.lblDevRoast1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevRoast1.Location = New System.Drawing.Point(125, 304)
        Me.lblDevRoast1.Name = "lblDevRoast1"
        Me.lblDevRoast1.Size = New System.Drawing.Size(68, 20)
        Me.lblDevRoast1.TabIndex = 80
        Me.lblDevRoast1.Text = "-"
        Me.lblDevRoast1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(55, 291)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 14)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Cracking"
        '
        'lblDevCrack2
        '
        Me.lblDevCrack2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCrack2.Location = New System.Drawing.Point(52, 329)
        Me.lblDevCrack2.Name = "lblDevCrack2"
        Me.lblDevCrack2.Size = New System.Drawing.Size(68, 20)
        Me.lblDevCrack2.TabIndex = 78
        Me.lblDevCrack2.Text = "-"
        Me.lblDevCrack2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(-1, 332)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 14)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "2nd Crack:"
        '
        'lblDevCrack1
        '
        Me.lblDevCrack1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCrack1.Location = New System.Drawing.Point(52, 304)
        Me.lblDevCrack1.Name = "lblDevCrack1"
        Me.lblDevCrack1.Size = New System.Drawing.Size(68, 20)
        Me.lblDevCrack1.TabIndex = 76
        Me.lblDevCrack1.Text = "-"
        Me.lblDevCrack1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(2, 309)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 14)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "1st Crack:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(4, 274)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 14)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "Deviation (Date/Time):"
        '
        'chkAdjustTime
        '
        Me.chkAdjustTime.AutoSize = True
        Me.chkAdjustTime.Enabled = False
        Me.chkAdjustTime.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAdjustTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkAdjustTime.Location = New System.Drawing.Point(16, 154)
        Me.chkAdjustTime.Name = "chkAdjustTime"
        Me.chkAdjustTime.Size = New System.Drawing.Size(93, 18)
        Me.chkAdjustTime.TabIndex = 73
        Me.chkAdjustTime.Text = "Adjust Times:"
        Me.chkAdjustTime.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(156, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 15)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Kg"
        '
        'numDumpTemp
        '
        Me.numDumpTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numDumpTemp.Location = New System.Drawing.Point(83, 110)
        Me.numDumpTemp.Maximum = New Decimal(New Integer() {230, 0, 0, 0})
        Me.numDumpTemp.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.numDumpTemp.Name = "numDumpTemp"
        Me.numDumpTemp.Size = New System.Drawing.Size(75, 21)
        Me.numDumpTemp.TabIndex = 70
        Me.numDumpTemp.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'lblTU2
        '
        Me.lblTU2.AutoSize = True
        Me.lblTU2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTU2.ForeColor = System.Drawing.Color.Black
        Me.lblTU2.Location = New System.Drawing.Point(156, 116)
        Me.lblTU2.Name = "lblTU2"
        Me.lblTU2.Size = New System.Drawing.Size(18, 15)
        Me.lblTU2.TabIndex = 71
        Me.lblTU2.Text = "°C"
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(254, 510)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(214, 16)
        Me.Label35.TabIndex = 62
        '
        'txtLoadTemp
        '
        Me.txtLoadTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLoadTemp.Location = New System.Drawing.Point(83, 85)
        Me.txtLoadTemp.Maximum = New Decimal(New Integer() {265, 0, 0, 0})
        Me.txtLoadTemp.Minimum = New Decimal(New Integer() {35, 0, 0, 0})
        Me.txtLoadTemp.Name = "txtLoadTemp"
        Me.txtLoadTemp.Size = New System.Drawing.Size(75, 21)
        Me.txtLoadTemp.TabIndex = 68
        Me.txtLoadTemp.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'txtBatchSize
        '
        Me.txtBatchSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBatchSize.DecimalPlaces = 2
        Me.txtBatchSize.Location = New System.Drawing.Point(84, 57)
        Me.txtBatchSize.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.txtBatchSize.Name = "txtBatchSize"
        Me.txtBatchSize.Size = New System.Drawing.Size(74, 21)
        Me.txtBatchSize.TabIndex = 67
        Me.txtBatchSize.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblModified
        '
        Me.lblModified.AutoSize = True
        Me.lblModified.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModified.ForeColor = System.Drawing.Color.Black
        Me.lblModified.Location = New System.Drawing.Point(75, 226)
        Me.lblModified.Name = "lblModified"
        Me.lblModified.Size = New System.Drawing.Size(11, 14)
        Me.lblModified.TabIndex = 65
        Me.lblModified.Text = "-"
        '
        'lblProfTime
        '
        Me.lblProfTime.AutoSize = True
        Me.lblProfTime.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfTime.ForeColor = System.Drawing.Color.Black
        Me.lblProfTime.Location = New System.Drawing.Point(80, 137)
        Me.lblProfTime.Name = "lblProfTime"
        Me.lblProfTime.Size = New System.Drawing.Size(11, 14)
        Me.lblProfTime.TabIndex = 64
        Me.lblProfTime.Text = "-"
        '
        'lblHumidity
        '
        Me.lblHumidity.AutoSize = True
        Me.lblHumidity.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidity.ForeColor = System.Drawing.Color.Black
        Me.lblHumidity.Location = New System.Drawing.Point(75, 210)
        Me.lblHumidity.Name = "lblHumidity"
        Me.lblHumidity.Size = New System.Drawing.Size(11, 14)
        Me.lblHumidity.TabIndex = 63
        Me.lblHumidity.Text = "-"
        '
        'lblAmbientTemp
        '
        Me.lblAmbientTemp.AutoSize = True
        Me.lblAmbientTemp.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbientTemp.ForeColor = System.Drawing.Color.Black
        Me.lblAmbientTemp.Location = New System.Drawing.Point(75, 195)
        Me.lblAmbientTemp.Name = "lblAmbientTemp"
        Me.lblAmbientTemp.Size = New System.Drawing.Size(11, 14)
        Me.lblAmbientTemp.TabIndex = 62
        Me.lblAmbientTemp.Text = "-"
        '
        'lblModified1
        '
        Me.lblModified1.AutoSize = True
        Me.lblModified1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModified1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblModified1.Location = New System.Drawing.Point(21, 226)
        Me.lblModified1.Name = "lblModified1"
        Me.lblModified1.Size = New System.Drawing.Size(50, 14)
        Me.lblModified1.TabIndex = 58
        Me.lblModified1.Text = "Modified:"
        '
        'txtProfName
        '
        Me.txtProfName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProfName.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfName.ForeColor = System.Drawing.Color.Black
        Me.txtProfName.Location = New System.Drawing.Point(11, 33)
        Me.txtProfName.MaxLength = 30
        Me.txtProfName.Name = "txtProfName"
        Me.txtProfName.Size = New System.Drawing.Size(176, 20)
        Me.txtProfName.TabIndex = 57
        '
        'lblHumidity1
        '
        Me.lblHumidity1.AutoSize = True
        Me.lblHumidity1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidity1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblHumidity1.Location = New System.Drawing.Point(21, 210)
        Me.lblHumidity1.Name = "lblHumidity1"
        Me.lblHumidity1.Size = New System.Drawing.Size(50, 14)
        Me.lblHumidity1.TabIndex = 56
        Me.lblHumidity1.Text = "Humidity:"
        '
        'lblAmbientTemp1
        '
        Me.lblAmbientTemp1.AutoSize = True
        Me.lblAmbientTemp1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbientTemp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAmbientTemp1.Location = New System.Drawing.Point(8, 195)
        Me.lblAmbientTemp1.Name = "lblAmbientTemp1"
        Me.lblAmbientTemp1.Size = New System.Drawing.Size(63, 14)
        Me.lblAmbientTemp1.TabIndex = 55
        Me.lblAmbientTemp1.Text = "Ambient C:"
        '
        'lblDumpTemp1
        '
        Me.lblDumpTemp1.AutoSize = True
        Me.lblDumpTemp1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDumpTemp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDumpTemp1.Location = New System.Drawing.Point(15, 114)
        Me.lblDumpTemp1.Name = "lblDumpTemp1"
        Me.lblDumpTemp1.Size = New System.Drawing.Size(65, 14)
        Me.lblDumpTemp1.TabIndex = 54
        Me.lblDumpTemp1.Text = "Dump Temp:"
        '
        'lblLoadTemp1
        '
        Me.lblLoadTemp1.AutoSize = True
        Me.lblLoadTemp1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadTemp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLoadTemp1.Location = New System.Drawing.Point(20, 88)
        Me.lblLoadTemp1.Name = "lblLoadTemp1"
        Me.lblLoadTemp1.Size = New System.Drawing.Size(62, 14)
        Me.lblLoadTemp1.TabIndex = 53
        Me.lblLoadTemp1.Text = "Load Temp:"
        '
        'lblProfTime1
        '
        Me.lblProfTime1.AutoSize = True
        Me.lblProfTime1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfTime1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblProfTime1.Location = New System.Drawing.Point(13, 137)
        Me.lblProfTime1.Name = "lblProfTime1"
        Me.lblProfTime1.Size = New System.Drawing.Size(68, 14)
        Me.lblProfTime1.TabIndex = 51
        Me.lblProfTime1.Text = "Profile Time:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(21, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 14)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Batch Size:"
        '
        'lblProfName
        '
        Me.lblProfName.AutoSize = True
        Me.lblProfName.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblProfName.Location = New System.Drawing.Point(7, 17)
        Me.lblProfName.Name = "lblProfName"
        Me.lblProfName.Size = New System.Drawing.Size(73, 14)
        Me.lblProfName.TabIndex = 49
        Me.lblProfName.Text = "Profile Name:"
        '
        'lblTU1
        '
        Me.lblTU1.AutoSize = True
        Me.lblTU1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTU1.ForeColor = System.Drawing.Color.Black
        Me.lblTU1.Location = New System.Drawing.Point(156, 91)
        Me.lblTU1.Name = "lblTU1"
        Me.lblTU1.Size = New System.Drawing.Size(18, 15)
        Me.lblTU1.TabIndex = 69
        Me.lblTU1.Text = "°C"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Location = New System.Drawing.Point(878, 525)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(260, 38)
        Me.Panel2.TabIndex = 63
        Me.Panel2.Visible = False
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.Enabled = False
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Maroon
        Me.Button4.Location = New System.Drawing.Point(95, -289)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(162, 319)
        Me.Button4.TabIndex = 65
        Me.Button4.TabStop = False
        Me.Button4.Text = "Edit"
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button4.UseVisualStyleBackColor = False
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(142, 6)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 19)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Gas"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(90, 6)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(45, 19)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Fan"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'cmdCupProperties
        '
        Me.cmdCupProperties.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCupProperties.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCupProperties.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCupProperties.ForeColor = System.Drawing.Color.Navy
        Me.cmdCupProperties.Location = New System.Drawing.Point(730, 616)
        Me.cmdCupProperties.Name = "cmdCupProperties"
        Me.cmdCupProperties.Size = New System.Drawing.Size(116, 28)
        Me.cmdCupProperties.TabIndex = 66
        Me.cmdCupProperties.Text = "Cup Properties"
        Me.cmdCupProperties.UseVisualStyleBackColor = True
        Me.cmdCupProperties.Visible = False
        '
        'lblCurrentPlotPoint
        '
        Me.lblCurrentPlotPoint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCurrentPlotPoint.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentPlotPoint.Location = New System.Drawing.Point(249, 541)
        Me.lblCurrentPlotPoint.Name = "lblCurrentPlotPoint"
        Me.lblCurrentPlotPoint.Size = New System.Drawing.Size(354, 14)
        Me.lblCurrentPlotPoint.TabIndex = 62
        '
        'pnlEdit
        '
        Me.pnlEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlEdit.Controls.Add(Me.lockDspeed1)
        Me.pnlEdit.Controls.Add(Me.radRPM)
        Me.pnlEdit.Controls.Add(Me.cmdUpdateVals)
        Me.pnlEdit.Controls.Add(Me.chVisualEdit)
        Me.pnlEdit.Controls.Add(Me.radGas)
        Me.pnlEdit.Controls.Add(Me.radFan)
        Me.pnlEdit.Location = New System.Drawing.Point(967, 615)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(321, 32)
        Me.pnlEdit.TabIndex = 63
        Me.pnlEdit.Visible = False
        '
        'lockDspeed1
        '
        Me.lockDspeed1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lockDspeed1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockDspeed1.Image = CType(resources.GetObject("lockDspeed1.Image"), System.Drawing.Image)
        Me.lockDspeed1.Location = New System.Drawing.Point(197, 7)
        Me.lockDspeed1.Name = "lockDspeed1"
        Me.lockDspeed1.Size = New System.Drawing.Size(20, 20)
        Me.lockDspeed1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockDspeed1.TabIndex = 124
        Me.lockDspeed1.TabStop = False
        Me.lockDspeed1.Visible = False
        '
        'radRPM
        '
        Me.radRPM.AutoSize = True
        Me.radRPM.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radRPM.Location = New System.Drawing.Point(203, 6)
        Me.radRPM.Name = "radRPM"
        Me.radRPM.Size = New System.Drawing.Size(48, 19)
        Me.radRPM.TabIndex = 66
        Me.radRPM.Text = "RPM"
        Me.radRPM.UseVisualStyleBackColor = True
        '
        'cmdUpdateVals
        '
        Me.cmdUpdateVals.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdUpdateVals.BackColor = System.Drawing.Color.White
        Me.cmdUpdateVals.Enabled = False
        Me.cmdUpdateVals.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdUpdateVals.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdateVals.ForeColor = System.Drawing.Color.Navy
        Me.cmdUpdateVals.Location = New System.Drawing.Point(259, 2)
        Me.cmdUpdateVals.Name = "cmdUpdateVals"
        Me.cmdUpdateVals.Size = New System.Drawing.Size(59, 28)
        Me.cmdUpdateVals.TabIndex = 65
        Me.cmdUpdateVals.TabStop = False
        Me.cmdUpdateVals.Text = "Edit"
        Me.cmdUpdateVals.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdUpdateVals.UseVisualStyleBackColor = False
        '
        'chVisualEdit
        '
        Me.chVisualEdit.AutoSize = True
        Me.chVisualEdit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chVisualEdit.ForeColor = System.Drawing.Color.Navy
        Me.chVisualEdit.Location = New System.Drawing.Point(3, 6)
        Me.chVisualEdit.Name = "chVisualEdit"
        Me.chVisualEdit.Size = New System.Drawing.Size(86, 19)
        Me.chVisualEdit.TabIndex = 3
        Me.chVisualEdit.Text = "Visual Edit:"
        Me.chVisualEdit.UseVisualStyleBackColor = True
        '
        'radGas
        '
        Me.radGas.AutoSize = True
        Me.radGas.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radGas.Location = New System.Drawing.Point(142, 6)
        Me.radGas.Name = "radGas"
        Me.radGas.Size = New System.Drawing.Size(47, 19)
        Me.radGas.TabIndex = 2
        Me.radGas.Text = "Gas"
        Me.radGas.UseVisualStyleBackColor = True
        '
        'radFan
        '
        Me.radFan.AutoSize = True
        Me.radFan.Checked = True
        Me.radFan.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radFan.Location = New System.Drawing.Point(90, 6)
        Me.radFan.Name = "radFan"
        Me.radFan.Size = New System.Drawing.Size(45, 19)
        Me.radFan.TabIndex = 1
        Me.radFan.TabStop = True
        Me.radFan.Text = "Fan"
        Me.radFan.UseVisualStyleBackColor = True
        '
        'lblCompare
        '
        Me.lblCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCompare.AutoSize = True
        Me.lblCompare.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompare.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCompare.Location = New System.Drawing.Point(875, 11)
        Me.lblCompare.Name = "lblCompare"
        Me.lblCompare.Size = New System.Drawing.Size(108, 16)
        Me.lblCompare.TabIndex = 69
        Me.lblCompare.Text = "Compare With:"
        '
        'cmbCompare
        '
        Me.cmbCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbCompare.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCompare.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCompare.FormattingEnabled = True
        Me.cmbCompare.Location = New System.Drawing.Point(982, 8)
        Me.cmbCompare.Name = "cmbCompare"
        Me.cmbCompare.Size = New System.Drawing.Size(171, 23)
        Me.cmbCompare.TabIndex = 67
        '
        'cmdAdvancedEdit
        '
        Me.cmdAdvancedEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAdvancedEdit.BackColor = System.Drawing.Color.White
        Me.cmdAdvancedEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdAdvancedEdit.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAdvancedEdit.ForeColor = System.Drawing.Color.Navy
        Me.cmdAdvancedEdit.Location = New System.Drawing.Point(852, 616)
        Me.cmdAdvancedEdit.Name = "cmdAdvancedEdit"
        Me.cmdAdvancedEdit.Size = New System.Drawing.Size(108, 28)
        Me.cmdAdvancedEdit.TabIndex = 66
        Me.cmdAdvancedEdit.TabStop = False
        Me.cmdAdvancedEdit.Text = "Advanced Edit"
        Me.cmdAdvancedEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdAdvancedEdit.UseVisualStyleBackColor = False
        Me.cmdAdvancedEdit.Visible = False
        '
        'lblDevTime2
        '
        Me.lblDevTime2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTime2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTime2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevTime2.Location = New System.Drawing.Point(5, 18)
        Me.lblDevTime2.Name = "lblDevTime2"
        Me.lblDevTime2.Size = New System.Drawing.Size(161, 19)
        Me.lblDevTime2.TabIndex = 96
        Me.lblDevTime2.Text = "-"
        '
        'lblDevTime1
        '
        Me.lblDevTime1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTime1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTime1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevTime1.Location = New System.Drawing.Point(9, 4)
        Me.lblDevTime1.Name = "lblDevTime1"
        Me.lblDevTime1.Size = New System.Drawing.Size(157, 18)
        Me.lblDevTime1.TabIndex = 95
        Me.lblDevTime1.Text = "-"
        '
        'lblDevTimeC2
        '
        Me.lblDevTimeC2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTimeC2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeC2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevTimeC2.Location = New System.Drawing.Point(170, 18)
        Me.lblDevTimeC2.Name = "lblDevTimeC2"
        Me.lblDevTimeC2.Size = New System.Drawing.Size(218, 17)
        Me.lblDevTimeC2.TabIndex = 99
        Me.lblDevTimeC2.Text = "-"
        '
        'lblDevTimeC1
        '
        Me.lblDevTimeC1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTimeC1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevTimeC1.Location = New System.Drawing.Point(170, 4)
        Me.lblDevTimeC1.Name = "lblDevTimeC1"
        Me.lblDevTimeC1.Size = New System.Drawing.Size(218, 18)
        Me.lblDevTimeC1.TabIndex = 98
        Me.lblDevTimeC1.Text = "-"
        '
        'lblDevTDiff1
        '
        Me.lblDevTDiff1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTDiff1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTDiff1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevTDiff1.Location = New System.Drawing.Point(388, 4)
        Me.lblDevTDiff1.Name = "lblDevTDiff1"
        Me.lblDevTDiff1.Size = New System.Drawing.Size(115, 16)
        Me.lblDevTDiff1.TabIndex = 100
        Me.lblDevTDiff1.Text = "-"
        '
        'lblDevTDiff2
        '
        Me.lblDevTDiff2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTDiff2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTDiff2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevTDiff2.Location = New System.Drawing.Point(388, 18)
        Me.lblDevTDiff2.Name = "lblDevTDiff2"
        Me.lblDevTDiff2.Size = New System.Drawing.Size(115, 16)
        Me.lblDevTDiff2.TabIndex = 101
        Me.lblDevTDiff2.Text = "-"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Maroon
        Me.Label14.Location = New System.Drawing.Point(454, 554)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(62, 14)
        Me.Label14.TabIndex = 102
        Me.Label14.Text = "Cracking"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblDevTimeC2)
        Me.Panel1.Controls.Add(Me.lblDevTime2)
        Me.Panel1.Controls.Add(Me.lblDevTDiff2)
        Me.Panel1.Controls.Add(Me.lblDevTime1)
        Me.Panel1.Controls.Add(Me.lblDevTimeC1)
        Me.Panel1.Controls.Add(Me.lblDevTDiff1)
        Me.Panel1.Location = New System.Drawing.Point(252, 568)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(505, 42)
        Me.Panel1.TabIndex = 103
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblDevCRoast2)
        Me.Panel3.Controls.Add(Me.lblDevTDiffRoast2)
        Me.Panel3.Controls.Add(Me.lblDevCRoastComp2)
        Me.Panel3.Controls.Add(Me.lblDevCRoast1)
        Me.Panel3.Controls.Add(Me.lblDevCRoastComp1)
        Me.Panel3.Controls.Add(Me.lblDevTDiffRoast1)
        Me.Panel3.Location = New System.Drawing.Point(763, 567)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(509, 43)
        Me.Panel3.TabIndex = 105
        '
        'lblDevCRoast2
        '
        Me.lblDevCRoast2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevCRoast2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCRoast2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevCRoast2.Location = New System.Drawing.Point(5, 19)
        Me.lblDevCRoast2.Name = "lblDevCRoast2"
        Me.lblDevCRoast2.Size = New System.Drawing.Size(162, 16)
        Me.lblDevCRoast2.TabIndex = 96
        Me.lblDevCRoast2.Text = "-"
        '
        'lblDevTDiffRoast2
        '
        Me.lblDevTDiffRoast2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTDiffRoast2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTDiffRoast2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevTDiffRoast2.Location = New System.Drawing.Point(386, 19)
        Me.lblDevTDiffRoast2.Name = "lblDevTDiffRoast2"
        Me.lblDevTDiffRoast2.Size = New System.Drawing.Size(118, 16)
        Me.lblDevTDiffRoast2.TabIndex = 101
        Me.lblDevTDiffRoast2.Text = "-"
        '
        'lblDevCRoastComp2
        '
        Me.lblDevCRoastComp2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevCRoastComp2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCRoastComp2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDevCRoastComp2.Location = New System.Drawing.Point(165, 19)
        Me.lblDevCRoastComp2.Name = "lblDevCRoastComp2"
        Me.lblDevCRoastComp2.Size = New System.Drawing.Size(215, 20)
        Me.lblDevCRoastComp2.TabIndex = 99
        Me.lblDevCRoastComp2.Text = "-"
        '
        'lblDevCRoast1
        '
        Me.lblDevCRoast1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevCRoast1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCRoast1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevCRoast1.Location = New System.Drawing.Point(9, 5)
        Me.lblDevCRoast1.Name = "lblDevCRoast1"
        Me.lblDevCRoast1.Size = New System.Drawing.Size(158, 16)
        Me.lblDevCRoast1.TabIndex = 95
        Me.lblDevCRoast1.Text = "-"
        '
        'lblDevCRoastComp1
        '
        Me.lblDevCRoastComp1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevCRoastComp1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevCRoastComp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevCRoastComp1.Location = New System.Drawing.Point(165, 5)
        Me.lblDevCRoastComp1.Name = "lblDevCRoastComp1"
        Me.lblDevCRoastComp1.Size = New System.Drawing.Size(215, 18)
        Me.lblDevCRoastComp1.TabIndex = 98
        Me.lblDevCRoastComp1.Text = "-"
        '
        'lblDevTDiffRoast1
        '
        Me.lblDevTDiffRoast1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDevTDiffRoast1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTDiffRoast1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.lblDevTDiffRoast1.Location = New System.Drawing.Point(386, 5)
        Me.lblDevTDiffRoast1.Name = "lblDevTDiffRoast1"
        Me.lblDevTDiffRoast1.Size = New System.Drawing.Size(118, 16)
        Me.lblDevTDiffRoast1.TabIndex = 100
        Me.lblDevTDiffRoast1.Text = "-"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Maroon
        Me.Label21.Location = New System.Drawing.Point(978, 554)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 14)
        Me.Label21.TabIndex = 104
        Me.Label21.Text = "Roasting"
        '
        'chkZoom
        '
        Me.chkZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkZoom.AutoSize = True
        Me.chkZoom.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkZoom.Enabled = False
        Me.chkZoom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkZoom.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZoom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkZoom.Location = New System.Drawing.Point(1162, 538)
        Me.chkZoom.Name = "chkZoom"
        Me.chkZoom.Size = New System.Drawing.Size(108, 22)
        Me.chkZoom.TabIndex = 111
        Me.chkZoom.Text = "Zoom X-Axis"
        Me.chkZoom.UseVisualStyleBackColor = False
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.SCMain)
        Me.pnlMain.Location = New System.Drawing.Point(230, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1058, 506)
        Me.pnlMain.TabIndex = 117
        '
        'SCMain
        '
        Me.SCMain.BackColor = System.Drawing.Color.LightGray
        Me.SCMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SCMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SCMain.Location = New System.Drawing.Point(0, 0)
        Me.SCMain.Name = "SCMain"
        Me.SCMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SCMain.Panel1
        '
        Me.SCMain.Panel1.Controls.Add(Me.Graph)
        Me.SCMain.Panel1MinSize = 156
        '
        'SCMain.Panel2
        '
        Me.SCMain.Panel2.BackColor = System.Drawing.Color.White
        Me.SCMain.Panel2.Controls.Add(Me.GraphP)
        Me.SCMain.Panel2MinSize = 156
        Me.SCMain.Size = New System.Drawing.Size(1058, 506)
        Me.SCMain.SplitterDistance = 319
        Me.SCMain.SplitterWidth = 6
        Me.SCMain.TabIndex = 68
        '
        'Graph
        '
        Me.Graph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea4.AxisX.Interval = 1.0R
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.LabelStyle.Format = "N0"
        ChartArea4.AxisX.Maximum = 25.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisY.Interval = 50.0R
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.LabelStyle.Format = "N0"
        ChartArea4.AxisY.Maximum = 400.0R
        ChartArea4.AxisY.Minimum = 0.0R
        ChartArea4.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea4.AxisY2.IsLabelAutoFit = False
        ChartArea4.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.LabelStyle.Format = "N0"
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.Maximum = 60.0R
        ChartArea4.AxisY2.Minimum = -60.0R
        ChartArea4.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea4.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea4.InnerPlotPosition.Auto = False
        ChartArea4.InnerPlotPosition.Height = 90.55851!
        ChartArea4.InnerPlotPosition.Width = 88.94965!
        ChartArea4.InnerPlotPosition.X = 5.52518!
        ChartArea4.InnerPlotPosition.Y = 2.23404!
        ChartArea4.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Me.Graph.ChartAreas.Add(ChartArea4)
        Me.Graph.Location = New System.Drawing.Point(-43, 0)
        Me.Graph.Name = "Graph"
        Series1.BorderWidth = 2
        Series1.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = "PreCalc"
        Series1.Points.Add(DataPoint1)
        Series2.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series2.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)
        Series3.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series3.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)
        Series8.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series8.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Color = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(132, Byte), Integer))
        Series8.Name = "PreGas"
        Series8.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series9.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series9.Name = "PreFan"
        Series10.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series10.Name = "BeanTemp2"
        Series11.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Color = System.Drawing.Color.Red
        Series11.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(386)
        Series12.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Color = System.Drawing.Color.Green
        Series12.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(382)
        Series13.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series13.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series13.CustomProperties = "PointWidth=1"
        Series13.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
        Series14.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series14.Color = System.Drawing.Color.Maroon
        Series14.CustomProperties = "LabelStyle=Auto"
        Series14.Name = "cmpProfLines"
        Series15.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series15.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)
        Series16.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series16.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)
        Series17.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series17.BorderWidth = 2
        Series17.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Color = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(132, Byte), Integer))
        Series17.Name = "cmpProfGas"
        Series17.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series18.BorderWidth = 2
        Series18.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series18.Name = "Beans"
        Series19.BorderWidth = 2
        Series19.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series19.Name = "Drum"
        Series20.BorderWidth = 2
        Series20.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series20.Color = System.Drawing.Color.Red
        Series20.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(388)
        Series21.BorderWidth = 2
        Series21.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Color = System.Drawing.Color.Green
        Series21.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(384)
        Series22.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series22.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series22.CustomProperties = "PointWidth=1"
        Series22.IsVisibleInLegend = False
        Series22.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)
        Series23.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series23.Color = System.Drawing.Color.Maroon
        Series23.CustomProperties = "LabelStyle=Auto"
        Series23.Name = "cmpProfLines2"
        Series4.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series4.Color = System.Drawing.Color.Black
        Series4.CustomProperties = "LabelStyle=Auto"
        Series4.Name = "Series1"
        Me.Graph.Series.Add(Series1)
        Me.Graph.Series.Add(Series2)
        Me.Graph.Series.Add(Series3)
        Me.Graph.Series.Add(Series8)
        Me.Graph.Series.Add(Series9)
        Me.Graph.Series.Add(Series10)
        Me.Graph.Series.Add(Series11)
        Me.Graph.Series.Add(Series12)
        Me.Graph.Series.Add(Series13)
        Me.Graph.Series.Add(Series14)
        Me.Graph.Series.Add(Series15)
        Me.Graph.Series.Add(Series16)
        Me.Graph.Series.Add(Series17)
        Me.Graph.Series.Add(Series18)
        Me.Graph.Series.Add(Series19)
        Me.Graph.Series.Add(Series20)
        Me.Graph.Series.Add(Series21)
        Me.Graph.Series.Add(Series22)
        Me.Graph.Series.Add(Series23)
        Me.Graph.Series.Add(Series4)
        Series37.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series37.IsVisibleInLegend = False
        Series37.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)
        Me.Graph.Series.Add(Series37)
        Me.Graph.Size = New System.Drawing.Size(1146, 321)
        Me.Graph.TabIndex = 111
        '
        'GraphP
        '
        Me.GraphP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea5.AxisX.Interval = 1.0R
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.Maximum = 25.0R
        ChartArea5.AxisX.Minimum = 0.0R
        ChartArea5.AxisY.Interval = 20.0R
        ChartArea5.AxisY.IsLabelAutoFit = False
        ChartArea5.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.LabelStyle.Format = "N0"
        ChartArea5.AxisY.Maximum = 100.0R
        ChartArea5.AxisY.Minimum = 0.0R
        ChartArea5.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea5.AxisY2.Interval = 20.0R
        ChartArea5.AxisY2.IsLabelAutoFit = False
        ChartArea5.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY2.LabelStyle.Format = "N0"
        ChartArea5.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea5.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea5.AxisY2.Maximum = 100.0R
        ChartArea5.AxisY2.Minimum = 0.0R
        ChartArea5.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea5.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea5.InnerPlotPosition.Auto = False
        ChartArea5.InnerPlotPosition.Height = 80.08644!
        ChartArea5.InnerPlotPosition.Width = 88.94973!
        ChartArea5.InnerPlotPosition.X = 5.52514!
        ChartArea5.InnerPlotPosition.Y = 5.0266!
        ChartArea5.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Me.GraphP.ChartAreas.Add(ChartArea5)
        Me.GraphP.Location = New System.Drawing.Point(-43, -2)
        Me.GraphP.Name = "GraphP"
        Series5.BorderWidth = 2
        Series5.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Name = "PreCalc"
        Series5.Points.Add(DataPoint2)
        Series6.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series6.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series6.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(381)
        Series7.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series7.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(385)
        Series24.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series24.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39802)
        Series25.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series25.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(819)
        Series26.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series26.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(821)
        Series27.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series27.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series27.CustomProperties = "PointWidth=1"
        Series27.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
        Series28.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series28.Color = System.Drawing.Color.Maroon
        Series28.CustomProperties = "LabelStyle=Auto"
        Series28.Name = "cmpProfLines"
        Series29.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series29.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series29.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(383)
        Series30.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series30.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series30.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(387)
        Series31.BorderWidth = 2
        Series31.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series31.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series31.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(39756)
        Series32.BorderWidth = 2
        Series32.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series32.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series32.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(785)
        Series33.BorderWidth = 2
        Series33.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series33.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series33.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(787)
        Series34.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series34.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series34.CustomProperties = "PointWidth=1"
        Series34.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)
        Series35.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series35.Color = System.Drawing.Color.Maroon
        Series35.CustomProperties = "LabelStyle=Auto"
        Series35.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series35.MarkerSize = 2
        Series35.Name = "cmpProfLines2"
        Series36.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series36.Color = System.Drawing.Color.Black
        Series36.CustomProperties = "LabelStyle=Auto"
        Series36.Name = "Series1"
        Series36.Points.Add(DataPoint3)
        Me.GraphP.Series.Add(Series5)
        Me.GraphP.Series.Add(Series6)
        Me.GraphP.Series.Add(Series7)
        Me.GraphP.Series.Add(Series24)
        Me.GraphP.Series.Add(Series25)
        Me.GraphP.Series.Add(Series26)
        Me.GraphP.Series.Add(Series27)
        Me.GraphP.Series.Add(Series28)
        Me.GraphP.Series.Add(Series29)
        Me.GraphP.Series.Add(Series30)
        Me.GraphP.Series.Add(Series31)
        Me.GraphP.Series.Add(Series32)
        Me.GraphP.Series.Add(Series33)
        Me.GraphP.Series.Add(Series34)
        Me.GraphP.Series.Add(Series35)
        Me.GraphP.Series.Add(Series36)
        Series38.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series38.IsVisibleInLegend = False
        Series38.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)
        Me.GraphP.Series.Add(Series38)
        Me.GraphP.Size = New System.Drawing.Size(1147, 161)
        Me.GraphP.TabIndex = 112
        '
        'opDSpeed
        '
        Me.opDSpeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opDSpeed.BackColor = System.Drawing.Color.Gray
        Me.opDSpeed.Checked = True
        Me.opDSpeed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDSpeed.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDSpeed.ForeColor = System.Drawing.Color.White
        Me.opDSpeed.Location = New System.Drawing.Point(597, 619)
        Me.opDSpeed.Name = "opDSpeed"
        Me.opDSpeed.Size = New System.Drawing.Size(58, 24)
        Me.opDSpeed.TabIndex = 118
        Me.opDSpeed.Text = "RPM"
        Me.opDSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDSpeed.UseVisualStyleBackColor = False
        '
        'opNotes
        '
        Me.opNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.opNotes.Checked = True
        Me.opNotes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opNotes.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opNotes.ForeColor = System.Drawing.Color.Black
        Me.opNotes.Location = New System.Drawing.Point(658, 619)
        Me.opNotes.Name = "opNotes"
        Me.opNotes.Size = New System.Drawing.Size(66, 24)
        Me.opNotes.TabIndex = 119
        Me.opNotes.Text = "Notes"
        Me.opNotes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opNotes.UseVisualStyleBackColor = False
        '
        'cmdCloud
        '
        Me.cmdCloud.BackColor = System.Drawing.Color.White
        Me.cmdCloud.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdCloud.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCloud.ForeColor = System.Drawing.Color.Silver
        Me.cmdCloud.Location = New System.Drawing.Point(626, 7)
        Me.cmdCloud.Name = "cmdCloud"
        Me.cmdCloud.Size = New System.Drawing.Size(113, 27)
        Me.cmdCloud.TabIndex = 127
        Me.cmdCloud.Text = "Upload Profile"
        Me.cmdCloud.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdExport
        '
        Me.cmdExport.BackColor = System.Drawing.Color.White
        Me.cmdExport.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdExport.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExport.ForeColor = System.Drawing.Color.Silver
        Me.cmdExport.Location = New System.Drawing.Point(8, 140)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(200, 27)
        Me.cmdExport.TabIndex = 79
        Me.cmdExport.Text = "Export Selected Profile"
        Me.cmdExport.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdCupping
        '
        Me.cmdCupping.BackColor = System.Drawing.Color.White
        Me.cmdCupping.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdCupping.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCupping.ForeColor = System.Drawing.Color.Silver
        Me.cmdCupping.Location = New System.Drawing.Point(485, 7)
        Me.cmdCupping.Name = "cmdCupping"
        Me.cmdCupping.Size = New System.Drawing.Size(114, 27)
        Me.cmdCupping.TabIndex = 120
        Me.cmdCupping.Text = "Cupping "
        Me.cmdCupping.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.cmdCupping.Visible = False
        '
        'cmdProfCompare
        '
        Me.cmdProfCompare.BackColor = System.Drawing.Color.White
        Me.cmdProfCompare.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdProfCompare.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProfCompare.ForeColor = System.Drawing.Color.Silver
        Me.cmdProfCompare.Location = New System.Drawing.Point(343, 7)
        Me.cmdProfCompare.Name = "cmdProfCompare"
        Me.cmdProfCompare.Size = New System.Drawing.Size(115, 27)
        Me.cmdProfCompare.TabIndex = 115
        Me.cmdProfCompare.Text = "Profile Stats"
        Me.cmdProfCompare.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdFS
        '
        Me.cmdFS.BackColor = System.Drawing.Color.White
        Me.cmdFS.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdFS.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFS.ForeColor = System.Drawing.Color.Silver
        Me.cmdFS.Location = New System.Drawing.Point(786, 8)
        Me.cmdFS.Name = "cmdFS"
        Me.cmdFS.Size = New System.Drawing.Size(72, 24)
        Me.cmdFS.TabIndex = 114
        Me.cmdFS.Text = "Toggle FS"
        Me.cmdFS.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(237, Byte), Integer))
        '
        'cmdClearCompare
        '
        Me.cmdClearCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClearCompare.BackColor = System.Drawing.Color.White
        Me.cmdClearCompare.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdClearCompare.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearCompare.ForeColor = System.Drawing.Color.Silver
        Me.cmdClearCompare.Location = New System.Drawing.Point(1237, 5)
        Me.cmdClearCompare.Name = "cmdClearCompare"
        Me.cmdClearCompare.Size = New System.Drawing.Size(54, 27)
        Me.cmdClearCompare.TabIndex = 85
        Me.cmdClearCompare.Text = "Clear"
        Me.cmdClearCompare.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdCompare
        '
        Me.cmdCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCompare.BackColor = System.Drawing.Color.White
        Me.cmdCompare.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdCompare.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompare.ForeColor = System.Drawing.Color.Silver
        Me.cmdCompare.Location = New System.Drawing.Point(1182, 5)
        Me.cmdCompare.Name = "cmdCompare"
        Me.cmdCompare.Size = New System.Drawing.Size(54, 27)
        Me.cmdCompare.TabIndex = 84
        Me.cmdCompare.Text = "View"
        Me.cmdCompare.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdRoasterProfiles
        '
        Me.cmdRoasterProfiles.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRoasterProfiles.BackColor = System.Drawing.Color.White
        Me.cmdRoasterProfiles.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdRoasterProfiles.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRoasterProfiles.ForeColor = System.Drawing.Color.Silver
        Me.cmdRoasterProfiles.Location = New System.Drawing.Point(7, 616)
        Me.cmdRoasterProfiles.Name = "cmdRoasterProfiles"
        Me.cmdRoasterProfiles.Size = New System.Drawing.Size(200, 27)
        Me.cmdRoasterProfiles.TabIndex = 83
        Me.cmdRoasterProfiles.Text = "Export Profile to Roaster"
        Me.cmdRoasterProfiles.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdDLDevice
        '
        Me.cmdDLDevice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDLDevice.BackColor = System.Drawing.Color.White
        Me.cmdDLDevice.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdDLDevice.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDLDevice.ForeColor = System.Drawing.Color.Silver
        Me.cmdDLDevice.Location = New System.Drawing.Point(7, 586)
        Me.cmdDLDevice.Name = "cmdDLDevice"
        Me.cmdDLDevice.Size = New System.Drawing.Size(200, 27)
        Me.cmdDLDevice.TabIndex = 82
        Me.cmdDLDevice.Text = "Import Profile From Roaster"
        Me.cmdDLDevice.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdUploadProfile
        '
        Me.cmdUploadProfile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdUploadProfile.BackColor = System.Drawing.Color.White
        Me.cmdUploadProfile.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdUploadProfile.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUploadProfile.ForeColor = System.Drawing.Color.Silver
        Me.cmdUploadProfile.Location = New System.Drawing.Point(6, 557)
        Me.cmdUploadProfile.Name = "cmdUploadProfile"
        Me.cmdUploadProfile.Size = New System.Drawing.Size(200, 27)
        Me.cmdUploadProfile.TabIndex = 81
        Me.cmdUploadProfile.Text = "Send Roasting Profile"
        Me.cmdUploadProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdAutoRun
        '
        Me.cmdAutoRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdAutoRun.BackColor = System.Drawing.Color.White
        Me.cmdAutoRun.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdAutoRun.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAutoRun.ForeColor = System.Drawing.Color.Silver
        Me.cmdAutoRun.Location = New System.Drawing.Point(7, 528)
        Me.cmdAutoRun.Name = "cmdAutoRun"
        Me.cmdAutoRun.Size = New System.Drawing.Size(200, 27)
        Me.cmdAutoRun.TabIndex = 80
        Me.cmdAutoRun.Text = "Run Profile From Roaster"
        Me.cmdAutoRun.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdDeleteLocal
        '
        Me.cmdDeleteLocal.BackColor = System.Drawing.Color.White
        Me.cmdDeleteLocal.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdDeleteLocal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDeleteLocal.ForeColor = System.Drawing.Color.Silver
        Me.cmdDeleteLocal.Location = New System.Drawing.Point(8, 111)
        Me.cmdDeleteLocal.Name = "cmdDeleteLocal"
        Me.cmdDeleteLocal.Size = New System.Drawing.Size(200, 27)
        Me.cmdDeleteLocal.TabIndex = 78
        Me.cmdDeleteLocal.Text = "Delete Profile from Local PC"
        Me.cmdDeleteLocal.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.White
        Me.cmdUpdate.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdUpdate.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.Silver
        Me.cmdUpdate.Location = New System.Drawing.Point(7, 82)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(200, 27)
        Me.cmdUpdate.TabIndex = 77
        Me.cmdUpdate.Text = "Save Selected Profile"
        Me.cmdUpdate.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdLoadProfile
        '
        Me.cmdLoadProfile.BackColor = System.Drawing.Color.White
        Me.cmdLoadProfile.ButtonTheme = CButton.CButton.Themes.Silver
        Me.cmdLoadProfile.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLoadProfile.ForeColor = System.Drawing.Color.Silver
        Me.cmdLoadProfile.Location = New System.Drawing.Point(7, 53)
        Me.cmdLoadProfile.Name = "cmdLoadProfile"
        Me.cmdLoadProfile.Size = New System.Drawing.Size(200, 27)
        Me.cmdLoadProfile.TabIndex = 76
        Me.cmdLoadProfile.Text = "Load Selected Profile"
        Me.cmdLoadProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(740, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 128
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lockNotes1
        '
        Me.lockNotes1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lockNotes1.BackColor = System.Drawing.Color.Transparent
        Me.lockNotes1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockNotes1.Image = CType(resources.GetObject("lockNotes1.Image"), System.Drawing.Image)
        Me.lockNotes1.Location = New System.Drawing.Point(658, 621)
        Me.lockNotes1.Name = "lockNotes1"
        Me.lockNotes1.Size = New System.Drawing.Size(20, 20)
        Me.lockNotes1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockNotes1.TabIndex = 126
        Me.lockNotes1.TabStop = False
        Me.lockNotes1.Visible = False
        '
        'lockDspeed
        '
        Me.lockDspeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lockDspeed.BackColor = System.Drawing.Color.Transparent
        Me.lockDspeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockDspeed.Image = CType(resources.GetObject("lockDspeed.Image"), System.Drawing.Image)
        Me.lockDspeed.Location = New System.Drawing.Point(597, 621)
        Me.lockDspeed.Name = "lockDspeed"
        Me.lockDspeed.Size = New System.Drawing.Size(20, 20)
        Me.lockDspeed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockDspeed.TabIndex = 125
        Me.lockDspeed.TabStop = False
        Me.lockDspeed.Visible = False
        '
        'lockZoom
        '
        Me.lockZoom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lockZoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockZoom.Image = CType(resources.GetObject("lockZoom.Image"), System.Drawing.Image)
        Me.lockZoom.Location = New System.Drawing.Point(1141, 540)
        Me.lockZoom.Name = "lockZoom"
        Me.lockZoom.Size = New System.Drawing.Size(20, 20)
        Me.lockZoom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockZoom.TabIndex = 123
        Me.lockZoom.TabStop = False
        Me.lockZoom.Visible = False
        '
        'lockCupping
        '
        Me.lockCupping.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockCupping.Image = CType(resources.GetObject("lockCupping.Image"), System.Drawing.Image)
        Me.lockCupping.Location = New System.Drawing.Point(600, 10)
        Me.lockCupping.Name = "lockCupping"
        Me.lockCupping.Size = New System.Drawing.Size(20, 20)
        Me.lockCupping.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockCupping.TabIndex = 121
        Me.lockCupping.TabStop = False
        Me.lockCupping.Visible = False
        '
        'cmdCompareFilter
        '
        Me.cmdCompareFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCompareFilter.Image = CType(resources.GetObject("cmdCompareFilter.Image"), System.Drawing.Image)
        Me.cmdCompareFilter.Location = New System.Drawing.Point(1155, 8)
        Me.cmdCompareFilter.Name = "cmdCompareFilter"
        Me.cmdCompareFilter.Size = New System.Drawing.Size(24, 23)
        Me.cmdCompareFilter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmdCompareFilter.TabIndex = 109
        Me.cmdCompareFilter.TabStop = False
        '
        'cmdFilter
        '
        Me.cmdFilter.Image = CType(resources.GetObject("cmdFilter.Image"), System.Drawing.Image)
        Me.cmdFilter.Location = New System.Drawing.Point(182, 24)
        Me.cmdFilter.Name = "cmdFilter"
        Me.cmdFilter.Size = New System.Drawing.Size(24, 23)
        Me.cmdFilter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cmdFilter.TabIndex = 108
        Me.cmdFilter.TabStop = False
        '
        'LockComparer
        '
        Me.LockComparer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LockComparer.Image = CType(resources.GetObject("LockComparer.Image"), System.Drawing.Image)
        Me.LockComparer.Location = New System.Drawing.Point(459, 10)
        Me.LockComparer.Name = "LockComparer"
        Me.LockComparer.Size = New System.Drawing.Size(20, 20)
        Me.LockComparer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LockComparer.TabIndex = 116
        Me.LockComparer.TabStop = False
        Me.LockComparer.Visible = False
        '
        'frmProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1295, 672)
        Me.Controls.Add(Me.cmdCloud)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.lockNotes1)
        Me.Controls.Add(Me.lockDspeed)
        Me.Controls.Add(Me.lockZoom)
        Me.Controls.Add(Me.cmdCupping)
        Me.Controls.Add(Me.lockCupping)
        Me.Controls.Add(Me.opNotes)
        Me.Controls.Add(Me.chkZoom)
        Me.Controls.Add(Me.opDSpeed)
        Me.Controls.Add(Me.cmdProfCompare)
        Me.Controls.Add(Me.cmdFS)
        Me.Controls.Add(Me.lblCurrentPlotPoint)
        Me.Controls.Add(Me.cmdCompareFilter)
        Me.Controls.Add(Me.cmdFilter)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.cmdCupProperties)
        Me.Controls.Add(Me.cmdAdvancedEdit)
        Me.Controls.Add(Me.cmdClearCompare)
        Me.Controls.Add(Me.cmdCompare)
        Me.Controls.Add(Me.cmdRoasterProfiles)
        Me.Controls.Add(Me.cmdDLDevice)
        Me.Controls.Add(Me.cmdUploadProfile)
        Me.Controls.Add(Me.cmdAutoRun)
        Me.Controls.Add(Me.cmbCompare)
        Me.Controls.Add(Me.GBMain)
        Me.Controls.Add(Me.SSMain)
        Me.Controls.Add(Me.opFan)
        Me.Controls.Add(Me.opGas)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbProfiles)
        Me.Controls.Add(Me.opFlue)
        Me.Controls.Add(Me.opExht)
        Me.Controls.Add(Me.opDrum)
        Me.Controls.Add(Me.opBean)
        Me.Controls.Add(Me.lblProfTitle)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.cmdDeleteLocal)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdLoadProfile)
        Me.Controls.Add(Me.LockComparer)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblCompare)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1301, 701)
        Me.Name = "frmProfiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Coffee Profiling"
        Me.SSMain.ResumeLayout(False)
        Me.SSMain.PerformLayout()
        Me.GBMain.ResumeLayout(False)
        Me.GBMain.PerformLayout()
        CType(Me.lockNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockTpoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDumpTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLoadTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBatchSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlEdit.PerformLayout()
        CType(Me.lockDspeed1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.SCMain.Panel1.ResumeLayout(False)
        Me.SCMain.Panel2.ResumeLayout(False)
        CType(Me.SCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCMain.ResumeLayout(False)
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockNotes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockDspeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockZoom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockCupping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdCompareFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdFilter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LockComparer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
