Public Class inventario
    Private Sub Inventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Using conn = ConnectionHelper.OpenConnection()

                Dim cda1 As New Odbc.OdbcCommand("Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, precio from productos", conn)
                Dim productos As Odbc.OdbcDataReader = cda1.ExecuteReader()
                Dim tabla As New DataTable
                tabla.Load(productos)
                ' DataTable.Load reads the whole result before the connection is disposed, so the
                ' grid keeps its data after the Using block ends.
                gridInventario.DataSource = tabla
                gridInventario.DefaultCellStyle.Font = New Font("Bookman Old Style", 10)


                gridInventario.ColumnHeadersDefaultCellStyle.Font = New Font("Bookman Old Style", 9)

                Dim cda2 As New Odbc.OdbcCommand("Select coalesce(sum(existencias*costo), 0) as tinventario, count(clave) as cuantos from productos", conn)
                Dim datos2 As Odbc.OdbcDataReader = cda2.ExecuteReader()
                Dim importe2 As New DataTable
                importe2.Load(datos2)
                ' The stock value is the sum of existencias times costo, rounded to two decimals,
                ' and 0 with no products. For example, 1234.567 shows as "$ 1234.57".
                Dim totalInventario = Math.Round(importe2.Rows(0)("tinventario"), 2)
                ' This format keeps decimals on a count, so 1234 products show as "1,234.00".
                Dim totalProductosInventario As String = Format(importe2.Rows(0)("cuantos"), "###,##0.00")
                If importe2.Rows(0)("cuantos") > 0 Then
                    valorInventario.Text = "$ " & totalInventario
                    totalProductos.Text = totalProductosInventario
                Else
                    valorInventario.Text = "$ 0.00"
                    totalProductos.Text = "Total productos: 0"
                End If

            End Using
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Deleting is allowed unless the label holds the exact text Load writes when the table has
        ' no products, or the grid has no selected row, as after a search that found nothing.
        If totalProductos.Text <> "Total productos: 0" AndAlso gridInventario.CurrentRow IsNot Nothing Then

            Dim eliminar As DialogResult
            eliminar = MessageBox.Show("Desea eliminar el producto seleccionado?" & Chr(13) & Chr(13) & gridInventario.CurrentRow.Cells("descripcion").Value.ToString.ToUpper, "Confirmación", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            If eliminar = DialogResult.OK Then
                Using conn = ConnectionHelper.OpenConnection()
                    Dim eliminarProducto As New Odbc.OdbcCommand("delete from productos where trim(clave)=?", conn)
                    ' ODBC binds "?" markers by position, so the "@clave" name is not used in
                    ' matching. The key comes from the first grid column, which shows it trimmed.
                    eliminarProducto.Parameters.AddWithValue("@clave", gridInventario.CurrentRow.Cells(0).Value.ToString)
                    eliminarProducto.ExecuteNonQuery()

                    ' This column list is wider than the one in Load and the search, so after a
                    ' delete the grid also shows mayoreo, menudeo, minimo and tipo.
                    Dim cda1 As New Odbc.OdbcCommand("Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, mayoreo, menudeo, precio, minimo, tipo from productos", conn)
                    Dim productos As Odbc.OdbcDataReader = cda1.ExecuteReader()
                    Dim tabla As New DataTable
                    tabla.Load(productos)
                    gridInventario.DataSource = tabla

                    Dim cda2 As New Odbc.OdbcCommand("Select sum(existencias*costo) as tinventario, count(clave) as cuantos from productos", conn)
                    Dim datos2 As Odbc.OdbcDataReader = cda2.ExecuteReader()
                    Dim importe2 As New DataTable
                    importe2.Load(datos2)

                    If importe2.Rows(0)("cuantos") > 0 Then
                        valorInventario.Text = "$ " & Math.Round(importe2.Rows(0)("tinventario"), 2)
                        ' After a delete, the count is shown without decimals, so 1234 shows as
                        ' "1,234".
                        totalProductos.Text = Format(importe2.Rows(0)("cuantos"), "###,##0")

                    Else
                        valorInventario.Text = "$ 0.00"
                        totalProductos.Text = "0"
                    End If
                End Using
            End If

        End If
    End Sub

    Private Sub Buscar_TextChanged(sender As Object, e As EventArgs) Handles buscar.TextChanged
        ' Each keystroke opens a new connection and runs a new query, and the grid is rebound to
        ' the result.
        Using conn = ConnectionHelper.OpenConnection()

            ' The name search wraps the typed text on both sides, so "COCA" becomes "%COCA%" and
            ' matches anywhere in the description. The code search uses "COCA%" and matches only
            ' codes that start with it. Both sides are upper-cased, so case is ignored. Empty text
            ' becomes "%%" or "%" and lists every product.
            Dim bus As String = Me.buscar.Text.ToUpper + "%"
            Dim cmd
            Dim patron As String
            If rbtNombre.Checked = True Then
                cmd = "Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, precio from productos where UPPER(descripcion) like ?"
                patron = "%" & bus
            Else
                cmd = "Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, precio from productos where UPPER(clave) like ?"
                patron = bus
            End If

            Dim cda1 As New Odbc.OdbcCommand(cmd, conn)
            cda1.Parameters.AddWithValue("@patron", patron)
            Dim productos As Odbc.OdbcDataReader = cda1.ExecuteReader()
            Dim tabla As New DataTable
            tabla.Load(productos)
            gridInventario.DataSource = tabla
        End Using
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Opacity = 90
        inventarioAgregar.ShowDialog()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        inventarioModificar.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        departamentos.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The adjust dialog opens unless the label is exactly "0", the text written after a delete
        ' leaves the table empty, or the grid has no selected row.
        If totalProductos.Text = "0" OrElse gridInventario.CurrentRow Is Nothing Then
        Else
            ajustar.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Writes the visible columns to a new Excel workbook. Row 1 holds the column names and the
    ''' data starts at row 2. Each sheet column follows the grid column index, so a hidden column
    ''' leaves a blank sheet column. Excel must be installed for the Interop classes to work.
    ''' </summary>
    Public Function GridAExcel(ByVal ElGrid As DataGridView) As Boolean
        'Creamos las variables  
        Dim elaplicacion As Microsoft.Office.Interop.Excel.Application
        Dim ellibrotrabajo As Microsoft.Office.Interop.Excel.Workbook
        Dim lahoja As Microsoft.Office.Interop.Excel.Worksheet
        Dim i As Integer, j As Integer, z As Integer

        Dim columns As Integer, columnTotales As Integer, columnTotalesIncremento As Integer, renglonActual As Integer, o As Integer


        'Creamos los objetos  

        elaplicacion = New Microsoft.Office.Interop.Excel.Application
        ellibrotrabajo = elaplicacion.Workbooks.Add
        lahoja = ellibrotrabajo.Worksheets.Add

        columns = ElGrid.ColumnCount  'Cuantas columnas tiene el grid
        columnTotales = 0

        For i = 0 To ElGrid.Columns.Count - 1
            If ElGrid.Columns(i).Visible = True Then
                columnTotales = columnTotales + 1
            End If
        Next

        columnTotales = columnTotales - 1
        columnTotalesIncremento = ElGrid.Columns.Count - columnTotales

        renglonActual = ElGrid.RowCount 'Cuantos renglones tiene el grid  

        If renglonActual <= 0 Then MessageBox.Show("No hay registros que exportar", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Warning)  'Si no hay renglones que procesar mostramos advertencia  

        For i = 0 To columnTotales + columnTotalesIncremento - 1
            If ElGrid.Columns(i).Visible = True Then
                lahoja.Cells(1, i + 1) = ElGrid.Columns(i).Name
            End If
        Next

        For j = 0 To renglonActual - 1  'Para cada renglón del grid  
            If columnTotalesIncremento = 0 Then
                For z = 0 To columns - 1  'Para cada columna del grid  
                    If ElGrid.Columns(z).Visible = True Then
                        lahoja.Cells(j + 2, z + 1) = ElGrid.Rows(j).Cells(z).Value 'Escribimos una a una en cada celda de la lahoja el contenido de las celdas del grid  
                    End If
                Next
            Else
                For o = 0 To columns - 1  'Para cada columna del grid  
                    If ElGrid.Columns(o).Visible = True Then
                        lahoja.Cells(j + 2, o + 1) = ElGrid.Rows(j).Cells(o).Value 'Escribimos una a una en cada celda de la lahoja el contenido de las celdas del grid  
                    End If
                Next
            End If

        Next

        lahoja.Rows(1).Font.Bold = 1
        lahoja.Rows(1).HorizontalAlignment = 3
        lahoja.Columns.AutoFit()

        ' Excel is left open and visible for the user, and this form only drops its references to
        ' it.
        elaplicacion.Application.Visible = True  'Mostramos la ventana de Excel  
        lahoja = Nothing  'Limpiamos las variables  
        ellibrotrabajo = Nothing
        elaplicacion = Nothing
        Return True
    End Function 'GridAExcel

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        GridAExcel(gridInventario)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs)
        Try
            ' The grid uses full-row selection, so the selected rows are copied whole.
            Clipboard.SetDataObject(gridInventario.GetClipboardContent())
            MessageBox.Show("Los datos se copiaron correctamente", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch
        End Try
    End Sub
End Class
