''' <summary>
''' Activation window of a fresh copy. Only a key that the licence server accepts marks the copy as
''' activated; the next start then opens login.
''' </summary>
Public Class valida

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles aceptar.Click
        If ServidorLicencias.Activar(Trim(clave.Text)) Then
            My.Settings.validado = 1
            My.Settings.Save()
            Me.Close()
        Else
            MessageBox.Show("La clave de activación no es válida", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            clave.Focus()
        End If
    End Sub
End Class
