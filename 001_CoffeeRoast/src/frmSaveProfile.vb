''' <summary>
''' Choice dialog where each button stores a code in Answer (0 new profile, 1 cup, 2 cancel) and
''' hides rather than closes the form, so the caller can still read Answer afterwards; the cup
''' choice depends on frmMain.LabSweet.
''' </summary>
Public Class frmSaveProfile
    ''' <summary>
    ''' Starts at 2, the same code cmdCancel sets.
    ''' </summary>
    Public Answer As Integer = 2

    Private Sub lockLabSweet_Click(sender As Object, e As EventArgs) Handles lockLabSweet.Click
        ' Only a Yes answer opens the activation page, and Answer is left unchanged.
        If MsgBox("Активировать программу?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Подтверждение") = MsgBoxResult.Yes Then
            System.Diagnostics.Process.Start("https://activation.example/activate")
        End If
    End Sub

    Private Sub frmSaveProfile_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmdCup.Enabled = frmMain.LabSweet
        ' The lock label shows exactly when cmdCup is disabled.
        lockLabSweet.Visible = Not frmMain.LabSweet
    End Sub

    Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click
        Answer = 2
        Me.Hide()
    End Sub

    Private Sub cmdNewProfile_Click(sender As Object, e As EventArgs) Handles cmdNewProfile.Click
        Answer = 0
        Me.Hide()
    End Sub

    Private Sub cmdCup_Click(sender As Object, e As EventArgs) Handles cmdCup.Click
        Answer = 1
        Me.Hide()
    End Sub


End Class
