''' <summary>
''' Dialog that either just closes, or opens a shop web page and then closes.
''' </summary>
Public Class frmFeaturesAlert

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdSignin_Click(sender As System.Object, e As System.EventArgs) Handles cmdSignin.Click
        System.Diagnostics.Process.Start("https://shop.vendor.example")
        ' A launch exception skips this, leaving the dialog open.
        Me.Close()
    End Sub
End Class
