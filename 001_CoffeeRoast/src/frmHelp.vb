' Help window whose buttons each open a PDF manual from the application's startup folder, or offer
' an online page instead. Every manual handler follows the same steps. It checks that the PDF
' exists beside the executable and, if so, opens it with the system's default program and returns.
' Otherwise it asks in a Yes/No box whether to open the matching web page in the default browser.
' The handlers share no state, and Close just dismisses the form.
Imports System.IO
Public Class frmHelp

    Private Sub cmdCSManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCSManual.Click

        ' Any runtime error, such as a failed launch when no program handles PDF files, is ignored
        ' and execution moves to the next statement, so nothing is shown to the user.
        On Error Resume Next

        ' The Exit Sub after the colon belongs to the single-line If, so the prompt below is
        ' reached only when the PDF is missing.
        If File.Exists(Application.StartupPath & "\server.pdf") = True Then Process.Start(Application.StartupPath & "\server.pdf") : Exit Sub

        ' Chr(13) is a carriage return, which splits the message over two lines.
        Dim intDialog As Microsoft.VisualBasic.MsgBoxResult = MsgBox("I could not find the Manual." & Chr(13) & "Do you wish to go online and look for it?", _
                                                                     Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Manual not found")
        ' The comparisons group left to right, so (intDialog = Yes) is tested against True;
        ' answering No leaves the form open and does nothing.
        If intDialog = MsgBoxResult.Yes = True Then System.Diagnostics.Process.Start("http://www.manuals.example/csmanual.html")

    End Sub

    Private Sub cmdDatalogger_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdDatalogger.Click

        On Error Resume Next


        ' Same steps as the server manual, using datalogger.pdf and its own web page.
        If File.Exists(Application.StartupPath & "\datalogger.pdf") = True Then Process.Start(Application.StartupPath & "\datalogger.pdf") : Exit Sub

        Dim intDialog As Microsoft.VisualBasic.MsgBoxResult = MsgBox("I could not find the Manual." & Chr(13) & "Do you wish to go online and look for it?", _
                                                                     Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Manual not found")
        If intDialog = MsgBoxResult.Yes = True Then System.Diagnostics.Process.Start("http://www.manuals.example/datalogeradv.html")

    End Sub

    Private Sub cmdRoaster_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRoaster.Click

        On Error Resume Next


        ' Same steps, using roaster.pdf.
        If File.Exists(Application.StartupPath & "\roaster.pdf") = True Then Process.Start(Application.StartupPath & "\roaster.pdf") : Exit Sub

        Dim intDialog As Microsoft.VisualBasic.MsgBoxResult = MsgBox("I could not find the Manual." & Chr(13) & "Do you wish to go online and look for it?", _
                                                                     Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Manual not found")
        If intDialog = MsgBoxResult.Yes = True Then System.Diagnostics.Process.Start("http://www.manuals.example/aboutsw.html")

    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdPhantom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdPhantom.Click

        On Error Resume Next

        ' Same steps, using phantom.pdf.
        If File.Exists(Application.StartupPath & "\phantom.pdf") = True Then Process.Start(Application.StartupPath & "\phantom.pdf") : Exit Sub

        Dim intDialog As Microsoft.VisualBasic.MsgBoxResult = MsgBox("I could not find the Manual." & Chr(13) & "Do you wish to go online and look for it?", _
                                                                     Microsoft.VisualBasic.MsgBoxStyle.YesNo, "Manual not found")
        If intDialog = MsgBoxResult.Yes = True Then System.Diagnostics.Process.Start("http://www.manuals.example/phantom.html")

    End Sub

    ''' <summary>
    ''' Empty handler: the form needs no setup when it loads.
    ''' </summary>
    Private Sub frmHelp_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub
End Class
