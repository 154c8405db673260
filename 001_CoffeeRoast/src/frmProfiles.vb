' Declares the control fields and per-form state of a profile window whose layout is built by
' InitializeComponent, along with its constructor and disposal. Controls are declared WithEvents,
' so methods with Handles clauses attach to whatever instance each field holds. Object fields are
' created during construction, before InitializeComponent runs, so they already exist while
' controls are set up. Numeric fields start at zero unless given another value.
Imports System.Web
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProfiles
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that reassigning one of these fields moves Handles-clause handlers from the
    ''' old control to the new one, and setting a field to Nothing leaves them detached.
    ''' </summary>
    Friend WithEvents cmdFS As CButton.CButton
    Friend WithEvents cmdProfCompare As CButton.CButton
    Friend WithEvents LockComparer As System.Windows.Forms.PictureBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents SCMain As System.Windows.Forms.SplitContainer
    Friend WithEvents Graph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GraphP As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents opDSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents radRPM As System.Windows.Forms.RadioButton
    Friend WithEvents lblTurnPoint As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkAddNote As System.Windows.Forms.CheckBox
    Friend WithEvents opNotes As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCupping As CButton.CButton
    Friend WithEvents lockCupping As System.Windows.Forms.PictureBox
    Friend WithEvents lockTpoint As System.Windows.Forms.PictureBox
    Friend WithEvents lockNotes As System.Windows.Forms.PictureBox
    Friend WithEvents lbl1stCrackStart As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lockZoom As System.Windows.Forms.PictureBox
    Friend WithEvents lockDspeed1 As System.Windows.Forms.PictureBox
    Friend WithEvents lockDspeed As System.Windows.Forms.PictureBox
    Friend WithEvents lockNotes1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCloud As CButton.CButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' These initializers run after the implicit base constructor call and before the body of New,
    ''' so each frmProfiles instance gets its own profiler, functions object, tables and datasets.
    ''' </summary>
    Public ProfileData As CProf.Profiler = New CProf.Profiler()
    Public Func As CDat.CFunctions = New CDat.CFunctions()
    Public CuppingData As DataTable = New DataTable
    Public ProfileCupData As DataTable = New DataTable
    Public Profdata As DataSet = New DataSet
    Public Comparedata As DataSet = New DataSet
    Public CurrProfile As Integer = 0
    Public CompareProfile As Integer = 0
    Private lastError As String
    Private Loading As Boolean = False
    Private formshown As Boolean = False
    Public CupDetails As CProf.Profiler.ExtraData
    Public AdvancedEdit As CProf.Profiler.AdvancedData
    Public CupNotes As String = ""
    Public imCup As Bitmap
    Public imGraph As Bitmap
    Public imRoR As Bitmap
    Private lastHeight As Double
    Private lastWidth As Double
    Public ProfileXfer As Boolean = False
    Private BufferTime As Integer
    ''' <summary>
    ''' Dim at class level makes this list Private; it starts empty with the form.
    ''' </summary>
    Dim actlist As List(Of Integer) = New List(Of Integer)
    ''' <summary>
    ''' Every declarator on these lines is a Double, so all of them begin at 0 until assigned.
    ''' </summary>
    Public BRoRAvgComp, DRoRAvgComp, ERoRAvgComp, FRoRAvgComp As Double
    Public BRoRAvg, DRoRAvg, ERoRAvg, FRoRAvg As Double
    Public BRoRModeComp, DRoRModeComp, ERoRModeComp, FRoRModeComp As Double
    Public BRoRMode, DRoRMode, ERoRMode, FRoRMode As Double
    Public NoteStr As String
    Public Notestr1 As String
    Private Crnt1stX As Integer = 0
    Private Crnt2ndX As Integer = 0
    Private CrntTPTX As Integer = 0
    Private CrntCMNTX As Integer = 0
    ''' <summary>
    ''' These two start at -1 while the matching Crnt2ndX and CrntTPTX start at 0, so each pair
    ''' differs until first assigned.
    ''' </summary>
    Private LastCrnt2ndX As Integer = -1
    Private LastCrntTPT As Integer = -1

    Public AgtronData As String = ""
    Public DevC1 As Double
    Public DevC2 As Double
    Public DevCC1 As Double
    Public DevCC2 As Double
    Public DevR1 As Double
    Public DevR2 As Double
    Public DevRC1 As Double
    Public DevRC2 As Double
    Public DevC1Report As String
    Public DevC2Report As String
    Public DevR1Report As String
    Public DevR2Report As String
    Public DevCDiff1 As Double
    Public DevCDiff2 As Double
    Public DevRDiff1 As Double
    Public DevRDiff2 As Double
    Public DevTime1CrackDuration As String
    Public DevTime1RoastDuration As String
    Public DevTime2CrackDuration As String
    Public DevTime2RoastDuration As String
    ''' <summary>
    ''' A frmGraph is constructed with every frmProfiles, whether or not it is ever shown.
    ''' </summary>
    Public frmRoR As frmGraph = New frmGraph
    Public UpdatingAdvancedprofiles As Boolean = False
    Public CPMDefVal As Integer = 0
    Public ProfRules As List(Of CDat.CFunctions.Rule)
    Private EventBusy As Boolean = False
    Public ExtraDataStr As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Components are released only on an explicit Dispose, not on the finalizer path where
            ' disposing is False; the Nothing check covers a container that was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
