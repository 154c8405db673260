Partial Class frmProfileComparer
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ChartArea16 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend15 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series15 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint13 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea17 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend16 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series16 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint14 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea11 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend12 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series12 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint10 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea12 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend13 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series13 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint11 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea13 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend14 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series14 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint12 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea7 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint7 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea8 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint8 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea10 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend11 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series11 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint9 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea6 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint6 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim ChartArea1 As Windows.Forms.DataVisualization.Charting.ChartArea = New Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As Windows.Forms.DataVisualization.Charting.Legend = New Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As Windows.Forms.DataVisualization.Charting.Series = New Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As Windows.Forms.DataVisualization.Charting.DataPoint = New Windows.Forms.DataVisualization.Charting.DataPoint(0R, 0R)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProfileComparer))
        Me.TCMain = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.cmdClear = New CButton.CButton()
        Me.LstProfiles = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmdRemove = New CButton.CButton()
        Me.cmdAddRule = New CButton.CButton()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotMixed = New System.Windows.Forms.Label()
        Me.opRoR = New System.Windows.Forms.CheckBox()
        Me.SCMain = New System.Windows.Forms.SplitContainer()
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
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotDrum = New System.Windows.Forms.Label()
        Me.chkZoomDrum = New System.Windows.Forms.CheckBox()
        Me.GraphDrum = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotBean = New System.Windows.Forms.Label()
        Me.chkZoomBean = New System.Windows.Forms.CheckBox()
        Me.GraphBean = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotExht = New System.Windows.Forms.Label()
        Me.chkZoomExht = New System.Windows.Forms.CheckBox()
        Me.GraphExhaust = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotFlue = New System.Windows.Forms.Label()
        Me.chkZoomFlue = New System.Windows.Forms.CheckBox()
        Me.GraphFlue = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotGas = New System.Windows.Forms.Label()
        Me.chkZoomGas = New System.Windows.Forms.CheckBox()
        Me.GraphGas = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotFan = New System.Windows.Forms.Label()
        Me.chkZoomFan = New System.Windows.Forms.CheckBox()
        Me.GraphFan = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotDrumSpeed = New System.Windows.Forms.Label()
        Me.chkZoomDrumSpeed = New System.Windows.Forms.CheckBox()
        Me.GraphDrumSpeed = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.lblCurrPlotRoR = New System.Windows.Forms.Label()
        Me.chkZoomRoR = New System.Windows.Forms.CheckBox()
        Me.GraphRoR = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblCurrentAmbients = New System.Windows.Forms.Label()
        Me.TCMain.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.TabPage10.SuspendLayout
        CType(Me.SCMain,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SCMain.Panel1.SuspendLayout
        Me.SCMain.Panel2.SuspendLayout
        Me.SCMain.SuspendLayout
        CType(Me.GraphMixed,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.GraphMixedP,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage2.SuspendLayout
        CType(Me.GraphDrum,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage3.SuspendLayout
        CType(Me.GraphBean,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage4.SuspendLayout
        CType(Me.GraphExhaust,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage7.SuspendLayout
        CType(Me.GraphFlue,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage5.SuspendLayout
        CType(Me.GraphGas,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage6.SuspendLayout
        CType(Me.GraphFan,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage8.SuspendLayout
        CType(Me.GraphDrumSpeed,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage9.SuspendLayout
        CType(Me.GraphRoR,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'TCMain
        '
        Me.TCMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.TCMain.Controls.Add(Me.TabPage1)
        Me.TCMain.Controls.Add(Me.TabPage10)
        Me.TCMain.Controls.Add(Me.TabPage2)
        Me.TCMain.Controls.Add(Me.TabPage3)
        Me.TCMain.Controls.Add(Me.TabPage4)
        Me.TCMain.Controls.Add(Me.TabPage7)
        Me.TCMain.Controls.Add(Me.TabPage5)
        Me.TCMain.Controls.Add(Me.TabPage6)
        Me.TCMain.Controls.Add(Me.TabPage8)
        Me.TCMain.Controls.Add(Me.TabPage9)
        Me.TCMain.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.TCMain.Location = New System.Drawing.Point(9, 27)
        Me.TCMain.Margin = New System.Windows.Forms.Padding(2)
        Me.TCMain.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((9354))
        Me.TCMain.SelectedIndex = 0
        Me.TCMain.Size = New System.Drawing.Size(1061, 553)
        Me.TCMain.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TCMain.TabIndex = 113
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lblLoading)
        Me.TabPage1.Controls.Add(Me.cmdClear)
        Me.TabPage1.Controls.Add(Me.LstProfiles)
        Me.TabPage1.Controls.Add(Me.cmdRemove)
        Me.TabPage1.Controls.Add(Me.cmdAddRule)
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 29)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15202))
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'lblLoading
        '
        Me.lblLoading.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLoading.BackColor = System.Drawing.Color.FromArgb(CType(CType(88,Byte),Integer), CType(CType(112,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lblLoading.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLoading.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.LightGray
        Me.lblLoading.Location = New System.Drawing.Point(338, 182)
        Me.lblLoading.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15306))
        Me.lblLoading.Size = New System.Drawing.Size(351, 195)
        Me.lblLoading.TabIndex = 115
        Me.lblLoading.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15330))
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.Visible = false
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.White
        Me.cmdClear.ButtonTheme = CButton.CButton.Themes.Colorful
        Me.cmdClear.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61,Byte),Integer), CType(CType(122,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cmdClear.Location = New System.Drawing.Point(704, 7)
        Me.cmdClear.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdClear.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6600))
        Me.cmdClear.ShowTextEffects = false
        Me.cmdClear.Size = New System.Drawing.Size(119, 33)
        Me.cmdClear.TabIndex = 114
        Me.cmdClear.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57088))
        Me.cmdClear.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        '
        'LstProfiles
        '
        Me.LstProfiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.LstProfiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.LstProfiles.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.LstProfiles.FullRowSelect = true
        Me.LstProfiles.GridLines = true
        Me.LstProfiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LstProfiles.Location = New System.Drawing.Point(6, 46)
        Me.LstProfiles.Margin = New System.Windows.Forms.Padding(2)
        Me.LstProfiles.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6176))
        Me.LstProfiles.Size = New System.Drawing.Size(1043, 473)
        Me.LstProfiles.TabIndex = 113
        Me.LstProfiles.UseCompatibleStateImageBehavior = false
        Me.LstProfiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3994))
        Me.ColumnHeader1.Width = 38
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((5840))
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((5812))
        Me.ColumnHeader3.Width = 172
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6202))
        Me.ColumnHeader4.Width = 81
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6214))
        Me.ColumnHeader5.Width = 77
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6238))
        Me.ColumnHeader6.Width = 70
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6260))
        Me.ColumnHeader7.Width = 76
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((6282))
        Me.ColumnHeader8.Width = 88
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57110))
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57128))
        '
        'cmdRemove
        '
        Me.cmdRemove.BackColor = System.Drawing.Color.White
        Me.cmdRemove.ButtonTheme = CButton.CButton.Themes.Colorful
        Me.cmdRemove.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.cmdRemove.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61,Byte),Integer), CType(CType(122,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cmdRemove.Location = New System.Drawing.Point(130, 7)
        Me.cmdRemove.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdRemove.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57146))
        Me.cmdRemove.ShowTextEffects = false
        Me.cmdRemove.Size = New System.Drawing.Size(119, 33)
        Me.cmdRemove.TabIndex = 112
        Me.cmdRemove.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57168))
        Me.cmdRemove.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        '
        'cmdAddRule
        '
        Me.cmdAddRule.BackColor = System.Drawing.Color.White
        Me.cmdAddRule.ButtonTheme = CButton.CButton.Themes.Colorful
        Me.cmdAddRule.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.cmdAddRule.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61,Byte),Integer), CType(CType(122,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.cmdAddRule.Location = New System.Drawing.Point(6, 7)
        Me.cmdAddRule.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAddRule.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((55394))
        Me.cmdAddRule.ShowTextEffects = false
        Me.cmdAddRule.Size = New System.Drawing.Size(119, 33)
        Me.cmdAddRule.TabIndex = 111
        Me.cmdAddRule.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57200))
        Me.cmdAddRule.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer), CType(CType(224,Byte),Integer))
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.lblCurrPlotMixed)
        Me.TabPage10.Controls.Add(Me.opRoR)
        Me.TabPage10.Controls.Add(Me.SCMain)
        Me.TabPage10.Controls.Add(Me.chkZoomMixed)
        Me.TabPage10.Controls.Add(Me.opDSpeed)
        Me.TabPage10.Controls.Add(Me.opFan)
        Me.TabPage10.Controls.Add(Me.opGas)
        Me.TabPage10.Controls.Add(Me.opFlue)
        Me.TabPage10.Controls.Add(Me.opExht)
        Me.TabPage10.Controls.Add(Me.opDrum)
        Me.TabPage10.Controls.Add(Me.opBean)
        Me.TabPage10.Location = New System.Drawing.Point(4, 29)
        Me.TabPage10.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17496))
        Me.TabPage10.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57228))
        Me.TabPage10.UseVisualStyleBackColor = true
        '
        'lblCurrPlotMixed
        '
        Me.lblCurrPlotMixed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotMixed.AutoSize = true
        Me.lblCurrPlotMixed.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotMixed.Location = New System.Drawing.Point(506, 493)
        Me.lblCurrPlotMixed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotMixed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57246))
        Me.lblCurrPlotMixed.Size = New System.Drawing.Size(12, 17)
        Me.lblCurrPlotMixed.TabIndex = 129
        Me.lblCurrPlotMixed.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'opRoR
        '
        Me.opRoR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opRoR.BackColor = System.Drawing.Color.Silver
        Me.opRoR.Checked = true
        Me.opRoR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opRoR.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opRoR.ForeColor = System.Drawing.Color.Black
        Me.opRoR.Location = New System.Drawing.Point(434, 491)
        Me.opRoR.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17560))
        Me.opRoR.Size = New System.Drawing.Size(58, 24)
        Me.opRoR.TabIndex = 128
        Me.opRoR.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        Me.opRoR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opRoR.UseVisualStyleBackColor = false
        '
        'SCMain
        '
        Me.SCMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.SCMain.BackColor = System.Drawing.Color.LightGray
        Me.SCMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SCMain.Location = New System.Drawing.Point(8, 8)
        Me.SCMain.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((39556))
        Me.SCMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SCMain.Panel1
        '
        Me.SCMain.Panel1.Controls.Add(Me.GraphMixed)
        Me.SCMain.Panel1MinSize = 156
        '
        'SCMain.Panel2
        '
        Me.SCMain.Panel2.BackColor = System.Drawing.Color.White
        Me.SCMain.Panel2.Controls.Add(Me.GraphMixedP)
        Me.SCMain.Panel2MinSize = 156
        Me.SCMain.Size = New System.Drawing.Size(1042, 479)
        Me.SCMain.SplitterDistance = 292
        Me.SCMain.SplitterWidth = 6
        Me.SCMain.TabIndex = 127
        '
        'GraphMixed
        '
        ChartArea16.AxisX.Interval = 1R
        ChartArea16.AxisX.IsLabelAutoFit = false
        ChartArea16.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea16.AxisX.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17592))
        ChartArea16.AxisX.Maximum = 25R
        ChartArea16.AxisX.Minimum = 0R
        ChartArea16.AxisY.Interval = 50R
        ChartArea16.AxisY.IsLabelAutoFit = false
        ChartArea16.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea16.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea16.AxisY.Maximum = 400R
        ChartArea16.AxisY.Minimum = 0R
        ChartArea16.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea16.AxisY2.IsLabelAutoFit = false
        ChartArea16.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea16.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea16.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea16.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea16.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea16.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea16.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea16.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea16.AxisY2.Maximum = 60R
        ChartArea16.AxisY2.Minimum = -60R
        ChartArea16.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea16.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea16.InnerPlotPosition.Auto = false
        ChartArea16.InnerPlotPosition.Height = 90.55851!
        ChartArea16.InnerPlotPosition.Width = 88.94965!
        ChartArea16.InnerPlotPosition.X = 5.52518!
        ChartArea16.InnerPlotPosition.Y = 2.23404!
        ChartArea16.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphMixed.ChartAreas.Add(ChartArea16)
        Me.GraphMixed.Dock = System.Windows.Forms.DockStyle.Fill
        Legend15.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17602))
        Legend15.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend15.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphMixed.Legends.Add(Legend15)
        Me.GraphMixed.Location = New System.Drawing.Point(0, 0)
        Me.GraphMixed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17628))
        Series15.BorderWidth = 2
        Series15.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.IsVisibleInLegend = false
        Series15.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17602))
        Series15.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series15.Points.Add(DataPoint13)
        Me.GraphMixed.Series.Add(Series15)
        Me.GraphMixed.Size = New System.Drawing.Size(1042, 292)
        Me.GraphMixed.TabIndex = 111
        '
        'GraphMixedP
        '
        ChartArea17.AxisX.Interval = 1R
        ChartArea17.AxisX.IsLabelAutoFit = false
        ChartArea17.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea17.AxisX.Maximum = 25R
        ChartArea17.AxisX.Minimum = 0R
        ChartArea17.AxisY.Interval = 20R
        ChartArea17.AxisY.IsLabelAutoFit = false
        ChartArea17.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea17.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17652))
        ChartArea17.AxisY.Maximum = 100R
        ChartArea17.AxisY.Minimum = 0R
        ChartArea17.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea17.AxisY2.Interval = 20R
        ChartArea17.AxisY2.IsLabelAutoFit = false
        ChartArea17.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea17.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea17.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17652))
        ChartArea17.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea17.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea17.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea17.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea17.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea17.AxisY2.Maximum = 100R
        ChartArea17.AxisY2.Minimum = 0R
        ChartArea17.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea17.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea17.InnerPlotPosition.Auto = false
        ChartArea17.InnerPlotPosition.Height = 80.08644!
        ChartArea17.InnerPlotPosition.Width = 88.94973!
        ChartArea17.InnerPlotPosition.X = 5.52514!
        ChartArea17.InnerPlotPosition.Y = 5.0266!
        ChartArea17.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphMixedP.ChartAreas.Add(ChartArea17)
        Me.GraphMixedP.Dock = System.Windows.Forms.DockStyle.Fill
        Legend16.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17602))
        Legend16.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Me.GraphMixedP.Legends.Add(Legend16)
        Me.GraphMixedP.Location = New System.Drawing.Point(0, 0)
        Me.GraphMixedP.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17668))
        Series16.BorderWidth = 2
        Series16.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.IsVisibleInLegend = false
        Series16.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17602))
        Series16.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series16.Points.Add(DataPoint14)
        Me.GraphMixedP.Series.Add(Series16)
        Me.GraphMixedP.Size = New System.Drawing.Size(1042, 181)
        Me.GraphMixedP.TabIndex = 112
        '
        'chkZoomMixed
        '
        Me.chkZoomMixed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomMixed.AutoSize = true
        Me.chkZoomMixed.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomMixed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomMixed.Location = New System.Drawing.Point(923, 493)
        Me.chkZoomMixed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17694))
        Me.chkZoomMixed.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomMixed.TabIndex = 126
        Me.chkZoomMixed.Tag = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17722))
        Me.chkZoomMixed.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomMixed.UseVisualStyleBackColor = true
        '
        'opDSpeed
        '
        Me.opDSpeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opDSpeed.BackColor = System.Drawing.Color.Gray
        Me.opDSpeed.Checked = true
        Me.opDSpeed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDSpeed.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opDSpeed.ForeColor = System.Drawing.Color.White
        Me.opDSpeed.Location = New System.Drawing.Point(372, 491)
        Me.opDSpeed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17758))
        Me.opDSpeed.Size = New System.Drawing.Size(58, 24)
        Me.opDSpeed.TabIndex = 125
        Me.opDSpeed.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1090))
        Me.opDSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDSpeed.UseVisualStyleBackColor = false
        '
        'opFan
        '
        Me.opFan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opFan.BackColor = System.Drawing.Color.FromArgb(CType(CType(142,Byte),Integer), CType(CType(197,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.opFan.Checked = true
        Me.opFan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFan.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opFan.ForeColor = System.Drawing.Color.White
        Me.opFan.Location = New System.Drawing.Point(310, 491)
        Me.opFan.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17778))
        Me.opFan.Size = New System.Drawing.Size(58, 24)
        Me.opFan.TabIndex = 124
        Me.opFan.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17792))
        Me.opFan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFan.UseVisualStyleBackColor = false
        '
        'opGas
        '
        Me.opGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opGas.BackColor = System.Drawing.Color.FromArgb(CType(CType(236,Byte),Integer), CType(CType(156,Byte),Integer), CType(CType(68,Byte),Integer))
        Me.opGas.Checked = true
        Me.opGas.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opGas.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opGas.ForeColor = System.Drawing.Color.White
        Me.opGas.Location = New System.Drawing.Point(255, 491)
        Me.opGas.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17802))
        Me.opGas.Size = New System.Drawing.Size(52, 24)
        Me.opGas.TabIndex = 123
        Me.opGas.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17816))
        Me.opGas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opGas.UseVisualStyleBackColor = false
        '
        'opFlue
        '
        Me.opFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opFlue.BackColor = System.Drawing.Color.FromArgb(CType(CType(54,Byte),Integer), CType(CType(169,Byte),Integer), CType(CType(71,Byte),Integer))
        Me.opFlue.Checked = true
        Me.opFlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opFlue.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opFlue.ForeColor = System.Drawing.Color.White
        Me.opFlue.Location = New System.Drawing.Point(200, 491)
        Me.opFlue.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17826))
        Me.opFlue.Size = New System.Drawing.Size(52, 24)
        Me.opFlue.TabIndex = 122
        Me.opFlue.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17842))
        Me.opFlue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opFlue.UseVisualStyleBackColor = false
        '
        'opExht
        '
        Me.opExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opExht.BackColor = System.Drawing.Color.Red
        Me.opExht.Checked = true
        Me.opExht.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opExht.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opExht.ForeColor = System.Drawing.Color.White
        Me.opExht.Location = New System.Drawing.Point(136, 491)
        Me.opExht.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17854))
        Me.opExht.Size = New System.Drawing.Size(61, 24)
        Me.opExht.TabIndex = 121
        Me.opExht.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17870))
        Me.opExht.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opExht.UseVisualStyleBackColor = false
        '
        'opDrum
        '
        Me.opDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opDrum.BackColor = System.Drawing.Color.FromArgb(CType(CType(37,Byte),Integer), CType(CType(90,Byte),Integer), CType(CType(214,Byte),Integer))
        Me.opDrum.Checked = true
        Me.opDrum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opDrum.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opDrum.ForeColor = System.Drawing.Color.White
        Me.opDrum.Location = New System.Drawing.Point(73, 491)
        Me.opDrum.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17884))
        Me.opDrum.Size = New System.Drawing.Size(60, 24)
        Me.opDrum.TabIndex = 120
        Me.opDrum.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17722))
        Me.opDrum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opDrum.UseVisualStyleBackColor = false
        '
        'opBean
        '
        Me.opBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.opBean.BackColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(64,Byte),Integer))
        Me.opBean.Checked = true
        Me.opBean.CheckState = System.Windows.Forms.CheckState.Checked
        Me.opBean.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.opBean.ForeColor = System.Drawing.Color.White
        Me.opBean.Location = New System.Drawing.Point(12, 491)
        Me.opBean.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17900))
        Me.opBean.Size = New System.Drawing.Size(58, 24)
        Me.opBean.TabIndex = 119
        Me.opBean.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17916))
        Me.opBean.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.opBean.UseVisualStyleBackColor = false
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblCurrPlotDrum)
        Me.TabPage2.Controls.Add(Me.chkZoomDrum)
        Me.TabPage2.Controls.Add(Me.GraphDrum)
        Me.TabPage2.Location = New System.Drawing.Point(4, 29)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((9370))
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17722))
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'lblCurrPlotDrum
        '
        Me.lblCurrPlotDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotDrum.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotDrum.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotDrum.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotDrum.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57282))
        Me.lblCurrPlotDrum.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotDrum.TabIndex = 118
        Me.lblCurrPlotDrum.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomDrum
        '
        Me.chkZoomDrum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomDrum.AutoSize = true
        Me.chkZoomDrum.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomDrum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomDrum.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomDrum.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57316))
        Me.chkZoomDrum.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomDrum.TabIndex = 117
        Me.chkZoomDrum.Tag = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17722))
        Me.chkZoomDrum.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomDrum.UseVisualStyleBackColor = true
        '
        'GraphDrum
        '
        Me.GraphDrum.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea11.AxisX.Interval = 1R
        ChartArea11.AxisX.IsLabelAutoFit = false
        ChartArea11.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea11.AxisX.Maximum = 25R
        ChartArea11.AxisX.Minimum = 0R
        ChartArea11.AxisY.Interval = 50R
        ChartArea11.AxisY.IsLabelAutoFit = false
        ChartArea11.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea11.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea11.AxisY.Maximum = 400R
        ChartArea11.AxisY.Minimum = 0R
        ChartArea11.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea11.AxisY2.IsLabelAutoFit = false
        ChartArea11.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea11.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea11.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea11.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea11.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea11.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea11.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea11.AxisY2.Maximum = 60R
        ChartArea11.AxisY2.Minimum = -60R
        ChartArea11.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea11.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea11.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea11.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphDrum.ChartAreas.Add(ChartArea11)
        Legend12.BorderColor = System.Drawing.Color.White
        Legend12.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend12.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend12.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend12.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend12.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphDrum.Legends.Add(Legend12)
        Me.GraphDrum.Location = New System.Drawing.Point(-21, 6)
        Me.GraphDrum.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57368))
        Series12.BorderWidth = 2
        Series12.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.IsVisibleInLegend = false
        Series12.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series12.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series12.Points.Add(DataPoint10)
        Me.GraphDrum.Series.Add(Series12)
        Me.GraphDrum.Size = New System.Drawing.Size(1053, 495)
        Me.GraphDrum.TabIndex = 116
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.lblCurrPlotBean)
        Me.TabPage3.Controls.Add(Me.chkZoomBean)
        Me.TabPage3.Controls.Add(Me.GraphBean)
        Me.TabPage3.Location = New System.Drawing.Point(4, 29)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16866))
        Me.TabPage3.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17916))
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'lblCurrPlotBean
        '
        Me.lblCurrPlotBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotBean.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotBean.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotBean.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotBean.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57390))
        Me.lblCurrPlotBean.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotBean.TabIndex = 118
        Me.lblCurrPlotBean.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomBean
        '
        Me.chkZoomBean.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomBean.AutoSize = true
        Me.chkZoomBean.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomBean.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomBean.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomBean.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57424))
        Me.chkZoomBean.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomBean.TabIndex = 117
        Me.chkZoomBean.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomBean.UseVisualStyleBackColor = true
        '
        'GraphBean
        '
        Me.GraphBean.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea12.AxisX.Interval = 1R
        ChartArea12.AxisX.IsLabelAutoFit = false
        ChartArea12.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea12.AxisX.Maximum = 25R
        ChartArea12.AxisX.Minimum = 0R
        ChartArea12.AxisY.Interval = 50R
        ChartArea12.AxisY.IsLabelAutoFit = false
        ChartArea12.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea12.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea12.AxisY.Maximum = 400R
        ChartArea12.AxisY.Minimum = 0R
        ChartArea12.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea12.AxisY2.IsLabelAutoFit = false
        ChartArea12.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea12.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea12.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea12.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea12.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea12.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea12.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea12.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea12.AxisY2.Maximum = 60R
        ChartArea12.AxisY2.Minimum = -60R
        ChartArea12.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea12.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea12.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea12.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphBean.ChartAreas.Add(ChartArea12)
        Legend13.BorderColor = System.Drawing.Color.White
        Legend13.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend13.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend13.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend13.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend13.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphBean.Legends.Add(Legend13)
        Me.GraphBean.Location = New System.Drawing.Point(-21, 6)
        Me.GraphBean.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57450))
        Series13.BorderWidth = 2
        Series13.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.IsVisibleInLegend = false
        Series13.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series13.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series13.Points.Add(DataPoint11)
        Me.GraphBean.Series.Add(Series13)
        Me.GraphBean.Size = New System.Drawing.Size(1053, 495)
        Me.GraphBean.TabIndex = 116
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lblCurrPlotExht)
        Me.TabPage4.Controls.Add(Me.chkZoomExht)
        Me.TabPage4.Controls.Add(Me.GraphExhaust)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16900))
        Me.TabPage4.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((18096))
        Me.TabPage4.UseVisualStyleBackColor = true
        '
        'lblCurrPlotExht
        '
        Me.lblCurrPlotExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotExht.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotExht.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotExht.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotExht.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57472))
        Me.lblCurrPlotExht.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotExht.TabIndex = 118
        Me.lblCurrPlotExht.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomExht
        '
        Me.chkZoomExht.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomExht.AutoSize = true
        Me.chkZoomExht.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomExht.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomExht.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomExht.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57506))
        Me.chkZoomExht.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomExht.TabIndex = 117
        Me.chkZoomExht.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomExht.UseVisualStyleBackColor = true
        '
        'GraphExhaust
        '
        Me.GraphExhaust.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea13.AxisX.Interval = 1R
        ChartArea13.AxisX.IsLabelAutoFit = false
        ChartArea13.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea13.AxisX.Maximum = 25R
        ChartArea13.AxisX.Minimum = 0R
        ChartArea13.AxisY.Interval = 50R
        ChartArea13.AxisY.IsLabelAutoFit = false
        ChartArea13.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea13.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea13.AxisY.Maximum = 400R
        ChartArea13.AxisY.Minimum = 0R
        ChartArea13.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea13.AxisY2.IsLabelAutoFit = false
        ChartArea13.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea13.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea13.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea13.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea13.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea13.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea13.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea13.AxisY2.Maximum = 60R
        ChartArea13.AxisY2.Minimum = -60R
        ChartArea13.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea13.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea13.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea13.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphExhaust.ChartAreas.Add(ChartArea13)
        Legend14.BorderColor = System.Drawing.Color.White
        Legend14.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend14.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend14.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend14.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend14.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphExhaust.Legends.Add(Legend14)
        Me.GraphExhaust.Location = New System.Drawing.Point(-21, 6)
        Me.GraphExhaust.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57532))
        Series14.BorderWidth = 2
        Series14.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.IsVisibleInLegend = false
        Series14.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series14.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series14.Points.Add(DataPoint12)
        Me.GraphExhaust.Series.Add(Series14)
        Me.GraphExhaust.Size = New System.Drawing.Size(1053, 495)
        Me.GraphExhaust.TabIndex = 116
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.lblCurrPlotFlue)
        Me.TabPage7.Controls.Add(Me.chkZoomFlue)
        Me.TabPage7.Controls.Add(Me.GraphFlue)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage7.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57560))
        Me.TabPage7.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17842))
        Me.TabPage7.UseVisualStyleBackColor = true
        '
        'lblCurrPlotFlue
        '
        Me.lblCurrPlotFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotFlue.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotFlue.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotFlue.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotFlue.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57580))
        Me.lblCurrPlotFlue.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotFlue.TabIndex = 118
        Me.lblCurrPlotFlue.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomFlue
        '
        Me.chkZoomFlue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomFlue.AutoSize = true
        Me.chkZoomFlue.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomFlue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomFlue.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomFlue.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57614))
        Me.chkZoomFlue.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomFlue.TabIndex = 117
        Me.chkZoomFlue.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomFlue.UseVisualStyleBackColor = true
        '
        'GraphFlue
        '
        Me.GraphFlue.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea7.AxisX.Interval = 1R
        ChartArea7.AxisX.IsLabelAutoFit = false
        ChartArea7.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea7.AxisX.Maximum = 25R
        ChartArea7.AxisX.Minimum = 0R
        ChartArea7.AxisY.Interval = 50R
        ChartArea7.AxisY.IsLabelAutoFit = false
        ChartArea7.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea7.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea7.AxisY.Maximum = 400R
        ChartArea7.AxisY.Minimum = 0R
        ChartArea7.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea7.AxisY2.IsLabelAutoFit = false
        ChartArea7.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea7.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea7.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea7.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea7.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea7.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea7.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea7.AxisY2.Maximum = 60R
        ChartArea7.AxisY2.Minimum = -60R
        ChartArea7.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea7.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea7.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea7.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphFlue.ChartAreas.Add(ChartArea7)
        Legend8.BorderColor = System.Drawing.Color.White
        Legend8.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend8.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend8.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend8.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend8.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphFlue.Legends.Add(Legend8)
        Me.GraphFlue.Location = New System.Drawing.Point(-21, 6)
        Me.GraphFlue.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57640))
        Series8.BorderWidth = 2
        Series8.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series8.IsVisibleInLegend = false
        Series8.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series8.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series8.Points.Add(DataPoint7)
        Me.GraphFlue.Series.Add(Series8)
        Me.GraphFlue.Size = New System.Drawing.Size(1053, 495)
        Me.GraphFlue.TabIndex = 116
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.lblCurrPlotGas)
        Me.TabPage5.Controls.Add(Me.chkZoomGas)
        Me.TabPage5.Controls.Add(Me.GraphGas)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage5.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57662))
        Me.TabPage5.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17816))
        Me.TabPage5.UseVisualStyleBackColor = true
        '
        'lblCurrPlotGas
        '
        Me.lblCurrPlotGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotGas.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotGas.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotGas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotGas.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57682))
        Me.lblCurrPlotGas.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotGas.TabIndex = 118
        Me.lblCurrPlotGas.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomGas
        '
        Me.chkZoomGas.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomGas.AutoSize = true
        Me.chkZoomGas.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomGas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomGas.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomGas.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57714))
        Me.chkZoomGas.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomGas.TabIndex = 117
        Me.chkZoomGas.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomGas.UseVisualStyleBackColor = true
        '
        'GraphGas
        '
        Me.GraphGas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea8.AxisX.Interval = 1R
        ChartArea8.AxisX.IsLabelAutoFit = false
        ChartArea8.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea8.AxisX.Maximum = 25R
        ChartArea8.AxisX.Minimum = 0R
        ChartArea8.AxisY.Interval = 50R
        ChartArea8.AxisY.IsLabelAutoFit = false
        ChartArea8.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea8.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea8.AxisY.Maximum = 400R
        ChartArea8.AxisY.Minimum = 0R
        ChartArea8.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea8.AxisY2.IsLabelAutoFit = false
        ChartArea8.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea8.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea8.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea8.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea8.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea8.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea8.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea8.AxisY2.Maximum = 60R
        ChartArea8.AxisY2.Minimum = -60R
        ChartArea8.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea8.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea8.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea8.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphGas.ChartAreas.Add(ChartArea8)
        Legend9.BorderColor = System.Drawing.Color.White
        Legend9.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend9.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend9.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend9.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend9.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphGas.Legends.Add(Legend9)
        Me.GraphGas.Location = New System.Drawing.Point(-21, 6)
        Me.GraphGas.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57738))
        Series9.BorderWidth = 2
        Series9.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series9.IsVisibleInLegend = false
        Series9.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series9.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series9.Points.Add(DataPoint8)
        Me.GraphGas.Series.Add(Series9)
        Me.GraphGas.Size = New System.Drawing.Size(1053, 495)
        Me.GraphGas.TabIndex = 116
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lblCurrPlotFan)
        Me.TabPage6.Controls.Add(Me.chkZoomFan)
        Me.TabPage6.Controls.Add(Me.GraphFan)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage6.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57758))
        Me.TabPage6.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17792))
        Me.TabPage6.UseVisualStyleBackColor = true
        '
        'lblCurrPlotFan
        '
        Me.lblCurrPlotFan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotFan.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotFan.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotFan.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotFan.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57778))
        Me.lblCurrPlotFan.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotFan.TabIndex = 118
        Me.lblCurrPlotFan.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomFan
        '
        Me.chkZoomFan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomFan.AutoSize = true
        Me.chkZoomFan.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomFan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomFan.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomFan.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57810))
        Me.chkZoomFan.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomFan.TabIndex = 117
        Me.chkZoomFan.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomFan.UseVisualStyleBackColor = true
        '
        'GraphFan
        '
        Me.GraphFan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea10.AxisX.Interval = 1R
        ChartArea10.AxisX.IsLabelAutoFit = false
        ChartArea10.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea10.AxisX.Maximum = 25R
        ChartArea10.AxisX.Minimum = 0R
        ChartArea10.AxisY.Interval = 50R
        ChartArea10.AxisY.IsLabelAutoFit = false
        ChartArea10.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea10.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea10.AxisY.Maximum = 400R
        ChartArea10.AxisY.Minimum = 0R
        ChartArea10.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea10.AxisY2.IsLabelAutoFit = false
        ChartArea10.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea10.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea10.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea10.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea10.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea10.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea10.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea10.AxisY2.Maximum = 60R
        ChartArea10.AxisY2.Minimum = -60R
        ChartArea10.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea10.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea10.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea10.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphFan.ChartAreas.Add(ChartArea10)
        Legend11.BorderColor = System.Drawing.Color.White
        Legend11.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend11.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend11.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend11.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend11.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphFan.Legends.Add(Legend11)
        Me.GraphFan.Location = New System.Drawing.Point(-21, 6)
        Me.GraphFan.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57834))
        Series11.BorderWidth = 2
        Series11.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.IsVisibleInLegend = false
        Series11.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series11.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series11.Points.Add(DataPoint9)
        Me.GraphFan.Series.Add(Series11)
        Me.GraphFan.Size = New System.Drawing.Size(1053, 495)
        Me.GraphFan.TabIndex = 116
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.lblCurrPlotDrumSpeed)
        Me.TabPage8.Controls.Add(Me.chkZoomDrumSpeed)
        Me.TabPage8.Controls.Add(Me.GraphDrumSpeed)
        Me.TabPage8.Location = New System.Drawing.Point(4, 29)
        Me.TabPage8.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage8.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57854))
        Me.TabPage8.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((46288))
        Me.TabPage8.UseVisualStyleBackColor = true
        '
        'lblCurrPlotDrumSpeed
        '
        Me.lblCurrPlotDrumSpeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotDrumSpeed.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotDrumSpeed.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotDrumSpeed.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotDrumSpeed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57874))
        Me.lblCurrPlotDrumSpeed.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotDrumSpeed.TabIndex = 118
        Me.lblCurrPlotDrumSpeed.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomDrumSpeed
        '
        Me.chkZoomDrumSpeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomDrumSpeed.AutoSize = true
        Me.chkZoomDrumSpeed.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomDrumSpeed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomDrumSpeed.Location = New System.Drawing.Point(893, 480)
        Me.chkZoomDrumSpeed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57918))
        Me.chkZoomDrumSpeed.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomDrumSpeed.TabIndex = 117
        Me.chkZoomDrumSpeed.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomDrumSpeed.UseVisualStyleBackColor = true
        '
        'GraphDrumSpeed
        '
        Me.GraphDrumSpeed.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea6.AxisX.Interval = 1R
        ChartArea6.AxisX.IsLabelAutoFit = false
        ChartArea6.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea6.AxisX.Maximum = 25R
        ChartArea6.AxisX.Minimum = 0R
        ChartArea6.AxisY.Interval = 50R
        ChartArea6.AxisY.IsLabelAutoFit = false
        ChartArea6.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea6.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea6.AxisY.Maximum = 400R
        ChartArea6.AxisY.Minimum = 0R
        ChartArea6.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea6.AxisY2.IsLabelAutoFit = false
        ChartArea6.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea6.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea6.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea6.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea6.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea6.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea6.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea6.AxisY2.Maximum = 60R
        ChartArea6.AxisY2.Minimum = -60R
        ChartArea6.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea6.AxisY2.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        ChartArea6.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea6.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphDrumSpeed.ChartAreas.Add(ChartArea6)
        Legend7.BorderColor = System.Drawing.Color.White
        Legend7.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend7.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend7.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend7.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend7.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphDrumSpeed.Legends.Add(Legend7)
        Me.GraphDrumSpeed.Location = New System.Drawing.Point(-21, 6)
        Me.GraphDrumSpeed.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57954))
        Series7.BorderWidth = 2
        Series7.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series7.IsVisibleInLegend = false
        Series7.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series7.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series7.Points.Add(DataPoint6)
        Me.GraphDrumSpeed.Series.Add(Series7)
        Me.GraphDrumSpeed.Size = New System.Drawing.Size(1053, 495)
        Me.GraphDrumSpeed.TabIndex = 116
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.lblCurrPlotRoR)
        Me.TabPage9.Controls.Add(Me.chkZoomRoR)
        Me.TabPage9.Controls.Add(Me.GraphRoR)
        Me.TabPage9.Location = New System.Drawing.Point(4, 29)
        Me.TabPage9.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage9.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57986))
        Me.TabPage9.Size = New System.Drawing.Size(1053, 520)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((64))
        Me.TabPage9.UseVisualStyleBackColor = true
        '
        'lblCurrPlotRoR
        '
        Me.lblCurrPlotRoR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lblCurrPlotRoR.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((3350)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrPlotRoR.Location = New System.Drawing.Point(45, 483)
        Me.lblCurrPlotRoR.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrPlotRoR.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58006))
        Me.lblCurrPlotRoR.Size = New System.Drawing.Size(361, 20)
        Me.lblCurrPlotRoR.TabIndex = 121
        Me.lblCurrPlotRoR.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1916))
        '
        'chkZoomRoR
        '
        Me.chkZoomRoR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.chkZoomRoR.AutoSize = true
        Me.chkZoomRoR.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.chkZoomRoR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.chkZoomRoR.Location = New System.Drawing.Point(937, 480)
        Me.chkZoomRoR.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58038))
        Me.chkZoomRoR.Size = New System.Drawing.Size(113, 22)
        Me.chkZoomRoR.TabIndex = 120
        Me.chkZoomRoR.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((17734))
        Me.chkZoomRoR.UseVisualStyleBackColor = true
        '
        'GraphRoR
        '
        Me.GraphRoR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        ChartArea1.AxisX.Interval = 1R
        ChartArea1.AxisX.IsLabelAutoFit = false
        ChartArea1.AxisX.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea1.AxisX.Maximum = 25R
        ChartArea1.AxisX.Minimum = 0R
        ChartArea1.AxisY.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[True]
        ChartArea1.AxisY.Interval = 50R
        ChartArea1.AxisY.IsLabelAutoFit = false
        ChartArea1.AxisY.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea1.AxisY.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea1.AxisY.Maximum = 400R
        ChartArea1.AxisY.Minimum = 0R
        ChartArea1.AxisY2.Enabled = System.Windows.Forms.DataVisualization.Charting.AxisEnabled.[False]
        ChartArea1.AxisY2.IsLabelAutoFit = false
        ChartArea1.AxisY2.LabelStyle.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((1408)), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        ChartArea1.AxisY2.LabelStyle.ForeColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.LabelStyle.Format = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16942))
        ChartArea1.AxisY2.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorGrid.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.MajorTickMark.LineColor = System.Drawing.Color.DarkGray
        ChartArea1.AxisY2.MajorTickMark.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.Maximum = 60R
        ChartArea1.AxisY2.Minimum = -60R
        ChartArea1.AxisY2.MinorTickMark.LineColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea1.AxisY2.TitleForeColor = System.Drawing.Color.FromArgb(CType(CType(157,Byte),Integer), CType(CType(167,Byte),Integer), CType(CType(232,Byte),Integer))
        ChartArea1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Me.GraphRoR.ChartAreas.Add(ChartArea1)
        Legend1.BorderColor = System.Drawing.Color.White
        Legend1.LegendItemOrder = System.Windows.Forms.DataVisualization.Charting.LegendItemOrder.ReversedSeriesOrder
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Legend1.TableStyle = System.Windows.Forms.DataVisualization.Charting.LegendTableStyle.Tall
        Legend1.Title = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((15222))
        Me.GraphRoR.Legends.Add(Legend1)
        Me.GraphRoR.Location = New System.Drawing.Point(-21, 6)
        Me.GraphRoR.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58062))
        Series1.BorderWidth = 2
        Series1.ChartArea = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16956))
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.IsVisibleInLegend = false
        Series1.Legend = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((57342))
        Series1.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((16996))
        Series1.Points.Add(DataPoint1)
        Me.GraphRoR.Series.Add(Series1)
        Me.GraphRoR.Size = New System.Drawing.Size(1097, 495)
        Me.GraphRoR.TabIndex = 119
        '
        'lblCurrentAmbients
        '
        Me.lblCurrentAmbients.AutoSize = true
        Me.lblCurrentAmbients.Font = New System.Drawing.Font(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((452)), 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point,CType(0,Byte))
        Me.lblCurrentAmbients.ForeColor = System.Drawing.Color.FromArgb(CType(CType(61,Byte),Integer), CType(CType(122,Byte),Integer), CType(CType(224,Byte),Integer))
        Me.lblCurrentAmbients.Location = New System.Drawing.Point(9, 6)
        Me.lblCurrentAmbients.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCurrentAmbients.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((53016))
        Me.lblCurrentAmbients.Size = New System.Drawing.Size(665, 16)
        Me.lblCurrentAmbients.TabIndex = 114
        Me.lblCurrentAmbients.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58082))
        '
        'frmProfileComparer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1078, 591)
        Me.Controls.Add(Me.lblCurrentAmbients)
        Me.Controls.Add(Me.TCMain)
        Me.Icon = CType(resources.GetObject(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((784))),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(1094, 630)
        Me.Name = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58280))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS((58320))
        Me.TCMain.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage10.ResumeLayout(false)
        Me.TabPage10.PerformLayout
        Me.SCMain.Panel1.ResumeLayout(false)
        Me.SCMain.Panel2.ResumeLayout(false)
        CType(Me.SCMain,System.ComponentModel.ISupportInitialize).EndInit
        Me.SCMain.ResumeLayout(false)
        CType(Me.GraphMixed,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.GraphMixedP,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        CType(Me.GraphDrum,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage3.ResumeLayout(false)
        Me.TabPage3.PerformLayout
        CType(Me.GraphBean,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage4.PerformLayout
        CType(Me.GraphExhaust,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage7.ResumeLayout(false)
        Me.TabPage7.PerformLayout
        CType(Me.GraphFlue,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage5.ResumeLayout(false)
        Me.TabPage5.PerformLayout
        CType(Me.GraphGas,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage6.ResumeLayout(false)
        Me.TabPage6.PerformLayout
        CType(Me.GraphFan,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage8.ResumeLayout(false)
        Me.TabPage8.PerformLayout
        CType(Me.GraphDrumSpeed,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage9.ResumeLayout(false)
        Me.TabPage9.PerformLayout
        CType(Me.GraphRoR,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
#End Region

End Class
