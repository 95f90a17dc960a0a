Imports System.IO
Imports Pdf = iTextSharp.text
Imports iTextSharp.text.pdf

''' <summary>
''' El Balance General en PDF: las filas de la grilla de BalanceGeneral, escritas donde el usuario
''' elige.
''' </summary>
Public Class BalancePDF

    ''' <summary>
    ''' Title and default path come from BalanceGeneral and Vprincipal; the path sits in the user's
    ''' Documents folder, so Button2 works even if Button1 is never used.
    ''' </summary>
    Private Sub BalancePDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Label1.Text = "BALANCE GENERAL " & BalanceGeneral.Label6.Text & "  " & Vprincipal.TextBox2.Text
        TextBox1.Text = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments),
            "Balance " & Vprincipal.TextBox1.Text & " " & BalanceGeneral.ComboBox1.Text & "-" & Vprincipal.TextBox9.Text & ".pdf")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SaveFileDialog1.Filter = "PDF (*.pdf)|*.pdf"
        SaveFileDialog1.FileName = TextBox1.Text
        ' Cancelling the dialog keeps the path TextBox1 already holds.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim Grilla As DataGridView = BalanceGeneral.DataGridView1
            ' Letter turned to landscape, with 30-point margins on every side.
            Dim Documento As New Pdf.Document(Pdf.PageSize.LETTER.Rotate(), 30, 30, 30, 30)
            Using Archivo As New FileStream(TextBox1.Text, FileMode.Create)
                ' The writer is bound to the stream before Open so page content goes there;
                ' FileMode.Create replaces an existing file.
                PdfWriter.GetInstance(Documento, Archivo)
                Documento.Open()
                Dim Titulo = Pdf.FontFactory.GetFont(Pdf.FontFactory.HELVETICA_BOLD, 10)
                Dim Letra = Pdf.FontFactory.GetFont(Pdf.FontFactory.HELVETICA, 7)
                Documento.Add(New Pdf.Paragraph(Vprincipal.TextBox2.Text & "   RUT " & Vprincipal.TextBox1.Text, Titulo))
                Documento.Add(New Pdf.Paragraph("BALANCE GENERAL " & BalanceGeneral.Label6.Text, Titulo))
                Documento.Add(New Pdf.Paragraph(" "))
                Dim Tabla As New PdfPTable(Grilla.ColumnCount) With {.WidthPercentage = 100}
                ' Grid pixel widths become relative widths across the full page: columns of 100,
                ' 300 and 100 pixels get 20%, 60% and 20%.
                Tabla.SetWidths(Grilla.Columns.Cast(Of DataGridViewColumn).Select(Function(c) CSng(c.Width)).ToArray())
                For Each Columna As DataGridViewColumn In Grilla.Columns
                    Tabla.AddCell(New PdfPCell(New Pdf.Phrase(Columna.HeaderText, Titulo)))
                Next
                ' Cells are added in grid order, one per column, so each grid row fills exactly
                ' one table row.
                For Each Fila As DataGridViewRow In Grilla.Rows
                    For Each Celda As DataGridViewCell In Fila.Cells
                        ' A Nothing value prints as empty text.
                        Dim Texto As New PdfPCell(New Pdf.Phrase(If(Celda.Value, "").ToString, Letra))
                        ' Columns from the fourth on are right-aligned.
                        If Celda.ColumnIndex > 2 Then Texto.HorizontalAlignment = Pdf.Element.ALIGN_RIGHT
                        Tabla.AddCell(Texto)
                    Next
                Next
                Documento.Add(Tabla)
                ' The document is closed while the stream is still open, so the rest of the PDF is
                ' written before the stream is disposed.
                Documento.Close()
            End Using
            MessageBox.Show("Balance guardado en " & TextBox1.Text, "Balance PDF", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            ' On any failure the form stays open with its path, so the user can retry.
            MessageBox.Show(ex.Message, "Error al generar el PDF", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
