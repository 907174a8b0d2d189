' Adds an entered quantity to the stock of the product selected in the inventario grid. Loading
' reads that row's stock and description, and the quantity control previews the new total as it
' changes. Accepting writes the sum to productos by trimmed key, reloads the whole product list
' into that grid, and closes. The selected row must stay the same from loading to accepting.
Imports System.Data.Odbc

Public Class ajustar

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Ajustar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The reset runs before the label is filled, so any preview text it raises is overwritten
        ' next.
        existencia.Value = 0
        actual.Text = "Existencias: " & inventario.gridInventario.CurrentRow.Cells("existencias").Value
        nombre.Text = Trim(inventario.gridInventario.CurrentRow.Cells("descripcion").Value.ToString.ToUpper)
        existencias = inventario.gridInventario.CurrentRow.Cells("existencias").Value
    End Sub

   
    ''' <summary>
    ''' Untyped stock value kept only for the preview: stock 10 with a quantity of 5 shows 15.
    ''' </summary>
    Dim existencias
    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles aceptar.Click
        Using cn As OdbcConnection = ConnectionHelper.OpenConnection()
            Dim existe = inventario.gridInventario.CurrentRow.Cells("existencias").Value
            Dim total = existe + existencia.Value
            Dim escribir As New OdbcCommand("Update productos set existencias=? where trim(clave)=?", cn)
            escribir.Parameters.AddWithValue("existencias", total)
            escribir.Parameters.AddWithValue("clave", inventario.gridInventario.CurrentRow.Cells("clave").Value)
            escribir.ExecuteNonQuery()
            MessageBox.Show("Se agregó correctamente", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Dim cmdReader As New OdbcCommand("Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, mayoreo, menudeo, precio, minimo, trim(tipo) as tipo from productos", cn)
            Dim dataRd As OdbcDataReader = cmdReader.ExecuteReader()
            Dim datos2 As New DataTable
            datos2.Load(dataRd)
            inventario.gridInventario.DataSource = datos2
            Me.Close()
        End Using
    End Sub

    Private Sub existencia_ValueChanged(sender As Object, e As EventArgs) Handles existencia.ValueChanged
        actual.Text = "Existencias: " & existencias + existencia.Value
    End Sub
End Class
