''' <summary>
''' Lista de los archivos de empresa recientes de la ventana principal. Cada archivo es un botón;
''' al pulsarlo se levanta ItemClick con la ruta del archivo.
''' </summary>
Public Class ListControl
    Inherits FlowLayoutPanel

    Public Event ItemClick(ByVal sender As Object, ByVal Index As String)

    Public Sub New()
        FlowDirection = FlowDirection.TopDown
        WrapContents = False
        AutoScroll = True
    End Sub

    Public Sub Add(ByVal Rut As String, ByVal Desc As String, ByVal Ruta As String)
        Dim Boton As New Button
        Boton.Text = Rut & "   " & Desc & vbCrLf & Ruta
        Boton.TextAlign = ContentAlignment.MiddleLeft
        Boton.Size = New Size(Width - 30, 56)
        AddHandler Boton.Click, Sub() RaiseEvent ItemClick(Me, Ruta)
        Controls.Add(Boton)
    End Sub

End Class
