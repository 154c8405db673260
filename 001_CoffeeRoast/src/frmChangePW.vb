''' <summary>
''' Lets the user change their password and, on success, updates the stored value. Input is checked
''' for blanks and a new/confirm mismatch, then the current user value and both passwords go to
''' frmMain.Validation.CP. The string it returns picks the outcome: "False" or "Error" shows a
''' warning, and "True" updates frmMain.Passval and, if remembering is on, My.Settings.passval.
''' </summary>
Public Class frmChangePW
    Private Sub chkShowPW_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowPW.CheckedChanged
        ' Chr(0) removes the mask so the text shows plainly, while Chr(120) masks each character
        ' with "x".
        If chkShowPW.Checked = True Then
            txtOldPW.PasswordChar = Chr(0)
            txtNewPW.PasswordChar = Chr(0)
            txtConfirm.PasswordChar = Chr(0)
        Else
            txtOldPW.PasswordChar = Chr(120)
            txtNewPW.PasswordChar = Chr(120)
            txtConfirm.PasswordChar = Chr(120)
        End If

    End Sub

    Private Sub cmdReset_Click(sender As Object, e As EventArgs) Handles cmdReset.Click
        If txtOldPW.Text = "" Or txtConfirm.Text = "" Or txtNewPW.Text = "" Then
            MsgBox("密碼不可空白", MsgBoxStyle.Exclamation, "警告!!")
            Exit Sub
        End If
        If txtNewPW.Text <> txtConfirm.Text Then
            MsgBox("密碼欄位與確認欄位輸入不同，請重新輸入", MsgBoxStyle.Exclamation, "警告!!")


            Exit Sub
        End If


        Dim validate As New frmMain.Validation
        Dim tmp As String
        tmp = validate.CP(frmMain.Userval, txtOldPW.Text, txtNewPW.Text)
        ' A return other than these three strings shows no message and leaves the form open.
        Select Case tmp
            Case "False"

                MsgBox("舊密碼輸入錯誤", MsgBoxStyle.Exclamation, "警告!!")
                ' On either failure the form closes, so a retry means reopening it.
                Me.Close()
                Return

            Case "Error"

                MsgBox("密碼格式輸入錯誤", MsgBoxStyle.Exclamation, "警告!!")
                Me.Close()
                Return


            Case "True"
                frmMain.Passval = txtNewPW.Text
                ' The saved copy is overwritten only while remembering is enabled.
                If My.Settings.rememberpw = True Then
                    My.Settings.passval = txtNewPW.Text
                End If

                MsgBox("修改密碼成功!", vbInformation, "提示")
                Me.Close()
                Return

        End Select
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub frmChangePW_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtOldPW.Text = ""
        txtNewPW.Text = ""
        txtConfirm.Text = ""
        ' Unchecking fires CheckedChanged only if the box was checked, which restores masking.
        chkShowPW.Checked = 0
    End Sub


End Class
