''' <summary>
''' Runs the About dialog: on load it sets a fixed version label, the OK button closes it, the
''' website label opens a link, and another button opens a support form.
''' </summary>
Public Class frmAbout
    Private Sub frmAbout_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lblProductVer.Text = "Version 3.00"
    End Sub

    Private Sub cmdAboutOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdAbout.Click
        Me.Close()
    End Sub

    Private Sub lblWebsite_Click(sender As System.Object, e As System.EventArgs) Handles lblWebsite.Click
        Process.Start("http://www.roaster-vendor.example")
    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        ' Uses the VB default form instance and shows it modally, so the About dialog waits until
        ' the support form closes.
        frmPWSupport.ShowDialog()
    End Sub
End Class
