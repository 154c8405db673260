<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The form's own conversions, as every other form holds one.
    ''' </summary>
    Public func As New CDat.CFunctions

    ''' <summary>
    ''' FormReady starts as False, the default for a Boolean field. It is Public, so code outside
    ''' the form can set or read it at any time.
    ''' </summary>
    Public FormReady As Boolean
    ''' <summary>
    ''' TempUnit starts as 0 until something assigns it.
    ''' </summary>
    Public TempUnit As Integer


    ''' <summary>
    ''' ProfData starts as Nothing. Assigning a DataSet here stores a reference, not a copy, so
    ''' changes made through the form and through the caller's variable reach the same tables.
    ''' </summary>
    Public ProfData As DataSet

    ' The series the rules read (the recorded bean curve in Graph) and write (gas, fan and the
    ' extra setting in GraphP), as FillGraph fills them.
    Private Const graphCol As String = "BT", gasTempCol As String = "GasE", fanSpeedCol As String = "FanE", attr1Col As String = "DT"

End Class
