''' <summary>
''' Lets the user pick a department for an inventory item. On load the grid lists every department;
''' each keystroke in depa re-queries it with a case-insensitive contains filter. Accepting, by
''' button or double-click, copies the current row's first cell into familia on both
''' inventarioAgregar and inventarioModificar, sets inventarioAgregar's opacity back and closes the
''' form.
''' </summary>
Public Class departamentoAsigna
    Private Sub departamentoAsigna_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using Conexion As Odbc.OdbcConnection = ConnectionHelper.OpenConnection
            Dim comando As New Odbc.OdbcCommand("Select departamento as Departamentos from departamentos", Conexion)
            Dim Datos As Odbc.OdbcDataReader = comando.ExecuteReader


            Dim Tabla As New DataTable
            Tabla.Load(Datos)
            Me.gridDepas.DataSource = Tabla
        End Using

    End Sub

    Private Sub depa_TextChanged(sender As Object, e As EventArgs) Handles depa.TextChanged
        Using Conexion As Odbc.OdbcConnection = ConnectionHelper.OpenConnection
            Dim cadena As String = depa.Text.ToUpper & "%"
            Dim comando As New Odbc.OdbcCommand("Select departamento from departamentos where UPPER(departamento) like ?", Conexion)
            ' The pattern ends up with % on both sides, so typing "ven" sends "%VEN%" and matches
            ' VEN anywhere in the name, and an empty box sends "%%", which lists every non-null
            ' name. ODBC binds ? by position, so the parameter name is never matched.
            comando.Parameters.AddWithValue("@departamento", "%" & cadena)
            Dim Datos As Odbc.OdbcDataReader = comando.ExecuteReader


            Dim Tabla As New DataTable
            Tabla.Load(Datos)
            Me.gridDepas.DataSource = Tabla

        End Using

    End Sub

    Private Sub departamentoAsigna_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        inventarioAgregar.Opacity = 100
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' With no rows there is nothing to copy, but the form still restores opacity and closes.
        If Me.gridDepas.RowCount > 0 Then

            inventarioAgregar.familia.Text = Me.gridDepas.CurrentRow.Cells(0).Value
            inventarioModificar.familia.Text = Me.gridDepas.CurrentRow.Cells(0).Value

        End If
        inventarioAgregar.Opacity = 100

        Me.Close()
    End Sub

    Private Sub gridDepas_DoubleClick(sender As Object, e As EventArgs) Handles gridDepas.DoubleClick
        If Me.gridDepas.RowCount > 0 Then

            inventarioAgregar.familia.Text = Me.gridDepas.CurrentRow.Cells(0).Value
            inventarioModificar.familia.Text = Me.gridDepas.CurrentRow.Cells(0).Value

        End If
        inventarioAgregar.Opacity = 100

        Me.Close()
    End Sub
End Class
