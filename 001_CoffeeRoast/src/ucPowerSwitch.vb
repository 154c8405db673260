''' <summary>
''' A two-state switch control that shows picOn or picOff in pbMain and keeps its state in sety,
''' which IsOn, isEnabled, onme, offme and a click on the picture all update.
''' </summary>
Public Class ucPowerSwitch

    Dim keydown As Boolean
    Dim thisy, thisx As Integer
    Public sety As Boolean

    Public Property IsOn As Boolean
        Set(value As Boolean)
            sety = value
            If sety = True Then
                Me.onme()
            Else
                Me.offme()
            End If
        End Set
        Get
            Return sety
        End Get
    End Property

    Public Property isEnabled As Boolean
        Set(value As Boolean)
            sety = value
            If sety = True Then
                Me.onme()
            Else
                Me.offme()
            End If
        End Set
        Get
            ' Reading returns the control's Enabled value, while setting changes only sety and the
            ' image, so a read need not match the last value set.
            Return Me.Enabled
        End Get
    End Property

    Public Sub onme()
        Me.pbMain.Image = Me.picOn.Image
        sety = True
    End Sub

    Public Sub offme()
        Me.pbMain.Image = Me.picOff.Image
        sety = False
    End Sub

    Private Sub pbMain_Click(sender As Object, e As System.EventArgs) Handles pbMain.Click
        ' Each click flips the state and swaps the image to match.
        If sety = True Then
            sety = False
            offme()
        Else
            sety = True
            onme()
        End If
    End Sub
End Class
