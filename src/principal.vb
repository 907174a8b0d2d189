''' <summary>
''' Serves as the MDI container window whose menu items open the program's other forms inside it.
''' Four handlers make a form an MDI child of this window, show it, then set it to Normal and then
''' Maximized; the about item instead opens a modal dialog that blocks this window until closed.
''' </summary>
Public Class principal

    Private Sub CajaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CajaToolStripMenuItem.Click

        laCaja.MdiParent = Me
        laCaja.Show()
        ' Switching to Normal first makes the Maximized assignment a real state change, so a child
        ' that was minimized or already maximized is laid out maximized again.
        laCaja.WindowState = FormWindowState.Normal
        laCaja.WindowState = FormWindowState.Maximized

    End Sub

    Private Sub InventarioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InventarioToolStripMenuItem.Click

        inventario.MdiParent = Me
        inventario.Show()
        inventario.WindowState = FormWindowState.Normal
        inventario.WindowState = FormWindowState.Maximized

    End Sub


    Private Sub VentasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VentasToolStripMenuItem.Click

        ventas.MdiParent = Me
        ventas.Show()
        ventas.WindowState = FormWindowState.Normal
        ventas.WindowState = FormWindowState.Maximized


    End Sub


    Private Sub ConfiguraciónToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguraciónToolStripMenuItem.Click

        configuracion.MdiParent = Me
        configuracion.Show()
        configuracion.WindowState = FormWindowState.Normal
        configuracion.WindowState = FormWindowState.Maximized


    End Sub

    Private Sub AcercaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaToolStripMenuItem.Click

        ' Shown modally and without MdiParent, since a form shown with ShowDialog cannot be an MDI
        ' child.
        acerca.ShowDialog()

    End Sub

End Class
