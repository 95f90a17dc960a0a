' Lets the user pick unpaid supplier invoices and post their payment as a two-line daily-journal
' entry. Load sets up the grid, the journal date and the default description, taking the journal
' number and available balance from the IngresoCD form, and Button1 then fills the grid from the
' Compra table. CellClick, Button2 and Button5 change which rows are checked, and each recomputes
' the selected total into Label9 (copied to Label6, Label8 and Label11) and the remaining balance
' into TextBox8. Button3 is enabled only while that balance stays positive. It writes the entry
' and marks the checked invoices paid in one transaction, then hands the next journal number and
' the new balance back to IngresoCD.
Imports System.Data.OleDb

Public Class PagoProvedores

    Private Sub PagoProvedores_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The default description is built from IngresoCD's date without zero padding, so month 3
        ' gives "Pago Proveedores del Mes 3-" followed by the year.
        TextBox1.Text = "Pago Proveedores del Mes " & Month(IngresoCD.DateTimePicker1.Value) & "-" & Year(IngresoCD.DateTimePicker1.Value)

        Try

            Me.Cursor = Cursors.WaitCursor

            DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 1

            DataGridView1.Columns(0).HeaderText = "☑"
            ' Column 0 is the checkbox column that every selection handler reads and writes as
            ' True/False, and column 7 holds the formatted amount that they sum.
            DataGridView1.Columns(0).Width = 35
            DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 2

            DataGridView1.Columns(1).HeaderText = "T.Doc."
            DataGridView1.Columns(1).Width = 50
            DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 3

            DataGridView1.Columns(2).HeaderText = "T.Venta"
            DataGridView1.Columns(2).Width = 70
            DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 4

            DataGridView1.Columns(3).HeaderText = "Rut Cliente"
            DataGridView1.Columns(3).Width = 90
            DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 5

            DataGridView1.Columns(4).HeaderText = "Razón Social"
            DataGridView1.Columns(4).Width = 395
            DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft


            '' Column 6

            DataGridView1.Columns(5).HeaderText = "Folio"
            DataGridView1.Columns(5).Width = 100
            DataGridView1.Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 7

            DataGridView1.Columns(6).HeaderText = "Fecha Doc."
            DataGridView1.Columns(6).Width = 100
            DataGridView1.Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter

            '' Column 8

            DataGridView1.Columns(7).HeaderText = "M.TOTAL"
            DataGridView1.Columns(7).Width = 100
            DataGridView1.Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            DataGridView1.RowHeadersVisible = False

            ' Sorting is turned off for every column so the row order from the query's ORDER BY
            ' stays as loaded.
            For Col As Integer = 0 To DataGridView1.ColumnCount - 1
                DataGridView1.Columns(Col).SortMode = DataGridViewColumnSortMode.NotSortable
            Next

            ''Fecha Ingreso Comprobante Diario
            ''*******************************************************
            DateTimePicker1.MinDate = CDate("01/01/" & Vprincipal.TextBox9.Text)
            ' The picker is limited to the year held in Vprincipal.TextBox9. CDate parses these
            ' strings with the current culture, so "31/12/" only reads correctly where the day
            ' comes first.
            DateTimePicker1.MaxDate = CDate("31/12/" & Vprincipal.TextBox9.Text)

            ' The journal date starts from IngresoCD's date, and Button3 later writes this
            ' picker's value to FechaCD.
            DateTimePicker1.Value = IngresoCD.DateTimePicker1.Value


            ''*******************************************************

            Label13.Text = IngresoCD.Label3.Text

            ' TextBox8 starts as IngresoCD's balance, and each selection handler overwrites it
            ' with that balance minus the selected total.
            TextBox8.Text = IngresoCD.TextBox8.Text
            ' The total labels start at zero because the handlers parse them back with CInt before
            ' adding to them.
            Label6.Text = 0
            Label8.Text = 0
            Label9.Text = 0
            Label11.Text = 0
            ''------------------------------------------------------------------------------------------------------------
            ''  Carga de Glosa Preterminada

            Dim DATOS As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Pcontabiobio3.accdb"

            ' This connection uses a fixed relative file name, while the other database calls take
            ' their path from Vprincipal.Strip2.Text.
            Dim MYCONNECTION As New OleDbConnection(DATOS)
            MYCONNECTION.Open()

            Dim SQL As OleDbDataAdapter
            SQL = New OleDbDataAdapter()

            SQL.SelectCommand = New OleDbCommand("Select * From Auto", MYCONNECTION)

            Dim DS As New DataSet
            DS.Tables.Add("Auto")

            SQL.Fill(DS.Tables("Auto"))


            For Each dr As DataRow In DS.Tables("Auto").Rows
                ' The first column of each row in the Auto table becomes an autocomplete
                ' suggestion for the description box.
                TextBox1.AutoCompleteCustomSource.Add(dr(0).ToString)
            Next

            MYCONNECTION.Close()


            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Any failure while setting up the form ends here. Only the cursor is restored, so
            ' later setup steps may not have run.
            MsgBox("ERROR COMPRAS")

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            Dim mes As String

            ' The month is taken only to name it in the empty-result message. The query itself has
            ' no date filter.
            mes = Month(IngresoCD.DateTimePicker1.Value)

            Dim MB As New BindingSource


            Dim DATOS As String


            DATOS = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text

            Dim MYCONNECTION As New OleDbConnection(DATOS)

            Dim SQL As New OleDbDataAdapter
            Dim DS As New DataSet

            ' The query selects invoices that are not document type 61, are unpaid, have already
            ' been posted, and have a positive total. Results are ordered by Fdoc ascending and
            ' then by Folio descending within the same date.
            SQL.SelectCommand = New OleDbCommand("Select * From Compra Where Tdoc <> '61' AND Pagado = 'No' AND Contabilizado = 'Si' AND Total > 0 ORDER BY Fdoc, Folio DESC", MYCONNECTION)

            DS.Tables.Add("Compra")

            SQL.Fill(DS.Tables("Compra"))

            MB.DataSource = DS.Tables("Compra")

            MB.MoveFirst()

            ' With no rows, the user is told why and the code jumps to SALIR. The steps that
            ' enable Button2 and Button5 and disable Button1 are skipped.
            If MB.Count = 0 Then

                Beep()
                Dim message, title As String
                Dim Style As MessageBoxButtons

                message = "No existen facturas para el mes de " & UCase(MonthName(mes)) & vbCr & "o las facturas NO están CONTABILIZADAS"
                title = "CVS/SII"    ' Define title.        
                Style = MessageBoxButtons.OK    ' Define buttons.    
                ' Display message.    
                MessageBox.Show(message, title, Style, MessageBoxIcon.Information)

                GoTo SALIR
            End If

            Button2.Enabled = True
            Button5.Enabled = True


            ' Ajustes para el datagridview


            ' realizado en el load del form


            For i As Integer = 1 To MB.Count


                Dim Fecha As Date
                Fecha = MB.Current("Fdoc")

                ' Nine values are passed in column order: the unchecked flag, then the fields the
                ' headers describe, then the amount formatted with no decimals, and finally Id.
                ' Cells(1), Cells(3) and Cells(5) supply the keys Button3 uses to update each
                ' invoice.
                DataGridView1.Rows.Add(False,
                MB.Current("Tdoc"),
                MB.Current("Tventa"),
                MB.Current("Rutc"),
                MB.Current("Rsocial"),
                MB.Current("Folio"),
                Fecha.ToShortDateString,
                FormatNumber(MB.Current("Total"), 0),
               MB.Current("Id"))

                MB.MoveNext()


            Next

            ' Rows are appended without clearing the grid, so Button1 is disabled to stop a second
            ' click from adding duplicate rows.
            Button1.Enabled = False

            Label10.Text = DataGridView1.Rows.Count()

SALIR:

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.ToString & "  ERROR COMPRAS")

        End Try

    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        ' ''Para seleccionar sin check
        Dim row1 As DataGridViewRow
        ' Clicking any cell of a row toggles its checkbox, so the checkbox column does not need to
        ' be hit directly.
        row1 = Me.DataGridView1.CurrentRow


        ' Header clicks (RowIndex -1) and the state with no current row are ignored.
        If DataGridView1.CurrentRow Is Nothing OrElse e.RowIndex < 0 Then

        Else
            ' sacar el check
            If row1.Cells(0).Value = True Then
                ' Unchecking any row resets Label15 to 0 and the button caption, so the next
                ' Button2 click checks all rows again instead of clearing them.
                row1.Cells(0).Value = False
                Label15.Text = 0
                Button2.Text = "🗹 Todo"
            Else
                row1.Cells(0).Value = True

            End If


            Label6.Text = 0
            Label8.Text = 0
            Label9.Text = 0
            Label11.Text = 0
            Label10.Text = 0


            ' The total and the count are rebuilt from scratch over all checked rows. Each step
            ' parses the running formatted total with CInt and adds the formatted cell value.
            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.Cells(0).Value = True Then
                    Label9.Text = FormatNumber(CInt(Label9.Text) + row.Cells(7).Value, 0)

                    Label10.Text = CInt(Label10.Text) + 1
                End If
            Next


            Label11.Text = Label9.Text
            Label6.Text = Label9.Text
            Label8.Text = Label9.Text

            ' The remaining balance is IngresoCD's balance minus the selection. For example, a
            ' balance of 200000 with 150000 selected gives 50000 here, which enables Button3. A
            ' selection of 200000 or more gives zero or less, which disables Button3 and shows the
            ' text in yellow.
            TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) - CInt(Label9.Text), 0)

            '' MOVIMIENTO************************************************
            If CInt(TextBox8.Text) > 0 Then
                Button3.Enabled = True
                TextBox8.ForeColor = Color.White
            Else
                Button3.Enabled = False
                TextBox8.ForeColor = Color.Yellow
            End If


        End If

    End Sub

    Private Sub PagoProvedores_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Me.Dispose()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' Label15 acts as the toggle flag: 0 means the next click checks every row and 1 means it
        ' clears them. The flag is set inside the loop, so it only changes when the grid has at
        ' least one row.
        If Label15.Text = 0 Then

            Button2.Text = "☐ Todo"

            For Each row As DataGridViewRow In DataGridView1.Rows
                row.Cells(0).Value = True
                Label15.Text = 1
            Next

        Else
            Button2.Text = "🗹 Todo"
            For Each row As DataGridViewRow In DataGridView1.Rows
                row.Cells(0).Value = False
                Label15.Text = 0
            Next


        End If

        Label6.Text = 0
        Label8.Text = 0
        Label9.Text = 0
        Label11.Text = 0

        ' This sum is the same as in CellClick, but Label10's count is not recalculated here.
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells(0).Value = True Then
                Label9.Text = FormatNumber(CInt(Label9.Text) + row.Cells(7).Value, 0)
            End If
        Next

        Label11.Text = Label9.Text
        Label6.Text = Label9.Text
        Label8.Text = Label9.Text

        TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) - CInt(Label9.Text), 0)


        '' MOVIMIENTO************************************************
        If CInt(TextBox8.Text) > 0 Then
            Button3.Enabled = True
            TextBox8.ForeColor = Color.White
        Else
            Button3.Enabled = False
            TextBox8.ForeColor = Color.Yellow
        End If


    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click

        Dim row2 As DataGridViewRow
        row2 = Me.DataGridView1.CurrentRow


        ' Without a current row, no rows are marked, but the totals below are still recomputed.
        If DataGridView1.CurrentRow Is Nothing Then

        Else

            ' Every row whose column 3 equals the current row's value gets checked. Rows that are
            ' already checked stay checked, because this only adds to the selection.
            For Each row1 As DataGridViewRow In DataGridView1.Rows
                If row2.Cells(3).Value = row1.Cells(3).Value Then
                    row1.Cells(0).Value = True
                End If
            Next

        End If

        Label6.Text = 0
        Label8.Text = 0
        Label9.Text = 0
        Label11.Text = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Cells(0).Value = True Then
                Label9.Text = FormatNumber(CInt(Label9.Text) + row.Cells(7).Value, 0)
            End If

        Next

        Label11.Text = Label9.Text
        Label6.Text = Label9.Text
        Label8.Text = Label9.Text

        TextBox8.Text = FormatNumber(CInt(IngresoCD.TextBox8.Text) - CInt(Label9.Text), 0)


        '' MOVIMIENTO************************************************
        If CInt(TextBox8.Text) > 0 Then
            Button3.Enabled = True
            TextBox8.ForeColor = Color.White
        Else
            Button3.Enabled = False
            TextBox8.ForeColor = Color.Yellow
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim Titulo_ As String

        Dim Style_ As MessageBoxButtons

        Titulo_ = "Error De Ingreso"    ' Define title.        
        Style_ = MessageBoxButtons.OK    ' Define buttons.    


        ' The description is required because it is written as Glosa on both journal lines.
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("GLOSA deben tener un valor", Titulo_, Style_, MessageBoxIcon.Exclamation)

        Else


            ''AUTOCOMPLETAR GLOSA DEL COMPROBANTE DIARIO ASIENTO CABECERA


            ''*******************************************************

            Dim Dato As String

            Dato = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text

            Dim Cnn As New OleDbConnection(Dato)
            Try
                Cnn.Open()
                ' El asiento y las facturas se graban juntos: si algo falla, cerrar la conexión
                ' sin confirmar no deja nada grabado.
                Dim Transaccion As OleDbTransaction = Cnn.BeginTransaction()


                ' The first line is the Caja credit: Haber gets the selected total from Label9,
                ' and Debe is 0.
                Using com = New OleDbCommand()
                    With com
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = Cnn
                        .Transaction = Transaccion


                        ' OleDb binds parameters by position, not by name, so these must be added
                        ' in the same order as the placeholders in the INSERT. The OleDbType
                        ' argument is only an initial value that the Value assignment replaces.
                        .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(Label13.Text)
                        .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = 1
                        .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = DateTimePicker1.Value.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = "1101101"
                        .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = "Caja"
                        .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = 0
                        .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = CInt(Label9.Text)
                        .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = "PagoProve"

                    End With
                    com.ExecuteNonQuery()
                End Using

                ' The second line is the Proveedores debit for the same amount, taken from
                ' Label11. Because every handler copies Label9 into Label11, both lines balance.
                Using com1 = New OleDbCommand()
                    With com1
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = Cnn
                        .Transaction = Transaccion


                        .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(Label13.Text)
                        .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = 2
                        .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = DateTimePicker1.Value.ToShortDateString
                        .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = TextBox1.Text
                        .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = "2101101"
                        .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = "Proveedores"
                        .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = CInt(Label11.Text)
                        .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = 0
                        .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = "PagoProve"

                    End With
                    com1.ExecuteNonQuery()
                End Using



                Label12.Text = "Actualizando Facturas......"
                Label10.Text = DataGridView1.Rows.Count()
                ' The bar's maximum is the total row count, but it only advances for checked rows,
                ' so it can stop short of full.
                ProgressBar1.Maximum = CInt(Label10.Text)
                ProgressBar1.Value = 0
                Dim Contador_ As Integer = 0


                ' Only checked rows are updated. Each one is found by document type, Rutc and
                ' folio, which are matched as strings.
                For Each row As DataGridViewRow In DataGridView1.Rows
                    If row.Cells(0).Value = True Then


                        Using com2 = New OleDbCommand()

                            With com2

                                ' AsContableF stores this journal number (Label13) on each paid
                                ' invoice. The parameters are again added in placeholder order:
                                ' AsContableF, Tdoc, Rutc, Folio.
                                .CommandText = "UPDATE Compra Set Pagado = 'Si' , AsContableF = @AsContableF WHERE Tdoc = @Tdoc AND Rutc = @Rutc AND Folio = @Folio"

                                .CommandType = CommandType.Text
                                .Connection = Cnn
                                .Transaction = Transaccion

                                .Parameters.AddWithValue("@AsContableF", CInt(Label13.Text))
                                .Parameters.AddWithValue("@Tdoc", Convert.ToString(row.Cells(1).Value))
                                .Parameters.AddWithValue("@Rutc", Convert.ToString(row.Cells(3).Value))
                                .Parameters.AddWithValue("@Folio", Convert.ToString(row.Cells(5).Value))

                            End With
                            com2.ExecuteNonQuery()

                        End Using

                        Contador_ = Contador_ + 1

                        ProgressBar1.Value = Contador_

                    End If

                Next


                ' The two journal lines and all invoice updates become permanent only here.
                ' Everything after this point runs on already committed data, so a later exception
                ' still leaves the payment recorded.
                Transaccion.Commit()
                Cnn.Close()

                '' Fin actualizar


                Dim Mensaje, Titulo As String
                Dim Style As MessageBoxButtons

                Mensaje = "C.Diario Nº: " & Label13.Text & " Contabilizado"    ' Define message.    
                Titulo = "DorroTro"    ' Define title.        
                Style = MessageBoxButtons.OK    ' Define buttons.    
                ' Display message.    
                MessageBox.Show(Mensaje, Titulo, Style, MessageBoxIcon.Information)


                ' The old binding on IngresoCD.Label3 is removed so the new one below can be added
                ' without a duplicate-binding error.
                IngresoCD.Label3.DataBindings.Clear()

                Dim DATOS As String

                DATOS = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
                Dim MYCONNECTION As New OleDbConnection(DATOS)
                Dim SQL As OleDbDataAdapter
                MYCONNECTION.Open()
                SQL = New OleDbDataAdapter()
                ' The next journal number is read back as the current maximum plus one. For
                ' example, a maximum NumCD of 57 leaves 58 in IngresoCD.Label3.
                SQL.SelectCommand = New OleDbCommand("Select MAX(NumCD) As NumCD From CompDiario", MYCONNECTION)
                Dim DS As New DataSet
                DS.Tables.Add("CompDiario")
                SQL.Fill(DS.Tables("CompDiario"))


                IngresoCD.Label3.Text = ""
                IngresoCD.Label3.DataBindings.Add("Text", DS.Tables("CompDiario"), "NumCD")
                IngresoCD.Label3.Text = CInt(IngresoCD.Label3.Text) + 1

                ' The balance remaining after this payment becomes IngresoCD's new balance.
                IngresoCD.TextBox8.Text = TextBox8.Text

                IngresoCD.TextBox1.Text = ""
                IngresoCD.Button4.Enabled = False
                IngresoCD.Button7.Enabled = False
                IngresoCD.Button2.Enabled = True

                ' IngresoCD's grid is emptied so the next entry there starts blank.
                If IngresoCD.DataGridView1.Rows.Count <> 0 Then
                    IngresoCD.DataGridView1.Rows.Clear()
                End If

                Me.Cursor = Cursors.Default

                MYCONNECTION.Close()

                ' Closing the form raises the Closed handler, which disposes it. Focus then
                ' returns to IngresoCD's date picker.
                Close()
                IngresoCD.DateTimePicker1.Select()

                Me.Cursor = Cursors.Default


            Catch ex As Exception
                Me.Cursor = Cursors.Default
                ' Errors from opening the connection, the inserts, the updates or the follow-up
                ' reload all end here, shown only as the exception message.
                MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Finally

                Me.Cursor = Cursors.Default

                ' cerramos la conexión con la base de datos
                If Cnn.State = ConnectionState.Open Then
                    Cnn.Close()
                    Cnn.Dispose()


                End If

            End Try


        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


End Class
