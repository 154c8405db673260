''' <summary>
''' Shows the latest menu and submenu numbers passed to AddMenu and, while logging is on, prepends
''' each change to a text log. The log button's caption doubles as the on/off state that AddMenu
''' checks, and the form can also clear the log, copy it to the clipboard and stay on top.
''' </summary>
Public Class frmMenuPointer

    Private Sub frmMenuPointer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub chkOnTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOnTop.CheckedChanged
        Me.TopMost = chkOnTop.Checked
    End Sub

    ''' <summary>
    ''' The caption itself is the logging flag, so changing either caption string here breaks the
    ''' test in AddMenu.
    ''' </summary>
    Private Sub cmdLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLog.Click
        If cmdLog.Text = "Start Log" Then
            cmdLog.Text = "Stop Log"
        Else
            cmdLog.Text = "Start Log"
        End If
    End Sub

    Public Sub AddMenu(ByVal MenuItem As Double, ByVal SubMenuval As Double)
        If cmdLog.Text = "Stop Log" Then
            ' Comparing against the previously shown labels means repeats are skipped, and CDbl
            ' needs both labels to hold numeric text; newest entries go first, so "3, 1" lands
            ' above "2, 0".
            If CDbl(lblMenu.Text) <> MenuItem Or CDbl(lblSubMenu.Text) <> SubMenuval Then
                txtLog.Text = CStr(MenuItem) & ", " & CStr(SubMenuval) & vbCrLf & txtLog.Text
            End If
        End If
        lblMenu.Text = MenuItem.ToString
        lblSubMenu.Text = SubMenuval.ToString

    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        txtLog.Text = ""
    End Sub

    Private Sub CButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton1.Click
        Clipboard.SetText(txtLog.Text)
    End Sub

    Private Sub CButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CButton2.Click
        Me.Close()
    End Sub
End Class
