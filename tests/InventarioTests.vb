''' <summary>
''' Exercises the inventory screen and the dialogs it opens. It covers the listing and its stock
''' value, searching by name or key, adding, editing, deleting, departments, stock adjustment and
''' export to a spreadsheet. Each test seeds rows, clicks buttons and answers dialogs with prepared
''' actions. It then checks the grid, the labels and the productos table through Productos, which
''' trims text columns so padded keys compare with plain strings. Producto's numeric arguments are
''' cost, price and stock, as the stored row in the add test shows.
''' </summary>
Public Class InventarioTests

    ''' <summary>
    ''' Ordered by key, so row positions in the assertions are fixed, for example 100 before 750.
    ''' </summary>
    Private Shared Function Productos() As DataTable
        Return Consulta("select trim(clave) as clave, trim(descripcion) as descripcion, trim(departamento) as departamento, costo, precio, existencias from productos order by clave")
    End Function

    ''' <summary>
    ''' Finds the row by its displayed key and makes its description cell current, which selects
    ''' that product for the buttons that act on the selection; First throws if the key isn't
    ''' listed.
    ''' </summary>
    Private Shared Sub Seleccionar(grid As DataGridView, clave As String)
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("clave").Value = clave).Cells("descripcion")
    End Sub

    ''' <summary>
    ''' The value is stock times cost, summed: 5 × 6 + 10 × 2 = 50. Typing fres by name keeps only
    ''' Refresco; switching to key and typing 10 keeps 100 but not 750.
    ''' </summary>
    <Fact>
    Public Sub Lista_con_valor_y_busca_por_nombre_o_por_clave()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Assert.Equal(2, pantalla.gridInventario.RowCount)
                 Assert.Equal("$ 50.00", pantalla.valorInventario.Text)
                 Assert.Equal("2.00", pantalla.totalProductos.Text)

                 ' Setting the text alone refilters the grid, with no search button pressed.
                 pantalla.buscar.Text = "fres"
                 Assert.Equal({"750"}, pantalla.gridInventario.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("clave").Value))
                 pantalla.rbtClave.Checked = True
                 pantalla.buscar.Text = "10"
                 Assert.Equal({"100"}, pantalla.gridInventario.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("clave").Value))
             End Sub)
    End Sub

    ''' <summary>
    ''' With no products, the count reads Total productos: 0. Once a filter shows no rows, deleting
    ''' and adjusting show no message and change nothing.
    ''' </summary>
    <Fact>
    Public Sub Sin_renglon_la_cuenta_es_cero_y_eliminar_y_ajustar_no_hacen_nada()
        EnUi(Sub()
                 Programa.Forms.inventario.Show()
                 Assert.Equal("Total productos: 0", Programa.Forms.inventario.totalProductos.Text)
                 Programa.Forms.inventario.Close()
                 Producto("750", "Refresco", 6, 10, 5)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 pantalla.buscar.Text = "pan"
                 pantalla.Button3.PerformClick()
                 pantalla.Button5.PerformClick()
                 Assert.Empty(Mensajes)
                 Assert.Single(Productos().Rows)
             End Sub)
    End Sub

    ''' <summary>
    ''' The department list shows both departments in the table, and the new product is stored with
    ''' Bebidas and two-decimal amounts; its value is 5 × 6 = 30.
    ''' </summary>
    <Fact>
    Public Sub Agregar_da_de_alta_el_producto_con_su_departamento()
        EnUi(Sub()
                 Ejecuta("insert into departamentos(departamento) values (?), (?)", "Abarrotes", "Bebidas")
                 Dim departamentos As Integer
                 Responder(Of inventarioAgregar)(Sub(f)
                                                     departamentos = f.familia.Items.Count
                                                     f.clave.Text = "750"
                                                     f.nombre.Text = "Refresco"
                                                     f.familia.Text = "Bebidas"
                                                     f.costo.Value = 6
                                                     f.precio.Value = 10
                                                     f.existencia.Value = 5
                                                     f.aceptar.PerformClick()
                                                 End Sub)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 pantalla.Button1.PerformClick()

                 Assert.Equal(2, departamentos)
                 Dim alta = Productos()
                 Assert.Equal({"750", "Refresco", "Bebidas", "6.00", "10.00", "5.00"}, alta.Rows(0).ItemArray.Select(Function(v) v.ToString()))
                 Assert.Equal(1, pantalla.gridInventario.RowCount)
                 Assert.Equal("30.00", pantalla.valorInventario.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' Four attempts, each refused with its own message in this order: cost 5 above price 4, an
    ''' empty name, a price of 0, and key 750 already taken. Button1 then leaves the dialog, and
    ''' only 750 remains.
    ''' </summary>
    <Fact>
    Public Sub Agregar_rechaza_costo_mayor_sin_nombre_sin_precio_y_clave_repetida()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Responder(Of inventarioAgregar)(Sub(f)
                                                     For Each caso In {({"100", "Pan", "5", "4"}), ({"100", "", "2", "4"}), ({"100", "Pan", "0", "0"}), ({"750", "Otro", "2", "4"})}
                                                         f.clave.Text = caso(0)
                                                         f.nombre.Text = caso(1)
                                                         f.costo.Value = caso(2)
                                                         f.precio.Value = caso(3)
                                                         ' One OK per attempt, since each refusal shows a
                                                         ' single message.
                                                         Mensaje("OK")
                                                         f.aceptar.PerformClick()
                                                     Next
                                                     f.Button1.PerformClick()
                                                 End Sub)
                 Programa.Forms.inventarioAgregar.ShowDialog()

                 Assert.Equal({"El costo no debe ser mayor al precio pues la utilidad será negativa", "Debe introducir un nombre", "Debe introducir un precio", "La clave ya existe, ingrese una diferente"}, Mensajes)
                 Assert.Equal({"750"}, Productos().Rows.Cast(Of DataRow).Select(Function(r) r("clave")))
             End Sub)
    End Sub

    ''' <summary>
    ''' The key seeded as " 750 " loads into the dialog trimmed, with the price as 10.00. After
    ''' saving, sorted by key, 750 is the second row with its new name and a price of 12.
    ''' </summary>
    <Fact>
    Public Sub Modificar_guarda_el_producto_seleccionado()
        EnUi(Sub()
                 Producto(" 750 ", "Refresco", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Seleccionar(pantalla.gridInventario, "750")
                 Dim cargado As String = Nothing
                 Responder(Of inventarioModificar)(Sub(f)
                                                       cargado = f.clave.Text & " " & f.nombre.Text & " " & f.precio.Value
                                                       f.nombre.Text = "Refresco 2L"
                                                       f.precio.Value = 12
                                                       f.aceptar.PerformClick()
                                                   End Sub)
                 Mensaje("OK")
                 pantalla.Button2.PerformClick()

                 Assert.Equal("750 Refresco 10.00", cargado)
                 Assert.Equal({"El producto se modificó correctamente"}, Mensajes)
                 Dim cambio = Productos()
                 Assert.Equal({"Pan", "Refresco 2L"}, cambio.Rows.Cast(Of DataRow).Select(Function(r) r("descripcion")))
                 Assert.Equal(12D, CDec(cambio.Rows(1)("precio")))
             End Sub)
    End Sub

    ''' <summary>
    ''' An empty name and then a zero price are each refused with their message; Button1 leaves
    ''' without saving, so the price stays 10.
    ''' </summary>
    <Fact>
    Public Sub Modificar_rechaza_sin_nombre_y_sin_precio()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Responder(Of inventarioModificar)(Sub(f)
                                                       f.nombre.Text = ""
                                                       Mensaje("OK")
                                                       f.aceptar.PerformClick()
                                                       f.nombre.Text = "Refresco"
                                                       f.precio.Value = 0
                                                       Mensaje("OK")
                                                       f.aceptar.PerformClick()
                                                       f.Button1.PerformClick()
                                                   End Sub)
                 pantalla.Button2.PerformClick()

                 Assert.Equal({"Debe introducir un nombre", "Debe introducir un precio"}, Mensajes)
                 Assert.Equal(10D, CDec(Productos().Rows(0)("precio")))
             End Sub)
    End Sub

    ''' <summary>
    ''' " pan1", with a leading space, is listed as pan1. Deleting it leaves 750 alone in the table
    ''' and the grid, and the count label reads 1.
    ''' </summary>
    <Fact>
    Public Sub Eliminar_borra_el_producto_seleccionado()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Producto(" pan1", "Pan", 2, 4, 10)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Seleccionar(pantalla.gridInventario, "pan1")
                 Mensaje("OK")
                 pantalla.Button3.PerformClick()

                 Assert.Equal({"750"}, Productos().Rows.Cast(Of DataRow).Select(Function(r) r("clave")))
                 Assert.Equal(1, pantalla.gridInventario.RowCount)
                 Assert.Equal("1", pantalla.totalProductos.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' Adding with an empty name warns, and adding Bebidas confirms and lists one row. Deleting
    ''' asks with the name after two carriage returns, is answered Yes, then confirms and leaves
    ''' both the grid and the table empty.
    ''' </summary>
    <Fact>
    Public Sub Departamentos_agrega_rechaza_vacio_y_elimina()
        EnUi(Sub()
                 Dim lista As New List(Of Integer)
                 Responder(Of departamentos)(Sub(f)
                                                 f.nombre.Text = ""
                                                 Mensaje("OK")
                                                 f.aceptar.PerformClick()
                                                 f.nombre.Text = "Bebidas"
                                                 Mensaje("OK")
                                                 f.aceptar.PerformClick()
                                                 lista.Add(f.gridDepas.RowCount)
                                                 f.gridDepas.CurrentCell = f.gridDepas.Rows(0).Cells(0)
                                                 ' Yes answers the confirmation question and OK the
                                                 ' message that follows, queued in the order they
                                                 ' appear.
                                                 Mensaje("Yes")
                                                 Mensaje("OK")
                                                 f.Button1.PerformClick()
                                                 lista.Add(f.gridDepas.RowCount)
                                                 f.Close()
                                             End Sub)
                 Programa.Forms.inventario.Show()
                 Programa.Forms.inventario.Button4.PerformClick()

                 Assert.Equal({"Por favor ingresa un nombre", "Se agregó correctamente", "Desea eliminar el departamento seleccionado?" & vbCr & vbCr & "Bebidas", "Se eliminó correctamente"}, Mensajes)
                 Assert.Equal({1, 0}, lista)
                 Assert.Empty(Consulta("select * from departamentos").Rows)
             End Sub)
    End Sub

    ''' <summary>
    ''' The add dialog's answer presses busca, which opens the department picker. There, typing beb
    ''' leaves one of the three departments, and picking it puts Bebidas in the add dialog's
    ''' department box before that dialog is left with Button1.
    ''' </summary>
    <Fact>
    Public Sub Asignar_filtra_y_pone_el_departamento_en_el_alta()
        EnUi(Sub()
                 Ejecuta("insert into departamentos(departamento) values (?), (?), (?)", "Abarrotes", "Bebidas", "Limpieza")
                 Dim filtrados As Integer
                 Dim elegido As String = Nothing
                 ' Its answer must be ready before the picker's, since the picker only opens from
                 ' this dialog's busca.
                 Responder(Of inventarioAgregar)(Sub(f)
                                                     f.busca.PerformClick()
                                                     elegido = f.familia.Text
                                                     f.Button1.PerformClick()
                                                 End Sub)
                 Responder(Of departamentoAsigna)(Sub(f)
                                                      f.depa.Text = "beb"
                                                      filtrados = f.gridDepas.RowCount
                                                      f.Button1.PerformClick()
                                                  End Sub)
                 Programa.Forms.inventario.Show()
                 Programa.Forms.inventario.Button1.PerformClick()

                 Assert.Equal(1, filtrados)
                 Assert.Equal("Bebidas", elegido)
             End Sub)
    End Sub

    ''' <summary>
    ''' The amount is added with its sign: 5 + (−1.5) = 3.5. The dialog already shows the result as
    ''' Existencias: 3.50 before accepting.
    ''' </summary>
    <Fact>
    Public Sub Ajustar_suma_la_cantidad_con_su_signo()
        EnUi(Sub()
                 Producto(" 750", "Refresco", 6, 10, 5)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Dim vista As String = Nothing
                 Responder(Of ajustar)(Sub(f)
                                           f.existencia.Value = -1.5D
                                           vista = f.actual.Text
                                           f.aceptar.PerformClick()
                                       End Sub)
                 Mensaje("OK")
                 pantalla.Button5.PerformClick()

                 Assert.Equal("Existencias: 3.50", vista)
                 Assert.Equal(3.5D, CDec(Productos().Rows(0)("existencias")))
             End Sub)
    End Sub

    ''' <summary>
    ''' The spreadsheet classes write each sheet to standard output as tab-separated lines when made
    ''' visible. The test therefore captures Console.Out and restores it in Finally for the tests
    ''' that follow.
    ''' </summary>
    <Fact>
    Public Sub Exportar_escribe_la_hoja_con_los_encabezados_y_un_renglon_por_producto()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 Dim pantalla = Programa.Forms.inventario
                 pantalla.Show()
                 Dim salida As New IO.StringWriter
                 Dim consola = Console.Out
                 Console.SetOut(salida)
                 Try
                     pantalla.Button6.PerformClick()
                 Finally
                     Console.SetOut(consola)
                 End Try
                 ' Lines are sorted so the check doesn't depend on row order, and the header sorts
                 ' after the keys. Departamento is empty for both products, hence the double tab.
                 Dim hoja = salida.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).OrderBy(Function(l) l).ToList()
                 Assert.Equal({"100		Pan	10.00	2.00	4.00", "750		Refresco	5.00	6.00	10.00", "clave	departamento	descripcion	existencias	costo	precio"}.ToList(), hoja)
             End Sub)
    End Sub
End Class
