''' <summary>
''' Lets the user pick unpaid sales invoices that are already booked and record their collection as
''' one cash-receipt journal entry. On load, the form copies the journal number, date and running
''' balance from the IngresoCD form. Button1 then fills the grid from the Ventas table. Ticking rows
''' by hand, with Button2 (all or none) or with Button5 (same customer) recomputes the selected
''' total shown in several labels. Button3 writes a two-line entry that debits Caja and credits
''' Clientes for that total, marks each ticked invoice as paid under the journal number in the same
''' transaction, passes the next journal number back to IngresoCD and closes. The labels act as
''' shared state: Label9 holds the total, Label10 the ticked count, Label13 the journal number and
''' Label15 the select-all flag.
''' </summary>
Public Class PagoClientes

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        TextBox1.Text = TextBox1.Text + " " + Month(IngresoCD.DateTimePicker1.Value).ToString + "-" + Year(IngresoCD.DateTimePicker1.Value).ToString
    End Sub

    Private Sub PagoClientes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The gloss defaults to the month and year of the date chosen on IngresoCD; Button3
        ' refuses to post while it is blank.
        TextBox1.Text = "Pago Clientes del Mes " + Month(IngresoCD.DateTimePicker1.Value).ToString + "-" + Year(IngresoCD.DateTimePicker1.Value).ToString
        Try
            Cursor = Cursors.WaitCursor
            ' Columns 0 to 7 are expected to exist already; rows added in Button1_Click_1 carry a
            ' ninth value, the Ventas Id, which Button3 reads from cell 8 to update the invoice.
            DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.Columns(0).HeaderText = "☑"
            DataGridView1.Columns(0).Width = 35
            DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(1).HeaderText = "T.Doc."
            DataGridView1.Columns(1).Width = 50
            DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(2).HeaderText = "T.Venta"
            DataGridView1.Columns(2).Width = 70
            DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(3).HeaderText = "Rut Cliente"
            DataGridView1.Columns(3).Width = 90
            DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(4).HeaderText = "Razón Social"
            DataGridView1.Columns(4).Width = 395
            DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft

            DataGridView1.Columns(5).HeaderText = "Folio"
            DataGridView1.Columns(5).Width = 100
            DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(6).HeaderText = "Fecha Doc."
            DataGridView1.Columns(6).Width = 100
            DataGridView1.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            DataGridView1.Columns(7).HeaderText = "M.TOTAL"
            DataGridView1.Columns(7).Width = 100
            DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

            DataGridView1.RowHeadersVisible = False


            ' Sorting is turned off on every column, so rows stay in the folio order the query
            ' returns.
            Dim a As Integer
            For a = 0 To DataGridView1.ColumnCount - 1
                Me.DataGridView1.Columns(a).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ' The picker is limited to the year in Vprincipal.TextBox9; the strings are day-first,
            ' so converting them to Date relies on a day/month/year culture.
            DateTimePicker1.MinDate = "01/01/" & Vprincipal.TextBox9.Text
            DateTimePicker1.MaxDate = "31/12/" & Vprincipal.TextBox9.Text
            DateTimePicker1.Value = IngresoCD.DateTimePicker1.Value
            ' Label13 holds the journal number that every insert and update in Button3 uses.
            Label13.Text = IngresoCD.Label3.Text 'numero comp diario
            ' TextBox8 starts as IngresoCD's balance; each recompute sets it to that balance plus
            ' the selected total.
            TextBox8.Text = IngresoCD.TextBox8.Text
            ' The total labels start at zero so the CInt conversions in the recompute and in
            ' Button3 always have a number to read.
            Label6.Text = 0
            Label8.Text = 0
            Label9.Text = 0
            Label11.Text = 0

            Dim cadena, nombre As String
            ' Gloss suggestions come from the first column of the Auto table in a fixed file name,
            ' not from the database path in Vprincipal.Strip2 that the other queries use.
            cadena = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Ptalrevik3.accdb"
            Dim conn As New OleDb.OleDbConnection(cadena)
            conn.Open()
            Dim Ad2 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter()
            Ad2.SelectCommand = New OleDb.OleDbCommand("Select * From Auto", conn)
            Dim Ds2 As DataSet = New DataSet()
            Ds2.Tables.Add("Auto")
            Ad2.Fill(Ds2.Tables("Auto"))

            For Each dr As DataRow In Ds2.Tables("Auto").Rows
                nombre = dr.Item(0).ToString
                TextBox1.AutoCompleteCustomSource.Add(nombre)
            Next

            conn.Close()


            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("ERROR VENTAS")
        End Try
    End Sub


    Private Sub PagoClientes_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Closing resets IngresoCD's ComboBox2 to its first item; this also runs when Button3
        ' closes the form after posting.
        IngresoCD.ComboBox2.SelectedIndex = 0
        Me.Dispose()
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim title As String
        Dim buttons As MessageBoxButtons


        title = "Error De Ingreso"  ' Establecer el titulo.
        buttons = MessageBoxButtons.OK ' Establecer los botones.
        ' Trim makes a gloss of only spaces count as empty.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("GLOSA deben tener un valor", title, buttons, MessageBoxIcon.Warning)
        Else
            Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)

            Try
                cnn.Open()
                ' El asiento y las facturas se graban juntos: si algo falla, cerrar la conexión
                ' sin confirmar no deja nada grabado.
                Dim Transaccion As OleDb.OleDbTransaction = cnn.BeginTransaction()

                Using command As New OleDb.OleDbCommand

                    With command
                        ' OleDb placeholders are positional, so the parameters must be added in
                        ' the same order as the column list; their names are not matched.
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES " &
                            "(@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"

                        .CommandType = CommandType.Text
                        .Connection = cnn
                        .Transaction = Transaccion
                        ' In each AddWithValue, the OleDbType passed as second argument is only
                        ' the initial value, replaced by the Value assigned right after it; NumAS
                        ' 1 is the debit line.
                        .Parameters.AddWithValue("@NumCD", OleDb.OleDbType.Integer).Value = CInt(Label13.Text)
                        .Parameters.AddWithValue("@NumAS", OleDb.OleDbType.Integer).Value = 1
                        .Parameters.AddWithValue("@FechaCD", OleDb.OleDbType.Date).Value = DateTimePicker1.Value.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDb.OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDb.OleDbType.VarChar).Value = "1101101"
                        .Parameters.AddWithValue("@DesCuenta", OleDb.OleDbType.VarChar).Value = "Caja"
                        ' The debit is Label9, the selected total; CInt reads its grouped text
                        ' back as a number, e.g. 175.000 or 175,000 depending on the culture
                        ' becomes 175000.
                        .Parameters.AddWithValue("@Debe", OleDb.OleDbType.Integer).Value = CInt(Label9.Text)
                        .Parameters.AddWithValue("@Haber", OleDb.OleDbType.Integer).Value = 0
                        .Parameters.AddWithValue("@Apertura", OleDb.OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDb.OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Origen", OleDb.OleDbType.VarChar).Value = "PagoClientes"

                    End With
                    command.ExecuteNonQuery()
                End Using

                Using command1 As New OleDb.OleDbCommand

                    With command1
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES " &
                            "(@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"

                        .CommandType = CommandType.Text
                        .Connection = cnn
                        .Transaction = Transaccion
                        .Parameters.AddWithValue("@NumCD", OleDb.OleDbType.Integer).Value = CInt(Label13.Text)
                        .Parameters.AddWithValue("@NumAS", OleDb.OleDbType.Integer).Value = 2
                        .Parameters.AddWithValue("@FechaCD", OleDb.OleDbType.Date).Value = DateTimePicker1.Value.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDb.OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDb.OleDbType.VarChar).Value = "1102101"
                        .Parameters.AddWithValue("@DesCuenta", OleDb.OleDbType.VarChar).Value = "Clientes"
                        .Parameters.AddWithValue("@Debe", OleDb.OleDbType.Integer).Value = 0
                        .Parameters.AddWithValue("@Haber", OleDb.OleDbType.Integer).Value = CInt(Label11.Text)
                        .Parameters.AddWithValue("@Apertura", OleDb.OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDb.OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Origen", OleDb.OleDbType.VarChar).Value = "PagoClientes"

                    End With
                    command1.ExecuteNonQuery()
                End Using

                Label12.Text = "Actualizando Facturas......"
                Label12.Refresh()
                ' Label10 is the ticked-row count from the last recompute, so the bar fills
                ' exactly when every ticked invoice has been updated.
                ProgressBar1.Maximum = CInt(Label10.Text)
                ProgressBar1.Value = 0
                Dim co As Integer = 0

                For Each dgv As DataGridViewRow In DataGridView1.Rows
                    ' Only ticked rows are updated; every row is added with an explicit False, so
                    ' unticked rows compare as False.
                    If dgv.Cells(0).Value = True Then
                        Using command1 As New OleDb.OleDbCommand
                            With command1

                                ' Each invoice is marked paid and linked to this journal number;
                                ' @AsContableF is added before @Id to match their order in the
                                ' SQL, and the Id comes from the ninth cell.
                                .CommandText = "UPDATE Ventas Set Pagado = 'Si' , AsContableF = @AsContableF WHERE Id = @Id"
                                .Parameters.AddWithValue("@AsContableF", CInt(Label13.Text))
                                .Parameters.AddWithValue("@Id", dgv.Cells(8).Value)

                                .CommandType = CommandType.Text
                                .Connection = cnn
                                .Transaction = Transaccion
                            End With
                            command1.ExecuteNonQuery()
                        End Using
                        co = co + 1
                        ProgressBar1.Value = co
                    End If
                Next

                ' Commit makes the two journal lines and all invoice updates permanent together;
                ' anything that fails after this point is reported but does not undo the posting.
                Transaccion.Commit()
                cnn.Close()

                Dim msg2 As String
                msg2 = "C.Diario Nº: " & Label13.Text & " Contabilizado"
                title = "DorroTro"
                buttons = MessageBoxButtons.OK
                MessageBox.Show(msg2, title, buttons, MessageBoxIcon.Information)

                ' The next journal number is MAX(NumCD) + 1, pushed into IngresoCD.Label3 through
                ' a data binding; old bindings are cleared first so Add does not fail on a second
                ' Text binding, and because two lines were just committed, MAX is not null.
                IngresoCD.Label3.DataBindings.Clear()
                Dim cadena As String
                cadena = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text

                Dim conn As New OleDb.OleDbConnection(cadena)
                conn.Open()
                Dim Ad As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter
                Ad.SelectCommand = New OleDb.OleDbCommand("Select MAX(NumCD) As NumCD From CompDiario", conn)

                Dim Ds As DataSet = New DataSet()
                Ds.Tables.Add("CompDiario")
                Ad.Fill(Ds.Tables("CompDiario"))

                IngresoCD.Label3.Text = ""
                IngresoCD.Label3.DataBindings.Add("Text", Ds.Tables("CompDiario"), "NumCD")
                IngresoCD.Label3.Text = CInt(IngresoCD.Label3.Text) + 1
                ' IngresoCD is reset for the next entry: it takes the new balance from TextBox8,
                ' its gloss and lines are cleared, and its buttons are set back.
                IngresoCD.TextBox8.Text = TextBox8.Text
                IngresoCD.TextBox1.Text = ""
                IngresoCD.Button4.Enabled = False
                IngresoCD.Button7.Enabled = False
                IngresoCD.Button2.Enabled = True
                If IngresoCD.DataGridView1.Rows.Count <> 0 Then
                    IngresoCD.DataGridView1.Rows.Clear()
                End If
                Cursor = Cursors.Default
                conn.Close()
                Close()
                IngresoCD.DateTimePicker1.Select()

                Cursor = Cursors.Default

            Catch ex As Exception
                Cursor = Cursors.Default
                Dim mesage1 As String
                Dim Caption As String
                Dim button1 As MessageBoxButtons
                mesage1 = ex.Message
                Caption = "Advertencia"
                button1 = MessageBoxButtons.OK
                MessageBox.Show(mesage1, Caption, button1, MessageBoxIcon.Error)
            Finally
                Cursor = Cursors.Default
                ' Finally runs on both paths; on success the connection was already closed above,
                ' so this branch only acts when an error left it open.
                If cnn.State = ConnectionState.Open Then
                    cnn.Close()
                    cnn.Dispose()
                End If
            End Try
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Dim Mes As String = Month(IngresoCD.DateTimePicker1.Value).ToString
            Dim cadena As String
            Dim cnn As OleDb.OleDbConnection
            Dim ad As OleDb.OleDbDataAdapter
            Dim ds As DataSet
            Dim MonthBS As New BindingSource()

            cadena = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
            cnn = New OleDb.OleDbConnection(cadena)
            ad = New OleDb.OleDbDataAdapter
            ds = New DataSet

            ' Candidates are sales that are not document type 61, not yet paid, already booked and
            ' have a positive total, ordered by folio and then by total, largest first.
            ad.SelectCommand = New OleDb.OleDbCommand("Select * From Ventas Where Tdoc <> '61' AND Pagado = 'No' AND Contabilizado = 'Si' AND Mtotal > 0 ORDER BY Folio, Mtotal DESC", cnn)

            ds.Tables.Add("Ventas")

            ad.Fill(ds.Tables("Ventas"))

            MonthBS.DataSource = ds.Tables("Ventas")
            MonthBS.MoveFirst()

            Dim record As Integer = 0

            record = MonthBS.Count
            If record = 0 Then
                Beep()
                Dim mesage1 As String
                Dim Caption As String
                Dim button1 As MessageBoxButtons
                ' Month always gives 1 to 12, which MonthName accepts; Chr(13) moves the second
                ' part of the message onto a new line.
                mesage1 = "No existen facturas para el mes de " + UCase(MonthName(CInt(Mes))) & Chr(13) + "o las facturas no estan contabilizadas"
                Caption = "CVS/SII"
                button1 = MessageBoxButtons.OK
                MessageBox.Show(mesage1, Caption, button1, MessageBoxIcon.Information)
            Else
                Button2.Enabled = True
                Button5.Enabled = True
                Dim Dia As Date
                ' Rows are copied by walking the BindingSource from the first record; each starts
                ' unticked, with the date shortened, the total formatted with no decimals and the
                ' Id as a ninth value.
                For i As Integer = 1 To record
                    Dia = MonthBS.Current("Fdoc")
                    DataGridView1.Rows.Add(False, MonthBS.Current("Tdoc"), MonthBS.Current("Tventa"), MonthBS.Current("Rutc"), MonthBS.Current("Rsocial"), MonthBS.Current("Folio"), Dia.ToShortDateString, FormatNumber(MonthBS.Current("Mtotal"), 0), MonthBS.Current("Id"))
                    MonthBS.MoveNext()
                Next
                ' Button1 is disabled after a load so a second press cannot add the same invoices
                ' twice.
                Button1.Enabled = False
                Label10.Text = DataGridView1.Rows.Count
            End If

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("ERROR VENTAS")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicking any cell of a data row toggles its tick; header clicks (row index -1) do
        ' nothing.
        Dim row As DataGridViewRow = DataGridView1.CurrentRow

        If DataGridView1.CurrentRow Is Nothing OrElse e.RowIndex < 0 Then
        Else
            If row.Cells(0).Value = True Then
                row.Cells(0).Value = False
                ' Unticking any row resets the select-all flag, so the next press of Button2 ticks
                ' everything again, as its caption then says.
                Label15.Text = 0
                Button2.Text = "🗹 Todo"
            Else
                row.Cells(0).Value = True
            End If

            ' The totals are rebuilt over all rows rather than adjusted by the toggled row; e.g.
            ' ticked totals 150000 and 25000 give Label9 = 175000, grouped per culture, and
            ' Label10 = 2.
            Label6.Text = 0
            Label8.Text = 0
            Label9.Text = 0
            Label11.Text = 0
            Label10.Text = 0

            For Each row2 As DataGridViewRow In DataGridView1.Rows
                If row2.Cells(0).Value = True Then
                    ' Cell 7 holds the formatted total as text; VB converts it and the label text
                    ' to numbers before adding.
                    Label9.Text = FormatNumber(CInt(Label9.Text) + row2.Cells(7).Value, 0)
                    Label10.Text = CInt(Label10.Text) + 1
                End If
            Next

            Label11.Text = Label9.Text
            Label6.Text = Label9.Text
            Label8.Text = Label9.Text
            ' TextBox8 previews IngresoCD's balance after the payment, e.g. 1000000 plus 175000
            ' gives 1175000.
            TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) + CInt(Label9.Text), 0)

            ' Posting needs a non-zero total; the query excludes zero totals, so any single tick
            ' enables Button3.
            If CInt(Label9.Text) = 0 Then
                Button3.Enabled = False
            Else
                Button3.Enabled = True
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Label15 is the select-all flag: 0 means this press ticks every row, 1 means it unticks
        ' them, and the caption then shows the opposite action.
        If Label15.Text = 0 Then
            Button2.Text = "☐ Todo"
            For Each rowit As DataGridViewRow In DataGridView1.Rows
                rowit.Cells(0).Value = True
                Label15.Text = 1
            Next
        Else
            Button2.Text = "🗹 Todo"
            For Each rowit As DataGridViewRow In DataGridView1.Rows
                rowit.Cells(0).Value = False
                Label15.Text = 0
            Next
        End If

        ' Same recompute as in DataGridView1_CellClick, so the labels and Button3 follow the new
        ' ticks.
        Label6.Text = 0
        Label8.Text = 0
        Label9.Text = 0
        Label11.Text = 0
        Label10.Text = 0

        For Each row2 As DataGridViewRow In DataGridView1.Rows
            If row2.Cells(0).Value = True Then
                Label9.Text = FormatNumber(CInt(Label9.Text) + row2.Cells(7).Value, 0)
                Label10.Text = CInt(Label10.Text) + 1
            End If
        Next

        Label11.Text = Label9.Text
        Label6.Text = Label9.Text
        Label8.Text = Label9.Text
        TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) + CInt(Label9.Text), 0)

        If CInt(Label9.Text) = 0 Then
            Button3.Enabled = False
        Else
            Button3.Enabled = True
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim row2 As DataGridViewRow
        ' Ticks every row whose RUT (cell 3) equals the current row's and leaves other ticks
        ' unchanged; e.g. three invoices of one customer are all ticked with one press.
        Dim rowid2 As DataGridViewRow = DataGridView1.CurrentRow
        If DataGridView1.CurrentRow Is Nothing Then
        Else
            For Each row2 In DataGridView1.Rows
                If rowid2.Cells(3).Value = row2.Cells(3).Value Then
                    row2.Cells(0).Value = True
                End If
            Next
        End If

        ' The recompute runs even when there is no current row, leaving the labels consistent with
        ' the ticks already set.
        Label6.Text = 0
        Label8.Text = 0
        Label9.Text = 0
        Label11.Text = 0
        Label10.Text = 0

        For Each row4 As DataGridViewRow In DataGridView1.Rows
            If row4.Cells(0).Value = True Then
                Label9.Text = FormatNumber(CInt(Label9.Text) + row4.Cells(7).Value, 0)
                Label10.Text = CInt(Label10.Text) + 1
            End If
        Next

        Label11.Text = Label9.Text
        Label6.Text = Label9.Text
        Label8.Text = Label9.Text
        TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) + CInt(Label9.Text), 0)

        If CInt(Label9.Text) = 0 Then
            Button3.Enabled = False
        Else
            Button3.Enabled = True
        End If
    End Sub


End Class
