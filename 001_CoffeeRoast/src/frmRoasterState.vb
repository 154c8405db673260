''' <summary>
''' Dismisses this form by closing it when its cmdOK button is clicked.
''' </summary>
Public Class frmRoasterState

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
