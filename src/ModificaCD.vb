Imports System.Data.OleDb
''' <summary>
''' Un comprobante grabado del ejercicio abierto, buscado por su número, para cambiarlo: AgreAsiento
''' agrega una línea o edita la actual (Label2 = "1"), y Button4 graba el comprobante cuadrado: sus
''' líneas en CompDiario pasan a ser las de la grilla. Grilla: código, cuenta, fecha, Column4 ítem,
''' glosa, column6 Debe, column7 Haber y Si/No de corrección monetaria.
''' </summary>
Public Class ModificaCD

    ''' <summary>
    ''' Origen and Apertura are taken from the first line that Button1 loads. Button4 writes them
    ''' unchanged into every line it inserts, so all lines of the rewritten voucher share the same
    ''' two values.
    ''' </summary>
    Private Origen As String
    Private Apertura As String

    Private Sub ModificaCD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The year box starts with the open company's year from TextBox9. It is the year that
        ' Button1 searches in.
        TextBox4.Text = Vprincipal.TextBox9.Text
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Lines are matched by voucher number and by the year of FechaCD. The same number in
        ' another year is not loaded, and ORDER BY NumAS keeps the grid in item order.
        Dim Ad As New OleDbDataAdapter("SELECT * FROM CompDiario WHERE NumCD = ? AND YEAR(FechaCD) = ? ORDER BY NumAS", Conexion())
        Ad.SelectCommand.Parameters.AddWithValue("@NumCD", CInt(Val(TextBox1.Text)))
        Ad.SelectCommand.Parameters.AddWithValue("@Ano", CInt(TextBox4.Text))
        Dim Lineas As New DataTable
        Ad.Fill(Lineas)
        ' The grid is cleared before the check. A search that finds nothing leaves it empty, with
        ' the add and edit buttons disabled.
        DataGridView1.Rows.Clear()
        If Lineas.Rows.Count = 0 Then
            MessageBox.Show("No existe el C.Diario Nº " & TextBox1.Text & " en el ejercicio " & TextBox4.Text, "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Button2.Enabled = False
            Button5.Enabled = False
            Exit Sub
        End If
        For Each Linea As DataRow In Lineas.Rows
            ' Debe and Haber are shown with no decimals. Cm "1" shows as "Si", which Button4 maps
            ' back to "1" when saving.
            DataGridView1.Rows.Add(Linea("CodCuenta"), Linea("DesCuenta"), CDate(Linea("FechaCD")).ToShortDateString, Linea("NumAS"), Linea("Glosa"),
                FormatNumber(Linea("Debe"), 0), FormatNumber(Linea("Haber"), 0), If(Linea("Cm").ToString = "1", "Si", "No"))
        Next
        ' The first line's date (lowest NumAS) drives the month combo, the captions and the Caja
        ' balance date.
        Dim Fecha As Date = Lineas.Rows(0)("FechaCD")
        Origen = Lineas.Rows(0)("Origen").ToString
        Apertura = Lineas.Rows(0)("Apertura").ToString
        Label8.Text = Fecha.ToShortDateString
        ' Months 1 to 12 map to indexes 0 to 11, so a March date selects index 2.
        ComboBox1.SelectedIndex = Fecha.Month - 1
        Label5.Text = "C.Diario Nº " & TextBox1.Text
        Label11.Text = "Total Caja al " & Label8.Text
        ' Label4 shows how many lines were loaded.
        Label4.Text = DataGridView1.RowCount
        Button2.Enabled = True
        Button5.Enabled = True
        Totalizar(Fecha)
    End Sub

    ''' <summary>
    ''' Totales e íconos con la regla de AgreAsiento, y el saldo de Caja como en IngresoCD: lo
    ''' grabado hasta la fecha sin este comprobante, más sus líneas de Caja.
    ''' </summary>
    Private Sub Totalizar(Fecha As Date)
        Dim SumaDebe As Integer = 0
        Dim SumaHaber As Integer = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            SumaDebe += row.Cells("column6").Value
            SumaHaber += row.Cells("column7").Value
        Next
        ' Both save buttons are enabled only when the two totals match. For example, Debe 50000
        ' and Haber 50000 shows PictureBox1, while any difference shows PictureBox2 and disables
        ' them.
        Dim Cuadra As Boolean = SumaDebe = SumaHaber
        PictureBox1.Visible = Cuadra
        PictureBox2.Visible = Not Cuadra
        Button3.Enabled = Cuadra
        Button4.Enabled = Cuadra
        TextBox6.Text = FormatNumber(SumaDebe, 0)
        TextBox7.Text = FormatNumber(SumaHaber, 0)

        ' SaldoCaja leaves out this voucher number, so its stored lines are not counted twice
        ' before the grid's Caja lines are added. For example, a stored balance of 100000 plus a
        ' grid Caja line with Debe 20000 and Haber 0 gives 120000.
        Dim Saldo As Integer = MisFunc.SaldoCaja(Fecha, CInt(Val(TextBox1.Text)))
        For Each Fila As DataGridViewRow In DataGridView1.Rows
            If Fila.Cells(0).Value = "1101101" Then Saldo += CInt(Fila.Cells(5).Value) - CInt(Fila.Cells(6).Value)
        Next
        TextBox8.Text = FormatNumber(Saldo, 0)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label2.Text = "0"
        ' ShowDialog blocks until AgreAsiento closes, and AgreAsiento reads Label2 to choose
        ' between adding and editing.
        AgreAsiento.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Without a current row there is no line to edit, so the dialog is not opened.
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Label2.Text = "1"
        AgreAsiento.ShowDialog()
    End Sub

    ''' <summary>
    ''' Graba el comprobante cuadrado: borra sus líneas de CompDiario y escribe las de la grilla.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The connection is created outside Try so that Finally can still close it.
        Dim Cn As OleDbConnection = Conexion()
        Try
            Cn.Open()
            ' Se borra y se vuelve a escribir junto: cerrar sin confirmar deja el comprobante como
            ' estaba.
            Dim Transaccion As OleDbTransaction = Cn.BeginTransaction()
            ' Every stored line with this voucher number is deleted inside the transaction before
            ' the grid lines are inserted.
            Dim Borrar As New OleDbCommand("DELETE FROM CompDiario WHERE NumCD = ?", Cn) With {.Transaction = Transaccion}
            Borrar.Parameters.AddWithValue("@NumCD", CInt(Val(TextBox1.Text)))
            Borrar.ExecuteNonQuery()
            ' One INSERT is made per grid row, and the item numbers in Column4 become the stored
            ' NumAS values.
            For Each Fila As DataGridViewRow In DataGridView1.Rows
                Using comand As New OleDbCommand()
                    With comand
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = Cn
                        .Transaction = Transaccion
                        ' OleDb binds parameters by position, not by name, so these Adds must stay
                        ' in the same order as the column list. Each added value is replaced by
                        ' the .Value assignment.
                        .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(Val(TextBox1.Text))
                        .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = CInt(Fila.Cells("Column4").Value)
                        .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = Fila.Cells("Column3").Value
                        .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = Fila.Cells("Column5").Value
                        .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = Fila.Cells("Column1").Value
                        .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = Fila.Cells("Column2").Value
                        .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = CInt(Fila.Cells("Column6").Value)
                        .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = CInt(Fila.Cells("Column7").Value)
                        .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = Apertura
                        ' "Si" is stored as "1" and anything else as "0".
                        .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = If(Fila.Cells("Column8").Value = "Si", "1", "0")
                        .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = Origen
                    End With
                    comand.ExecuteNonQuery()
                End Using
            Next
            ' Commit runs only after every insert has succeeded. An exception jumps to Catch
            ' before Commit.
            Transaccion.Commit()
            Cn.Close()
            MessageBox.Show("C.Diario Nº: " & TextBox1.Text & " Modificado", "DorroTro", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The button stays disabled until the totals are recalculated, so the same grid is not
            ' written twice.
            Button4.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The connection is closed here when an insert or the commit fails.
            If Cn.State = ConnectionState.Open Then Cn.Close()
        End Try
    End Sub

    Private Sub ModificaCD_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Disposing on close keeps fields and grid contents from carrying over to the next
        ' opening.
        Me.Dispose()
    End Sub

End Class
