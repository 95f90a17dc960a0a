' Builds a sales journal entry from totals and rows held on the ImportarValoresVenta form, shows
' it in DataGridView1 for checking, and writes it to an Access database. The Load handler reads
' IngresoCD and ImportarValoresVenta directly, so both forms are loaded when this one opens. Load
' fills the grid, sums both columns, and enables Button1 only when debits equal credits. Button1
' inserts every grid row into CompDiario and marks the hidden invoice rows in Ventas under one
' transaction. It then resets IngresoCD for the next entry number, taken as MAX(NumCD) plus one.
Imports System.Data.OleDb
Public Class IngresoPorVentas

    Dim Con2 As String
    Dim MiConexion2 As OleDbConnection
    Dim TablaEmpresas As OleDbDataAdapter
    Dim TablaAuto As OleDbDataAdapter
    Dim DataAuto As DataSet

    Private Sub IngresoPorVentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Month and year are joined without padding, so month 3 gives "3-" followed by the year.
        TextBox1.Text = "Ventas del Mes " & Month(IngresoCD.DateTimePicker1.Value) & "-" & Year(IngresoCD.DateTimePicker1.Value)
        ' The entry number comes from IngresoCD and becomes column 0 of every row, so all lines
        ' share one NumCD.
        Label3.Text = IngresoCD.Label3.Text
        DateTimePicker1.Value = IngresoCD.DateTimePicker1.Value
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

        ' Turning sorting off keeps the rows in the order they were added, which keeps the item
        ' numbers in sequence.
        For i = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' Items 1 and 2 are reserved for the Clientes and IVA lines, so imported lines start at
        ' item 3. When the IVA line is skipped, the numbering jumps from 1 to 3.
        Dim cont As Integer = 2
        Dim sumadebe As Integer = 0
        Dim sumahaber As Integer = 0

        ' The Clientes line always goes in Debe and takes the total from
        ' ImportarValoresVenta.Label4.
        DataGridView1.Rows.Add(Label3.Text, 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "1102101", "Clientes", FormatNumber(CType(ImportarValoresVenta.Label4.Text, Integer), 0), FormatNumber(0, 0))

        ' The IVA line is added only when the tax in ImportarValoresVenta.Label3 is above zero,
        ' and it goes in Haber.
        If CType(ImportarValoresVenta.Label3.Text, Integer) > 0 Then
            DataGridView1.Rows.Add(Label3.Text, 2, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, "2101303", "Iva Débito Fiscal", FormatNumber(0, 0), FormatNumber(CType(ImportarValoresVenta.Label3.Text, Integer), 0))
        End If

        For Each row As DataGridViewRow In ImportarValoresVenta.DataGridView2.Rows
            cont = cont + 1
            ' Cells 2 and 3 swap places depending on the sign of cell 3. With cells 2/3 = 0/800,
            ' Debe gets 0 and Haber gets 800. With 800/0, Debe gets cell 3 (0) and Haber gets cell
            ' 2 (800). Cells 4 and 5 go to the columns after Haber.
            If CType(row.Cells(3).Value, Integer) > 0 Then
                DataGridView1.Rows.Add(Label3.Text, cont, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(row.Cells(2).Value, 0), FormatNumber(row.Cells(3).Value, 0),
                                       FormatNumber(row.Cells(4).Value, 0), FormatNumber(row.Cells(5).Value, 0))
            Else
                DataGridView1.Rows.Add(Label3.Text, cont, DateTimePicker1.Value.ToShortDateString, TextBox1.Text, row.Cells(0).Value, row.Cells(1).Value, FormatNumber(row.Cells(3).Value, 0), FormatNumber(row.Cells(2).Value, 0),
                                       FormatNumber(row.Cells(4).Value, 0), FormatNumber(row.Cells(5).Value, 0))
            End If
        Next

        ' Totals are read back from the displayed, formatted cells, so they include the Clientes
        ' and IVA lines. Example: Clientes 11900 Debe, IVA 1900 Haber and a sales line of 10000
        ' Haber give 11900 on each side.
        For Each row As DataGridViewRow In DataGridView1.Rows
            sumadebe = sumadebe + CType(row.Cells(6).Value, Integer)
            sumahaber = sumahaber + CType(row.Cells(7).Value, Integer)
        Next

        TextBox4.Text = FormatNumber(sumadebe, 0)
        TextBox2.Text = FormatNumber(sumahaber, 0)

        ' When the totals differ, nothing changes here, so Button1 stays in the state it had
        ' before.
        If sumadebe = sumahaber Then
            Button1.Enabled = True
            PictureBox3.Visible = True
        Else
        End If

    End Sub


    ''' <summary>
    ''' Disposing on close means this instance is not reused, and the next opening runs Load again.
    ''' </summary>
    Private Sub IngresoPorVentas_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed

        Me.Dispose()


    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Valida As Integer
        Dim Titulo As String
        Dim Botones As MessageBoxButtons
        Titulo = "Error De Ingreso"
        Botones = MessageBoxButtons.OK
        ' An empty or blank glosa stops the save before any database work.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("GLOSA deben tener un valor", Titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Datos Validados
        'Datos Validados
        Valida = 0
        ' The first row whose Column3 differs from the picker's short date shows the message and
        ' leaves before the connection is opened. Load writes the picker date into every row, so a
        ' mismatch only appears if a cell or the picker changed afterwards.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells("column3").Value <> DateTimePicker1.Value.ToShortDateString Then
                Valida = 1
            End If

            If Valida = 1 Then
                Dim Mensaje As String = "Las fechas del C. diario no coinciden" & vbCr & "con el cuadro Fecha de Ingreso C. Diario"
                Dim Titulo2 As String = "Error de Fechas"
                Dim Botones2 As MessageBoxButtons = MessageBoxButtons.OK
                MessageBox.Show(Mensaje, Titulo2, Botones2, MessageBoxIcon.Asterisk)
                Exit Sub
            End If

        Next

        Me.Cursor = Cursors.WaitCursor
        Dim Connection8 As OleDbConnection
        ' The database file path is read from Vprincipal.Strip2.Text.
        Connection8 = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)
        Try
            Connection8.Open()
            ' El asiento y las facturas se graban juntos: si algo falla, cerrar la conexión sin
            ' confirmar no deja nada grabado.
            Dim Transaccion As OleDbTransaction = Connection8.BeginTransaction()
            Label1.Text = "Guardando Asiento Contable......"
            ProgressBar1.Maximum = DataGridView1.Rows.Count
            Dim Final2, Final3 As Integer
            Final2 = 0
            For i = 0 To DataGridView1.Rows.Count - 1
                Using comand As OleDbCommand = New OleDbCommand()
                    With comand
                        ' OleDb binds parameters by position, not by name, so the parameters added
                        ' below must stay in the same order as the column list. Each AddWithValue
                        ' passes an OleDbType as a temporary value that .Value then replaces.
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = Connection8
                        .Transaction = Transaccion

                        .Parameters.AddWithValue("@NumCD", OleDb.OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column1").Value) ' COMPROBANTE DIARIO POR CADA ASIENTO 
                        .Parameters.AddWithValue("@NumAS", OleDb.OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column2").Value) ' REGISTRO DE CADA CUENTA LOS 2 ASIENTOS
                        Dim Fecha As Date = CDate(DataGridView1.Rows(i).Cells("Column3").Value)
                        ' The date is sent as its short-date string, not as a Date value.
                        .Parameters.AddWithValue("@FechaCD", OleDb.OleDbType.Date).Value = Fecha.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDb.OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDb.OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column5").Value.ToString      ' CODIGO CUENTA 
                        .Parameters.AddWithValue("@DesCuenta", OleDb.OleDbType.VarChar).Value = DataGridView1.Rows(i).Cells("Column6").Value.ToString ' ES EL TEXTO DEL DETALLE QUE SE DEBE REGISTRAR EN CADA CUENTA
                        .Parameters.AddWithValue("@Debe", OleDb.OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column7").Value) ' ES EL DEBE
                        .Parameters.AddWithValue("@Haber", OleDb.OleDbType.Integer).Value = CInt(DataGridView1.Rows(i).Cells("Column8").Value) ' AQUI ES EL HABER
                        .Parameters.AddWithValue("@Apertura", OleDb.OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDb.OleDbType.VarChar).Value = 0
                        ' The Origen tag marks these rows as coming from the sales posting.
                        .Parameters.AddWithValue("@Origen", OleDb.OleDbType.VarChar).Value = "ContabilizadoVt"
                    End With
                    'Ejecutamos la sentencia
                    comand.ExecuteNonQuery()
                End Using
                ProgressBar1.Value = i + 1
                ' After the loop, Final2 holds Column1 of the last row. Since every row carries
                ' the same entry number, this is the NumCD written into Ventas.AsContableP.
                Final2 = DataGridView1.Rows(i).Cells("Column1").Value
            Next
            ' Disabling the button after the inserts blocks a second click from posting the same
            ' entry twice.
            Button1.Enabled = False

            Label1.Text = "Actualizando Facturas......"
            ProgressBar1.Maximum = ImportarValoresVenta.DataGridView1.Rows.Count
            ProgressBar1.Value = 0
            Final3 = 0
            For Each row As DataGridViewRow In ImportarValoresVenta.DataGridView1.Rows
                ' Only hidden rows of ImportarValoresVenta.DataGridView1 are marked as posted;
                ' visible rows are counted for progress but left untouched.
                If Not row.Visible Then
                    'Creamos la instruccion o comando a la base de datos
                    Using comando8 As OleDbCommand = New OleDbCommand()
                        'used the with statement to fill the parameters
                        With comando8
                            .CommandText = "UPDATE Ventas Set Contabilizado = 'Si' , AsContableP = ?, CuentaAsignada = ? WHERE Id = ?"
                            .Parameters.AddWithValue("@AsContableP", Final2)
                            ' Appending "" turns a Nothing cell into an empty string. Cell 12 is
                            ' the assigned account and cell 11 is the Ventas Id used in the WHERE
                            ' clause.
                            .Parameters.AddWithValue("@CuentaAsignada", row.Cells(12).Value & "")
                            .Parameters.AddWithValue("@Id", row.Cells(11).Value)

                            .CommandType = CommandType.Text
                            .Connection = Connection8
                            .Transaction = Transaccion
                        End With
                        'Ejecutamos la sentencia
                        comando8.ExecuteNonQuery()
                    End Using
                End If
                Final3 = Final3 + 1
                ProgressBar1.Value = Final3
            Next
            ' Both the journal inserts and the invoice updates become permanent here together.
            Transaccion.Commit()
            Connection8.Close()

            Dim Mensaje8 As String = "C.Diario Nº: " & Label3.Text & " Contabilizado"
            Dim Titulo8 As String = "DorroTro"
            Dim Botones8 As MessageBoxButtons = MessageBoxButtons.OK
            MessageBox.Show(Mensaje8, Titulo8, Botones8, MessageBoxIcon.Asterisk)
            ' The old Text binding is cleared first, because a second binding on the same property
            ' raises an error.
            IngresoCD.Label3.DataBindings.Clear()
            Dim Con32 As String
            Dim MiConexion32 As OleDbConnection
            Con32 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion32 = New OleDbConnection(Con32)
            MiConexion32.Open()
            Dim TablaV32 As OleDb.OleDbDataAdapter = New OleDbDataAdapter
            TablaV32.SelectCommand = New OleDbCommand("Select MAX(NumCD) As NumCD From CompDiario", MiConexion32)
            Dim DataV32 As DataSet = New DataSet()
            DataV32.Tables.Add("CompDiario")
            TablaV32.Fill(DataV32.Tables("CompDiario"))
            IngresoCD.Label3.Text = ""
            ' Binding loads MAX(NumCD) into the label, and the next line adds one. For example, a
            ' maximum of 57 leaves 58 ready for the next entry.
            IngresoCD.Label3.DataBindings.Add("Text", DataV32.Tables("CompDiario"), "NumCD")
            IngresoCD.Label3.Text = CType(IngresoCD.Label3.Text, Integer) + 1
            IngresoCD.TextBox1.Text = ""
            ' IngresoCD is reset for a new entry: its glosa and grid are cleared, Button4 and
            ' Button7 are disabled, and Button2 is enabled.
            IngresoCD.Button4.Enabled = False
            IngresoCD.Button7.Enabled = False
            IngresoCD.Button2.Enabled = True

            If IngresoCD.DataGridView1.Rows.Count <> 0 Then
                IngresoCD.DataGridView1.Rows.Clear()
            End If
            MiConexion32.Close()
            ' The import form and this form are closed, and focus returns to IngresoCD's date
            ' picker.
            ImportarValoresVenta.Close()
            Me.Close()
            IngresoCD.DateTimePicker1.Select()
            Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Any error before the commit only shows its message here; the Finally block then
            ' closes the open connection.
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Finally
            Me.Cursor = Cursors.Default
            ' On success Connection8 was already closed after the commit. This only closes it,
            ' undoing what was not committed, when an exception left it open.
            If Connection8.State = ConnectionState.Open Then
                Connection8.Close()
                Connection8.Dispose()
            End If
        End Try
    End Sub


End Class
