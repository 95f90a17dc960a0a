' Builds a monthly purchases journal entry from the open ComprasDelMes form and posts it to the
' database. On load it fills DataGridView1 with a supplier credit, a VAT debit, one debit per
' purchase detail row and a lumped non-recoverable tax debit. The save button is enabled only if
' total debits equal total credits. Saving inserts every grid row into CompDiario and marks the
' hidden purchase rows as posted, both in one transaction. It then sets IngresoCD's next voucher
' number and resets that form, reading and writing the IngresoCD, ComprasDelMes and Vprincipal
' controls directly, so those forms must already be loaded.
Imports System.Data.OleDb

Public Class VerComprasDelMes

    Private Sub VerComprasDelMes_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The glosa text and the entry date both come from IngresoCD's date picker, so every
        ' generated row shares that date; Button2_Click later checks each row against this form's
        ' own picker.
        TextBox1.Text = "Compras del Mes " & Month(IngresoCD.DateTimePicker1.Value) & "-" & Year(IngresoCD.DateTimePicker1.Value)
        Label3.Text = IngresoCD.Label3.Text
        DateTimePicker1.Value = IngresoCD.DateTimePicker1.Value
        '========================================================================================
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.RowHeadersVisible = False
        '========================================================================================
        DataGridView1.Columns(0).HeaderText = "#"
        DataGridView1.Columns(0).Width = 33
        DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(1).HeaderText = "ITEM"
        DataGridView1.Columns(1).Width = 40
        DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(2).HeaderText = "FECHA"
        DataGridView1.Columns(2).Width = 70
        DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.Columns(3).HeaderText = "GLOSA"
        DataGridView1.Columns(3).Width = 170
        DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns(4).HeaderText = "COD."
        DataGridView1.Columns(4).Width = 67
        DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(5).HeaderText = "CUENTA"
        DataGridView1.Columns(5).Width = 190
        DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns(6).HeaderText = "DEBE"
        DataGridView1.Columns(6).Width = 90
        DataGridView1.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(7).HeaderText = "HABER"
        DataGridView1.Columns(7).Width = 90
        DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(8).HeaderText = "CM"
        DataGridView1.Columns(8).Width = 40
        DataGridView1.Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        ' Column8 is looked up by design name, not by position, and gets the currency format.
        DataGridView1.Columns.Item("Column8").DefaultCellStyle.Format = "C"
        Dim i As Integer
        ' Sorting is disabled on every column, so rows stay in the order built below and
        ' Debe/Haber read back by position are never reordered.
        For i = 0 To DataGridView1.ColumnCount() - 1 Step 1
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        '==========================================================================================
        Dim myConnection As OleDbConnection
        Dim myDataAdapter As OleDbDataAdapter
        Dim cn As String
        Dim DS As DataSet
        Dim BS As BindingSource

        BS = New BindingSource
        ' The database path is read from Vprincipal's status strip text; the same string is
        ' rebuilt for every connection in this class.
        cn = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)
        myConnection = New OleDbConnection(cn)
        myConnection.Open()
        myDataAdapter = New OleDbDataAdapter
        myDataAdapter.SelectCommand = New OleDbCommand("SELECT * FROM Empresas", myConnection)
        DS = New DataSet
        DS.Tables.Add("Empresas")
        myDataAdapter.Fill(DS.Tables("Empresas"))
        BS.DataSource = DS.Tables("Empresas")
        ' Only the first Empresas row is used; its columns act as per-account flags looked up by
        ' name in the loop below.
        BS.MoveFirst()
        myConnection.Close()

        ' Item numbers 1 to 3 are reserved for the fixed rows (supplier, VAT, non-recoverable
        ' tax), so detail rows start at 4 because the counter is incremented before use.
        Dim NRVenta As Long = 3
        Dim TotalDebe As Long = 0
        Dim TotalHaber As Long = 0

        ' The supplier credit is the only Haber amount in the entry; all later rows are debits.
        ' Example: Label25 = 1190, Label22 = 190 and one detail row of 1000 give Haber 1190
        ' against Debe 190 + 1000 = 1190, so the entry balances.
        DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "2101101", "Proveedores", FormatNumber(0, 0), FormatNumber(CInt(ComprasDelMes.Label25.Text), 0), "No")
        ' The VAT row is skipped when the VAT total is zero or negative, which leaves item number
        ' 2 unused.
        If CInt(ComprasDelMes.Label22.Text) > 0 Then
            DataGridView1.Rows.Add(Label3.Text, 2, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1103103", "Iva Crédito Fiscal", FormatNumber(CInt(ComprasDelMes.Label22.Text), 0), FormatNumber(0, 0), "No")
        End If

        ' The non-recoverable tax total starts from ComprasDelMes.Label24 and then gains each
        ' detail amount whose account flag is not 1.
        Dim TotalimpNoReciper As Integer = CInt(ComprasDelMes.Label24.Text)
        Dim row As DataGridViewRow
        For Each row In ComprasDelMes.DataGridView2.Rows
            NRVenta += 1
            ' When cell 8 is positive, the debit is cells 2 and 4 summed and the Empresas flag is
            ' not consulted.
            If row.Cells.Item(8).Value > 0 Then
                DataGridView1.Rows.Add(Label3.Text, NRVenta, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells.Item(0).Value, row.Cells.Item(1).Value, FormatNumber(CInt(row.Cells.Item(2).Value) + CInt(row.Cells.Item(4).Value), 0), FormatNumber(0, 0), row.Cells.Item(9).Value)
            Else
                ' Cell 6 holds a column name of the Empresas row; a flag value of 1 posts cell 7
                ' as its own debit line.
                If BS.Current(row.Cells.Item(6).Value.ToString) = 1 Then
                    DataGridView1.Rows.Add(Label3.Text, NRVenta, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells.Item(0).Value, row.Cells.Item(1).Value, FormatNumber(row.Cells.Item(7).Value, 0), FormatNumber(0, 0), row.Cells.Item(9).Value)
                Else
                    ' Amounts not posted on their own line are folded into the single
                    ' non-recoverable tax row, and their item number is still consumed.
                    TotalimpNoReciper += row.Cells.Item(7).Value
                End If
            End If
        Next

        ' The tax row is added after the detail rows but keeps item number 3, so item numbers do
        ' not follow grid order.
        If TotalimpNoReciper > 0 Then
            DataGridView1.Rows.Add(Label3.Text, 3, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "3202105", "Impuestos No recuperables", FormatNumber(TotalimpNoReciper, 0), FormatNumber(0, 0), "No")
        End If

        Dim myrow As DataGridViewRow

        ' Cells 6 and 7 hold FormatNumber strings, so CInt parses them back using the current
        ' culture's number format.
        For Each myrow In DataGridView1.Rows
            TotalDebe = TotalDebe + CInt(myrow.Cells(6).Value)
            TotalHaber = TotalHaber + CInt(myrow.Cells(7).Value)
        Next

        TextBox3.Text = FormatNumber(TotalDebe, 0)
        TextBox2.Text = FormatNumber(TotalHaber, 0)

        ' A mismatch leaves Button2 in its designer state and PictureBox2 hidden.
        If TotalDebe = TotalHaber Then
            Button2.Enabled = True
            PictureBox2.Visible = True
        Else

        End If

        '=============================================================================================================


    End Sub

    Private Sub VerComprasDelMes_Closed(sender As System.Object, e As System.EventArgs) Handles MyBase.Closed
        ' Disposing on close means the next use of this form gets a fresh instance, so Load runs
        ' again and rebuilds the grid.
        Me.Dispose()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click


        Dim msg As String
        Dim style As MessageBoxButtons
        Dim title As String

        ' The glosa is checked only for blank text, and the user-edited TextBox1 value is what
        ' gets saved for every row.
        If Trim(TextBox1.Text) = "" Then
            msg = "GLOSA deben tener un valor"   ' Define message.
            style = MessageBoxButtons.OK ' Define buttons.
            title = "Error De Ingreso"   ' Define title.
            MessageBox.Show(msg, title, style, MessageBoxIcon.Exclamation)
        Else
            Dim FU As Integer = 0
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' The first row whose date differs from this form's picker aborts the save before
                ' anything is written.
                If row.Cells.Item("column3").Value <> Me.DateTimePicker1.Value.ToShortDateString Then
                    FU = 1
                End If
                If FU = 1 Then
                    MessageBox.Show("Las fechas del C. diario no coinciden" + Chr(13) + "con el cuadro Fecha de Ingreso C. Diario", "Error de Fechas", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                End If
            Next

            Me.Cursor = Cursors.WaitCursor

            Dim cn As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)

            Try
                cn.Open()
                ' El asiento y las facturas se graban juntos: si algo falla, cerrar la conexión
                ' sin confirmar no deja nada grabado.
                Dim Transaccion As OleDbTransaction = cn.BeginTransaction()

                Label1.Text = "Guardando Asiento Contable......"
                ' The progress bar counts one step per inserted journal row.
                ProgressBar1.Maximum = DataGridView1.Rows.Count
                Dim ultimaVenta As Integer = 0
                Dim varCm As String
                For i As Integer = 0 To DataGridView1.Rows.Count - 1

                    ' The CM cell is stored as "1" only for the exact text "Si"; any other value,
                    ' "No" included, becomes "0".
                    If DataGridView1.Rows(i).Cells("Column9").Value.ToString = "Si" Then
                        varCm = "1"
                    Else
                        varCm = "0"
                    End If

                    Using command As New OleDbCommand()
                        With command
                            .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                            .CommandType = CommandType.Text
                            .Connection = cn
                            .Transaction = Transaccion

                            ' OleDb binds parameters by position, not by name, so these Add calls
                            ' must stay in the same order as the VALUES list. The enum passed to
                            ' AddWithValue is only an initial value and is replaced by the
                            ' assignment to Value.
                            .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column1").Value)
                            .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column2").Value)
                            ' The cell holds a short date string that is converted implicitly to
                            ' Date, then sent back as a short date string.
                            Dim xDtpValue As Date = DataGridView1.Rows(i).Cells("Column3").Value
                            .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = xDtpValue.ToShortDateString
                            .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = TextBox1.Text
                            .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column5").Value.ToString
                            .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column6").Value.ToString

                            .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column7").Value)
                            .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column8").Value)
                            .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = 0
                            .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = varCm
                            .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = "ContabilizadoCp"

                        End With
                        command.ExecuteNonQuery()
                    End Using
                    ProgressBar1.Value = i + 1
                    ' Every row carries the same voucher number from Label3, so this ends up
                    ' holding that number for the invoice update.
                    ultimaVenta = DataGridView1.Rows(i).Cells("Column1").Value
                Next

                Button2.Enabled = False

                Label1.Text = "Actualizando Facturas......"
                ProgressBar1.Maximum = ComprasDelMes.DataGridView1.Rows.Count
                ProgressBar1.Value = 0
                Dim i2 As Integer = 0
                Dim row As DataGridViewRow

                ' Hidden rows of ComprasDelMes.DataGridView1 are the purchases covered by this
                ' entry; visible rows are left untouched.
                For Each row In ComprasDelMes.DataGridView1.Rows
                    If row.Visible = False Then
                        Using command As New OleDbCommand()
                            With command
                                .CommandText = "UPDATE Compra Set Contabilizado = 'Si' , AsContableP = @AsContableP, CuentaAsignada = @CuentaAsignada WHERE Id = @Id"
                                .CommandType = CommandType.Text
                                .Connection = cn
                                .Transaction = Transaccion
                                ' Parameters are added in the same order as the placeholders in
                                ' the SQL; Id comes last, matching WHERE.
                                .Parameters.AddWithValue("@AsContableP", ultimaVenta)
                                .Parameters.AddWithValue("@CuentaAsignada", Convert.ToString(row.Cells(15).Value))
                                .Parameters.AddWithValue("@Id", row.Cells(14).Value)
                            End With
                            command.ExecuteNonQuery()
                        End Using
                    End If

                    i2 += 1
                    ProgressBar1.Value = i2
                Next
                ' Nothing is visible in the database until this commit, so a failure in either
                ' loop leaves no journal rows and no updated purchases.
                Transaccion.Commit()
                cn.Close()

                msg = "C.Diario Nº: " + Label3.Text + " Contabilizado"   ' Define message.
                style = MessageBoxButtons.OK ' Define buttons.
                title = "DorroTro"   ' Define title.
                ' Display message.
                MessageBox.Show(msg, title, style, MessageBoxIcon.Information)

                ' The old binding is removed so the label can be rebound to the fresh MAX query
                ' result.
                IngresoCD.Label3.DataBindings.Clear()

                Dim myConnection As OleDbConnection
                Dim myDataAdapter As OleDbDataAdapter
                Dim cn2 As String
                Dim DS As DataSet

                cn2 = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)
                myConnection = New OleDbConnection(cn2)
                myConnection.Open()
                myDataAdapter = New OleDbDataAdapter

                ' This runs after the commit, so the rows just inserted exist and MAX is never
                ' null here.
                myDataAdapter.SelectCommand = New OleDbCommand("Select MAX(NumCD) As NumCD From CompDiario", myConnection)
                DS = New DataSet
                DS.Tables.Add("CompDiario")
                myDataAdapter.Fill(DS.Tables("CompDiario"))

                IngresoCD.Label3.Text = ""
                IngresoCD.Label3.DataBindings.Add("Text", DS.Tables("CompDiario"), "NumCD")
                ' The next voucher number is the highest saved one plus one, for example 57
                ' becomes 58.
                IngresoCD.Label3.Text = CInt(IngresoCD.Label3.Text) + 1

                IngresoCD.TextBox1.Text = ""

                IngresoCD.Button4.Enabled = False
                IngresoCD.Button7.Enabled = False

                IngresoCD.Button2.Enabled = True
                If IngresoCD.DataGridView1.Rows.Count <> 0 Then
                    IngresoCD.DataGridView1.Rows.Clear()
                End If

                Me.Cursor = Cursors.Default

                myConnection.Close()

                ' Both forms close only after the commit; an exception raised from here on still
                ' shows the error, but the posted data stays saved.
                ComprasDelMes.Close()
                Me.Close()

                IngresoCD.DateTimePicker1.Select()
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                ' This catch also covers the post-commit refresh steps, so an error message does
                ' not by itself mean the entry was not saved.
                MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                ' release resources (even in case of exception)
                If cn.State = ConnectionState.Open Then
                    ' The posting connection is closed here only if an early exit or exception
                    ' left it open; what was not committed is undone.
                    cn.Close()
                    cn.Dispose()
                End If
            End Try

        End If


    End Sub

    Private Sub PrintPreviewDialog1_Load(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
