' Declares this part of the partial main form: Friend WithEvents fields for labels, check boxes,
' panels, a split container, a track bar, a chart, a timer and CButton.CButton controls. Because
' the fields are WithEvents, a handler elsewhere in the class whose Handles clause names one of
' them follows whatever object the field holds, and assigning a new object moves those handlers to
' it. Until assigned, each field is Nothing.
Imports System.Threading
Imports System.IO.Ports

Partial Public Class frmMain


    Inherits System.Windows.Forms.Form

    Friend WithEvents lblDevTR2 As System.Windows.Forms.Label
    Friend WithEvents lblDevTR1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblDevTimeRoast2 As System.Windows.Forms.Label
    Friend WithEvents lblDevTimeRoast1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblDevTimeCrack2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblDevTimeCrack1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblFirstCrack As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdDestoning As CButton.CButton
    Friend WithEvents cmdCoolingCycle As CButton.CButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblRPM As System.Windows.Forms.Label
    Friend WithEvents opDSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents cmdDumpTemp As CButton.CButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblTurnPoint As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar keeps Value between its Minimum and Maximum, so readers of this field always get
    ''' an integer in that range.
    ''' </summary>
    Friend WithEvents tbDrumSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblTurnP As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbl1stCrack As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmdMyAcount As CButton.CButton
    ''' <summary>
    ''' These Panel1 and Panel2 fields are separate from the SCMain.Panel1 and SCMain.Panel2
    ''' properties that a SplitContainer exposes for its two halves.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents SCMain As System.Windows.Forms.SplitContainer
    Friend WithEvents cmdFS As CButton.CButton
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents cmdLoadTemp As CButton.CButton
    ''' <summary>
    ''' Chart series and points are reached through this field.
    ''' </summary>
    Friend WithEvents Graph As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents chkAddNote As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents opNotes As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, and only while Enabled is True, so its
    ''' handler can update these controls without Invoke.
    ''' </summary>
    Friend WithEvents tmrWriteProfileNEW As System.Windows.Forms.Timer
End Class
