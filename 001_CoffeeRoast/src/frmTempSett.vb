' Defines the form's fields: numbered groups of temperature rule controls, each with minimum and
' maximum temperature, gas and fan NumericUpDowns plus an enable CheckBox, along with a delay
' setting, a global enable CheckBox and Close and Update buttons. The constructor builds the
' controls through InitializeComponent before anything else runs. The IsLoaded, keepOpen and AppS
' fields carry state that other code may read or set. Dispose releases the designer's component
' container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTempSett
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The Close and Update buttons are CButton.CButton controls, not standard Buttons; WithEvents
    ''' lets Handles clauses bind to their events.
    ''' </summary>
    Friend WithEvents cmdClose As CButton.CButton
    Friend WithEvents cmdUpdate As CButton.CButton
    Friend WithEvents PRules2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each numbered panel groups one rule's controls that share its digit; for example, P6 holds
    ''' min6, max6, gas6, fan6 and chk6.
    ''' </summary>
    Friend WithEvents P6 As System.Windows.Forms.Panel
    Friend WithEvents max6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents fan6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents gas6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents min6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents P10 As System.Windows.Forms.Panel
    Friend WithEvents max10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents fan10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents gas10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents min10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents P7 As System.Windows.Forms.Panel
    Friend WithEvents max7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents fan7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents gas7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents min7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents P8 As System.Windows.Forms.Panel
    Friend WithEvents max8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents fan8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents gas8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents min2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents P3 As System.Windows.Forms.Panel
    Friend WithEvents max3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents fan3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents gas3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents min3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents P4 As System.Windows.Forms.Panel
    Friend WithEvents max4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents fan4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents gas4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents min4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' numDelay and chkEnableTemp stand apart from the numbered groups and are not tied by name to
    ''' any single rule panel.
    ''' </summary>
    Friend WithEvents numDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents chkEnableTemp As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    ''' <summary>
    ''' False until the form has loaded: the range checks stay silent while its values are set up.
    ''' </summary>
    Public IsLoaded As Boolean = False

    ''' <summary>The units as frmMain.tempUnit holds them, named for UpdatetempVals.</summary>
    Public Enum cbTempUnit
        ''' <summary>
        ''' Each member takes its value from CDat.Temp, so a plain cast converts between a
        ''' cbTempUnit and the matching CDat.Temp value, and the two compare equal as numbers.
        ''' </summary>
        CelsiusUnit = CDat.Temp.Celsius
        FahrenheitUnit = CDat.Temp.farenheit
        KelvinUnit = CDat.Temp.reaumo
    End Enum

    ''' <summary>
    ''' Starts True and is Public; no code in this class reads or changes it.
    ''' </summary>
    Public keepOpen As Boolean = True
    ''' <summary>
    ''' Created along with the form, so each frmTempSett instance starts with its own CSet.CSettings
    ''' object.
    ''' </summary>
    Public AppS As New CSet.CSettings

    ''' <summary>
    ''' InitializeComponent has to run first, because until it does every WithEvents control field
    ''' above is Nothing and any access to them would throw.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws, so
        ' the form itself is still released.
        Try
            ' Managed components are released only on an explicit Dispose, when disposing is True;
            ' the container can be Nothing when the form holds no such components, which is why it
            ' is checked.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
