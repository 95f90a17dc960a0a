' Edits one row of the IngresoCD grid in a dialog. Load copies the row's GLOSA text, DEBE and
' HABER amounts and date into the boxes, and limits the date picker to the month chosen on
' IngresoCD of the year held in Vprincipal. Button1 validates the amounts, writes them back into
' the row and re-checks the CAJA balance when the row's column 4 holds the code it tests. It then
' recomputes the column totals and enables or disables IngresoCD's controls by whether they
' balance, and closes. Both forms must be open, with a current row selected on IngresoCD.
Imports System.Data.OleDb
Public Class EditDatgridCD
    ''' <summary>
    ''' A field initializer, so this is the grid's current row at the moment this form instance is
    ''' created, and every handler edits that same row.
    ''' </summary>
    Dim row As DataGridViewRow = IngresoCD.DataGridView1.CurrentRow
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        Dim mititulo As String = "Error De Ingreso"
        Dim botones As MessageBoxButtons = MessageBoxButtons.OK

        ' Checks run in order and each failure only shows a message, leaving the row untouched and
        ' the dialog open.
        If Trim(TextBox4.Text) = "" And Trim(TextBox5.Text) = "" Then
            MessageBox.Show("DEBE o HABER deben tener un valor", mititulo, botones, MessageBoxIcon.Warning)
        Else
            If Trim(TextBox1.Text) = "" Then
                MessageBox.Show("GLOSA deben tener un valor", mititulo, botones, MessageBoxIcon.Warning)
            Else
                ' Val returns 0 for blank or non-numeric text, so entering "0" in both boxes is
                ' rejected here.
                If Val(TextBox4.Text) < 1 And Val(TextBox5.Text) < 1 Then
                    MessageBox.Show("Ingresar valor al DEBE o al HABER", mititulo, botones, MessageBoxIcon.Warning)
                Else
                    'aqui ingresar bien
                    If Val(TextBox4.Text) > 0 And Val(TextBox5.Text) > 0 Then
                        MessageBox.Show("Solo se permite un valor al DEBE o al HABER", mititulo, botones, MessageBoxIcon.Warning)
                    Else
                        ' One amount is positive and the other is blank or zero, so the other is
                        ' forced to "0"; the CInt and FormatNumber calls below would fail on a
                        ' blank box.
                        If Val(TextBox4.Text) > 0 Then
                            TextBox5.Text = 0
                        End If

                        If Val(TextBox5.Text) > 0 Then
                            TextBox4.Text = 0
                        End If

                        If row.Cells(4).Value.ToString = "1101101" Then

                            ' Starts from the displayed CAJA balance and undoes this row's old
                            ' amounts: the old DEBE comes off and the old HABER is added back.
                            ' Example: balance 10,000 and old DEBE 2,000 give 8,000, so a new
                            ' HABER of 9,000 is refused with "$8,000" while 5,000 leaves 3,000.
                            Dim newsaldo As Integer = CInt(IngresoCD.TextBox8.Text)

                            If row.Cells(6).Value > 0 Then
                                newsaldo -= row.Cells(6).Value
                            End If

                            If row.Cells(7).Value > 0 Then
                                newsaldo += row.Cells(7).Value
                            End If

                            ' The refusal exits before anything is written, so the row and the
                            ' balance keep their old values.
                            If CInt(TextBox5.Text) > newsaldo Then
                                MessageBox.Show("Saldo insuficiente en CAJA $" & FormatNumber(newsaldo, 0), mititulo, botones, MessageBoxIcon.Warning)
                                Exit Sub
                            End If

                            If CInt(TextBox4.Text) > 0 Then
                                newsaldo += CInt(TextBox4.Text)
                            End If

                            If CInt(TextBox5.Text) > 0 Then
                                newsaldo -= CInt(TextBox5.Text)
                            End If

                            ' The amounts are stored back as formatted text with no decimals, the
                            ' same form the totals loop below reads.
                            row.Cells(2).Value = DateTimePicker1.Value.ToShortDateString
                            row.Cells(3).Value = TextBox1.Text
                            row.Cells(6).Value = FormatNumber(TextBox4.Text, 0)
                            row.Cells(7).Value = FormatNumber(TextBox5.Text, 0)

                            IngresoCD.TextBox8.Text = FormatNumber(newsaldo, 0)

                        Else
                            row.Cells(2).Value = DateTimePicker1.Value.ToShortDateString
                            row.Cells(3).Value = TextBox1.Text
                            row.Cells(6).Value = FormatNumber(TextBox4.Text, 0)
                            row.Cells(7).Value = FormatNumber(TextBox5.Text, 0)
                        End If
                        'suma de columnas de debe y haber
                        Dim suma1 As Integer = 0
                        Dim suma2 As Integer = 0
                        ' Totals are taken over every grid row by column name, so the just-edited
                        ' row is counted with its new values.
                        For Each caja As DataGridViewRow In IngresoCD.DataGridView1.Rows
                            suma1 += caja.Cells("column7").Value
                            suma2 += caja.Cells("column8").Value
                        Next
                        ' resultado de diferencia entre debe y haber
                        Dim resultado1 As Double = (suma2 - suma1)
                        'mostrar si es cero o diferencia
                        If suma1 = suma2 Then
                            ' IngresoCD's Button3, Button7, Button4 and CheckBox1 stay enabled
                            ' only while the DEBE and HABER totals are equal; any difference
                            ' disables them and swaps the two pictures.
                            IngresoCD.PictureBox1.Visible = True
                            IngresoCD.PictureBox2.Visible = False
                            IngresoCD.Button3.Enabled = True
                            IngresoCD.Button7.Enabled = True
                            IngresoCD.Button4.Enabled = True
                            IngresoCD.CheckBox1.Enabled = True
                            Dim Diference As String = FormatNumber(resultado1, 0)
                            IngresoCD.Label14.Text = "Dif. " & Diference

                        Else
                            IngresoCD.Button3.Enabled = False
                            IngresoCD.Button7.Enabled = False
                            IngresoCD.Button4.Enabled = False
                            IngresoCD.PictureBox1.Visible = False
                            IngresoCD.PictureBox2.Visible = True
                            IngresoCD.CheckBox1.Enabled = False
                            Dim Diference As String = FormatNumber(resultado1, 0)
                            IngresoCD.Label14.Text = "Dif. " & Diference
                        End If


                        ' final --------------------------------------------------------
                        IngresoCD.TextBox6.Text = suma1
                        ' The raw sum is assigned first and then reformatted with thousands
                        ' grouping and no decimals.
                        IngresoCD.TextBox6.Text = FormatNumber(IngresoCD.TextBox6.Text, 0)
                        IngresoCD.TextBox7.Text = suma2
                        IngresoCD.TextBox7.Text = FormatNumber(IngresoCD.TextBox7.Text, 0)

                        TextBox4.Text = ""
                        TextBox5.Text = ""
                        TextBox4.Select()

                        Close()
                    End If

                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fills the boxes from the captured row and builds the title from its columns 4 and 5.
    ''' </summary>
    Private Sub EditDatgridCD_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' traspasar los datos de la tabla a las cajas

        TextBox1.Text = row.Cells(3).Value
        ' CInt turns the row's formatted amounts back into whole numbers for the digit-only boxes.
        TextBox4.Text = CInt(row.Cells(6).Value)
        TextBox5.Text = CInt(row.Cells(7).Value)
        Dim newtext As String = row.Cells(4).Value.ToString
        Dim newtext2 As String = row.Cells(5).Value.ToString
        Text = "Editar " & newtext & " - " & newtext2

        ' limitar la fecha por año

        Dim Maxdate As DateTime = DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(IngresoCD.ComboBox1.Text) + 1, 0)
        ' The picker is first opened to a wide range, because setting MinDate above the current
        ' MaxDate (or MaxDate below MinDate) throws; the month limits can only be applied safely
        ' after that.
        DateTimePicker1.MinDate = New Date(1900, 1, 1)
        DateTimePicker1.MaxDate = New Date(2050, 1, 1)
        DateTimePicker1.MinDate = New Date(CInt(Vprincipal.TextBox9.Text), CInt(IngresoCD.ComboBox1.Text), 1)
        DateTimePicker1.MaxDate = New Date(Maxdate.Year, Maxdate.Month, Maxdate.Day)

        ' The row's own date, which saving writes back. It has to fall inside the chosen month, or
        ' setting it throws, so a row of another month takes the voucher's date.
        Dim Fecha As Date = CDate(row.Cells(2).Value)
        DateTimePicker1.Value = If(Fecha >= DateTimePicker1.MinDate And Fecha <= DateTimePicker1.MaxDate, Fecha, IngresoCD.DateTimePicker1.Value)

    End Sub

    Private Sub EditDatgridCD_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        ' Disposing on close means the next edit needs a new instance, which captures the
        ' then-current row.
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub TextBox4_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    ''' <summary>
    ''' Only digits and backspace get through; any other key is replaced with an empty character so
    ''' it never reaches the box.
    ''' </summary>
    Private Sub TextBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If InStr(1, "0123456789" & ChrW(8), e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub TextBox5_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    ''' <summary>
    ''' Same digit-and-backspace filter for the HABER box, keeping both amounts whole numbers.
    ''' </summary>
    Private Sub TextBox5_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If InStr(1, "0123456789" & ChrW(8), e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        Dim Maxdate As DateTime = DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(IngresoCD.ComboBox1.Text) + 1, 0)
        DateTimePicker1.MinDate = New Date(1900, 1, 1)
        DateTimePicker1.MaxDate = New Date(2050, 1, 1)
        DateTimePicker1.MinDate = New Date(CInt(Vprincipal.TextBox9.Text), CInt(IngresoCD.ComboBox1.Text), 1)
        DateTimePicker1.MaxDate = New Date(Maxdate.Year, Maxdate.Month, Maxdate.Day)

        DateTimePicker1.Value = New Date(Maxdate.Year, Maxdate.Month, Maxdate.Day)
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
