<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetTemp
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
        Dim CSTrackBar_ColorPack1 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim CSTrackBar_ColorPack5 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim CSTrackBar_ColorPack6 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient1 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient2 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetTemp))
        Dim CSTrackBar_ColorPack2 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim CSTrackBar_ColorPack3 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim CSTrackBar_ColorPack4 As CSTrackBar.ColorPack = New CSTrackBar.ColorPack()
        Dim ColorLinearGradient3 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Dim ColorLinearGradient4 As CSTrackBar.ColorLinearGradient = New CSTrackBar.ColorLinearGradient()
        Me.cmdCancel = New CButton.CButton()
        Me.cmdStart = New CButton.CButton()
        Me.lblTempType = New System.Windows.Forms.Label()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.tbDumpTemp = New CSTrackBar.gTrackBar()
        Me.lblDumpTemp = New System.Windows.Forms.Label()
        Me.Pextended = New System.Windows.Forms.Panel()
        Me.lblval2 = New System.Windows.Forms.Label()
        Me.tb2ndVal = New CSTrackBar.gTrackBar()
        Me.lbltype2 = New System.Windows.Forms.Label()
        Me.Pextended.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdCancel.ButtonTheme = CButton.CButton.Themes.Button
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(205, 192)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(103, 38)
        Me.cmdCancel.TabIndex = 85
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.ThemeColor = System.Drawing.Color.IndianRed
        '
        'cmdStart
        '
        Me.cmdStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdStart.ButtonTheme = CButton.CButton.Themes.Button
        Me.cmdStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStart.Location = New System.Drawing.Point(63, 192)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(103, 38)
        Me.cmdStart.TabIndex = 86
        Me.cmdStart.Text = "Done"
        Me.cmdStart.ThemeColor = System.Drawing.Color.YellowGreen
        '
        'lblTempType
        '
        Me.lblTempType.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTempType.Location = New System.Drawing.Point(-1, 62)
        Me.lblTempType.Name = "lblTempType"
        Me.lblTempType.Size = New System.Drawing.Size(199, 18)
        Me.lblTempType.TabIndex = 79
        Me.lblTempType.Text = "Drop Temp"
        Me.lblTempType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.Black
        Me.lblNote.Location = New System.Drawing.Point(20, 9)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(332, 46)
        Me.lblNote.TabIndex = 78
        Me.lblNote.Text = "Set the target drop temp (When the beans are to be dumped)."
        '
        'tbDumpTemp
        '
        Me.tbDumpTemp.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tbDumpTemp.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDumpTemp.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDumpTemp.BackColor = System.Drawing.Color.Transparent
        Me.tbDumpTemp.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.Gradient
        CSTrackBar_ColorPack1.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack1.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack1.Highlight = System.Drawing.Color.Cyan
        Me.tbDumpTemp.ColorDown = CSTrackBar_ColorPack1
        CSTrackBar_ColorPack5.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack5.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack5.Highlight = System.Drawing.Color.Cyan
        Me.tbDumpTemp.ColorHover = CSTrackBar_ColorPack5
        CSTrackBar_ColorPack6.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack6.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack6.Highlight = System.Drawing.Color.Cyan
        Me.tbDumpTemp.ColorUp = CSTrackBar_ColorPack6
        Me.tbDumpTemp.FloatValueFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDumpTemp.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbDumpTemp.Label = ""
        Me.tbDumpTemp.Location = New System.Drawing.Point(-1, 101)
        Me.tbDumpTemp.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tbDumpTemp.MaxValue = 230
        Me.tbDumpTemp.MinValue = 35
        Me.tbDumpTemp.Name = "tbDumpTemp"
        Me.tbDumpTemp.ShowFocus = False
        Me.tbDumpTemp.Size = New System.Drawing.Size(374, 45)
        Me.tbDumpTemp.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tbDumpTemp.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient1.ColorA = System.Drawing.Color.Turquoise
        ColorLinearGradient1.ColorB = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tbDumpTemp.SliderColorHigh = ColorLinearGradient1
        ColorLinearGradient2.ColorA = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorLinearGradient2.ColorB = System.Drawing.Color.Turquoise
        Me.tbDumpTemp.SliderColorLow = ColorLinearGradient2
        Me.tbDumpTemp.SliderImage = CType(resources.GetObject("tbDumpTemp.SliderImage"), System.Drawing.Bitmap)
        Me.tbDumpTemp.SliderSize = New System.Drawing.Size(40, 40)
        Me.tbDumpTemp.SliderWidthHigh = 10.0!
        Me.tbDumpTemp.SliderWidthLow = 10.0!
        Me.tbDumpTemp.TabIndex = 125
        Me.tbDumpTemp.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tbDumpTemp.TickThickness = 2.0!
        Me.tbDumpTemp.Value = 150
        Me.tbDumpTemp.ValueAdjusted = 150.0!
        Me.tbDumpTemp.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.Div10
        Me.tbDumpTemp.ValueStrFormat = "000"
        '
        'lblDumpTemp
        '
        Me.lblDumpTemp.AutoSize = True
        Me.lblDumpTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDumpTemp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDumpTemp.Location = New System.Drawing.Point(204, 55)
        Me.lblDumpTemp.Name = "lblDumpTemp"
        Me.lblDumpTemp.Size = New System.Drawing.Size(102, 37)
        Me.lblDumpTemp.TabIndex = 126
        Me.lblDumpTemp.Text = "200°F"
        Me.lblDumpTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pextended
        '
        Me.Pextended.Controls.Add(Me.lblval2)
        Me.Pextended.Controls.Add(Me.tb2ndVal)
        Me.Pextended.Controls.Add(Me.lbltype2)
        Me.Pextended.Location = New System.Drawing.Point(-1, 169)
        Me.Pextended.Name = "Pextended"
        Me.Pextended.Size = New System.Drawing.Size(374, 110)
        Me.Pextended.TabIndex = 127
        Me.Pextended.Visible = False
        '
        'lblval2
        '
        Me.lblval2.AutoSize = True
        Me.lblval2.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblval2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblval2.Location = New System.Drawing.Point(205, 14)
        Me.lblval2.Name = "lblval2"
        Me.lblval2.Size = New System.Drawing.Size(97, 37)
        Me.lblval2.TabIndex = 129
        Me.lblval2.Text = "200°F"
        Me.lblval2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tb2ndVal
        '
        Me.tb2ndVal.ArrowColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tb2ndVal.ArrowColorHover = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tb2ndVal.ArrowColorUp = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tb2ndVal.BackColor = System.Drawing.Color.Transparent
        Me.tb2ndVal.BrushStyle = CSTrackBar.gTrackBar.eBrushStyle.Gradient
        CSTrackBar_ColorPack2.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack2.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack2.Highlight = System.Drawing.Color.Cyan
        Me.tb2ndVal.ColorDown = CSTrackBar_ColorPack2
        CSTrackBar_ColorPack3.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack3.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack3.Highlight = System.Drawing.Color.Cyan
        Me.tb2ndVal.ColorHover = CSTrackBar_ColorPack3
        CSTrackBar_ColorPack4.Border = System.Drawing.Color.Teal
        CSTrackBar_ColorPack4.Face = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        CSTrackBar_ColorPack4.Highlight = System.Drawing.Color.Cyan
        Me.tb2ndVal.ColorUp = CSTrackBar_ColorPack4
        Me.tb2ndVal.FloatValueFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2ndVal.FloatValueFontColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tb2ndVal.Label = ""
        Me.tb2ndVal.Location = New System.Drawing.Point(0, 58)
        Me.tb2ndVal.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tb2ndVal.MaxValue = 100
        Me.tb2ndVal.Name = "tb2ndVal"
        Me.tb2ndVal.ShowFocus = False
        Me.tb2ndVal.Size = New System.Drawing.Size(372, 52)
        Me.tb2ndVal.SliderCapEnd = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        Me.tb2ndVal.SliderCapStart = System.Drawing.Drawing2D.LineCap.DiamondAnchor
        ColorLinearGradient3.ColorA = System.Drawing.Color.Turquoise
        ColorLinearGradient3.ColorB = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.tb2ndVal.SliderColorHigh = ColorLinearGradient3
        ColorLinearGradient4.ColorA = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(247, Byte), Integer))
        ColorLinearGradient4.ColorB = System.Drawing.Color.Turquoise
        Me.tb2ndVal.SliderColorLow = ColorLinearGradient4
        Me.tb2ndVal.SliderImage = CType(resources.GetObject("tb2ndVal.SliderImage"), System.Drawing.Bitmap)
        Me.tb2ndVal.SliderSize = New System.Drawing.Size(40, 40)
        Me.tb2ndVal.SliderWidthHigh = 10.0!
        Me.tb2ndVal.SliderWidthLow = 10.0!
        Me.tb2ndVal.TabIndex = 128
        Me.tb2ndVal.TickColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tb2ndVal.TickThickness = 2.0!
        Me.tb2ndVal.Value = 50
        Me.tb2ndVal.ValueAdjusted = 50.0!
        Me.tb2ndVal.ValueDivisor = CSTrackBar.gTrackBar.eValueDivisor.Div10
        Me.tb2ndVal.ValueStrFormat = "000"
        '
        'lbltype2
        '
        Me.lbltype2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbltype2.Location = New System.Drawing.Point(0, 21)
        Me.lbltype2.Name = "lbltype2"
        Me.lbltype2.Size = New System.Drawing.Size(199, 18)
        Me.lbltype2.TabIndex = 127
        Me.lbltype2.Text = "2nd Temp"
        Me.lbltype2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSetTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(372, 246)
        Me.Controls.Add(Me.Pextended)
        Me.Controls.Add(Me.lblDumpTemp)
        Me.Controls.Add(Me.tbDumpTemp)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.lblTempType)
        Me.Controls.Add(Me.lblNote)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(388, 285)
        Me.Name = "frmSetTemp"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Set Drop Temp"
        Me.Pextended.ResumeLayout(False)
        Me.Pextended.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As CButton.CButton
    Friend WithEvents cmdStart As CButton.CButton
    Friend WithEvents lblTempType As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents tbDumpTemp As CSTrackBar.gTrackBar
    Friend WithEvents lblDumpTemp As System.Windows.Forms.Label
    Friend WithEvents Pextended As System.Windows.Forms.Panel
    Friend WithEvents lblval2 As System.Windows.Forms.Label
    Friend WithEvents tb2ndVal As CSTrackBar.gTrackBar
    Friend WithEvents lbltype2 As System.Windows.Forms.Label
End Class
