Imports System.Data.Odbc
Imports blackPos.ConnectionHelper

Public Class inventarioAgregar
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub Aceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aceptar.Click

        'Revisa una incongruencia que si la utilidad es negativa porque pusieron mayor e   costo que e precio
        If costo.Value > precio.Value Then
            ' Only a cost strictly above the price is rejected; equal cost and price pass. This
            ' runs before the name and price checks, so with price 0 and a nonzero cost this
            ' message comes first.
            MessageBox.Show("El costo no debe ser mayor al precio pues la utilidad será negativa", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Revisa que se haya introducido un nombre
        If nombre.Text.Length = 0 Then
            MessageBox.Show("Debe introducir un nombre", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            nombre.Focus()
            Exit Sub
        End If


        'Revisa que se haya dado un precio al menos
        If precio.Value = 0 Then
            ' A zero price only reaches here with a zero cost, because any positive cost was
            ' already rejected above.
            MessageBox.Show("Debe introducir un precio", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            precio.Focus()
            Exit Sub
        End If


        ' Holds "si" or "no", which is stored in the inventario column.
        Dim manejaInventario

        'Ve si el producto debe tener un control de inventario para ponerlo el campo como SI o NO
        If Me.ckbExistencia.Checked = True Then
            manejaInventario = "si"
        Else
            manejaInventario = "no"
        End If

        'Para que los tick marks no causen problema al insertar la clave al MS-Access se hace la substitucion
        Dim claveReemplazar As String

        ' Quotes are stripped and the code trimmed, so the lookup below and the insert use the
        ' same value; the lookup also trims the stored CLAVE, so padded stored codes still count
        ' as duplicates.
        claveReemplazar = Trim(clave.Text.Replace("'", ""))


        Using cnx As OdbcConnection = OpenConnection()
            'revisat que la clave de barras no exista pues no deben tener mas de una clave
            Dim cmd As New OdbcCommand("Select COUNT(CLAVE) from productos WHERE trim(CLAVE)=?", cnx)
            cmd.Parameters.AddWithValue("@clave", claveReemplazar)
            Dim dr As OdbcDataReader = cmd.ExecuteReader()
            'crea una tabla para cargar los datos
            Dim dt As New DataTable
            dt.Load(dr)

            ' COUNT always returns exactly one row, so Rows(0) exists even when no product has
            ' this code.
            If Val(dt.Rows(0).Item("COUNT")) > 0 Then
                MsgBox("La clave ya existe, ingrese una diferente", MsgBoxStyle.Critical, "Atención")
                clave.Text = ""
                clave.Focus()
                ' Leaving here still disposes the connection, because the Using block ends.
                Exit Sub
            End If


            Dim insertaProducto As New OdbcCommand("Insert into productos(inventario, clave, descripcion, departamento, costo, precio, existencias) values(?, ?, ?, ?, ?, ?, ?)", cnx)
            insertaProducto.Parameters.AddWithValue("@inventario", manejaInventario)
            insertaProducto.Parameters.AddWithValue("@clave", claveReemplazar)
            insertaProducto.Parameters.AddWithValue("@descripcion", nombre.Text)
            insertaProducto.Parameters.AddWithValue("@departamento", familia.Text)
            insertaProducto.Parameters.AddWithValue("@costo", costo.Value)
            insertaProducto.Parameters.AddWithValue("@precio", precio.Value)
            ' The stock value is saved whether or not the checkbox is ticked.
            insertaProducto.Parameters.AddWithValue("@existencias", existencia.Value)
            insertaProducto.ExecuteNonQuery()

            'Despues del ultimo insert se actualiza el grid para mostrar la nueva info
            Dim cmd2 As New OdbcCommand("Select trim(clave) as clave, trim(departamento) as departamento, trim(descripcion) as descripcion, existencias, costo, precio from productos", cnx)
            Dim dr2 As OdbcDataReader = cmd2.ExecuteReader()
            'Crea una tabla para cargar los datos
            Dim dt2 As New DataTable
            dt2.Load(dr2)
            ' The inventory form's grid and totals are refreshed before this dialog closes, so
            ' that form shows the new product right away.
            inventario.gridInventario.DataSource = dt2


            'Despues de insertar en la tabla y avisar al usuario se actualiza el valor del inventario y no. de productos
            Dim cmd3 As New OdbcCommand("Select sum(existencias*costo) as tinventario, count(clave) as cuantos from productos", cnx)
            Dim dr3 As OdbcDataReader = cmd3.ExecuteReader()
            'Crea una tabla y carga los datos en esta
            Dim dt3 As New DataTable
            dt3.Load(dr3)

            'Ve si realmente hay registros( 0 es en caso de que ya existan)
            If dt3.Rows(0).Item("cuantos") > 0 Then
                ' The inventory value is stock times cost summed over all products, e.g. 3 units
                ' at 10.50 plus 2 at 4.00 gives 39.50.
                inventario.valorInventario.Text = Format(dt3.Rows(0).Item("tinventario"), "###,##0.00")
                inventario.totalProductos.Text = Format(dt3.Rows(0).Item("cuantos"), "###,##0.00")
            Else
                inventario.valorInventario.Text = "$ 0.00"
                inventario.totalProductos.Text = "0"
            End If


            'Limpia los campos de datos despues de agregar el registro a la DB
            clave.Text = ""
            nombre.Text = ""
            familia.Text = "Sin departamento"
            costo.Value = 0
            precio.Value = 0
            ckbExistencia.Checked = True
            existencia.Value = 0

            ' Closing here happens inside the Using block, so the connection is disposed after the
            ' close.
            Me.Close()

        End Using

    End Sub
    'Instructions to move the window
    Private posx, posy
    Private Sub Panel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            ' While the left button is up, the pointer position is kept as the grab point. While
            ' dragging, the form moves by the distance from it, e.g. grabbed at x=50 and now at
            ' x=60 moves it 10 pixels right.
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + (e.X - posx)
            Me.Top = Me.Top + (e.Y - posy)
        End If
    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + (e.X - posx)
            Me.Top = Me.Top + (e.Y - posy)
        End If
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left = Me.Left + (e.X - posx)
            Me.Top = Me.Top + (e.Y - posy)
        End If
    End Sub

    Private Sub inventarioAgregar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'configura los valores por default de los controles
        clave.Text = ""
        nombre.Text = ""
        familia.Text = "Sin departamento"
        costo.Value = 0
        precio.Value = 0
        existencia.Value = 0

        Using cnx As OdbcConnection = OpenConnection()
            Dim cmdDepartamento As New OdbcCommand("Select departamento from departamentos group by departamento", cnx)
            Dim drDepartamento As OdbcDataReader = cmdDepartamento.ExecuteReader()

            Dim dt As New DataTable
            dt.Load(drDepartamento)
            familia.DataSource = dt
            familia.ValueMember = "departamento"

        End Using

    End Sub

    Private Sub busca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles busca.Click

        Me.Opacity = 0
        departamentoAsigna.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
End Class
