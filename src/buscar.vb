' Searches products by description and hands the chosen one to the cantBuscar dialog. Every change
' to the search text queries productos again and rebinds the grid. The button or a double-click
' copies the row's description and price into cantBuscar, hides this form, waits for that dialog
' to close, then closes this form.
Imports System.Data.Odbc
Public Class buscar

    Private Sub buscar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An opacity above 1 acts as fully opaque, undoing the 0 set when a product was chosen.
        Me.Opacity = 100
        ' Assigning empty text to an already empty box raises no TextChanged, so the handler is
        ' called directly.
        If nombre.Text = "" Then
            nombre_TextChanged(sender, e)
        Else
            ' Clearing the last search lists every product through nombre_TextChanged.
            nombre.Text = ""
        End If
        gridBuscar.Focus()
        nombre.Focus()
    End Sub

    ''' <summary>
    ''' Lists the products whose description holds the typed text, in any case; empty text lists
    ''' them all.
    ''' </summary>
    Private Sub nombre_TextChanged(sender As Object, e As EventArgs) Handles nombre.TextChanged
        Using cn As OdbcConnection = ConnectionHelper.OpenConnection()
            Dim cmdReader As New OdbcCommand("Select clave, trim(descripcion) as descripcion, precio, existencias from productos", cn)
            ' The ODBC provider binds ? by position, not by the parameter name; typing tor binds
            ' %TOR%, which matches a description such as TORNILLO.
            cmdReader.CommandText &= " where UPPER(descripcion) like ?"
            cmdReader.Parameters.AddWithValue("@patron", "%" & nombre.Text.ToUpper & "%")
            Dim dataR As OdbcDataReader = cmdReader.ExecuteReader()
            Dim datos As New DataTable
            datos.Load(dataR)
            gridBuscar.DataSource = datos
            gridBuscar.Columns("clave").Visible = False
            ' A formatting failure skips the remaining column settings but keeps the rows shown.
            Try
                gridBuscar.Columns("precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                gridBuscar.Columns("precio").Width = 80

                gridBuscar.Columns("existencias").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                gridBuscar.Columns("existencias").Width = 105
                gridBuscar.Columns("existencias").DefaultCellStyle.Format = decimales1

            Catch ex As Exception

            End Try
        End Using
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Not gridBuscar.CurrentRow Is Nothing Then
            cantBuscar.Label2.Text = gridBuscar.CurrentRow.Cells("descripcion").Value.ToString.ToUpper
            cantBuscar.precio.Value = gridBuscar.CurrentRow.Cells("precio").Value
            ' Selects the start of the text, up to 15 characters, so typing replaces it.
            cantBuscar.cuantos.Select(0, 15)
            cantBuscar.cuantos.Focus()

            ' ShowDialog blocks until cantBuscar closes; meanwhile this form is invisible, and
            ' afterwards it closes.
            Me.Opacity = 0

            cantBuscar.ShowDialog()
            Me.Close()
        End If

    End Sub

    Private Sub gridBuscar_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles gridBuscar.CellContentClick
    End Sub

    Private Sub gridBuscar_DoubleClick(sender As Object, e As EventArgs) Handles gridBuscar.DoubleClick
        If Not gridBuscar.CurrentRow Is Nothing Then
            cantBuscar.Label2.Text = gridBuscar.CurrentRow.Cells("descripcion").Value.ToString.ToUpper
            cantBuscar.precio.Value = gridBuscar.CurrentRow.Cells("precio").Value
            cantBuscar.cuantos.Select(0, 15)
            cantBuscar.cuantos.Focus()

            Me.Opacity = 0

            cantBuscar.ShowDialog()
            Me.Close()
        End If

    End Sub
End Class
