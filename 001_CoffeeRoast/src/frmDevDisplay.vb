Public Class frmDevDisplay
    ''' <summary>
    ''' Despite its caption, About only closes this menu.
    ''' </summary>
    Private Sub cmdAbout_Click(sender As System.Object, e As System.EventArgs) Handles cmdAbout.Click
        Me.Close()
    End Sub

    Private Sub frmDevDisplay_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub CButton2_Click(sender As System.Object, e As System.EventArgs) Handles CButton2.Click
        MsgBox("Currently Not Coded...")
        Exit Sub
    End Sub

    Private Sub CButton1_Click(sender As System.Object, e As System.EventArgs) Handles CButton1.Click
        My.Forms.frmMain.ShowFrmDisp = True 'Tell the ports that they can use the frmdisp if they happen to be visible. Otherwise, the ports are used blindly without a form on exists.
        ' My.Forms keeps one default instance, so repeated clicks return the same report window
        ' instead of opening another.
        My.Forms.frmDisp.Show()
    End Sub

    Private Sub cmdMenuPointer_Click(sender As System.Object, e As System.EventArgs) Handles cmdMenuPointer.Click
        My.Forms.frmMenuPointer.Show()
    End Sub
End Class
