''' <summary>
''' Records which button closed the dialog in the public Choice field (0 cancel, 1 cmdBCD, 2
''' cmdCRS); each handler sets Choice before closing, so it's readable afterward.
''' </summary>
Public Class frmEndRoast
    Public Choice As Integer = 0

    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        Choice = 0
        Me.Close()
    End Sub

    Private Sub cmdBCD_Click(sender As System.Object, e As System.EventArgs) Handles cmdBCD.Click
        Choice = 1

        Me.Close()
    End Sub

    Private Sub cmdCRS_Click(sender As System.Object, e As System.EventArgs) Handles cmdCRS.Click
        Choice = 2

        Me.Close()
    End Sub
End Class
