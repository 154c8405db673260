' Declares the fields of a Windows Forms window: chart, label, check box, tab page, split
' container and button controls, a Profiler object, message strings, a DataSet and sixteen public
' Double values, plus a constructor and a Dispose override. The Double fields start at zero and
' the DataSet at Nothing until other code assigns them, and the constructor only calls
' InitializeComponent.
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel
Imports CProf

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the controls WithEvents lets Handles clauses bind to them, and assigning a new
    ''' control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents GraphDrum As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotDrumSpeed As System.Windows.Forms.Label
    Friend WithEvents chkZoomDrumSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents GraphDrumSpeed As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblCurrPlotRoR As System.Windows.Forms.Label
    Friend WithEvents chkZoomRoR As System.Windows.Forms.CheckBox
    Friend WithEvents GraphRoR As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents cmdClear As CButton.CButton
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblLoading As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents chkZoomMixed As System.Windows.Forms.CheckBox
    Friend WithEvents opDSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents opFan As System.Windows.Forms.CheckBox
    Friend WithEvents opGas As System.Windows.Forms.CheckBox
    Friend WithEvents opFlue As System.Windows.Forms.CheckBox
    Friend WithEvents opExht As System.Windows.Forms.CheckBox
    Friend WithEvents opDrum As System.Windows.Forms.CheckBox
    Friend WithEvents opBean As System.Windows.Forms.CheckBox
    Friend WithEvents SCMain As System.Windows.Forms.SplitContainer
    Friend WithEvents GraphMixed As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GraphMixedP As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents opRoR As System.Windows.Forms.CheckBox
    Friend WithEvents lblCurrPlotMixed As System.Windows.Forms.Label

    ''' <summary>
    ''' A new Profiler is created with each form instance; being Public, other code may read or
    ''' replace it.
    ''' </summary>
    Public ProfileData As New Profiler
    ' The warning when Remove finds no profile chosen, titled with the program's name and version.
    Private ReadOnly strNoSelectProf As String = "No profile is selected."
    Private ReadOnly strAppnameVersion As String = Application.ProductName & " " & Application.ProductVersion
    ''' <summary>
    ''' Dim at class level makes this field Private.
    ''' </summary>
    Dim DS_Comp As DataSet
    ''' <summary>
    ''' Each name here has a counterpart without the Comp suffix on the next line; both sets stay 0
    ''' until assigned.
    ''' </summary>
    Public BRoRAvgComp, DRoRAvgComp, ERoRAvgComp, FRoRAvgComp As Double
    Public BRoRAvg, DRoRAvg, ERoRAvg, FRoRAvg As Double
    Public BRoRModeComp, DRoRModeComp, ERoRModeComp, FRoRModeComp As Double
    Public BRoRMode, DRoRMode, ERoRMode, FRoRMode As Double

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Dispose still runs if disposing the container
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
