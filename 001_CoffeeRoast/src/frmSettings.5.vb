Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form


    Private Sub lockSlidersorPickers_Click(sender As Object, e As EventArgs)
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(25792), vbYesNo + vbInformation, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(43718)) = MsgBoxResult.Yes Then
            Dim tempProcess As Process
            ' The shell's default handler opens this string, whether it is a document or a link.
            tempProcess = Process.Start(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(934))
        End If

    End Sub

    Private Sub cmdResetRoaster_Click(sender As Object, e As EventArgs) Handles cmdResetRoaster.Click
        If MsgBox(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79206), vbYesNo + vbCritical, Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79628)) = vbYes Then
            ' If no device was found, a confirmed reset sends nothing and shows no further
            ' message.
            If frmMain.FoundDevice Then
                frmMain.ConfigTimeOut(Mv0Poq5Fhbi4s1BCxj.AnEZfEN2mkjrwJAjOf.chvnEBfCZS(79670))
                frmMain.SendData(frmMain.CommandSent)
            End If
        End If
    End Sub


End Class
