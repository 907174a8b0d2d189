' Runs a point-of-sale till screen whose ticket lines live in the database table ventatemporal,
' shown in Gridcaja. A product code typed into clave is looked up in productos, and the cantidad
' dialog is filled in before it opens. Deleting a line or cancelling the ticket changes the table,
' then re-reads it into the grid. The total label is recomputed from the table after a single-line
' delete. Closing the form empties the table, so each session starts from whatever the table holds
' when Load runs.
Imports System.Data.Odbc


Public Class laCaja

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' The payment dialog opens only when the ticket has at least one line.
        If Gridcaja.RowCount > 0 Then
            cobrar.ShowDialog()
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        buscar.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Si no hay producto en la caja no hacemos nada
        Dim posicion_articulo As Integer

        ' RowCount doubles as the "ticket is not empty" test; with zero rows the handler only
        ' returns focus to the code box.
        posicion_articulo = Gridcaja.RowCount
        If posicion_articulo > 0 Then
            Dim pregunta As String
            ' The quantity is rounded to two decimals for the prompt, for example 1.256 becomes
            ' 1.26.
            pregunta = "Desea eliminar el producto seleccionado?" & vbCr & vbCr & Gridcaja.CurrentRow.Cells("nombre").Value.ToString.ToUpper & vbCr & "Cant: " & Math.Round(Gridcaja.CurrentRow.Cells("cantidad").Value, 2)
            Dim resultado As DialogResult = MessageBox.Show(pregunta, "Confirmación", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            'Si es yes procedemos a borrar
            If resultado = DialogResult.OK Then
                Try
                    Using cnn As OdbcConnection = ConnectionHelper.OpenConnection
                        Dim cm_borra As New OdbcCommand("DELETE FROM ventatemporal where trim(clave)=?", cnn)
                        ' Cells(0) is the clave column because it is first in every grid query.
                        ' The delete compares trimmed keys, so a padded stored key still matches.
                        cm_borra.Parameters.AddWithValue("@clave", Me.Gridcaja.CurrentRow.Cells(0).Value)
                        cm_borra.ExecuteNonQuery()

                        ' Rebinds the grid to a fresh read of the table so the removed line
                        ' disappears.
                        Dim cm As New OdbcCommand("select clave, nombre, cantidad, precio, total from ventatemporal", cnn)
                        Dim dr As OdbcDataReader = cm.ExecuteReader
                        Dim dt As New DataTable
                        dt.Load(dr)
                        Me.Gridcaja.DataSource = dt
                        'Recalculo el total
                        Dim cm3 As New OdbcCommand("select sum(total), sum(subtotal) as ssub, sum(cantidad) as cuantos from ventatemporal", cnn)
                        Dim drt3 As OdbcDataReader = cm3.ExecuteReader
                        Dim dt2 As New DataTable
                        dt2.Load(drt3)
                        Dim tiene_texto As Integer
                        ' A NULL quantity sum converts to an empty string, so a length of zero
                        ' means no lines remain and the label falls back to $0.00.
                        tiene_texto = Len(dt2.Rows(0).Item(2).ToString)
                        If dt2.Rows.Count > 0 And tiene_texto > 0 Then
                            total_venta.Text = "$" & Format((dt2.Rows(0).Item(0)))
                        Else
                            total_venta.Text = "$0.00"
                        End If

                        mensaje.Text = "El producto se eliminó correctamente"
                        mensaje.Visible = True
                        ' Shows the confirmation label for about one second before hiding it
                        ' again.
                        Pausa(1)
                        mensaje.Visible = False
                        Me.clave.Focus()
                    End Using
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try


            End If
        Else
            'Else del if que detecta si hay o no productos en la caja
            Me.clave.Focus()

            'Fin de la rutina 
        End If

    End Sub

    Private Sub Pausa(ByVal segundos As Integer)
        ' The deadline is the current tick count plus the seconds converted to milliseconds, so
        ' Pausa(1) waits 1000 ms.
        Dim tiempo_final As Long = My.Computer.Clock.TickCount + (segundos * 1000)
        While tiempo_final > My.Computer.Clock.TickCount
            ' DoEvents keeps the window painting during the wait, which is what lets the message
            ' label actually appear. The handler that called Pausa does not return until the time
            ' is up.
            Application.DoEvents()
        End While
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        If Gridcaja.RowCount > 0 Then
            Dim resultado As DialogResult = MessageBox.Show("Desea cancelar el ticket acutal?", "Confirmación", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            Using cnn As OdbcConnection = ConnectionHelper.OpenConnection
                If resultado = DialogResult.OK Then
                    'Este proceso no libera registros nada más limpia la tabla de ventas temporal
                    'pero no regresa el número de unidades al inventario 
                    Dim cm As New OdbcCommand("Delete from ventatemporal ", cnn)
                    cm.ExecuteNonQuery()
                    ' Reinicia el grid
                    Dim cm2 As New OdbcCommand("select clave, nombre, cantidad, precio, total from ventatemporal where clave='0p'", cnn)
                    Dim drt2 As OdbcDataReader = cm2.ExecuteReader
                    Dim dt2 As New DataTable
                    dt2.Load(drt2)
                    Me.Gridcaja.DataSource = dt2
                    total_venta.Text = "$ 0.00"
                    mensaje.BackColor = Color.Red
                    mensaje.ForeColor = Color.White
                    mensaje.Text = "El ticket se canceló correctamente"
                    mensaje.Visible = True
                    Pausa(1)
                    mensaje.Visible = False
                    Beep()
                End If
            End Using
        End If
        ' Focus goes back to the code box whether or not anything was cancelled.
        Me.clave.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If clave.Text <> "" Then
            Using cnn As OdbcConnection = ConnectionHelper.OpenConnection

                Dim cm As New OdbcCommand("Select * from productos where trim(clave)=?", cnn)
                ' Both sides are trimmed, so stray spaces in the typed code or the stored key do
                ' not prevent a match.
                cm.Parameters.AddWithValue("@clave", Trim(clave.Text))
                Dim dr As OdbcDataReader = cm.ExecuteReader
                Dim dt As New DataTable
                dt.Load(dr)
                If dt.Rows.Count > 0 Then
                    'Aqui mandamos a llamar el formulario de captura de la cantidad
                    cantidad.Label2.Text = Trim(dt.Rows(0).Item("descripcion").ToString.ToUpper)
                    cantidad.precio.Value = dt.Rows(0).Item("precio")
                    cantidad.ShowDialog()

                Else
                    ' An unknown code is cleared and refocused so the next code can be typed
                    ' straight away.
                    clave.Text = ""
                    MessageBox.Show("El producto no está dado de alta", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    clave.Focus()
                End If

            End Using
        End If


    End Sub

    Private Sub laCaja_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Cuando se cierra la caja se limpia el registro temporal de ventas
        Using cnn As OdbcConnection = ConnectionHelper.OpenConnection
            ' Removes every ticket line when the form closes, so an unfinished ticket does not
            ' carry over to the next session.
            Dim cm As New OdbcCommand("Delete from ventatemporal ", cnn)
            cm.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub laCaja_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub laCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Declarar conexión

        clave.Text = ""

        Using cnn As OdbcConnection = ConnectionHelper.OpenConnection

            ' Key and name are trimmed here, so the clave values in the grid match the trimmed
            ' comparison used by the delete.
            Dim cm As New OdbcCommand("select trim(clave) as clave, trim(nombre) as nombre, cantidad, precio, total from ventatemporal", cnn)
            Dim dr As OdbcDataReader = cm.ExecuteReader
            Dim dt As New DataTable
            dt.Load(dr)
            Me.Gridcaja.DataSource = dt
            ' The key column is hidden but still read by position when a line is deleted.
            Me.Gridcaja.Columns("clave").Visible = False
            Me.Gridcaja.Columns("cantidad").Width = 80
            Me.Gridcaja.Columns("cantidad").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.Gridcaja.Columns("precio").Width = 100
            ' The format shows a dollar sign, thousands separators and two decimals, for example
            ' 1234.5 displays as $1,234.50.
            Me.Gridcaja.Columns("precio").DefaultCellStyle.Format = "$###,##0.00"
            Me.Gridcaja.Columns("precio").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            Me.Gridcaja.Columns("total").Width = 100
            Me.Gridcaja.Columns("total").DefaultCellStyle.Format = "$###,##0.00"
            Me.Gridcaja.Columns("total").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        End Using

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips the logo's visibility, so it blinks at the timer's interval.
        If logo.Visible = False Then
            logo.Visible = True
        Else
            logo.Visible = False
        End If
    End Sub

    Private Sub Gridcaja_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Gridcaja.CellContentClick

    End Sub

    Private Sub Gridcaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gridcaja.Click
        ' Clicking the grid returns focus to the code box, so typing continues into the product
        ' code.
        clave.Focus()
    End Sub
End Class
