Imports System.Drawing.Printing

''' <summary>
''' A receipt: an optional header image, then header lines, item rows in three columns (quantity,
''' description, amount), totals and footer lines, laid out to ancho characters and printed in a
''' fixed-width font of size tamañoF.
''' </summary>
Public Class Ticket
    Public HeaderImage As Image

    Private ReadOnly cabeza As New List(Of String)
    Private ReadOnly subcabeza As New List(Of String)
    Private ReadOnly elementos As New List(Of String)
    Private ReadOnly totales As New List(Of String)
    Private ReadOnly pie As New List(Of String)

    ' Widths of the quantity and amount columns; the description's is max_descripcion.
    Private Const anchoCantidad As Integer = 8
    Private Const anchoImporte As Integer = 10

    Public Sub AnadirLineaCabeza(ByVal linea As String)
        cabeza.Add(Centrar(linea))
    End Sub

    Public Sub AnadirLineaSubcabeza(ByVal linea As String)
        subcabeza.Add(linea)
    End Sub

    ''' <summary>
    ''' A description wider than its column goes on under itself, in the same column.
    ''' </summary>
    Public Sub AnadirElemento(ByVal cantidad As String, ByVal descripcion As String, ByVal importe As String)
        Dim anchoDescripcion As Integer = Math.Max(1, CInt(max_descripcion))
        Dim resto As String = descripcion
        elementos.Add(cantidad.PadLeft(anchoCantidad) & " " & Corta(resto, anchoDescripcion).PadRight(anchoDescripcion) & " " & importe.PadLeft(anchoImporte))
        While resto.Length > 0
            elementos.Add(Space(anchoCantidad + 1) & Corta(resto, anchoDescripcion))
        End While
    End Sub

    Public Sub AnadirTotal(ByVal nombre As String, ByVal valor As String)
        totales.Add(nombre & valor.PadLeft(Math.Max(0, CInt(ancho) - nombre.Length)))
    End Sub

    Public Sub AnadeLineaAlPie(ByVal linea As String)
        pie.Add(Centrar(linea))
    End Sub

    Public Sub ImprimeTicket(ByVal impresora As String)
        Dim raya As New String("-"c, CInt(ancho))
        Dim lineas As New List(Of String)
        lineas.AddRange(cabeza)
        lineas.AddRange(subcabeza)
        lineas.Add(raya)
        lineas.Add("CANT".PadLeft(anchoCantidad) & " DESCRIPCION")
        lineas.Add(raya)
        lineas.AddRange(elementos)
        lineas.Add(raya)
        lineas.AddRange(totales)
        lineas.AddRange(pie)

        Dim siguiente As Integer = 0
        Using documento As New PrintDocument, letra As New Font(FontFamily.GenericMonospace, CSng(tamañoF))
            documento.PrinterSettings.PrinterName = impresora
            AddHandler documento.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    Dim x As Single = e.MarginBounds.Left
                    Dim y As Single = e.MarginBounds.Top
                    If siguiente = 0 AndAlso HeaderImage IsNot Nothing Then
                        ' The image is as wide as the text at most, keeping its proportions.
                        Dim anchoImagen = Math.Min(HeaderImage.Width, e.Graphics.MeasureString(raya, letra).Width)
                        Dim altoImagen = HeaderImage.Height * anchoImagen / HeaderImage.Width
                        e.Graphics.DrawImage(HeaderImage, x, y, anchoImagen, altoImagen)
                        y += altoImagen
                    End If
                    Dim alto = letra.GetHeight(e.Graphics)
                    While siguiente < lineas.Count AndAlso y + alto <= e.MarginBounds.Bottom
                        e.Graphics.DrawString(lineas(siguiente), letra, Brushes.Black, x, y)
                        y += alto
                        siguiente += 1
                    End While
                    e.HasMorePages = siguiente < lineas.Count
                End Sub
            documento.Print()
        End Using
    End Sub

    Private Function Centrar(ByVal linea As String) As String
        Return Space(Math.Max(0, (CInt(ancho) - linea.Length) \ 2)) & linea
    End Function

    ''' <summary>
    ''' Takes up to anchoColumna characters off the front of texto.
    ''' </summary>
    Private Shared Function Corta(ByRef texto As String, ByVal anchoColumna As Integer) As String
        Dim parte = Left(texto, anchoColumna)
        texto = Mid(texto, parte.Length + 1)
        Return parte
    End Function
End Class
