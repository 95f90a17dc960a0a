' Stand-in for Microsoft.VisualBasic.PowerPacks (not to be had here): the ShapeContainer, Shape and
' LineShape that the designers use, with the members they set. The container is a control that
' draws its lines.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Class ShapeContainer
        Inherits System.Windows.Forms.Control

        Public ReadOnly Property Shapes As New ShapeCollection(Me)

        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            For Each Figura As Shape In Shapes
                Figura.Dibujar(e.Graphics)
            Next
        End Sub
    End Class

    Public Class ShapeCollection
        Inherits List(Of Shape)

        Private ReadOnly Contenedor As ShapeContainer

        Friend Sub New(Contenedor As ShapeContainer)
            Me.Contenedor = Contenedor
        End Sub

        Public Overloads Sub AddRange(Figuras As Shape())
            MyBase.AddRange(Figuras)
            Contenedor.Invalidate()
        End Sub
    End Class

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property BorderColor As System.Drawing.Color = System.Drawing.Color.Black

        Friend MustOverride Sub Dibujar(g As System.Drawing.Graphics)
    End Class

    Public Class LineShape
        Inherits Shape

        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Dibujar(g As System.Drawing.Graphics)
            Using Lapiz As New System.Drawing.Pen(BorderColor)
                ' Draws a one-pixel solid line in BorderColor; the PowerPacks LineShape also
                ' honors BorderWidth and BorderStyle, which this stub lacks.
                g.DrawLine(Lapiz, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

End Namespace
