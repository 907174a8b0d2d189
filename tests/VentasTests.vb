''' <summary>
''' Checks the sales window's date filter, row count, total and profit against five seeded rows of
''' salidas, one per date, querying two ranges in turn.
''' </summary>
Public Class VentasTests

    <Fact>
    Public Sub Ventas_entre_dos_fechas_con_su_total_y_utilidad()
        EnUi(Sub()
                 For Each venta In {({"11/30/2026", "100"}), ({"12/01/2026", "10"}), ({"12/05/2026", "20"}), ({"12/10/2026", "30"}), ({"12/11/2026", "100"})}
                     Ejecuta("insert into salidas(nnota, fecha, clave, nombre, costo, cantidad, precio, total) values (?, ?, ?, ?, ?, ?, ?, ?)", 1, venta(0), "750", "Refresco", 2, 3, 10, venta(1))
                 Next
                 Dim pantalla = Programa.Forms.ventas
                 pantalla.Show()
                 pantalla.fperiodo1.Value = New Date(2026, 12, 1)
                 pantalla.fperiodo2.Value = New Date(2026, 12, 10)
                 ' Both ends are inclusive: 12/01 and 12/10 count, while 11/30 and 12/11 do not.
                 ' The total is 10+20+30 = 60, and the profit is 60 − 3×(2×3) = 42.
                 pantalla.Button5.PerformClick()

                 Assert.Equal(3, pantalla.gridVentas.RowCount)
                 Assert.Equal("$60.00", pantalla.total.Text)
                 Assert.Equal("$42.00", pantalla.utilidad.Text)

                 pantalla.fperiodo1.Value = New Date(2026, 12, 2)
                 pantalla.fperiodo2.Value = New Date(2026, 12, 4)
                 pantalla.Button5.PerformClick()
                 Assert.Equal(0, pantalla.gridVentas.RowCount)
                 ' An empty range shows zero with a space after the sign, unlike the format of
                 ' filled amounts.
                 Assert.Equal("$ 0.00", pantalla.total.Text)
                 Assert.Equal("$ 0.00", pantalla.utilidad.Text)
             End Sub)
    End Sub
End Class
