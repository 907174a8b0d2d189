Imports System.Data.Odbc
Module ConnectionHelper
    ''' <summary>
    ''' Opens blk.fdb beside the executable and sets Caja to "servidor" for new sale lines. The
    ''' caller must dispose the connection.
    ''' </summary>
    Public Function OpenConnection() As OdbcConnection
        Dim miServidor As String = Application.StartupPath & "\" + "blk.fdb;"
        Dim CajaS As String = "servidor"
        Caja = CajaS


        Dim CadenaConexion As String = "Driver=Firebird/InterBase(r) driver;" & "User=SYSDBA;Password=masterkey;Database=" & miServidor
        Dim Acceso As New Odbc.OdbcConnection(CadenaConexion)

        Acceso.Open()

        Dim rsCaja As Odbc.OdbcCommand
        rsCaja = New Odbc.OdbcCommand(CadenaConexion)


        Return Acceso

    End Function
End Module
