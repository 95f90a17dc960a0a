' Builds, for review, the journal entry for a credit note prepared in the NotadeCredito form, then
' posts it to the CompDiario table. On load it reads the note's total, tax amounts and detail grid
' from NotadeCredito, and the journal number and date from IngresoCD. From these it fills
' DataGridView1 with debit and credit rows, and it enables Button2 when the two totals match.
' Saving checks the gloss and the row dates first. It then inserts every grid row and marks the
' rows of NotadeCredito.DataGridView1 as posted, all in one transaction on the database whose path
' is in Vprincipal.Strip2.Text. After the commit it computes the next journal number for
' IngresoCD, resets that form and closes all three forms.
Imports System.Data.OleDb

Public Class VerACNcredito

    ''' <summary>
    ''' TextBox1, Label3 and DateTimePicker1 are set first because every row added below copies them
    ''' into the number, date and gloss columns. For example, note 45 in month 3 gives the gloss
    ''' "Nota Crédito Nº 45 3-" followed by the four-digit year.
    ''' </summary>
    Private Sub VerACNcredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = "Nota Crédito Nº " + NotadeCredito.TextBox1.Text + " " + CStr(Month(IngresoCD.DateTimePicker1.Value)) + "-" + CStr(Year(IngresoCD.DateTimePicker1.Value))
        Label3.Text = IngresoCD.Label3.Text
        DateTimePicker1.Value = IngresoCD.DateTimePicker1.Value

        ' Columns 0 to 8 must already exist in the designer, in the same order as the arguments of
        ' every Rows.Add call below: number, item, date, gloss, account code, account name, debit,
        ' credit and CM.
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.RowHeadersVisible = False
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

        ' Button2 reads the columns by name, Column1 to Column9 for indexes 0 to 8, so Column8 is
        ' the HABER column.
        DataGridView1.Columns("Column8").DefaultCellStyle.Format = "C"
        ' Sorting is turned off so that the rows keep the order in which they are built, and later
        ' inserted, by item.
        For I = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' The RadioButton1 entry uses Proveedores. The RadioButton2 block below mirrors it with
        ' Clientes and the debit and credit sides swapped. The two If blocks are independent, so
        ' if neither button is checked the grid stays empty.
        If NotadeCredito.RadioButton1.Checked = True Then

            ' _Asiento is incremented before each use, so detail rows are numbered from 4 even
            ' when the optional rows 2 and 3 are skipped.
            Dim _Asiento As Long = 3
            Dim _MontoDebe As Long = 0
            Dim _MontoHaber As Long = 0

            ' The NotadeCredito label texts must hold integers. Otherwise CInt raises an
            ' exception, and nothing in this handler catches it.
            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "2101101", "Proveedores", FormatNumber(CInt(NotadeCredito.Label22.Text), 0), FormatNumber(0, 0), "No")
            ' A tax row is added only when its amount is above zero. A zero amount produces no
            ' row.
            If CInt(NotadeCredito.Label19.Text) > 0 Then
                DataGridView1.Rows.Add(Label3.Text, 2, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1103103", "Iva Crédito Fiscal", FormatNumber(0, 0), FormatNumber(CInt(NotadeCredito.Label19.Text), 0), "No")
            End If
            If CInt(NotadeCredito.Label21.Text) > 0 Then
                DataGridView1.Rows.Add(Label3.Text, 3, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "3202105", "Impuestos No recuperables", FormatNumber(0, 0), FormatNumber(CInt(NotadeCredito.Label21.Text), 0), "No")
            End If
            For Each row As DataGridViewRow In NotadeCredito.DataGridView4.Rows
                _Asiento = _Asiento + 1
                ' When cell 8 is above zero, the credit is cell 2 plus cell 4. Otherwise cell 7 is
                ' used as it stands. Cell 9 carries the CM value that Button2 turns into 1 or 0.
                If row.Cells(8).Value > 0 Then
                    DataGridView1.Rows.Add(Label3.Text, _Asiento, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(0, 0), FormatNumber(CInt(row.Cells(2).Value) + CInt(row.Cells(4).Value), 0), row.Cells(9).Value)
                Else
                    DataGridView1.Rows.Add(Label3.Text, _Asiento, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(0, 0), FormatNumber(row.Cells(7).Value, 0), row.Cells(9).Value)
                End If
            Next
            ' The Caja debit and the closing Proveedores credit both carry the note total, so they
            ' cancel out. Balance therefore rests on the first row's total matching the tax and
            ' detail credits. Example: a total of 119, tax 19 and one detail of 100 give debits
            ' 119+119=238 and credits 19+100+119=238.
            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1101101", "Caja", FormatNumber(CInt(NotadeCredito.Label22.Text), 0), FormatNumber(0, 0), "No")

            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "2101101", "Proveedores", FormatNumber(0, 0), FormatNumber(CInt(NotadeCredito.Label22.Text), 0), "No")

            ' The totals are summed over every grid row by converting the formatted cell texts
            ' back with CInt.
            For Each row As DataGridViewRow In DataGridView1.Rows
                _MontoDebe = _MontoDebe + CInt(row.Cells(6).Value)
                _MontoHaber = _MontoHaber + CInt(row.Cells(7).Value)
            Next
            TextBox3.Text = FormatNumber(_MontoDebe, 0)
            TextBox2.Text = FormatNumber(_MontoHaber, 0)
            ' There is no Else branch, so an unbalanced entry leaves Button2 and PictureBox2 in
            ' whatever state the designer gave them.
            If _MontoDebe = _MontoHaber Then
                Button2.Enabled = True
                PictureBox2.Visible = True
            End If
        End If


        If NotadeCredito.RadioButton2.Checked = True Then
            Dim _Asiento As Long = 3
            Dim _MontoDebe As Long = 0
            Dim _MontoHaber As Long = 0
            ' This is the same layout as the first branch, with Clientes credited by the total and
            ' the Iva Débito Fiscal and non-recoverable tax rows on the debit side.
            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1102101", "Clientes", FormatNumber(0, 0), FormatNumber(CInt(NotadeCredito.Label22.Text), 0), "No")
            If CInt(NotadeCredito.Label19.Text) > 0 Then
                DataGridView1.Rows.Add(Label3.Text, 2, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "2101303", "Iva Débito Fiscal", FormatNumber(CInt(NotadeCredito.Label19.Text), 0), FormatNumber(0, 0), "No")
            End If
            If CInt(NotadeCredito.Label21.Text) > 0 Then
                DataGridView1.Rows.Add(Label3.Text, 3, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "3202105", "Impuestos No recuperables", FormatNumber(CInt(NotadeCredito.Label21.Text), 0), FormatNumber(0, 0), "No")
            End If
            ' The detail rows are numbered and valued exactly as in the first branch, but the
            ' amount goes to the debit column.
            For Each row As DataGridViewRow In NotadeCredito.DataGridView4.Rows
                _Asiento = _Asiento + 1
                If row.Cells(8).Value > 0 Then
                    DataGridView1.Rows.Add(Label3.Text, _Asiento, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(CInt(row.Cells(2).Value) + CInt(row.Cells(4).Value), 0), FormatNumber(0, 0), row.Cells(9).Value)
                Else
                    DataGridView1.Rows.Add(Label3.Text, _Asiento, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(row.Cells(7).Value, 0), FormatNumber(0, 0), row.Cells(9).Value)
                End If
            Next
            ' The Caja credit and the Clientes debit both carry the total, so they offset each
            ' other, just as the pair in the first branch does.
            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1101101", "Caja", FormatNumber(0, 0), FormatNumber(CInt(NotadeCredito.Label22.Text), 0), "No")

            DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1102101", "Clientes", FormatNumber(CInt(NotadeCredito.Label22.Text), 0), FormatNumber(0, 0), "No")

            For Each row As DataGridViewRow In DataGridView1.Rows
                _MontoDebe = _MontoDebe + CInt(row.Cells(6).Value)
                _MontoHaber = _MontoHaber + CInt(row.Cells(7).Value)
            Next
            TextBox3.Text = FormatNumber(_MontoDebe, 0)
            TextBox2.Text = FormatNumber(_MontoHaber, 0)
            If _MontoDebe = _MontoHaber Then
                Button2.Enabled = True
                PictureBox2.Visible = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Disposing on close means that the next use of the default form instance starts with an empty
    ''' grid instead of adding to the old rows.
    ''' </summary>
    Private Sub VerACNcredito_Closed(sender As System.Object, e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim _Title As String = "Error De Ingreso"
        Dim _Style As MessageBoxButtons = MessageBoxButtons.OK
        ' Trim makes a gloss made only of spaces count as empty.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("GLOSA deben tener un valor", _Title, _Style, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim _Fecha As Integer = 0
        ' The check compares each row's date text with the picker's short date string. The first
        ' row that differs shows the message and stops the save before any connection is opened.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells("column3").Value <> DateTimePicker1.Value.ToShortDateString Then _Fecha = 1
            If _Fecha = 1 Then
                Dim _Message1 As String = "Las fechas del C. diario no coinciden" & vbCr & "con el cuadro Fecha de Ingreso C. Diario"
                Dim _Title1 As String = "Error de Fechas"
                Dim _Style1 As MessageBoxButtons = MessageBoxButtons.OK
                MessageBox.Show(_Message1, _Title1, _Style1, MessageBoxIcon.Information)
                Exit Sub
            End If
        Next
        Me.Cursor = Cursors.WaitCursor
        ' The ACE OLE DB provider opens the database file whose path is shown in
        ' Vprincipal.Strip2.Text.
        Dim cnn As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)
        Try
            cnn.Open()
            ' El asiento y las notas se graban juntos: si algo falla, cerrar la conexión sin
            ' confirmar no deja nada grabado.
            Dim Transaccion As OleDbTransaction = cnn.BeginTransaction()
            Label1.Text = "Guardando Asiento Contable......"
            ProgressBar1.Maximum = DataGridView1.Rows.Count
            Dim _NumComp As Integer = 0
            For i = 0 To DataGridView1.Rows.Count - 1
                Dim _Cm As String
                ' Only the exact text "Si" stores 1. "No" or any other value stores 0.
                If DataGridView1.Rows(i).Cells("Column9").Value.ToString = "Si" Then
                    _Cm = "1"
                Else
                    _Cm = "0"
                End If
                Using command = New OleDbCommand
                    With command
                        ' OLE DB binds parameters by position and ignores their names, so the
                        ' AddWithValue calls must follow the order of the column list.
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = cnn
                        .Transaction = Transaccion
                        .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column1").Value)
                        .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column2").Value)
                        Dim _Fechas As Date = CDate(DataGridView1.Rows(i).Cells("Column3").Value)
                        ' The date is passed as its short date string, in the same culture as the
                        ' check made above.
                        .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = _Fechas.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column5").Value.ToString
                        .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column6").Value.ToString
                        .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column7").Value)
                        .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column8").Value)
                        ' Every row is stored with Apertura 0 and Origen "NotaCreditoCp".
                        .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = _Cm
                        .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = "NotaCreditoCp"
                    End With
                    command.ExecuteNonQuery() 'ADO.NET Sentencia Sql LifeCycle
                End Using
                ProgressBar1.Value = i + 1
                ' After the loop, _NumComp holds the last row's Column1. Every row carries Label3,
                ' so this is the journal number. It stays 0 if the grid has no rows.
                _NumComp = CInt(DataGridView1.Rows(i).Cells("Column1").Value)
            Next

            ' Disabling Button2 here keeps the same entry from being posted twice from this form.
            Button2.Enabled = False
            Label1.Text = "Actualizando Facturas......"
            ProgressBar1.Maximum = NotadeCredito.DataGridView1.Rows.Count
            ProgressBar1.Value = 0
            Dim _Item As Integer = 0
            For Each row As DataGridViewRow In NotadeCredito.DataGridView1.Rows
                Using command = New OleDbCommand
                    With command
                        ' A table name cannot be a parameter, so it is taken from
                        ' NotadeCredito.Label23.Text. That table must have the Contabilizado,
                        ' Pagado, AsContableP, AsContableF and Id columns.
                        .CommandText = "UPDATE " + NotadeCredito.Label23.Text + " Set Contabilizado = 'Si', Pagado =  'Si', AsContableP = @AsContableP, AsContableF = @AsContableF WHERE Id = @Id"
                        .CommandType = CommandType.Text
                        .Connection = cnn
                        .Transaction = Transaccion
                        .Parameters.AddWithValue("@AsContableP", _NumComp)
                        .Parameters.AddWithValue("@AsContableF", _NumComp)
                        ' Cell 14 of each NotadeCredito row supplies the Id, added last to match
                        ' the last placeholder.
                        .Parameters.AddWithValue("@Id", row.Cells(14).Value)
                    End With
                    command.ExecuteNonQuery() 'ADO.NET Sentencia Sql LifeCycle
                End Using
                _Item = _Item + 1
                ProgressBar1.Value = _Item
            Next
            ' The commit runs only after both loops have finished. An exception in either loop
            ' jumps to Catch without it.
            Transaccion.Commit()
            cnn.Close()
            Dim _Message2 As String = "C.Diario Nº: " + Label3.Text + " Contabilizado"
            Dim _Title2 As String = "DorroTro"
            Dim _Style2 As MessageBoxButtons = MessageBoxButtons.OK
            MessageBox.Show(_Message2, _Title2, _Style2, MessageBoxIcon.Information)

            ' Existing bindings are cleared first, because adding a second "Text" binding to the
            ' same label raises an exception.
            IngresoCD.Label3.DataBindings.Clear()
            Dim connection As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
            Dim dbconn As New OleDbConnection(connection)
            dbconn.Open()
            Dim da As OleDbDataAdapter = New OleDbDataAdapter
            da.SelectCommand = New OleDbCommand("Select MAX(NumCD) As NumCD From CompDiario", dbconn)
            Dim ds As DataSet = New DataSet
            ds.Tables.Add("CompDiario")
            da.Fill(ds.Tables("CompDiario"))
            With IngresoCD
                .Label3.Text = ""
                .Label3.DataBindings.Add("Text", ds.Tables("CompDiario"), "NumCD")
                ' The binding puts the highest stored NumCD in the label, and the next line
                ' replaces it with that value plus one. For example, a maximum of 57 makes the
                ' next journal number 58.
                .Label3.Text = CStr(CInt(.Label3.Text) + 1)
            End With

            ' IngresoCD is reset for a new entry: its gloss and grid are cleared and only its
            ' Button2 is left enabled.
            IngresoCD.TextBox1.Text = ""
            IngresoCD.Button4.Enabled = False
            IngresoCD.Button7.Enabled = False
            IngresoCD.Button2.Enabled = True
            If IngresoCD.DataGridView1.Rows.Count <> 0 Then
                IngresoCD.DataGridView1.Rows.Clear()
            End If
            Me.Cursor = Cursors.Default

            dbconn.Close()
            ' The NotadeCredito form, IngresoCD and this form are all closed once the posting
            ' succeeds.
            NotadeCredito.Close()
            IngresoCD.Close()
            Me.Close()
            IngresoCD.DateTimePicker1.Select()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The exception text is shown as it is. Any failure before the commit leaves both the
            ' inserts and the updates uncommitted.
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
            ' Only the posting connection is closed here, undoing what was not committed. dbconn
            ' is closed on the success path above.
            If cnn.State = ConnectionState.Open Then
                cnn.Close()
                cnn.Dispose()
            End If
        End Try

    End Sub
End Class
