''' <summary>
''' Receipt options; cobrar reads these controls each time it prints.
''' </summary>
Public Class configuracion

    Private Sub configuracion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the screen, so what was set holds while the program runs.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
