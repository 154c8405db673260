' Each choice button records a code in ResID and closes the form, so the chosen mode can be read
' from ResID after the form closes.
Partial Public Class frmRunProfile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays 0 unless Auto (1) or Manual (2) is clicked; Cancel leaves it unchanged.
    ''' </summary>
    Public ResID As Integer = 0

    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub

    Private Sub cmdAuto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAuto.Click
        ResID = 1
        Close()
    End Sub

    Private Sub cmdManual_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdManual.Click
        ResID = 2
        Close()
    End Sub

    Private Sub frmRunProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
