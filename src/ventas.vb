' Lists sales rows from the salidas table for a date range typed into two text boxes, and fills
' the total and utilidad labels. Both labels start at $ 0.00 on load. The button runs the row
' query, binds it to the grid, and runs a second sum query with the same two parameters only when
' rows came back. Both queries share the connection opened by the Using block.
Imports System.Data.Odbc

Public Class ventas

    Private Sub Ventas_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        total.Text = "$ 0.00"
        utilidad.Text = "$ 0.00"

    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Using conn As OdbcConnection = ConnectionHelper.OpenConnection()

            Dim query As OdbcCommand
            ' CDate parses the box text by the current culture and throws if it is not a date.
            Dim fp1 = CDate(fperiodo1.Text)
            Dim fr1 = fp1.ToString("MM/dd/yyyy")
            Dim fp2 = CDate(fperiodo2.Text)
            Dim fr2 = fp2.ToString("MM/dd/yyyy")


            query = New OdbcCommand("SELECT fecha, hora, usuario, nnota, clave, nombre, familia, costo, cantidad, precio, total from salidas WHERE fecha between ? and ?", conn)
            ' ODBC fills the ? placeholders by position, so the parameters must be added in this
            ' order.
            query.Parameters.AddWithValue("@fr1", fr1)
            query.Parameters.AddWithValue("@fr2", fr2)
            Dim dr As OdbcDataReader = query.ExecuteReader()
            Dim tabla As New DataTable()

            tabla.Load(dr)
            gridVentas.DataSource = tabla
            ' With no rows, the totals query is skipped and both labels show $ 0.00, as on load.
            If tabla.Rows.Count > 0 Then
                Dim query2 As OdbcCommand
                Dim dr2 As OdbcDataReader
                Dim tabla2 As DataTable
                ' utilidad is the sum of total less costo times cantidad; for example, a total of
                ' 12.00 with costo 2.50 and cantidad 4 adds 2.00.
                query2 = New OdbcCommand("SELECT sum(total) as tt, sum(total-costo*cantidad) as utilidad from salidas WHERE fecha between ? and ?", conn)
                query2.Parameters.AddWithValue("@fr1", fr1)
                query2.Parameters.AddWithValue("@fr2", fr2)
                dr2 = query2.ExecuteReader

                tabla2 = New DataTable
                tabla2.Load(dr2)

                ' The result is not padded and has no space after the sign, so 12.5 shows as
                ' $12.5.
                total.Text = "$" & Math.Round(tabla2.Rows(0).Item("tt"), 2)
                utilidad.Text = "$" & Math.Round(tabla2.Rows(0).Item("utilidad"), 2)
            Else
                total.Text = "$ 0.00"
                utilidad.Text = "$ 0.00"
            End If
        End Using
    End Sub
End Class
