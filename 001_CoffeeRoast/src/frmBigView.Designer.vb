<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBigView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBigView))
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbDrumSpeed = New System.Windows.Forms.TrackBar
        Me.lblRPM = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblFlueMin = New System.Windows.Forms.Label
        Me.lblFlueTemp = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbFan = New System.Windows.Forms.TrackBar
        Me.lblFanFlow = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbGas = New System.Windows.Forms.TrackBar
        Me.lblgasFlow = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblExhtMin = New System.Windows.Forms.Label
        Me.lblExhaustTemp = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblBeanMin = New System.Windows.Forms.Label
        Me.lblBeanTemp = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDrumMin = New System.Windows.Forms.Label
        Me.lblDrumTemp = New System.Windows.Forms.Label
        Me.chkOnTop = New System.Windows.Forms.CheckBox
        Me.cmdDumpTemp = New CButton.CButton
        Me.pnlSetDspeed = New System.Windows.Forms.Panel
        Me.cmdSetDspeed = New CButton.CButton
        Me.numDSpeed = New System.Windows.Forms.NumericUpDown
        Me.pnlSetFan = New System.Windows.Forms.Panel
        Me.cmdSetfan = New CButton.CButton
        Me.numFan = New System.Windows.Forms.NumericUpDown
        Me.pnlSetGas = New System.Windows.Forms.Panel
        Me.cmdSetGas = New CButton.CButton
        Me.numGas = New System.Windows.Forms.NumericUpDown
        Me.Panel4.SuspendLayout()
        CType(Me.tbDrumSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.pnlSetDspeed.SuspendLayout()
        CType(Me.numDSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetFan.SuspendLayout()
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSetGas.SuspendLayout()
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gray
        Me.Panel4.Controls.Add(Me.pnlSetDspeed)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.tbDrumSpeed)
        Me.Panel4.Controls.Add(Me.lblRPM)
        Me.Panel4.Location = New System.Drawing.Point(5, 383)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(361, 53)
        Me.Panel4.TabIndex = 93
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 32)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "Speed"
        '
        'tbDrumSpeed
        '
        Me.tbDrumSpeed.Enabled = False
        Me.tbDrumSpeed.Location = New System.Drawing.Point(96, 10)
        Me.tbDrumSpeed.Maximum = 100
        Me.tbDrumSpeed.Name = "tbDrumSpeed"
        Me.tbDrumSpeed.Size = New System.Drawing.Size(183, 45)
        Me.tbDrumSpeed.TabIndex = 6
        Me.tbDrumSpeed.TickFrequency = 10
        '
        'lblRPM
        '
        Me.lblRPM.Enabled = False
        Me.lblRPM.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRPM.ForeColor = System.Drawing.Color.Black
        Me.lblRPM.Location = New System.Drawing.Point(271, 8)
        Me.lblRPM.Name = "lblRPM"
        Me.lblRPM.Size = New System.Drawing.Size(93, 34)
        Me.lblRPM.TabIndex = 5
        Me.lblRPM.Text = "20.00"
        Me.lblRPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.ForestGreen
        Me.Panel10.Controls.Add(Me.Label4)
        Me.Panel10.Controls.Add(Me.lblFlueMin)
        Me.Panel10.Controls.Add(Me.lblFlueTemp)
        Me.Panel10.Location = New System.Drawing.Point(5, 206)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(361, 53)
        Me.Panel10.TabIndex = 90
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(18, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 32)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "Flue"
        '
        'lblFlueMin
        '
        Me.lblFlueMin.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblFlueMin.ForeColor = System.Drawing.Color.White
        Me.lblFlueMin.Location = New System.Drawing.Point(255, 10)
        Me.lblFlueMin.Name = "lblFlueMin"
        Me.lblFlueMin.Size = New System.Drawing.Size(103, 36)
        Me.lblFlueMin.TabIndex = 1
        Me.lblFlueMin.Text = "--.-"
        Me.lblFlueMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFlueTemp
        '
        Me.lblFlueTemp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblFlueTemp.ForeColor = System.Drawing.Color.White
        Me.lblFlueTemp.Location = New System.Drawing.Point(129, 10)
        Me.lblFlueTemp.Name = "lblFlueTemp"
        Me.lblFlueTemp.Size = New System.Drawing.Size(99, 36)
        Me.lblFlueTemp.TabIndex = 0
        Me.lblFlueTemp.Text = "--.-"
        Me.lblFlueTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel1.Controls.Add(Me.pnlSetFan)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.tbFan)
        Me.Panel1.Controls.Add(Me.lblFanFlow)
        Me.Panel1.Location = New System.Drawing.Point(5, 324)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(361, 53)
        Me.Panel1.TabIndex = 94
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(18, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 32)
        Me.Label6.TabIndex = 102
        Me.Label6.Text = "Fan"
        '
        'tbFan
        '
        Me.tbFan.Enabled = False
        Me.tbFan.Location = New System.Drawing.Point(96, 10)
        Me.tbFan.Maximum = 100
        Me.tbFan.Name = "tbFan"
        Me.tbFan.Size = New System.Drawing.Size(183, 45)
        Me.tbFan.TabIndex = 6
        Me.tbFan.TickFrequency = 10
        '
        'lblFanFlow
        '
        Me.lblFanFlow.Enabled = False
        Me.lblFanFlow.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFanFlow.ForeColor = System.Drawing.Color.Black
        Me.lblFanFlow.Location = New System.Drawing.Point(271, 8)
        Me.lblFanFlow.Name = "lblFanFlow"
        Me.lblFanFlow.Size = New System.Drawing.Size(93, 34)
        Me.lblFanFlow.TabIndex = 5
        Me.lblFanFlow.Text = "20.00"
        Me.lblFanFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.pnlSetGas)
        Me.Panel2.Controls.Add(Me.tbGas)
        Me.Panel2.Controls.Add(Me.lblgasFlow)
        Me.Panel2.Location = New System.Drawing.Point(5, 265)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(361, 53)
        Me.Panel2.TabIndex = 95
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(16, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 32)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Gas "
        '
        'tbGas
        '
        Me.tbGas.Enabled = False
        Me.tbGas.Location = New System.Drawing.Point(96, 10)
        Me.tbGas.Maximum = 100
        Me.tbGas.Name = "tbGas"
        Me.tbGas.Size = New System.Drawing.Size(183, 45)
        Me.tbGas.TabIndex = 6
        Me.tbGas.TickFrequency = 10
        '
        'lblgasFlow
        '
        Me.lblgasFlow.Enabled = False
        Me.lblgasFlow.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblgasFlow.ForeColor = System.Drawing.Color.Black
        Me.lblgasFlow.Location = New System.Drawing.Point(271, 8)
        Me.lblgasFlow.Name = "lblgasFlow"
        Me.lblgasFlow.Size = New System.Drawing.Size(93, 34)
        Me.lblgasFlow.TabIndex = 5
        Me.lblgasFlow.Text = "20.00"
        Me.lblgasFlow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Red
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.lblExhtMin)
        Me.Panel5.Controls.Add(Me.lblExhaustTemp)
        Me.Panel5.Location = New System.Drawing.Point(5, 147)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(361, 53)
        Me.Panel5.TabIndex = 96
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(16, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 32)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Exht "
        '
        'lblExhtMin
        '
        Me.lblExhtMin.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblExhtMin.ForeColor = System.Drawing.Color.White
        Me.lblExhtMin.Location = New System.Drawing.Point(255, 10)
        Me.lblExhtMin.Name = "lblExhtMin"
        Me.lblExhtMin.Size = New System.Drawing.Size(103, 36)
        Me.lblExhtMin.TabIndex = 1
        Me.lblExhtMin.Text = "--.-"
        Me.lblExhtMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblExhaustTemp
        '
        Me.lblExhaustTemp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblExhaustTemp.ForeColor = System.Drawing.Color.White
        Me.lblExhaustTemp.Location = New System.Drawing.Point(129, 10)
        Me.lblExhaustTemp.Name = "lblExhaustTemp"
        Me.lblExhaustTemp.Size = New System.Drawing.Size(99, 36)
        Me.lblExhaustTemp.TabIndex = 0
        Me.lblExhaustTemp.Text = "--.-"
        Me.lblExhaustTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.lblBeanMin)
        Me.Panel7.Controls.Add(Me.lblBeanTemp)
        Me.Panel7.Location = New System.Drawing.Point(5, 88)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(361, 53)
        Me.Panel7.TabIndex = 97
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(8, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 32)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Beans"
        '
        'lblBeanMin
        '
        Me.lblBeanMin.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeanMin.ForeColor = System.Drawing.Color.White
        Me.lblBeanMin.Location = New System.Drawing.Point(255, 10)
        Me.lblBeanMin.Name = "lblBeanMin"
        Me.lblBeanMin.Size = New System.Drawing.Size(103, 36)
        Me.lblBeanMin.TabIndex = 1
        Me.lblBeanMin.Text = "--.-"
        Me.lblBeanMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBeanTemp
        '
        Me.lblBeanTemp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblBeanTemp.ForeColor = System.Drawing.Color.White
        Me.lblBeanTemp.Location = New System.Drawing.Point(129, 10)
        Me.lblBeanTemp.Name = "lblBeanTemp"
        Me.lblBeanTemp.Size = New System.Drawing.Size(99, 36)
        Me.lblBeanTemp.TabIndex = 0
        Me.lblBeanTemp.Text = "--.-"
        Me.lblBeanTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(90, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Controls.Add(Me.lblDrumMin)
        Me.Panel9.Controls.Add(Me.lblDrumTemp)
        Me.Panel9.Location = New System.Drawing.Point(5, 29)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(361, 53)
        Me.Panel9.TabIndex = 98
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(1, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 32)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Drum  "
        '
        'lblDrumMin
        '
        Me.lblDrumMin.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblDrumMin.ForeColor = System.Drawing.Color.White
        Me.lblDrumMin.Location = New System.Drawing.Point(255, 10)
        Me.lblDrumMin.Name = "lblDrumMin"
        Me.lblDrumMin.Size = New System.Drawing.Size(103, 36)
        Me.lblDrumMin.TabIndex = 1
        Me.lblDrumMin.Text = "--.-"
        Me.lblDrumMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDrumTemp
        '
        Me.lblDrumTemp.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblDrumTemp.ForeColor = System.Drawing.Color.White
        Me.lblDrumTemp.Location = New System.Drawing.Point(129, 10)
        Me.lblDrumTemp.Name = "lblDrumTemp"
        Me.lblDrumTemp.Size = New System.Drawing.Size(99, 36)
        Me.lblDrumTemp.TabIndex = 0
        Me.lblDrumTemp.Text = "--.-"
        Me.lblDrumTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkOnTop
        '
        Me.chkOnTop.AutoSize = True
        Me.chkOnTop.Checked = True
        Me.chkOnTop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOnTop.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkOnTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkOnTop.Location = New System.Drawing.Point(108, 1)
        Me.chkOnTop.Name = "chkOnTop"
        Me.chkOnTop.Size = New System.Drawing.Size(151, 26)
        Me.chkOnTop.TabIndex = 99
        Me.chkOnTop.Text = "Always on Top"
        Me.chkOnTop.UseVisualStyleBackColor = True
        '
        'cmdDumpTemp
        '
        Me.cmdDumpTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdDumpTemp.ButtonTheme = CButton.CButton.Themes.Blue
        Me.cmdDumpTemp.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDumpTemp.ForeColor = System.Drawing.Color.White
        Me.cmdDumpTemp.Location = New System.Drawing.Point(108, 444)
        Me.cmdDumpTemp.Name = "cmdDumpTemp"
        Me.cmdDumpTemp.Size = New System.Drawing.Size(159, 40)
        Me.cmdDumpTemp.TabIndex = 100
        Me.cmdDumpTemp.Text = "Dump"
        Me.cmdDumpTemp.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'pnlSetDspeed
        '
        Me.pnlSetDspeed.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetDspeed.Controls.Add(Me.cmdSetDspeed)
        Me.pnlSetDspeed.Controls.Add(Me.numDSpeed)
        Me.pnlSetDspeed.Location = New System.Drawing.Point(103, 10)
        Me.pnlSetDspeed.Name = "pnlSetDspeed"
        Me.pnlSetDspeed.Size = New System.Drawing.Size(201, 42)
        Me.pnlSetDspeed.TabIndex = 119
        Me.pnlSetDspeed.Visible = False
        '
        'cmdSetDspeed
        '
        Me.cmdSetDspeed.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetDspeed.ButtonTheme = CButton.CButton.Themes.Blue
        Me.cmdSetDspeed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetDspeed.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetDspeed.Location = New System.Drawing.Point(149, 2)
        Me.cmdSetDspeed.Name = "cmdSetDspeed"
        Me.cmdSetDspeed.Size = New System.Drawing.Size(42, 36)
        Me.cmdSetDspeed.TabIndex = 73
        Me.cmdSetDspeed.Text = "Set"
        Me.cmdSetDspeed.ThemeColor = System.Drawing.Color.Silver
        '
        'numDSpeed
        '
        Me.numDSpeed.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numDSpeed.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.numDSpeed.Location = New System.Drawing.Point(3, 2)
        Me.numDSpeed.Name = "numDSpeed"
        Me.numDSpeed.Size = New System.Drawing.Size(147, 38)
        Me.numDSpeed.TabIndex = 1
        Me.numDSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numDSpeed.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'pnlSetFan
        '
        Me.pnlSetFan.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetFan.Controls.Add(Me.cmdSetfan)
        Me.pnlSetFan.Controls.Add(Me.numFan)
        Me.pnlSetFan.Location = New System.Drawing.Point(98, 3)
        Me.pnlSetFan.Name = "pnlSetFan"
        Me.pnlSetFan.Size = New System.Drawing.Size(201, 42)
        Me.pnlSetFan.TabIndex = 118
        Me.pnlSetFan.Visible = False
        '
        'cmdSetfan
        '
        Me.cmdSetfan.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetfan.ButtonTheme = CButton.CButton.Themes.Blue
        Me.cmdSetfan.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetfan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetfan.Location = New System.Drawing.Point(154, 7)
        Me.cmdSetfan.Name = "cmdSetfan"
        Me.cmdSetfan.Size = New System.Drawing.Size(42, 36)
        Me.cmdSetfan.TabIndex = 73
        Me.cmdSetfan.Text = "Set"
        Me.cmdSetfan.ThemeColor = System.Drawing.Color.Silver
        '
        'numFan
        '
        Me.numFan.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numFan.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold)
        Me.numFan.Location = New System.Drawing.Point(3, 2)
        Me.numFan.Name = "numFan"
        Me.numFan.Size = New System.Drawing.Size(147, 38)
        Me.numFan.TabIndex = 1
        Me.numFan.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numFan.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'pnlSetGas
        '
        Me.pnlSetGas.BackColor = System.Drawing.Color.Transparent
        Me.pnlSetGas.Controls.Add(Me.cmdSetGas)
        Me.pnlSetGas.Controls.Add(Me.numGas)
        Me.pnlSetGas.Location = New System.Drawing.Point(96, 8)
        Me.pnlSetGas.Name = "pnlSetGas"
        Me.pnlSetGas.Size = New System.Drawing.Size(201, 42)
        Me.pnlSetGas.TabIndex = 120
        Me.pnlSetGas.Visible = False
        '
        'cmdSetGas
        '
        Me.cmdSetGas.BackColor = System.Drawing.Color.Transparent
        Me.cmdSetGas.ButtonTheme = CButton.CButton.Themes.Blue
        Me.cmdSetGas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSetGas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdSetGas.Location = New System.Drawing.Point(156, 2)
        Me.cmdSetGas.Name = "cmdSetGas"
        Me.cmdSetGas.Size = New System.Drawing.Size(42, 36)
        Me.cmdSetGas.TabIndex = 73
        Me.cmdSetGas.Text = "Set"
        Me.cmdSetGas.ThemeColor = System.Drawing.Color.Silver
        '
        'numGas
        '
        Me.numGas.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.numGas.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGas.Location = New System.Drawing.Point(3, 0)
        Me.numGas.Name = "numGas"
        Me.numGas.Size = New System.Drawing.Size(147, 38)
        Me.numGas.TabIndex = 1
        Me.numGas.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numGas.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'frmBigView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(372, 490)
        Me.Controls.Add(Me.cmdDumpTemp)
        Me.Controls.Add(Me.chkOnTop)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel10)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBigView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Big View"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.tbDrumSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.tbFan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.tbGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.pnlSetDspeed.ResumeLayout(False)
        CType(Me.numDSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetFan.ResumeLayout(False)
        CType(Me.numFan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSetGas.ResumeLayout(False)
        CType(Me.numGas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents tbDrumSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblRPM As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblFlueMin As System.Windows.Forms.Label
    Friend WithEvents lblFlueTemp As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents tbFan As System.Windows.Forms.TrackBar
    Friend WithEvents lblFanFlow As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents tbGas As System.Windows.Forms.TrackBar
    Friend WithEvents lblgasFlow As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblExhtMin As System.Windows.Forms.Label
    Friend WithEvents lblExhaustTemp As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblBeanMin As System.Windows.Forms.Label
    Friend WithEvents lblBeanTemp As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblDrumMin As System.Windows.Forms.Label
    Friend WithEvents lblDrumTemp As System.Windows.Forms.Label
    Friend WithEvents chkOnTop As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDumpTemp As CButton.CButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlSetDspeed As System.Windows.Forms.Panel
    Friend WithEvents cmdSetDspeed As CButton.CButton
    Friend WithEvents numDSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlSetFan As System.Windows.Forms.Panel
    Friend WithEvents cmdSetfan As CButton.CButton
    Friend WithEvents numFan As System.Windows.Forms.NumericUpDown
    Friend WithEvents pnlSetGas As System.Windows.Forms.Panel
    Friend WithEvents cmdSetGas As CButton.CButton
    Friend WithEvents numGas As System.Windows.Forms.NumericUpDown
End Class
