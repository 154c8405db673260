''' <summary>
''' Note-editing dialog whose outcome the caller reads from public fields after it closes. OK sets
''' IsOK and copies the text into Notedata, Remove sets IsOK and Isremove, and Cancel leaves both
''' flags False.
''' </summary>
Public Class frmRoastNotes

    Public TimeVal As Double

    Public IsOK As Boolean = False
    Public Isremove As Boolean = False
    Public Notedata As String = ""

  
    Private Sub txtNote_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNote.TextChanged
        ' Shows MaxLength minus current length, so a 200-character limit with 50 typed shows 150.
        lblChars.Text = "Characters remaining: " & CStr(Val(txtNote.MaxLength - txtNote.TextLength))
    End Sub

    Private Sub frmRoastNotes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdRemove_Click(sender As System.Object, e As System.EventArgs) Handles cmdRemove.Click
        IsOK = True
        ' Notedata is not updated here, so it keeps its earlier value.
        Isremove = True
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        IsOK = True
        Notedata = txtNote.Text
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
