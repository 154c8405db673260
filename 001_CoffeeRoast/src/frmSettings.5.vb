Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form


    Private Sub lockSlidersorPickers_Click(sender As Object, e As EventArgs)
        If MsgBox(MyStrings.GetString(25792), vbYesNo + vbInformation, MyStrings.GetString(43718)) = MsgBoxResult.Yes Then
            Dim tempProcess As Process
            ' The shell's default handler opens this string, whether it is a document or a link.
            tempProcess = Process.Start(MyStrings.GetString(934))
        End If

    End Sub

    Private Sub cmdResetRoaster_Click(sender As Object, e As EventArgs) Handles cmdResetRoaster.Click
        If MsgBox(MyStrings.GetString(79206), vbYesNo + vbCritical, MyStrings.GetString(79628)) = vbYes Then
            ' If no device was found, a confirmed reset sends nothing and shows no further
            ' message.
            If frmMain.FoundDevice Then
                frmMain.ConfigTimeOut(MyStrings.GetString(79670))
                frmMain.SendData(frmMain.CommandSent)
            End If
        End If
    End Sub


End Class
