''' <summary>
''' Shows a splash form for five seconds while Timer1 blinks the logo, then hides itself and opens
''' either the valida or the login dialog depending on the validado setting, closing only after that
''' dialog returns.
''' </summary>
Public Class Presentacion


    '-------------------------------------------------------
    '-------------------------------------------------------
    '--------FUNCION PARA DETENER EL PROGRAMA VARIOS SEGUNDOS PARA
    '--------QUE SE EJECUTEN EN SECUENCIA
    '-------RECIBE EL NUMERO DE SEGUNDOS A DETENER
    Private Sub Pausa(ByVal segundos As Integer)
        Dim tiempo As Long
        ' Deadline in milliseconds; for example, 5 seconds gives the current TickCount plus 5000.
        tiempo = My.Computer.Clock.TickCount + segundos * 1000
        Do While tiempo > My.Computer.Clock.TickCount
            ' Pumping messages keeps the form painting and Timer1 firing, so the logo still blinks
            ' during the wait.
            Application.DoEvents()
        Loop
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If logo.Visible = False Then
            logo.Visible = True
        Else
            logo.Visible = False
        End If
    End Sub

    Private Sub Presentacion_Shown(sender As Object, e As EventArgs) Handles Me.Shown


        Me.Opacity = 100

        Pausa(5)

        ' A value of 0 sends the user to valida; any other value goes to login.
        If My.Settings.validado = 0 Then
            Me.Opacity = 0
            valida.ShowDialog()
            Me.Close()
        Else
            Me.Opacity = 0
            login.ShowDialog()
            Me.Close()
        End If

    End Sub

    Private Sub Presentacion_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub
End Class
