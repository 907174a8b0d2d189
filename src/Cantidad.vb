' A quantity dialog for adding the product whose key is typed on laCaja to the pending sale. When
' it opens, and when the picture is clicked, it asks a serial scale for a weight and uses that
' weight as the quantity. Changing the quantity or the price recomputes the total label. On accept
' it checks stock against the quantity already held in ventatemporal, then updates that line or
' inserts a new one, and refreshes laCaja's grid and sale total. Every way out closes the dialog
' and clears and focuses laCaja's key box.
Imports System.Data.Odbc
Imports System.IO.Ports
Public Class cantidad
    ''' <summary>
    ''' The quantity that the last reading of the scale gave: the weight, or 1 where the read failed
    ''' or the weight was zero.
    ''' </summary>
    Dim peso_bascula
    ''' <summary>
    ''' Sends "P" to the scale on the port named in the first config row and parses the reply. Any
    ''' open, timeout or parse failure is swallowed, and the result is then 1, as it is for a zero
    ''' weight.
    ''' </summary>
    Public Function ConsultaBascula() As Double
        ' The connection, config query and reader run outside the Try, so their failures reach the
        ' caller. Both callers catch them and fall back to a quantity of 1.
        Using conn As OdbcConnection = ConnectionHelper.OpenConnection()
            Dim SQLBuscar As New Data.Odbc.OdbcCommand("SELECT * FROM config", conn)
            Dim rSel As Data.Odbc.OdbcDataReader
            Dim dtBusca As New DataTable
            rSel = SQLBuscar.ExecuteReader
            Dim dgSerial As Integer
            dtBusca.Load(rSel)
            Dim pp_final As String = ""
            Dim peso_final As Double
            ' Starting at 1 means a failure before the parse leaves 1 as the result.
            peso_final = 1
            Try
                Using bascula As SerialPort = My.Computer.Ports.OpenSerialPort(dtBusca.Rows(0)("puerto"))
                    bascula.BaudRate = 9600
                    bascula.Parity = Parity.None
                    bascula.StopBits = StopBits.One
                    bascula.DataBits = 8
                    bascula.BreakState = False
                    ' The 500 ms timeouts make a silent scale throw a TimeoutException into the
                    ' Catch instead of blocking the form.
                    bascula.WriteTimeout = 500
                    bascula.ReadTimeout = 500
                    bascula.WriteLine("P")
                    Dim index As Int16
                    ' Exactly seven characters are read and spaces (code 32) are dropped, so a
                    ' reply of " 12.345" becomes "12.345", which gives 12.345. A shorter reply
                    ' times out and yields 1.
                    For index = 1 To 7
                        dgSerial = bascula.ReadChar()
                        If dgSerial <> 32 Then
                            pp_final = pp_final & Chr(dgSerial)
                        End If
                    Next
                    peso_final = CDbl(pp_final)
                    peso_bascula = peso_final
                    bascula.Close()
                End Using
            Catch ex As Exception
            Finally
                ' Finally also runs after the Catch, so a zero reading still returns 1.
                If peso_final = 0 Then
                    peso_final = 1
                End If
            End Try

            Return peso_final
        End Using
    End Function
    ''' <summary>
    ''' If the scale value or anything else here throws, the quantity becomes 1 and gets focus. The
    ''' last line in the Try overwrites the label that ValueChanged may have set, so the label shows
    ''' no "Total:" prefix.
    ''' </summary>
    Private Sub cantidad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            peso_bascula = ConsultaBascula()
            cuantos.Value = peso_bascula
            total.Text = Format(precio.Value * peso_bascula, "$###,##0.00")
        Catch
            cuantos.Value = 1
            cuantos.Select()
            cuantos.Focus()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Holds 1 when a line was saved and 0 when stock was short; only 1 refreshes the grid and
        ' the total.
        Dim lavalidacion
        Using conn As OdbcConnection = ConnectionHelper.OpenConnection()
            Dim cm As Odbc.OdbcCommand
            Dim rs As Odbc.OdbcDataReader

            ' Both sides are trimmed, so padded stored keys still match the typed key.
            cm = New Odbc.OdbcCommand("Select * from productos where trim(clave)=?", conn)
            cm.Parameters.AddWithValue("@clave", Trim(laCaja.clave.Text))
            rs = cm.ExecuteReader
            Dim dt As New DataTable
            dt.Load(rs)
            ' The currency symbol for the sale total comes from the first row of negocio.
            Dim SQLNegocio As New Data.Odbc.OdbcCommand("Select * from negocio", conn)
            Dim rSelNegocio As Data.Odbc.OdbcDataReader
            Dim dtNegocio As New DataTable
            rSelNegocio = SQLNegocio.ExecuteReader
            dtNegocio.Load(rSelNegocio)
            Dim cm2 As Odbc.OdbcCommand
            Dim rs2 As Odbc.OdbcDataReader
            If dt.Rows.Count > 0 Then
                Dim cod = Trim(dt.Rows(0)("clave"))
                'Validar que no se exceda de las exitencias del inventario
                Dim cm5 As New Odbc.OdbcCommand("select cantidad, precio from ventatemporal where trim(clave)=?", conn)
                cm5.Parameters.AddWithValue("@clave", Trim(cod))
                Dim rs5 As Odbc.OdbcDataReader
                rs5 = cm5.ExecuteReader
                Dim dt5 As New DataTable
                dt5.Load(rs5)

                If dt5.Rows.Count > 0 Then
                    'Actualizar el registro existente'
                    Dim cantidad = dt5.Rows(0)("cantidad") + cuantos.Value
                    ' The dialog's current price multiplies the whole cumulative quantity, so
                    ' earlier units of this line are repriced too.
                    Dim total As Double = Val(cantidad) * precio.Value
                    If cantidad <= dt.Rows(0)("existencias") Then
                        Dim rs4 As Odbc.OdbcCommand
                        ' Only the key is a parameter; the quantity and total are written into the
                        ' SQL text.
                        rs4 = New Odbc.OdbcCommand("Update ventatemporal set cantidad=" & Val(cantidad) & ", total=" & Val(total) & " where trim(clave)=?", conn)
                        rs4.Parameters.AddWithValue("@clave", Trim(cod))
                        rs4.ExecuteNonQuery()
                        lavalidacion = 1
                        laCaja.clave.Text = ""
                        laCaja.clave.Focus()
                    Else
                        MessageBox.Show("No existe inventario suficiente para concretar la venta", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        lavalidacion = 0
                        laCaja.clave.Text = ""
                        laCaja.clave.Focus()
                    End If
                Else
                    'Guardar nuevo registro
                    If cuantos.Value <= dt.Rows(0)("existencias") Then
                        Dim total As Decimal = cuantos.Value * precio.Value
                        Dim rs3 As Odbc.OdbcCommand
                        ' Description, tax fields and subtotal come from the product row. The
                        ' subtotal uses the stored price, so precio 116 with impuesto 0.16 gives
                        ' 100. Caja was set to "servidor" by the OpenConnection call above.
                        rs3 = New Odbc.OdbcCommand("Insert into ventatemporal(clave, nombre, cantidad, precio, total, iva, ticket,  subtotal, impuesto, caja) select clave, descripcion, '" & cuantos.Value & "', '" & precio.Value & "', '" & total & "', d_impuesto, 1, precio/(1+impuesto), impuesto, '" & Replace(Caja, "'", "''") & "' from productos where trim(clave)=?", conn)
                        rs3.Parameters.AddWithValue("@clave", Trim(cod))
                        rs3.ExecuteNonQuery()
                        lavalidacion = 1
                        laCaja.clave.Text = ""
                        laCaja.clave.Focus()
                    Else
                        MessageBox.Show("No existe inventario suficiente para concretar la venta", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        lavalidacion = 0
                        laCaja.clave.Text = ""
                        laCaja.clave.Focus()
                    End If
                End If

                If lavalidacion = 1 Then
                    ' The grid is rebuilt from the whole table, sorted by ordenar descending, and
                    ' the ordenar column is then hidden.
                    cm2 = New Odbc.OdbcCommand("select trim(clave) as clave, trim(nombre) as nombre, cantidad, precio, total, ordenar from ventatemporal order by ordenar desc", conn)
                    rs2 = cm2.ExecuteReader
                    Dim dt2 As New DataTable
                    dt2.Load(rs2)
                    laCaja.Gridcaja.DataSource = dt2
                    laCaja.Gridcaja.Columns("ordenar").Visible = False
                    Dim cm3 As New Odbc.OdbcCommand("select sum(total) from ventatemporal", conn)
                    Dim rs11 As Odbc.OdbcDataReader
                    rs11 = cm3.ExecuteReader
                    Dim dt4 As New DataTable
                    dt4.Load(rs11)
                    ' The unaliased sum(total) is read back by the column name "sum"; Format with
                    ' an empty pattern applies general formatting.
                    laCaja.total_venta.Text = Trim(dtNegocio.Rows(0)("moneda")) & Format(dt4.Rows(0)("sum"), "")


                End If

            Else
                MessageBox.Show("El producto no está registrado en el inventario", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)
                laCaja.clave.Text = ""
                laCaja.clave.Focus()
                Me.Close()
            End If
        End Using

        ' Runs on every path, including after a stock rejection; FormClosing then clears laCaja's
        ' key box.
        Me.Close()
        laCaja.clave.Focus()

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub cuantos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cuantos.ValueChanged
        ' Shares its formula with precio_ValueChanged, so editing either value updates the label,
        ' for example 2.5 × 40 gives "Total: $100.00".
        total.Text = "Total: $" & Format(cuantos.Value * precio.Value, "###,##0.00")
    End Sub

    Private Sub cantidad_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Every close, whatever its cause, leaves laCaja's key box empty and focused for the next
        ' entry.
        laCaja.clave.Text = ""
        laCaja.clave.Focus()
    End Sub

    Private Sub precio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles precio.ValueChanged
        total.Text = "Total: $" & Format(cuantos.Value * precio.Value, "###,##0.00")
    End Sub

    ''' <summary>
    ''' Rereads the scale on demand; on failure the quantity is 1 and the total is the price alone.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            peso_bascula = ConsultaBascula()
            cuantos.Value = peso_bascula
            total.Text = Format(precio.Value * peso_bascula, "$###,##0.00")
        Catch
            cuantos.Value = 1
            total.Text = Format(precio.Value, "$###,##0.00")
            cuantos.Select()
            cuantos.Focus()
        End Try

    End Sub
End Class
