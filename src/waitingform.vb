''' <summary>
''' Keeps two labels horizontally centred in a 320-pixel width at fixed heights whenever their size
''' changes.
''' </summary>
Public Class waitingform

    Private Sub waitlab1_SizeChanged(sender As Object, e As EventArgs) Handles waitlab1.SizeChanged

        waitlab1.Location = New Point((320 - waitlab1.Width) / 2, 33)

    End Sub

    Private Sub waitlab2_SizeChanged(sender As Object, e As EventArgs) Handles waitlab2.SizeChanged

        waitlab2.Location = New Point((320 - waitlab2.Width) / 2, 73)

    End Sub

End Class
