' A dialog that edits one product row, the one selected in inventario.gridInventario. On load it
' fills the department list, copies the selected row's values into the input controls and reads
' the product's inventario flag into the checkbox. On accept it checks the name and price, writes
' every field back with a positional ODBC UPDATE and reloads the grid from productos before
' closing. Dragging the form by its header is handled through shared anchor fields.
Imports System.Data.Odbc


Public Class inventarioModificar

    ''' <summary>
    ''' Cursor offset inside the dragged control, recorded while no left button is down; the Panel1,
    ''' Label2 and PictureBox2 move handlers all share it.
    ''' </summary>
    Dim posx, posy
    Private Sub Aceptar_Click(sender As System.Object, e As System.EventArgs) Handles aceptar.Click
        If nombre.Text.Length <> 0 Then
            If precio.Value <> 0 Then

                Dim valoricko

                ' The checkbox is stored as the text "si" or "no", the same values the load
                ' handler compares against.
                If ckbExistencia.Checked = True Then
                    valoricko = "si"
                Else valoricko = "no"
                End If
                Using introducir As OdbcConnection = ConnectionHelper.OpenConnection()
                    Dim com As OdbcCommand
                    Dim fila As OdbcDataReader
                    Dim registros As DataTable

                    Dim cmd As OdbcCommand
                    ' ODBC placeholders are positional, so the AddWithValue calls below must stay
                    ' in the same order as the question marks here.
                    cmd = New OdbcCommand("Update productos set clave=?, inventario=?, descripcion=?, departamento=?, costo=?, existencias=?,  precio=? where trim(clave)=?", introducir)
                    cmd.Parameters.AddWithValue("?", Trim(clave.Text))
                    cmd.Parameters.AddWithValue("?", valoricko)
                    cmd.Parameters.AddWithValue("?", Trim(nombre.Text))
                    cmd.Parameters.AddWithValue("?", Trim(familia.Text))
                    cmd.Parameters.AddWithValue("?", Val(costo.Value))
                    cmd.Parameters.AddWithValue("?", Val(existencia.Value))
                    cmd.Parameters.AddWithValue("?", Val(precio.Value))
                    ' The WHERE key comes from the grid's first cell rather than the clave box, so
                    ' a product whose key was edited is still found under its old key.
                    cmd.Parameters.AddWithValue("?", Trim(inventario.gridInventario.CurrentRow.Cells(0).Value.ToString))
                    cmd.ExecuteNonQuery()

                    ' Reloads the whole table so the grid shows the change; column 0 here is
                    ' clave, which keeps Cells(0) pointing at the key on the next edit.
                    com = New OdbcCommand("Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, precio from productos", introducir)
                    fila = com.ExecuteReader
                    registros = New DataTable()
                    registros.Load(fila)
                    inventario.gridInventario.DataSource = registros

                End Using
                ' The confirmation is shown only after the form has closed, so it appears over the
                ' inventory window.
                Me.Close()
                MessageBox.Show("El producto se modificó correctamente", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Information)


            Else
                MessageBox.Show("Debe introducir un precio", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                precio.Focus()
            End If

        Else

            MessageBox.Show("Debe introducir un nombre", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            nombre.Focus()

        End If

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs)

        Me.Close()


    End Sub

    Private Sub Panel1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' While the left button is up, only the anchor is updated; once it is held, the form
        ' shifts by the cursor's distance from that anchor, for example anchor X 10 and current X
        ' 25 move the form 15 pixels right.
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + e.X - posx
            Me.Top = Me.Top + e.Y - posy
        End If
    End Sub

    Private Sub Label2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + e.X - posx
            Me.Top = Me.Top + e.Y - posy
        End If
    End Sub

    Private Sub PictureBox2_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> Windows.Forms.MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + e.X - posx
            Me.Top = Me.Top + e.Y - posy
        End If
    End Sub

    Private Sub InventarioModificar_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Opacity = 100.0




        ' With no selected row nothing is queried, and the controls keep their designer defaults.
        If inventario.gridInventario.CurrentRow Is Nothing Then

        Else

            Using introducir As OdbcConnection = ConnectionHelper.OpenConnection()
                Dim comg, com As OdbcCommand
                Dim fila, filag As OdbcDataReader
                Dim registros, registrosg As DataTable

                ' Grouping returns each department name once for the combo list.
                comg = New OdbcCommand("Select departamento from departamentos group by departamento", introducir)
                filag = comg.ExecuteReader
                registrosg = New DataTable()
                registrosg.Load(filag)
                familia.DataSource = registrosg
                familia.ValueMember = "departamento"

                com = New OdbcCommand("Select inventario, clave, descripcion, departamento, costo, precio, existencias, tipo from productos where trim(clave)=?", introducir)
                com.Parameters.AddWithValue("?", inventario.gridInventario.CurrentRow.Cells("clave").Value)
                fila = com.ExecuteReader
                registros = New DataTable()
                registros.Load(fila)

                clave.Text = inventario.gridInventario.CurrentRow.Cells("clave").Value

                ' Index 1 relies on the grid's column order, in which departamento comes second.
                familia.Text = inventario.gridInventario.CurrentRow.Cells(1).Value
                nombre.Text = Trim(inventario.gridInventario.CurrentRow.Cells("descripcion").Value)
                costo.Value = inventario.gridInventario.CurrentRow.Cells("costo").Value
                existencia.Value = inventario.gridInventario.CurrentRow.Cells("existencias").Value
                precio.Value = inventario.gridInventario.CurrentRow.Cells("precio").Value


                inventario.gridInventario.Focus()

                ' Only the flag comes from this query; the first returned row is read and trimmed,
                ' and any value other than "si" leaves the box unchecked.
                If Trim(registros.Rows(0).Item("inventario")) = "si" Then
                    ckbExistencia.Checked = True
                Else ckbExistencia.Checked = False
                End If


            End Using
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
