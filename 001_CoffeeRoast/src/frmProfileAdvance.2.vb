' Adjusts this form from state held on frmMain: each visibility change picks which rule controls
' to show from frmMain.proSweet, builds the ambient label and enables running a profile only when
' frmMain reports a found device, then calls UpdatetempVals; closing re-enables frmProfiles if it
' is visible.
Partial Public Class frmProfileAdvance
    Inherits System.Windows.Forms.Form

    Private Sub OnFrmClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' A hidden profiles form is left as it is.
        If frmProfiles.Visible Then
            frmProfiles.Enabled = True
        End If
    End Sub

    Private Sub frmProfileAdvance_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The two branches are exact mirrors, so each control is shown in one mode and hidden in
        ' the other.
        If frmMain.proSweet Then
            PRules.Visible = False
            cmdAddRule.Visible = True
            cmdEditRule.Visible = True
            cmdRemoveRule.Visible = True
            lstRules.Visible = True
            LockMultiRule.Visible = False
            lblMultiRule.Visible = False
        Else
            PRules.Visible = True
            cmdAddRule.Visible = False
            cmdEditRule.Visible = False
            cmdRemoveRule.Visible = False
            lstRules.Visible = False
            LockMultiRule.Visible = True
            lblMultiRule.Visible = True
        End If


        If frmMain.FoundDevice Then
            ' update the ambient temperature label
            lblCurrentAmbients.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55662) + frmMain.lblAmbient.Text + Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55702) + frmMain.lblHumidity.Text + Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55714)
            cmdRunProfile.Enabled = True
        Else
            lblCurrentAmbients.Text = Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(55736)
            cmdRunProfile.Enabled = False
        End If
        ' VisibleChanged fires on hiding as well as showing, so this also runs when the form is
        ' hidden.
        UpdatetempVals()
    End Sub


End Class
