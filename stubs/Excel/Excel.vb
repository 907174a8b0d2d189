' Stand-in for Microsoft Excel and its interop types (Microsoft.Office.Interop.Excel): no package serves
' them and Excel can't run here. It holds only what inventario.GridAExcel calls and keeps every cell
' written; making the application visible writes each sheet to standard output, a row a line, its cells
' separated by tabs.
Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Private mostrada As Boolean
        Public Property Visible As Boolean
            Get
                Return mostrada
            End Get
            Set(value As Boolean)
                mostrada = value
                If value Then
                    For Each libro In Workbooks.Libros
                        For Each hoja In libro.Worksheets.Hojas
                            hoja.Escribir(Console.Out)
                        Next
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Libros As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim libro As New Workbook
            Libros.Add(libro)
            Return libro
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets As New Sheets
    End Class

    Public Class Sheets
        Friend ReadOnly Hojas As New List(Of Worksheet)

        ' As in Excel, a new sheet goes before the others.
        Public Function Add() As Worksheet
            Dim hoja As New Worksheet
            Hojas.Insert(0, hoja)
            Return hoja
        End Function
    End Class

    Public Class Worksheet
        Private ReadOnly celdas As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Private ReadOnly renglones As New Dictionary(Of Integer, Range)

        Public Property Cells(row As Integer, column As Integer) As Object
            Get
                Dim valor As Object = Nothing
                celdas.TryGetValue(Tuple.Create(row, column), valor)
                Return valor
            End Get
            Set(value As Object)
                celdas(Tuple.Create(row, column)) = value
            End Set
        End Property

        Public ReadOnly Property Rows(row As Integer) As Range
            Get
                If Not renglones.ContainsKey(row) Then renglones(row) = New Range
                Return renglones(row)
            End Get
        End Property

        Public ReadOnly Property Columns As New Range

        Friend Sub Escribir(salida As IO.TextWriter)
            If celdas.Count = 0 Then Return
            Dim ultimoRenglon = celdas.Keys.Max(Function(k) k.Item1)
            Dim ultimaColumna = celdas.Keys.Max(Function(k) k.Item2)
            For r = 1 To ultimoRenglon
                Dim valores As New List(Of String)
                For c = 1 To ultimaColumna
                    valores.Add(If(Cells(r, c), "").ToString)
                Next
                salida.WriteLine(String.Join(vbTab, valores))
            Next
        End Sub
    End Class

    Public Class Range
        Public ReadOnly Property Font As New Font
        Public Property HorizontalAlignment As Object

        ' Column widths have no meaning in the text that this stand-in writes.
        Public Sub AutoFit()
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Object
    End Class

End Namespace
