''' <summary>
''' Closes this form when its cmdClose button is clicked by the user.
''' </summary>
Public Class frmRoastImage

    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
