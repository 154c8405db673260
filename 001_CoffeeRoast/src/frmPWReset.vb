''' <summary>
''' Lets a user reset a forgotten password in two steps: first request a reset code for an e-mail
''' address, then submit that address with the code and a new password typed twice. Each step
''' creates a new frmMain.Validation object: RPWR handles the code request and RSPW handles the
''' reset. The show-password checkbox switches the masking of both password boxes together. The form
''' closes on a successful reset or on cancel.
''' </summary>
Public Class frmPWReset
    
    Private Sub frmPWReset_Load(sender As Object, e As EventArgs) Handles Me.Load
        
    End Sub

    Private Sub chkShowPW_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowPW.CheckedChanged
        ' Both boxes change together, so the password and its confirmation are always masked the
        ' same way.
        If chkShowPW.Checked Then
            txtPassword.PasswordChar = ""
            txtConfirm.PasswordChar = ""
        Else
            txtPassword.PasswordChar = "x"
            txtConfirm.PasswordChar = "x"

        End If
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        
        Me.Close()
    End Sub

    Private Sub cmdReset_Click(sender As Object, e As EventArgs) Handles cmdReset.Click
        ' Or evaluates all four checks. Any blank field stops here, before the match check and the
        ' service call, but text made only of spaces passes.
        If txtEmail.Text = "" Or txtPassword.Text = "" Or txtConfirm.Text = "" Or txtResetCode.Text = "" Then
            MsgBox("Please fill in all fields", MsgBoxStyle.Exclamation, "Invalid!")
            Exit Sub
        End If
            ' The service is called only when both password boxes hold the same text.
            If txtPassword.Text <> txtConfirm.Text Then
                MsgBox("Password does not match", MsgBoxStyle.Exclamation, "Invalid!")
            Else
            ' Both buttons are disabled before the service call and are enabled again if the call
            ' does not succeed.
            cmdReset.Enabled = False
            cmdCancel.Enabled = False
            Dim reset As New frmMain.Validation
            Dim result As String = reset.RSPW(txtEmail.Text, txtResetCode.Text, txtPassword.Text)
            ' Only "1" closes the form. For "-1", "-2" or any other result, both buttons are
            ' enabled again and a message is shown.
            Select Case result

                Case "1"
                    MsgBox("Your password has now been reset.", MsgBoxStyle.Information, "Success!")
                    Me.Close()

                Case Else
                    cmdReset.Enabled = True
                    cmdCancel.Enabled = True
                    MsgBox("Your password could not be reset. Please check your details and try again.", MsgBoxStyle.Exclamation, "Failed!")
            End Select
        End If
    End Sub
    Private Sub cmdRequestcode_Click(sender As Object, e As EventArgs) Handles cmdRequestcode.Click
        If txtEmail.Text = "" Then
            MsgBox("Please enter your e-mail address to continue.", MsgBoxStyle.Exclamation, "Invalid!")
            Exit Sub
        End If
        Dim send As New frmMain.Validation
        ' After a successful request, the request button stays disabled until the form is
        ' reopened. After a failed request, it stays enabled so the address can be corrected.
        If send.RPWR(txtEmail.Text) Then
            cmdRequestcode.Enabled = False
            MsgBox("Password reset instructions has been sent to your registered email address." + vbNewLine + "Please check your email to get your resetcode and reset your password within 5 mins.", MsgBoxStyle.Information, "Information!")
        Else
            MsgBox("No email address found." + vbNewLine + "Please register before you request password reset.", MsgBoxStyle.Information, "Not Found!")
        End If
        
        
    End Sub
End Class
