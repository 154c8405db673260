' Checks the text typed into txtPassword when OK is clicked, opening frmDevDisplay on a match and
' otherwise warning the user and closing.
Partial Public Class frmPWSupport
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        If txtPassword.Text = "admin" Then
            ' ShowDialog blocks until frmDevDisplay closes, so this form closes only afterwards.
            frmDevDisplay.ShowDialog()
            Close()
        Else
            MsgBox("The password entered is incorrect. Please retry or enter cancel.", MsgBoxStyle.Exclamation, "Invalid Password")
            frmAbout.Close()
            Close()
        End If
    End Sub
End Class
