' Adds the product selected in the search grid to the temporary sale table, using the quantity and
' price entered here. On confirm, it looks up the product by its trimmed key. It then either
' raises the quantity of the product's existing ventatemporal row or inserts a new row, but only
' when the resulting quantity does not exceed stock. After a successful write it reloads the
' laCaja grid and sale total, then closes.
Imports System.Data.Odbc
Public Class cantBuscar

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim varCve As Object
        Dim sigo As Object

        Using varConn As OdbcConnection = ConnectionHelper.OpenConnection
            Dim buscaClave As New OdbcCommand("Select * from productos where trim(clave)=?", varConn)
            ' A row must be selected in buscar.gridBuscar, since its clave cell supplies the key.
            buscaClave.Parameters.AddWithValue("@clave", Trim(buscar.gridBuscar.CurrentRow.Cells("clave").Value.ToString))
            Dim dataBusca As OdbcDataReader = buscaClave.ExecuteReader
            Dim infoBusca As New DataTable
            infoBusca.Load(dataBusca)
            Dim consulta As New OdbcCommand("Select * from negocio", varConn)
            ' Only the first negocio row is used, for the currency symbol shown before the total.
            Dim dbDatos As OdbcDataReader = consulta.ExecuteReader
            Dim dtDatos As New DataTable
            dtDatos.Load(dbDatos)

            ' Reading Rows(0) requires the product lookup to have returned at least one row.
            varCve = Trim(infoBusca.Rows(0)("clave"))

            Dim resumen As New OdbcCommand("select cantidad, precio from ventatemporal where trim(clave)=?", varConn)
            resumen.Parameters.AddWithValue("@clave", Trim(varCve))
            Dim infoResumen As OdbcDataReader = resumen.ExecuteReader
            Dim presentaResumen As New DataTable
            presentaResumen.Load(infoResumen)
            If presentaResumen.Rows.Count > 0 Then
                ' The existing quantity plus the entered one is what gets checked against stock.
                ' For example, 3 already in the sale plus 2 gives 5. The whole line is repriced at
                ' the current precio.
                Dim varcant As Object = presentaResumen.Rows(0)("cantidad") + cuantos.Value
                Dim total As Double = Val(varcant) * precio.Value
                If varcant <= infoBusca.Rows(0)("existencias") Then
                    Dim actValor As New OdbcCommand("Update ventatemporal set cantidad=" & Val(varcant) & ", total=" & Val(total) & " where trim(clave)=?", varConn)
                    actValor.Parameters.AddWithValue("@clave", Trim(varCve))
                    actValor.ExecuteNonQuery()
                    ' A sigo value of 1 marks that a row was written, so the grid and total get
                    ' refreshed below.
                    sigo = 1
                    laCaja.clave.Text = ""
                    laCaja.clave.Focus()
                Else
                    MessageBox.Show("No existe inventario suficiente para concretar la venta", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    sigo = 0
                    laCaja.clave.Text = ""
                    laCaja.clave.Focus()
                End If
            Else
                ' A product not yet in the sale only needs the entered quantity to fit within
                ' existencias.
                If cuantos.Value <= infoBusca.Rows(0)("existencias") Then
                    Dim var_total As Decimal
                    var_total = cuantos.Value * precio.Value
                    ' Description and tax fields are copied from productos. The subtotal is
                    ' price/(1+impuesto), so 116 with impuesto 0.16 gives 100. ODBC binds the ?
                    ' markers by position, so caja must be added before clave.
                    Dim captura As New OdbcCommand("Insert into ventatemporal(clave, nombre, cantidad, precio, total, iva, ticket,  subtotal, impuesto, caja) select clave, descripcion, '" & cuantos.Value & "', '" & precio.Value & "', '" & var_total & "', d_impuesto, 1," & precio.Value & "/(1+impuesto), impuesto, ? from productos where trim(clave)=?", varConn)
                    captura.Parameters.AddWithValue("@caja", Caja)
                    captura.Parameters.AddWithValue("@clave", Trim(varCve))
                    captura.ExecuteNonQuery()
                    sigo = 1
                    laCaja.clave.Text = ""
                    laCaja.clave.Focus()
                Else
                    MessageBox.Show("No existe inventario suficiente para concretar la venta", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    sigo = 0
                    laCaja.clave.Text = ""
                    laCaja.clave.Focus()
                End If
            End If

            ' After insufficient stock, the grid and total are left as they were.
            If sigo = 1 Then
                Dim Actualizacion As New OdbcCommand("select trim(clave) as clave, trim(nombre) as nombre, cantidad, precio, total from ventatemporal", varConn)
                Dim infoActualiza As OdbcDataReader = Actualizacion.ExecuteReader
                Dim actualizarDatos As New DataTable
                actualizarDatos.Load(infoActualiza)
                laCaja.Gridcaja.DataSource = actualizarDatos
                Dim actTotal As New OdbcCommand("select sum(total) from ventatemporal", varConn)
                Dim infoTotal As OdbcDataReader = actTotal.ExecuteReader
                Dim actualizarTotal As New DataTable
                actualizarTotal.Load(infoTotal)
                ' The total is read by the column name sum that the aggregate query returns.
                laCaja.total_venta.Text = Trim(dtDatos.Rows(0)("moneda")) & Format(actualizarTotal.Rows(0)("sum"), "")
            End If
        End Using
        ' The dialog closes on every path, including when stock is insufficient.
        Me.Close()
        laCaja.clave.Focus()

    End Sub


    Private Sub cantBuscar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting the default quantity fires ValueChanged, so the total label is filled right
        ' away.
        cuantos.Value = 1
    End Sub

    Private Sub cuantos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuantos.ValueChanged
        ' The label shows quantity times price with two decimals; 3 × 12.5 gives "Total: $37.50".
        total.Text = "Total: $" & Format(cuantos.Value * precio.Value, "###,##0.00")
    End Sub

    Private Sub precio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles precio.ValueChanged
        total.Text = "Total: $" & Format(cuantos.Value * precio.Value, "###,##0.00")
    End Sub
End Class
