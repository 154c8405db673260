''' <summary>
''' A dialog that collects one roast rule: an on/off flag, a temperature range, gas, fan, drum speed
''' and an instance count. On load it reads frmMain.proSweet and frmMain.tempUnit to unlock the
''' drum-speed controls and to set the unit labels and range limits. Each slider is paired with a
''' numeric box, and ValueChanged handlers copy values between them in both directions. The minimum
''' and maximum range sliders also limit each other so the minimum stays below the maximum. Pressing
''' OK copies the values into the public fields and sets IsOk before closing, so the caller reads
''' IsOk and the fields after the form closes; Cancel leaves IsOk False.
''' </summary>
Public Class frmAddEditRule
    Public IsEdit As Boolean = False
    Public RuleIndex As Integer = 0
    Public Roasting As Boolean = False
    Public IsOk As Boolean = False

    ''' <summary>
    ''' These result fields are filled only by cmdOK_Click, so they hold meaningful values only when
    ''' IsOk is True; isEnabled is stored as 1 or 0 rather than as a Boolean.
    ''' </summary>
    Public isEnabled As Integer
    Public FromTemp As Integer
    Public ToTemp As Integer
    Public Gas As Integer
    Public Fan As Integer
    Public DrumSpeed As Integer
    Public Instances As Integer


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmAddEditRule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drum-speed controls are enabled only when proSweet is True; otherwise the lock is
        ' shown and those controls are not touched here.
        If frmMain.proSweet = True Then
            Me.tbDSpeed.Enabled = True
            Me.lblDrSp.Enabled = True
            Me.lockDSP.Visible = False
        Else
            Me.lockDSP.Visible = True
        End If

        ' The Fahrenheit limits are the Celsius limits converted, for example 400 × 9/5 + 32 = 752
        ' and 0 °C = 32 °F, so both units cover the same physical range.
        Select Case frmMain.tempUnit
            Case Is = 0 'Celsius
                Me.lblT1.Text = "°C"
                Me.lblT2.Text = "°C"
                Me.lblDeg.Text = "°C"
                Me.lblDeg1.Text = "°C"

                Me.numFrom.Minimum = 0
                Me.numFrom.Maximum = 400
                Me.numTo.Minimum = 0
                Me.numTo.Maximum = 400

                Me.lblMinval.Minimum = 0
                Me.lblMaxval.Minimum = 0
                Me.lblMinval.Maximum = 400
                Me.lblMaxval.Maximum = 400

                Me.tbRangeMin.MaxValue = 400
                Me.tbRangeMax.MaxValue = 400

            Case Is = 1
                Me.lblT1.Text = "°F"
                Me.lblT2.Text = "°F"
                Me.lblDeg1.Text = "°F"
                Me.lblDeg.Text = "°F"

                Me.numFrom.Minimum = 32
                Me.numFrom.Maximum = 752
                Me.numTo.Minimum = 32
                Me.numTo.Maximum = 752

                Me.lblMinval.Minimum = 32
                Me.lblMaxval.Minimum = 32
                Me.lblMinval.Maximum = 752
                Me.lblMaxval.Maximum = 752

                Me.tbRangeMin.MaxValue = 752
                Me.tbRangeMax.MaxValue = 752

            Case Is = 2
                Me.lblT1.Text = "°Ré"

        End Select

        ' IsEdit only changes the button caption here; RuleIndex and the fields are not used to
        ' fill the controls in this code.
        If IsEdit Then Me.cmdOK.Text = "Modify Rule"
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If Me.chkEnabled.IsOn Then
            Me.isEnabled = 1
        Else
            Me.isEnabled = 0
        End If

        ' FromTemp and ToTemp are assigned again below from lblMinval and lblMaxval, so the caller
        ' receives the numeric-box values.
        Me.FromTemp = Me.tbRangeMin.Value
        Me.ToTemp = Me.tbRangeMax.Value
        Me.Gas = Me.tbGas.Value
        Me.Fan = Me.tbFan.Value
        Me.DrumSpeed = Me.tbDSpeed.Value
        Me.Instances = Me.tbInstances.Value

        'following put in above instead of tbRange
        Me.FromTemp = Me.lblMinval.Value
        Me.ToTemp = Me.lblMaxval.Value
        Me.Gas = Me.tbGas.Value
        Me.Fan = Me.tbFan.Value
        Me.DrumSpeed = Me.tbDSpeed.Value
        Me.Instances = Me.tbInstances.Value

        ' IsOk is set before Close so the caller can tell OK apart from Cancel or closing the
        ' window.
        Me.IsOk = True
        Me.Close()
    End Sub

    Private Sub SelectText(sender As Object, e As EventArgs) Handles numFrom.GotFocus, numTo.GotFocus, numGas.GotFocus, numFan.GotFocus, numDrum.GotFocus
        ' Only NumericUpDown controls are wired to this handler, so the cast holds; selecting all
        ' the text lets the user's typing replace the old value.
        Dim s = CType(sender, NumericUpDown)
        s.Select(0, s.Text.Length)
    End Sub

    Private Sub tbRangeMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbRangeMin.ValueChanged, tbRangeMin.Scroll
        Try
            ' This keeps the maximum at least one degree above the minimum; for example, a minimum
            ' of 180 makes 181 the lowest allowed maximum.
            Me.tbRangeMax.MinValue = tbRangeMin.Value + 1
            Me.lblMaxval.Minimum = Me.tbRangeMax.MinValue

            Me.lblMinval.Value = Me.tbRangeMin.Value
        Catch
            ' When an assignment fails, lblMinval's Maximum is raised if it is below the slider
            ' value, and the value is then set again.
            If Me.lblMinval.Maximum < Me.tbRangeMin.Value Then
                Me.lblMinval.Maximum = Me.tbRangeMin.Value
                Me.lblMinval.Value = Me.tbRangeMin.Value
            End If
        End Try

    End Sub

    Private Sub tbRangeMax_ValueChanged(sender As Object, e As EventArgs) Handles tbRangeMax.Scroll, tbRangeMax.ValueChanged
        ' This mirrors the minimum handler: a maximum of 250 caps the minimum slider and lblMinval
        ' at 249.
        tbRangeMin.MaxValue = tbRangeMax.Value - 1
        Me.lblMinval.Maximum = Me.tbRangeMin.MaxValue
        Me.lblMaxval.Value = Me.tbRangeMax.Value
    End Sub

    Private Sub tbGas_ValueChanged(sender As Object, e As EventArgs) Handles tbGas.ValueChanged
        Me.lblGas.Value = Me.tbGas.Value
    End Sub

    Private Sub tbFan_ValueChanged(sender As Object, e As EventArgs) Handles tbFan.ValueChanged, tbFan.Scroll
        Me.lblFan.Value = Me.tbFan.Value
    End Sub

    Private Sub tbDSpeed_ValueChanged(sender As Object, e As EventArgs) Handles tbDSpeed.ValueChanged, tbDSpeed.Scroll
        Me.lblDrSp.Value = Me.tbDSpeed.Value
    End Sub

    Private Sub tbInstances_ValueChanged(sender As Object, e As EventArgs) Handles tbInstances.ValueChanged, tbInstances.Scroll
        ' The instance count is written as text, unlike the other pairs, which pass a numeric
        ' Value.
        Me.lblInstances.Text = CType(Me.tbInstances.Value, String)
    End Sub

    ''' <summary>
    ''' This runs in the opposite direction to tbGas_ValueChanged, so typing in the box moves the
    ''' slider.
    ''' </summary>
    Private Sub lblGas_TextChanged(sender As Object, e As EventArgs) Handles lblGas.ValueChanged
        Me.tbGas.Value = Me.lblGas.Value
    End Sub

    Private Sub lblFan_TextChanged(sender As Object, e As EventArgs) Handles lblFan.ValueChanged
        Me.tbFan.Value = Me.lblFan.Value
    End Sub

    Private Sub lblDrSp_TextChanged(sender As Object, e As EventArgs) Handles lblDrSp.ValueChanged
        Me.tbDSpeed.Value = Me.lblDrSp.Value
    End Sub

    ''' <summary>
    ''' Setting tbRangeMin here also triggers tbRangeMin_ValueChanged, which updates the maximum's
    ''' lower limits.
    ''' </summary>
    Private Sub lblMinval_TextChanged(sender As Object, e As EventArgs) Handles lblMinval.ValueChanged
        Me.tbRangeMin.Value = Me.lblMinval.Value
    End Sub

    Private Sub lblInstances_TextChanged(sender As Object, e As EventArgs) Handles lblInstances.ValueChanged
        Me.tbInstances.Value = Me.lblInstances.Value
    End Sub

    Private Sub lockDSP_Click(sender As Object, e As EventArgs) Handles lockDSP.Click

    End Sub
End Class
