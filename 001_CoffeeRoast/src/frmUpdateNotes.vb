''' <summary>
''' Loads the release notes RTF file from the application folder into rtbNotes when the form opens.
''' When the form closes, it deletes that file unless chkShow is checked.
''' </summary>
Public Class frmUpdateNotes

    Private fn As String = Application.StartupPath & "\Coffee Roast Release Notes.rtf"

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmUpdateNotes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If chkShow.Checked = False Then
            System.IO.File.Delete(fn)
        End If
    End Sub

    Private Sub frmUpdateNotes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        rtbNotes.LoadFile(fn)
    End Sub


End Class
