''' <summary>
''' Shows the assembly's name and its version cut to major and minor numbers.
''' </summary>
Public Class acerca

    Private Sub acerca_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim programa = GetType(acerca).Assembly.GetName()
        titulo.Text = programa.Name
        version.Text = "Ver. " & programa.Version.ToString(2)
    End Sub
End Class
