''' <summary>
''' Cambia el documento importado que se pulsó dos veces en VerCuenta; la suma y la diferencia de
''' VerCuenta siguen el cambio.
''' </summary>
Public Class ModifcaFact

    Dim Documento As DataGridViewRow = VerCuenta.DataGridView2.CurrentRow

    Private Sub ModifcaFact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = Documento.Cells(1).Value
        TextBox2.Text = Documento.Cells(2).Value
        TextBox3.Text = Documento.Cells(4).Value
        TextBox4.Text = Documento.Cells(5).Value
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Documento.Cells(1).Value = TextBox1.Text
        Documento.Cells(2).Value = TextBox2.Text
        Documento.Cells(4).Value = TextBox3.Text
        Documento.Cells(5).Value = CInt(Val(TextBox4.Text))
        VerCuenta.SumarExp()
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub ModifcaFact_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class
