Partial Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfileAdvance))
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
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
        Me.Graph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblProfAmbients = New System.Windows.Forms.Label()
        Me.P4 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.inst4 = New System.Windows.Forms.NumericUpDown()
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
        Me.P3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.inst3 = New System.Windows.Forms.NumericUpDown()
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
        Me.P2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.inst2 = New System.Windows.Forms.NumericUpDown()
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
        Me.lblCurrentAmbients = New System.Windows.Forms.Label()
        Me.P5 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.inst5 = New System.Windows.Forms.NumericUpDown()
        Me.max5 = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.fan5 = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.gas5 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.min5 = New System.Windows.Forms.NumericUpDown()
        Me.chk5 = New System.Windows.Forms.CheckBox()
        Me.P10 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.inst10 = New System.Windows.Forms.NumericUpDown()
        Me.max10 = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.fan10 = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.gas10 = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.min10 = New System.Windows.Forms.NumericUpDown()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.P9 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.inst9 = New System.Windows.Forms.NumericUpDown()
        Me.max9 = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.fan9 = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.gas9 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.min9 = New System.Windows.Forms.NumericUpDown()
        Me.chk9 = New System.Windows.Forms.CheckBox()
        Me.P8 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.inst8 = New System.Windows.Forms.NumericUpDown()
        Me.max8 = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.fan8 = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.gas8 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.min8 = New System.Windows.Forms.NumericUpDown()
        Me.chk8 = New System.Windows.Forms.CheckBox()
        Me.P7 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.inst7 = New System.Windows.Forms.NumericUpDown()
        Me.max7 = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.fan7 = New System.Windows.Forms.NumericUpDown()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.gas7 = New System.Windows.Forms.NumericUpDown()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.min7 = New System.Windows.Forms.NumericUpDown()
        Me.chk7 = New System.Windows.Forms.CheckBox()
        Me.P6 = New System.Windows.Forms.Panel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.inst6 = New System.Windows.Forms.NumericUpDown()
        Me.max6 = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.fan6 = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.gas6 = New System.Windows.Forms.NumericUpDown()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.min6 = New System.Windows.Forms.NumericUpDown()
        Me.chk6 = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.PRules = New System.Windows.Forms.Panel()
        Me.SBRules = New System.Windows.Forms.VScrollBar()
        Me.PRules1 = New System.Windows.Forms.Panel()
        Me.PRules2 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lstRules = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.GraphP = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblMultiRule = New System.Windows.Forms.Label()
        Me.LockMultiRule = New System.Windows.Forms.PictureBox()
        Me.cmdRemoveRule = New CButton.CButton()
        Me.cmdEditRule = New CButton.CButton()
        Me.cmdAddRule = New CButton.CButton()
        Me.cmdRunProfile = New CButton.CButton()
        Me.cmdClose = New CButton.CButton()
        Me.cmdSavetoProfile = New CButton.CButton()
        Me.cmdApply = New CButton.CButton()
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P4.SuspendLayout()
        CType(Me.inst4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3.SuspendLayout()
        CType(Me.inst3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P2.SuspendLayout()
        CType(Me.inst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1.SuspendLayout()
        CType(Me.inst1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P5.SuspendLayout()
        CType(Me.inst5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P10.SuspendLayout()
        CType(Me.inst10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P9.SuspendLayout()
        CType(Me.inst9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P8.SuspendLayout()
        CType(Me.inst8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P7.SuspendLayout()
        CType(Me.inst7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P6.SuspendLayout()
        CType(Me.inst6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.max6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fan6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gas6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.min6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PRules.SuspendLayout()
        Me.PRules1.SuspendLayout()
        Me.PRules2.SuspendLayout()
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LockMultiRule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Graph
        '
        Me.Graph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea1.AxisX.Crossing = Double.MinValue
        ChartArea1.AxisX.Interval = 1.0R
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisX.Maximum = 25.0R
        ChartArea1.AxisX.MaximumAutoSize = 100.0!
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisX.Title = ""
        ChartArea1.AxisX2.Crossing = Double.MaxValue
        ChartArea1.AxisX2.Title = ""
        ChartArea1.AxisY.Interval = 50.0R
        ChartArea1.AxisY.IsLabelAutoFit = False
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea1.AxisY.LabelStyle.Format = ""
        ChartArea1.AxisY.Maximum = 400.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.AxisY2.Title = ""
        ChartArea1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea1.Name = ""
        Me.Graph.ChartAreas.Add(ChartArea1)
        Me.Graph.Location = New System.Drawing.Point(-38, 14)
        Me.Graph.Name = "Graph"
        Me.Graph.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series1.ChartArea = ""
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Name = ""
        DataPoint1.BackSecondaryColor = System.Drawing.Color.White
        DataPoint1.BorderColor = System.Drawing.Color.White
        DataPoint1.BorderWidth = 0
        Series1.Points.Add(DataPoint1)
        Series2.ChartArea = ""
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series2.Name = "S1"
        Series3.BackSecondaryColor = System.Drawing.Color.White
        Series3.ChartArea = ""
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series3.Name = "S2"
        Series4.ChartArea = ""
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series4.Name = "BTh"
        Series5.ChartArea = ""
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series5.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series5.Name = ""
        Series6.ChartArea = ""
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series6.Color = System.Drawing.Color.Red
        Series6.Name = ""
        Series7.ChartArea = ""
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.Color = System.Drawing.Color.Green
        Series7.Name = ""
        Series8.ChartArea = ""
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series8.Name = ""
        Series9.ChartArea = ""
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series9.Name = ""
        Series10.ChartArea = ""
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series10.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series10.Name = "S3"
        Series11.ChartArea = ""
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series11.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series11.Name = "S4"
        Series12.BorderWidth = 2
        Series12.ChartArea = ""
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Color = System.Drawing.Color.FromArgb(CType(CType(106, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(45, Byte), Integer))
        Series12.Name = "BT"
        Series13.BorderWidth = 2
        Series13.ChartArea = ""
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(208, Byte), Integer))
        Series13.Name = ""
        Series14.BorderWidth = 2
        Series14.ChartArea = ""
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Color = System.Drawing.Color.Red
        Series14.Name = ""
        Series15.BorderWidth = 2
        Series15.ChartArea = ""
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Color = System.Drawing.Color.Green
        Series15.Name = ""
        Series16.BorderWidth = 2
        Series16.ChartArea = ""
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series16.Name = ""
        Series17.BorderWidth = 2
        Series17.ChartArea = ""
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series17.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series17.Name = ""
        Series18.ChartArea = ""
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series18.Color = System.Drawing.Color.Gray
        Series18.Name = ""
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
        Me.Graph.Size = New System.Drawing.Size(1363, 288)
        Me.Graph.TabIndex = 67
        '
        'lblProfAmbients
        '
        Me.lblProfAmbients.AutoSize = True
        Me.lblProfAmbients.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfAmbients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(113, Byte), Integer))
        Me.lblProfAmbients.Location = New System.Drawing.Point(189, 5)
        Me.lblProfAmbients.Name = "lblProfAmbients"
        Me.lblProfAmbients.Size = New System.Drawing.Size(274, 18)
        Me.lblProfAmbients.TabIndex = 68
        Me.lblProfAmbients.Text = ""
        '
        'P4
        '
        Me.P4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P4.Controls.Add(Me.Label10)
        Me.P4.Controls.Add(Me.Label31)
        Me.P4.Controls.Add(Me.Label32)
        Me.P4.Controls.Add(Me.inst4)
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
        Me.P4.Location = New System.Drawing.Point(4, 105)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(598, 28)
        Me.P4.TabIndex = 92
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(-3, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 19)
        Me.Label10.TabIndex = 98
        Me.Label10.Text = ""
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(531, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 15)
        Me.Label31.TabIndex = 99
        Me.Label31.Text = ""
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(437, 3)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(46, 15)
        Me.Label32.TabIndex = 98
        Me.Label32.Text = ""
        '
        'inst4
        '
        Me.inst4.Location = New System.Drawing.Point(485, 1)
        Me.inst4.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst4.Name = "inst4"
        Me.inst4.Size = New System.Drawing.Size(43, 21)
        Me.inst4.TabIndex = 23
        '
        'max4
        '
        Me.max4.Location = New System.Drawing.Point(195, 3)
        Me.max4.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max4.Name = "max4"
        Me.max4.Size = New System.Drawing.Size(52, 21)
        Me.max4.TabIndex = 20
        Me.max4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(175, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 15)
        Me.Label26.TabIndex = 77
        Me.Label26.Text = ""
        '
        'fan4
        '
        Me.fan4.Location = New System.Drawing.Point(375, 2)
        Me.fan4.Name = "fan4"
        Me.fan4.Size = New System.Drawing.Size(44, 21)
        Me.fan4.TabIndex = 22
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(346, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 15)
        Me.Label27.TabIndex = 74
        Me.Label27.Text = ""
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(418, 5)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 15)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = ""
        '
        'gas4
        '
        Me.gas4.Location = New System.Drawing.Point(284, 3)
        Me.gas4.Name = "gas4"
        Me.gas4.Size = New System.Drawing.Size(44, 21)
        Me.gas4.TabIndex = 21
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(254, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 15)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = ""
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(328, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 15)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = ""
        '
        'min4
        '
        Me.min4.Location = New System.Drawing.Point(120, 3)
        Me.min4.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min4.Name = "min4"
        Me.min4.Size = New System.Drawing.Size(52, 21)
        Me.min4.TabIndex = 19
        Me.min4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.ForeColor = System.Drawing.Color.Black
        Me.chk4.Location = New System.Drawing.Point(35, 4)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(85, 19)
        Me.chk4.TabIndex = 18
        Me.chk4.Text = ""
        Me.chk4.UseVisualStyleBackColor = True
        '
        'P3
        '
        Me.P3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P3.Controls.Add(Me.Label9)
        Me.P3.Controls.Add(Me.Label7)
        Me.P3.Controls.Add(Me.Label8)
        Me.P3.Controls.Add(Me.inst3)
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
        Me.P3.Location = New System.Drawing.Point(4, 71)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(598, 28)
        Me.P3.TabIndex = 91
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(-3, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 19)
        Me.Label9.TabIndex = 98
        Me.Label9.Text = ""
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(531, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 15)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(437, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 15)
        Me.Label8.TabIndex = 98
        Me.Label8.Text = ""
        '
        'inst3
        '
        Me.inst3.Location = New System.Drawing.Point(485, 3)
        Me.inst3.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst3.Name = "inst3"
        Me.inst3.Size = New System.Drawing.Size(43, 21)
        Me.inst3.TabIndex = 17
        '
        'max3
        '
        Me.max3.Location = New System.Drawing.Point(195, 3)
        Me.max3.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max3.Name = "max3"
        Me.max3.Size = New System.Drawing.Size(52, 21)
        Me.max3.TabIndex = 14
        Me.max3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(175, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(17, 15)
        Me.Label21.TabIndex = 77
        Me.Label21.Text = ""
        '
        'fan3
        '
        Me.fan3.Location = New System.Drawing.Point(375, 2)
        Me.fan3.Name = "fan3"
        Me.fan3.Size = New System.Drawing.Size(44, 21)
        Me.fan3.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(346, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 15)
        Me.Label22.TabIndex = 74
        Me.Label22.Text = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(418, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 15)
        Me.Label23.TabIndex = 76
        Me.Label23.Text = ""
        '
        'gas3
        '
        Me.gas3.Location = New System.Drawing.Point(284, 3)
        Me.gas3.Name = "gas3"
        Me.gas3.Size = New System.Drawing.Size(44, 21)
        Me.gas3.TabIndex = 15
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(254, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(32, 15)
        Me.Label24.TabIndex = 71
        Me.Label24.Text = ""
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(328, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 15)
        Me.Label25.TabIndex = 73
        Me.Label25.Text = ""
        '
        'min3
        '
        Me.min3.Location = New System.Drawing.Point(120, 3)
        Me.min3.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min3.Name = "min3"
        Me.min3.Size = New System.Drawing.Size(52, 21)
        Me.min3.TabIndex = 13
        Me.min3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.ForeColor = System.Drawing.Color.Black
        Me.chk3.Location = New System.Drawing.Point(35, 4)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(85, 19)
        Me.chk3.TabIndex = 12
        Me.chk3.Text = ""
        Me.chk3.UseVisualStyleBackColor = True
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P2.Controls.Add(Me.Label3)
        Me.P2.Controls.Add(Me.lbl2)
        Me.P2.Controls.Add(Me.Label6)
        Me.P2.Controls.Add(Me.inst2)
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
        Me.P2.Location = New System.Drawing.Point(4, 37)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(598, 28)
        Me.P2.TabIndex = 90
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(-3, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 19)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = ""
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.Black
        Me.lbl2.Location = New System.Drawing.Point(531, 5)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(63, 15)
        Me.lbl2.TabIndex = 99
        Me.lbl2.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(437, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(46, 15)
        Me.Label6.TabIndex = 98
        Me.Label6.Text = ""
        '
        'inst2
        '
        Me.inst2.Location = New System.Drawing.Point(485, 2)
        Me.inst2.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst2.Name = "inst2"
        Me.inst2.Size = New System.Drawing.Size(43, 21)
        Me.inst2.TabIndex = 11
        '
        'max2
        '
        Me.max2.Location = New System.Drawing.Point(195, 3)
        Me.max2.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max2.Name = "max2"
        Me.max2.Size = New System.Drawing.Size(52, 21)
        Me.max2.TabIndex = 8
        Me.max2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(175, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 15)
        Me.Label12.TabIndex = 77
        Me.Label12.Text = ""
        '
        'fan2
        '
        Me.fan2.Location = New System.Drawing.Point(375, 2)
        Me.fan2.Name = "fan2"
        Me.fan2.Size = New System.Drawing.Size(44, 21)
        Me.fan2.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(346, 5)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 15)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(418, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 15)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = ""
        '
        'gas2
        '
        Me.gas2.Location = New System.Drawing.Point(284, 3)
        Me.gas2.Name = "gas2"
        Me.gas2.Size = New System.Drawing.Size(44, 21)
        Me.gas2.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(254, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(32, 15)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(328, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 15)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = ""
        '
        'min2
        '
        Me.min2.Location = New System.Drawing.Point(120, 3)
        Me.min2.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min2.Name = "min2"
        Me.min2.Size = New System.Drawing.Size(52, 21)
        Me.min2.TabIndex = 7
        Me.min2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.ForeColor = System.Drawing.Color.Black
        Me.chk2.Location = New System.Drawing.Point(35, 4)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(85, 19)
        Me.chk2.TabIndex = 6
        Me.chk2.Text = ""
        Me.chk2.UseVisualStyleBackColor = True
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
        Me.P1.Location = New System.Drawing.Point(4, 3)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(598, 28)
        Me.P1.TabIndex = 89
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Location = New System.Drawing.Point(531, 6)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(63, 15)
        Me.lbl1.TabIndex = 96
        Me.lbl1.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(437, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = ""
        '
        'inst1
        '
        Me.inst1.Location = New System.Drawing.Point(485, 3)
        Me.inst1.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst1.Name = "inst1"
        Me.inst1.Size = New System.Drawing.Size(43, 21)
        Me.inst1.TabIndex = 5
        '
        'max1
        '
        Me.max1.Location = New System.Drawing.Point(195, 3)
        Me.max1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max1.Name = "max1"
        Me.max1.Size = New System.Drawing.Size(52, 21)
        Me.max1.TabIndex = 2
        Me.max1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(175, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 15)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = ""
        '
        'fan1
        '
        Me.fan1.Location = New System.Drawing.Point(375, 2)
        Me.fan1.Name = "fan1"
        Me.fan1.Size = New System.Drawing.Size(44, 21)
        Me.fan1.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(346, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 15)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(418, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 15)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = ""
        '
        'gas1
        '
        Me.gas1.Location = New System.Drawing.Point(284, 3)
        Me.gas1.Name = "gas1"
        Me.gas1.Size = New System.Drawing.Size(44, 21)
        Me.gas1.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(254, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 15)
        Me.Label19.TabIndex = 71
        Me.Label19.Text = ""
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(328, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 15)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = ""
        '
        'min1
        '
        Me.min1.Location = New System.Drawing.Point(120, 3)
        Me.min1.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min1.Name = "min1"
        Me.min1.Size = New System.Drawing.Size(52, 21)
        Me.min1.TabIndex = 1
        Me.min1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.ForeColor = System.Drawing.Color.Black
        Me.chk1.Location = New System.Drawing.Point(36, 4)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(85, 19)
        Me.chk1.TabIndex = 0
        Me.chk1.Text = ""
        Me.chk1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(-3, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 19)
        Me.Label2.TabIndex = 97
        Me.Label2.Text = ""
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentAmbients
        '
        Me.lblCurrentAmbients.AutoSize = True
        Me.lblCurrentAmbients.Font = New System.Drawing.Font("", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentAmbients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCurrentAmbients.Location = New System.Drawing.Point(560, 5)
        Me.lblCurrentAmbients.Name = "lblCurrentAmbients"
        Me.lblCurrentAmbients.Size = New System.Drawing.Size(282, 18)
        Me.lblCurrentAmbients.TabIndex = 93
        Me.lblCurrentAmbients.Text = ""
        '
        'P5
        '
        Me.P5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5.Controls.Add(Me.Label38)
        Me.P5.Controls.Add(Me.Label4)
        Me.P5.Controls.Add(Me.Label5)
        Me.P5.Controls.Add(Me.inst5)
        Me.P5.Controls.Add(Me.max5)
        Me.P5.Controls.Add(Me.Label33)
        Me.P5.Controls.Add(Me.fan5)
        Me.P5.Controls.Add(Me.Label34)
        Me.P5.Controls.Add(Me.Label35)
        Me.P5.Controls.Add(Me.gas5)
        Me.P5.Controls.Add(Me.Label36)
        Me.P5.Controls.Add(Me.Label37)
        Me.P5.Controls.Add(Me.min5)
        Me.P5.Controls.Add(Me.chk5)
        Me.P5.Location = New System.Drawing.Point(4, 139)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(598, 28)
        Me.P5.TabIndex = 96
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Navy
        Me.Label38.Location = New System.Drawing.Point(-4, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(35, 24)
        Me.Label38.TabIndex = 98
        Me.Label38.Text = ""
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(531, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 15)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(437, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = ""
        '
        'inst5
        '
        Me.inst5.Location = New System.Drawing.Point(485, 1)
        Me.inst5.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst5.Name = "inst5"
        Me.inst5.Size = New System.Drawing.Size(43, 21)
        Me.inst5.TabIndex = 29
        '
        'max5
        '
        Me.max5.Location = New System.Drawing.Point(195, 3)
        Me.max5.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max5.Name = "max5"
        Me.max5.Size = New System.Drawing.Size(52, 21)
        Me.max5.TabIndex = 26
        Me.max5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(175, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(17, 15)
        Me.Label33.TabIndex = 77
        Me.Label33.Text = ""
        '
        'fan5
        '
        Me.fan5.Location = New System.Drawing.Point(375, 2)
        Me.fan5.Name = "fan5"
        Me.fan5.Size = New System.Drawing.Size(44, 21)
        Me.fan5.TabIndex = 28
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(346, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(30, 15)
        Me.Label34.TabIndex = 74
        Me.Label34.Text = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(418, 5)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 15)
        Me.Label35.TabIndex = 76
        Me.Label35.Text = ""
        '
        'gas5
        '
        Me.gas5.Location = New System.Drawing.Point(284, 3)
        Me.gas5.Name = "gas5"
        Me.gas5.Size = New System.Drawing.Size(44, 21)
        Me.gas5.TabIndex = 27
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(254, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(32, 15)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = ""
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(328, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 15)
        Me.Label37.TabIndex = 73
        Me.Label37.Text = ""
        '
        'min5
        '
        Me.min5.Location = New System.Drawing.Point(120, 3)
        Me.min5.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min5.Name = "min5"
        Me.min5.Size = New System.Drawing.Size(52, 21)
        Me.min5.TabIndex = 25
        Me.min5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.ForeColor = System.Drawing.Color.Black
        Me.chk5.Location = New System.Drawing.Point(35, 4)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(85, 19)
        Me.chk5.TabIndex = 24
        Me.chk5.Text = ""
        Me.chk5.UseVisualStyleBackColor = True
        '
        'P10
        '
        Me.P10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P10.Controls.Add(Me.Label39)
        Me.P10.Controls.Add(Me.Label40)
        Me.P10.Controls.Add(Me.Label41)
        Me.P10.Controls.Add(Me.inst10)
        Me.P10.Controls.Add(Me.max10)
        Me.P10.Controls.Add(Me.Label42)
        Me.P10.Controls.Add(Me.fan10)
        Me.P10.Controls.Add(Me.Label43)
        Me.P10.Controls.Add(Me.Label44)
        Me.P10.Controls.Add(Me.gas10)
        Me.P10.Controls.Add(Me.Label45)
        Me.P10.Controls.Add(Me.Label46)
        Me.P10.Controls.Add(Me.min10)
        Me.P10.Controls.Add(Me.chk10)
        Me.P10.Location = New System.Drawing.Point(3, 139)
        Me.P10.Name = "P10"
        Me.P10.Size = New System.Drawing.Size(598, 28)
        Me.P10.TabIndex = 101
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Navy
        Me.Label39.Location = New System.Drawing.Point(-3, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 19)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = ""
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(531, 4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 15)
        Me.Label40.TabIndex = 99
        Me.Label40.Text = ""
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(437, 3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 15)
        Me.Label41.TabIndex = 98
        Me.Label41.Text = ""
        '
        'inst10
        '
        Me.inst10.Location = New System.Drawing.Point(485, 1)
        Me.inst10.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst10.Name = "inst10"
        Me.inst10.Size = New System.Drawing.Size(43, 21)
        Me.inst10.TabIndex = 59
        '
        'max10
        '
        Me.max10.Location = New System.Drawing.Point(195, 3)
        Me.max10.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max10.Name = "max10"
        Me.max10.Size = New System.Drawing.Size(52, 21)
        Me.max10.TabIndex = 56
        Me.max10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(175, 6)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(17, 15)
        Me.Label42.TabIndex = 77
        Me.Label42.Text = ""
        '
        'fan10
        '
        Me.fan10.Location = New System.Drawing.Point(375, 2)
        Me.fan10.Name = "fan10"
        Me.fan10.Size = New System.Drawing.Size(44, 21)
        Me.fan10.TabIndex = 58
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(346, 5)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(30, 15)
        Me.Label43.TabIndex = 74
        Me.Label43.Text = ""
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(418, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 15)
        Me.Label44.TabIndex = 76
        Me.Label44.Text = ""
        '
        'gas10
        '
        Me.gas10.Location = New System.Drawing.Point(284, 3)
        Me.gas10.Name = "gas10"
        Me.gas10.Size = New System.Drawing.Size(44, 21)
        Me.gas10.TabIndex = 57
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(254, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 15)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = ""
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(328, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 15)
        Me.Label46.TabIndex = 73
        Me.Label46.Text = ""
        '
        'min10
        '
        Me.min10.Location = New System.Drawing.Point(120, 3)
        Me.min10.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min10.Name = "min10"
        Me.min10.Size = New System.Drawing.Size(52, 21)
        Me.min10.TabIndex = 55
        Me.min10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.ForeColor = System.Drawing.Color.Black
        Me.chk10.Location = New System.Drawing.Point(35, 4)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(85, 19)
        Me.chk10.TabIndex = 54
        Me.chk10.Text = ""
        Me.chk10.UseVisualStyleBackColor = True
        '
        'P9
        '
        Me.P9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P9.Controls.Add(Me.Label47)
        Me.P9.Controls.Add(Me.Label48)
        Me.P9.Controls.Add(Me.Label49)
        Me.P9.Controls.Add(Me.inst9)
        Me.P9.Controls.Add(Me.max9)
        Me.P9.Controls.Add(Me.Label50)
        Me.P9.Controls.Add(Me.fan9)
        Me.P9.Controls.Add(Me.Label51)
        Me.P9.Controls.Add(Me.Label52)
        Me.P9.Controls.Add(Me.gas9)
        Me.P9.Controls.Add(Me.Label53)
        Me.P9.Controls.Add(Me.Label54)
        Me.P9.Controls.Add(Me.min9)
        Me.P9.Controls.Add(Me.chk9)
        Me.P9.Location = New System.Drawing.Point(3, 105)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(598, 28)
        Me.P9.TabIndex = 100
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Navy
        Me.Label47.Location = New System.Drawing.Point(-3, 5)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(35, 19)
        Me.Label47.TabIndex = 98
        Me.Label47.Text = ""
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(531, 4)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 15)
        Me.Label48.TabIndex = 99
        Me.Label48.Text = ""
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(437, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 15)
        Me.Label49.TabIndex = 98
        Me.Label49.Text = ""
        '
        'inst9
        '
        Me.inst9.Location = New System.Drawing.Point(485, 1)
        Me.inst9.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst9.Name = "inst9"
        Me.inst9.Size = New System.Drawing.Size(43, 21)
        Me.inst9.TabIndex = 53
        '
        'max9
        '
        Me.max9.Location = New System.Drawing.Point(195, 3)
        Me.max9.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max9.Name = "max9"
        Me.max9.Size = New System.Drawing.Size(52, 21)
        Me.max9.TabIndex = 50
        Me.max9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(175, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(17, 15)
        Me.Label50.TabIndex = 77
        Me.Label50.Text = ""
        '
        'fan9
        '
        Me.fan9.Location = New System.Drawing.Point(375, 2)
        Me.fan9.Name = "fan9"
        Me.fan9.Size = New System.Drawing.Size(44, 21)
        Me.fan9.TabIndex = 52
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(346, 5)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 15)
        Me.Label51.TabIndex = 74
        Me.Label51.Text = ""
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(418, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 15)
        Me.Label52.TabIndex = 76
        Me.Label52.Text = ""
        '
        'gas9
        '
        Me.gas9.Location = New System.Drawing.Point(284, 3)
        Me.gas9.Name = "gas9"
        Me.gas9.Size = New System.Drawing.Size(44, 21)
        Me.gas9.TabIndex = 51
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(254, 6)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(32, 15)
        Me.Label53.TabIndex = 71
        Me.Label53.Text = ""
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(328, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 15)
        Me.Label54.TabIndex = 73
        Me.Label54.Text = ""
        '
        'min9
        '
        Me.min9.Location = New System.Drawing.Point(120, 3)
        Me.min9.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min9.Name = "min9"
        Me.min9.Size = New System.Drawing.Size(52, 21)
        Me.min9.TabIndex = 49
        Me.min9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.ForeColor = System.Drawing.Color.Black
        Me.chk9.Location = New System.Drawing.Point(35, 4)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(85, 19)
        Me.chk9.TabIndex = 48
        Me.chk9.Text = ""
        Me.chk9.UseVisualStyleBackColor = True
        '
        'P8
        '
        Me.P8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P8.Controls.Add(Me.Label55)
        Me.P8.Controls.Add(Me.Label56)
        Me.P8.Controls.Add(Me.Label57)
        Me.P8.Controls.Add(Me.inst8)
        Me.P8.Controls.Add(Me.max8)
        Me.P8.Controls.Add(Me.Label58)
        Me.P8.Controls.Add(Me.fan8)
        Me.P8.Controls.Add(Me.Label59)
        Me.P8.Controls.Add(Me.Label60)
        Me.P8.Controls.Add(Me.gas8)
        Me.P8.Controls.Add(Me.Label61)
        Me.P8.Controls.Add(Me.Label62)
        Me.P8.Controls.Add(Me.min8)
        Me.P8.Controls.Add(Me.chk8)
        Me.P8.Location = New System.Drawing.Point(3, 71)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(598, 28)
        Me.P8.TabIndex = 99
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Navy
        Me.Label55.Location = New System.Drawing.Point(-3, 5)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(35, 19)
        Me.Label55.TabIndex = 98
        Me.Label55.Text = ""
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(531, 6)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(63, 15)
        Me.Label56.TabIndex = 99
        Me.Label56.Text = ""
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(437, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(46, 15)
        Me.Label57.TabIndex = 98
        Me.Label57.Text = ""
        '
        'inst8
        '
        Me.inst8.Location = New System.Drawing.Point(485, 3)
        Me.inst8.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst8.Name = "inst8"
        Me.inst8.Size = New System.Drawing.Size(43, 21)
        Me.inst8.TabIndex = 47
        '
        'max8
        '
        Me.max8.Location = New System.Drawing.Point(195, 3)
        Me.max8.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max8.Name = "max8"
        Me.max8.Size = New System.Drawing.Size(52, 21)
        Me.max8.TabIndex = 44
        Me.max8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(175, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(17, 15)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = ""
        '
        'fan8
        '
        Me.fan8.Location = New System.Drawing.Point(375, 2)
        Me.fan8.Name = "fan8"
        Me.fan8.Size = New System.Drawing.Size(44, 21)
        Me.fan8.TabIndex = 46
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(346, 5)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 15)
        Me.Label59.TabIndex = 74
        Me.Label59.Text = ""
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(418, 5)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 15)
        Me.Label60.TabIndex = 76
        Me.Label60.Text = ""
        '
        'gas8
        '
        Me.gas8.Location = New System.Drawing.Point(284, 3)
        Me.gas8.Name = "gas8"
        Me.gas8.Size = New System.Drawing.Size(44, 21)
        Me.gas8.TabIndex = 45
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(254, 6)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 15)
        Me.Label61.TabIndex = 71
        Me.Label61.Text = ""
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(328, 6)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 15)
        Me.Label62.TabIndex = 73
        Me.Label62.Text = ""
        '
        'min8
        '
        Me.min8.Location = New System.Drawing.Point(120, 3)
        Me.min8.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min8.Name = "min8"
        Me.min8.Size = New System.Drawing.Size(52, 21)
        Me.min8.TabIndex = 43
        Me.min8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.ForeColor = System.Drawing.Color.Black
        Me.chk8.Location = New System.Drawing.Point(35, 4)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(85, 19)
        Me.chk8.TabIndex = 42
        Me.chk8.Text = ""
        Me.chk8.UseVisualStyleBackColor = True
        '
        'P7
        '
        Me.P7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P7.Controls.Add(Me.Label63)
        Me.P7.Controls.Add(Me.Label64)
        Me.P7.Controls.Add(Me.Label65)
        Me.P7.Controls.Add(Me.inst7)
        Me.P7.Controls.Add(Me.max7)
        Me.P7.Controls.Add(Me.Label66)
        Me.P7.Controls.Add(Me.fan7)
        Me.P7.Controls.Add(Me.Label67)
        Me.P7.Controls.Add(Me.Label68)
        Me.P7.Controls.Add(Me.gas7)
        Me.P7.Controls.Add(Me.Label69)
        Me.P7.Controls.Add(Me.Label70)
        Me.P7.Controls.Add(Me.min7)
        Me.P7.Controls.Add(Me.chk7)
        Me.P7.Location = New System.Drawing.Point(3, 37)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(598, 28)
        Me.P7.TabIndex = 98
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Navy
        Me.Label63.Location = New System.Drawing.Point(-3, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(35, 19)
        Me.Label63.TabIndex = 98
        Me.Label63.Text = ""
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(531, 5)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 15)
        Me.Label64.TabIndex = 99
        Me.Label64.Text = ""
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(437, 4)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(46, 15)
        Me.Label65.TabIndex = 98
        Me.Label65.Text = ""
        '
        'inst7
        '
        Me.inst7.Location = New System.Drawing.Point(485, 2)
        Me.inst7.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst7.Name = "inst7"
        Me.inst7.Size = New System.Drawing.Size(43, 21)
        Me.inst7.TabIndex = 41
        '
        'max7
        '
        Me.max7.Location = New System.Drawing.Point(195, 3)
        Me.max7.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max7.Name = "max7"
        Me.max7.Size = New System.Drawing.Size(52, 21)
        Me.max7.TabIndex = 38
        Me.max7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(175, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 15)
        Me.Label66.TabIndex = 77
        Me.Label66.Text = ""
        '
        'fan7
        '
        Me.fan7.Location = New System.Drawing.Point(375, 2)
        Me.fan7.Name = "fan7"
        Me.fan7.Size = New System.Drawing.Size(44, 21)
        Me.fan7.TabIndex = 40
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(346, 5)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 15)
        Me.Label67.TabIndex = 74
        Me.Label67.Text = ""
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(418, 5)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(16, 15)
        Me.Label68.TabIndex = 76
        Me.Label68.Text = ""
        '
        'gas7
        '
        Me.gas7.Location = New System.Drawing.Point(284, 3)
        Me.gas7.Name = "gas7"
        Me.gas7.Size = New System.Drawing.Size(44, 21)
        Me.gas7.TabIndex = 39
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(254, 6)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(32, 15)
        Me.Label69.TabIndex = 71
        Me.Label69.Text = ""
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(328, 6)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(16, 15)
        Me.Label70.TabIndex = 73
        Me.Label70.Text = ""
        '
        'min7
        '
        Me.min7.Location = New System.Drawing.Point(120, 3)
        Me.min7.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min7.Name = "min7"
        Me.min7.Size = New System.Drawing.Size(52, 21)
        Me.min7.TabIndex = 37
        Me.min7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.ForeColor = System.Drawing.Color.Black
        Me.chk7.Location = New System.Drawing.Point(35, 4)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(85, 19)
        Me.chk7.TabIndex = 36
        Me.chk7.Text = ""
        Me.chk7.UseVisualStyleBackColor = True
        '
        'P6
        '
        Me.P6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.P6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P6.Controls.Add(Me.Label71)
        Me.P6.Controls.Add(Me.Label72)
        Me.P6.Controls.Add(Me.inst6)
        Me.P6.Controls.Add(Me.max6)
        Me.P6.Controls.Add(Me.Label73)
        Me.P6.Controls.Add(Me.fan6)
        Me.P6.Controls.Add(Me.Label74)
        Me.P6.Controls.Add(Me.Label75)
        Me.P6.Controls.Add(Me.gas6)
        Me.P6.Controls.Add(Me.Label76)
        Me.P6.Controls.Add(Me.Label77)
        Me.P6.Controls.Add(Me.min6)
        Me.P6.Controls.Add(Me.chk6)
        Me.P6.Controls.Add(Me.Label78)
        Me.P6.Location = New System.Drawing.Point(3, 3)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(598, 28)
        Me.P6.TabIndex = 97
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(531, 6)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(63, 15)
        Me.Label71.TabIndex = 96
        Me.Label71.Text = ""
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(437, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 15)
        Me.Label72.TabIndex = 95
        Me.Label72.Text = ""
        '
        'inst6
        '
        Me.inst6.Location = New System.Drawing.Point(485, 3)
        Me.inst6.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.inst6.Name = "inst6"
        Me.inst6.Size = New System.Drawing.Size(43, 21)
        Me.inst6.TabIndex = 35
        '
        'max6
        '
        Me.max6.Location = New System.Drawing.Point(195, 3)
        Me.max6.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.max6.Name = "max6"
        Me.max6.Size = New System.Drawing.Size(52, 21)
        Me.max6.TabIndex = 32
        Me.max6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(175, 6)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(17, 15)
        Me.Label73.TabIndex = 77
        Me.Label73.Text = ""
        '
        'fan6
        '
        Me.fan6.Location = New System.Drawing.Point(375, 2)
        Me.fan6.Name = "fan6"
        Me.fan6.Size = New System.Drawing.Size(44, 21)
        Me.fan6.TabIndex = 34
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.Location = New System.Drawing.Point(346, 5)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 15)
        Me.Label74.TabIndex = 74
        Me.Label74.Text = ""
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(418, 5)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(16, 15)
        Me.Label75.TabIndex = 76
        Me.Label75.Text = ""
        '
        'gas6
        '
        Me.gas6.Location = New System.Drawing.Point(284, 3)
        Me.gas6.Name = "gas6"
        Me.gas6.Size = New System.Drawing.Size(44, 21)
        Me.gas6.TabIndex = 33
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(254, 6)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(32, 15)
        Me.Label76.TabIndex = 71
        Me.Label76.Text = ""
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(328, 6)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 15)
        Me.Label77.TabIndex = 73
        Me.Label77.Text = ""
        '
        'min6
        '
        Me.min6.Location = New System.Drawing.Point(120, 3)
        Me.min6.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.min6.Name = "min6"
        Me.min6.Size = New System.Drawing.Size(52, 21)
        Me.min6.TabIndex = 31
        Me.min6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.ForeColor = System.Drawing.Color.Black
        Me.chk6.Location = New System.Drawing.Point(36, 4)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(85, 19)
        Me.chk6.TabIndex = 30
        Me.chk6.Text = ""
        Me.chk6.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Navy
        Me.Label78.Location = New System.Drawing.Point(-3, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 19)
        Me.Label78.TabIndex = 97
        Me.Label78.Text = ""
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PRules
        '
        Me.PRules.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PRules.Controls.Add(Me.SBRules)
        Me.PRules.Controls.Add(Me.PRules1)
        Me.PRules.Controls.Add(Me.PRules2)
        Me.PRules.Location = New System.Drawing.Point(516, 483)
        Me.PRules.Name = "PRules"
        Me.PRules.Size = New System.Drawing.Size(636, 184)
        Me.PRules.TabIndex = 102
        Me.PRules.Visible = False
        '
        'SBRules
        '
        Me.SBRules.Dock = System.Windows.Forms.DockStyle.Right
        Me.SBRules.Location = New System.Drawing.Point(617, 0)
        Me.SBRules.Maximum = 20
        Me.SBRules.Minimum = 1
        Me.SBRules.Name = "SBRules"
        Me.SBRules.Size = New System.Drawing.Size(17, 182)
        Me.SBRules.SmallChange = 10
        Me.SBRules.TabIndex = 102
        Me.SBRules.Value = 1
        '
        'PRules1
        '
        Me.PRules1.Controls.Add(Me.P1)
        Me.PRules1.Controls.Add(Me.P5)
        Me.PRules1.Controls.Add(Me.P3)
        Me.PRules1.Controls.Add(Me.P4)
        Me.PRules1.Controls.Add(Me.P2)
        Me.PRules1.Location = New System.Drawing.Point(5, 5)
        Me.PRules1.Name = "PRules1"
        Me.PRules1.Size = New System.Drawing.Size(609, 172)
        Me.PRules1.TabIndex = 104
        '
        'PRules2
        '
        Me.PRules2.Controls.Add(Me.P6)
        Me.PRules2.Controls.Add(Me.P7)
        Me.PRules2.Controls.Add(Me.P8)
        Me.PRules2.Controls.Add(Me.P10)
        Me.PRules2.Controls.Add(Me.P9)
        Me.PRules2.Location = New System.Drawing.Point(6, 5)
        Me.PRules2.Name = "PRules2"
        Me.PRules2.Size = New System.Drawing.Size(609, 171)
        Me.PRules2.TabIndex = 103
        Me.PRules2.Visible = False
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(32, 542)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(450, 121)
        Me.Label80.TabIndex = 105
        Me.Label80.Text = resources.GetString("Label80.Text")
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.Location = New System.Drawing.Point(36, 506)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(389, 36)
        Me.Label81.TabIndex = 104
        Me.Label81.Text = ""
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Navy
        Me.Label82.Location = New System.Drawing.Point(31, 489)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(123, 15)
        Me.Label82.TabIndex = 103
        Me.Label82.Text = ""
        '
        'lstRules
        '
        Me.lstRules.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lstRules.Font = New System.Drawing.Font("", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstRules.FullRowSelect = True
        Me.lstRules.GridLines = True
        Me.lstRules.Location = New System.Drawing.Point(532, 489)
        Me.lstRules.Name = "lstRules"
        Me.lstRules.Size = New System.Drawing.Size(620, 175)
        Me.lstRules.TabIndex = 112
        Me.lstRules.UseCompatibleStateImageBehavior = False
        Me.lstRules.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = ""
        Me.ColumnHeader1.Width = 79
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = ""
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 70
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 74
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 73
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 71
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = ""
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 117
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = ""
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 67
        '
        'GraphP
        '
        Me.GraphP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea2.AxisX.Interval = 1.0R
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisX.Maximum = 25.0R
        ChartArea2.AxisX.Minimum = 0.0R
        ChartArea2.AxisY.Interval = 20.0R
        ChartArea2.AxisY.IsLabelAutoFit = False
        ChartArea2.AxisY.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY.LabelStyle.Format = ""
        ChartArea2.AxisY.Maximum = 100.0R
        ChartArea2.AxisY.Minimum = 0.0R
        ChartArea2.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea2.AxisY2.Interval = 20.0R
        ChartArea2.AxisY2.IsLabelAutoFit = False
        ChartArea2.AxisY2.LabelStyle.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea2.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea2.AxisY2.LabelStyle.Format = ""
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
        ChartArea2.Name = ""
        Me.GraphP.ChartAreas.Add(ChartArea2)
        Me.GraphP.Location = New System.Drawing.Point(-43, 276)
        Me.GraphP.Name = "GraphP"
        Series19.BorderWidth = 2
        Series19.ChartArea = ""
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series19.Name = ""
        Series19.Points.Add(DataPoint2)
        Series20.ChartArea = ""
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series20.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series20.Name = "S1"
        Series21.ChartArea = ""
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series21.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series21.Name = "S2"
        Series22.ChartArea = ""
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series22.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series22.Name = "ET"
        Series23.ChartArea = ""
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series23.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series23.Name = "GasE"
        Series24.ChartArea = ""
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series24.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series24.Name = "FanE"
        Series25.ChartArea = ""
        Series25.Color = System.Drawing.Color.Maroon
        Series25.CustomProperties = ""
        Series25.Name = ""
        Series26.ChartArea = ""
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series26.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series26.Name = ""
        Series27.ChartArea = ""
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series27.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series27.Name = ""
        Series28.BorderWidth = 2
        Series28.ChartArea = ""
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series28.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Series28.Name = "DT"
        Series29.BorderWidth = 2
        Series29.ChartArea = ""
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series29.Color = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Series29.Name = "Du"
        Series30.BorderWidth = 2
        Series30.ChartArea = ""
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series30.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Series30.Name = "FT"
        Series31.ChartArea = ""
        Series31.Color = System.Drawing.Color.Maroon
        Series31.CustomProperties = ""
        Series31.LabelBorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series31.MarkerSize = 2
        Series31.Name = ""
        Series32.ChartArea = ""
        Series32.Color = System.Drawing.Color.Black
        Series32.CustomProperties = ""
        Series32.Name = ""
        Series33.ChartArea = ""
        Series33.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Series33.CustomProperties = ""
        Series33.Name = ""
        Me.GraphP.Series.Add(Series19)
        Me.GraphP.Series.Add(Series20)
        Me.GraphP.Series.Add(Series21)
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
        Me.GraphP.Size = New System.Drawing.Size(1431, 170)
        Me.GraphP.TabIndex = 113
        '
        'lblMultiRule
        '
        Me.lblMultiRule.AutoSize = True
        Me.lblMultiRule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMultiRule.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultiRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMultiRule.Location = New System.Drawing.Point(558, 453)
        Me.lblMultiRule.Name = "lblMultiRule"
        Me.lblMultiRule.Size = New System.Drawing.Size(192, 15)
        Me.lblMultiRule.TabIndex = 120
        Me.lblMultiRule.Text = ""
        '
        'LockMultiRule
        '
        Me.LockMultiRule.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LockMultiRule.Image = CType(resources.GetObject("LockMultiRule.Image"), System.Drawing.Image)
        Me.LockMultiRule.Location = New System.Drawing.Point(527, 445)
        Me.LockMultiRule.Name = "LockMultiRule"
        Me.LockMultiRule.Size = New System.Drawing.Size(28, 28)
        Me.LockMultiRule.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LockMultiRule.TabIndex = 119
        Me.LockMultiRule.TabStop = False
        Me.LockMultiRule.Visible = False
        '
        'cmdRemoveRule
        '
        Me.cmdRemoveRule.BackColor = System.Drawing.Color.White
        Me.cmdRemoveRule.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdRemoveRule.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRemoveRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdRemoveRule.Location = New System.Drawing.Point(1057, 454)
        Me.cmdRemoveRule.Name = "cmdRemoveRule"
        Me.cmdRemoveRule.ShowTextEffects = False
        Me.cmdRemoveRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdRemoveRule.TabIndex = 110
        Me.cmdRemoveRule.Text = ""
        Me.cmdRemoveRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdEditRule
        '
        Me.cmdEditRule.BackColor = System.Drawing.Color.White
        Me.cmdEditRule.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdEditRule.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEditRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdEditRule.Location = New System.Drawing.Point(956, 454)
        Me.cmdEditRule.Name = "cmdEditRule"
        Me.cmdEditRule.ShowTextEffects = False
        Me.cmdEditRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdEditRule.TabIndex = 109
        Me.cmdEditRule.Text = ""
        Me.cmdEditRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdAddRule
        '
        Me.cmdAddRule.BackColor = System.Drawing.Color.White
        Me.cmdAddRule.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdAddRule.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAddRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.cmdAddRule.Location = New System.Drawing.Point(855, 454)
        Me.cmdAddRule.Name = "cmdAddRule"
        Me.cmdAddRule.ShowTextEffects = False
        Me.cmdAddRule.Size = New System.Drawing.Size(95, 25)
        Me.cmdAddRule.TabIndex = 108
        Me.cmdAddRule.Text = ""
        Me.cmdAddRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        '
        'cmdRunProfile
        '
        Me.cmdRunProfile.BackColor = System.Drawing.Color.White
        Me.cmdRunProfile.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdRunProfile.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRunProfile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdRunProfile.Location = New System.Drawing.Point(1158, 528)
        Me.cmdRunProfile.Name = "cmdRunProfile"
        Me.cmdRunProfile.Size = New System.Drawing.Size(120, 41)
        Me.cmdRunProfile.TabIndex = 94
        Me.cmdRunProfile.Text = ""
        Me.cmdRunProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdClose.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClose.Location = New System.Drawing.Point(1158, 619)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(120, 41)
        Me.cmdClose.TabIndex = 88
        Me.cmdClose.Text = ""
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdSavetoProfile
        '
        Me.cmdSavetoProfile.BackColor = System.Drawing.Color.White
        Me.cmdSavetoProfile.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdSavetoProfile.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSavetoProfile.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdSavetoProfile.Location = New System.Drawing.Point(1158, 574)
        Me.cmdSavetoProfile.Name = "cmdSavetoProfile"
        Me.cmdSavetoProfile.Size = New System.Drawing.Size(120, 41)
        Me.cmdSavetoProfile.TabIndex = 87
        Me.cmdSavetoProfile.Text = ""
        Me.cmdSavetoProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdApply
        '
        Me.cmdApply.BackColor = System.Drawing.Color.White
        Me.cmdApply.ButtonTheme = CType(1, CButton.CButton.Themes)
        Me.cmdApply.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdApply.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdApply.Location = New System.Drawing.Point(1158, 483)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(120, 41)
        Me.cmdApply.TabIndex = 82
        Me.cmdApply.Text = ""
        Me.cmdApply.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'frmProfileAdvance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1295, 669)
        Me.Controls.Add(Me.PRules)
        Me.Controls.Add(Me.lblMultiRule)
        Me.Controls.Add(Me.LockMultiRule)
        Me.Controls.Add(Me.GraphP)
        Me.Controls.Add(Me.lstRules)
        Me.Controls.Add(Me.cmdRemoveRule)
        Me.Controls.Add(Me.cmdEditRule)
        Me.Controls.Add(Me.cmdAddRule)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.cmdRunProfile)
        Me.Controls.Add(Me.lblCurrentAmbients)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSavetoProfile)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.lblProfAmbients)
        Me.Controls.Add(Me.Graph)
        Me.Font = New System.Drawing.Font("", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProfileAdvance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.Graph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P4.ResumeLayout(False)
        Me.P4.PerformLayout()
        CType(Me.inst4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3.ResumeLayout(False)
        Me.P3.PerformLayout()
        CType(Me.inst3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P2.ResumeLayout(False)
        Me.P2.PerformLayout()
        CType(Me.inst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.inst1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P5.ResumeLayout(False)
        Me.P5.PerformLayout()
        CType(Me.inst5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P10.ResumeLayout(False)
        Me.P10.PerformLayout()
        CType(Me.inst10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P9.ResumeLayout(False)
        Me.P9.PerformLayout()
        CType(Me.inst9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P8.ResumeLayout(False)
        Me.P8.PerformLayout()
        CType(Me.inst8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P7.ResumeLayout(False)
        Me.P7.PerformLayout()
        CType(Me.inst7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P6.ResumeLayout(False)
        Me.P6.PerformLayout()
        CType(Me.inst6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.max6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fan6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gas6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.min6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PRules.ResumeLayout(False)
        Me.PRules1.ResumeLayout(False)
        Me.PRules2.ResumeLayout(False)
        CType(Me.GraphP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LockMultiRule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Graph As System.Windows.Forms.DataVisualization.Charting.Chart

    Friend WithEvents lblProfAmbients As System.Windows.Forms.Label
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents inst4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents fan4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents gas4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents min4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents inst3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents fan3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gas3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents min3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents P2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents inst2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents fan2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents gas2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents min2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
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
    Friend WithEvents lblCurrentAmbients As System.Windows.Forms.Label
    Friend WithEvents P5 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents inst5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents fan5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents gas5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents min5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents P10 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents inst10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents fan10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents gas10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents min10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents P9 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents inst9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents fan9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents gas9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents min9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents P8 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents inst8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents fan8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents gas8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents min8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents inst7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents fan7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents gas7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents min7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents inst6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents fan6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents gas6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents min6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents PRules As System.Windows.Forms.Panel
    Friend WithEvents SBRules As VScrollBar
    Friend WithEvents PRules1 As System.Windows.Forms.Panel

    Friend WithEvents PRules2 As System.Windows.Forms.Panel
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents lstRules As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GraphP As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblMultiRule As System.Windows.Forms.Label
    Friend WithEvents LockMultiRule As System.Windows.Forms.PictureBox
    Friend WithEvents cmdRemoveRule As CButton.CButton
    Friend WithEvents cmdEditRule As CButton.CButton
    Friend WithEvents cmdAddRule As CButton.CButton
    Friend WithEvents cmdRunProfile As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdSavetoProfile As CButton.CButton
    Friend WithEvents cmdApply As CButton.CButton
End Class
