' Stand-in for the licence server that checks activation keys. That server can't be had here, so
' this one refuses every key: no copy is activated through it.
Public Class ServidorLicencias

    Public Shared Function Activar(clave As String) As Boolean
        Return False
    End Function
End Class
