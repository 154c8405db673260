<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCloudProfiles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCloudProfiles))
        Me.pnlDate = New System.Windows.Forms.Panel
        Me.DTto = New System.Windows.Forms.DateTimePicker
        Me.DTfrom = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.pnlValues = New System.Windows.Forms.Panel
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblValuetypeTo = New System.Windows.Forms.Label
        Me.numVal1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblValuetypeFrom = New System.Windows.Forms.Label
        Me.numVal2 = New System.Windows.Forms.NumericUpDown
        Me.cmbFilter = New System.Windows.Forms.ComboBox
        Me.lblStatus = New System.Windows.Forms.Label
        Me.LstProfiles = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.pnlProfname = New System.Windows.Forms.Panel
        Me.txtFilter = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblProfCount = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdDelete = New CButton.CButton
        Me.cmdUpload = New CButton.CButton
        Me.cmdSaveLocal = New CButton.CButton
        Me.cmdClear = New CButton.CButton
        Me.cmdRefresh = New CButton.CButton
        Me.cmdClose = New CButton.CButton
        Me.cmdGO = New CButton.CButton
        Me.pnlDate.SuspendLayout()
        Me.pnlValues.SuspendLayout()
        CType(Me.numVal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProfname.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlDate
        '
        Me.pnlDate.Controls.Add(Me.DTto)
        Me.pnlDate.Controls.Add(Me.DTfrom)
        Me.pnlDate.Controls.Add(Me.Label5)
        Me.pnlDate.Controls.Add(Me.Label6)
        Me.pnlDate.Location = New System.Drawing.Point(432, 20)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(575, 43)
        Me.pnlDate.TabIndex = 109
        Me.pnlDate.Visible = False
        '
        'DTto
        '
        Me.DTto.CustomFormat = "yyyyMMMdd-ddd HH:mm"
        Me.DTto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTto.Location = New System.Drawing.Point(299, 15)
        Me.DTto.Name = "DTto"
        Me.DTto.Size = New System.Drawing.Size(99, 20)
        Me.DTto.TabIndex = 93
        '
        'DTfrom
        '
        Me.DTfrom.CustomFormat = "yyyyMMMdd-ddd HH:mm"
        Me.DTfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTfrom.Location = New System.Drawing.Point(149, 15)
        Me.DTfrom.Name = "DTfrom"
        Me.DTfrom.Size = New System.Drawing.Size(99, 20)
        Me.DTfrom.TabIndex = 92
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(260, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 15)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "and"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(8, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 15)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Profile date between"
        '
        'pnlValues
        '
        Me.pnlValues.Controls.Add(Me.lblValue)
        Me.pnlValues.Controls.Add(Me.lblValuetypeTo)
        Me.pnlValues.Controls.Add(Me.numVal1)
        Me.pnlValues.Controls.Add(Me.Label4)
        Me.pnlValues.Controls.Add(Me.lblValuetypeFrom)
        Me.pnlValues.Controls.Add(Me.numVal2)
        Me.pnlValues.Location = New System.Drawing.Point(452, 69)
        Me.pnlValues.Name = "pnlValues"
        Me.pnlValues.Size = New System.Drawing.Size(555, 44)
        Me.pnlValues.TabIndex = 108
        Me.pnlValues.Visible = False
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValue.ForeColor = System.Drawing.Color.Navy
        Me.lblValue.Location = New System.Drawing.Point(5, 16)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(118, 15)
        Me.lblValue.TabIndex = 89
        Me.lblValue.Text = "Profile Value between"
        '
        'lblValuetypeTo
        '
        Me.lblValuetypeTo.AutoSize = True
        Me.lblValuetypeTo.Location = New System.Drawing.Point(343, 16)
        Me.lblValuetypeTo.Name = "lblValuetypeTo"
        Me.lblValuetypeTo.Size = New System.Drawing.Size(17, 13)
        Me.lblValuetypeTo.TabIndex = 94
        Me.lblValuetypeTo.Text = "to"
        '
        'numVal1
        '
        Me.numVal1.Location = New System.Drawing.Point(156, 14)
        Me.numVal1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numVal1.Name = "numVal1"
        Me.numVal1.Size = New System.Drawing.Size(48, 20)
        Me.numVal1.TabIndex = 90
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(241, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 15)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "and"
        '
        'lblValuetypeFrom
        '
        Me.lblValuetypeFrom.AutoSize = True
        Me.lblValuetypeFrom.Location = New System.Drawing.Point(204, 16)
        Me.lblValuetypeFrom.Name = "lblValuetypeFrom"
        Me.lblValuetypeFrom.Size = New System.Drawing.Size(17, 13)
        Me.lblValuetypeFrom.TabIndex = 93
        Me.lblValuetypeFrom.Text = "to"
        '
        'numVal2
        '
        Me.numVal2.Location = New System.Drawing.Point(294, 14)
        Me.numVal2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numVal2.Name = "numVal2"
        Me.numVal2.Size = New System.Drawing.Size(48, 20)
        Me.numVal2.TabIndex = 92
        '
        'cmbFilter
        '
        Me.cmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilter.FormattingEnabled = True
        Me.cmbFilter.Items.AddRange(New Object() {"Profile Name", "Profile Points", "Profile FCs", "Profile SCs", "Profile Temp Mode", "Profile 30s", "Profile Date"})
        Me.cmbFilter.Location = New System.Drawing.Point(70, 10)
        Me.cmbFilter.Name = "cmbFilter"
        Me.cmbFilter.Size = New System.Drawing.Size(213, 21)
        Me.cmbFilter.TabIndex = 106
        Me.cmbFilter.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(233, 443)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(252, 22)
        Me.lblStatus.TabIndex = 105
        Me.lblStatus.Text = "Loading Cloud Profiles..."
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LstProfiles
        '
        Me.LstProfiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LstProfiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstProfiles.FullRowSelect = True
        Me.LstProfiles.GridLines = True
        Me.LstProfiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LstProfiles.Location = New System.Drawing.Point(9, 9)
        Me.LstProfiles.MultiSelect = False
        Me.LstProfiles.Name = "LstProfiles"
        Me.LstProfiles.Size = New System.Drawing.Size(682, 433)
        Me.LstProfiles.TabIndex = 103
        Me.LstProfiles.UseCompatibleStateImageBehavior = False
        Me.LstProfiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Date"
        Me.ColumnHeader7.Width = 72
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Name"
        Me.ColumnHeader8.Width = 172
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Beans"
        Me.ColumnHeader9.Width = 65
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Roaster"
        Me.ColumnHeader10.Width = 73
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Last Uploaded"
        Me.ColumnHeader1.Width = 73
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Shared By"
        Me.ColumnHeader2.Width = 81
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Share Code"
        Me.ColumnHeader3.Width = 126
        '
        'pnlProfname
        '
        Me.pnlProfname.Controls.Add(Me.txtFilter)
        Me.pnlProfname.Controls.Add(Me.Label1)
        Me.pnlProfname.Location = New System.Drawing.Point(7, 34)
        Me.pnlProfname.Name = "pnlProfname"
        Me.pnlProfname.Size = New System.Drawing.Size(311, 46)
        Me.pnlProfname.TabIndex = 107
        Me.pnlProfname.Visible = False
        '
        'txtFilter
        '
        Me.txtFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilter.Location = New System.Drawing.Point(74, 15)
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.Size = New System.Drawing.Size(199, 20)
        Me.txtFilter.TabIndex = 91
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Contains:"
        '
        'lblProfCount
        '
        Me.lblProfCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfCount.Location = New System.Drawing.Point(601, 445)
        Me.lblProfCount.Name = "lblProfCount"
        Me.lblProfCount.Size = New System.Drawing.Size(90, 17)
        Me.lblProfCount.TabIndex = 111
        Me.lblProfCount.Text = "(0 Profiles)"
        Me.lblProfCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "Filter by:"
        Me.Label2.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.BackColor = System.Drawing.Color.White
        Me.cmdDelete.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdDelete.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdDelete.Location = New System.Drawing.Point(412, 468)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.ShowTextEffects = False
        Me.cmdDelete.Size = New System.Drawing.Size(115, 37)
        Me.cmdDelete.TabIndex = 114
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.ThemeColor = System.Drawing.Color.Silver
        '
        'cmdUpload
        '
        Me.cmdUpload.BackColor = System.Drawing.Color.White
        Me.cmdUpload.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdUpload.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpload.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdUpload.Location = New System.Drawing.Point(291, 468)
        Me.cmdUpload.Name = "cmdUpload"
        Me.cmdUpload.ShowTextEffects = False
        Me.cmdUpload.Size = New System.Drawing.Size(115, 37)
        Me.cmdUpload.TabIndex = 113
        Me.cmdUpload.Text = "Download"
        Me.cmdUpload.ThemeColor = System.Drawing.Color.Silver
        '
        'cmdSaveLocal
        '
        Me.cmdSaveLocal.BackColor = System.Drawing.Color.White
        Me.cmdSaveLocal.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdSaveLocal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSaveLocal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdSaveLocal.Location = New System.Drawing.Point(170, 468)
        Me.cmdSaveLocal.Name = "cmdSaveLocal"
        Me.cmdSaveLocal.ShowTextEffects = False
        Me.cmdSaveLocal.Size = New System.Drawing.Size(115, 37)
        Me.cmdSaveLocal.TabIndex = 110
        Me.cmdSaveLocal.Text = "Open Locally"
        Me.cmdSaveLocal.ThemeColor = System.Drawing.Color.Silver
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.White
        Me.cmdClear.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdClear.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClear.Location = New System.Drawing.Point(148, 85)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(135, 27)
        Me.cmdClear.TabIndex = 102
        Me.cmdClear.Text = "Clear Filter"
        Me.cmdClear.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.cmdClear.Visible = False
        '
        'cmdRefresh
        '
        Me.cmdRefresh.BackColor = System.Drawing.Color.White
        Me.cmdRefresh.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdRefresh.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.ForeColor = System.Drawing.Color.LightGray
        Me.cmdRefresh.Location = New System.Drawing.Point(6, 468)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(115, 37)
        Me.cmdRefresh.TabIndex = 104
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.LightGray
        Me.cmdClose.Location = New System.Drawing.Point(580, 468)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(115, 37)
        Me.cmdClose.TabIndex = 101
        Me.cmdClose.Text = "Close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdGO
        '
        Me.cmdGO.BackColor = System.Drawing.Color.White
        Me.cmdGO.ButtonTheme = CButton.CButton.Themes.TFR
        Me.cmdGO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdGO.Location = New System.Drawing.Point(7, 85)
        Me.cmdGO.Name = "cmdGO"
        Me.cmdGO.Size = New System.Drawing.Size(135, 27)
        Me.cmdGO.TabIndex = 100
        Me.cmdGO.Text = "Go"
        Me.cmdGO.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        Me.cmdGO.Visible = False
        '
        'frmCloudProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(699, 513)
        Me.Controls.Add(Me.LstProfiles)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdUpload)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblProfCount)
        Me.Controls.Add(Me.cmdSaveLocal)
        Me.Controls.Add(Me.pnlDate)
        Me.Controls.Add(Me.pnlValues)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmbFilter)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdGO)
        Me.Controls.Add(Me.pnlProfname)
        Me.Controls.Add(Me.lblStatus)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCloudProfiles"
        Me.Text = "Cloud Profiles"
        Me.pnlDate.ResumeLayout(False)
        Me.pnlDate.PerformLayout()
        Me.pnlValues.ResumeLayout(False)
        Me.pnlValues.PerformLayout()
        CType(Me.numVal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVal2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProfname.ResumeLayout(False)
        Me.pnlProfname.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlDate As System.Windows.Forms.Panel
    Friend WithEvents DTto As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlValues As System.Windows.Forms.Panel
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents lblValuetypeTo As System.Windows.Forms.Label
    Friend WithEvents numVal1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblValuetypeFrom As System.Windows.Forms.Label
    Friend WithEvents numVal2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmdClear As CButton.CButton
    Friend WithEvents cmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cmdRefresh As CButton.CButton
    Friend WithEvents LstProfiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdGO As CButton.CButton
    Friend WithEvents pnlProfname As System.Windows.Forms.Panel
    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdSaveLocal As CButton.CButton
    Friend WithEvents lblProfCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdUpload As CButton.CButton
    Friend WithEvents cmdDelete As CButton.CButton
End Class
