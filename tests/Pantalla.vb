Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's steps on one UI thread, as the program runs, against the database stand-in
''' made for this process's folder, and answers the dialogs that the steps open.
''' </summary>
Module Pantalla
    ''' <summary>The texts of the message boxes answered during the current test, in order.</summary>
    Public ReadOnly Mensajes As New List(Of String)

    ''' <summary>The repository's folder.</summary>
    Public Raiz As String

    Private ancla As Control
    Private WithEvents reloj As System.Windows.Forms.Timer
    Private ReadOnly respuestas As New List(Of KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form)))
    Private pendiente As Form
    Private logo As Object

    ''' <summary>
    ''' Runs the steps on the UI thread from a clean state: no open forms, empty tables, and
    ''' negocio's printer, copies, widths and logo and config's port as the schema makes them.
    ''' </summary>
    Public Sub EnUi(pasos As Action)
        If ancla Is Nothing Then Arrancar()
        Dim fallo As ExceptionDispatchInfo = Nothing
        Dim hecho = ancla.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    Reiniciar()
                    pasos()
                Catch ex As Exception
                    fallo = ExceptionDispatchInfo.Capture(ex)
                End Try
            End Sub))
        If Not hecho.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then
            ' A dialog that nothing answers: close the forms until the steps end.
            Do
                ancla.BeginInvoke(New MethodInvoker(AddressOf CerrarTodo))
            Loop Until hecho.AsyncWaitHandle.WaitOne(1000)
            Throw New TimeoutException("A dialog was left unanswered")
        End If
        If fallo IsNot Nothing Then fallo.Throw()
        Assert.Empty(respuestas)
    End Sub

    ''' <summary>Answers the next form of type T that shows.</summary>
    Public Sub Responder(Of T As Form)(accion As Action(Of T))
        respuestas.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) TypeOf f Is T, Sub(f) accion(DirectCast(f, T))))
    End Sub

    ''' <summary>Answers the next message box with the button of that text, keeping its message.</summary>
    Public Sub Mensaje(boton As String)
        respuestas.Add(New KeyValuePair(Of Func(Of Form, Boolean), Action(Of Form))(
            Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(f)
                Mensajes.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = boton).PerformClick()
            End Sub))
    End Sub

    ''' <summary>Lets the UI run until the condition holds, for some seconds at most.</summary>
    Public Function Esperar(condicion As Func(Of Boolean), segundos As Integer) As Boolean
        Dim limite = Date.Now.AddSeconds(segundos)
        While Not condicion() AndAlso Date.Now < limite
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return condicion()
    End Function

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        For Each f As Form In Application.OpenForms
            Dim respuesta = respuestas.FirstOrDefault(Function(r) r.Key(f))
            If f.Visible AndAlso f IsNot pendiente AndAlso respuesta.Key IsNot Nothing Then
                respuestas.Remove(respuesta)
                Dim accion = respuesta.Value
                pendiente = f
                ' Run after this tick, so that the timer goes on answering the dialogs it opens.
                ancla.BeginInvoke(New MethodInvoker(
                    Sub()
                        pendiente = Nothing
                        accion(f)
                    End Sub))
                Return
            End If
        Next
    End Sub

    Private Sub Arrancar()
        Raiz = Environment.CurrentDirectory
        While Not IO.File.Exists(IO.Path.Combine(Raiz, "stubs", "db.sh"))
            Raiz = IO.Path.GetDirectoryName(Raiz)
        End While
        Dim db = Process.Start(New ProcessStartInfo("bash", """" & IO.Path.Combine(Raiz, "stubs", "db.sh") & """ """ & Application.StartupPath & """") With {.UseShellExecute = False})
        db.WaitForExit()
        Assert.Equal(0, db.ExitCode)
        logo = Consulta("select logot from negocio").Rows(0)(0)

        Dim listo As New ManualResetEvent(False)
        Dim fallo As Exception = Nothing
        Dim hilo As New Thread(
            Sub()
                Try
                    ' A fault in a handler fails the test instead of opening the runtime's error dialog.
                    Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                    ancla = New Control
                    ancla.CreateControl()
                    reloj = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                Catch ex As Exception
                    ' No display, say: the test fails rather than waiting for a thread that has ended.
                    fallo = ex
                    ancla = Nothing
                End Try
                listo.Set()
                If fallo Is Nothing Then Application.Run()
            End Sub)
        hilo.IsBackground = True
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.Start()
        listo.WaitOne()
        If fallo IsNot Nothing Then Throw New InvalidOperationException("The UI thread did not start", fallo)
    End Sub

    Private Sub CerrarTodo()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

    Private Sub Reiniciar()
        respuestas.Clear()
        Mensajes.Clear()
        CerrarTodo()
        For Each tabla In {"productos", "ventatemporal", "salidas", "departamentos"}
            Ejecuta("delete from " & tabla)
        Next
        Ejecuta("update negocio set impresora = ?, no_ticket = ?, ancho = ?, max_descripcion = ?, logot = ?", "- No imprimir ticket -", 1, 40, 20, logo)
        Ejecuta("update config set puerto = ?", "COM1")
    End Sub

    Public Function Consulta(sql As String, ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable
        Comando(sql, valores, Sub(cm) tabla.Load(cm.ExecuteReader()))
        Return tabla
    End Function

    Public Sub Ejecuta(sql As String, ParamArray valores() As Object)
        Comando(sql, valores, Sub(cm) cm.ExecuteNonQuery())
    End Sub

    Private Sub Comando(sql As String, valores() As Object, accion As Action(Of OdbcCommand))
        Using cnn = ConnectionHelper.OpenConnection()
            Dim cm As New OdbcCommand(sql, cnn)
            For Each valor In valores
                cm.Parameters.AddWithValue("?", valor)
            Next
            accion(cm)
        End Using
    End Sub

    Public Sub Producto(clave As String, descripcion As String, costo As Decimal, precio As Decimal, existencias As Decimal)
        Ejecuta("insert into productos(inventario, clave, descripcion, departamento, costo, precio, existencias) values (?, ?, ?, ?, ?, ?, ?)", "si", clave, descripcion, "", costo, precio, existencias)
    End Sub

    ''' <summary>Types the code in the till and answers the quantity dialog with this quantity.</summary>
    Public Sub Agregar(clave As String, cuantos As Decimal)
        Responder(Of cantidad)(Sub(f)
                                   f.cuantos.Value = cuantos
                                   f.Button1.PerformClick()
                               End Sub)
        Programa.Forms.laCaja.clave.Text = clave
        Programa.Forms.laCaja.Button1.PerformClick()
    End Sub
End Module
