' Edits settings for ten numbered rows, each with an enable checkbox and five numeric fields, and
' pushes those values into members of frmMain. When the form is closed, it is either only hidden
' or really closed, depending on keepOpen. The update button copies every row into frmMain, clears
' the per-row binst and cinst members there, and then offers to call SavetoProfile. Nothing is
' read back from frmMain here, so the controls must already hold the wanted values when update is
' clicked.
Partial Public Class frmTempProf
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When keepOpen is True the close is cancelled and the window is hidden, so this instance and
    ''' the values typed into its controls stay alive and can be shown again; otherwise the close
    ''' goes ahead.
    ''' </summary>
    Private Sub Form6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If keepOpen = True Then
            e.Cancel = True
            Me.Hide()
        Else
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the same steps for rows 1 through 10, so adding a row means adding a checkbox
    ''' branch, five value assignments and both resets further down.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click

        ' Each checkbox becomes an integer flag on frmMain, 1 when checked and 0 when not, rather
        ' than a Boolean.
        If chk1.Checked Then
            frmMain.Use1 = 1
        Else
            frmMain.Use1 = 0
        End If
        If chk2.Checked Then
            frmMain.Use2 = 1
        Else
            frmMain.Use2 = 0
        End If
        If chk3.Checked Then
            frmMain.Use3 = 1
        Else
            frmMain.Use3 = 0
        End If
        If chk4.Checked Then
            frmMain.Use4 = 1
        Else
            frmMain.Use4 = 0
        End If
        If chk5.Checked Then
            frmMain.Use5 = 1
        Else
            frmMain.Use5 = 0
        End If
        If chk6.Checked Then
            frmMain.Use6 = 1
        Else
            frmMain.Use6 = 0
        End If
        If chk7.Checked Then
            frmMain.Use7 = 1
        Else
            frmMain.Use7 = 0
        End If
        If chk8.Checked Then
            frmMain.Use8 = 1
        Else
            frmMain.Use8 = 0
        End If
        If chk9.Checked Then
            frmMain.Use9 = 1
        Else
            frmMain.Use9 = 0
        End If
        If chk10.Checked Then
            frmMain.Use10 = 1
        Else
            frmMain.Use10 = 0
        End If

        ' Each control value is passed through Convert.ToInt32 before it is stored. The instN
        ' control feeds frmMain's IgnoreN member, so the names differ between the two forms.
        ' Nothing here checks that a row's Min is at most its Max.
        frmMain.Min1 = Convert.ToInt32(Me.min1.Value)
        frmMain.Max1 = Convert.ToInt32(Me.max1.Value)
        frmMain.Gas1 = Convert.ToInt32(Me.gas1.Value)
        frmMain.Fan1 = Convert.ToInt32(Me.fan1.Value)
        frmMain.Ignore1 = Convert.ToInt32(Me.inst1.Value)
        frmMain.Min2 = Convert.ToInt32(Me.min2.Value)
        frmMain.Max2 = Convert.ToInt32(Me.max2.Value)
        frmMain.Gas2 = Convert.ToInt32(Me.gas2.Value)
        frmMain.Fan2 = Convert.ToInt32(Me.fan2.Value)
        frmMain.Ignore2 = Convert.ToInt32(Me.inst2.Value)
        frmMain.Min3 = Convert.ToInt32(Me.min3.Value)
        frmMain.Max3 = Convert.ToInt32(Me.max3.Value)
        frmMain.Gas3 = Convert.ToInt32(Me.gas3.Value)
        frmMain.Fan3 = Convert.ToInt32(Me.fan3.Value)
        frmMain.Ignore3 = Convert.ToInt32(Me.inst3.Value)
        frmMain.Min4 = Convert.ToInt32(Me.min4.Value)
        frmMain.Max4 = Convert.ToInt32(Me.max4.Value)
        frmMain.Gas4 = Convert.ToInt32(Me.gas4.Value)
        frmMain.Fan4 = Convert.ToInt32(Me.fan4.Value)
        frmMain.Ignore4 = Convert.ToInt32(Me.inst4.Value)
        frmMain.Min5 = Convert.ToInt32(Me.min5.Value)
        frmMain.Max5 = Convert.ToInt32(Me.max5.Value)
        frmMain.Gas5 = Convert.ToInt32(Me.gas5.Value)
        frmMain.Fan5 = Convert.ToInt32(Me.fan5.Value)
        frmMain.Ignore5 = Convert.ToInt32(Me.inst5.Value)
        frmMain.Min6 = Convert.ToInt32(Me.min6.Value)
        frmMain.Max6 = Convert.ToInt32(Me.max6.Value)
        frmMain.Gas6 = Convert.ToInt32(Me.gas6.Value)
        frmMain.Fan6 = Convert.ToInt32(Me.fan6.Value)
        frmMain.Ignore6 = Convert.ToInt32(Me.inst6.Value)
        frmMain.Min7 = Convert.ToInt32(Me.min7.Value)
        frmMain.Max7 = Convert.ToInt32(Me.max7.Value)
        frmMain.Gas7 = Convert.ToInt32(Me.gas7.Value)
        frmMain.Fan7 = Convert.ToInt32(Me.fan7.Value)
        frmMain.Ignore7 = Convert.ToInt32(Me.inst7.Value)
        frmMain.Min8 = Convert.ToInt32(Me.min8.Value)
        frmMain.Max8 = Convert.ToInt32(Me.max8.Value)
        frmMain.Gas8 = Convert.ToInt32(Me.gas8.Value)
        frmMain.Fan8 = Convert.ToInt32(Me.fan8.Value)
        frmMain.Ignore8 = Convert.ToInt32(Me.inst8.Value)
        frmMain.Min9 = Convert.ToInt32(Me.min9.Value)
        frmMain.Max9 = Convert.ToInt32(Me.max9.Value)
        frmMain.Gas9 = Convert.ToInt32(Me.gas9.Value)
        frmMain.Fan9 = Convert.ToInt32(Me.fan9.Value)
        frmMain.Ignore9 = Convert.ToInt32(Me.inst9.Value)
        frmMain.Min10 = Convert.ToInt32(Me.min10.Value)
        frmMain.Max10 = Convert.ToInt32(Me.max10.Value)
        frmMain.Gas10 = Convert.ToInt32(Me.gas10.Value)
        frmMain.Fan10 = Convert.ToInt32(Me.fan10.Value)
        frmMain.Ignore10 = Convert.ToInt32(Me.inst10.Value)

        ' Once new values are in place, every binstN flag on frmMain is set to False for all ten
        ' rows, whether or not that row is enabled.
        frmMain.binst1 = False
        frmMain.binst2 = False
        frmMain.binst3 = False
        frmMain.binst4 = False
        frmMain.binst5 = False
        frmMain.binst6 = False
        frmMain.binst7 = False
        frmMain.binst8 = False
        frmMain.binst9 = False
        frmMain.binst10 = False

        ' The matching cinstN members are zeroed for all ten rows too, so both per-row values
        ' start over after each update.
        frmMain.cinst1 = 0
        frmMain.cinst2 = 0
        frmMain.cinst3 = 0
        frmMain.cinst4 = 0
        frmMain.cinst5 = 0
        frmMain.cinst6 = 0
        frmMain.cinst7 = 0
        frmMain.cinst8 = 0
        frmMain.cinst9 = 0
        frmMain.cinst10 = 0

        ' The Yes/No box takes its message and caption from chvnEBfCZS, called with a number. Only
        ' Yes calls SavetoProfile. No leaves the new values applied to frmMain but does not save
        ' them.
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(81990), MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(82434)) = MsgBoxResult.Yes Then
            SavetoProfile()
        End If

    End Sub

End Class
