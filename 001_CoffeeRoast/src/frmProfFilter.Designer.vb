<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfFilter
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFilter = New System.Windows.Forms.TextBox
        Me.LstProfiles = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbFilter = New System.Windows.Forms.ComboBox
        Me.pnlProfname = New System.Windows.Forms.Panel
        Me.pnlValues = New System.Windows.Forms.Panel
        Me.lblValue = New System.Windows.Forms.Label
        Me.lblValuetypeTo = New System.Windows.Forms.Label
        Me.numVal1 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblValuetypeFrom = New System.Windows.Forms.Label
        Me.numVal2 = New System.Windows.Forms.NumericUpDown
        Me.pnlDate = New System.Windows.Forms.Panel
        Me.DTto = New System.Windows.Forms.DateTimePicker
        Me.DTfrom = New System.Windows.Forms.DateTimePicker
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdClear = New CButton.CButton
        Me.cmdLoadProfile = New CButton.CButton
        Me.cmdClose = New CButton.CButton
        Me.cmdGO = New CButton.CButton
        Me.pnlProfname.SuspendLayout()
        Me.pnlValues.SuspendLayout()
        CType(Me.numVal1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numVal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(8, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 89
        Me.Label1.Text = "Profilename"
        '
        'txtFilter
        '
        Me.txtFilter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilter.Location = New System.Drawing.Point(74, 15)
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.Size = New System.Drawing.Size(199, 21)
        Me.txtFilter.TabIndex = 91
        '
        'LstProfiles
        '
        Me.LstProfiles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LstProfiles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstProfiles.FullRowSelect = True
        Me.LstProfiles.GridLines = True
        Me.LstProfiles.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.LstProfiles.Location = New System.Drawing.Point(11, 115)
        Me.LstProfiles.MultiSelect = False
        Me.LstProfiles.Name = "LstProfiles"
        Me.LstProfiles.Size = New System.Drawing.Size(682, 453)
        Me.LstProfiles.TabIndex = 92
        Me.LstProfiles.UseCompatibleStateImageBehavior = False
        Me.LstProfiles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "No"
        Me.ColumnHeader6.Width = 32
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Amount"
        Me.ColumnHeader7.Width = 72
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Profilename"
        Me.ColumnHeader8.Width = 172
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date"
        Me.ColumnHeader9.Width = 65
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Roasttime"
        Me.ColumnHeader10.Width = 73
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "End temp"
        Me.ColumnHeader1.Width = 73
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Drop temp"
        Me.ColumnHeader2.Width = 81
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Rating"
        Me.ColumnHeader3.Width = 126
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(281, 578)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(197, 22)
        Me.lblStatus.TabIndex = 94
        Me.lblStatus.Text = "status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Filter By:"
        '
        'cmbFilter
        '
        Me.cmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilter.FormattingEnabled = True
        Me.cmbFilter.Items.AddRange(New Object() {"Profilename", "Amount", "Roasttime", "Ending temp", "Drop temp", "Rating", "Date"})
        Me.cmbFilter.Location = New System.Drawing.Point(72, 6)
        Me.cmbFilter.Name = "cmbFilter"
        Me.cmbFilter.Size = New System.Drawing.Size(213, 23)
        Me.cmbFilter.TabIndex = 96
        '
        'pnlProfname
        '
        Me.pnlProfname.Controls.Add(Me.txtFilter)
        Me.pnlProfname.Controls.Add(Me.Label1)
        Me.pnlProfname.Location = New System.Drawing.Point(9, 30)
        Me.pnlProfname.Name = "pnlProfname"
        Me.pnlProfname.Size = New System.Drawing.Size(311, 46)
        Me.pnlProfname.TabIndex = 97
        '
        'pnlValues
        '
        Me.pnlValues.Controls.Add(Me.lblValue)
        Me.pnlValues.Controls.Add(Me.lblValuetypeTo)
        Me.pnlValues.Controls.Add(Me.numVal1)
        Me.pnlValues.Controls.Add(Me.Label4)
        Me.pnlValues.Controls.Add(Me.lblValuetypeFrom)
        Me.pnlValues.Controls.Add(Me.numVal2)
        Me.pnlValues.Location = New System.Drawing.Point(454, 65)
        Me.pnlValues.Name = "pnlValues"
        Me.pnlValues.Size = New System.Drawing.Size(555, 44)
        Me.pnlValues.TabIndex = 98
        Me.pnlValues.Visible = False
        '
        'lblValue
        '
        Me.lblValue.AutoSize = True
        Me.lblValue.ForeColor = System.Drawing.Color.Navy
        Me.lblValue.Location = New System.Drawing.Point(5, 16)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(118, 15)
        Me.lblValue.TabIndex = 89
        Me.lblValue.Text = "Roasttime"
        '
        'lblValuetypeTo
        '
        Me.lblValuetypeTo.AutoSize = True
        Me.lblValuetypeTo.Location = New System.Drawing.Point(343, 16)
        Me.lblValuetypeTo.Name = "lblValuetypeTo"
        Me.lblValuetypeTo.Size = New System.Drawing.Size(19, 15)
        Me.lblValuetypeTo.TabIndex = 94
        Me.lblValuetypeTo.Text = "to"
        '
        'numVal1
        '
        Me.numVal1.Location = New System.Drawing.Point(156, 14)
        Me.numVal1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numVal1.Name = "numVal1"
        Me.numVal1.Size = New System.Drawing.Size(48, 21)
        Me.numVal1.TabIndex = 90
        '
        'Label4
        '
        Me.Label4.AutoSize = True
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
        Me.lblValuetypeFrom.Size = New System.Drawing.Size(19, 15)
        Me.lblValuetypeFrom.TabIndex = 93
        Me.lblValuetypeFrom.Text = "to"
        '
        'numVal2
        '
        Me.numVal2.Location = New System.Drawing.Point(294, 14)
        Me.numVal2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numVal2.Name = "numVal2"
        Me.numVal2.Size = New System.Drawing.Size(48, 21)
        Me.numVal2.TabIndex = 92
        '
        'pnlDate
        '
        Me.pnlDate.Controls.Add(Me.DTto)
        Me.pnlDate.Controls.Add(Me.DTfrom)
        Me.pnlDate.Controls.Add(Me.Label5)
        Me.pnlDate.Controls.Add(Me.Label6)
        Me.pnlDate.Location = New System.Drawing.Point(434, 16)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(575, 43)
        Me.pnlDate.TabIndex = 99
        Me.pnlDate.Visible = False
        '
        'DTto
        '
        Me.DTto.CustomFormat = "ddd, dd.MM.yyyy"
        Me.DTto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTto.Location = New System.Drawing.Point(299, 15)
        Me.DTto.Name = "DTto"
        Me.DTto.Size = New System.Drawing.Size(99, 21)
        Me.DTto.TabIndex = 93
        '
        'DTfrom
        '
        Me.DTfrom.CustomFormat = "ddd, dd.MM.yyyy"
        Me.DTfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DTfrom.Location = New System.Drawing.Point(149, 15)
        Me.DTfrom.Name = "DTfrom"
        Me.DTfrom.Size = New System.Drawing.Size(99, 21)
        Me.DTfrom.TabIndex = 92
        '
        'Label5
        '
        Me.Label5.AutoSize = True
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
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(8, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(107, 15)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Profiledate: from"
        '
        'cmdClear
        '
        Me.cmdClear.BackColor = System.Drawing.Color.White
        Me.cmdClear.ButtonTheme = CButton.CButton.Themes.Generic_Blue
        Me.cmdClear.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdClear.Location = New System.Drawing.Point(150, 82)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(135, 27)
        Me.cmdClear.TabIndex = 90
        Me.cmdClear.Text = "Clear Filter"
        Me.cmdClear.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdLoadProfile
        '
        Me.cmdLoadProfile.BackColor = System.Drawing.Color.White
        Me.cmdLoadProfile.ButtonTheme = CButton.CButton.Themes.Generic_Blue
        Me.cmdLoadProfile.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLoadProfile.ForeColor = System.Drawing.Color.LightGray
        Me.cmdLoadProfile.Location = New System.Drawing.Point(11, 576)
        Me.cmdLoadProfile.Name = "cmdLoadProfile"
        Me.cmdLoadProfile.Size = New System.Drawing.Size(115, 37)
        Me.cmdLoadProfile.TabIndex = 93
        Me.cmdLoadProfile.Text = "Load Profile"
        Me.cmdLoadProfile.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.White
        Me.cmdClose.ButtonTheme = CButton.CButton.Themes.Generic_Blue
        Me.cmdClose.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.Color.LightGray
        Me.cmdClose.Location = New System.Drawing.Point(578, 574)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(115, 37)
        Me.cmdClose.TabIndex = 88
        Me.cmdClose.Text = "close"
        Me.cmdClose.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'cmdGO
        '
        Me.cmdGO.BackColor = System.Drawing.Color.White
        Me.cmdGO.ButtonTheme = CButton.CButton.Themes.Generic_Blue
        Me.cmdGO.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdGO.Location = New System.Drawing.Point(9, 81)
        Me.cmdGO.Name = "cmdGO"
        Me.cmdGO.Size = New System.Drawing.Size(135, 27)
        Me.cmdGO.TabIndex = 85
        Me.cmdGO.Text = "Go"
        Me.cmdGO.ThemeColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(146, Byte), Integer))
        '
        'frmProfFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(703, 618)
        Me.Controls.Add(Me.pnlDate)
        Me.Controls.Add(Me.pnlValues)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmbFilter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cmdLoadProfile)
        Me.Controls.Add(Me.LstProfiles)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdGO)
        Me.Controls.Add(Me.pnlProfname)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(709, 647)
        Me.Name = "frmProfFilter"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Profile filter"
        Me.pnlProfname.ResumeLayout(False)
        Me.pnlProfname.PerformLayout()
        Me.pnlValues.ResumeLayout(False)
        Me.pnlValues.PerformLayout()
        CType(Me.numVal1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numVal2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDate.ResumeLayout(False)
        Me.pnlDate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdGO As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdClear As CButton.CButton
    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    Friend WithEvents LstProfiles As System.Windows.Forms.ListView
    Friend WithEvents cmdLoadProfile As CButton.CButton
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents pnlProfname As System.Windows.Forms.Panel
    Friend WithEvents numVal2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numVal1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents DTto As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlValues As System.Windows.Forms.Panel
    Friend WithEvents lblValuetypeTo As System.Windows.Forms.Label
    Friend WithEvents lblValuetypeFrom As System.Windows.Forms.Label
    Friend WithEvents pnlDate As System.Windows.Forms.Panel
End Class
