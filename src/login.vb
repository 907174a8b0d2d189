Public Class login

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles aceptar.Click
        If Trim(nombre.Text) = "" Then
            MessageBox.Show("Debe introducir un nombre", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            nombre.Focus()
            Exit Sub
        End If

        cajero_logueado = Trim(nombre.Text)
        ' The main window stays open after this dialog and the splash close.
        principal.Show()
        Me.Close()
    End Sub
End Class
