<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph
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
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series34 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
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
        Dim Series46 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series47 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series48 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series49 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series50 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series51 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series52 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series53 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series54 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series55 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series56 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series57 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series58 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph))
        Me.graphBCPM = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblCurrentPlotPoint = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.lblRoRYNeg = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.lblRoRYPlus = New System.Windows.Forms.Label()
        Me.tbRoRYPlus = New System.Windows.Forms.TrackBar()
        Me.tbRoRyNeg = New System.Windows.Forms.TrackBar()
        Me.chkFlue1 = New System.Windows.Forms.CheckBox()
        Me.chkFlue = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkExht = New System.Windows.Forms.CheckBox()
        Me.chkExht1 = New System.Windows.Forms.CheckBox()
        Me.chkBean = New System.Windows.Forms.CheckBox()
        Me.chkBean1 = New System.Windows.Forms.CheckBox()
        Me.chkDrum = New System.Windows.Forms.CheckBox()
        Me.chkDrum1 = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.tbSensitivity = New System.Windows.Forms.TrackBar()
        Me.lblSens = New System.Windows.Forms.Label()
        Me.lblSensitivity = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblDrumCompare = New System.Windows.Forms.Label()
        Me.lblDrumCurrent = New System.Windows.Forms.Label()
        Me.lblBeanCompare = New System.Windows.Forms.Label()
        Me.lblBeanCurrent = New System.Windows.Forms.Label()
        Me.lblExhtCompare = New System.Windows.Forms.Label()
        Me.lblExhtCurrent = New System.Windows.Forms.Label()
        Me.lblFlueCompare = New System.Windows.Forms.Label()
        Me.lblFlueCurrent = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCurrDrum = New System.Windows.Forms.Label()
        Me.lblCurrBean = New System.Windows.Forms.Label()
        Me.lblCurrExht = New System.Windows.Forms.Label()
        Me.lblCurrFlue = New System.Windows.Forms.Label()
        Me.cmdClose = New CButton.CButton()
        CType(Me.graphBCPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRoRYPlus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbRoRyNeg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.tbSensitivity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'graphBCPM
        '
        Me.graphBCPM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ChartArea5.AxisX.Crossing = -1.7976931348623157E+308R
        ChartArea5.AxisX.Interval = 1.0R
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelStyle.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisX.Maximum = 25.0R
        ChartArea5.AxisX.MaximumAutoSize = 100.0!
        ChartArea5.AxisX.Minimum = 0.0R
        ChartArea5.AxisX.Title = "Time (Minutes)"
        ChartArea5.AxisX2.Crossing = 1.7976931348623157E+308R
        ChartArea5.AxisX2.Title = "Test"
        ChartArea5.AxisY.Interval = 10.0R
        ChartArea5.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea5.AxisY.IsLabelAutoFit = False
        ChartArea5.AxisY.IsStartedFromZero = False
        ChartArea5.AxisY.LabelStyle.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ChartArea5.AxisY.LabelStyle.Format = "F0"
        ChartArea5.AxisY.Maximum = 40.0R
        ChartArea5.AxisY.Minimum = -40.0R
        ChartArea5.AxisY2.Title = "Test"
        ChartArea5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        ChartArea5.Name = "ChartArea1"
        Me.graphBCPM.ChartAreas.Add(ChartArea5)
        Me.graphBCPM.Location = New System.Drawing.Point(-57, 60)
        Me.graphBCPM.Name = "graphBCPM"
        Me.graphBCPM.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Pastel
        Series34.ChartArea = "ChartArea1"
        Series34.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series34.Name = "Profile"
        DataPoint1.BackSecondaryColor = System.Drawing.Color.White
        DataPoint1.BorderColor = System.Drawing.Color.White
        DataPoint1.BorderWidth = 0
        Series34.Points.Add(DataPoint1)
        Series35.ChartArea = "ChartArea1"
        Series35.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series35.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series35.Name = "BeanDelta"
        Series35.YValuesPerPoint = 2
        Series36.BackSecondaryColor = System.Drawing.Color.White
        Series36.ChartArea = "ChartArea1"
        Series36.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series36.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series36.Name = "DrumDelta"
        Series36.YValuesPerPoint = 2
        Series37.ChartArea = "ChartArea1"
        Series37.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series37.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series37.Name = "ExhtDelta"
        Series37.YValuesPerPoint = 2
        Series38.ChartArea = "ChartArea1"
        Series38.Color = System.Drawing.Color.Maroon
        Series38.CustomProperties = "DrawingStyle=Default"
        Series38.Name = "Delta"
        Series38.YValuesPerPoint = 2
        Series39.ChartArea = "ChartArea1"
        Series39.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Area
        Series39.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Series39.Name = "FlueDelta"
        Series39.YValuesPerPoint = 2
        Series40.BorderWidth = 2
        Series40.ChartArea = "ChartArea1"
        Series40.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series40.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Series40.Name = "BeanCompare"
        Series40.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Double]
        Series40.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series41.BorderWidth = 2
        Series41.ChartArea = "ChartArea1"
        Series41.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series41.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series41.LabelBorderWidth = 2
        Series41.LabelForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series41.Name = "BeanTemp"
        Series42.ChartArea = "ChartArea1"
        Series42.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series42.Color = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series42.Name = "BeanTrend"
        Series43.BorderWidth = 2
        Series43.ChartArea = "ChartArea1"
        Series43.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series43.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(162, Byte), Integer))
        Series43.Name = "BeanDry"
        Series44.ChartArea = "ChartArea1"
        Series44.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series44.Color = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Series44.Name = "DrumTemp"
        Series45.ChartArea = "ChartArea1"
        Series45.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series45.Color = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Series45.Name = "DrumCompare"
        Series46.ChartArea = "ChartArea1"
        Series46.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series46.Color = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Series46.Name = "DrumRoR"
        Series46.YValuesPerPoint = 4
        Series47.ChartArea = "ChartArea1"
        Series47.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series47.Color = System.Drawing.Color.Cyan
        Series47.Name = "BeanRoR"
        Series47.YValuesPerPoint = 4
        Series48.ChartArea = "ChartArea1"
        Series48.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series48.Color = System.Drawing.Color.Red
        Series48.Name = "ExhtTemp"
        Series48.YValuesPerPoint = 4
        Series49.ChartArea = "ChartArea1"
        Series49.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series49.Color = System.Drawing.Color.Red
        Series49.Name = "ExhtCompare"
        Series49.YValuesPerPoint = 4
        Series50.ChartArea = "ChartArea1"
        Series50.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series50.Color = System.Drawing.Color.Red
        Series50.Name = "ExhtRoR"
        Series50.YValuesPerPoint = 4
        Series51.ChartArea = "ChartArea1"
        Series51.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series51.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series51.Name = "ExhtDry"
        Series52.ChartArea = "ChartArea1"
        Series52.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series52.Color = System.Drawing.Color.LimeGreen
        Series52.Name = "FlueTemp"
        Series53.ChartArea = "ChartArea1"
        Series53.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series53.Color = System.Drawing.Color.LimeGreen
        Series53.Name = "FlueCompare"
        Series54.ChartArea = "ChartArea1"
        Series54.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series54.Color = System.Drawing.Color.LimeGreen
        Series54.Name = "FlueDry"
        Series55.ChartArea = "ChartArea1"
        Series55.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series55.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Series55.Name = "BeanCompareDelta"
        Series56.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        Series56.ChartArea = "ChartArea1"
        Series56.CustomProperties = "DrawingStyle=Default"
        Series56.Name = "DeltaCompare"
        Series56.YValuesPerPoint = 2
        Series57.ChartArea = "ChartArea1"
        Series57.Name = "FillBTChart2"
        Series58.ChartArea = "ChartArea1"
        Series58.Name = "FillETChart2"
        Me.graphBCPM.Series.Add(Series34)
        Me.graphBCPM.Series.Add(Series35)
        Me.graphBCPM.Series.Add(Series36)
        Me.graphBCPM.Series.Add(Series37)
        Me.graphBCPM.Series.Add(Series38)
        Me.graphBCPM.Series.Add(Series39)
        Me.graphBCPM.Series.Add(Series40)
        Me.graphBCPM.Series.Add(Series41)
        Me.graphBCPM.Series.Add(Series42)
        Me.graphBCPM.Series.Add(Series43)
        Me.graphBCPM.Series.Add(Series44)
        Me.graphBCPM.Series.Add(Series45)
        Me.graphBCPM.Series.Add(Series46)
        Me.graphBCPM.Series.Add(Series47)
        Me.graphBCPM.Series.Add(Series48)
        Me.graphBCPM.Series.Add(Series49)
        Me.graphBCPM.Series.Add(Series50)
        Me.graphBCPM.Series.Add(Series51)
        Me.graphBCPM.Series.Add(Series52)
        Me.graphBCPM.Series.Add(Series53)
        Me.graphBCPM.Series.Add(Series54)
        Me.graphBCPM.Series.Add(Series55)
        Me.graphBCPM.Series.Add(Series56)
        Me.graphBCPM.Series.Add(Series57)
        Me.graphBCPM.Series.Add(Series58)
        Me.graphBCPM.Size = New System.Drawing.Size(1380, 596)
        Me.graphBCPM.TabIndex = 91
        '
        'lblCurrentPlotPoint
        '
        Me.lblCurrentPlotPoint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCurrentPlotPoint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentPlotPoint.Location = New System.Drawing.Point(741, 616)
        Me.lblCurrentPlotPoint.Name = "lblCurrentPlotPoint"
        Me.lblCurrentPlotPoint.Size = New System.Drawing.Size(390, 22)
        Me.lblCurrentPlotPoint.TabIndex = 92
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label79.Location = New System.Drawing.Point(4, 27)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(126, 15)
        Me.Label79.TabIndex = 101
        Me.Label79.Text = "Rate of Fall Range :"
        '
        'lblRoRYNeg
        '
        Me.lblRoRYNeg.AutoSize = True
        Me.lblRoRYNeg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRYNeg.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRoRYNeg.Location = New System.Drawing.Point(351, 26)
        Me.lblRoRYNeg.Name = "lblRoRYNeg"
        Me.lblRoRYNeg.Size = New System.Drawing.Size(38, 16)
        Me.lblRoRYNeg.TabIndex = 100
        Me.lblRoRYNeg.Text = "-20#"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label84.Location = New System.Drawing.Point(9, 4)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(122, 15)
        Me.Label84.TabIndex = 98
        Me.Label84.Text = "Rate of Rise Range :"
        '
        'lblRoRYPlus
        '
        Me.lblRoRYPlus.AutoSize = True
        Me.lblRoRYPlus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoRYPlus.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblRoRYPlus.Location = New System.Drawing.Point(350, 3)
        Me.lblRoRYPlus.Name = "lblRoRYPlus"
        Me.lblRoRYPlus.Size = New System.Drawing.Size(42, 16)
        Me.lblRoRYPlus.TabIndex = 97
        Me.lblRoRYPlus.Text = "+27#"
        '
        'tbRoRYPlus
        '
        Me.tbRoRYPlus.Location = New System.Drawing.Point(129, 3)
        Me.tbRoRYPlus.Maximum = 60
        Me.tbRoRYPlus.Minimum = 10
        Me.tbRoRYPlus.Name = "tbRoRYPlus"
        Me.tbRoRYPlus.Size = New System.Drawing.Size(225, 45)
        Me.tbRoRYPlus.TabIndex = 96
        Me.tbRoRYPlus.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbRoRYPlus.Value = 27
        '
        'tbRoRyNeg
        '
        Me.tbRoRyNeg.Location = New System.Drawing.Point(129, 26)
        Me.tbRoRyNeg.Maximum = 60
        Me.tbRoRyNeg.Name = "tbRoRyNeg"
        Me.tbRoRyNeg.Size = New System.Drawing.Size(225, 45)
        Me.tbRoRyNeg.TabIndex = 99
        Me.tbRoRyNeg.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbRoRyNeg.Value = 20
        '
        'chkFlue1
        '
        Me.chkFlue1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFlue1.BackColor = System.Drawing.Color.ForestGreen
        Me.chkFlue1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlue1.ForeColor = System.Drawing.Color.White
        Me.chkFlue1.Location = New System.Drawing.Point(1063, 43)
        Me.chkFlue1.Name = "chkFlue1"
        Me.chkFlue1.Size = New System.Drawing.Size(90, 22)
        Me.chkFlue1.TabIndex = 103
        Me.chkFlue1.Text = "Compare"
        Me.chkFlue1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFlue1.UseVisualStyleBackColor = False
        Me.chkFlue1.Visible = False
        '
        'chkFlue
        '
        Me.chkFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFlue.BackColor = System.Drawing.Color.ForestGreen
        Me.chkFlue.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFlue.ForeColor = System.Drawing.Color.White
        Me.chkFlue.Location = New System.Drawing.Point(1063, 19)
        Me.chkFlue.Name = "chkFlue"
        Me.chkFlue.Size = New System.Drawing.Size(90, 22)
        Me.chkFlue.TabIndex = 104
        Me.chkFlue.Text = "Hide"
        Me.chkFlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFlue.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(449, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 14)
        Me.Label1.TabIndex = 105
        '
        'chkExht
        '
        Me.chkExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkExht.BackColor = System.Drawing.Color.Red
        Me.chkExht.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExht.ForeColor = System.Drawing.Color.White
        Me.chkExht.Location = New System.Drawing.Point(841, 19)
        Me.chkExht.Name = "chkExht"
        Me.chkExht.Size = New System.Drawing.Size(90, 22)
        Me.chkExht.TabIndex = 107
        Me.chkExht.Text = "Hide"
        Me.chkExht.UseVisualStyleBackColor = False
        '
        'chkExht1
        '
        Me.chkExht1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkExht1.BackColor = System.Drawing.Color.Red
        Me.chkExht1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExht1.ForeColor = System.Drawing.Color.White
        Me.chkExht1.Location = New System.Drawing.Point(841, 43)
        Me.chkExht1.Name = "chkExht1"
        Me.chkExht1.Size = New System.Drawing.Size(90, 22)
        Me.chkExht1.TabIndex = 106
        Me.chkExht1.Text = "Compare"
        Me.chkExht1.UseVisualStyleBackColor = False
        Me.chkExht1.Visible = False
        '
        'chkBean
        '
        Me.chkBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBean.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkBean.Checked = True
        Me.chkBean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBean.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBean.ForeColor = System.Drawing.Color.White
        Me.chkBean.Location = New System.Drawing.Point(619, 19)
        Me.chkBean.Name = "chkBean"
        Me.chkBean.Size = New System.Drawing.Size(90, 22)
        Me.chkBean.TabIndex = 109
        Me.chkBean.Text = "Hide"
        Me.chkBean.UseVisualStyleBackColor = False
        '
        'chkBean1
        '
        Me.chkBean1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBean1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkBean1.Checked = True
        Me.chkBean1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBean1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBean1.ForeColor = System.Drawing.Color.White
        Me.chkBean1.Location = New System.Drawing.Point(619, 43)
        Me.chkBean1.Name = "chkBean1"
        Me.chkBean1.Size = New System.Drawing.Size(90, 22)
        Me.chkBean1.TabIndex = 108
        Me.chkBean1.Text = "Compare"
        Me.chkBean1.UseVisualStyleBackColor = False
        Me.chkBean1.Visible = False
        '
        'chkDrum
        '
        Me.chkDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.chkDrum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDrum.ForeColor = System.Drawing.Color.White
        Me.chkDrum.Location = New System.Drawing.Point(397, 19)
        Me.chkDrum.Name = "chkDrum"
        Me.chkDrum.Size = New System.Drawing.Size(90, 22)
        Me.chkDrum.TabIndex = 111
        Me.chkDrum.Text = "Hide"
        Me.chkDrum.UseVisualStyleBackColor = False
        '
        'chkDrum1
        '
        Me.chkDrum1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkDrum1.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.chkDrum1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDrum1.ForeColor = System.Drawing.Color.White
        Me.chkDrum1.Location = New System.Drawing.Point(397, 43)
        Me.chkDrum1.Name = "chkDrum1"
        Me.chkDrum1.Size = New System.Drawing.Size(90, 22)
        Me.chkDrum1.TabIndex = 110
        Me.chkDrum1.Text = "Compare"
        Me.chkDrum1.UseVisualStyleBackColor = False
        Me.chkDrum1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.SlateGray
        Me.Panel1.Controls.Add(Me.tbSensitivity)
        Me.Panel1.Controls.Add(Me.lblSens)
        Me.Panel1.Controls.Add(Me.lblSensitivity)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.lblDrumCompare)
        Me.Panel1.Controls.Add(Me.lblDrumCurrent)
        Me.Panel1.Controls.Add(Me.lblBeanCompare)
        Me.Panel1.Controls.Add(Me.lblBeanCurrent)
        Me.Panel1.Controls.Add(Me.lblExhtCompare)
        Me.Panel1.Controls.Add(Me.lblExhtCurrent)
        Me.Panel1.Controls.Add(Me.lblFlueCompare)
        Me.Panel1.Controls.Add(Me.lblFlueCurrent)
        Me.Panel1.Controls.Add(Me.chkExht1)
        Me.Panel1.Controls.Add(Me.chkDrum1)
        Me.Panel1.Controls.Add(Me.chkBean1)
        Me.Panel1.Controls.Add(Me.chkFlue1)
        Me.Panel1.Controls.Add(Me.chkDrum)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.chkBean)
        Me.Panel1.Controls.Add(Me.chkExht)
        Me.Panel1.Controls.Add(Me.chkFlue)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.tbRoRyNeg)
        Me.Panel1.Controls.Add(Me.tbRoRYPlus)
        Me.Panel1.Controls.Add(Me.Label84)
        Me.Panel1.Controls.Add(Me.lblRoRYPlus)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.lblRoRYNeg)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1284, 72)
        Me.Panel1.TabIndex = 112
        '
        'tbSensitivity
        '
        Me.tbSensitivity.LargeChange = 1
        Me.tbSensitivity.Location = New System.Drawing.Point(129, 49)
        Me.tbSensitivity.Maximum = 5
        Me.tbSensitivity.Minimum = 1
        Me.tbSensitivity.Name = "tbSensitivity"
        Me.tbSensitivity.Size = New System.Drawing.Size(225, 45)
        Me.tbSensitivity.TabIndex = 131
        Me.tbSensitivity.TickStyle = System.Windows.Forms.TickStyle.None
        Me.tbSensitivity.Value = 5
        Me.tbSensitivity.Visible = False
        '
        'lblSens
        '
        Me.lblSens.AutoSize = True
        Me.lblSens.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSens.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSens.Location = New System.Drawing.Point(61, 50)
        Me.lblSens.Name = "lblSens"
        Me.lblSens.Size = New System.Drawing.Size(68, 15)
        Me.lblSens.TabIndex = 133
        Me.lblSens.Text = "Sensitivity :"
        Me.lblSens.Visible = False
        '
        'lblSensitivity
        '
        Me.lblSensitivity.AutoSize = True
        Me.lblSensitivity.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSensitivity.ForeColor = System.Drawing.Color.MidnightBlue
        Me.lblSensitivity.Location = New System.Drawing.Point(351, 49)
        Me.lblSensitivity.Name = "lblSensitivity"
        Me.lblSensitivity.Size = New System.Drawing.Size(15, 16)
        Me.lblSensitivity.TabIndex = 132
        Me.lblSensitivity.Text = "5"
        Me.lblSensitivity.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1206, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 14)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Current (+)"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(1059, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 14)
        Me.Label17.TabIndex = 129
        Me.Label17.Text = "Flue"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(984, 5)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 14)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Current (+)"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(838, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 14)
        Me.Label16.TabIndex = 127
        Me.Label16.Text = "Exhaust"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(763, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 14)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "Current (+)"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(617, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 14)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "Bean"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(541, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 14)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "Current (+)"
        '
        'lblDrumCompare
        '
        Me.lblDrumCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrumCompare.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lblDrumCompare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrumCompare.ForeColor = System.Drawing.Color.White
        Me.lblDrumCompare.Location = New System.Drawing.Point(488, 43)
        Me.lblDrumCompare.Name = "lblDrumCompare"
        Me.lblDrumCompare.Size = New System.Drawing.Size(128, 22)
        Me.lblDrumCompare.TabIndex = 123
        Me.lblDrumCompare.Text = "Null"
        Me.lblDrumCompare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDrumCompare.Visible = False
        '
        'lblDrumCurrent
        '
        Me.lblDrumCurrent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDrumCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lblDrumCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDrumCurrent.ForeColor = System.Drawing.Color.White
        Me.lblDrumCurrent.Location = New System.Drawing.Point(488, 19)
        Me.lblDrumCurrent.Name = "lblDrumCurrent"
        Me.lblDrumCurrent.Size = New System.Drawing.Size(128, 22)
        Me.lblDrumCurrent.TabIndex = 122
        Me.lblDrumCurrent.Text = "0"
        Me.lblDrumCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBeanCompare
        '
        Me.lblBeanCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBeanCompare.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBeanCompare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeanCompare.ForeColor = System.Drawing.Color.White
        Me.lblBeanCompare.Location = New System.Drawing.Point(710, 43)
        Me.lblBeanCompare.Name = "lblBeanCompare"
        Me.lblBeanCompare.Size = New System.Drawing.Size(128, 22)
        Me.lblBeanCompare.TabIndex = 121
        Me.lblBeanCompare.Text = "Null"
        Me.lblBeanCompare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBeanCompare.Visible = False
        '
        'lblBeanCurrent
        '
        Me.lblBeanCurrent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBeanCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblBeanCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeanCurrent.ForeColor = System.Drawing.Color.White
        Me.lblBeanCurrent.Location = New System.Drawing.Point(710, 19)
        Me.lblBeanCurrent.Name = "lblBeanCurrent"
        Me.lblBeanCurrent.Size = New System.Drawing.Size(128, 22)
        Me.lblBeanCurrent.TabIndex = 120
        Me.lblBeanCurrent.Text = "0"
        Me.lblBeanCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblExhtCompare
        '
        Me.lblExhtCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExhtCompare.BackColor = System.Drawing.Color.Red
        Me.lblExhtCompare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhtCompare.ForeColor = System.Drawing.Color.White
        Me.lblExhtCompare.Location = New System.Drawing.Point(932, 43)
        Me.lblExhtCompare.Name = "lblExhtCompare"
        Me.lblExhtCompare.Size = New System.Drawing.Size(128, 22)
        Me.lblExhtCompare.TabIndex = 119
        Me.lblExhtCompare.Text = "Null"
        Me.lblExhtCompare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExhtCompare.Visible = False
        '
        'lblExhtCurrent
        '
        Me.lblExhtCurrent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExhtCurrent.BackColor = System.Drawing.Color.Red
        Me.lblExhtCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhtCurrent.ForeColor = System.Drawing.Color.White
        Me.lblExhtCurrent.Location = New System.Drawing.Point(932, 19)
        Me.lblExhtCurrent.Name = "lblExhtCurrent"
        Me.lblExhtCurrent.Size = New System.Drawing.Size(128, 22)
        Me.lblExhtCurrent.TabIndex = 118
        Me.lblExhtCurrent.Text = "0"
        Me.lblExhtCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFlueCompare
        '
        Me.lblFlueCompare.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFlueCompare.BackColor = System.Drawing.Color.ForestGreen
        Me.lblFlueCompare.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlueCompare.ForeColor = System.Drawing.Color.White
        Me.lblFlueCompare.Location = New System.Drawing.Point(1154, 43)
        Me.lblFlueCompare.Name = "lblFlueCompare"
        Me.lblFlueCompare.Size = New System.Drawing.Size(128, 22)
        Me.lblFlueCompare.TabIndex = 117
        Me.lblFlueCompare.Text = "Null"
        Me.lblFlueCompare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFlueCompare.Visible = False
        '
        'lblFlueCurrent
        '
        Me.lblFlueCurrent.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFlueCurrent.BackColor = System.Drawing.Color.ForestGreen
        Me.lblFlueCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFlueCurrent.ForeColor = System.Drawing.Color.White
        Me.lblFlueCurrent.Location = New System.Drawing.Point(1154, 19)
        Me.lblFlueCurrent.Name = "lblFlueCurrent"
        Me.lblFlueCurrent.Size = New System.Drawing.Size(128, 22)
        Me.lblFlueCurrent.TabIndex = 116
        Me.lblFlueCurrent.Text = "0"
        Me.lblFlueCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(395, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 14)
        Me.Label3.TabIndex = 113
        Me.Label3.Text = "Drum"
        '
        'lblCurrDrum
        '
        Me.lblCurrDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCurrDrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lblCurrDrum.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrDrum.ForeColor = System.Drawing.Color.White
        Me.lblCurrDrum.Location = New System.Drawing.Point(44, 621)
        Me.lblCurrDrum.Name = "lblCurrDrum"
        Me.lblCurrDrum.Size = New System.Drawing.Size(128, 30)
        Me.lblCurrDrum.TabIndex = 126
        Me.lblCurrDrum.Text = "---"
        Me.lblCurrDrum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrBean
        '
        Me.lblCurrBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCurrBean.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblCurrBean.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrBean.ForeColor = System.Drawing.Color.White
        Me.lblCurrBean.Location = New System.Drawing.Point(178, 621)
        Me.lblCurrBean.Name = "lblCurrBean"
        Me.lblCurrBean.Size = New System.Drawing.Size(128, 30)
        Me.lblCurrBean.TabIndex = 125
        Me.lblCurrBean.Text = "---"
        Me.lblCurrBean.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrExht
        '
        Me.lblCurrExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCurrExht.BackColor = System.Drawing.Color.Red
        Me.lblCurrExht.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrExht.ForeColor = System.Drawing.Color.White
        Me.lblCurrExht.Location = New System.Drawing.Point(312, 621)
        Me.lblCurrExht.Name = "lblCurrExht"
        Me.lblCurrExht.Size = New System.Drawing.Size(128, 30)
        Me.lblCurrExht.TabIndex = 124
        Me.lblCurrExht.Text = "---"
        Me.lblCurrExht.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrFlue
        '
        Me.lblCurrFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCurrFlue.BackColor = System.Drawing.Color.LimeGreen
        Me.lblCurrFlue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrFlue.ForeColor = System.Drawing.Color.White
        Me.lblCurrFlue.Location = New System.Drawing.Point(446, 621)
        Me.lblCurrFlue.Name = "lblCurrFlue"
        Me.lblCurrFlue.Size = New System.Drawing.Size(128, 30)
        Me.lblCurrFlue.TabIndex = 123
        Me.lblCurrFlue.Text = "---"
        Me.lblCurrFlue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.BlueTheme
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClose.Location = New System.Drawing.Point(1162, 616)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(118, 38)
        Me.cmdClose.TabIndex = 90
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'frmGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1284, 661)
        Me.Controls.Add(Me.lblCurrDrum)
        Me.Controls.Add(Me.lblCurrBean)
        Me.Controls.Add(Me.lblCurrExht)
        Me.Controls.Add(Me.lblCurrFlue)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblCurrentPlotPoint)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.graphBCPM)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1300, 700)
        Me.Name = "frmGraph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Running Graph"
        CType(Me.graphBCPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRoRYPlus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbRoRyNeg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.tbSensitivity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents graphBCPM As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrentPlotPoint As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents lblRoRYNeg As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents lblRoRYPlus As System.Windows.Forms.Label
    Friend WithEvents tbRoRYPlus As System.Windows.Forms.TrackBar
    Friend WithEvents tbRoRyNeg As System.Windows.Forms.TrackBar
    Friend WithEvents chkFlue1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFlue As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkExht As System.Windows.Forms.CheckBox
    Friend WithEvents chkExht1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBean As System.Windows.Forms.CheckBox
    Friend WithEvents chkBean1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkDrum As System.Windows.Forms.CheckBox
    Friend WithEvents chkDrum1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblDrumCompare As System.Windows.Forms.Label
    Friend WithEvents lblDrumCurrent As System.Windows.Forms.Label
    Friend WithEvents lblBeanCompare As System.Windows.Forms.Label
    Friend WithEvents lblBeanCurrent As System.Windows.Forms.Label
    Friend WithEvents lblExhtCompare As System.Windows.Forms.Label
    Friend WithEvents lblExhtCurrent As System.Windows.Forms.Label
    Friend WithEvents lblFlueCompare As System.Windows.Forms.Label
    Friend WithEvents lblFlueCurrent As System.Windows.Forms.Label
    Friend WithEvents tbSensitivity As System.Windows.Forms.TrackBar
    Friend WithEvents lblSens As System.Windows.Forms.Label
    Friend WithEvents lblSensitivity As System.Windows.Forms.Label
    Friend WithEvents lblCurrDrum As System.Windows.Forms.Label
    Friend WithEvents lblCurrBean As System.Windows.Forms.Label
    Friend WithEvents lblCurrExht As System.Windows.Forms.Label
    Friend WithEvents lblCurrFlue As System.Windows.Forms.Label
End Class
