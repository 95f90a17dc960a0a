' Builds a general balance sheet in DataGridView1 for the chosen period. For each account with
' journal entries, it sums debits and credits, works out the debit or credit balance, and places
' that balance under asset, liability, loss or profit by the first digit of the account code. The
' period runs from 1 January of the year typed on the main form to the last day of the month
' picked in ComboBox1, and each change of that month rebuilds the grid. Subtotals, a balancing
' result row and grand totals close the grid. The filled grid feeds two outputs: printing, which
' pages through it 60 rows at a time using class-level counters that survive between PrintPage
' calls, and an export that copies it cell by cell into a new Excel sheet.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.Strings

Public Class BalanceGeneral
    ''' <summary>
    ''' Serves only the distinct-account query in CriterioFecha. Its connection string is set in
    ''' BalanceGeneral_Load, which must run before the first rebuild.
    ''' </summary>
    Private conexion1 As New OleDbConnection
    ''' <summary>
    ''' CriterioFecha declares a local Data2 of its own, so this field is not the one it fills.
    ''' </summary>
    Private Data2 As System.Data.DataSet

    ''' <summary>
    ''' Rebuilds the grid from scratch. One query lists the accounts moved in the period. Then, for
    ''' each account, a second query fetches its rows, whose debits and credits are summed and
    ''' classified. Running grand totals feed the three summary rows added after the loop.
    ''' </summary>
    Private Sub CriterioFecha()
        Me.Cursor = Cursors.WaitCursor
        If conexion1.State = ConnectionState.Closed Then
            conexion1.Open()
        End If
        ' Clearing first keeps lines from a previously chosen month out of the new result.
        If DataGridView1.Rows.Count <> 0 Then
            DataGridView1.Rows.Clear()
        End If
        Dim Adaptador1 As New OleDbDataAdapter
        Dim Data2 As New DataSet
        Dim BindingSource1 As New BindingSource
        Dim SQL As String
        ' TextBox9 must hold a numeric year; DateSerial fails on any other text. The range always
        ' starts on 1 January of the year in TextBox9, so every figure is cumulative up to the
        ' chosen month, not that month alone.
        Dim Desde As Date = DateSerial(Vprincipal.TextBox9.Text, 1, 1)
        ' Hasta is the last day of the month chosen in ComboBox1; see UltimoDia.
        Dim Hasta As Date = UltimoDia()
        ' DISTINCT yields one row per account code, so each account gets exactly one grid line.
        ' Ordering by code keeps the grid, the printout and the export in account order.
        SQL = "Select  DISTINCT CodCuenta From CompDiario Where (FechaCD BETWEEN ? And ?) Order By CodCuenta"
        Adaptador1 = New OleDbDataAdapter(SQL, conexion1)
        ' OleDb binds ? placeholders by position, not by name, so the parameters must be added in
        ' the order Desde, then Hasta.
        Adaptador1.SelectCommand.Parameters.Add("@Desde", OleDbType.Date).Value = Desde
        Adaptador1.SelectCommand.Parameters.Add("@Hasta", OleDbType.Date).Value = Hasta
        Data2.Tables.Add("CompDiario1")
        Adaptador1.Fill(Data2.Tables.Item("CompDiario1"))

        BindingSource1.DataSource = Data2.Tables.Item("CompDiario1")

        Dim Conexion As String
        '--- Declaración Conexion ---
        Dim Cn As OleDbConnection
        Dim Cmd As OleDbDataAdapter
        Dim DtSet As DataSet
        Dim BindingSource As New BindingSource
        '----- Condiciones ----
        Dim CtaAct As String
        Dim SaldoDebe As Long = 0
        Dim SaldoHaber As Long = 0
        Dim SaldoDeudor As Long = 0
        Dim SaldoAcreedor As Long = 0
        Dim Activo As Long = 0
        Dim Pasivo As Long = 0
        Dim Perdida As Long = 0
        Dim Ganancia As Long = 0

        '------- Conexión --------
        Conexion = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
        ' A second connection for the per-account queries. It is not opened here because
        ' OleDbDataAdapter.Fill opens a closed connection and closes it again after each fill.
        Cn = New OleDbConnection(Conexion)
        Cmd = New OleDbDataAdapter
        DtSet = New DataSet

        Dim Act As Integer = 0
        Dim Fila As Integer = 0

        Dim GTDebe As Long = 0
        Dim GTHaber As Long = 0
        Dim GTdeudor As Long = 0
        Dim GTAcreedor As Long = 0
        Dim GTActivo As Long = 0
        Dim GTPasivo As Long = 0
        Dim GTPerdida As Long = 0
        Dim GTGanancia As Long = 0

        BindingSource1.MoveFirst()
        ' With no accounts, the print and export buttons are disabled. The loop below is then
        ' skipped, but the summary rows are still added, all showing zero.
        If BindingSource1.Count <> 0 Then
            ' The label text comes from parsing a day-01 date string with CDate, so the month and
            ' year text must parse under the current culture's date order.
            Label6.Text = UCase(Format(CDate("01" + "/" + ComboBox1.Text + "/" + Vprincipal.TextBox9.Text), "MMMM")) + "/" + Vprincipal.TextBox9.Text
            Button1.Enabled = True
            Button2.Enabled = True
        Else
            Button1.Enabled = False
            Button2.Enabled = False
            Label6.Text = "Sin Datos"
        End If
        ProgressBar1.Maximum = BindingSource1.Count
        Do Until Act = BindingSource1.Count
            CtaAct = BindingSource1.Current("CodCuenta")

            ' A new command on each pass gets an empty parameter collection, so exactly three
            ' positional parameters are bound: code, Desde, Hasta.
            Cmd.SelectCommand = New OleDb.OleDbCommand("Select * From CompDiario Where CodCuenta = ? And FechaCD BETWEEN ? And ? Order By CodCuenta ASC", Cn)
            Cmd.SelectCommand.Parameters.AddWithValue("@CodCuenta", CtaAct)
            Cmd.SelectCommand.Parameters.Add("@Desde", OleDbType.Date).Value = Desde
            Cmd.SelectCommand.Parameters.Add("@Hasta", OleDbType.Date).Value = Hasta
            DtSet = New DataSet()
            DtSet.Tables.Add("CompDiario")
            Cmd.Fill(DtSet.Tables("CompDiario"))

            BindingSource.DataSource = DtSet.Tables("CompDiario")
            '----- Buscar Debe y Haber ---
            BindingSource.MoveFirst()
            Fila = 0
            ' Walks every row of the current account. The sums build up in Long variables that are
            ' reset to zero after the account's grid line is written.
            Do Until Fila = BindingSource.Count
                SaldoDebe = SaldoDebe + BindingSource.Current("Debe")
                SaldoHaber = SaldoHaber + BindingSource.Current("Haber")
                BindingSource.MoveNext()
                Fila = Fila + 1
            Loop
            Dim SaldoDe, SaldoDh As Long
            ' Only one of the two can stay positive. With Debe 900 and Haber 400, SaldoDe is 500
            ' and SaldoDh is clipped from -500 to 0; equal sums give 0 in both.
            SaldoDe = SaldoDebe - SaldoHaber
            SaldoDh = SaldoHaber - SaldoDebe
            If SaldoDe <= 0 Then
                SaldoDe = 0
            End If
            If SaldoDh <= 0 Then
                SaldoDh = 0
            End If
            Dim ActivoD, PasivoH, PerdidasP, GananciasG As Long

            ' After the summing loop the BindingSource stays on the account's last row, so Current
            ' still gives this account's code and name. The first digit picks the column: 1 puts
            ' the debit balance under Activo, 2 the credit balance under Pasivo, 3 the debit
            ' balance under Pérdida, 4 the credit balance under Ganancia. Any other digit leaves
            ' all four at zero.
            If Mid(BindingSource.Current("CodCuenta"), 1, 1) = "1" Then
                ActivoD = SaldoDe
            Else
                ActivoD = 0
            End If
            If Mid(BindingSource.Current("CodCuenta"), 1, 1) = "2" Then
                PasivoH = SaldoDh
            Else
                PasivoH = 0
            End If
            If Mid(BindingSource.Current("CodCuenta"), 1, 1) = "3" Then
                PerdidasP = SaldoDe
            Else
                PerdidasP = 0
            End If
            If Mid(BindingSource.Current("CodCuenta"), 1, 1) = "4" Then
                GananciasG = SaldoDh
            Else
                GananciasG = 0
            End If
            ' Account 3501101 starts with 3, which alone would drop a credit balance from the
            ' result columns. Here a debit balance goes under Pérdida and a credit balance under
            ' Ganancia, and a zero balance keeps both at 0.
            If BindingSource.Current("CodCuenta") = "3501101" Then
                If SaldoDe > 0 Then
                    PerdidasP = SaldoDe
                    GananciasG = 0
                End If
                If SaldoDh > 0 Then
                    PerdidasP = 0
                    GananciasG = SaldoDh
                End If
            End If

            ' Cell order follows the columns set up in BalanceGeneral_Load. FormatNumber with 0
            ' decimals turns the sums into grouped text, which the Excel export parses back with
            ' CLng.
            DataGridView1.Rows.Add(Act + 1, BindingSource.Current("CodCuenta"), BindingSource.Current("DesCuenta"), FormatNumber(SaldoDebe, 0), FormatNumber(SaldoHaber, 0), FormatNumber(SaldoDe, 0), FormatNumber(SaldoDh, 0), FormatNumber(ActivoD, 0), FormatNumber(PasivoH, 0), FormatNumber(PerdidasP, 0), FormatNumber(GananciasG, 0))

            ' Grand totals add each account's figures after its line is written.
            Act = Act + 1
            GTDebe = GTDebe + SaldoDebe
            GTHaber = GTHaber + SaldoHaber
            GTdeudor = GTdeudor + SaldoDe
            GTAcreedor = GTAcreedor + SaldoDh
            GTActivo = GTActivo + ActivoD
            GTPasivo = GTPasivo + PasivoH
            GTPerdida = GTPerdida + PerdidasP
            GTGanancia = GTGanancia + GananciasG

            SaldoDebe = 0
            SaldoHaber = 0
            BindingSource1.MoveNext()
            ProgressBar1.Value = Act

        Loop

        ' A blank spacer row comes first, then the column totals. The print routine draws a rule
        ' above the row whose name cell reads "Sub - Totales", so that text must stay exactly as
        ' it is.
        DataGridView1.Rows.Add("", "", "", "", "", "", "", "", "", "", "")
        DataGridView1.Rows.Add("", "", "Sub - Totales", FormatNumber(GTDebe, 0), FormatNumber(GTHaber, 0), FormatNumber(GTdeudor, 0), FormatNumber(GTAcreedor, 0), FormatNumber(GTActivo, 0), FormatNumber(GTPasivo, 0), FormatNumber(GTPerdida, 0), FormatNumber(GTGanancia, 0))
        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Gray
        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White

        Dim xPerdidas As Long = 0
        Dim xAcreedor As Long = 0
        Dim xGanancias As Long = 0
        Dim xDeudor As Long = 0

        ' The result row balances the Activo and Pasivo columns. With Activo 500 and Pasivo 300,
        ' xAcreedor is 200 and goes under Pasivo, so both show 500 in the TOTALES row. If Pasivo
        ' is larger or the two are equal, the gap (possibly 0) goes under Activo as xPerdidas.
        If GTActivo > GTPasivo Then
            xAcreedor = GTActivo - GTPasivo
            xPerdidas = 0
        Else
            xPerdidas = GTPasivo - GTActivo
            xAcreedor = 0
        End If

        ' The same balancing applies to the result columns. With Ganancia 400 and Pérdida 100,
        ' xDeudor is 300 and goes under Pérdida, which brings both totals to 400.
        If GTGanancia > GTPerdida Then
            xDeudor = GTGanancia - GTPerdida
            xGanancias = 0
        Else
            xGanancias = GTPerdida - GTGanancia
            xDeudor = 0
        End If
        ' The debit, credit and balance columns get 0 here, so the TOTALES row repeats the
        ' subtotals for them.
        DataGridView1.Rows.Add("", "", "Pérdidas/Ganancias", "0", "0", "0", "0", FormatNumber(xPerdidas, 0), FormatNumber(xAcreedor, 0), FormatNumber(xDeudor, 0), FormatNumber(xGanancias, 0))
        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Gray
        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White
        DataGridView1.Rows.Add("", "", "T O T A L E S", FormatNumber(GTDebe, 0), FormatNumber(GTHaber, 0), FormatNumber(GTdeudor, 0), FormatNumber(GTAcreedor, 0), FormatNumber(xPerdidas + GTActivo, 0), FormatNumber(xAcreedor + GTPasivo, 0), FormatNumber(xDeudor + GTPerdida, 0), FormatNumber(xGanancias + GTGanancia, 0))

        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Gray
        DataGridView1.Rows(DataGridView1.Rows.Count - 1).DefaultCellStyle.ForeColor = Color.White

        ' Closes the connection only if it is open, so the next call's open check starts from a
        ' closed state.
        If conexion1.State = ConnectionState.Open Then
            conexion1.Close()
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)
        CriterioFecha()
    End Sub
    Private Sub BalanceGeneral_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label1.Text = HayCM()

        ' Order matters here. The connection string must be set before ComboBox1.SelectedIndex is
        ' assigned at the end, because that assignment raises SelectedIndexChanged and runs the
        ' first query.
        conexion1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        ' DESACTIVA LA CABECERA DE FILAS
        DataGridView1.RowHeadersVisible = False
        ' CABECERA DE COLUMNAS 
        DataGridView1.Columns(0).HeaderText = "Nº"
        DataGridView1.Columns(0).Width = 35
        DataGridView1.Columns(1).HeaderText = "Cuenta"
        DataGridView1.Columns(1).Width = 65
        DataGridView1.Columns(2).HeaderText = "Nombre Cuenta"
        DataGridView1.Columns(2).Width = 220
        DataGridView1.Columns(3).HeaderText = "Débito"
        DataGridView1.Columns(3).Width = 87
        DataGridView1.Columns(4).HeaderText = "Crédito"
        DataGridView1.Columns(4).Width = 87
        DataGridView1.Columns(5).HeaderText = "Deudor"
        DataGridView1.Columns(5).Width = 87
        DataGridView1.Columns(6).HeaderText = "Acreedor"
        DataGridView1.Columns(6).Width = 87
        DataGridView1.Columns(7).HeaderText = "Activo"
        DataGridView1.Columns(7).Width = 87
        DataGridView1.Columns(8).HeaderText = "Pasivo"
        DataGridView1.Columns(8).Width = 87
        DataGridView1.Columns(9).HeaderText = "Pérdida"
        DataGridView1.Columns(9).Width = 87
        DataGridView1.Columns(10).HeaderText = "Ganáncia"
        DataGridView1.Columns(10).Width = 87

        ' SIN QUE SE PUEDAN ORDENAR POR COLUMNAS
        For I As Integer = 0 To DataGridView1.ColumnCount - 1 Step 1
            DataGridView1.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
        Next I
        ' Selecting the first item triggers ComboBox1_SelectedIndexChanged, which fills the grid.
        ' The combo's item texts must be month numbers, since UltimoDia and the print title use
        ' them as numbers.
        ComboBox1.SelectedIndex = 0

    End Sub
    Private Sub BalanceGeneral_Closed(ByVal sender As Object, e As System.EventArgs) Handles Me.Closed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Shows the printer dialog and opens the preview only on OK. The preview is maximized, at 100%
    ''' zoom, starting from the first page.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
        PrintPreviewDialog1.PrintPreviewControl.StartPage = 0
        Dim result As DialogResult = PrintDialog1.ShowDialog()

        If (result = DialogResult.OK) Then
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' DateSerial with day 0 rolls back to the last day of the previous month. Month 2 gives
    ''' DateSerial(year, 3, 0), the last day of February, leap years included. December gives month
    ''' 13, which DateSerial carries into January of the next year, so day 0 is 31 December.
    ''' ComboBox1.Text + 1 is numeric addition, so the text must be a number.
    ''' </summary>
    Private Function UltimoDia() As Date
        Dim ultimo As Date
        ultimo = DateSerial(Vprincipal.TextBox9.Text, ComboBox1.Text + 1, 0)
        Return ultimo
    End Function
    ''' <summary>
    ''' Paging state kept between PrintPage calls. Hoja counts pages. paso counts rows drawn on the
    ''' current page and starts at 60 so the first call draws the header. Fila is the next grid row
    ''' to print. All three are reset once the last row is drawn.
    ''' </summary>
    Dim Hoja As Integer = 1
    Dim paso As Integer = 60
    Dim Fila As Integer = 0

    ''' <summary>
    ''' Each call draws one page, starting from the row in Fila. Rows are 13 units apart starting at
    ''' y 210, so the 60th row on a page sits at y 977.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        'Datagridview
        Dim x As Integer = DataGridView1.Rows.Count - 1
        Dim CF As New StringFormat With {.Alignment = StringAlignment.Center}
        Dim DF As New StringFormat With {.Alignment = StringAlignment.Far}
        Dim IF1 As New StringFormat With {.Alignment = StringAlignment.Near}
        Dim myPen As Pen = New Pen(Drawing.Color.Black, 1)
        Dim Pag As Font = New Font("Arial", 7, FontStyle.Regular)
        Dim Letras As New SolidBrush(Color.Black)
        Dim Renglon As Integer = 210
        ' MonthName needs the combo text to be a month number from 1 to 12.
        Dim Titulo As String = UCase(MonthName(ComboBox1.Text)) + " " + Vprincipal.TextBox9.Text

        Do Until Fila > x
            ' paso is 60 only at the top of a page, so the title and column headings are drawn
            ' once per page.
            If paso = 60 Then
                e.Graphics.DrawString("BALANCE GENERAL", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 150, CF)
                e.Graphics.DrawString(Titulo, New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 167, CF)
                e.Graphics.DrawLine(myPen, 39, 185, 811, 185)
                e.Graphics.DrawString("Nº", Pag, Letras, 51, 190, CF)
                e.Graphics.DrawString("Cuenta", Pag, Letras, 85, 190, CF)
                e.Graphics.DrawString("Nombre Cuenta", Pag, Letras, 200, 190, CF)
                e.Graphics.DrawString("Débito", Pag, Letras, 330, 190, CF)
                e.Graphics.DrawString("Crédito", Pag, Letras, 400, 190, CF)
                e.Graphics.DrawString("Deudor", Pag, Letras, 463, 190, CF)
                e.Graphics.DrawString("Acreedor", Pag, Letras, 520, 190, CF)
                e.Graphics.DrawString("Activo", Pag, Letras, 594, 190, CF)
                e.Graphics.DrawString("Pasivo", Pag, Letras, 667, 190, CF)
                e.Graphics.DrawString("Pérdida", Pag, Letras, 721, 190, CF)
                e.Graphics.DrawString("Ganancias", Pag, Letras, 785, 190, CF)
                e.Graphics.DrawLine(myPen, 39, 205, 811, 205)

                Hoja = Hoja + 1
                paso = 0
            End If

            ' The rule above the subtotal row separates it from the account lines; it relies on
            ' the exact "Sub - Totales" text.
            If DataGridView1.Rows(Fila).Cells("Column3").Value.ToString = "Sub - Totales" Then
                e.Graphics.DrawLine(myPen, 39, Renglon - 5, 811, Renglon - 5)
            End If

            ' Cells are looked up by the column names Column1 to Column11, which must match the
            ' grid's columns. Far alignment makes x the right edge of each number, so the amounts
            ' line up on their last digit.
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column1").Value, Pag, Letras, 61, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column2").Value, Pag, Letras, 65, Renglon, IF1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column3").Value, Pag, Letras, 115, Renglon, IF1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column4").Value, Pag, Letras, 355, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column5").Value, Pag, Letras, 420, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column6").Value, Pag, Letras, 485, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column7").Value, Pag, Letras, 550, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column8").Value, Pag, Letras, 615, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column9").Value, Pag, Letras, 680, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column10").Value, Pag, Letras, 745, Renglon, DF)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column11").Value, Pag, Letras, 810, Renglon, DF)

            Renglon = Renglon + 13
            paso = paso + 1
            Fila = Fila + 1
            ' A new page starts after every 60 rows, but only when rows remain. With exactly 60
            ' rows, everything fits on one page.
            If paso = 60 And DataGridView1.Rows.Count > 60 And Fila <= x Then
                e.Graphics.DrawLine(myPen, 39, Renglon + 5, 811, Renglon + 5)
                Renglon = 210
                e.HasMorePages = True
                Return
            Else
                e.HasMorePages = False
            End If
        Loop
        ' Resetting the counters lets the next print or preview start again from row 0 with a
        ' header. Without the reset, a second run would find Fila past the last row and draw an
        ' empty page.
        e.Graphics.DrawLine(myPen, 39, Renglon + 5, 811, Renglon + 5)
        Hoja = 1
        paso = 60
        Fila = 0
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

        DataGridView1.Rows.Add(DataGridView1.RowCount + 1, "", "", "", "", "", "", "", "", "", "")

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        CriterioFecha()

    End Sub

    ''' <summary>
    ''' Starts Excel through COM interop, writes the headers in sheet row 1 and every grid cell
    ''' below them, then makes Excel visible so the sheet stays open there. Any exception restores
    ''' the cursor and shows its message.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim oEx As New Microsoft.Office.Interop.Excel.Application
            Dim oLibro As Microsoft.Office.Interop.Excel.Workbook
            Dim oHoja As Microsoft.Office.Interop.Excel.Worksheet
            Dim cantFilas As Integer
            Dim cantColumnas As Integer

            oLibro = oEx.Workbooks.Add
            oHoja = oLibro.Worksheets.Add

            cantColumnas = DataGridView1.ColumnCount
            cantFilas = DataGridView1.RowCount

            'exporta los demas raws 
            ProgressBar1.Maximum = DataGridView1.RowCount
            oHoja.Cells(1, 1) = "Nº"
            oHoja.Cells(1, 2) = "Cuenta"
            oHoja.Cells(1, 3) = "Nombre Cuenta"
            oHoja.Cells(1, 4) = "Débito"
            oHoja.Cells(1, 5) = "Crédito"
            oHoja.Cells(1, 6) = "Deudor"
            oHoja.Cells(1, 7) = "Acreedor"
            oHoja.Cells(1, 8) = "Activo"
            oHoja.Cells(1, 9) = "Pasivo"
            oHoja.Cells(1, 10) = "Pérdida"
            oHoja.Cells(1, 11) = "Ganáncia"
            For i = 0 To cantFilas - 1
                For u = 0 To cantColumnas - 1
                    ' Columns 3 to 10 hold the amounts. Non-empty ones are written as numbers
                    ' rather than text, while the blank spacer row's cells are written as empty
                    ' text.
                    If u = 3 Or u = 4 Or u = 5 Or u = 6 Or u = 7 Or u = 8 Or u = 9 Or u = 10 Then
                        If DataGridView1.Rows(i).Cells(u).Value <> "" Then
                            ' CLng, as the sums are Long. Row i + 2 leaves sheet row 1 for the
                            ' headers.
                            oHoja.Cells(i + 2, u + 1) = CLng(DataGridView1.Rows(i).Cells(u).Value)
                        Else
                            oHoja.Cells(i + 2, u + 1) = DataGridView1.Rows(i).Cells(u).Value
                        End If
                    Else
                        oHoja.Cells(i + 2, u + 1) = DataGridView1.Rows(i).Cells(u).Value
                    End If
                    ' The bar's maximum is the row count, so it advances once per grid row and
                    ' ends full.
                    ProgressBar1.Value = i + 1
                Next
            Next
            oHoja.Rows(1).Font.Bold = 1
            oHoja.Rows(1).HorizontalAlignment = 3

            oHoja.Columns.AutoFit()
            ' Excel is only shown, never closed here; the workbook stays open for the user.
            oEx.Application.Visible = True
            oHoja = Nothing
            oLibro = Nothing
            oEx = Nothing
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error al exportar a Excel")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the BalancePDF form modally.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        BalancePDF.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        DataGridView1.Rows.Add(DataGridView1.Rows(Fila).Cells("Column1").Value.ToString + 1, "CodCuenta", "DesCuenta", "14.274.024", "6.252.021", "5.365.025", "520.362", "7.458.294", "122.365", "25.369", "25.369.258")
    End Sub

    Private Sub PrintPreviewDialog1_Load(sender As Object, e As EventArgs) Handles PrintPreviewDialog1.Load

    End Sub
End Class
