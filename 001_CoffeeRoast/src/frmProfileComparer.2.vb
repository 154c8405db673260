' On load, sets ProfileData's profiles folder beneath the application's startup path, then passes
' frmMain's graph minimums to this form.
Partial Public Class frmProfileComparer
    Inherits System.Windows.Forms.Form

    Private Sub frmProfileComparer_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ProfileData.ProfilesFolder = Application.StartupPath & My.Resources.RM_main.I
        ChangeGraphMinY(frmMain.MinGraphY)
        ChangeGraphMinX(frmMain.MinGraph)
    End Sub

End Class
