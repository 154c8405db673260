<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCupProfile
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCupProfile))
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
        Dim ChartArea11 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim CustomLabel1 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel2 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel3 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel4 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel5 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel6 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel7 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel8 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel9 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel10 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel11 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel12 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel13 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel14 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel15 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel16 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel17 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel18 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel19 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel20 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel21 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel22 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel23 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim CustomLabel24 As System.Windows.Forms.DataVisualization.Charting.CustomLabel = New System.Windows.Forms.DataVisualization.Charting.CustomLabel()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.5R, 40.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.5R, 37.0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.5R, 70.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.5R, 10.0R)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.5R, 15.0R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.5R, 20.0R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(6.5R, 25.0R)
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(7.5R, 30.0R)
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(8.5R, 30.0R)
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(9.5R, 25.0R)
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(10.5R, 20.0R)
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(11.5R, 15.0R)
        Dim DataPoint13 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(12.5R, 10.0R)
        Dim DataPoint14 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(13.5R, 15.0R)
        Dim DataPoint15 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(14.5R, 25.0R)
        Dim DataPoint16 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(15.5R, 25.0R)
        Dim DataPoint17 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(16.5R, 25.0R)
        Dim DataPoint18 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(17.5R, 30.0R)
        Dim DataPoint19 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(18.5R, 35.0R)
        Dim DataPoint20 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(19.5R, 30.0R)
        Dim DataPoint21 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(20.5R, 25.0R)
        Dim DataPoint22 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(21.5R, 65.0R)
        Dim DataPoint23 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(22.5R, 85.0R)
        Dim DataPoint24 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(23.5R, 80.0R)
        Me.TCMain = New System.Windows.Forms.TabControl()
        Me.TPCup = New System.Windows.Forms.TabPage()
        Me.PnlBlendOrigins = New System.Windows.Forms.Panel()
        Me.lockBlendOrigins = New System.Windows.Forms.PictureBox()
        Me.numCupScore = New System.Windows.Forms.NumericUpDown()
        Me.CButton1 = New CButton.CButton()
        Me.numColor = New System.Windows.Forms.NumericUpDown()
        Me.chkEdit = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.DG1 = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLossKg = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numEndWeight = New System.Windows.Forms.NumericUpDown()
        Me.numLossPcent = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblBlendOrigins = New System.Windows.Forms.Label()
        Me.TPCupping = New System.Windows.Forms.TabPage()
        Me.gbProfile = New System.Windows.Forms.GroupBox()
        Me.tb10 = New System.Windows.Forms.TrackBar()
        Me.tb9 = New System.Windows.Forms.TrackBar()
        Me.tb8 = New System.Windows.Forms.TrackBar()
        Me.tb7 = New System.Windows.Forms.TrackBar()
        Me.tb6 = New System.Windows.Forms.TrackBar()
        Me.tb5 = New System.Windows.Forms.TrackBar()
        Me.tb4 = New System.Windows.Forms.TrackBar()
        Me.tb3 = New System.Windows.Forms.TrackBar()
        Me.tb2 = New System.Windows.Forms.TrackBar()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.desc10 = New System.Windows.Forms.Label()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.desc9 = New System.Windows.Forms.Label()
        Me.desc8 = New System.Windows.Forms.Label()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.desc7 = New System.Windows.Forms.Label()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.desc6 = New System.Windows.Forms.Label()
        Me.desc5 = New System.Windows.Forms.Label()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.desc4 = New System.Windows.Forms.Label()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.desc3 = New System.Windows.Forms.Label()
        Me.desc2 = New System.Windows.Forms.Label()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.tb1 = New System.Windows.Forms.TrackBar()
        Me.desc1 = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.CupGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.imList = New System.Windows.Forms.ImageList(Me.components)
        Me.lblResult = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblSD = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAvg = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblAgtron = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorGraph = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.OpFile = New System.Windows.Forms.OpenFileDialog()
        Me.cmdClose = New CButton.CButton()
        Me.cmdUpdate = New CButton.CButton()
        Me.cmdViewRoastImage = New CButton.CButton()
        Me.cmdClear = New CButton.CButton()
        Me.cmdImport = New CButton.CButton()
        Me.cmdClose2 = New CButton.CButton()
        Me.cmdUpdate2 = New CButton.CButton()
        Me.TCMain.SuspendLayout()
        Me.TPCup.SuspendLayout()
        Me.PnlBlendOrigins.SuspendLayout()
        CType(Me.lockBlendOrigins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCupScore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLossKg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEndWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLossPcent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TPCupping.SuspendLayout()
        Me.gbProfile.SuspendLayout()
        CType(Me.tb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CupGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TCMain
        '
        Me.TCMain.Controls.Add(Me.TPCup)
        Me.TCMain.Controls.Add(Me.TPCupping)
        Me.TCMain.ImageList = Me.imList
        Me.TCMain.Location = New System.Drawing.Point(3, 8)
        Me.TCMain.Name = "TCMain"
        Me.TCMain.SelectedIndex = 0
        Me.TCMain.Size = New System.Drawing.Size(992, 536)
        Me.TCMain.TabIndex = 0
        '
        'TPCup
        '
        Me.TPCup.Controls.Add(Me.PnlBlendOrigins)
        Me.TPCup.ForeColor = System.Drawing.Color.Black
        Me.TPCup.ImageIndex = 1
        Me.TPCup.Location = New System.Drawing.Point(4, 24)
        Me.TPCup.Name = "TPCup"
        Me.TPCup.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCup.Size = New System.Drawing.Size(984, 508)
        Me.TPCup.TabIndex = 0
        Me.TPCup.Text = "Cup Profile"
        Me.TPCup.UseVisualStyleBackColor = True
        '
        'PnlBlendOrigins
        '
        Me.PnlBlendOrigins.Controls.Add(Me.lockBlendOrigins)
        Me.PnlBlendOrigins.Controls.Add(Me.numCupScore)
        Me.PnlBlendOrigins.Controls.Add(Me.CButton1)
        Me.PnlBlendOrigins.Controls.Add(Me.numColor)
        Me.PnlBlendOrigins.Controls.Add(Me.chkEdit)
        Me.PnlBlendOrigins.Controls.Add(Me.Label11)
        Me.PnlBlendOrigins.Controls.Add(Me.DG1)
        Me.PnlBlendOrigins.Controls.Add(Me.Label12)
        Me.PnlBlendOrigins.Controls.Add(Me.Label2)
        Me.PnlBlendOrigins.Controls.Add(Me.numLossKg)
        Me.PnlBlendOrigins.Controls.Add(Me.Label17)
        Me.PnlBlendOrigins.Controls.Add(Me.Label9)
        Me.PnlBlendOrigins.Controls.Add(Me.Label18)
        Me.PnlBlendOrigins.Controls.Add(Me.Label10)
        Me.PnlBlendOrigins.Controls.Add(Me.numEndWeight)
        Me.PnlBlendOrigins.Controls.Add(Me.numLossPcent)
        Me.PnlBlendOrigins.Controls.Add(Me.Label8)
        Me.PnlBlendOrigins.Controls.Add(Me.Label7)
        Me.PnlBlendOrigins.Controls.Add(Me.lblBlendOrigins)
        Me.PnlBlendOrigins.Enabled = False
        Me.PnlBlendOrigins.Location = New System.Drawing.Point(-2, 5)
        Me.PnlBlendOrigins.Name = "PnlBlendOrigins"
        Me.PnlBlendOrigins.Size = New System.Drawing.Size(988, 503)
        Me.PnlBlendOrigins.TabIndex = 97
        '
        'lockBlendOrigins
        '
        Me.lockBlendOrigins.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lockBlendOrigins.Image = CType(resources.GetObject("lockBlendOrigins.Image"), System.Drawing.Image)
        Me.lockBlendOrigins.Location = New System.Drawing.Point(9, 9)
        Me.lockBlendOrigins.Name = "lockBlendOrigins"
        Me.lockBlendOrigins.Size = New System.Drawing.Size(24, 24)
        Me.lockBlendOrigins.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.lockBlendOrigins.TabIndex = 204
        Me.lockBlendOrigins.TabStop = False
        Me.lockBlendOrigins.Visible = False
        '
        'numCupScore
        '
        Me.numCupScore.Location = New System.Drawing.Point(866, 473)
        Me.numCupScore.Name = "numCupScore"
        Me.numCupScore.Size = New System.Drawing.Size(62, 21)
        Me.numCupScore.TabIndex = 203
        '
        'CButton1
        '
        Me.CButton1.BackColor = System.Drawing.Color.White
        Me.CButton1.ButtonTheme = CButton.CButton.Themes.White
        Me.CButton1.Enabled = False
        Me.CButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CButton1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CButton1.Location = New System.Drawing.Point(895, 4)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(86, 29)
        Me.CButton1.TabIndex = 130
        Me.CButton1.Text = "Update"
        Me.CButton1.ThemeColor = System.Drawing.Color.DodgerBlue
        '
        'numColor
        '
        Me.numColor.Location = New System.Drawing.Point(866, 424)
        Me.numColor.Name = "numColor"
        Me.numColor.Size = New System.Drawing.Size(62, 21)
        Me.numColor.TabIndex = 201
        '
        'chkEdit
        '
        Me.chkEdit.AutoSize = True
        Me.chkEdit.Enabled = False
        Me.chkEdit.Location = New System.Drawing.Point(799, 9)
        Me.chkEdit.Name = "chkEdit"
        Me.chkEdit.Size = New System.Drawing.Size(81, 19)
        Me.chkEdit.TabIndex = 129
        Me.chkEdit.Text = "Edit Table"
        Me.chkEdit.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(934, 426)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 15)
        Me.Label11.TabIndex = 202
        Me.Label11.Text = "Color #"
        '
        'DG1
        '
        Me.DG1.AllowUserToAddRows = False
        Me.DG1.AllowUserToDeleteRows = False
        Me.DG1.BackgroundColor = System.Drawing.Color.White
        Me.DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG1.GridColor = System.Drawing.Color.Gray
        Me.DG1.Location = New System.Drawing.Point(9, 39)
        Me.DG1.Name = "DG1"
        Me.DG1.Size = New System.Drawing.Size(972, 371)
        Me.DG1.TabIndex = 132
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(803, 425)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 18)
        Me.Label12.TabIndex = 200
        Me.Label12.Text = "Color #"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(732, 473)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(131, 18)
        Me.Label2.TabIndex = 190
        Me.Label2.Text = "CupTasters Score"
        '
        'numLossKg
        '
        Me.numLossKg.DecimalPlaces = 2
        Me.numLossKg.Enabled = False
        Me.numLossKg.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numLossKg.Location = New System.Drawing.Point(132, 477)
        Me.numLossKg.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numLossKg.Name = "numLossKg"
        Me.numLossKg.Size = New System.Drawing.Size(74, 21)
        Me.numLossKg.TabIndex = 198
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(39, 424)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 18)
        Me.Label17.TabIndex = 191
        Me.Label17.Text = "Start Weight"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(205, 479)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 15)
        Me.Label9.TabIndex = 199
        Me.Label9.Text = "kg"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(205, 425)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 15)
        Me.Label18.TabIndex = 193
        Me.Label18.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Navy
        Me.Label10.Location = New System.Drawing.Point(15, 478)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 18)
        Me.Label10.TabIndex = 197
        Me.Label10.Text = "End Weight (Kg)"
        '
        'numEndWeight
        '
        Me.numEndWeight.DecimalPlaces = 2
        Me.numEndWeight.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numEndWeight.Location = New System.Drawing.Point(132, 423)
        Me.numEndWeight.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.numEndWeight.Name = "numEndWeight"
        Me.numEndWeight.Size = New System.Drawing.Size(74, 21)
        Me.numEndWeight.TabIndex = 192
        '
        'numLossPcent
        '
        Me.numLossPcent.DecimalPlaces = 2
        Me.numLossPcent.Enabled = False
        Me.numLossPcent.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numLossPcent.Location = New System.Drawing.Point(132, 450)
        Me.numLossPcent.Name = "numLossPcent"
        Me.numLossPcent.Size = New System.Drawing.Size(74, 21)
        Me.numLossPcent.TabIndex = 195
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(19, 450)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 18)
        Me.Label8.TabIndex = 194
        Me.Label8.Text = "% Weight Loss"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(205, 452)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 15)
        Me.Label7.TabIndex = 196
        Me.Label7.Text = "%"
        '
        'lblBlendOrigins
        '
        Me.lblBlendOrigins.AutoSize = True
        Me.lblBlendOrigins.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBlendOrigins.Location = New System.Drawing.Point(31, 13)
        Me.lblBlendOrigins.Name = "lblBlendOrigins"
        Me.lblBlendOrigins.Size = New System.Drawing.Size(733, 15)
        Me.lblBlendOrigins.TabIndex = 205
        Me.lblBlendOrigins.Text = "PLEASE REFER TO BLEND & ORIGINS TAB TO GENERATE AND FILL IN THE BLEND AND ORIGINS " &
    "TABLE UNDER CUP PROFILE TAB."
        '
        'TPCupping
        '
        Me.TPCupping.Controls.Add(Me.gbProfile)
        Me.TPCupping.Controls.Add(Me.CupGraph)
        Me.TPCupping.ImageIndex = 2
        Me.TPCupping.Location = New System.Drawing.Point(4, 24)
        Me.TPCupping.Name = "TPCupping"
        Me.TPCupping.Padding = New System.Windows.Forms.Padding(3)
        Me.TPCupping.Size = New System.Drawing.Size(984, 508)
        Me.TPCupping.TabIndex = 1
        Me.TPCupping.Text = "Cupping"
        Me.TPCupping.UseVisualStyleBackColor = True
        '
        'gbProfile
        '
        Me.gbProfile.Controls.Add(Me.tb10)
        Me.gbProfile.Controls.Add(Me.tb9)
        Me.gbProfile.Controls.Add(Me.tb8)
        Me.gbProfile.Controls.Add(Me.tb7)
        Me.gbProfile.Controls.Add(Me.tb6)
        Me.gbProfile.Controls.Add(Me.tb5)
        Me.gbProfile.Controls.Add(Me.tb4)
        Me.gbProfile.Controls.Add(Me.tb3)
        Me.gbProfile.Controls.Add(Me.tb2)
        Me.gbProfile.Controls.Add(Me.lbl10)
        Me.gbProfile.Controls.Add(Me.desc10)
        Me.gbProfile.Controls.Add(Me.lbl9)
        Me.gbProfile.Controls.Add(Me.desc9)
        Me.gbProfile.Controls.Add(Me.desc8)
        Me.gbProfile.Controls.Add(Me.lbl7)
        Me.gbProfile.Controls.Add(Me.desc7)
        Me.gbProfile.Controls.Add(Me.lbl8)
        Me.gbProfile.Controls.Add(Me.lbl6)
        Me.gbProfile.Controls.Add(Me.desc6)
        Me.gbProfile.Controls.Add(Me.desc5)
        Me.gbProfile.Controls.Add(Me.lbl4)
        Me.gbProfile.Controls.Add(Me.desc4)
        Me.gbProfile.Controls.Add(Me.lbl5)
        Me.gbProfile.Controls.Add(Me.txtNotes)
        Me.gbProfile.Controls.Add(Me.Label16)
        Me.gbProfile.Controls.Add(Me.lbl3)
        Me.gbProfile.Controls.Add(Me.desc3)
        Me.gbProfile.Controls.Add(Me.desc2)
        Me.gbProfile.Controls.Add(Me.lbl1)
        Me.gbProfile.Controls.Add(Me.tb1)
        Me.gbProfile.Controls.Add(Me.desc1)
        Me.gbProfile.Controls.Add(Me.lbl2)
        Me.gbProfile.ForeColor = System.Drawing.Color.Maroon
        Me.gbProfile.Location = New System.Drawing.Point(688, 15)
        Me.gbProfile.Name = "gbProfile"
        Me.gbProfile.Size = New System.Drawing.Size(279, 488)
        Me.gbProfile.TabIndex = 7
        Me.gbProfile.TabStop = False
        Me.gbProfile.Text = "CUP PROFILE"
        '
        'tb10
        '
        Me.tb10.Location = New System.Drawing.Point(99, 372)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(153, 45)
        Me.tb10.TabIndex = 46
        '
        'tb9
        '
        Me.tb9.Location = New System.Drawing.Point(99, 335)
        Me.tb9.Name = "tb9"
        Me.tb9.Size = New System.Drawing.Size(153, 45)
        Me.tb9.TabIndex = 42
        '
        'tb8
        '
        Me.tb8.Location = New System.Drawing.Point(99, 295)
        Me.tb8.Name = "tb8"
        Me.tb8.Size = New System.Drawing.Size(153, 45)
        Me.tb8.TabIndex = 39
        '
        'tb7
        '
        Me.tb7.Location = New System.Drawing.Point(99, 257)
        Me.tb7.Name = "tb7"
        Me.tb7.Size = New System.Drawing.Size(153, 45)
        Me.tb7.TabIndex = 36
        '
        'tb6
        '
        Me.tb6.Location = New System.Drawing.Point(99, 216)
        Me.tb6.Name = "tb6"
        Me.tb6.Size = New System.Drawing.Size(153, 45)
        Me.tb6.TabIndex = 33
        '
        'tb5
        '
        Me.tb5.Location = New System.Drawing.Point(99, 176)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(153, 45)
        Me.tb5.TabIndex = 30
        '
        'tb4
        '
        Me.tb4.Location = New System.Drawing.Point(99, 138)
        Me.tb4.Name = "tb4"
        Me.tb4.Size = New System.Drawing.Size(153, 45)
        Me.tb4.TabIndex = 27
        '
        'tb3
        '
        Me.tb3.Location = New System.Drawing.Point(99, 98)
        Me.tb3.Name = "tb3"
        Me.tb3.Size = New System.Drawing.Size(153, 45)
        Me.tb3.TabIndex = 7
        '
        'tb2
        '
        Me.tb2.Location = New System.Drawing.Point(99, 58)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(153, 45)
        Me.tb2.TabIndex = 4
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.ForeColor = System.Drawing.Color.Black
        Me.lbl10.Location = New System.Drawing.Point(254, 376)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(14, 15)
        Me.lbl10.TabIndex = 47
        Me.lbl10.Text = "10"
        '
        'desc10
        '
        Me.desc10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc10.ForeColor = System.Drawing.Color.Black
        Me.desc10.Location = New System.Drawing.Point(3, 377)
        Me.desc10.Name = "desc10"
        Me.desc10.Size = New System.Drawing.Size(100, 14)
        Me.desc10.TabIndex = 45
        Me.desc10.Text = "Flavour"
        Me.desc10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.ForeColor = System.Drawing.Color.Black
        Me.lbl9.Location = New System.Drawing.Point(254, 339)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(14, 15)
        Me.lbl9.TabIndex = 43
        Me.lbl9.Text = "10"
        '
        'desc9
        '
        Me.desc9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc9.ForeColor = System.Drawing.Color.Black
        Me.desc9.Location = New System.Drawing.Point(3, 340)
        Me.desc9.Name = "desc9"
        Me.desc9.Size = New System.Drawing.Size(100, 14)
        Me.desc9.TabIndex = 41
        Me.desc9.Text = "Body"
        Me.desc9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'desc8
        '
        Me.desc8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc8.ForeColor = System.Drawing.Color.Black
        Me.desc8.Location = New System.Drawing.Point(6, 299)
        Me.desc8.Name = "desc8"
        Me.desc8.Size = New System.Drawing.Size(97, 15)
        Me.desc8.TabIndex = 38
        Me.desc8.Text = "Balance"
        Me.desc8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.ForeColor = System.Drawing.Color.Black
        Me.lbl7.Location = New System.Drawing.Point(254, 261)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(14, 15)
        Me.lbl7.TabIndex = 37
        Me.lbl7.Text = "10"
        '
        'desc7
        '
        Me.desc7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc7.ForeColor = System.Drawing.Color.Black
        Me.desc7.Location = New System.Drawing.Point(3, 261)
        Me.desc7.Name = "desc7"
        Me.desc7.Size = New System.Drawing.Size(100, 15)
        Me.desc7.TabIndex = 35
        Me.desc7.Text = "Sweetness"
        Me.desc7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.ForeColor = System.Drawing.Color.Black
        Me.lbl8.Location = New System.Drawing.Point(254, 299)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(14, 15)
        Me.lbl8.TabIndex = 40
        Me.lbl8.Text = "10"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.ForeColor = System.Drawing.Color.Black
        Me.lbl6.Location = New System.Drawing.Point(254, 220)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(14, 15)
        Me.lbl6.TabIndex = 34
        Me.lbl6.Text = "10"
        '
        'desc6
        '
        Me.desc6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc6.ForeColor = System.Drawing.Color.Black
        Me.desc6.Location = New System.Drawing.Point(3, 221)
        Me.desc6.Name = "desc6"
        Me.desc6.Size = New System.Drawing.Size(100, 14)
        Me.desc6.TabIndex = 32
        Me.desc6.Text = "Clean Cup"
        Me.desc6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'desc5
        '
        Me.desc5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc5.ForeColor = System.Drawing.Color.Black
        Me.desc5.Location = New System.Drawing.Point(6, 180)
        Me.desc5.Name = "desc5"
        Me.desc5.Size = New System.Drawing.Size(97, 15)
        Me.desc5.TabIndex = 29
        Me.desc5.Text = "After Taste"
        Me.desc5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.ForeColor = System.Drawing.Color.Black
        Me.lbl4.Location = New System.Drawing.Point(254, 142)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(14, 15)
        Me.lbl4.TabIndex = 28
        Me.lbl4.Text = "10"
        '
        'desc4
        '
        Me.desc4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc4.ForeColor = System.Drawing.Color.Black
        Me.desc4.Location = New System.Drawing.Point(6, 142)
        Me.desc4.Name = "desc4"
        Me.desc4.Size = New System.Drawing.Size(97, 15)
        Me.desc4.TabIndex = 26
        Me.desc4.Text = "Fragrance"
        Me.desc4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.ForeColor = System.Drawing.Color.Black
        Me.lbl5.Location = New System.Drawing.Point(254, 180)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(14, 15)
        Me.lbl5.TabIndex = 31
        Me.lbl5.Text = "10"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(50, 417)
        Me.txtNotes.MaxLength = 250
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(218, 55)
        Me.txtNotes.TabIndex = 25
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(6, 417)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 15)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Notes"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.ForeColor = System.Drawing.Color.Black
        Me.lbl3.Location = New System.Drawing.Point(254, 102)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(14, 15)
        Me.lbl3.TabIndex = 8
        Me.lbl3.Text = "10"
        '
        'desc3
        '
        Me.desc3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc3.ForeColor = System.Drawing.Color.Black
        Me.desc3.Location = New System.Drawing.Point(6, 102)
        Me.desc3.Name = "desc3"
        Me.desc3.Size = New System.Drawing.Size(97, 15)
        Me.desc3.TabIndex = 6
        Me.desc3.Text = "Cleanliness"
        Me.desc3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'desc2
        '
        Me.desc2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc2.ForeColor = System.Drawing.Color.Black
        Me.desc2.Location = New System.Drawing.Point(3, 62)
        Me.desc2.Name = "desc2"
        Me.desc2.Size = New System.Drawing.Size(100, 15)
        Me.desc2.TabIndex = 3
        Me.desc2.Text = "Acidity"
        Me.desc2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.ForeColor = System.Drawing.Color.Black
        Me.lbl1.Location = New System.Drawing.Point(254, 24)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(14, 15)
        Me.lbl1.TabIndex = 2
        Me.lbl1.Text = "10"
        '
        'tb1
        '
        Me.tb1.Location = New System.Drawing.Point(99, 20)
        Me.tb1.Name = "tb1"
        Me.tb1.Size = New System.Drawing.Size(153, 45)
        Me.tb1.TabIndex = 1
        '
        'desc1
        '
        Me.desc1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desc1.ForeColor = System.Drawing.Color.Black
        Me.desc1.Location = New System.Drawing.Point(3, 24)
        Me.desc1.Name = "desc1"
        Me.desc1.Size = New System.Drawing.Size(100, 15)
        Me.desc1.TabIndex = 0
        Me.desc1.Text = "Dry Smell"
        Me.desc1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.ForeColor = System.Drawing.Color.Black
        Me.lbl2.Location = New System.Drawing.Point(254, 62)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(14, 15)
        Me.lbl2.TabIndex = 5
        Me.lbl2.Text = "10"
        '
        'CupGraph
        '
        ChartArea10.Area3DStyle.Enable3D = True
        ChartArea10.AxisX.Interval = 1.0R
        ChartArea10.AxisX.Maximum = 10.0R
        ChartArea10.AxisX.Minimum = 0.0R
        ChartArea10.AxisY.Interval = 1.0R
        ChartArea10.AxisY.Maximum = 10.0R
        ChartArea10.AxisY.Minimum = 0.0R
        ChartArea10.BorderColor = System.Drawing.Color.Red
        ChartArea10.Name = "ChartArea1"
        ChartArea10.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CupGraph.ChartAreas.Add(ChartArea10)
        Legend10.Enabled = False
        Legend10.Name = "Legend1"
        Me.CupGraph.Legends.Add(Legend10)
        Me.CupGraph.Location = New System.Drawing.Point(6, 6)
        Me.CupGraph.Name = "CupGraph"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Radar
        Series10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series10.LabelForeColor = System.Drawing.Color.Maroon
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Series10.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.[Yes]
        Me.CupGraph.Series.Add(Series10)
        Me.CupGraph.Size = New System.Drawing.Size(497, 497)
        Me.CupGraph.TabIndex = 6
        Title1.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
        Title1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Title1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Title1.Name = "Title1"
        Title1.Text = "Cup Profile"
        Me.CupGraph.Titles.Add(Title1)
        '
        'imList
        '
        Me.imList.ImageStream = CType(resources.GetObject("imList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imList.TransparentColor = System.Drawing.Color.Transparent
        Me.imList.Images.SetKeyName(0, "icon-number-2.gif")
        Me.imList.Images.SetKeyName(1, "icon-cup.gif")
        Me.imList.Images.SetKeyName(2, "icon-profile.gif")
        '
        'lblResult
        '
        Me.lblResult.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResult.ForeColor = System.Drawing.Color.Black
        Me.lblResult.Location = New System.Drawing.Point(1143, 99)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(189, 28)
        Me.lblResult.TabIndex = 93
        Me.lblResult.Text = "Gourmet"
        Me.lblResult.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblResult.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1144, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 15)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "Profile Rating"
        Me.Label6.Visible = False
        '
        'lblSD
        '
        Me.lblSD.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSD.ForeColor = System.Drawing.Color.Green
        Me.lblSD.Location = New System.Drawing.Point(1684, 104)
        Me.lblSD.Name = "lblSD"
        Me.lblSD.Size = New System.Drawing.Size(98, 37)
        Me.lblSD.TabIndex = 8
        Me.lblSD.Text = "--"
        Me.lblSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSD.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(1671, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Standard Deviation"
        Me.Label5.Visible = False
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.ForeColor = System.Drawing.Color.Navy
        Me.lblMode.Location = New System.Drawing.Point(1523, 104)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(98, 37)
        Me.lblMode.TabIndex = 6
        Me.lblMode.Text = "--"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMode.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(1554, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Mode"
        Me.Label4.Visible = False
        '
        'lblAvg
        '
        Me.lblAvg.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvg.ForeColor = System.Drawing.Color.Maroon
        Me.lblAvg.Location = New System.Drawing.Point(1496, 95)
        Me.lblAvg.Name = "lblAvg"
        Me.lblAvg.Size = New System.Drawing.Size(98, 37)
        Me.lblAvg.TabIndex = 4
        Me.lblAvg.Text = "--"
        Me.lblAvg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAvg.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(1511, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Average"
        Me.Label3.Visible = False
        '
        'lblAgtron
        '
        Me.lblAgtron.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgtron.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAgtron.Location = New System.Drawing.Point(1352, 95)
        Me.lblAgtron.Name = "lblAgtron"
        Me.lblAgtron.Size = New System.Drawing.Size(103, 37)
        Me.lblAgtron.TabIndex = 2
        Me.lblAgtron.Text = "##.##"
        Me.lblAgtron.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAgtron.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1360, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "CRAIG Result"
        Me.Label1.Visible = False
        '
        'ColorGraph
        '
        ChartArea11.Area3DStyle.Enable3D = True
        ChartArea11.Area3DStyle.LightStyle = System.Windows.Forms.DataVisualization.Charting.LightStyle.Realistic
        CustomLabel1.Text = "Green"
        CustomLabel1.ToPosition = 1.0R
        CustomLabel2.FromPosition = 1.0R
        CustomLabel2.Text = "Fully Raw"
        CustomLabel2.ToPosition = 2.0R
        CustomLabel3.FromPosition = 2.0R
        CustomLabel3.Text = "Half Cinnamon"
        CustomLabel3.ToPosition = 3.0R
        CustomLabel4.FromPosition = 3.0R
        CustomLabel4.Text = "Cinnamon"
        CustomLabel4.ToPosition = 4.0R
        CustomLabel5.FromPosition = 4.0R
        CustomLabel5.Text = "Heavy Cinnamon"
        CustomLabel5.ToPosition = 5.0R
        CustomLabel6.FromPosition = 5.0R
        CustomLabel6.Text = "Full City+"
        CustomLabel6.ToPosition = 6.0R
        CustomLabel7.FromPosition = 6.0R
        CustomLabel7.Text = "Carbon City"
        CustomLabel7.ToPosition = 7.0R
        CustomLabel8.FromPosition = 7.0R
        CustomLabel8.Text = "Full City++"
        CustomLabel8.ToPosition = 8.0R
        CustomLabel9.FromPosition = 8.0R
        CustomLabel9.Text = "Light French"
        CustomLabel9.ToPosition = 9.0R
        CustomLabel10.FromPosition = 9.0R
        CustomLabel10.Text = "French"
        CustomLabel10.ToPosition = 10.0R
        CustomLabel11.FromPosition = 10.0R
        CustomLabel11.Text = "Heavy French"
        CustomLabel11.ToPosition = 11.0R
        CustomLabel12.FromPosition = 11.0R
        CustomLabel12.Text = "Full French"
        CustomLabel12.ToPosition = 12.0R
        CustomLabel13.FromPosition = 12.0R
        CustomLabel13.Text = "Full French++"
        CustomLabel13.ToPosition = 13.0R
        CustomLabel14.FromPosition = 13.0R
        CustomLabel14.Text = "Light Italian"
        CustomLabel14.ToPosition = 14.0R
        CustomLabel15.FromPosition = 14.0R
        CustomLabel15.Text = "Italian"
        CustomLabel15.ToPosition = 15.0R
        CustomLabel16.FromPosition = 15.0R
        CustomLabel16.Text = "Heavy Italian"
        CustomLabel16.ToPosition = 16.0R
        CustomLabel17.FromPosition = 16.0R
        CustomLabel17.Text = "Italian Roast"
        CustomLabel17.ToPosition = 17.0R
        CustomLabel18.FromPosition = 17.0R
        CustomLabel18.Text = "Italian Roast++"
        CustomLabel18.ToPosition = 18.0R
        CustomLabel19.FromPosition = 18.0R
        CustomLabel19.Text = "Light Roma"
        CustomLabel19.ToPosition = 19.0R
        CustomLabel20.FromPosition = 19.0R
        CustomLabel20.Text = "Roma"
        CustomLabel20.ToPosition = 20.0R
        CustomLabel21.FromPosition = 20.0R
        CustomLabel21.Text = "Roma+"
        CustomLabel21.ToPosition = 21.0R
        CustomLabel22.FromPosition = 21.0R
        CustomLabel22.Text = "Full Roma"
        CustomLabel22.ToPosition = 22.0R
        CustomLabel23.FromPosition = 22.0R
        CustomLabel23.Text = "Full Roma+"
        CustomLabel23.ToPosition = 23.0R
        CustomLabel24.FromPosition = 23.0R
        CustomLabel24.Text = "Full Roma++"
        CustomLabel24.ToPosition = 24.0R
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel1)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel2)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel3)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel4)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel5)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel6)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel7)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel8)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel9)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel10)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel11)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel12)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel13)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel14)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel15)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel16)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel17)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel18)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel19)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel20)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel21)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel22)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel23)
        ChartArea11.AxisX.CustomLabels.Add(CustomLabel24)
        ChartArea11.AxisX.Interval = 1.0R
        ChartArea11.AxisX.IsLabelAutoFit = False
        ChartArea11.AxisX.LabelStyle.Angle = 45
        ChartArea11.AxisX.LabelStyle.Interval = 1.0R
        ChartArea11.AxisX.Maximum = 25.0R
        ChartArea11.AxisY.IntervalAutoMode = System.Windows.Forms.DataVisualization.Charting.IntervalAutoMode.VariableCount
        ChartArea11.AxisY.LabelStyle.Enabled = False
        ChartArea11.AxisY.Maximum = 200.0R
        ChartArea11.Name = "ChartArea2"
        Me.ColorGraph.ChartAreas.Add(ChartArea11)
        Me.ColorGraph.Location = New System.Drawing.Point(1097, 135)
        Me.ColorGraph.Name = "ColorGraph"
        Series11.ChartArea = "ChartArea2"
        Series11.Color = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(166, Byte), Integer), CType(CType(159, Byte), Integer))
        Series11.LabelAngle = 45
        Series11.Name = "Series1"
        DataPoint1.AxisLabel = "Green"
        DataPoint1.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(107, Byte), Integer))
        DataPoint1.Label = ""
        DataPoint1.LabelAngle = 90
        DataPoint2.Color = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(102, Byte), Integer))
        DataPoint3.Color = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(98, Byte), Integer))
        DataPoint3.Label = ""
        DataPoint4.Color = System.Drawing.Color.FromArgb(CType(CType(182, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(96, Byte), Integer))
        DataPoint5.Color = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(92, Byte), Integer))
        DataPoint6.Color = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(88, Byte), Integer))
        DataPoint7.Color = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(84, Byte), Integer))
        DataPoint8.Color = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(118, Byte), Integer), CType(CType(78, Byte), Integer))
        DataPoint9.Color = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(114, Byte), Integer), CType(CType(72, Byte), Integer))
        DataPoint10.Color = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(108, Byte), Integer), CType(CType(68, Byte), Integer))
        DataPoint11.Color = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(63, Byte), Integer))
        DataPoint12.Color = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(52, Byte), Integer))
        DataPoint13.Color = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(48, Byte), Integer))
        DataPoint14.Color = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(44, Byte), Integer))
        DataPoint15.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(78, Byte), Integer), CType(CType(40, Byte), Integer))
        DataPoint16.Color = System.Drawing.Color.FromArgb(CType(CType(116, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(37, Byte), Integer))
        DataPoint17.Color = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(61, Byte), Integer), CType(CType(32, Byte), Integer))
        DataPoint18.Color = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(58, Byte), Integer), CType(CType(31, Byte), Integer))
        DataPoint19.Color = System.Drawing.Color.FromArgb(CType(CType(91, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(30, Byte), Integer))
        DataPoint20.Color = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(49, Byte), Integer), CType(CType(26, Byte), Integer))
        DataPoint21.Color = System.Drawing.Color.FromArgb(CType(CType(65, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(20, Byte), Integer))
        DataPoint22.Color = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(18, Byte), Integer))
        DataPoint23.Color = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(9, Byte), Integer))
        DataPoint24.Color = System.Drawing.Color.FromArgb(CType(CType(14, Byte), Integer), CType(CType(11, Byte), Integer), CType(CType(7, Byte), Integer))
        Series11.Points.Add(DataPoint1)
        Series11.Points.Add(DataPoint2)
        Series11.Points.Add(DataPoint3)
        Series11.Points.Add(DataPoint4)
        Series11.Points.Add(DataPoint5)
        Series11.Points.Add(DataPoint6)
        Series11.Points.Add(DataPoint7)
        Series11.Points.Add(DataPoint8)
        Series11.Points.Add(DataPoint9)
        Series11.Points.Add(DataPoint10)
        Series11.Points.Add(DataPoint11)
        Series11.Points.Add(DataPoint12)
        Series11.Points.Add(DataPoint13)
        Series11.Points.Add(DataPoint14)
        Series11.Points.Add(DataPoint15)
        Series11.Points.Add(DataPoint16)
        Series11.Points.Add(DataPoint17)
        Series11.Points.Add(DataPoint18)
        Series11.Points.Add(DataPoint19)
        Series11.Points.Add(DataPoint20)
        Series11.Points.Add(DataPoint21)
        Series11.Points.Add(DataPoint22)
        Series11.Points.Add(DataPoint23)
        Series11.Points.Add(DataPoint24)
        Series11.SmartLabelStyle.AllowOutsidePlotArea = System.Windows.Forms.DataVisualization.Charting.LabelOutsidePlotAreaStyle.[No]
        Series11.SmartLabelStyle.Enabled = False
        Series11.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[String]
        Me.ColorGraph.Series.Add(Series11)
        Me.ColorGraph.Size = New System.Drawing.Size(903, 429)
        Me.ColorGraph.TabIndex = 0
        Me.ColorGraph.Visible = False
        '
        'OpFile
        '
        Me.OpFile.Filter = "Text|*.txt"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.Silver
        Me.cmdClose.Location = New System.Drawing.Point(886, 550)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(105, 39)
        Me.cmdClose.TabIndex = 96
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdUpdate
        '
        Me.cmdUpdate.BackColor = System.Drawing.Color.White
        Me.cmdUpdate.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdUpdate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.ForeColor = System.Drawing.Color.Silver
        Me.cmdUpdate.Location = New System.Drawing.Point(759, 550)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(107, 39)
        Me.cmdUpdate.TabIndex = 95
        Me.cmdUpdate.Text = "Update"
        Me.cmdUpdate.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdViewRoastImage
        '
        Me.cmdViewRoastImage.BackColor = System.Drawing.Color.White
        Me.cmdViewRoastImage.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdViewRoastImage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdViewRoastImage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdViewRoastImage.Location = New System.Drawing.Point(1364, 555)
        Me.cmdViewRoastImage.Name = "cmdViewRoastImage"
        Me.cmdViewRoastImage.Size = New System.Drawing.Size(107, 39)
        Me.cmdViewRoastImage.TabIndex = 94
        Me.cmdViewRoastImage.Text = "View Roast Image"
        Me.cmdViewRoastImage.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.cmdViewRoastImage.Visible = False
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.White
        Me.cmdClear.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdClear.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdClear.Location = New System.Drawing.Point(1251, 555)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(107, 39)
        Me.cmdClear.TabIndex = 91
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.cmdClear.Visible = False
        '
        'cmdImport
        '
        Me.cmdImport.BackColor = System.Drawing.Color.White
        Me.cmdImport.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdImport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdImport.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdImport.Location = New System.Drawing.Point(1138, 555)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(107, 39)
        Me.cmdImport.TabIndex = 90
        Me.cmdImport.Text = "Import"
        Me.cmdImport.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.cmdImport.Visible = False
        '
        'cmdClose2
        '
        Me.cmdClose2.BackColor = System.Drawing.Color.White
        Me.cmdClose2.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdClose2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdClose2.Location = New System.Drawing.Point(1670, 565)
        Me.cmdClose2.Name = "cmdClose2"
        Me.cmdClose2.Size = New System.Drawing.Size(105, 39)
        Me.cmdClose2.TabIndex = 89
        Me.cmdClose2.Text = "Close"
        Me.cmdClose2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.cmdClose2.Visible = False
        '
        'cmdUpdate2
        '
        Me.cmdUpdate2.BackColor = System.Drawing.Color.White
        Me.cmdUpdate2.ButtonTheme = CButton.CButton.Themes.White
        Me.cmdUpdate2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.cmdUpdate2.Location = New System.Drawing.Point(1557, 565)
        Me.cmdUpdate2.Name = "cmdUpdate2"
        Me.cmdUpdate2.Size = New System.Drawing.Size(107, 39)
        Me.cmdUpdate2.TabIndex = 88
        Me.cmdUpdate2.Text = "Update"
        Me.cmdUpdate2.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(106, Byte), Integer))
        Me.cmdUpdate2.Visible = False
        '
        'frmCupProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1000, 595)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdViewRoastImage)
        Me.Controls.Add(Me.TCMain)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ColorGraph)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.lblAgtron)
        Me.Controls.Add(Me.cmdClose2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdUpdate2)
        Me.Controls.Add(Me.lblAvg)
        Me.Controls.Add(Me.lblSD)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMode)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCupProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cupping Environment"
        Me.TCMain.ResumeLayout(False)
        Me.TPCup.ResumeLayout(False)
        Me.PnlBlendOrigins.ResumeLayout(False)
        Me.PnlBlendOrigins.PerformLayout()
        CType(Me.lockBlendOrigins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCupScore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLossKg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEndWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLossPcent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TPCupping.ResumeLayout(False)
        Me.gbProfile.ResumeLayout(False)
        Me.gbProfile.PerformLayout()
        CType(Me.tb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CupGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TCMain As System.Windows.Forms.TabControl
    Friend WithEvents TPCup As System.Windows.Forms.TabPage
    Friend WithEvents TPCupping As System.Windows.Forms.TabPage
    Friend WithEvents imList As System.Windows.Forms.ImageList
    Friend WithEvents ColorGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblSD As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAvg As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblAgtron As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdClose2 As CButton.CButton
    Friend WithEvents cmdUpdate2 As CButton.CButton
    Friend WithEvents cmdImport As CButton.CButton
    Friend WithEvents OpFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdClear As CButton.CButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblResult As System.Windows.Forms.Label
    Friend WithEvents cmdViewRoastImage As CButton.CButton
    Friend WithEvents gbProfile As System.Windows.Forms.GroupBox
    Friend WithEvents tb10 As System.Windows.Forms.TrackBar
    Friend WithEvents tb9 As System.Windows.Forms.TrackBar
    Friend WithEvents tb8 As System.Windows.Forms.TrackBar
    Friend WithEvents tb7 As System.Windows.Forms.TrackBar
    Friend WithEvents tb6 As System.Windows.Forms.TrackBar
    Friend WithEvents tb5 As System.Windows.Forms.TrackBar
    Friend WithEvents tb4 As System.Windows.Forms.TrackBar
    Friend WithEvents tb3 As System.Windows.Forms.TrackBar
    Friend WithEvents tb2 As System.Windows.Forms.TrackBar
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents desc10 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents desc9 As System.Windows.Forms.Label
    Friend WithEvents desc8 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents desc7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents desc6 As System.Windows.Forms.Label
    Friend WithEvents desc5 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents desc4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents desc3 As System.Windows.Forms.Label
    Friend WithEvents desc2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents tb1 As System.Windows.Forms.TrackBar
    Friend WithEvents desc1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents CupGraph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CButton1 As CButton.CButton
    Friend WithEvents chkEdit As System.Windows.Forms.CheckBox
    Friend WithEvents DG1 As System.Windows.Forms.DataGridView
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents numColor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numLossKg As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numLossPcent As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numEndWeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCupScore As System.Windows.Forms.NumericUpDown
    Friend WithEvents PnlBlendOrigins As System.Windows.Forms.Panel
    Friend WithEvents lockBlendOrigins As System.Windows.Forms.PictureBox
    Friend WithEvents lblBlendOrigins As System.Windows.Forms.Label
End Class
