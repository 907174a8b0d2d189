' Maintains the departamentos table. The grid shows every department, Aceptar inserts the trimmed
' name typed in nombre, and Button1 deletes the selected one after a Yes/No confirmation. Each
' insert or delete reloads the grid over the same connection, which the handler opens from
' ConnectionHelper and disposes on exit. The MouseMove handlers share posx and posy to drag the
' form with the left button.
Imports System.Data.Odbc

Public Class departamentos
    ''' <summary>
    ''' Cursor position inside the grabbed control just before a drag starts. It is untyped, so it
    ''' holds an Object and the subtraction in the handlers is late-bound.
    ''' </summary>
    Dim posx
    Dim posy

    ''' <summary>
    ''' With no left button held, the cursor position is recorded. While dragging, the form moves by
    ''' the cursor's shift from that spot, so pressing at X=10 and moving to X=25 adds 15 to Left.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left += e.X - posx
            Me.Top += e.Y - posy
        End If

    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left += e.X - posx
            Me.Top += e.Y - posy
        End If


    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button <> MouseButtons.Left Then
            posx = e.X
            posy = e.Y
        Else
            Me.Left += e.X - posx
            Me.Top += e.Y - posy
        End If

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Departamentos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using Conexion As Odbc.OdbcConnection = ConnectionHelper.OpenConnection

            ' Names are trimmed here, but the reloads after an insert or delete select them
            ' untrimmed.
            Dim comando As New OdbcCommand("Select Trim(departamento) as Departamentos from departamentos", Conexion)
            Dim Datos As OdbcDataReader = comando.ExecuteReader


            Dim Tabla As New DataTable
            Tabla.Load(Datos)
            Me.gridDepas.DataSource = Tabla
        End Using

    End Sub

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles aceptar.Click

        Using Conexion As Odbc.OdbcConnection = ConnectionHelper.OpenConnection

            ' An empty name, or one of spaces only, stops here; others are stored trimmed.
            If Trim(Me.nombre.Text) = "" Then
                MessageBox.Show("Por favor ingresa un nombre", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.nombre.Focus()
                Exit Sub
            End If

            Dim comando As New OdbcCommand("Insert into departamentos(departamento) values(?)", Conexion)
            comando.Parameters.AddWithValue("@departamento", Trim(Me.nombre.Text))

            comando.ExecuteNonQuery()

            comando = New OdbcCommand("Select departamento as Departamentos from departamentos", Conexion)

            Dim Datos As OdbcDataReader = comando.ExecuteReader

            Dim Tabla As New DataTable
            Tabla.Load(Datos)
            Me.gridDepas.DataSource = Tabla
            MessageBox.Show("Se agregó correctamente", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Using

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using Conexion As Odbc.OdbcConnection = ConnectionHelper.OpenConnection
            Try

                ' If no row is current this throws, and the Catch below turns that into a beep.
                Dim departamento As String = Trim(Me.gridDepas.CurrentRow.Cells(0).Value)

                ' Two carriage returns put the department name on its own line under the question.
                Dim respuesta = MessageBox.Show("Desea eliminar el departamento seleccionado?" & Chr(13) & Chr(13) & departamento, "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Information)

                If respuesta = Windows.Forms.DialogResult.Yes Then

                    ' The trimmed name must equal the stored value exactly; names added through
                    ' Aceptar are stored trimmed.
                    Dim comando As New OdbcCommand("delete from departamentos where departamento=?", Conexion)
                    comando.Parameters.AddWithValue("@departamento", departamento)

                    comando.ExecuteNonQuery()

                    MessageBox.Show("Se eliminó correctamente", "¡Atención!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    comando = New OdbcCommand("Select departamento as Departamentos from departamentos", Conexion)

                    Dim Datos As OdbcDataReader = comando.ExecuteReader

                    Dim Tabla As New DataTable
                    Tabla.Load(Datos)
                    Me.gridDepas.DataSource = Tabla

                End If
            Catch ex As Exception
                ' Any failure, from an empty selection to a database error, ends here silently
                ' with a beep and focus on nombre.
                Beep()
                Me.nombre.Focus()
            End Try

        End Using

    End Sub
End Class
