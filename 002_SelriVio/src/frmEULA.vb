''' <summary>
''' Records the user's EULA choice in the main form's EULAOK flag, with each button setting the flag
''' and then closing this dialog.
''' </summary>
Public Class frmEULA

    Private Sub cmdNo_Click(sender As System.Object, e As System.EventArgs) Handles cmdNo.Click
        MsgBox("To play Coffee Sweet you must accept the EULA.", MsgBoxStyle.Information, "EULA")
        ' Set explicitly to False, so declining replaces any earlier True value.
        Globals.Session.frmMain.EULAOK = False
        Me.Close()
    End Sub

    Private Sub cmdYes_Click(sender As System.Object, e As System.EventArgs) Handles cmdYes.Click
        Globals.Session.frmMain.EULAOK = True
        Me.Close()
    End Sub
End Class
