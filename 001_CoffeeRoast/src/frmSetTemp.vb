''' <summary>
''' Edits one of four frmMain settings with the tbDumpTemp slider: load temperature, cool time,
''' destone time, or, when no flag is set, target dump temperature. The caller sets Loadtemp,
''' CoolTime or DestonTime before showing the form. Start writes the value into frmMain's current or
''' profile field, depending on frmMain.UseProfLoadTemp. In the two time modes it also copies
''' tb2ndVal into Mix1 or Mix2. It then calls UpdateLoadTemp and clears IsCancelled. Load resets
''' IsCancelled to True, so any close other than Start reads as cancelled.
''' </summary>
Public Class frmSetTemp
    Public Loadtemp As Boolean = False
    Public CoolTime As Boolean = False
    Public DestonTime As Boolean = False
    Public IsCancelled As Object = True

    Private Sub tbDumpTemp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDumpTemp.ValueChanged
        If CoolTime = True Or DestonTime = True Then
            ' The two time modes show the value as a time; the other modes show it as a
            ' temperature.
            Me.lblDumpTemp.Text = frmMain.Func.ConvertToTime(tbDumpTemp.Value)
        Else
            Me.lblDumpTemp.Text = frmMain.Func.Deg(tbDumpTemp.Value, True, False, 0, False)
        End If
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' The flags are checked in this order, so if several are set, Loadtemp wins.
        If Loadtemp = True Then
            If frmMain.UseProfLoadTemp = False Then
                frmMain.CurrLoadTemp = CStr(tbDumpTemp.Value)
            Else
                frmMain.ProfLoadTemp = tbDumpTemp.Value
            End If
        ElseIf CoolTime = True Then
            ' The time modes also follow UseProfLoadTemp to choose the current or profile field.
            If frmMain.UseProfLoadTemp = False Then
                frmMain.CurrCoolTime = tbDumpTemp.Value
            Else
                frmMain.ProfCoolTime = tbDumpTemp.Value
            End If
            frmMain.Mix1 = tb2ndVal.Value
        ElseIf DestonTime = True Then
            If frmMain.UseProfLoadTemp = False Then
                frmMain.CurrDestoneTime = tbDumpTemp.Value
            Else
                frmMain.ProfDestoneTime = tbDumpTemp.Value
            End If
            frmMain.Mix2 = tb2ndVal.Value
        Else
            frmMain.TargetDumpTemp = tbDumpTemp.Value
            frmMain.cmdDumpTemp.Text = frmMain.Func.Deg(tbDumpTemp.Value, True, False, 0, False)
        End If

        frmMain.UpdateLoadTemp()
        ' This must run before Close so the caller sees the edit as accepted.
        IsCancelled = False
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Public Sub ShowExtended(ByVal isExtended As Boolean)
        If isExtended = True Then
            Me.Height = 400
            Pextended.Visible = True
        Else
            Me.Height = Me.MinimumSize.Height
            Pextended.Visible = False
        End If
    End Sub

    Private Sub tb2ndVal_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tb2ndVal.ValueChanged
        Me.lblval2.Text = CStr(tb2ndVal.Value) & "%"
    End Sub

    Private Sub frmSetTemp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsCancelled = True
    End Sub
End Class
