''' <summary>
''' Holds application-wide state as public module fields, so any form can read or set them without
''' passing values. Fields declared without a type are Object; only ruta is private.
''' </summary>
Module variables
    Public cajero_logueado As String
    Public Caja As String
    Public grid
    Public decimales1
    Public eltot1
    Public IMPRIME
    Public esticket
    Public DETALLES
    Public validado

    Public lacaja As String
    Public gridAexportar
    Public lamoneda
    Public n_decimales
    Public tamañoF
    Public ancho
    Public max_descripcion

    Public espacios
    Public tfuente
    Public imp_logo
    Public SE
    Private ruta As String

    Public estatus_conexion
    Public rutaBase
    Public NombreCaja

    Public UsaLotes As Integer
    Public usaApartados As Integer
End Module
