Partial Class frmProfileComparer
    Inherits System.Windows.Forms.Form

    Friend WithEvents TCMain As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents lblCurrentAmbients As System.Windows.Forms.Label
    Friend WithEvents cmdRemove As CButton.CButton
    Friend WithEvents cmdAddRule As CButton.CButton
    Friend WithEvents LstProfiles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblCurrPlotBean As System.Windows.Forms.Label
    Friend WithEvents chkZoomBean As System.Windows.Forms.CheckBox
    Friend WithEvents GraphBean As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotExht As System.Windows.Forms.Label
    Friend WithEvents chkZoomExht As System.Windows.Forms.CheckBox
    Friend WithEvents GraphExhaust As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotFlue As System.Windows.Forms.Label
    Friend WithEvents chkZoomFlue As System.Windows.Forms.CheckBox
    Friend WithEvents GraphFlue As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotGas As System.Windows.Forms.Label
    Friend WithEvents chkZoomGas As System.Windows.Forms.CheckBox
    Friend WithEvents GraphGas As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotFan As System.Windows.Forms.Label
    Friend WithEvents chkZoomFan As System.Windows.Forms.CheckBox
    Friend WithEvents GraphFan As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotDrum As System.Windows.Forms.Label
    Friend WithEvents chkZoomDrum As System.Windows.Forms.CheckBox
End Class
