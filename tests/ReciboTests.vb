''' <summary>
''' Rings up a sale at the till, charges it with printing on, and reads the printed receipts back as
''' text. CobrarImprimiendo empties the tickets folder, queues answers to the quantity, charge and
''' print dialogs, and presses the till's button. Recibos then waits for finished PDFs and converts
''' each one with pdftotext. Because the folder is emptied before every charge, a second sale in one
''' test sees only its own receipts.
''' </summary>
Public Class ReciboTests

    Private Shared ReadOnly Property Carpeta As String
        Get
            Return IO.Path.Combine(Raiz, "stubs", "var", "tickets")
        End Get
    End Property

    ''' <summary>Rings up the lines and charges them with "Cobrar", answering Yes to printing.</summary>
    Private Shared Sub CobrarImprimiendo(ParamArray lineas() As KeyValuePair(Of String, Decimal))
        ' Emptied first so that Recibos counts only this charge's PDFs; a file left by an earlier
        ' sale would end its wait too soon.
        For Each archivo In IO.Directory.GetFiles(Carpeta)
            IO.File.Delete(archivo)
        Next
        Programa.Forms.laCaja.Show()
        For Each compra In lineas
            Agregar(compra.Key, compra.Value)
        Next
        ' Both answers are queued before the click because the dialogs open while PerformClick is
        ' still running, and Pantalla's timer answers them as they show.
        Responder(Of cobrar)(Sub(f) f.Button1.PerformClick())
        Mensaje("Yes")
        Programa.Forms.laCaja.Button5.PerformClick()
    End Sub

    ''' <summary>The text of each receipt printed, once there are this many.</summary>
    Private Shared Function Recibos(cuantos As Integer) As List(Of String)
        ' A PDF is whole once it ends with its %%EOF mark.
        Esperar(Function() IO.Directory.GetFiles(Carpeta, "*.pdf").Count(Function(pdf) IO.File.ReadAllText(pdf).TrimEnd().EndsWith("%%EOF")) >= cuantos, 60)
        Dim textos As New List(Of String)
        For Each pdf In IO.Directory.GetFiles(Carpeta, "*.pdf")
            ' Standard output is read to the end before WaitForExit, so a full pipe cannot stall
            ' the converter.
            Dim lector = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            textos.Add(lector.StandardOutput.ReadToEnd())
            lector.WaitForExit()
        Next
        Return textos
    End Function

    Private Shared Function Linea(clave As String, cuantos As Decimal) As KeyValuePair(Of String, Decimal)
        Return New KeyValuePair(Of String, Decimal)(clave, cuantos)
    End Function

    <Fact>
    Public Sub Cobrar_imprime_las_copias_del_recibo()
        EnUi(Sub()
                 Producto("750", "Refresco de cola familiar", 6, 10, 5)
                 Producto("100", "Pan", 2, 4, 10)
                 ' Two copies give two PDFs of the same ticket. A width of 12 wraps the first
                 ' description as "Refresco de ", "cola familia", "r". The total is 2×10 + 3×4 =
                 ' 32.
                 Ejecuta("update negocio set impresora = ?, no_ticket = ?, max_descripcion = ?", "tickets", 2, 12)
                 Programa.Forms.configuracion.truncar.Checked = False
                 CobrarImprimiendo(Linea("750", 2), Linea("100", 3))

                 Assert.Equal({"Deseas imprimir ticket?"}, Mensajes)
                 Dim textos = Recibos(2)
                 Assert.Equal(2, textos.Count)
                 For Each texto In textos
                     Assert.Contains("MI TIENDA", texto)
                     Assert.Contains("Ticket #1", texto)
                     Assert.Matches("2\.00 +Refresco de +20\.00\r?\n +cola familia\r?\n +r\r?\n", texto)
                     Assert.Matches("3\.00 +Pan +12\.00", texto)
                     Assert.Matches("TOTAL +\$32\.00", texto)
                     Assert.Contains("Gracias por su compra", texto)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub Configuracion_corta_las_descripciones_del_recibo_siguiente()
        EnUi(Sub()
                 Producto("750", "Refresco de cola familiar", 6, 10, 5)
                 Ejecuta("update negocio set impresora = ?", "tickets")
                 Dim pantalla = Programa.Forms.configuracion
                 pantalla.Show()
                 pantalla.truncar.Checked = True
                 ' With truncar on and a limit of 10, the description is cut to "Refresco d"
                 ' instead of wrapped.
                 pantalla.max_descripcion.Value = 10
                 pantalla.Close()
                 CobrarImprimiendo(Linea("750", 1))
                 Dim texto = Recibos(1).Single()
                 Assert.Matches("1\.00 +Refresco d +10\.00", texto)
                 Assert.DoesNotContain("Refresco de", texto)

                 pantalla.truncar.Checked = False
                 CobrarImprimiendo(Linea("750", 1))
                 Assert.Contains("Refresco de cola fam", Recibos(1).Single())
             End Sub)
    End Sub
End Class
