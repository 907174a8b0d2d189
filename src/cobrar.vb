' Takes payment for the sale held in the ventatemporal cart table. Loading the form shows the cart
' total, and each edit of the amount paid recomputes the change. Button1 records every cart line
' in salidas under one new note number, lowers product stock, empties the cart, resets the
' register form laCaja and may print tickets. Button2 records the sale without printing. Every
' handler opens its own ODBC connection through ConnectionHelper and reads the cart again, so the
' cart must stay unchanged while this form is open.
Imports System.Data.Odbc

Public Class cobrar
    ''' <summary>
    ''' Sums the cart once to fill both the amount paid and the displayed total, so a cashier who
    ''' accepts the default charges the exact amount.
    ''' </summary>
    Private Sub cobrar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        paga.Focus()
        Using cnx = ConnectionHelper.OpenConnection()
            Dim cmd As OdbcCommand = New OdbcCommand("Select sum(total) from ventatemporal", cnx)
            Dim rd = cmd.ExecuteReader
            Dim total As New DataTable
            total.Load(rd)
            ' The unaliased sum(total) column is read by the name "sum", so this relies on the
            ' driver returning that column name. If ventatemporal is empty, the sum is DBNull and
            ' Math.Round fails.
            ' Setting paga.Text fires paga_TextChanged, so the change box starts at 0 when the
            ' amount paid equals the total.
            paga.Text = Math.Round(total.Rows(0).Item("sum"), 2)
            Me.total.Text = "$" & Math.Round(total.Rows(0).Item("sum"), 2)

        End Using
    End Sub

    ''' <summary>
    ''' Reads the cart total again on every keystroke rather than using the value shown on screen.
    ''' With a total of 85.50, typing 100 shows 14.5 as change, and typing 50 clears the box. Text
    ''' that Val cannot read counts as 0.
    ''' </summary>
    Private Sub paga_TextChanged(sender As Object, e As EventArgs) Handles paga.TextChanged
        Using cnx = ConnectionHelper.OpenConnection()
            Dim cmd As OdbcCommand = New OdbcCommand("Select sum(total) as total from ventatemporal", cnx)
            Dim rd = cmd.ExecuteReader
            Dim total As New DataTable
            total.Load(rd)
            ' Here the sum has the alias total, so this column is read by that name rather than by
            ' "sum".
            If total.Rows(0).Item("total") <= Val(paga.Text) Then
                miCambio.Text = Val(Me.paga.Text) - total.Rows(0).Item("total")

            Else
                miCambio.Text = ""
            End If
        End Using
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Using cnx = ConnectionHelper.OpenConnection
            Dim consulta As OdbcCommand = New OdbcCommand("Select sum(total) from ventatemporal", cnx)
            Dim lee = consulta.ExecuteReader
            Dim tabla As New DataTable
            tabla.Load(lee)
            ' Keeps the cart total read by column position, so the column name does not matter. It
            ' is used only for the TOTAL line on the printed ticket.
            Dim totcobro As Object = tabla.Rows(0).Item(0)

            ' The next note number is the largest nnota in salidas plus one. For example, 41 gives
            ' 42, and an empty salidas gives 1. The column is read by the name "Max", which relies
            ' on the driver naming the unaliased aggregate that way.
            Dim notas As OdbcCommand = New OdbcCommand("Select max(nnota) from salidas", cnx)
            Dim ls = notas.ExecuteReader
            Dim t2 As New DataTable
            t2.Load(ls)
            Dim numnota As Object
            If IsDBNull(t2.Rows(0).Item("Max")) Then
                numnota = 1
            Else
                numnota = t2.Rows(0).Item("Max") + 1
            End If

            Dim selec As OdbcCommand = New OdbcCommand("Select * from ventatemporal", cnx)
            Dim lectura = selec.ExecuteReader
            Dim tabla2 As New DataTable
            tabla2.Load(lectura)

            Dim selec2 As OdbcCommand = New OdbcCommand("Select * from negocio", cnx)
            Dim config = selec2.ExecuteReader
            Dim tabla4 As New DataTable
            tabla4.Load(config)
            ' no_ticket sets how many copies are printed. The impresora value selects the printer
            ' or disables printing.
            Dim ticketnum As Object = tabla4.Rows(0).Item("no_ticket")
            Dim imp As String = Trim(tabla4.Rows(0).Item("impresora"))
            Dim fec As String = DateTime.Now.ToString("MM/dd/yyyy")
            ' A shop with no stored logo prints its receipts without one.
            Dim logo = If(IsDBNull(tabla4.Rows(0).Item("logot")), Nothing, Bytes_Imagen(tabla4.Rows(0).Item("logot")))
            ' Copies the shop's ticket layout settings from the first negocio row into variables
            ' outside this method.
            esticket = "si"
            max_descripcion = tabla4.Rows(0).Item("max_descripcion")
            ancho = tabla4.Rows(0).Item("ancho")
            tamañoF = tabla4.Rows(0).Item("tfuente")
            Dim codigo As String
            ' Each cart line becomes one salidas row. Every row shares numnota and repeats the
            ' same change and payment amounts.
            For i As Integer = 0 To tabla2.Rows.Count - 1


                codigo = Trim(tabla2.Rows(i).Item("clave").ToString)
                ' Product keys are compared after trimming on both sides, so padded keys in either
                ' table still match. If no product matches, prod has no rows and Rows(0) below
                ' throws.
                Dim infprod As OdbcCommand = New OdbcCommand("Select * from productos where trim(clave)=?", cnx)
                infprod.Parameters.AddWithValue("@clave", codigo)
                Dim lectprod = infprod.ExecuteReader
                Dim prod As New DataTable
                prod.Load(lectprod)
                Dim nom As Object = Trim(tabla2.Rows(i).Item("nombre").ToString)
                Dim prec As Object = tabla2.Rows(i).Item("precio").ToString
                Dim tot As Object = tabla2.Rows(i).Item("total").ToString
                Dim can As Object = tabla2.Rows(i).Item("cantidad").ToString
                Dim subt As Object = tabla2.Rows(i).Item("subtotal").ToString
                Dim fami As Object = "Producto temporal"
                Dim cost As Object = prod.Rows(0).Item("costo").ToString
                Dim t As String = DateTime.Now.ToLongTimeString
                ' The cost comes from the productos row, not from the cart. User 'Administrador'
                ' and payment type 'Efectivo' are fixed. The key, the name and the till value Caja
                ' are passed as positional ? parameters in that order.
                Dim cmd2 As OdbcCommand = New OdbcCommand("insert into salidas(cambio, pago, Hora, fecha, usuario, nnota, clave, nombre, familia, precio, total, costo, cantidad, tventa, subtotal, caja) values(" & Val(Me.miCambio.Text) & ", " & Val(Me.paga.Text) & ", '" & t & "', '" & fec & "', 'Administrador', " & numnota & " , ?, ?, '" & Trim(fami) & "', " & prec & ", " & tot & ", " & cost & ", " & can & ", 'Efectivo', " & subt & ", ?)", cnx)
                cmd2.Parameters.AddWithValue("@clave", codigo)
                cmd2.Parameters.AddWithValue("@nombre", Trim(nom))
                cmd2.Parameters.AddWithValue("@caja", Trim(Caja))
                cmd2.ExecuteNonQuery()

                ' Stock drops by the quantity sold. For example, existencias 10 with cantidad 3
                ' leaves 7.
                Dim newExist = prod.Rows(0).Item("existencias") - can
                Dim contar As OdbcCommand = New OdbcCommand("Update productos set existencias=" & Val(newExist) & " where trim(clave)=?", cnx)
                contar.Parameters.AddWithValue("@clave", codigo)
                contar.ExecuteNonQuery()

            Next

            ' Empties the cart once all lines are recorded. The cart lines are still held in
            ' tabla2 for the ticket.
            Dim del As OdbcCommand = New OdbcCommand("delete from ventatemporal", cnx)
            Dim lee7 = del.ExecuteReader
            Dim lleno7 As New DataTable
            lleno7.Load(lee7)

            Dim leer As OdbcCommand
            Dim lee1 As OdbcDataReader
            Dim llenar1 As DataTable

            ' Re-reading the now empty cart and binding it to laCaja's grid clears the register
            ' screen for the next sale.
            leer = New OdbcCommand("select clave, nombre, precio, cantidad, total from ventatemporal", cnx)
            lee1 = leer.ExecuteReader
            llenar1 = New DataTable
            llenar1.Load(lee1)
            laCaja.Gridcaja.DataSource = llenar1

            laCaja.total_venta.Text = "$0.00"
            ' Closing the form does not end this handler. The printing below still runs with the
            ' values already read.
            Me.Close()
            laCaja.clave.Focus()
            ' The impresora value "- No imprimir ticket -" means no printer is set. Otherwise the
            ' cashier is asked before printing.
            If Trim(imp) <> "- No imprimir ticket -" Then
                Dim titulo As String = "¡Atención!"
                Dim pregunta As String = "Deseas imprimir ticket?"
                Dim resp As DialogResult = MessageBox.Show(pregunta, titulo, MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                If resp = DialogResult.Yes Then

                    IMPRIME = "si"


                    ' Builds a fresh Ticket for each copy. For example, no_ticket 2 prints two
                    ' identical receipts, and 0 prints none.
                    For i = 1 To ticketnum
                        Dim t As New Ticket

                        ' The logo appears only when the configuracion form's imp_logo box is
                        ' checked, even if negocio holds one.
                        If configuracion.imp_logo.Checked = True Then
                            t.HeaderImage = logo
                        End If
                        t.AnadirLineaCabeza(Trim(tabla4.Rows(0).Item("ticket1").ToString))
                        t.AnadirLineaCabeza(Trim(tabla4.Rows(0).Item("ticket2").ToString))
                        t.AnadirLineaCabeza(Trim(tabla4.Rows(0).Item("ticket3").ToString))
                        t.AnadirLineaCabeza(Trim(tabla4.Rows(0).Item("ticket4").ToString))

                        t.AnadirLineaSubcabeza("Caja # 1 - Ticket #" & numnota)
                        t.AnadirLineaSubcabeza("Le atendió: " & "Administrador")
                        t.AnadirLineaSubcabeza(DateTime.Now.ToShortDateString & " " & DateTime.Now.ToShortTimeString)
                        t.AnadirLineaSubcabeza("Cliente: " & "Público General")
                        t.AnadirLineaSubcabeza("Forma de pago: " & "Efectivo")

                        Dim canti As String
                        Dim descr As String
                        Dim impo As String
                        Dim lencan As Object
                        For j As Integer = 0 To tabla2.Rows.Count - 1
                            canti = Format(tabla2.Rows(j).Item("cantidad"), "###,###.00")
                            descr = tabla2.Rows(j).Item("nombre").ToString
                            impo = Format(tabla2.Rows(j).Item("total"), "###,###.00")

                            ' The cut length comes from the configuracion form's control, not from
                            ' the max_descripcion value read above. With a limit of 20, a
                            ' 32-character name prints as its first 20 characters, but only when
                            ' truncar is checked. Unchecked, the full trimmed name prints.
                            If Len(descr) > configuracion.max_descripcion.Value Then
                                lencan = configuracion.max_descripcion.Value
                            Else
                                lencan = Len(descr)
                            End If
                            If configuracion.truncar.Checked = True Then
                                If lencan < descr.Length Then
                                    t.AnadirElemento(canti, descr.Substring(0, lencan), impo)
                                Else
                                    t.AnadirElemento(canti, Trim(descr), impo)
                                End If
                            Else
                                t.AnadirElemento(canti, Trim(descr), impo)
                            End If
                        Next
                        ' The TOTAL line uses the sum read at the start, not a sum of the
                        ' formatted line amounts.
                        Dim des As String = Format(totcobro, "###,###.00")
                        t.AnadirTotal("TOTAL", "$" & des)
                        t.AnadirTotal("", "")
                        t.AnadeLineaAlPie(Trim(tabla4.Rows(0).Item("ticket5").ToString))
                        t.AnadeLineaAlPie(Trim(tabla4.Rows(0).Item("ticket6").ToString))
                        t.AnadeLineaAlPie(Trim(tabla4.Rows(0).Item("ticket7").ToString))

                        ' Saves the chosen printer name to the user settings before each copy is
                        ' sent.
                        My.Settings.impresoraUso = imp
                        My.Settings.Save()
                        t.ImprimeTicket(Trim(imp))
                    Next
                End If
            Else
                ' Runs gback.bat hidden and waits for it to finish. A missing or failing batch
                ' file does not interrupt the sale, because any exception is discarded.
                Try
                    Shell(Application.StartupPath & "\gback.bat", AppWinStyle.Hide, True)

                Catch ex As Exception

                End Try
                laCaja.clave.Focus()
            End If


        End Using
    End Sub
    ''' <summary>
    ''' The MemoryStream is left open because an image made by Image.FromStream needs its stream for
    ''' as long as the image is used.
    ''' </summary>
    Public Function Bytes_Imagen(ByVal bytes() As Byte) As Image
        Dim MemStr As New System.IO.MemoryStream(bytes)
        Return Image.FromStream(MemStr)
    End Function
    ''' <summary>
    ''' Records the sale like Button1 but prints nothing. Hora uses the short time format here,
    ''' where Button1 uses the long one.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Using cnx = ConnectionHelper.OpenConnection
            Dim notas As OdbcCommand = New OdbcCommand("Select max(nnota) from salidas", cnx)
            Dim ls = notas.ExecuteReader
            Dim t2 As New DataTable
            t2.Load(ls)
            Dim numnota As Object
            If IsDBNull(t2.Rows(0).Item("Max")) Then
                numnota = 1
            Else
                numnota = t2.Rows(0).Item("Max") + 1
            End If


            Dim selec As OdbcCommand = New OdbcCommand("Select * from ventatemporal", cnx)
            Dim lectura As OdbcDataReader
            Dim tabla2 As New DataTable
            lectura = selec.ExecuteReader
            tabla2.Load(lectura)
            Dim fec As String = DateTime.Now.ToString("MM/dd/yyyy")
            ' Walks the cart rows from last to first. With three rows, i = 1, 2, 3 reads indices
            ' 2, 1, 0.
            For i = 1 To tabla2.Rows.Count
                Dim codigo As String = Trim(tabla2.Rows(tabla2.Rows.Count - i).Item("clave").ToString)
                Dim infprod As OdbcCommand = New OdbcCommand("Select * from productos where trim(clave)=?", cnx)
                infprod.Parameters.AddWithValue("@clave", codigo)
                Dim lectprod = infprod.ExecuteReader
                Dim prod As New DataTable
                prod.Load(lectprod)
                Dim nom As Object = Trim(tabla2.Rows(tabla2.Rows.Count - i).Item("nombre").ToString)
                Dim prec As Object = tabla2.Rows(tabla2.Rows.Count - i).Item("precio").ToString
                Dim tot As Object = tabla2.Rows(tabla2.Rows.Count - i).Item("total").ToString
                Dim can As Object = tabla2.Rows(tabla2.Rows.Count - i).Item("cantidad").ToString
                Dim subt As Object = tabla2.Rows(tabla2.Rows.Count - i).Item("subtotal").ToString
                Dim fami As Object = "Producto temporal"
                Dim cost As Object = prod.Rows(0).Item("costo").ToString
                Dim t As String = DateTime.Now.ToShortTimeString
                Dim cmd2 As OdbcCommand = New OdbcCommand("insert into salidas(cambio, pago, Hora, fecha, usuario, nnota, clave, nombre, familia, precio, total, costo, cantidad, tventa, subtotal, caja) values(" & Val(Me.miCambio.Text) & ", " & Val(Me.paga.Text) & ", '" & t & "', '" & fec & "', 'Administrador', " & numnota & " , ?, ?, '" & Trim(fami) & "', " & prec & ", " & tot & ", " & cost & ", " & can & ", 'Efectivo', " & subt & ", ?)", cnx)
                cmd2.Parameters.AddWithValue("@clave", codigo)
                cmd2.Parameters.AddWithValue("@nombre", Trim(nom))
                cmd2.Parameters.AddWithValue("@caja", Trim(Caja))
                cmd2.ExecuteNonQuery()

                Dim newExist = prod.Rows(0).Item("existencias") - can
                Dim contar As OdbcCommand = New OdbcCommand("Update productos set existencias=" & Val(newExist) & " where trim(clave)=?", cnx)
                contar.Parameters.AddWithValue("@clave", codigo)
                contar.ExecuteNonQuery()
                Dim leer As OdbcCommand
                Dim lee1 As OdbcDataReader
                Dim llenar1 As DataTable

                ' Clears the cart and refreshes laCaja's grid and total inside the loop, after the
                ' current row is recorded.
                Dim del As OdbcCommand = New OdbcCommand("delete from ventatemporal", cnx)
                lee1 = del.ExecuteReader
                llenar1 = New DataTable
                llenar1.Load(lee1)

                leer = New OdbcCommand("select clave, nombre, precio, cantidad, total from ventatemporal", cnx)
                lee1 = leer.ExecuteReader
                llenar1 = New DataTable
                llenar1.Load(lee1)
                laCaja.Gridcaja.DataSource = llenar1

                laCaja.total_venta.Text = "$0.00"
                Me.Close()
                laCaja.clave.Focus()

                ' As in Button1, runs gback.bat hidden and waits, and any exception is ignored.
                Try
                    Shell(Application.StartupPath & "\gback.bat", AppWinStyle.Hide, True)

                Catch ex As Exception

                End Try
                laCaja.clave.Focus()

            Next
        End Using
    End Sub
End Class
