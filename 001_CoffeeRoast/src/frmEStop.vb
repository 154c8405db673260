''' <summary>
''' Emergency-stop dialog for sending fixed control codes to the roaster. Each button calls
''' frmMain.ConfigTimeOut with its own code, then passes frmMain.CommandSent to frmMain.SendData,
''' always in that order. SetDisplay switches between the emergency-stop and clear-conditions
''' layouts, and that choice also decides whether the start button sends anything before closing.
''' </summary>
Public Class frmEStop
    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' SetDisplay(False) sets the caption to "DISCONNECT", so in that mode the button only
        ' closes the form; in "START" mode it sends L10000 first.
        If cmdStart.Text <> "DISCONNECT" Then
            frmMain.ConfigTimeOut("L10000")
            frmMain.SendData(frmMain.CommandSent)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The open and close buttons pair up by code: L12000/L13000, L02000/L03000 and L02100/L03100.
    ''' </summary>
    Private Sub cmdOpen1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen1.Click
        frmMain.ConfigTimeOut("L12000")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub cmdOpen2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen2.Click
        frmMain.ConfigTimeOut("L02000")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub cmdOpen3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen3.Click
        frmMain.ConfigTimeOut("L02100")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub cmdClose1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose1.Click
        frmMain.ConfigTimeOut("L13000")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub cmdClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose2.Click
        frmMain.ConfigTimeOut("L03000")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub cmdClose3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose3.Click
        frmMain.ConfigTimeOut("L03100")
        frmMain.SendData(frmMain.CommandSent)
    End Sub

    Private Sub frmEStop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' True makes the form 463 high and moves GBMain down to y=104 to make room for lblInfo; False
    ''' shrinks it to 325 and hides lblInfo.
    ''' </summary>
    Public Sub SetDisplay(ByVal EStop As Boolean)
        If EStop = False Then
            Me.Text = "CLEAR EMERGENCY STOP CONDITIONS"
            cmdStart.Text = "DISCONNECT"
            Me.Size = New Point(391, 325)
            GBMain.Location = New Point(12, 9)
            lblInfo.Visible = False
        Else
            Me.Text = "EMERGENCY STOP !!!"
            cmdStart.Text = "START"
            GBMain.Location = New Point(12, 104)
            Me.Size = New Point(391, 463)
            lblInfo.Visible = True
        End If

    End Sub

    Private Sub cmdClearCoolingTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearCoolingTray.Click
        ' The force-clear code L32000 is sent only on a Yes answer.
        If MsgBox("Pressing ""YES"" will force clear roaster." & vbNewLine & "Do not activate again until data has been saved if desired." & vbNewLine & "CONTINUE WITH CLEAR?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Force Clear Roaster") = MsgBoxResult.Yes Then
            frmMain.ConfigTimeOut("L32000")
            frmMain.SendData(frmMain.CommandSent)
        End If

    End Sub

End Class
