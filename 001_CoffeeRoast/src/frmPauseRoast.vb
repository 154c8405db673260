''' <summary>
''' Shows a progress bar that fills over ten timer ticks, then closes itself. Each tick adds one to
''' the counter and sets the bar to ten times it.
''' </summary>
Public Class frmPauseRoast
    Dim i As String = 0

    Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmPauseRoast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        i = 0
        tmrDelay.Enabled = True
    End Sub
    Private Sub tmrDelay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDelay.Tick
        ' The eleventh tick, with the count at 10 after the bar reached 100, closes the form.
        If i >= 10.0 Then
            i = 0
            Me.Close()
            Return
        Else
            i = i + 1.0
            Try
                PB.Value = i * 10.0
            Catch
            End Try
        End If
    End Sub

End Class
