' Toggles the form's editable panels and update button from the edit checkbox, and SetUpNew
' prepares the form for a new profile by storing its number and graph data and disabling the
' controls that act on existing profiles.
Partial Public Class frmCuppingProfile
    Inherits System.Windows.Forms.Form

    Private Sub chkEdit_CheckedChanged(ByVal sender As System.Windows.Forms.CheckBox, ByVal e As System.EventArgs) Handles chkEdit.CheckedChanged
        pnlHide1.Enabled = sender.Checked
        pnlHide2.Enabled = sender.Checked
        cmdUpdate.Enabled = sender.Checked
    End Sub

    Public Sub SetUpNew(ByVal GraphData As String, ByVal Profnum As Integer)
        IsNew = True
        ProfNo = Profnum
        TempGraphString = GraphData
        SC1.Panel1.Enabled = False
        TCMain.TabPages(1).Enabled = False
        ' Checking the box fires chkEdit_CheckedChanged, which enables both panels and cmdUpdate;
        ' if it was already checked, no event fires.
        chkEdit.Checked = True
        cmdUpdate.Text = "Save"
        cmdExportChecked.Enabled = False
        cmdExportSelected.Enabled = False
        cmdViewSelected.Enabled = False
        cmdDelete.Enabled = False
        cmdSaveandClose.Enabled = False
    End Sub
End Class
