' Declares fields of a designer-generated partial form: three controls, a public settings object
' and flag, and private flags, each starting at Nothing, False or zero.
Imports System.IO.Ports
Imports CDat
Imports CSet

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lockSlidersorPickers As System.Windows.Forms.PictureBox
    Friend WithEvents cmbBaudrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label91 As System.Windows.Forms.Label

    Public ApplyUpdates As Boolean

    Public AppS As CSet.CSettings

    ''' <summary>
    ''' Dim at class level makes this field private, like the fields marked Private.
    ''' </summary>
    Dim iStep As Integer

    Private FHelper As CDat.CFunctions

    Private bCancel As Boolean

    Private bApply As Boolean

    Private bResetRoasterAtApply As Boolean

    ''' <summary>True once Load has shown the saved values; until then IsInRange checks nothing.</summary>
    Private Settings_Profiles As Boolean

End Class
