Partial Class frmCuppingProfile
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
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
        Dim Series39 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series40 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series41 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series42 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series45 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCuppingProfile))
        Me.TCMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SC1 = New System.Windows.Forms.SplitContainer()
        Me.lblSlotsUsed = New System.Windows.Forms.Label()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.LstProfiles = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TC1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.pnlHide2 = New System.Windows.Forms.Panel()
        Me.txtCertificates = New System.Windows.Forms.TextBox()
        Me.numRoaster = New System.Windows.Forms.NumericUpDown()
        Me.txtDensity = New System.Windows.Forms.TextBox()
        Me.txtProcess = New System.Windows.Forms.TextBox()
        Me.numBroker = New System.Windows.Forms.NumericUpDown()
        Me.numScreenSize = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numMoisture = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlHide1 = New System.Windows.Forms.Panel()
        Me.cmbCountry = New System.Windows.Forms.ComboBox()
        Me.numSize = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtNo = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numBlend = New System.Windows.Forms.NumericUpDown()
        Me.txtEstate = New System.Windows.Forms.TextBox()
        Me.txtVariety = New System.Windows.Forms.TextBox()
        Me.DTHarvested = New System.Windows.Forms.DateTimePicker()
        Me.chkEdit = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.graphBCPM = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.opRoR = New System.Windows.Forms.CheckBox()
        Me.SCMain1 = New System.Windows.Forms.SplitContainer()
        Me.GraphMixed = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.GraphMixedP = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.chkZoomMixed = New System.Windows.Forms.CheckBox()
        Me.opDSpeed = New System.Windows.Forms.CheckBox()
        Me.opFan = New System.Windows.Forms.CheckBox()
        Me.opGas = New System.Windows.Forms.CheckBox()
        Me.opFlue = New System.Windows.Forms.CheckBox()
        Me.opExht = New System.Windows.Forms.CheckBox()
        Me.opDrum = New System.Windows.Forms.CheckBox()
        Me.opBean = New System.Windows.Forms.CheckBox()
        Me.Graph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.cmdSaveandClose = New CButton.CButton()
        Me.cmdClose = New CButton.CButton()
        Me.cmdViewSelected = New CButton.CButton()
        Me.cmdExportChecked = New CButton.CButton()
        Me.cmdExportSelected = New CButton.CButton()
        Me.cmdUpdate = New CButton.CButton()
        Me.cmdDelete = New CButton.CButton()
        Me.TCMain.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SC1.Panel1.SuspendLayout()
        Me.SC1.Panel2.SuspendLayout()
        Me.SC1.SuspendLayout()
        Me.TC1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.pnlHide2.SuspendLayout()
        CType(Me.numRoaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBroker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScreenSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoisture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHide1.SuspendLayout()
        CType(Me.numSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBlend, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.graphBCPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.SCMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCMain1.Panel1.SuspendLayout()
        Me.SCMain1.Panel2.SuspendLayout()
        Me.SCMain1.SuspendLayout()
        CType(Me.GraphMixed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphMixedP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TCMain
        '
        Me.TCMain.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TCMain.Controls.Add(Me.TabPage1)
        Me.TCMain.Controls.Add(Me.TabPage10)
        Me.TCMain.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCMain.Location = New System.Drawing.Point(2, 4)
        Me.TCMain.Margin = New System.Windows.Forms.Padding(2)
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedIndex = 0
        Me.TCMain.Size = New System.Drawing.Size(1311, 706)
        Me.TCMain.TabIndex = 114
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SC1)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1303, 673)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = ""
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SC1
        '
        Me.SC1.BackColor = System.Drawing.Color.Silver
        Me.SC1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SC1.Location = New System.Drawing.Point(2, 2)
        Me.SC1.Name = "SC1"
        Me.SC1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SC1.Panel1
        '
        Me.SC1.Panel1.BackColor = System.Drawing.Color.White
        Me.SC1.Panel1.Controls.Add(Me.lblSlotsUsed)
        Me.SC1.Panel1.Controls.Add(Me.lblLoading)
        Me.SC1.Panel1.Controls.Add(Me.LstProfiles)
        '
        'SC1.Panel2
        '
        Me.SC1.Panel2.BackColor = System.Drawing.Color.White
        Me.SC1.Panel2.Controls.Add(Me.cmdSaveandClose)
        Me.SC1.Panel2.Controls.Add(Me.cmdClose)
        Me.SC1.Panel2.Controls.Add(Me.cmdViewSelected)
        Me.SC1.Panel2.Controls.Add(Me.Label16)
        Me.SC1.Panel2.Controls.Add(Me.cmdExportChecked)
        Me.SC1.Panel2.Controls.Add(Me.cmdExportSelected)
        Me.SC1.Panel2.Controls.Add(Me.TC1)
        Me.SC1.Panel2.Controls.Add(Me.cmdDelete)
        Me.SC1.Size = New System.Drawing.Size(1299, 669)
        Me.SC1.SplitterDistance = 305
        Me.SC1.TabIndex = 116
        '
        'lblSlotsUsed
        '
        Me.lblSlotsUsed.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.lblSlotsUsed.AutoSize = True
        Me.lblSlotsUsed.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlotsUsed.ForeColor = System.Drawing.Color.Black
        Me.lblSlotsUsed.Location = New System.Drawing.Point(1208, 282)
        Me.lblSlotsUsed.Name = "lblSlotsUsed"
        Me.lblSlotsUsed.Size = New System.Drawing.Size(83, 18)
        Me.lblSlotsUsed.TabIndex = 131
        Me.lblSlotsUsed.Text = ""
        Me.lblSlotsUsed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLoading
        '
        Me.lblLoading.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLoading.BackColor = System.Drawing.Color.FromArgb(88, 112, 192)
        Me.lblLoading.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoading.Font = New System.Drawing.Font("", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.LightGray
        Me.lblLoading.Location = New System.Drawing.Point(447, 62)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(324, 182)
        Me.lblLoading.TabIndex = 115
        Me.lblLoading.Text = ""
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = False
        '
        'LstProfiles
        '
        Me.LstProfiles.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.LstProfiles.CheckBoxes = True
        Me.LstProfiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14})
        Me.LstProfiles.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstProfiles.FullRowSelect = True
        Me.LstProfiles.GridLines = True
        Me.LstProfiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LstProfiles.Location = New System.Drawing.Point(0, 0)
        Me.LstProfiles.Margin = New System.Windows.Forms.Padding(2)
        Me.LstProfiles.Name = "LstProfiles"
        Me.LstProfiles.Size = New System.Drawing.Size(1299, 280)
        Me.LstProfiles.TabIndex = 114
        Me.LstProfiles.UseCompatibleStateImageBehavior = False
        Me.LstProfiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.Width = 64
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.Width = 48
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 69
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.Width = 105
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = ""
        Me.ColumnHeader6.Width = 109
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = ""
        Me.ColumnHeader7.Width = 69
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = ""
        Me.ColumnHeader8.Width = 150
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = ""
        Me.ColumnHeader9.Width = 99
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = ""
        Me.ColumnHeader10.Width = 79
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = ""
        Me.ColumnHeader11.Width = 86
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = ""
        Me.ColumnHeader12.Width = 65
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = ""
        Me.ColumnHeader13.Width = 108
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = ""
        Me.ColumnHeader14.Width = 110
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Label16.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(1162, 149)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 118)
        Me.Label16.TabIndex = 133
        Me.Label16.Text = ""
        '
        'TC1
        '
        Me.TC1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TC1.Controls.Add(Me.TabPage2)
        Me.TC1.Controls.Add(Me.TabPage3)
        Me.TC1.Controls.Add(Me.TabPage4)
        Me.TC1.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TC1.Location = New System.Drawing.Point(1, 7)
        Me.TC1.Name = "TC1"
        Me.TC1.SelectedIndex = 0
        Me.TC1.Size = New System.Drawing.Size(1155, 355)
        Me.TC1.TabIndex = 129
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.pnlInfo)
        Me.TabPage2.Controls.Add(Me.cmdUpdate)
        Me.TabPage2.Controls.Add(Me.chkEdit)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1147, 326)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.Text = ""
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.pnlHide2)
        Me.pnlInfo.Controls.Add(Me.Label17)
        Me.pnlInfo.Controls.Add(Me.Label15)
        Me.pnlInfo.Controls.Add(Me.Label14)
        Me.pnlInfo.Controls.Add(Me.Label12)
        Me.pnlInfo.Controls.Add(Me.Label11)
        Me.pnlInfo.Controls.Add(Me.Label10)
        Me.pnlInfo.Controls.Add(Me.Label9)
        Me.pnlInfo.Controls.Add(Me.Label8)
        Me.pnlInfo.Controls.Add(Me.Label7)
        Me.pnlInfo.Controls.Add(Me.Label6)
        Me.pnlInfo.Controls.Add(Me.Label5)
        Me.pnlInfo.Controls.Add(Me.Label4)
        Me.pnlInfo.Controls.Add(Me.Label1)
        Me.pnlInfo.Controls.Add(Me.Label3)
        Me.pnlInfo.Controls.Add(Me.pnlHide1)
        Me.pnlInfo.Location = New System.Drawing.Point(6, 7)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(756, 313)
        Me.pnlInfo.TabIndex = 128
        '
        'pnlHide2
        '
        Me.pnlHide2.Controls.Add(Me.txtCertificates)
        Me.pnlHide2.Controls.Add(Me.numRoaster)
        Me.pnlHide2.Controls.Add(Me.txtDensity)
        Me.pnlHide2.Controls.Add(Me.txtProcess)
        Me.pnlHide2.Controls.Add(Me.numBroker)
        Me.pnlHide2.Controls.Add(Me.numScreenSize)
        Me.pnlHide2.Controls.Add(Me.Label13)
        Me.pnlHide2.Controls.Add(Me.numMoisture)
        Me.pnlHide2.Enabled = False
        Me.pnlHide2.Location = New System.Drawing.Point(512, 27)
        Me.pnlHide2.Name = "pnlHide2"
        Me.pnlHide2.Size = New System.Drawing.Size(227, 227)
        Me.pnlHide2.TabIndex = 129
        '
        'txtCertificates
        '
        Me.txtCertificates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCertificates.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCertificates.Location = New System.Drawing.Point(3, 23)
        Me.txtCertificates.Name = "txtCertificates"
        Me.txtCertificates.Size = New System.Drawing.Size(214, 22)
        Me.txtCertificates.TabIndex = 175
        '
        'numRoaster
        '
        Me.numRoaster.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numRoaster.Location = New System.Drawing.Point(3, 191)
        Me.numRoaster.Name = "numRoaster"
        Me.numRoaster.Size = New System.Drawing.Size(62, 22)
        Me.numRoaster.TabIndex = 185
        '
        'txtDensity
        '
        Me.txtDensity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDensity.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDensity.Location = New System.Drawing.Point(3, 134)
        Me.txtDensity.Name = "txtDensity"
        Me.txtDensity.Size = New System.Drawing.Size(96, 22)
        Me.txtDensity.TabIndex = 169
        '
        'txtProcess
        '
        Me.txtProcess.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProcess.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProcess.Location = New System.Drawing.Point(3, 51)
        Me.txtProcess.Name = "txtProcess"
        Me.txtProcess.Size = New System.Drawing.Size(214, 22)
        Me.txtProcess.TabIndex = 173
        '
        'numBroker
        '
        Me.numBroker.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numBroker.Location = New System.Drawing.Point(3, 161)
        Me.numBroker.Name = "numBroker"
        Me.numBroker.Size = New System.Drawing.Size(62, 22)
        Me.numBroker.TabIndex = 183
        '
        'numScreenSize
        '
        Me.numScreenSize.DecimalPlaces = 1
        Me.numScreenSize.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numScreenSize.Location = New System.Drawing.Point(3, 79)
        Me.numScreenSize.Name = "numScreenSize"
        Me.numScreenSize.Size = New System.Drawing.Size(71, 22)
        Me.numScreenSize.TabIndex = 178
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(66, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 16)
        Me.Label13.TabIndex = 181
        Me.Label13.Text = ""
        '
        'numMoisture
        '
        Me.numMoisture.Location = New System.Drawing.Point(3, 107)
        Me.numMoisture.Name = "numMoisture"
        Me.numMoisture.Size = New System.Drawing.Size(62, 22)
        Me.numMoisture.TabIndex = 180
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(61, 104)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 18)
        Me.Label17.TabIndex = 186
        Me.Label17.Text = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(358, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(147, 18)
        Me.Label15.TabIndex = 184
        Me.Label15.Text = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Navy
        Me.Label14.Location = New System.Drawing.Point(365, 190)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 18)
        Me.Label14.TabIndex = 182
        Me.Label14.Text = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(413, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(92, 18)
        Me.Label12.TabIndex = 179
        Me.Label12.Text = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(407, 108)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 18)
        Me.Label11.TabIndex = 177
        Me.Label11.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(419, 51)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(94, 18)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(435, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.TabIndex = 174
        Me.Label9.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(18, 215)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 18)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(440, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 18)
        Me.Label7.TabIndex = 170
        Me.Label7.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(45, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 18)
        Me.Label6.TabIndex = 168
        Me.Label6.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(47, 161)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 18)
        Me.Label5.TabIndex = 166
        Me.Label5.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(36, 132)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 18)
        Me.Label4.TabIndex = 164
        Me.Label4.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(33, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 18)
        Me.Label1.TabIndex = 160
        Me.Label1.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(39, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 18)
        Me.Label3.TabIndex = 158
        Me.Label3.Text = ""
        '
        'pnlHide1
        '
        Me.pnlHide1.Controls.Add(Me.cmbCountry)
        Me.pnlHide1.Controls.Add(Me.numSize)
        Me.pnlHide1.Controls.Add(Me.Label2)
        Me.pnlHide1.Controls.Add(Me.txtNo)
        Me.pnlHide1.Controls.Add(Me.Label18)
        Me.pnlHide1.Controls.Add(Me.numBlend)
        Me.pnlHide1.Controls.Add(Me.txtEstate)
        Me.pnlHide1.Controls.Add(Me.txtVariety)
        Me.pnlHide1.Controls.Add(Me.DTHarvested)
        Me.pnlHide1.Enabled = False
        Me.pnlHide1.Location = New System.Drawing.Point(103, 28)
        Me.pnlHide1.Name = "pnlHide1"
        Me.pnlHide1.Size = New System.Drawing.Size(226, 227)
        Me.pnlHide1.TabIndex = 189
        '
        'cmbCountry
        '
        Me.cmbCountry.BackColor = System.Drawing.Color.White
        Me.cmbCountry.FormattingEnabled = True
        Me.cmbCountry.ItemHeight = 16
        Me.cmbCountry.Items.AddRange(New Object() {"", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", "", "", "", "", "",
            "", "", "", "", "", ""})
        Me.cmbCountry.Location = New System.Drawing.Point(6, 102)
        Me.cmbCountry.Name = "cmbCountry"
        Me.cmbCountry.Size = New System.Drawing.Size(214, 24)
        Me.cmbCountry.TabIndex = 163
        '
        'numSize
        '
        Me.numSize.Location = New System.Drawing.Point(6, 75)
        Me.numSize.Name = "numSize"
        Me.numSize.Size = New System.Drawing.Size(62, 22)
        Me.numSize.TabIndex = 187
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(69, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 16)
        Me.Label2.TabIndex = 162
        Me.Label2.Text = ""
        '
        'txtNo
        '
        Me.txtNo.BackColor = System.Drawing.Color.LightGray
        Me.txtNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo.Enabled = False
        Me.txtNo.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNo.Location = New System.Drawing.Point(6, 19)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(62, 22)
        Me.txtNo.TabIndex = 159
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(69, 78)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 16)
        Me.Label18.TabIndex = 188
        Me.Label18.Text = ""
        '
        'numBlend
        '
        Me.numBlend.Location = New System.Drawing.Point(6, 48)
        Me.numBlend.Name = "numBlend"
        Me.numBlend.Size = New System.Drawing.Size(62, 22)
        Me.numBlend.TabIndex = 161
        '
        'txtEstate
        '
        Me.txtEstate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEstate.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstate.Location = New System.Drawing.Point(6, 132)
        Me.txtEstate.Name = "txtEstate"
        Me.txtEstate.Size = New System.Drawing.Size(214, 22)
        Me.txtEstate.TabIndex = 165
        '
        'txtVariety
        '
        Me.txtVariety.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVariety.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVariety.Location = New System.Drawing.Point(6, 159)
        Me.txtVariety.Name = "txtVariety"
        Me.txtVariety.Size = New System.Drawing.Size(214, 22)
        Me.txtVariety.TabIndex = 167
        '
        'DTHarvested
        '
        Me.DTHarvested.CustomFormat = ""
        Me.DTHarvested.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DTHarvested.Location = New System.Drawing.Point(6, 186)
        Me.DTHarvested.Name = "DTHarvested"
        Me.DTHarvested.Size = New System.Drawing.Size(214, 22)
        Me.DTHarvested.TabIndex = 172
        '
        'chkEdit
        '
        Me.chkEdit.AutoSize = True
        Me.chkEdit.Enabled = False
        Me.chkEdit.Location = New System.Drawing.Point(766, 11)
        Me.chkEdit.Name = "chkEdit"
        Me.chkEdit.Size = New System.Drawing.Size(90, 20)
        Me.chkEdit.TabIndex = 123
        Me.chkEdit.Text = ""
        Me.chkEdit.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Graph)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1147, 326)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Graph"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.graphBCPM)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1147, 326)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = ""
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'graphBCPM
        '
        ChartArea1.AxisX.Crossing = Double.MinValue
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.Maximum = 25.0R
        ChartArea1.AxisX.MaximumAutoSize = 100.0!
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX2.Crossing = Double.MaxValue
        ChartArea1.AxisX2.Title = ""
        ChartArea1.AxisY.Interval = 10.0R
        ChartArea1.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.IsStartedFromZero = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.Format = ""
        ChartArea1.AxisY.Maximum = 40.0R
        ChartArea1.AxisY.Minimum = -40.0R
        ChartArea1.AxisY2.Title = ""
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(64, 64, 64)
        ChartArea1.Name = "0"
        Me.graphBCPM.ChartAreas.Add(ChartArea1)
        Me.graphBCPM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.graphBCPM.Location = New System.Drawing.Point(0, 0)
        Me.graphBCPM.Name = "graphBCPM"
        Me.graphBCPM.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series1.ChartArea = ""
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = ""
        DataPoint1.BackSecondaryColor = System.Drawing.Color.White
        DataPoint1.BorderColor = System.Drawing.Color.White
        DataPoint1.BorderWidth = 0
        Series1.Points.Add(DataPoint1)
        Series2.ChartArea = ""
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series2.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        Series2.Name = ""
        Series2.YValuesPerPoint = 2
        Series3.BackSecondaryColor = System.Drawing.Color.White
        Series3.ChartArea = ""
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series3.Color = System.Drawing.Color.FromArgb(255, 128, 255)
        Series3.Name = ""
        Series3.YValuesPerPoint = 2
        Series4.ChartArea = ""
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series4.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        Series4.Name = ""
        Series4.YValuesPerPoint = 2
        Series5.ChartArea = ""
        Series5.Color = System.Drawing.Color.Maroon
        Series5.CustomProperties = ""
        Series5.Name = ""
        Series5.YValuesPerPoint = 2
        Series6.ChartArea = ""
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series6.Color = System.Drawing.Color.FromArgb(255, 128, 255)
        Series6.Name = ""
        Series6.YValuesPerPoint = 2
        Series7.BorderWidth = 2
        Series7.ChartArea = ""
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.FromArgb(255, 128, 128)
        Series7.Name = ""
        Series7.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Double
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series8.BorderWidth = 2
        Series8.ChartArea = ""
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Color = System.Drawing.Color.FromArgb(64, 0, 0)
        Series8.LabelBorderWidth = 2
        Series8.LabelForeColor = System.Drawing.Color.FromArgb(64, 0, 0)
        Series8.Name = ""
        Series9.ChartArea = ""
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Color = System.Drawing.Color.FromArgb(64, 0, 0)
        Series9.Name = ""
        Series10.BorderWidth = 2
        Series10.ChartArea = ""
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Color = System.Drawing.Color.FromArgb(230, 187, 162)
        Series10.Name = ""
        Series11.ChartArea = ""
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series11.Color = System.Drawing.Color.FromArgb(37, 90, 214)
        Series11.Name = ""
        Series12.ChartArea = ""
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series12.Color = System.Drawing.Color.FromArgb(37, 90, 214)
        Series12.Name = ""
        Series13.ChartArea = ""
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Color = System.Drawing.Color.FromArgb(37, 90, 214)
        Series13.Name = ""
        Series13.YValuesPerPoint = 4
        Series14.ChartArea = ""
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.Cyan
        Series14.Name = ""
        Series14.YValuesPerPoint = 4
        Series15.ChartArea = ""
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.Red
        Series15.Name = ""
        Series15.YValuesPerPoint = 4
        Series16.ChartArea = ""
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Color = System.Drawing.Color.Red
        Series16.Name = ""
        Series16.YValuesPerPoint = 4
        Series17.ChartArea = ""
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Color = System.Drawing.Color.Red
        Series17.Name = ""
        Series17.YValuesPerPoint = 4
        Series18.ChartArea = ""
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Color = System.Drawing.Color.FromArgb(255, 192, 192)
        Series18.Name = ""
        Series19.ChartArea = ""
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series19.Color = System.Drawing.Color.LimeGreen
        Series19.Name = ""
        Series20.ChartArea = ""
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series20.Color = System.Drawing.Color.LimeGreen
        Series20.Name = ""
        Series21.ChartArea = ""
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series21.Color = System.Drawing.Color.LimeGreen
        Series21.Name = ""
        Series22.ChartArea = ""
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series22.Color = System.Drawing.Color.FromArgb(192, 255, 192)
        Series22.Name = ""
        Series23.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series23.ChartArea = ""
        Series23.CustomProperties = ""
        Series23.Name = ""
        Series23.YValuesPerPoint = 2
        Me.graphBCPM.Series.Add(Series1)
        Me.graphBCPM.Series.Add(Series2)
        Me.graphBCPM.Series.Add(Series3)
        Me.graphBCPM.Series.Add(Series4)
        Me.graphBCPM.Series.Add(Series5)
        Me.graphBCPM.Series.Add(Series6)
        Me.graphBCPM.Series.Add(Series7)
        Me.graphBCPM.Series.Add(Series8)
        Me.graphBCPM.Series.Add(Series9)
        Me.graphBCPM.Series.Add(Series10)
        Me.graphBCPM.Series.Add(Series11)
        Me.graphBCPM.Series.Add(Series12)
        Me.graphBCPM.Series.Add(Series13)
        Me.graphBCPM.Series.Add(Series14)
        Me.graphBCPM.Series.Add(Series15)
        Me.graphBCPM.Series.Add(Series16)
        Me.graphBCPM.Series.Add(Series17)
        Me.graphBCPM.Series.Add(Series18)
        Me.graphBCPM.Series.Add(Series19)
        Me.graphBCPM.Series.Add(Series20)
        Me.graphBCPM.Series.Add(Series21)
        Me.graphBCPM.Series.Add(Series22)
        Me.graphBCPM.Series.Add(Series23)
        Me.graphBCPM.Size = New System.Drawing.Size(1147, 326)
        Me.graphBCPM.TabIndex = 92
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.opRoR)
        Me.TabPage10.Controls.Add(Me.SCMain1)
        Me.TabPage10.Controls.Add(Me.chkZoomMixed)
        Me.TabPage10.Controls.Add(Me.opDSpeed)
        Me.TabPage10.Controls.Add(Me.opFan)
        Me.TabPage10.Controls.Add(Me.opGas)
        Me.TabPage10.Controls.Add(Me.opFlue)
        Me.TabPage10.Controls.Add(Me.opExht)
        Me.TabPage10.Controls.Add(Me.opDrum)
        Me.TabPage10.Controls.Add(Me.opBean)
        Me.TabPage10.Location = New System.Drawing.Point(4, 29)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1303, 673)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = ""
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'opRoR
        '
        Me.opRoR.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opRoR.BackColor = System.Drawing.Color.Silver
        Me.opRoR.Checked = True
        Me.opRoR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opRoR.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opRoR.ForeColor = System.Drawing.Color.Black
        Me.opRoR.Location = New System.Drawing.Point(434, 628)
        Me.opRoR.Name = "opRoR"
        Me.opRoR.Size = New System.Drawing.Size(58, 24)
        Me.opRoR.TabIndex = 128
        Me.opRoR.Text = ""
        Me.opRoR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opRoR.UseVisualStyleBackColor = False
        '
        'SCMain1
        '
        Me.SCMain1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.SCMain1.BackColor = System.Drawing.Color.LightGray
        Me.SCMain1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SCMain1.Location = New System.Drawing.Point(8, 8)
        Me.SCMain1.Name = "SCMain1"
        Me.SCMain1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SCMain1.Panel1
        '
        Me.SCMain1.Panel1.Controls.Add(Me.GraphMixed)
        Me.SCMain1.Panel1MinSize = 156
        '
        'SCMain1.Panel2
        '
        Me.SCMain1.Panel2.BackColor = System.Drawing.Color.White
        Me.SCMain1.Panel2.Controls.Add(Me.GraphMixedP)
        Me.SCMain1.Panel2MinSize = 156
        Me.SCMain1.Size = New System.Drawing.Size(1212, 573)
        Me.SCMain1.SplitterDistance = 371
        Me.SCMain1.SplitterWidth = 6
        Me.SCMain1.TabIndex = 127
        '
        'GraphMixed
        '
        Me.GraphMixed.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.LabelStyle.Format = ""
        ChartArea2.AxisX.Maximum = 25.0R
        ChartArea2.AxisX.Minimum = 0.0R
        ChartArea2.AxisY.Interval = 50.0R
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.LabelStyle.Format = ""
        ChartArea2.AxisY.Maximum = 400.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY2.IsLabelAutoFit = False
        ChartArea2.AxisY2.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.LabelStyle.Format = ""
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.Maximum = 60.0R
        ChartArea2.AxisY2.Minimum = -60.0R
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea2.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea2.InnerPlotPosition.Auto = False
        ChartArea2.InnerPlotPosition.Height = 90.55851!
        ChartArea2.InnerPlotPosition.Width = 88.94965!
        ChartArea2.InnerPlotPosition.X = 5.52518!
        ChartArea2.InnerPlotPosition.Y = 2.23404!
        ChartArea2.Name = "AreaAll"
        Me.GraphMixed.ChartAreas.Add(ChartArea2)
        Legend1.Name = ""
        Legend1.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Me.GraphMixed.Legends.Add(Legend1)
        Me.GraphMixed.Location = New System.Drawing.Point(0, 0)
        Me.GraphMixed.Name = "GraphMixed"
        Series24.BorderWidth = 2
        Series24.ChartArea = ""
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.IsVisibleInLegend = False
        Series24.Legend = ""
        Series24.Name = ""
        Series24.Points.Add(DataPoint2)
        Me.GraphMixed.Series.Add(Series24)
        Me.GraphMixed.Size = New System.Drawing.Size(1212, 373)
        Me.GraphMixed.TabIndex = 111
        '
        'GraphMixedP
        '
        Me.GraphMixedP.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        ChartArea3.AxisX.Interval = 1.0R
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisX.Maximum = 25.0R
        ChartArea3.AxisX.Minimum = 0.0R
        ChartArea3.AxisY.Interval = 20.0R
        ChartArea3.AxisY.IsLabelAutoFit = False
        ChartArea3.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY.LabelStyle.Format = ""
        ChartArea3.AxisY.Maximum = 100.0R
        ChartArea3.AxisY.Minimum = 0.0R
        ChartArea3.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea3.AxisY2.Interval = 20.0R
        ChartArea3.AxisY2.IsLabelAutoFit = False
        ChartArea3.AxisY2.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea3.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY2.LabelStyle.Format = ""
        ChartArea3.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea3.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea3.AxisY2.Maximum = 100.0R
        ChartArea3.AxisY2.Minimum = 0.0R
        ChartArea3.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea3.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea3.InnerPlotPosition.Auto = False
        ChartArea3.InnerPlotPosition.Height = 80.08644!
        ChartArea3.InnerPlotPosition.Width = 88.94973!
        ChartArea3.InnerPlotPosition.X = 5.52514!
        ChartArea3.InnerPlotPosition.Y = 5.0266!
        ChartArea3.Name = "AreaAll"
        Me.GraphMixedP.ChartAreas.Add(ChartArea3)
        Legend2.Name = ""
        Legend2.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Me.GraphMixedP.Legends.Add(Legend2)
        Me.GraphMixedP.Location = New System.Drawing.Point(0, 0)
        Me.GraphMixedP.Name = "GraphMixedP"
        Series25.BorderWidth = 2
        Series25.ChartArea = ""
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.IsVisibleInLegend = False
        Series25.Legend = ""
        Series25.Name = ""
        Series25.Points.Add(DataPoint3)
        Me.GraphMixedP.Series.Add(Series25)
        Me.GraphMixedP.Size = New System.Drawing.Size(1212, 154)
        Me.GraphMixedP.TabIndex = 112
        '
        'chkZoomMixed
        '
        Me.chkZoomMixed.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.chkZoomMixed.AutoSize = True
        Me.chkZoomMixed.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZoomMixed.ForeColor = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.chkZoomMixed.Location = New System.Drawing.Point(1094, 628)
        Me.chkZoomMixed.Name = "chkZoomMixed"
        Me.chkZoomMixed.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomMixed.TabIndex = 126
        Me.chkZoomMixed.Tag = ""
        Me.chkZoomMixed.Text = ""
        Me.chkZoomMixed.UseVisualStyleBackColor = True
        '
        'opDSpeed
        '
        Me.opDSpeed.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opDSpeed.BackColor = System.Drawing.Color.Gray
        Me.opDSpeed.Checked = True
        Me.opDSpeed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDSpeed.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDSpeed.ForeColor = System.Drawing.Color.White
        Me.opDSpeed.Location = New System.Drawing.Point(372, 628)
        Me.opDSpeed.Name = "opDSpeed"
        Me.opDSpeed.Size = New System.Drawing.Size(58, 24)
        Me.opDSpeed.TabIndex = 125
        Me.opDSpeed.Text = ""
        Me.opDSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDSpeed.UseVisualStyleBackColor = False
        '
        'opFan
        '
        Me.opFan.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opFan.BackColor = System.Drawing.Color.FromArgb(142, 197, 247)
        Me.opFan.Checked = True
        Me.opFan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFan.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFan.ForeColor = System.Drawing.Color.White
        Me.opFan.Location = New System.Drawing.Point(310, 628)
        Me.opFan.Name = "opFan"
        Me.opFan.Size = New System.Drawing.Size(58, 24)
        Me.opFan.TabIndex = 124
        Me.opFan.Text = ""
        Me.opFan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFan.UseVisualStyleBackColor = False
        '
        'opGas
        '
        Me.opGas.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opGas.BackColor = System.Drawing.Color.FromArgb(236, 156, 68)
        Me.opGas.Checked = True
        Me.opGas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opGas.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opGas.ForeColor = System.Drawing.Color.White
        Me.opGas.Location = New System.Drawing.Point(255, 628)
        Me.opGas.Name = "opGas"
        Me.opGas.Size = New System.Drawing.Size(52, 24)
        Me.opGas.TabIndex = 123
        Me.opGas.Text = ""
        Me.opGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opGas.UseVisualStyleBackColor = False
        '
        'opFlue
        '
        Me.opFlue.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opFlue.BackColor = System.Drawing.Color.FromArgb(54, 169, 71)
        Me.opFlue.Checked = True
        Me.opFlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFlue.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFlue.ForeColor = System.Drawing.Color.White
        Me.opFlue.Location = New System.Drawing.Point(200, 628)
        Me.opFlue.Name = "opFlue"
        Me.opFlue.Size = New System.Drawing.Size(52, 24)
        Me.opFlue.TabIndex = 122
        Me.opFlue.Text = ""
        Me.opFlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFlue.UseVisualStyleBackColor = False
        '
        'opExht
        '
        Me.opExht.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opExht.BackColor = System.Drawing.Color.Red
        Me.opExht.Checked = True
        Me.opExht.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opExht.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opExht.ForeColor = System.Drawing.Color.White
        Me.opExht.Location = New System.Drawing.Point(136, 628)
        Me.opExht.Name = "opExht"
        Me.opExht.Size = New System.Drawing.Size(61, 24)
        Me.opExht.TabIndex = 121
        Me.opExht.Text = ""
        Me.opExht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opExht.UseVisualStyleBackColor = False
        '
        'opDrum
        '
        Me.opDrum.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opDrum.BackColor = System.Drawing.Color.FromArgb(37, 90, 214)
        Me.opDrum.Checked = True
        Me.opDrum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDrum.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDrum.ForeColor = System.Drawing.Color.White
        Me.opDrum.Location = New System.Drawing.Point(73, 628)
        Me.opDrum.Name = "opDrum"
        Me.opDrum.Size = New System.Drawing.Size(60, 24)
        Me.opDrum.TabIndex = 120
        Me.opDrum.Text = ""
        Me.opDrum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDrum.UseVisualStyleBackColor = False
        '
        'opBean
        '
        Me.opBean.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.opBean.BackColor = System.Drawing.Color.FromArgb(128, 64, 64)
        Me.opBean.Checked = True
        Me.opBean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opBean.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opBean.ForeColor = System.Drawing.Color.White
        Me.opBean.Location = New System.Drawing.Point(12, 628)
        Me.opBean.Name = "opBean"
        Me.opBean.Size = New System.Drawing.Size(58, 24)
        Me.opBean.TabIndex = 119
        Me.opBean.Text = ""
        Me.opBean.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opBean.UseVisualStyleBackColor = False
        '
        'Graph
        '
        ChartArea4.AxisX.Interval = 1.0R
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisX.LabelStyle.Format = ""
        ChartArea4.AxisX.Maximum = 25.0R
        ChartArea4.AxisX.Minimum = 0.0R
        ChartArea4.AxisY.Interval = 50.0R
        ChartArea4.AxisY.IsLabelAutoFit = False
        ChartArea4.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY.LabelStyle.Format = ""
        ChartArea4.AxisY.Maximum = 400.0R
        ChartArea4.AxisY.Minimum = 0.0R
        ChartArea4.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea4.AxisY2.IsLabelAutoFit = False
        ChartArea4.AxisY2.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea4.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.LabelStyle.Format = ""
        ChartArea4.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea4.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea4.AxisY2.Maximum = 60.0R
        ChartArea4.AxisY2.Minimum = -60.0R
        ChartArea4.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea4.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(157, 167, 232)
        ChartArea4.InnerPlotPosition.Auto = False
        ChartArea4.InnerPlotPosition.Height = 90.55851!
        ChartArea4.InnerPlotPosition.Width = 88.94965!
        ChartArea4.InnerPlotPosition.X = 5.52518!
        ChartArea4.InnerPlotPosition.Y = 2.23404!
        ChartArea4.Name = "0"
        Me.Graph.ChartAreas.Add(ChartArea4)
        Me.Graph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Graph.Location = New System.Drawing.Point(3, 3)
        Me.Graph.Name = "Graph"
        Series26.BorderWidth = 2
        Series26.ChartArea = ""
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Name = ""
        Series26.Points.Add(DataPoint4)
        Series27.ChartArea = ""
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series27.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        Series27.Name = ""
        Series28.ChartArea = ""
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series28.Color = System.Drawing.Color.FromArgb(255, 128, 255)
        Series28.Name = ""
        Series29.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series29.ChartArea = ""
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series29.Color = System.Drawing.Color.FromArgb(155, 146, 132)
        Series29.Name = ""
        Series29.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series30.ChartArea = ""
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series30.Color = System.Drawing.Color.FromArgb(106, 52, 45)
        Series30.Name = ""
        Series31.ChartArea = ""
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series31.Color = System.Drawing.Color.FromArgb(28, 136, 208)
        Series31.Name = ""
        Series32.ChartArea = ""
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series32.Color = System.Drawing.Color.Red
        Series32.Name = ""
        Series33.ChartArea = ""
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series33.Color = System.Drawing.Color.Green
        Series33.Name = ""
        Series34.ChartArea = ""
        Series34.Color = System.Drawing.Color.FromArgb(192, 192, 0)
        Series34.CustomProperties = ""
        Series34.Name = ""
        Series35.ChartArea = ""
        Series35.Color = System.Drawing.Color.Maroon
        Series35.CustomProperties = ""
        Series35.Name = ""
        Series36.ChartArea = ""
        Series36.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series36.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        Series36.Name = ""
        Series37.ChartArea = ""
        Series37.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series37.Color = System.Drawing.Color.FromArgb(255, 128, 255)
        Series37.Name = ""
        Series38.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series38.BorderWidth = 2
        Series38.ChartArea = ""
        Series38.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series38.Color = System.Drawing.Color.FromArgb(155, 146, 132)
        Series38.Name = ""
        Series38.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series39.BorderWidth = 2
        Series39.ChartArea = ""
        Series39.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series39.Color = System.Drawing.Color.FromArgb(106, 52, 45)
        Series39.Name = ""
        Series40.BorderWidth = 2
        Series40.ChartArea = ""
        Series40.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series40.Color = System.Drawing.Color.FromArgb(28, 136, 208)
        Series40.Name = ""
        Series41.BorderWidth = 2
        Series41.ChartArea = ""
        Series41.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series41.Color = System.Drawing.Color.Red
        Series41.Name = ""
        Series42.BorderWidth = 2
        Series42.ChartArea = ""
        Series42.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series42.Color = System.Drawing.Color.Green
        Series42.Name = ""
        Series43.ChartArea = ""
        Series43.Color = System.Drawing.Color.FromArgb(192, 192, 0)
        Series43.CustomProperties = ""
        Series43.IsVisibleInLegend = False
        Series43.Name = ""
        Series44.ChartArea = ""
        Series44.Color = System.Drawing.Color.Maroon
        Series44.CustomProperties = ""
        Series44.Name = ""
        Series45.ChartArea = ""
        Series45.Color = System.Drawing.Color.Black
        Series45.CustomProperties = ""
        Series45.Name = ""
        Me.Graph.Series.Add(Series26)
        Me.Graph.Series.Add(Series27)
        Me.Graph.Series.Add(Series28)
        Me.Graph.Series.Add(Series29)
        Me.Graph.Series.Add(Series30)
        Me.Graph.Series.Add(Series31)
        Me.Graph.Series.Add(Series32)
        Me.Graph.Series.Add(Series33)
        Me.Graph.Series.Add(Series34)
        Me.Graph.Series.Add(Series35)
        Me.Graph.Series.Add(Series36)
        Me.Graph.Series.Add(Series37)
        Me.Graph.Series.Add(Series38)
        Me.Graph.Series.Add(Series39)
        Me.Graph.Series.Add(Series40)
        Me.Graph.Series.Add(Series41)
        Me.Graph.Series.Add(Series42)
        Me.Graph.Series.Add(Series43)
        Me.Graph.Series.Add(Series44)
        Me.Graph.Series.Add(Series45)
        Me.Graph.Size = New System.Drawing.Size(1141, 320)
        Me.Graph.TabIndex = 112
        '
        'cmdSaveandClose
        '
        Me.cmdSaveandClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdSaveandClose.BackColor = System.Drawing.Color.White
        Me.cmdSaveandClose.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdSaveandClose.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveandClose.ForeColor = System.Drawing.Color.Silver
        Me.cmdSaveandClose.Location = New System.Drawing.Point(1158, 277)
        Me.cmdSaveandClose.Name = "cmdSaveandClose"
        Me.cmdSaveandClose.Size = New System.Drawing.Size(133, 37)
        Me.cmdSaveandClose.TabIndex = 135
        Me.cmdSaveandClose.Text = ""
        Me.cmdSaveandClose.ThemeColor = System.Drawing.Color.FromArgb(18, 60, 146)
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdClose.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Silver
        Me.cmdClose.Location = New System.Drawing.Point(1158, 320)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(133, 37)
        Me.cmdClose.TabIndex = 134
        Me.cmdClose.Text = ""
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(18, 60, 146)
        '
        'cmdViewSelected
        '
        Me.cmdViewSelected.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdViewSelected.BackColor = System.Drawing.Color.White
        Me.cmdViewSelected.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdViewSelected.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdViewSelected.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.cmdViewSelected.Location = New System.Drawing.Point(1162, 8)
        Me.cmdViewSelected.Name = "cmdViewSelected"
        Me.cmdViewSelected.Size = New System.Drawing.Size(133, 30)
        Me.cmdViewSelected.TabIndex = 127
        Me.cmdViewSelected.Text = ""
        Me.cmdViewSelected.ThemeColor = System.Drawing.Color.SteelBlue
        '
        'cmdExportChecked
        '
        Me.cmdExportChecked.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdExportChecked.BackColor = System.Drawing.Color.White
        Me.cmdExportChecked.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdExportChecked.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportChecked.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.cmdExportChecked.Location = New System.Drawing.Point(1161, 113)
        Me.cmdExportChecked.Name = "cmdExportChecked"
        Me.cmdExportChecked.Size = New System.Drawing.Size(133, 30)
        Me.cmdExportChecked.TabIndex = 132
        Me.cmdExportChecked.Text = ""
        Me.cmdExportChecked.ThemeColor = System.Drawing.Color.SteelBlue
        '
        'cmdExportSelected
        '
        Me.cmdExportSelected.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdExportSelected.BackColor = System.Drawing.Color.White
        Me.cmdExportSelected.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdExportSelected.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExportSelected.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.cmdExportSelected.Location = New System.Drawing.Point(1161, 78)
        Me.cmdExportSelected.Name = "cmdExportSelected"
        Me.cmdExportSelected.Size = New System.Drawing.Size(133, 30)
        Me.cmdExportSelected.TabIndex = 130
        Me.cmdExportSelected.Text = ""
        Me.cmdExportSelected.ThemeColor = System.Drawing.Color.SteelBlue
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.White
        Me.cmdUpdate.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdUpdate.Enabled = False
        Me.cmdUpdate.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.cmdUpdate.Location = New System.Drawing.Point(862, 6)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(86, 29)
        Me.cmdUpdate.TabIndex = 127
        Me.cmdUpdate.Text = ""
        Me.cmdUpdate.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.cmdDelete.BackColor = System.Drawing.Color.White
        Me.cmdDelete.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdDelete.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.cmdDelete.Location = New System.Drawing.Point(1161, 43)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(133, 30)
        Me.cmdDelete.TabIndex = 128
        Me.cmdDelete.Text = ""
        Me.cmdDelete.ThemeColor = System.Drawing.Color.SteelBlue
        '
        'frmCuppingProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1316, 709)
        Me.Controls.Add(Me.TCMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1332, 748)
        Me.Name = "frmCuppingProfile"
        Me.Text = ""
        Me.TCMain.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SC1.Panel1.ResumeLayout(False)
        Me.SC1.Panel1.PerformLayout()
        Me.SC1.Panel2.ResumeLayout(False)
        CType(Me.SC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SC1.ResumeLayout(False)
        Me.TC1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.pnlHide2.ResumeLayout(False)
        Me.pnlHide2.PerformLayout()
        CType(Me.numRoaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBroker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScreenSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoisture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHide1.ResumeLayout(False)
        Me.pnlHide1.PerformLayout()
        CType(Me.numSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBlend, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.graphBCPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.SCMain1.Panel1.ResumeLayout(False)
        Me.SCMain1.Panel2.ResumeLayout(False)
        CType(Me.SCMain1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCMain1.ResumeLayout(False)
        CType(Me.GraphMixed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphMixedP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TCMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents SC1 As System.Windows.Forms.SplitContainer
    Friend WithEvents lblSlotsUsed As System.Windows.Forms.Label
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents LstProfiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TC1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents pnlInfo As Panel
    Private WithEvents pnlHide2 As Panel
    Private WithEvents txtCertificates As TextBox
    Private WithEvents numRoaster As NumericUpDown
    Private WithEvents txtDensity As TextBox
    Private WithEvents txtProcess As TextBox
    Private WithEvents numBroker As NumericUpDown
    Private WithEvents numScreenSize As NumericUpDown
    Private WithEvents Label13 As Label
    Private WithEvents numMoisture As NumericUpDown
    Private WithEvents Label17 As Label
    Private WithEvents Label15 As Label
    Private WithEvents Label14 As Label
    Private WithEvents Label12 As Label
    Private WithEvents Label11 As Label
    Private WithEvents Label10 As Label
    Private WithEvents Label9 As Label
    Private WithEvents Label8 As Label
    Private WithEvents Label7 As Label
    Private WithEvents Label6 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label4 As Label
    Private WithEvents Label1 As Label
    Private WithEvents Label3 As Label
    Private WithEvents pnlHide1 As Panel
    Private WithEvents cmbCountry As ComboBox
    Private WithEvents numSize As NumericUpDown
    Private WithEvents Label2 As Label
    Private WithEvents txtNo As TextBox
    Private WithEvents Label18 As Label
    Private WithEvents numBlend As NumericUpDown
    Private WithEvents txtEstate As TextBox
    Private WithEvents txtVariety As TextBox
    Private WithEvents DTHarvested As DateTimePicker
    Private WithEvents chkEdit As CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents graphBCPM As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents opRoR As System.Windows.Forms.CheckBox
    Friend WithEvents SCMain1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GraphMixed As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GraphMixedP As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chkZoomMixed As System.Windows.Forms.CheckBox
    Friend WithEvents opDSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents opFan As System.Windows.Forms.CheckBox
    Friend WithEvents opGas As System.Windows.Forms.CheckBox
    Friend WithEvents opFlue As System.Windows.Forms.CheckBox
    Friend WithEvents opExht As System.Windows.Forms.CheckBox
    Friend WithEvents opDrum As System.Windows.Forms.CheckBox
    Friend WithEvents opBean As System.Windows.Forms.CheckBox
    Friend WithEvents Graph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents cmdSaveandClose As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdViewSelected As CButton.CButton
    Friend WithEvents cmdExportChecked As CButton.CButton
    Friend WithEvents cmdExportSelected As CButton.CButton
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents cmdDelete As CButton.CButton
End Class
