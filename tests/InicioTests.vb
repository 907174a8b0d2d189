''' <summary>
''' Checks the start-up chain and the main window. It covers the splash on a copy not yet activated,
''' the refused activation and the login that opens principal. It also covers the menu that opens
''' each screen inside principal and the about box. Dialogs are answered by prepared actions, and
''' expected message boxes are queued with Mensaje beforehand.
''' </summary>
Public Class InicioTests

    ''' <summary>
    ''' On a copy not yet activated, the splash opens valida while the splash itself is still alive,
    ''' and disposes itself afterwards.
    ''' </summary>
    <Fact>
    Public Sub Presentacion_abre_la_activacion_en_una_copia_nueva_y_se_cierra()
        EnUi(Sub()
                 Dim presentacion = Programa.Forms.Presentacion
                 Dim presentacionAbierta As Boolean
                 Responder(Of valida)(Sub(f)
                                          presentacionAbierta = Not presentacion.IsDisposed
                                          f.Close()
                                      End Sub)
                 presentacion.Show()
                 Assert.True(Esperar(Function() presentacion.IsDisposed, 20))
                 Assert.True(presentacionAbierta)
             End Sub)
    End Sub

    ''' <summary>
    ''' Every key is refused, so the warning shows and validado stays 0.
    ''' </summary>
    <Fact>
    Public Sub Activacion_rechaza_la_clave()
        EnUi(Sub()
                 Mensaje("OK")
                 Programa.Forms.valida.Show()
                 Programa.Forms.valida.clave.Text = "ABCD-1234"
                 Programa.Forms.valida.aceptar.PerformClick()
                 Assert.Equal({"La clave de activación no es válida"}, Mensajes)
                 Assert.Equal(0, Programa.Settings.validado)
             End Sub)
    End Sub

    ''' <summary>
    ''' The first click with an empty name warns once; the second, with Ana, records the cashier and
    ''' shows principal.
    ''' </summary>
    <Fact>
    Public Sub Login_pide_el_nombre_y_abre_la_ventana_principal()
        EnUi(Sub()
                 Responder(Of login)(Sub(f)
                                         f.aceptar.PerformClick()
                                         f.nombre.Text = "Ana"
                                         f.aceptar.PerformClick()
                                     End Sub)
                 Mensaje("OK")
                 ' ShowDialog returns once the answer's second click has closed login.
                 Programa.Forms.login.ShowDialog()
                 Assert.Equal({"Debe introducir un nombre"}, Mensajes)
                 Assert.Equal("Ana", cajero_logueado)
                 Assert.True(Programa.Forms.principal.Visible)
             End Sub)
    End Sub

    ''' <summary>
    ''' Each of the four menu items opens its screen as an MDI child of principal, visible and
    ''' maximized; the about item opens acerca modally.
    ''' </summary>
    <Fact>
    Public Sub Menu_abre_las_pantallas_dentro_de_la_ventana_principal()
        EnUi(Sub()
                 Dim ventana = Programa.Forms.principal
                 ventana.Show()
                 Dim menu = {ventana.CajaToolStripMenuItem, ventana.InventarioToolStripMenuItem, ventana.VentasToolStripMenuItem, ventana.ConfiguraciónToolStripMenuItem}
                 Dim pantallas As Form() = {Programa.Forms.laCaja, Programa.Forms.inventario, Programa.Forms.ventas, Programa.Forms.configuracion}
                 For i = 0 To menu.Length - 1
                     menu(i).PerformClick()
                     Assert.Same(ventana, pantallas(i).MdiParent)
                     Assert.True(pantallas(i).Visible)
                     Assert.Equal(FormWindowState.Maximized, pantallas(i).WindowState)
                 Next
                 Dim modal As Boolean
                 Responder(Of acerca)(Sub(f)
                                          modal = f.Modal
                                          f.Close()
                                      End Sub)
                 ventana.AcercaToolStripMenuItem.PerformClick()
                 Assert.True(modal)
             End Sub)
    End Sub

    ''' <summary>
    ''' The version label holds the major and minor numbers only, hence Ver. 2.5.
    ''' </summary>
    <Fact>
    Public Sub Acerca_muestra_el_programa_y_su_version()
        EnUi(Sub()
                 Dim texto As String = Nothing
                 Responder(Of acerca)(Sub(f)
                                          texto = f.titulo.Text & " " & f.version.Text
                                          f.aceptar.PerformClick()
                                      End Sub)
                 Assert.Equal(DialogResult.OK, Programa.Forms.acerca.ShowDialog())
                 Assert.Equal("blackPos Ver. 2.5", texto)
             End Sub)
    End Sub
End Class
