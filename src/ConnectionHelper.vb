' Opens and returns an ODBC connection to blk.fdb in the program's folder, with the account from
' the settings; callers must dispose it.
Imports System.Data.Odbc
Module ConnectionHelper
    Public Function OpenConnection() As OdbcConnection
        Dim miServidor As String = Application.StartupPath & "\" + "blk.fdb;"
        ' Each call resets the shared Caja to "servidor", the value Cantidad writes to caja.
        Caja = "servidor"


        ' The account is the installation's, in the program's settings (blackPos.exe.config).
        Dim CadenaConexion As String = "Driver=Firebird/InterBase(r) driver;" & "User=" & My.Settings.usuarioBD & ";Password=" & My.Settings.claveBD & ";Database=" & miServidor
        Dim Acceso As New Odbc.OdbcConnection(CadenaConexion)

        Acceso.Open()

        Return Acceso

    End Function
End Module
