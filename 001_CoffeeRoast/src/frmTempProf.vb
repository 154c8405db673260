' Declares the control fields of a designer-generated Windows Form that holds repeated groups of
' settings, each group identified by a numeric suffix. Groups 8, 9 and 10 each have a Panel,
' NumericUpDown boxes named inst, max, fan, gas and min, a CheckBox, and several labels. Group 7
' declares its fan, gas and min boxes and its CheckBox here. Two CButton controls, an enable
' CheckBox and two public Boolean flags complete the form's declared state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTempProf
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets any code in the same assembly reach these controls and lets event
    ''' handlers attach through Handles clauses. Assigning a new control to one of these fields
    ''' moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents fan7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents gas7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents min7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Within each numbered group the names differ only in their prefix, and the shared suffix is
    ''' all that ties a panel to its boxes and CheckBox. Renaming one member of a group therefore
    ''' needs the same change to its siblings to keep them matched.
    ''' </summary>
    Friend WithEvents P8 As System.Windows.Forms.Panel
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents inst8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents fan8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents gas8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents min8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents P10 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents inst10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents fan10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents gas10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents min10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents P9 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents inst9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents max9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents fan9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents gas9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents min9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Both buttons use the CButton.CButton type rather than a standard Windows Forms Button, so
    ''' the project needs the assembly that defines that type in order to compile.
    ''' </summary>
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents chkEnableTemp As System.Windows.Forms.CheckBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label

    ''' <summary>
    ''' These are public fields with no property logic, so any caller can change them directly. As
    ''' Booleans they start as False until some code sets them.
    ''' </summary>
    Public keepOpen As Boolean
    Public IsLoaded As Boolean
End Class
