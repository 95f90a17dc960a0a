Public Class Inicio

    Private Sub Inicio_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label4.Text = My.Settings.NomUsuario
        Label6.Text = TipoLic()
    End Sub

    ' Al cerrar la ventana principal termina el programa.
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Hide()
        Vprincipal.ShowDialog()
        Me.Close()
    End Sub

    ' Recuperar los datos de acceso: Recorreo vuelve a Inicio al cerrarse.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Hide()
        Recorreo.Show()
    End Sub

End Class
