''' <summary>
''' Shows a log of transmitted and received messages, newest first. Other code calls Addtext with a
''' direction flag, and toolbar toggles control staying on top and filtering out messages that start
''' with "(", ")" or "&lt;". Text in the raw box is passed to frmMain.SendData, and closing the form
''' asks for confirmation first.
''' </summary>
Public Class frmDisp

    Public Sub Addtext(ByVal isTX As Boolean, ByVal dataval As String)
        ' Any runtime error in this method is ignored rather than raised to the caller.
        On Error Resume Next
        Dim strPrefix As String
        If (isTX = True) Then
            strPrefix = "TX: "
        Else
            strPrefix = "RX: "
        End If

        ' When TSIgnoreR is checked, a message whose first character is ")", "<" or "(" is dropped
        ' before it reaches the log.
        If dataval.Substring(0, 1) = ")" And TSIgnoreR.Checked = True Then
            Exit Sub
        End If
        If dataval.Substring(0, 1) = "<" And TSIgnoreR.Checked = True Then
            Exit Sub
        End If
        If dataval.Substring(0, 1) = "(" And TSIgnoreR.Checked = True Then
            Exit Sub
        End If

        ' Each line goes in front of the old text, so after "abc" and then "def" are received,
        ' "RX: def" sits above "RX: abc".
        txtData.Text = strPrefix & dataval & vbNewLine & txtData.Text      'most recent message


    End Sub

    Private Sub tsOnTop_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles tsOnTop.CheckedChanged
        If tsOnTop.Checked Then ' Set this form as the toplevel window
            Me.TopMost = True

        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Flipping Checked here raises CheckedChanged, which applies TopMost.
    ''' </summary>
    Private Sub tsOnTop_Click(sender As System.Object, e As System.EventArgs) Handles tsOnTop.Click
        If (Not tsOnTop.Checked) Then
            tsOnTop.Checked = True
        Else
            tsOnTop.Checked = False
        End If
    End Sub

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        txtData.Clear()
    End Sub

    ''' <summary>
    ''' Flips the filter flag that Addtext reads on each call.
    ''' </summary>
    Private Sub TSIgnoreR_Click(sender As System.Object, e As System.EventArgs) Handles TSIgnoreR.Click
        If (Not TSIgnoreR.Checked) Then
            TSIgnoreR.Checked = True
        Else
            TSIgnoreR.Checked = False
        End If
    End Sub

    Private Sub frmDisp_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim PromptResult As MsgBoxResult
        PromptResult = MsgBox("Hide this windows?", MsgBoxStyle.YesNo)
        ' Answering Yes lets the close go ahead.
        If PromptResult = MsgBoxResult.No Then e.Cancel = True ' Not closing window
    End Sub

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ToolStripSeparator1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        frmMain.SendData(txtRaw.Text)
    End Sub

    Private Sub cmdCopyAllText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCopyAllText.Click
        ' Clipboard.SetText rejects an empty string, so an empty log is not copied.
        If txtData.Text.Length > 0 Then Clipboard.SetText(txtData.Text)
    End Sub

End Class
