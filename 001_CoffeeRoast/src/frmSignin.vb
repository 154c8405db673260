''' <summary>
''' Signs a user in by passing the entered name and password to frmMain.LoadModules and, when that
''' returns True, copying them to frmMain and closing. The Sign In button and Enter in the password
''' box both run UserSignin, but only the button rejects empty fields first. On load the fields are
''' prefilled from saved settings. After each attempt the settings are saved again, keeping the name
''' and password only when auto sign-in is ticked and the check passed, and clearing them otherwise.
''' </summary>
Public Class frmSignin
    Public Showfeatures As Boolean = True

    Private Sub cmdRegister_Click(sender As System.Object, e As System.EventArgs) Handles cmdRegister.Click
        ' This form is hidden before frmPWReset opens modally, and nothing here makes it visible
        ' again once that dialog returns.
        Me.Visible = False
        frmPWReset.ShowDialog()
    End Sub

    Private Sub cmdSignin_Click(sender As System.Object, e As System.EventArgs) Handles cmdSignin.Click

        If (txtUsername.Text = "") Or (txtPassword.Text = "") Then
            MsgBox("Please enter both a user name and a password.", MsgBoxStyle.Exclamation, "Sign In") : Exit Sub
        End If
        UserSignin()
    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click

        If Showfeatures Then
            frmFeaturesAlert.ShowDialog()
        End If
        Me.Close()
    End Sub

    Private Sub txtPassword_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyUp
        ' Runs on every key release in the password box, but only Enter starts a sign-in attempt.
        If e.KeyCode = Keys.Enter Then UserSignin()
    End Sub

    Private Sub UserSignin()
        If frmMain.LoadModules(txtUsername.Text, txtPassword.Text, False) Then
            frmMain.Userval = txtUsername.Text
            frmMain.Passval = txtPassword.Text
            My.Settings.autosignin = chkAutoSignin.Checked
            If chkAutoSignin.Checked = True Then
                My.Settings.userval = txtUsername.Text
                My.Settings.passval = txtPassword.Text
            Else
                My.Settings.userval = ""
                My.Settings.passval = ""
            End If
            My.Settings.Save()
            Me.Close()
        Else
            ' A failed check also turns auto sign-in off and erases the stored name and password,
            ' so the next load starts with empty fields.
            My.Settings.autosignin = False
            My.Settings.userval = ""
            My.Settings.passval = ""
            My.Settings.Save()
            MsgBox("Sign in failed. Please check your user name and password and try again.", MsgBoxStyle.Exclamation, "Sign In Failed")
        End If
    End Sub

    Private Sub chkShowPW_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkShowPW.CheckedChanged
        If chkShowPW.Checked Then
            ' Chr(0) as the PasswordChar shows the typed text plainly, and "x" masks it again.
            txtPassword.PasswordChar = Chr(0)
        Else
            txtPassword.PasswordChar = "x"
        End If
    End Sub

    Private Sub frmUserSignin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtUsername.Text = My.Settings.userval
        txtPassword.Text = My.Settings.passval
    End Sub

    Private Sub cmdNewUser_Click(sender As System.Object, e As System.EventArgs) Handles cmdNewUser.Click
        If MsgBox("Would you like to open the registration page?", MsgBoxStyle.Information Or MsgBoxStyle.YesNo, "New User") = MsgBoxResult.Yes Then
            Process.Start("https://www.roaster.example/register")
        End If
    End Sub
End Class
