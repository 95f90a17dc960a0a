Imports DorroTro

Public Class RecorreoTests

    <Fact>
    Sub RecuperarDatosSinClaveYVolverAInicio()
        EnHilo(Sub()
                   Preparar()
                   Dim I = Formularios.Inicio
                   I.Show()
                   ' Button2 hides the start form and shows the recovery form.
                   I.Button2.PerformClick()
                   Dim R = Formularios.Recorreo
                   Assert.False(I.Visible)
                   Assert.True(R.Visible)
                   R.TextBox1.Text = "contacto@ejemplo.cl"
                   ' El correo registrado está cifrado y sin su clave no se descifra.
                   Assert.Equal({"No se puede descifrar el dato registrado sin su clave."}, Responder(Sub() R.Button1.PerformClick()))
                   ' A failed recovery keeps the form open.
                   Assert.True(R.Visible)
                   ' Button2 disposes of the recovery form and shows the start form again.
                   R.Button2.PerformClick()
                   Assert.True(R.IsDisposed)
                   Assert.True(I.Visible)
               End Sub)
    End Sub

End Class
