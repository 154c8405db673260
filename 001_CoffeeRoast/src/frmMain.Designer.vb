Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(CType(0, Double), CType(0, Double))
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
        Dim Series38 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series39 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series40 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series41 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(CType(0, Double), CType(0, Double))
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        Dim Series42 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series43 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series44 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series45 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(CType(0, Double), CType(0, Double))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdEstop = New CButton.CButton()
        Me.cmdCoolerEvac = New CButton.CButton()
        Me.cmdActuatorDoors = New CButton.CButton()
        Me.cmdMyAcount = New CButton.CButton()
        Me.cmdDestoning = New CButton.CButton()
        Me.cmdCoolingCycle = New CButton.CButton()
        Me.pbLogo = New System.Windows.Forms.PictureBox()
        Me.cmdAbout = New CButton.CButton()
        Me.cmdSettings = New CButton.CButton()
        Me.cmdProfiles = New CButton.CButton()
        Me.cmdHelp = New CButton.CButton()
        Me.cmdConnect = New CButton.CButton()
        Me.lblLoadbeansNow = New System.Windows.Forms.Label()
        Me.SS = New System.Windows.Forms.StatusStrip()
        Me.lblStatus1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatus2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTempcontrol = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStopRules = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblViewRules = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblControl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.opBean = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lockTP = New System.Windows.Forms.PictureBox()
        Me.cmdBigView = New System.Windows.Forms.Panel()
        Me.lockbigview = New System.Windows.Forms.PictureBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lock1st = New System.Windows.Forms.PictureBox()
        Me.chkAddNote = New System.Windows.Forms.CheckBox()
        Me.opNotes = New System.Windows.Forms.CheckBox()
        Me.lblTurnP = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl1stCrack = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lockDspeed = New System.Windows.Forms.PictureBox()
        Me.pnlSetDspeed = New System.Windows.Forms.Panel()
        Me.cmdSetDspeed = New CButton.CButton()
        Me.numDSpeed = New System.Windows.Forms.NumericUpDown()
        Me.tbDrumSpeed = New System.Windows.Forms.TrackBar()
        Me.lblRPM = New System.Windows.Forms.Label()
        Me.opDSpeed = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblDevTimeRoast2 = New System.Windows.Forms.Label()
        Me.lblDevTimeRoast1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblDevTimeCrack2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblDevTimeCrack1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.pnlSetFan = New System.Windows.Forms.Panel()
        Me.cmdSetfan = New CButton.CButton()
        Me.numFan = New System.Windows.Forms.NumericUpDown()
        Me.tbFan = New System.Windows.Forms.TrackBar()
        Me.opFan = New System.Windows.Forms.CheckBox()
        Me.lblFanFlow = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblGasFlow = New System.Windows.Forms.Label()
        Me.OpGas = New System.Windows.Forms.CheckBox()
        Me.pnlSetGas = New System.Windows.Forms.Panel()
        Me.cmdSetGas = New CButton.CButton()
        Me.numGas = New System.Windows.Forms.NumericUpDown()
        Me.tbGas = New System.Windows.Forms.TrackBar()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblFlueMin = New System.Windows.Forms.Label()
        Me.lblFlueTemp = New System.Windows.Forms.Label()
        Me.opFlue = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblExhaustTemp = New System.Windows.Forms.Label()
        Me.lblExhtMin = New System.Windows.Forms.Label()
        Me.opExht = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblDrumMin = New System.Windows.Forms.Label()
        Me.lblDrumTemp = New System.Windows.Forms.Label()
        Me.opDrum = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblBeanTemp = New System.Windows.Forms.Label()
        Me.lblBeanMin = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblCPMDelta = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblAmbientlbl = New System.Windows.Forms.Label()
        Me.lblHumiditylbl = New System.Windows.Forms.Label()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.lblCurrentPlotPoint = New System.Windows.Forms.Label()
        Me.lblAmbient = New System.Windows.Forms.Label()
        Me.lblHumidity = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblTurnPoint = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblFirstCrack = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblDevTR2 = New System.Windows.Forms.Label()
        Me.lblDevTR1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblDevTComp2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblDevTComp1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRoRMode = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblClearProf = New System.Windows.Forms.Label()
        Me.lblDumpTemp = New System.Windows.Forms.Label()
        Me.lblLoadTemp = New System.Windows.Forms.Label()
        Me.lblProfTime = New System.Windows.Forms.Label()
        Me.lblBatchSize = New System.Windows.Forms.Label()
        Me.lblProfName = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblProfSelected = New System.Windows.Forms.Label()
        Me.tmrUpdateChart = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSendBurnerSetting = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLogTemp = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBeep = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFindPort = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFindPort.Interval = 3000
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrResetbeansCold = New System.Windows.Forms.Timer(Me.components)
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.SCMain = New System.Windows.Forms.SplitContainer()
        Me.lockRoR = New System.Windows.Forms.PictureBox()
        Me.Graph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lockFanNum = New System.Windows.Forms.PictureBox()
        Me.lockGasNum = New System.Windows.Forms.PictureBox()
        Me.GraphP = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.tmrStartSecDelay = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New ZylSoft.Serial.SerialPort(Me.components)
        Me.tmrLogTempP = New System.Windows.Forms.Timer(Me.components)
        Me.lockDspeedNum = New System.Windows.Forms.PictureBox()
        Me.tmrNextProfPCU = New System.Windows.Forms.Timer(Me.components)
        Me.UsedNextProfileScreenTimer = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRoast = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTempControl = New System.Windows.Forms.Timer(Me.components)
        Me.tmrCmdTimeout = New System.Windows.Forms.Timer(Me.components)
        Me.tmrWriteProfile = New System.Windows.Forms.Timer(Me.components)
        Me.tmrWriteProfileNEW = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdLoadTemp = New CButton.CButton()
        Me.cmdFS = New CButton.CButton()
        Me.cmdDumpTemp = New CButton.CButton()
        Me.cmdEditProfile = New CButton.CButton()
        Me.cmd2ndCrack = New CButton.CButton()
        Me.cmd1stCrack = New CButton.CButton()
        Me.cmdStart = New CButton.CButton()
        Me.Panel1.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SS.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.lockTP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmdBigView.SuspendLayout()
        CType(Me.lockbigview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.lock1st, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.lockDspeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetDspeed.SuspendLayout()
        CType(Me.numDSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbDrumSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.pnlSetFan.SuspendLayout()
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.pnlSetGas.SuspendLayout()
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.SCMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SCMain.Panel1.SuspendLayout()
        Me.SCMain.Panel2.SuspendLayout()
        Me.SCMain.SuspendLayout()
        CType(Me.lockRoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockFanNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockGasNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lockDspeedNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cmdEstop)
        Me.Panel1.Controls.Add(Me.cmdCoolerEvac)
        Me.Panel1.Controls.Add(Me.cmdActuatorDoors)
        Me.Panel1.Controls.Add(Me.cmdMyAcount)
        Me.Panel1.Controls.Add(Me.cmdDestoning)
        Me.Panel1.Controls.Add(Me.cmdCoolingCycle)
        Me.Panel1.Controls.Add(Me.pbLogo)
        Me.Panel1.Controls.Add(Me.cmdAbout)
        Me.Panel1.Controls.Add(Me.cmdSettings)
        Me.Panel1.Controls.Add(Me.cmdProfiles)
        Me.Panel1.Controls.Add(Me.cmdHelp)
        Me.Panel1.Controls.Add(Me.cmdConnect)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1393, 52)
        Me.Panel1.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1193, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(165, 25)
        Me.Label8.TabIndex = 78
        Me.Label8.Text = "Global Error Code:"
        Me.Label8.Visible = False
        '
        'cmdEstop
        '
        Me.cmdEstop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEstop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEstop.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdEstop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEstop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdEstop.Location = New System.Drawing.Point(1027, -2)
        Me.cmdEstop.Name = "cmdEstop"
        Me.cmdEstop.Size = New System.Drawing.Size(105, 52)
        Me.cmdEstop.TabIndex = 76
        Me.cmdEstop.Text = "ESTOP"
        Me.cmdEstop.ThemeColor = System.Drawing.Color.Red
        Me.cmdEstop.Visible = False
        '
        'cmdCoolerEvac
        '
        Me.cmdCoolerEvac.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCoolerEvac.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCoolerEvac.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdCoolerEvac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCoolerEvac.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdCoolerEvac.Location = New System.Drawing.Point(921, -2)
        Me.cmdCoolerEvac.Name = "cmdCoolerEvac"
        Me.cmdCoolerEvac.Size = New System.Drawing.Size(105, 52)
        Me.cmdCoolerEvac.TabIndex = 75
        Me.cmdCoolerEvac.Text = "COOLER EVAC"
        Me.cmdCoolerEvac.ThemeColor = System.Drawing.Color.Red
        Me.cmdCoolerEvac.Visible = False
        '
        'cmdActuatorDoors
        '
        Me.cmdActuatorDoors.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdActuatorDoors.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdActuatorDoors.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdActuatorDoors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdActuatorDoors.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdActuatorDoors.Location = New System.Drawing.Point(815, -1)
        Me.cmdActuatorDoors.Name = "cmdActuatorDoors"
        Me.cmdActuatorDoors.Size = New System.Drawing.Size(105, 52)
        Me.cmdActuatorDoors.TabIndex = 77
        Me.cmdActuatorDoors.Text = "ACTUATOR DOORS"
        Me.cmdActuatorDoors.ThemeColor = System.Drawing.Color.RoyalBlue
        Me.cmdActuatorDoors.Visible = False
        '
        'cmdMyAcount
        '
        Me.cmdMyAcount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdMyAcount.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdMyAcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMyAcount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdMyAcount.Location = New System.Drawing.Point(490, -2)
        Me.cmdMyAcount.Name = "cmdMyAcount"
        Me.cmdMyAcount.Size = New System.Drawing.Size(98, 52)
        Me.cmdMyAcount.TabIndex = 74
        Me.cmdMyAcount.Text = "LOGIN"
        Me.cmdMyAcount.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdDestoning
        '
        Me.cmdDestoning.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdDestoning.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdDestoning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDestoning.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdDestoning.Location = New System.Drawing.Point(705, -1)
        Me.cmdDestoning.Name = "cmdDestoning"
        Me.cmdDestoning.Size = New System.Drawing.Size(105, 52)
        Me.cmdDestoning.TabIndex = 73
        Me.cmdDestoning.Text = "DESTONING"
        Me.cmdDestoning.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdDestoning.Visible = False
        '
        'cmdCoolingCycle
        '
        Me.cmdCoolingCycle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCoolingCycle.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdCoolingCycle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCoolingCycle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdCoolingCycle.Location = New System.Drawing.Point(598, -1)
        Me.cmdCoolingCycle.Name = "cmdCoolingCycle"
        Me.cmdCoolingCycle.Size = New System.Drawing.Size(105, 52)
        Me.cmdCoolingCycle.TabIndex = 72
        Me.cmdCoolingCycle.Text = "COOLING CYCLE"
        Me.cmdCoolingCycle.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(118, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.cmdCoolingCycle.Visible = False
        '
        'pbLogo
        '
        Me.pbLogo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pbLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbLogo.Image = CType(resources.GetObject("pbLogo.Image"), System.Drawing.Image)
        Me.pbLogo.InitialImage = Nothing
        Me.pbLogo.Location = New System.Drawing.Point(1132, -1)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(260, 52)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLogo.TabIndex = 0
        Me.pbLogo.TabStop = False
        '
        'cmdAbout
        '
        Me.cmdAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdAbout.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAbout.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdAbout.Location = New System.Drawing.Point(392, -2)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(98, 52)
        Me.cmdAbout.TabIndex = 71
        Me.cmdAbout.Text = "ABOUT"
        Me.cmdAbout.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdSettings
        '
        Me.cmdSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSettings.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSettings.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdSettings.Location = New System.Drawing.Point(196, -1)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(98, 52)
        Me.cmdSettings.TabIndex = 71
        Me.cmdSettings.Text = "SETTINGS"
        Me.cmdSettings.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdProfiles
        '
        Me.cmdProfiles.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdProfiles.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdProfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProfiles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdProfiles.Location = New System.Drawing.Point(98, -2)
        Me.cmdProfiles.Name = "cmdProfiles"
        Me.cmdProfiles.Size = New System.Drawing.Size(98, 52)
        Me.cmdProfiles.TabIndex = 71
        Me.cmdProfiles.Text = "PROFiles"
        Me.cmdProfiles.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdHelp.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHelp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdHelp.Location = New System.Drawing.Point(294, -2)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(98, 52)
        Me.cmdHelp.TabIndex = 71
        Me.cmdHelp.Text = "HELP"
        Me.cmdHelp.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdConnect
        '
        Me.cmdConnect.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdConnect.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdConnect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdConnect.Location = New System.Drawing.Point(0, -1)
        Me.cmdConnect.Name = "cmdConnect"
        Me.cmdConnect.Size = New System.Drawing.Size(98, 52)
        Me.cmdConnect.TabIndex = 70
        Me.cmdConnect.Text = "LOADING"
        Me.cmdConnect.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'lblLoadbeansNow
        '
        Me.lblLoadbeansNow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblLoadbeansNow.BackColor = System.Drawing.Color.FromArgb(CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLoadbeansNow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoadbeansNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 51.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadbeansNow.ForeColor = System.Drawing.Color.LightGray
        Me.lblLoadbeansNow.Location = New System.Drawing.Point(235, 58)
        Me.lblLoadbeansNow.Name = "lblLoadbeansNow"
        Me.lblLoadbeansNow.Size = New System.Drawing.Size(655, 191)
        Me.lblLoadbeansNow.TabIndex = 68
        Me.lblLoadbeansNow.Text = "Press LOAD"
        Me.lblLoadbeansNow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoadbeansNow.Visible = False
        '
        'SS
        '
        Me.SS.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus1, Me.lblStatus2, Me.lblTempcontrol, Me.lblStopRules, Me.lblViewRules, Me.lblControl})
        Me.SS.Location = New System.Drawing.Point(0, 687)
        Me.SS.Name = "SS"
        Me.SS.Size = New System.Drawing.Size(1393, 22)
        Me.SS.TabIndex = 4
        Me.SS.Text = "StatusStrip1"
        '
        'lblStatus1
        '
        Me.lblStatus1.Name = "lblStatus1"
        Me.lblStatus1.Size = New System.Drawing.Size(670, 17)
        Me.lblStatus1.Spring = True
        Me.lblStatus1.Text = "Click OPEN COM PORT to connect to the roaster"
        Me.lblStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus2
        '
        Me.lblStatus2.Name = "lblStatus2"
        Me.lblStatus2.Size = New System.Drawing.Size(670, 17)
        Me.lblStatus2.Spring = True
        Me.lblStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTempcontrol
        '
        Me.lblTempcontrol.Name = "lblTempcontrol"
        Me.lblTempcontrol.Size = New System.Drawing.Size(19, 17)
        Me.lblTempcontrol.Text = "| |"
        '
        'lblStopRules
        '
        Me.lblStopRules.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStopRules.ForeColor = System.Drawing.Color.Navy
        Me.lblStopRules.Name = "lblStopRules"
        Me.lblStopRules.Size = New System.Drawing.Size(62, 17)
        Me.lblStopRules.Text = "Pause rules"
        Me.lblStopRules.Visible = False
        '
        'lblViewRules
        '
        Me.lblViewRules.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViewRules.IsLink = True
        Me.lblViewRules.Name = "lblViewRules"
        Me.lblViewRules.Size = New System.Drawing.Size(63, 17)
        Me.lblViewRules.Text = "View Rules"
        Me.lblViewRules.Visible = False
        '
        'lblControl
        '
        Me.lblControl.Name = "lblControl"
        Me.lblControl.Size = New System.Drawing.Size(19, 17)
        Me.lblControl.Text = "| |"
        Me.lblControl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'opBean
        '
        Me.opBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.opBean.AutoSize = True
        Me.opBean.Checked = True
        Me.opBean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opBean.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opBean.ForeColor = System.Drawing.Color.White
        Me.opBean.Location = New System.Drawing.Point(3, 4)
        Me.opBean.Name = "opBean"
        Me.opBean.Size = New System.Drawing.Size(64, 20)
        Me.opBean.TabIndex = 14
        Me.opBean.Text = "Beans"
        Me.opBean.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.lockTP)
        Me.Panel2.Controls.Add(Me.cmdBigView)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.lblTurnP)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lbl1stCrack)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.lblDevTimeRoast2)
        Me.Panel2.Controls.Add(Me.lblDevTimeRoast1)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.lblDevTimeCrack2)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.lblDevTimeCrack1)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.lblCPMDelta)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Location = New System.Drawing.Point(2, 301)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 384)
        Me.Panel2.TabIndex = 17
        '
        'lockTP
        '
        Me.lockTP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockTP.Image = CType(resources.GetObject("lockTP.Image"), System.Drawing.Image)
        Me.lockTP.Location = New System.Drawing.Point(212, 37)
        Me.lockTP.Name = "lockTP"
        Me.lockTP.Size = New System.Drawing.Size(20, 20)
        Me.lockTP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockTP.TabIndex = 117
        Me.lockTP.TabStop = False
        Me.lockTP.Visible = False
        '
        'cmdBigView
        '
        Me.cmdBigView.BackgroundImage = CType(resources.GetObject("cmdBigView.BackgroundImage"), System.Drawing.Image)
        Me.cmdBigView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdBigView.Controls.Add(Me.lockbigview)
        Me.cmdBigView.Location = New System.Drawing.Point(65, 130)
        Me.cmdBigView.Name = "cmdBigView"
        Me.cmdBigView.Size = New System.Drawing.Size(20, 20)
        Me.cmdBigView.TabIndex = 87
        '
        'lockbigview
        '
        Me.lockbigview.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.lockbigview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockbigview.Image = CType(resources.GetObject("lockbigview.Image"), System.Drawing.Image)
        Me.lockbigview.Location = New System.Drawing.Point(0, 0)
        Me.lockbigview.Name = "lockbigview"
        Me.lockbigview.Size = New System.Drawing.Size(20, 20)
        Me.lockbigview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockbigview.TabIndex = 118
        Me.lockbigview.TabStop = False
        Me.lockbigview.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lock1st)
        Me.Panel5.Controls.Add(Me.chkAddNote)
        Me.Panel5.Controls.Add(Me.opNotes)
        Me.Panel5.Location = New System.Drawing.Point(3, 351)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(231, 26)
        Me.Panel5.TabIndex = 86
        '
        'lock1st
        '
        Me.lock1st.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.lock1st.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lock1st.Image = CType(resources.GetObject("lock1st.Image"), System.Drawing.Image)
        Me.lock1st.Location = New System.Drawing.Point(2, 4)
        Me.lock1st.Name = "lock1st"
        Me.lock1st.Size = New System.Drawing.Size(20, 20)
        Me.lock1st.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lock1st.TabIndex = 119
        Me.lock1st.TabStop = False
        Me.lock1st.Visible = False
        '
        'chkAddNote
        '
        Me.chkAddNote.AutoSize = True
        Me.chkAddNote.BackColor = System.Drawing.Color.Yellow
        Me.chkAddNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.chkAddNote.Location = New System.Drawing.Point(66, 5)
        Me.chkAddNote.Name = "chkAddNote"
        Me.chkAddNote.Size = New System.Drawing.Size(162, 18)
        Me.chkAddNote.TabIndex = 86
        Me.chkAddNote.Text = "Add Note (click to erase)"
        Me.chkAddNote.UseVisualStyleBackColor = False
        '
        'opNotes
        '
        Me.opNotes.Checked = True
        Me.opNotes.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opNotes.ForeColor = System.Drawing.Color.Black
        Me.opNotes.Location = New System.Drawing.Point(3, 3)
        Me.opNotes.Name = "opNotes"
        Me.opNotes.Size = New System.Drawing.Size(83, 23)
        Me.opNotes.TabIndex = 4
        Me.opNotes.Text = "Notes"
        Me.opNotes.UseVisualStyleBackColor = True
        '
        'lblTurnP
        '
        Me.lblTurnP.AutoSize = True
        Me.lblTurnP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnP.Location = New System.Drawing.Point(78, 41)
        Me.lblTurnP.Name = "lblTurnP"
        Me.lblTurnP.Size = New System.Drawing.Size(11, 15)
        Me.lblTurnP.TabIndex = 85
        Me.lblTurnP.Text = "--"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(7, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 15)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "Turn Point"
        '
        'lbl1stCrack
        '
        Me.lbl1stCrack.AutoSize = True
        Me.lbl1stCrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1stCrack.Location = New System.Drawing.Point(79, 24)
        Me.lbl1stCrack.Name = "lbl1stCrack"
        Me.lbl1stCrack.Size = New System.Drawing.Size(11, 15)
        Me.lbl1stCrack.TabIndex = 83
        Me.lbl1stCrack.Text = "--"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(8, 24)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 15)
        Me.Label27.TabIndex = 82
        Me.Label27.Text = "2nd Crack"
        '
        'Panel4
        '
        Me.Panel4.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Controls.Add(Me.lockDspeed)
        Me.Panel4.Controls.Add(Me.pnlSetDspeed)
        Me.Panel4.Controls.Add(Me.tbDrumSpeed)
        Me.Panel4.Controls.Add(Me.lblRPM)
        Me.Panel4.Controls.Add(Me.opDSpeed)
        Me.Panel4.Location = New System.Drawing.Point(3, 322)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(231, 26)
        Me.Panel4.TabIndex = 81
        '
        'lockDspeed
        '
        Me.lockDspeed.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.lockDspeed.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockDspeed.Image = CType(resources.GetObject("lockDspeed.Image"), System.Drawing.Image)
        Me.lockDspeed.Location = New System.Drawing.Point(1, 3)
        Me.lockDspeed.Name = "lockDspeed"
        Me.lockDspeed.Size = New System.Drawing.Size(20, 20)
        Me.lockDspeed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockDspeed.TabIndex = 120
        Me.lockDspeed.TabStop = False
        Me.lockDspeed.Visible = False
        '
        'pnlSetDspeed
        '
        Me.pnlSetDspeed.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetDspeed.Controls.Add(Me.cmdSetDspeed)
        Me.pnlSetDspeed.Controls.Add(Me.numDSpeed)
        Me.pnlSetDspeed.Location = New System.Drawing.Point(55, 1)
        Me.pnlSetDspeed.Name = "pnlSetDspeed"
        Me.pnlSetDspeed.Size = New System.Drawing.Size(133, 25)
        Me.pnlSetDspeed.TabIndex = 117
        Me.pnlSetDspeed.Visible = False
        '
        'cmdSetDspeed
        '
        Me.cmdSetDspeed.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetDspeed.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdSetDspeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDspeed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetDspeed.Location = New System.Drawing.Point(90, 2)
        Me.cmdSetDspeed.Name = "cmdSetDspeed"
        Me.cmdSetDspeed.Size = New System.Drawing.Size(38, 21)
        Me.cmdSetDspeed.TabIndex = 73
        Me.cmdSetDspeed.Text = "Set"
        Me.cmdSetDspeed.ThemeColor = System.Drawing.Color.Silver
        '
        'numDSpeed
        '
        Me.numDSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numDSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDSpeed.Location = New System.Drawing.Point(3, 2)
        Me.numDSpeed.Name = "numDSpeed"
        Me.numDSpeed.Size = New System.Drawing.Size(85, 22)
        Me.numDSpeed.TabIndex = 1
        Me.numDSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDSpeed.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'tbDrumSpeed
        '
        Me.tbDrumSpeed.Enabled = False
        Me.tbDrumSpeed.Location = New System.Drawing.Point(53, 4)
        Me.tbDrumSpeed.Maximum = 100
        Me.tbDrumSpeed.Name = "tbDrumSpeed"
        Me.tbDrumSpeed.Size = New System.Drawing.Size(137, 45)
        Me.tbDrumSpeed.TabIndex = 6
        Me.tbDrumSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'lblRPM
        '
        Me.lblRPM.Enabled = False
        Me.lblRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRPM.Location = New System.Drawing.Point(187, 4)
        Me.lblRPM.Name = "lblRPM"
        Me.lblRPM.Size = New System.Drawing.Size(47, 19)
        Me.lblRPM.TabIndex = 5
        Me.lblRPM.Text = "0%"
        Me.lblRPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'opDSpeed
        '
        Me.opDSpeed.Checked = True
        Me.opDSpeed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDSpeed.ForeColor = System.Drawing.Color.Black
        Me.opDSpeed.Location = New System.Drawing.Point(3, 3)
        Me.opDSpeed.Name = "opDSpeed"
        Me.opDSpeed.Size = New System.Drawing.Size(83, 23)
        Me.opDSpeed.TabIndex = 4
        Me.opDSpeed.Text = "Drum Speed"
        Me.opDSpeed.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(163, 76)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 15)
        Me.Label17.TabIndex = 80
        Me.Label17.Text = "Roast DT"
        '
        'lblDevTimeRoast2
        '
        Me.lblDevTimeRoast2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeRoast2.Location = New System.Drawing.Point(157, 108)
        Me.lblDevTimeRoast2.Name = "lblDevTimeRoast2"
        Me.lblDevTimeRoast2.Size = New System.Drawing.Size(75, 22)
        Me.lblDevTimeRoast2.TabIndex = 79
        Me.lblDevTimeRoast2.Text = "--"
        Me.lblDevTimeRoast2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDevTimeRoast1
        '
        Me.lblDevTimeRoast1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeRoast1.Location = New System.Drawing.Point(157, 91)
        Me.lblDevTimeRoast1.Name = "lblDevTimeRoast1"
        Me.lblDevTimeRoast1.Size = New System.Drawing.Size(75, 20)
        Me.lblDevTimeRoast1.TabIndex = 78
        Me.lblDevTimeRoast1.Text = "--"
        Me.lblDevTimeRoast1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(82, 76)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 15)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "Crack DT"
        '
        'lblDevTimeCrack2
        '
        Me.lblDevTimeCrack2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeCrack2.Location = New System.Drawing.Point(75, 108)
        Me.lblDevTimeCrack2.Name = "lblDevTimeCrack2"
        Me.lblDevTimeCrack2.Size = New System.Drawing.Size(76, 22)
        Me.lblDevTimeCrack2.TabIndex = 76
        Me.lblDevTimeCrack2.Text = "--"
        Me.lblDevTimeCrack2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 15)
        Me.Label22.TabIndex = 75
        Me.Label22.Text = "1st Cr to 2"
        '
        'lblDevTimeCrack1
        '
        Me.lblDevTimeCrack1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTimeCrack1.Location = New System.Drawing.Point(75, 91)
        Me.lblDevTimeCrack1.Name = "lblDevTimeCrack1"
        Me.lblDevTimeCrack1.Size = New System.Drawing.Size(76, 20)
        Me.lblDevTimeCrack1.TabIndex = 74
        Me.lblDevTimeCrack1.Text = "--"
        Me.lblDevTimeCrack1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(9, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 15)
        Me.Label24.TabIndex = 73
        Me.Label24.Text = "2nd Crack"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(3, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(173, 16)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Development Time"
        '
        'Panel12
        '
        Me.Panel12.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel12.Controls.Add(Me.pnlSetFan)
        Me.Panel12.Controls.Add(Me.tbFan)
        Me.Panel12.Controls.Add(Me.opFan)
        Me.Panel12.Controls.Add(Me.lblFanFlow)
        Me.Panel12.Location = New System.Drawing.Point(4, 293)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(231, 26)
        Me.Panel12.TabIndex = 41
        '
        'pnlSetFan
        '
        Me.pnlSetFan.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetFan.Controls.Add(Me.cmdSetfan)
        Me.pnlSetFan.Controls.Add(Me.numFan)
        Me.pnlSetFan.Location = New System.Drawing.Point(55, 1)
        Me.pnlSetFan.Name = "pnlSetFan"
        Me.pnlSetFan.Size = New System.Drawing.Size(132, 25)
        Me.pnlSetFan.TabIndex = 116
        Me.pnlSetFan.Visible = False
        '
        'cmdSetfan
        '
        Me.cmdSetfan.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetfan.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdSetfan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetfan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetfan.Location = New System.Drawing.Point(90, 2)
        Me.cmdSetfan.Name = "cmdSetfan"
        Me.cmdSetfan.Size = New System.Drawing.Size(38, 21)
        Me.cmdSetfan.TabIndex = 73
        Me.cmdSetfan.Text = "Set"
        Me.cmdSetfan.ThemeColor = System.Drawing.Color.Silver
        '
        'numFan
        '
        Me.numFan.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFan.Location = New System.Drawing.Point(3, 2)
        Me.numFan.Name = "numFan"
        Me.numFan.Size = New System.Drawing.Size(85, 22)
        Me.numFan.TabIndex = 1
        Me.numFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numFan.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'tbFan
        '
        Me.tbFan.Enabled = False
        Me.tbFan.Location = New System.Drawing.Point(52, 2)
        Me.tbFan.Maximum = 100
        Me.tbFan.Name = "tbFan"
        Me.tbFan.Size = New System.Drawing.Size(137, 45)
        Me.tbFan.TabIndex = 1
        Me.tbFan.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbFan.Value = 30
        '
        'opFan
        '
        Me.opFan.Checked = True
        Me.opFan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFan.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFan.ForeColor = System.Drawing.Color.Black
        Me.opFan.Location = New System.Drawing.Point(3, 3)
        Me.opFan.Name = "opFan"
        Me.opFan.Size = New System.Drawing.Size(63, 23)
        Me.opFan.TabIndex = 4
        Me.opFan.Text = "Fan"
        Me.opFan.UseVisualStyleBackColor = True
        '
        'lblFanFlow
        '
        Me.lblFanFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanFlow.Location = New System.Drawing.Point(181, 4)
        Me.lblFanFlow.Name = "lblFanFlow"
        Me.lblFanFlow.Size = New System.Drawing.Size(53, 19)
        Me.lblFanFlow.TabIndex = 5
        Me.lblFanFlow.Text = "100%"
        Me.lblFanFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel11
        '
        Me.Panel11.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel11.Controls.Add(Me.lblGasFlow)
        Me.Panel11.Controls.Add(Me.OpGas)
        Me.Panel11.Controls.Add(Me.pnlSetGas)
        Me.Panel11.Controls.Add(Me.tbGas)
        Me.Panel11.Location = New System.Drawing.Point(4, 264)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(231, 26)
        Me.Panel11.TabIndex = 40
        '
        'lblGasFlow
        '
        Me.lblGasFlow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGasFlow.Location = New System.Drawing.Point(182, 4)
        Me.lblGasFlow.Name = "lblGasFlow"
        Me.lblGasFlow.Size = New System.Drawing.Size(52, 19)
        Me.lblGasFlow.TabIndex = 2
        Me.lblGasFlow.Text = "0%"
        Me.lblGasFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpGas
        '
        Me.OpGas.AutoSize = True
        Me.OpGas.Checked = True
        Me.OpGas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OpGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpGas.ForeColor = System.Drawing.Color.Black
        Me.OpGas.Location = New System.Drawing.Point(3, 3)
        Me.OpGas.Name = "OpGas"
        Me.OpGas.Size = New System.Drawing.Size(55, 20)
        Me.OpGas.TabIndex = 3
        Me.OpGas.Text = "Gas"
        Me.OpGas.UseVisualStyleBackColor = True
        '
        'pnlSetGas
        '
        Me.pnlSetGas.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetGas.Controls.Add(Me.cmdSetGas)
        Me.pnlSetGas.Controls.Add(Me.numGas)
        Me.pnlSetGas.Location = New System.Drawing.Point(55, 1)
        Me.pnlSetGas.Name = "pnlSetGas"
        Me.pnlSetGas.Size = New System.Drawing.Size(132, 25)
        Me.pnlSetGas.TabIndex = 117
        Me.pnlSetGas.Visible = False
        '
        'cmdSetGas
        '
        Me.cmdSetGas.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetGas.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdSetGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetGas.Location = New System.Drawing.Point(90, 2)
        Me.cmdSetGas.Name = "cmdSetGas"
        Me.cmdSetGas.Size = New System.Drawing.Size(38, 21)
        Me.cmdSetGas.TabIndex = 73
        Me.cmdSetGas.Text = "Set"
        Me.cmdSetGas.ThemeColor = System.Drawing.Color.Silver
        '
        'numGas
        '
        Me.numGas.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numGas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGas.Location = New System.Drawing.Point(3, 2)
        Me.numGas.Name = "numGas"
        Me.numGas.Size = New System.Drawing.Size(85, 22)
        Me.numGas.TabIndex = 1
        Me.numGas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numGas.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'tbGas
        '
        Me.tbGas.Enabled = False
        Me.tbGas.Location = New System.Drawing.Point(52, 2)
        Me.tbGas.Maximum = 100
        Me.tbGas.Name = "tbGas"
        Me.tbGas.Size = New System.Drawing.Size(137, 45)
        Me.tbGas.TabIndex = 0
        Me.tbGas.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Panel10
        '
        Me.Panel10.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel10.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel10.Controls.Add(Me.lblFlueMin)
        Me.Panel10.Controls.Add(Me.lblFlueTemp)
        Me.Panel10.Controls.Add(Me.opFlue)
        Me.Panel10.Location = New System.Drawing.Point(4, 235)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(231, 26)
        Me.Panel10.TabIndex = 26
        '
        'lblFlueMin
        '
        Me.lblFlueMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFlueMin.ForeColor = System.Drawing.Color.White
        Me.lblFlueMin.Location = New System.Drawing.Point(159, 1)
        Me.lblFlueMin.Name = "lblFlueMin"
        Me.lblFlueMin.Size = New System.Drawing.Size(67, 24)
        Me.lblFlueMin.TabIndex = 1
        Me.lblFlueMin.Text = "--"
        Me.lblFlueMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFlueTemp
        '
        Me.lblFlueTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFlueTemp.ForeColor = System.Drawing.Color.White
        Me.lblFlueTemp.Location = New System.Drawing.Point(84, 1)
        Me.lblFlueTemp.Name = "lblFlueTemp"
        Me.lblFlueTemp.Size = New System.Drawing.Size(65, 24)
        Me.lblFlueTemp.TabIndex = 0
        Me.lblFlueTemp.Text = "--"
        Me.lblFlueTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'opFlue
        '
        Me.opFlue.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.opFlue.AutoSize = True
        Me.opFlue.Checked = True
        Me.opFlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFlue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opFlue.ForeColor = System.Drawing.Color.White
        Me.opFlue.Location = New System.Drawing.Point(3, 4)
        Me.opFlue.Name = "opFlue"
        Me.opFlue.Size = New System.Drawing.Size(59, 20)
        Me.opFlue.TabIndex = 25
        Me.opFlue.Text = "Flue "
        Me.opFlue.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel8.BackColor = System.Drawing.Color.Red
        Me.Panel8.Controls.Add(Me.lblExhaustTemp)
        Me.Panel8.Controls.Add(Me.lblExhtMin)
        Me.Panel8.Controls.Add(Me.opExht)
        Me.Panel8.Location = New System.Drawing.Point(4, 207)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(231, 26)
        Me.Panel8.TabIndex = 23
        '
        'lblExhaustTemp
        '
        Me.lblExhaustTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhaustTemp.ForeColor = System.Drawing.Color.White
        Me.lblExhaustTemp.Location = New System.Drawing.Point(84, 1)
        Me.lblExhaustTemp.Name = "lblExhaustTemp"
        Me.lblExhaustTemp.Size = New System.Drawing.Size(63, 24)
        Me.lblExhaustTemp.TabIndex = 0
        Me.lblExhaustTemp.Text = "--"
        Me.lblExhaustTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExhtMin
        '
        Me.lblExhtMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhtMin.ForeColor = System.Drawing.Color.White
        Me.lblExhtMin.Location = New System.Drawing.Point(159, 1)
        Me.lblExhtMin.Name = "lblExhtMin"
        Me.lblExhtMin.Size = New System.Drawing.Size(67, 24)
        Me.lblExhtMin.TabIndex = 1
        Me.lblExhtMin.Text = "--"
        Me.lblExhtMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'opExht
        '
        Me.opExht.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.opExht.AutoSize = True
        Me.opExht.Checked = True
        Me.opExht.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opExht.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opExht.ForeColor = System.Drawing.Color.White
        Me.opExht.Location = New System.Drawing.Point(3, 4)
        Me.opExht.Name = "opExht"
        Me.opExht.Size = New System.Drawing.Size(65, 20)
        Me.opExht.TabIndex = 22
        Me.opExht.Text = "Exhaust"
        Me.opExht.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Panel6.Controls.Add(Me.lblDrumMin)
        Me.Panel6.Controls.Add(Me.lblDrumTemp)
        Me.Panel6.Controls.Add(Me.opDrum)
        Me.Panel6.Location = New System.Drawing.Point(4, 151)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(231, 26)
        Me.Panel6.TabIndex = 20
        '
        'lblDrumMin
        '
        Me.lblDrumMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrumMin.ForeColor = System.Drawing.Color.White
        Me.lblDrumMin.Location = New System.Drawing.Point(159, 1)
        Me.lblDrumMin.Name = "lblDrumMin"
        Me.lblDrumMin.Size = New System.Drawing.Size(67, 24)
        Me.lblDrumMin.TabIndex = 1
        Me.lblDrumMin.Text = "--"
        Me.lblDrumMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDrumTemp
        '
        Me.lblDrumTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrumTemp.ForeColor = System.Drawing.Color.White
        Me.lblDrumTemp.Location = New System.Drawing.Point(84, 1)
        Me.lblDrumTemp.Name = "lblDrumTemp"
        Me.lblDrumTemp.Size = New System.Drawing.Size(63, 24)
        Me.lblDrumTemp.TabIndex = 0
        Me.lblDrumTemp.Text = "--"
        Me.lblDrumTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'opDrum
        '
        Me.opDrum.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.opDrum.AutoSize = True
        Me.opDrum.Checked = True
        Me.opDrum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDrum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opDrum.ForeColor = System.Drawing.Color.White
        Me.opDrum.Location = New System.Drawing.Point(3, 4)
        Me.opDrum.Name = "opDrum"
        Me.opDrum.Size = New System.Drawing.Size(65, 20)
        Me.opDrum.TabIndex = 19
        Me.opDrum.Text = "Drum"
        Me.opDrum.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Silver
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "BEAN, BURNER & AIR TEMPS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.Controls.Add(Me.lblBeanTemp)
        Me.Panel3.Controls.Add(Me.opBean)
        Me.Panel3.Controls.Add(Me.lblBeanMin)
        Me.Panel3.Location = New System.Drawing.Point(4, 179)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(231, 26)
        Me.Panel3.TabIndex = 17
        '
        'lblBeanTemp
        '
        Me.lblBeanTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeanTemp.ForeColor = System.Drawing.Color.White
        Me.lblBeanTemp.Location = New System.Drawing.Point(84, 1)
        Me.lblBeanTemp.Name = "lblBeanTemp"
        Me.lblBeanTemp.Size = New System.Drawing.Size(63, 24)
        Me.lblBeanTemp.TabIndex = 0
        Me.lblBeanTemp.Text = "--"
        Me.lblBeanTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBeanMin
        '
        Me.lblBeanMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeanMin.ForeColor = System.Drawing.Color.White
        Me.lblBeanMin.Location = New System.Drawing.Point(159, 1)
        Me.lblBeanMin.Name = "lblBeanMin"
        Me.lblBeanMin.Size = New System.Drawing.Size(67, 24)
        Me.lblBeanMin.TabIndex = 1
        Me.lblBeanMin.Text = "--"
        Me.lblBeanMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(0, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 14)
        Me.Label25.TabIndex = 71
        Me.Label25.Text = "Dev. Time: "
        '
        'lblCPMDelta
        '
        Me.lblCPMDelta.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblCPMDelta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCPMDelta.ForeColor = System.Drawing.Color.Gray
        Me.lblCPMDelta.Location = New System.Drawing.Point(170, 136)
        Me.lblCPMDelta.Name = "lblCPMDelta"
        Me.lblCPMDelta.Size = New System.Drawing.Size(51, 14)
        Me.lblCPMDelta.TabIndex = 29
        Me.lblCPMDelta.Text = "--"
        Me.lblCPMDelta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(101, 136)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 14)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Current:"
        '
        'lblAmbientlbl
        '
        Me.lblAmbientlbl.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblAmbientlbl.AutoSize = True
        Me.lblAmbientlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbientlbl.Location = New System.Drawing.Point(247, 647)
        Me.lblAmbientlbl.Name = "lblAmbientlbl"
        Me.lblAmbientlbl.Size = New System.Drawing.Size(57, 15)
        Me.lblAmbientlbl.TabIndex = 20
        Me.lblAmbientlbl.Text = "Ambient: "
        '
        'lblHumiditylbl
        '
        Me.lblHumiditylbl.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblHumiditylbl.AutoSize = True
        Me.lblHumiditylbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumiditylbl.Location = New System.Drawing.Point(245, 664)
        Me.lblHumiditylbl.Name = "lblHumiditylbl"
        Me.lblHumiditylbl.Size = New System.Drawing.Size(59, 15)
        Me.lblHumiditylbl.TabIndex = 21
        Me.lblHumiditylbl.Text = "Humidity: "
        '
        'lblTimer
        '
        Me.lblTimer.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.lblTimer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimer.ForeColor = System.Drawing.Color.Lime
        Me.lblTimer.Location = New System.Drawing.Point(853, 644)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(112, 40)
        Me.lblTimer.TabIndex = 22
        Me.lblTimer.Text = "00:00"
        Me.lblTimer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentPlotPoint
        '
        Me.lblCurrentPlotPoint.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblCurrentPlotPoint.AutoSize = True
        Me.lblCurrentPlotPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentPlotPoint.Location = New System.Drawing.Point(294, 623)
        Me.lblCurrentPlotPoint.Name = "lblCurrentPlotPoint"
        Me.lblCurrentPlotPoint.Size = New System.Drawing.Size(11, 15)
        Me.lblCurrentPlotPoint.TabIndex = 23
        Me.lblCurrentPlotPoint.Text = "--"
        '
        'lblAmbient
        '
        Me.lblAmbient.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblAmbient.AutoSize = True
        Me.lblAmbient.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmbient.Location = New System.Drawing.Point(302, 647)
        Me.lblAmbient.Name = "lblAmbient"
        Me.lblAmbient.Size = New System.Drawing.Size(11, 15)
        Me.lblAmbient.TabIndex = 25
        Me.lblAmbient.Text = "--"
        '
        'lblHumidity
        '
        Me.lblHumidity.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lblHumidity.AutoSize = True
        Me.lblHumidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHumidity.Location = New System.Drawing.Point(302, 664)
        Me.lblHumidity.Name = "lblHumidity"
        Me.lblHumidity.Size = New System.Drawing.Size(11, 15)
        Me.lblHumidity.TabIndex = 26
        Me.lblHumidity.Text = "--"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.lblTurnPoint)
        Me.Panel13.Controls.Add(Me.Label21)
        Me.Panel13.Controls.Add(Me.lblFirstCrack)
        Me.Panel13.Controls.Add(Me.Label9)
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.lblDevTR2)
        Me.Panel13.Controls.Add(Me.lblDevTR1)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Controls.Add(Me.lblDevTComp2)
        Me.Panel13.Controls.Add(Me.Label5)
        Me.Panel13.Controls.Add(Me.lblDevTComp1)
        Me.Panel13.Controls.Add(Me.Label7)
        Me.Panel13.Controls.Add(Me.Label1)
        Me.Panel13.Controls.Add(Me.lblRoRMode)
        Me.Panel13.Controls.Add(Me.Label3)
        Me.Panel13.Controls.Add(Me.lblClearProf)
        Me.Panel13.Controls.Add(Me.lblDumpTemp)
        Me.Panel13.Controls.Add(Me.lblLoadTemp)
        Me.Panel13.Controls.Add(Me.lblProfTime)
        Me.Panel13.Controls.Add(Me.lblBatchSize)
        Me.Panel13.Controls.Add(Me.lblProfName)
        Me.Panel13.Controls.Add(Me.Label16)
        Me.Panel13.Controls.Add(Me.Label15)
        Me.Panel13.Controls.Add(Me.Label14)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Controls.Add(Me.lblProfSelected)
        Me.Panel13.Location = New System.Drawing.Point(2, 54)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(240, 245)
        Me.Panel13.TabIndex = 28
        '
        'lblTurnPoint
        '
        Me.lblTurnPoint.AutoSize = True
        Me.lblTurnPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTurnPoint.Location = New System.Drawing.Point(89, 148)
        Me.lblTurnPoint.Name = "lblTurnPoint"
        Me.lblTurnPoint.Size = New System.Drawing.Size(11, 15)
        Me.lblTurnPoint.TabIndex = 66
        Me.lblTurnPoint.Text = "--"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(18, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 15)
        Me.Label21.TabIndex = 65
        Me.Label21.Text = "Turn Point"
        '
        'lblFirstCrack
        '
        Me.lblFirstCrack.AutoSize = True
        Me.lblFirstCrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstCrack.Location = New System.Drawing.Point(90, 131)
        Me.lblFirstCrack.Name = "lblFirstCrack"
        Me.lblFirstCrack.Size = New System.Drawing.Size(11, 15)
        Me.lblFirstCrack.TabIndex = 64
        Me.lblFirstCrack.Text = "--"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(19, 131)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(65, 15)
        Me.Label9.TabIndex = 63
        Me.Label9.Text = "2nd Crack"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(163, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 15)
        Me.Label6.TabIndex = 62
        Me.Label6.Text = "Roast DT"
        '
        'lblDevTR2
        '
        Me.lblDevTR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTR2.Location = New System.Drawing.Point(157, 222)
        Me.lblDevTR2.Name = "lblDevTR2"
        Me.lblDevTR2.Size = New System.Drawing.Size(77, 21)
        Me.lblDevTR2.TabIndex = 61
        Me.lblDevTR2.Text = "--"
        Me.lblDevTR2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDevTR1
        '
        Me.lblDevTR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTR1.Location = New System.Drawing.Point(157, 201)
        Me.lblDevTR1.Name = "lblDevTR1"
        Me.lblDevTR1.Size = New System.Drawing.Size(77, 21)
        Me.lblDevTR1.TabIndex = 60
        Me.lblDevTR1.Text = "--"
        Me.lblDevTR1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(82, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "Crack DT"
        '
        'lblDevTComp2
        '
        Me.lblDevTComp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTComp2.Location = New System.Drawing.Point(76, 222)
        Me.lblDevTComp2.Name = "lblDevTComp2"
        Me.lblDevTComp2.Size = New System.Drawing.Size(77, 21)
        Me.lblDevTComp2.TabIndex = 58
        Me.lblDevTComp2.Text = "--"
        Me.lblDevTComp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 15)
        Me.Label5.TabIndex = 57
        Me.Label5.Text = "1st Cr to 2"
        '
        'lblDevTComp1
        '
        Me.lblDevTComp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDevTComp1.Location = New System.Drawing.Point(76, 201)
        Me.lblDevTComp1.Name = "lblDevTComp1"
        Me.lblDevTComp1.Size = New System.Drawing.Size(77, 21)
        Me.lblDevTComp1.TabIndex = 56
        Me.lblDevTComp1.Text = "--"
        Me.lblDevTComp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "2nd Crack"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(73, Byte), Integer), CType(CType(77, Byte), Integer), CType(CType(79, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Development Time"
        '
        'lblRoRMode
        '
        Me.lblRoRMode.AutoSize = True
        Me.lblRoRMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRMode.Location = New System.Drawing.Point(91, 114)
        Me.lblRoRMode.Name = "lblRoRMode"
        Me.lblRoRMode.Size = New System.Drawing.Size(11, 15)
        Me.lblRoRMode.TabIndex = 53
        Me.lblRoRMode.Text = "--"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(18, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "RoR Mode"
        '
        'lblClearProf
        '
        Me.lblClearProf.AutoSize = True
        Me.lblClearProf.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.lblClearProf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearProf.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lblClearProf.Location = New System.Drawing.Point(198, 2)
        Me.lblClearProf.Name = "lblClearProf"
        Me.lblClearProf.Size = New System.Drawing.Size(37, 15)
        Me.lblClearProf.TabIndex = 51
        Me.lblClearProf.Text = "Clear"
        '
        'lblDumpTemp
        '
        Me.lblDumpTemp.AutoSize = True
        Me.lblDumpTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDumpTemp.Location = New System.Drawing.Point(91, 96)
        Me.lblDumpTemp.Name = "lblDumpTemp"
        Me.lblDumpTemp.Size = New System.Drawing.Size(11, 15)
        Me.lblDumpTemp.TabIndex = 50
        Me.lblDumpTemp.Text = "--"
        '
        'lblLoadTemp
        '
        Me.lblLoadTemp.AutoSize = True
        Me.lblLoadTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadTemp.Location = New System.Drawing.Point(91, 79)
        Me.lblLoadTemp.Name = "lblLoadTemp"
        Me.lblLoadTemp.Size = New System.Drawing.Size(11, 15)
        Me.lblLoadTemp.TabIndex = 49
        Me.lblLoadTemp.Text = "--"
        '
        'lblProfTime
        '
        Me.lblProfTime.AutoSize = True
        Me.lblProfTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfTime.Location = New System.Drawing.Point(91, 61)
        Me.lblProfTime.Name = "lblProfTime"
        Me.lblProfTime.Size = New System.Drawing.Size(11, 15)
        Me.lblProfTime.TabIndex = 48
        Me.lblProfTime.Text = "--"
        '
        'lblBatchSize
        '
        Me.lblBatchSize.AutoSize = True
        Me.lblBatchSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBatchSize.Location = New System.Drawing.Point(91, 43)
        Me.lblBatchSize.Name = "lblBatchSize"
        Me.lblBatchSize.Size = New System.Drawing.Size(11, 15)
        Me.lblBatchSize.TabIndex = 47
        Me.lblBatchSize.Text = "--"
        '
        'lblProfName
        '
        Me.lblProfName.AutoSize = True
        Me.lblProfName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfName.Location = New System.Drawing.Point(91, 25)
        Me.lblProfName.Name = "lblProfName"
        Me.lblProfName.Size = New System.Drawing.Size(11, 15)
        Me.lblProfName.TabIndex = 46
        Me.lblProfName.Text = "--"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 15)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Dump Temp"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 79)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(72, 15)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Load Temp"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 15)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "Duration Sec"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 15)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Batch Size"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(1, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 15)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Profile Name"
        '
        'lblProfSelected
        '
        Me.lblProfSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProfSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.lblProfSelected.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblProfSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfSelected.ForeColor = System.Drawing.Color.Silver
        Me.lblProfSelected.Location = New System.Drawing.Point(-1, -1)
        Me.lblProfSelected.Name = "lblProfSelected"
        Me.lblProfSelected.Size = New System.Drawing.Size(240, 21)
        Me.lblProfSelected.TabIndex = 40
        Me.lblProfSelected.Text = "Profile Statistics"
        Me.lblProfSelected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrUpdateChart
        '
        Me.tmrUpdateChart.Interval = 1000
        '
        'tmrSendBurnerSetting
        '
        Me.tmrSendBurnerSetting.Interval = 1476
        '
        'tmrLogTemp
        '
        Me.tmrLogTemp.Interval = 1500
        '
        'tmrBeep
        '
        Me.tmrBeep.Interval = 2000
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "computer.ico")
        Me.ImageList1.Images.SetKeyName(1, "Blueshoe-Standard-Ram-icon.ico")
        '
        'tmrResetbeansCold
        '
        Me.tmrResetbeansCold.Interval = 2000
        '
        'Label11
        '
        Me.Label11.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(661, 647)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 16)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Dump Temp"
        '
        'Label18
        '
        Me.Label18.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(681, 663)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 15)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "Offline"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.Controls.Add(Me.SCMain)
        Me.pnlMain.Location = New System.Drawing.Point(243, 53)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1148, 568)
        Me.pnlMain.TabIndex = 79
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
        Me.SCMain.Panel1.Controls.Add(Me.lockRoR)
        Me.SCMain.Panel1.Controls.Add(Me.lblLoadbeansNow)
        Me.SCMain.Panel1.Controls.Add(Me.Graph)
        Me.SCMain.Panel1MinSize = 100
        '
        'SCMain.Panel2
        '
        Me.SCMain.Panel2.BackColor = System.Drawing.Color.White
        Me.SCMain.Panel2.Controls.Add(Me.lockFanNum)
        Me.SCMain.Panel2.Controls.Add(Me.lockGasNum)
        Me.SCMain.Panel2.Controls.Add(Me.GraphP)
        Me.SCMain.Panel2MinSize = 100
        Me.SCMain.Size = New System.Drawing.Size(1148, 568)
        Me.SCMain.SplitterDistance = 303
        Me.SCMain.SplitterWidth = 6
        Me.SCMain.TabIndex = 68
        '
        'lockRoR
        '
        Me.lockRoR.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.lockRoR.BackColor = System.Drawing.Color.White
        Me.lockRoR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockRoR.Image = CType(resources.GetObject("lockRoR.Image"), System.Drawing.Image)
        Me.lockRoR.Location = New System.Drawing.Point(1076, 0)
        Me.lockRoR.Name = "lockRoR"
        Me.lockRoR.Size = New System.Drawing.Size(20, 20)
        Me.lockRoR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockRoR.TabIndex = 117
        Me.lockRoR.TabStop = False
        Me.lockRoR.Visible = False
        '
        'Graph
        '
        Me.Graph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.LabelStyle.Format = "#."
        ChartArea1.AxisX.Maximum = 25.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisY.Interval = 50.0R
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.Format = "#"
        ChartArea1.AxisY.Maximum = 400.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY2.IsLabelAutoFit = False
        ChartArea1.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.LabelStyle.Format = "#"
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.Maximum = 60.0R
        ChartArea1.AxisY2.Minimum = -60.0R
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea1.InnerPlotPosition.Auto = False
        ChartArea1.InnerPlotPosition.Height = 90.55851!
        ChartArea1.InnerPlotPosition.Width = 88.94965!
        ChartArea1.InnerPlotPosition.X = 5.52518!
        ChartArea1.InnerPlotPosition.Y = 2.23404!
        ChartArea1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        ChartArea1.Position.Auto = False
        ChartArea1.Position.Height = 94.0!
        ChartArea1.Position.Width = 94.0!
        ChartArea1.Position.X = 3.0!
        ChartArea1.Position.Y = 3.0!
        Me.Graph.ChartAreas.Add(ChartArea1)
        Me.Graph.Location = New System.Drawing.Point(-32, 0)
        Me.Graph.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16886)
        Series1.BorderWidth = 2
        Series1.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = "Power"
        Series1.Points.Add(DataPoint1)
        Series2.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series2.Name = "FillBTChart"
        Series3.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series3.Name = "FillETChart"
        Series4.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series4.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(132, Byte), Integer))
        Series4.Name = "BeanTemp2"
        Series4.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series5.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series5.Name = "Burner2"
        Series6.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series6.Name = "Drum2"
        Series7.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Color = System.Drawing.Color.Red
        Series7.Name = "Exht2"
        Series8.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Color = System.Drawing.Color.Green
        Series8.Name = "Flue2"
        Series9.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series9.Color = System.Drawing.Color.Maroon
        Series9.CustomProperties = "LabelStyle=Left"
        Series9.Name = "TurningPoint"
        Series10.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series10.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series10.CustomProperties = "LabelStyle=Top, PointWidth=2.8"
        Series10.Name = "FirstCrack"
        Series11.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series11.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series11.Name = "FillBTChart2"
        Series12.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series12.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series12.Name = "FillETChart2"
        Series13.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series13.BorderWidth = 2
        Series13.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series13.Color = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(132, Byte), Integer))
        Series13.Name = "BeanTempHistorical"
        Series13.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series14.BorderWidth = 2
        Series14.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series14.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series14.Name = "BurnerHistorical"
        Series15.BorderWidth = 2
        Series15.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series15.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series15.Name = "DrumHistorical"
        Series16.BorderWidth = 2
        Series16.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series16.Color = System.Drawing.Color.Red
        Series16.Name = "ExhtHistorical"
        Series17.BorderWidth = 2
        Series17.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series17.Color = System.Drawing.Color.Green
        Series17.Name = "FlueHistorical"
        Series18.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series18.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series18.CustomProperties = "LabelStyle=Top, PointWidth=2.8"
        Series18.IsVisibleInLegend = False
        Series18.Name = "FirstCrackHistorical"
        Series19.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series19.Color = System.Drawing.Color.Maroon
        Series19.CustomProperties = "LabelStyle=Left"
        Series19.Name = "TurningPointHistorical"
        Series20.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series20.Color = System.Drawing.Color.Black
        Series20.CustomProperties = "LabelStyle=Left"
        Series20.Name = "GasValve"
        Series38.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series38.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17482)
        Series39.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series39.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series39.CustomProperties = "PointWidth=1"
        Series39.IsVisibleInLegend = False
        Series39.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)
        Series40.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series40.IsVisibleInLegend = False
        Series40.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)
        Series41.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series41.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series41.CustomProperties = "PointWidth=1"
        Series41.IsVisibleInLegend = False
        Series41.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
        Me.Graph.Series.Add(Series1)
        Me.Graph.Series.Add(Series2)
        Me.Graph.Series.Add(Series3)
        Me.Graph.Series.Add(Series4)
        Me.Graph.Series.Add(Series5)
        Me.Graph.Series.Add(Series6)
        Me.Graph.Series.Add(Series7)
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
        Me.Graph.Series.Add(Series38)
        Me.Graph.Series.Add(Series39)
        Me.Graph.Series.Add(Series40)
        Me.Graph.Series.Add(Series41)
        Me.Graph.Size = New System.Drawing.Size(1218, 308)
        Me.Graph.TabIndex = 116
        '
        'lockFanNum
        '
        Me.lockFanNum.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lockFanNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockFanNum.Image = CType(resources.GetObject("lockFanNum.Image"), System.Drawing.Image)
        Me.lockFanNum.Location = New System.Drawing.Point(0, 211)
        Me.lockFanNum.Name = "lockFanNum"
        Me.lockFanNum.Size = New System.Drawing.Size(20, 20)
        Me.lockFanNum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockFanNum.TabIndex = 122
        Me.lockFanNum.TabStop = False
        Me.lockFanNum.Visible = False
        '
        'lockGasNum
        '
        Me.lockGasNum.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lockGasNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockGasNum.Image = CType(resources.GetObject("lockGasNum.Image"), System.Drawing.Image)
        Me.lockGasNum.Location = New System.Drawing.Point(0, 183)
        Me.lockGasNum.Name = "lockGasNum"
        Me.lockGasNum.Size = New System.Drawing.Size(20, 20)
        Me.lockGasNum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockGasNum.TabIndex = 121
        Me.lockGasNum.TabStop = False
        Me.lockGasNum.Visible = False
        '
        'GraphP
        '
        Me.GraphP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.Maximum = 25.0R
        ChartArea2.AxisX.Minimum = 0.0R
        ChartArea2.AxisY.Interval = 20.0R
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.LabelStyle.Format = "#"
        ChartArea2.AxisY.Maximum = 100.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea2.AxisY2.Interval = 20.0R
        ChartArea2.AxisY2.IsLabelAutoFit = False
        ChartArea2.AxisY2.LabelStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.LabelStyle.Format = "#"
        ChartArea2.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea2.AxisY2.Maximum = 100.0R
        ChartArea2.AxisY2.Minimum = 0.0R
        ChartArea2.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea2.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(167, Byte), Integer), CType(CType(232, Byte), Integer))
        ChartArea2.InnerPlotPosition.Auto = False
        ChartArea2.InnerPlotPosition.Height = 80.08644!
        ChartArea2.InnerPlotPosition.Width = 88.94973!
        ChartArea2.InnerPlotPosition.X = 5.52514!
        ChartArea2.InnerPlotPosition.Y = 5.0266!
        ChartArea2.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Me.GraphP.ChartAreas.Add(ChartArea2)
        Me.GraphP.Location = New System.Drawing.Point(-32, 0)
        Me.GraphP.Name = "GraphP"
        Series22.BorderWidth = 2
        Series22.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Name = "Power"
        Series22.Points.Add(DataPoint2)
        Series23.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series23.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series23.Name = "FillBTChart"
        Series24.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series24.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series24.Name = "FillETChart"
        Series25.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series25.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series25.Name = "FanPercent"
        Series26.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series26.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series26.Name = "GasPercent"
        Series27.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series27.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series27.Name = "DrumSpeed"
        Series28.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series28.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series28.CustomProperties = "LabelStyle=Top, PointWidth=2.8"
        Series28.Name = "FirstCrack"
        Series29.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series29.Color = System.Drawing.Color.Maroon
        Series29.CustomProperties = "LabelStyle=Left"
        Series29.Name = "TurningPoint"
        Series30.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series30.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series30.Name = "FillBTChart2"
        Series31.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.[Area]
        Series31.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series31.Name = "FillETChart2"
        Series32.BorderWidth = 2
        Series32.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series32.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series32.Name = "FanHistorical"
        Series33.BorderWidth = 2
        Series33.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series33.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series33.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series33.Name = "GasHistorical"
        Series34.BorderWidth = 2
        Series34.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series34.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series34.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series34.Name = "DrumSpeedHistorical"
        Series35.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series35.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series35.CustomProperties = "LabelStyle=Top, PointWidth=2.8"
        Series35.Name = "FirstCrackHistorical"
        Series36.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series36.Color = System.Drawing.Color.Maroon
        Series36.CustomProperties = "LabelStyle=Left"
        Series36.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series36.MarkerSize = 2
        Series36.Name = "TurningPointHistorical"
        Series37.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series37.Color = System.Drawing.Color.Black
        Series37.CustomProperties = "LabelStyle=Left"
        Series37.Name = "GasValve"
        Series37.Points.Add(DataPoint3)
        Series42.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series42.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(17482)
        Series43.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series43.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series43.CustomProperties = "PointWidth=1"
        Series43.IsVisibleInLegend = False
        Series43.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18192)
        Series44.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series44.IsVisibleInLegend = False
        Series44.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18206)
        Series45.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(16956)
        Series45.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series45.CustomProperties = "PointWidth=1"
        Series45.IsVisibleInLegend = False
        Series45.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(18080)
        Me.GraphP.Series.Add(Series22)
        Me.GraphP.Series.Add(Series23)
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
        Me.GraphP.Series.Add(Series37)
        Me.GraphP.Series.Add(Series42)
        Me.GraphP.Series.Add(Series43)
        Me.GraphP.Series.Add(Series44)
        Me.GraphP.Series.Add(Series45)
        Me.GraphP.Size = New System.Drawing.Size(1218, 223)
        Me.GraphP.TabIndex = 113
        '
        'Label28
        '
        Me.Label28.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(491, 662)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 15)
        Me.Label28.TabIndex = 82
        Me.Label28.Text = "Offline"
        '
        'Label29
        '
        Me.Label29.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(471, 646)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 16)
        Me.Label29.TabIndex = 81
        Me.Label29.Text = "Load Temp"
        '
        'SerialPort1
        '
        Me.SerialPort1.AutoReceive = True
        Me.SerialPort1.BaudRate = CType(4800, ZylSoft.Serial.SerialBaudRate)
        Me.SerialPort1.CloseWhenLineStatusIsZero = False
        Me.SerialPort1.CustomBaudRate = CType(0, UInteger)
        Me.SerialPort1.CustomPortName = "COM1"
        Me.SerialPort1.DataWidth = ZylSoft.Serial.SerialDataWidth.Eight
        Me.SerialPort1.Delay = 100
        Me.SerialPort1.DiscardNulls = False
        Me.SerialPort1.DsrSensitivity = False
        Me.SerialPort1.EnableDtrOnOpen = True
        Me.SerialPort1.EnableRtsOnOpen = True
        Me.SerialPort1.EofChar = CType(26, UInteger)
        Me.SerialPort1.ErrorChar = CType(0, UInteger)
        Me.SerialPort1.EvtChar = CType(26, UInteger)
        Me.SerialPort1.HardwareFlowControl = ZylSoft.Serial.SerialHardwareFlowControl.None
        Me.SerialPort1.IdleInterval = 0
        Me.SerialPort1.InputBuffer = 4096
        Me.SerialPort1.Interval = 100
        Me.SerialPort1.LogDateTime = False
        Me.SerialPort1.LogFile = Nothing
        Me.SerialPort1.LogInput = False
        Me.SerialPort1.MaxLineLength = 0
        Me.SerialPort1.MinCheckDisconnectedInterval = 25
        Me.SerialPort1.NeedSynchronization = False
        Me.SerialPort1.NewLine = ""
        Me.SerialPort1.OutputBuffer = 4096
        Me.SerialPort1.ParityBits = ZylSoft.Serial.SerialParityBits.None
        Me.SerialPort1.ParityCheck = False
        Me.SerialPort1.Port = ZylSoft.Serial.SerialCommPort.COM1
        Me.SerialPort1.Priority = System.Threading.ThreadPriority.Normal
        Me.SerialPort1.ReadIntervalTimeout = CType(4294967295, UInteger)
        Me.SerialPort1.ReadTotalTimeoutConstant = CType(0, UInteger)
        Me.SerialPort1.ReadTotalTimeoutMultiplier = CType(0, UInteger)
        Me.SerialPort1.ReplaceParityErrors = False
        Me.SerialPort1.SkipSetupFailed = False
        Me.SerialPort1.SoftwareFlowControl = ZylSoft.Serial.SerialSoftwareFlowControl.None
        Me.SerialPort1.StopBits = ZylSoft.Serial.SerialStopBits.One
        Me.SerialPort1.TxContinueOnXoff = False
        Me.SerialPort1.UnlockKey = Nothing
        Me.SerialPort1.WriteTotalTimeoutConstant = 1000
        Me.SerialPort1.WriteTotalTimeoutMultiplier = 100
        Me.SerialPort1.XoffChar = CType(19, UInteger)
        Me.SerialPort1.XoffLim = CType(1, UShort)
        Me.SerialPort1.XonChar = CType(17, UInteger)
        Me.SerialPort1.XonLim = CType(0, UShort)
        '
        'tmrLogTempP
        '
        Me.tmrLogTempP.Enabled = True
        Me.tmrLogTempP.Interval = 10000
        '
        'lockDspeedNum
        '
        Me.lockDspeedNum.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)
        Me.lockDspeedNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockDspeedNum.Image = CType(resources.GetObject("LockDspeedNum.Image"), System.Drawing.Image)
        Me.lockDspeedNum.Location = New System.Drawing.Point(243, 627)
        Me.lockDspeedNum.Name = "LockDspeedNum"
        Me.lockDspeedNum.Size = New System.Drawing.Size(20, 20)
        Me.lockDspeedNum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockDspeedNum.TabIndex = 123
        Me.lockDspeedNum.TabStop = False
        Me.lockDspeedNum.Visible = False
        '
        'tmrNextProfPCU
        '
        Me.tmrNextProfPCU.Interval = 2000
        '
        'UsedNextProfileScreenTimer
        '
        Me.UsedNextProfileScreenTimer.Interval = 200
        '
        'cmdLoadTemp
        '
        Me.cmdLoadTemp.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmdLoadTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdLoadTemp.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdLoadTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLoadTemp.ForeColor = System.Drawing.Color.White
        Me.cmdLoadTemp.Location = New System.Drawing.Point(552, 643)
        Me.cmdLoadTemp.Name = "cmdLoadTemp"
        Me.cmdLoadTemp.Size = New System.Drawing.Size(97, 40)
        Me.cmdLoadTemp.TabIndex = 80
        Me.cmdLoadTemp.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdFS
        '
        Me.cmdFS.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmdFS.BackColor = System.Drawing.Color.White
        Me.cmdFS.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdFS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFS.ForeColor = System.Drawing.Color.Silver
        Me.cmdFS.Location = New System.Drawing.Point(1338, 621)
        Me.cmdFS.Name = "cmdFS"
        Me.cmdFS.Size = New System.Drawing.Size(50, 21)
        Me.cmdFS.TabIndex = 115
        Me.cmdFS.Text = "_"
        Me.cmdFS.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(107, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(237, Byte), Integer))
        '
        'cmdDumpTemp
        '
        Me.cmdDumpTemp.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmdDumpTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdDumpTemp.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdDumpTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDumpTemp.ForeColor = System.Drawing.Color.White
        Me.cmdDumpTemp.Location = New System.Drawing.Point(747, 644)
        Me.cmdDumpTemp.Name = "cmdDumpTemp"
        Me.cmdDumpTemp.Size = New System.Drawing.Size(97, 40)
        Me.cmdDumpTemp.TabIndex = 76
        Me.cmdDumpTemp.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdEditProfile
        '
        Me.cmdEditProfile.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmdEditProfile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdEditProfile.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdEditProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditProfile.Location = New System.Drawing.Point(1294, 645)
        Me.cmdEditProfile.Name = "cmdEditProfile"
        Me.cmdEditProfile.Size = New System.Drawing.Size(97, 38)
        Me.cmdEditProfile.TabIndex = 75
        Me.cmdEditProfile.Text = "Edit Profile"
        Me.cmdEditProfile.ThemeColor = System.Drawing.Color.YellowGreen
        '
        'cmd2ndCrack
        '
        Me.cmd2ndCrack.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmd2ndCrack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd2ndCrack.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmd2ndCrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2ndCrack.Location = New System.Drawing.Point(1191, 645)
        Me.cmd2ndCrack.Name = "cmd2ndCrack"
        Me.cmd2ndCrack.Size = New System.Drawing.Size(97, 38)
        Me.cmd2ndCrack.TabIndex = 74
        Me.cmd2ndCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40090)
        Me.cmd2ndCrack.ThemeColor = System.Drawing.Color.LightSteelBlue
        '
        'cmd1stCrack
        '
        Me.cmd1stCrack.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmd1stCrack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmd1stCrack.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmd1stCrack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1stCrack.Location = New System.Drawing.Point(1088, 645)
        Me.cmd1stCrack.Name = "cmd1stCrack"
        Me.cmd1stCrack.Size = New System.Drawing.Size(97, 38)
        Me.cmd1stCrack.TabIndex = 73
        Me.cmd1stCrack.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40138)
        Me.cmd1stCrack.ThemeColor = System.Drawing.Color.LightSteelBlue
        '
        'cmdStart
        '
        Me.cmdStart.Anchor = (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right)
        Me.cmdStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdStart.ButtonTheme = CButton.CButton.Themes.Win7
        Me.cmdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(984, 645)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(97, 38)
        Me.cmdStart.TabIndex = 72
        Me.cmdStart.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(40160)
        Me.cmdStart.ThemeColor = System.Drawing.Color.IndianRed
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1393, 709)
        Me.Controls.Add(Me.lockDspeedNum)
        Me.Controls.Add(Me.cmdLoadTemp)
        Me.Controls.Add(Me.cmdFS)
        Me.Controls.Add(Me.cmdDumpTemp)
        Me.Controls.Add(Me.lblCurrentPlotPoint)
        Me.Controls.Add(Me.cmdEditProfile)
        Me.Controls.Add(Me.cmd2ndCrack)
        Me.Controls.Add(Me.cmd1stCrack)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.lblHumidity)
        Me.Controls.Add(Me.lblAmbient)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.lblHumiditylbl)
        Me.Controls.Add(Me.lblAmbientlbl)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.SS)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1409, 748)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CoffeeTool 1.0 by vendor.example"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SS.ResumeLayout(False)
        Me.SS.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.lockTP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmdBigView.ResumeLayout(False)
        CType(Me.lockbigview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.lock1st, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.lockDspeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetDspeed.ResumeLayout(False)
        CType(Me.numDSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbDrumSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.pnlSetFan.ResumeLayout(False)
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.pnlSetGas.ResumeLayout(False)
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.SCMain.Panel1.ResumeLayout(False)
        Me.SCMain.Panel2.ResumeLayout(False)
        CType(Me.SCMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SCMain.ResumeLayout(False)
        CType(Me.lockRoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockFanNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockGasNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lockDspeedNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tmrUpdateChart As System.Windows.Forms.Timer
    Friend WithEvents tmrSendBurnerSetting As System.Windows.Forms.Timer
    Friend WithEvents tmrLogTemp As System.Windows.Forms.Timer
    Friend WithEvents tmrBeep As System.Windows.Forms.Timer
    Friend WithEvents tmrResetbeansCold As System.Windows.Forms.Timer
    Friend WithEvents tmrStartSecDelay As System.Windows.Forms.Timer
    Friend WithEvents tmrLogTempP As System.Windows.Forms.Timer
    Friend WithEvents tmrNextProfPCU As System.Windows.Forms.Timer
    Friend WithEvents UsedNextProfileScreenTimer As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
