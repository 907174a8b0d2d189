''' <summary>
''' Drives the till screen laCaja from start to finish. Each test seeds products, clicks the
''' screen's buttons and answers the dialogs it opens with prepared actions. It then checks the
''' grid, the total label and the ventatemporal and salidas tables. Dialog answers are set up with
''' Responder before the click that opens them, and expected message boxes are queued with Mensaje
''' in the order they appear. Producto's numeric arguments are cost, price and stock, as the costo
''' and existencias checks in the charge test show.
''' </summary>
Public Class CajaTests

    ''' <summary>
    ''' Refusal shown whenever a requested quantity would take a product past its stock; the stock
    ''' test expects it four times.
    ''' </summary>
    Private Const SinExistencias = "No existe inventario suficiente para concretar la venta"

    ''' <summary>
    ''' Types escrito in buscar's name box, picks the product by its button or by a double-click and
    ''' answers cantBuscar; gives the codes that buscar listed, sorted.
    ''' </summary>
    Private Shared Function AgregarBuscando(clave As String, cuantos As Decimal, dobleClic As Boolean, Optional escrito As String = "") As List(Of String)
        ' Filled inside the buscar answer, so it holds the listing as it stood after escrito was
        ' typed and before the pick.
        Dim listados As New List(Of String)
        Responder(Of buscar)(Sub(f)
                                 f.nombre.Text = escrito
                                 ' Keys are trimmed and sorted so the result doesn't depend on how
                                 ' the grid orders or pads them; with an empty escrito all three
                                 ' seeded products come back.
                                 listados.AddRange(f.gridBuscar.Rows.Cast(Of DataGridViewRow).Select(Function(r) Trim(r.Cells("clave").Value)).OrderBy(Function(c) c))
                                 Dim fila = f.gridBuscar.Rows.Cast(Of DataGridViewRow).First(Function(r) Trim(r.Cells("clave").Value) = clave)
                                 ' Making a cell of that row current selects the product the
                                 ' dialog will take.
                                 f.gridBuscar.CurrentCell = fila.Cells("descripcion")
                                 If dobleClic Then
                                     ' OnDoubleClick is protected on Control, so reflection raises
                                     ' the grid's double-click as a user's would.
                                     GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.gridBuscar, {EventArgs.Empty})
                                 Else
                                     f.Button1.PerformClick()
                                 End If
                             End Sub)
        Responder(Of cantBuscar)(Sub(f)
                                     f.cuantos.Value = cuantos
                                     f.Button1.PerformClick()
                                 End Sub)
        Programa.Forms.laCaja.Button3.PerformClick()
        Return listados
    End Function

    ''' <summary>
    ''' Current ticket rows from ventatemporal, ordered by ordenar, with keys trimmed so they
    ''' compare with plain strings.
    ''' </summary>
    Private Shared Function Lineas() As DataTable
        Return Consulta("select trim(clave) as clave, cantidad, total from ventatemporal order by ordenar")
    End Function

    ''' <summary>
    ''' Typing a key and pressing Button1 opens the quantity dialog with the upper-cased name, the
    ''' price 10.00 and a default of 1. Answering 2 and then adding 1.5 more of the same key gives
    ''' one row of 3.5, worth 3.5 × 10 = 35.
    ''' </summary>
    <Fact>
    Public Sub Codigo_abre_la_cantidad_y_suma_al_renglon_del_mismo_producto()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Programa.Forms.laCaja.Show()
                 Dim dialogo As String = Nothing
                 Responder(Of cantidad)(Sub(f)
                                            dialogo = f.Label2.Text & " " & f.precio.Value & " " & f.cuantos.Value
                                            f.cuantos.Value = 2
                                            f.Button1.PerformClick()
                                        End Sub)
                 Programa.Forms.laCaja.clave.Text = "750"
                 Programa.Forms.laCaja.Button1.PerformClick()
                 Agregar("750", 1.5D)

                 Assert.Equal("REFRESCO 10.00 1", dialogo)
                 Dim ticket = Lineas()
                 Assert.Single(ticket.Rows)
                 Assert.Equal(3.5D, CDec(ticket.Rows(0)("cantidad")))
                 Assert.Equal(35D, CDec(ticket.Rows(0)("total")))
                 Assert.Equal(1, Programa.Forms.laCaja.Gridcaja.RowCount)
                 Assert.Equal("$35.00", Programa.Forms.laCaja.total_venta.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' An unknown key gives only the not-registered warning and leaves the ticket empty.
    ''' </summary>
    <Fact>
    Public Sub Codigo_desconocido_se_avisa()
        EnUi(Sub()
                 Programa.Forms.laCaja.Show()
                 Mensaje("OK")
                 Programa.Forms.laCaja.clave.Text = "999"
                 Programa.Forms.laCaja.Button1.PerformClick()
                 Assert.Equal({"El producto no está dado de alta"}, Mensajes)
                 Assert.Empty(Lineas().Rows)
             End Sub)
    End Sub

    ''' <summary>
    ''' With an empty name, all three products are listed. Typing pA still lists both Pan products
    ''' and drops Refresco, so the filter ignores case. Picking pb1 by button with 2 and by
    ''' double-click with 1 merges into one row of 3, worth 3 × 4 = 12.
    ''' </summary>
    <Fact>
    Public Sub Busqueda_filtra_por_nombre_y_agrega_por_boton_y_por_doble_clic()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Producto("pb1", "Pan blanco", 2, 4, 10)
                 Producto("101", "Pan dulce", 3, 5, 10)
                 Programa.Forms.laCaja.Show()
                 Assert.Equal({"101", "750", "pb1"}, AgregarBuscando("pb1", 2, False))
                 Assert.Equal({"101", "pb1"}, AgregarBuscando("pb1", 1, True, "pA"))
                 Dim ticket = Lineas()
                 Assert.Single(ticket.Rows)
                 Assert.Equal(3D, CDec(ticket.Rows(0)("cantidad")))
                 Assert.Equal(12D, CDec(ticket.Rows(0)("total")))
                 Assert.Equal("$12.00", Programa.Forms.laCaja.total_venta.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' Stock is 3 for 750 and 1 for 200. With 2 of 750 on the ticket, asking 2 more (4 &gt; 3) and
    ''' asking 2 of 200 (2 &gt; 1) are both refused, through Agregar and again through the search.
    ''' That makes four refusals, and the ticket keeps its single row of 2.
    ''' </summary>
    <Fact>
    Public Sub Ambos_dialogos_rechazan_lo_que_pasa_de_las_existencias()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 3)
                 Producto("200", "Escaso", 1, 2, 1)
                 Programa.Forms.laCaja.Show()
                 Agregar("750", 2)
                 For Each buscando In {False, True}
                     Mensaje("OK")
                     If buscando Then AgregarBuscando("750", 2, False) Else Agregar("750", 2)
                     Mensaje("OK")
                     If buscando Then AgregarBuscando("200", 2, False) Else Agregar("200", 2)
                 Next
                 Assert.Equal(Enumerable.Repeat(SinExistencias, 4), Mensajes)
                 Dim ticket = Lineas()
                 Assert.Single(ticket.Rows)
                 Assert.Equal(2D, CDec(ticket.Rows(0)("cantidad")))
             End Sub)
    End Sub

    ''' <summary>
    ''' With no reading from the scale, ConsultaBascula falls back to 1.
    ''' </summary>
    <Fact>
    Public Sub Bascula_sin_respuesta_da_uno()
        EnUi(Sub()
                 Assert.Equal(1.0, Programa.Forms.cantidad.ConsultaBascula())
             End Sub)
    End Sub

    ''' <summary>
    ''' The product is seeded as " 750" but the grid holds the trimmed key, so the row is found by
    ''' 750. Removing it leaves Pan alone, with a total ending in 4.00, that is 1 × 4.
    ''' </summary>
    <Fact>
    Public Sub Eliminar_quita_el_renglon_seleccionado()
        EnUi(Sub()
                 Producto(" 750", "Refresco", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 Dim caja = Programa.Forms.laCaja
                 caja.Show()
                 Agregar("750", 2)
                 Agregar("100", 1)
                 caja.Gridcaja.CurrentCell = caja.Gridcaja.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("clave").Value = "750").Cells("nombre")
                 Mensaje("OK")
                 caja.Button2.PerformClick()
                 Assert.Equal({"100"}, Lineas().Rows.Cast(Of DataRow).Select(Function(r) r("clave")))
                 Assert.Equal(1, caja.Gridcaja.RowCount)
                 Assert.EndsWith("4.00", caja.total_venta.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' Cancelling clears both the table and the grid; this path writes the zero total as $ 0.00,
    ''' with a space.
    ''' </summary>
    <Fact>
    Public Sub Cancelar_vacia_el_ticket()
        EnUi(Sub()
                 Producto("750", "Refresco", 6, 10, 5)
                 Programa.Forms.laCaja.Show()
                 Agregar("750", 2)
                 Mensaje("OK")
                 Programa.Forms.laCaja.Button4.PerformClick()
                 Assert.Empty(Lineas().Rows)
                 Assert.Equal(0, Programa.Forms.laCaja.Gridcaja.RowCount)
                 Assert.Equal("$ 0.00", Programa.Forms.laCaja.total_venta.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' A sale already stored as note 41 makes this charge note 42. The total is 2 × 10 + 3 × 4 =
    ''' 32, so paying 50 leaves 18 change. Each stored line keeps its product's cost and the amount
    ''' paid, and stock drops from 10 to 7 and from 5 to 3.
    ''' </summary>
    <Fact>
    Public Sub Cobrar_registra_la_nota_siguiente_y_baja_las_existencias()
        EnUi(Sub()
                 Producto("750 ", "Refresco", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 Ejecuta("insert into salidas(nnota, fecha, clave, total) values (?, ?, ?, ?)", 41, "12/01/2026", "750", 10)
                 Ejecuta("update negocio set logot = null")
                 Dim caja = Programa.Forms.laCaja
                 caja.Show()
                 Agregar("750", 2)
                 Agregar("100", 3)
                 Dim cobro As String = Nothing
                 Responder(Of cobrar)(Sub(f)
                                          cobro = f.total.Text
                                          f.paga.Text = "50"
                                          ' miCambio is read right after paga is set, so it
                                          ' already shows 50 − 32 = 18.
                                          cobro &= " " & f.miCambio.Text
                                          f.Button1.PerformClick()
                                      End Sub)
                 caja.Button5.PerformClick()

                 Assert.Equal("$32.00 18", cobro)
                 Dim venta = Consulta("select trim(clave) as clave, cantidad, precio, total, costo, pago, cambio from salidas where nnota = 42 order by clave")
                 Assert.Equal({"100", "750"}, venta.Rows.Cast(Of DataRow).Select(Function(r) r("clave")))
                 Assert.Equal({3D, 2D}, venta.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("cantidad"))))
                 Assert.Equal({2D, 6D}, venta.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("costo"))))
                 Assert.Equal({50D, 50D}, venta.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("pago"))))
                 Assert.Equal({7D, 3D}, Consulta("select existencias from productos order by clave").Rows.Cast(Of DataRow).Select(Function(r) CDec(r(0))))
                 Assert.Empty(Lineas().Rows)
                 Assert.Equal(0, caja.Gridcaja.RowCount)
                 Assert.Equal("$0.00", caja.total_venta.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' With salidas empty, the note is number 1. Paying 15 of 20 leaves the change blank. Paying 20
    ''' and charging through Button2 stores one line with cost 6 and drops stock from 5 to 3.
    ''' </summary>
    <Fact>
    Public Sub Cobrar_sin_ticket_registra_el_costo_del_producto_desde_la_nota_uno()
        EnUi(Sub()
                 Producto("750 ", "Refresco", 6, 10, 5)
                 Dim caja = Programa.Forms.laCaja
                 caja.Show()
                 Agregar("750", 2)
                 Dim cambio As String = Nothing
                 Responder(Of cobrar)(Sub(f)
                                          f.paga.Text = "15"
                                          cambio = f.miCambio.Text
                                          f.paga.Text = "20"
                                          f.Button2.PerformClick()
                                      End Sub)
                 caja.Button5.PerformClick()

                 Assert.Equal("", cambio)
                 Dim venta = Consulta("select nnota, cantidad, costo, total from salidas")
                 Assert.Single(venta.Rows)
                 Assert.Equal(1, CInt(venta.Rows(0)("nnota")))
                 Assert.Equal(6D, CDec(venta.Rows(0)("costo")))
                 Assert.Equal(3D, CDec(Consulta("select existencias from productos").Rows(0)(0)))
                 Assert.Empty(Lineas().Rows)
             End Sub)
    End Sub
End Class
