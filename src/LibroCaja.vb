' Builds a monthly cash book for one ledger account. Choosing a month in ComboBox1 runs
' CriterioLM, which reads that month's CompDiario entries for account 1101101 from the database
' file named in Vprincipal.Strip2. It fills DataGridView1 with each entry and a running balance,
' then adds rows for partial sums, previous balance, month balance and accumulated balance. The
' grid then feeds both outputs: Button1 prints it page by page through PrintDocument1, and Button2
' copies it cell by cell into a new Excel worksheet. Printing keeps its page position in form
' fields between PrintPage calls and resets them after the last page.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Excel = Microsoft.Office.Interop.Excel

Public Class LibroCaja
    '
    '===OBJETOS DE CONEXION 
    Private conexion1 As New OleDbConnection

    Private RecorreLM As New BindingSource

    Private DataLM As DataSet

    ''' <summary>
    ''' Page state for PrintDocument1_PrintPage, kept between its calls. Hoja is the next page
    ''' number, paso is the number of rows already on the current page (60 forces headings before
    ''' the next row), and Fila is the next grid row to print.
    ''' </summary>
    Private Hoja As Integer = 1
    Private paso As Integer = 60
    Private Fila As Integer = 0

    ''' <summary>
    ''' Day 0 of the following month is the last day of the chosen month. For example, month 2 of
    ''' 2024 gives 29/02/2024, and month 12 gives 31/12 because DateSerial rolls month 13 into the
    ''' next year.
    ''' </summary>
    Private Function UltimoDia() As Date
        Dim Fecha As Date = DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(ComboBox1.Text) + 1, 0)
        Return Fecha
    End Function

    Private Function UltimoDiaA() As Date
        ' Day 0 of the chosen month gives the last day of the previous month, e.g. month 3 of
        ' 2024 gives 29/02/2024.
        Dim Fecha As Date = DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(ComboBox1.Text), 0)
        Return Fecha
    End Function

    '=== PARA EL LIBRO MAYOR 
    Private Sub CriterioLM()
        ' Rebuilds the whole report for the month in ComboBox1 and the year in
        ' Vprincipal.TextBox9. Any failure, such as month or year text that is not numeric, ends
        ' in a message box with the cursor restored.
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The grid is cleared first so that a change of month replaces the previous report
            ' instead of adding to it.
            If DataGridView1.Rows.Count <> 0 Then
                DataGridView1.Rows.Clear()
            End If
            DataGridView1.Refresh()
            Dim Adaptador As New OleDbDataAdapter
            Dim Data As New DataSet
            ' Inicio is 1 January of the chosen year and starts the range used for the previous
            ' balance.
            Dim Inicio As Date = DateSerial(Vprincipal.TextBox9.Text, 1, 1)
            Dim Final As Date = UltimoDia()
            Dim FinalA As Date = UltimoDiaA()
            Dim Ejer As String = Vprincipal.TextBox1.Text
            Dim conn As String
            conn = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
            Dim conexion As New OleDbConnection(conn)
            Dim ConexionA As New OleDbConnection(conn)
            Dim Campos As New OleDbDataAdapter
            Dim Mostrar As New DataSet
            Dim Tabla As New BindingSource
            Dim AdaptadorC As New OleDbDataAdapter
            Dim DataCajaA As New DataSet
            Dim TablaCajaA As New BindingSource
            '
            Dim TotalDebeA As Long = 0
            Dim TotalDebeM As Long = 0
            Dim TotalHaberA As Long = 0
            Dim TotalHaberM As Long = 0
            Dim SumaHaber As Long = 0
            Dim SumaDebe As Long = 0
            Dim IDmayor As String
            Dim I As Integer = 0

            Dim Mesno As String = ComboBox1.Text
            Dim Ano As String = Vprincipal.TextBox9.Text
            ' Only entries posted to this account code are listed, and the SALDO ANTERIOR row is
            ' labelled with the same code.
            IDmayor = "1101101"
            '
            '  Alimantando nombre de las cuentas
            '
            Campos.SelectCommand = New OleDbCommand("SELECT * FROM CompDiario WHERE Month(FechaCD) = ? AND YEAR(FechaCD) = ? AND CodCuenta ='" & IDmayor & "' ORDER BY NumCD ASC", conexion)
            ' OLE DB parameters are matched by position, not by name, so they must be added in the
            ' order of the ? markers: month first, then year.
            Campos.SelectCommand.Parameters.AddWithValue("@Mes", CInt(Mesno))
            Campos.SelectCommand.Parameters.AddWithValue("@Ano", CInt(Ano))
            Mostrar = New DataSet
            Mostrar.Tables.Add("CompDiario")
            Campos.Fill(Mostrar.Tables.Item("CompDiario"))
            Tabla.DataSource = Mostrar.Tables.Item("CompDiario")
            Tabla.MoveFirst()
            ' With no entries in the month the grid stays empty and no summary row, not even the
            ' previous balance, is added.
            If Tabla.Count <> 0 Then
                Label6.Text = UCase(Format(CDate("01" & "/" & Mesno & "/" & Ano), "MMMM")) + "/" & Ano
                Label7.Text = " LIBRO CAJA " & UCase(Format(CDate("01" & "/" & Mesno & "/" & Ano), "MMMM") & " " & Ano)
                I = 0
                TotalDebeM = 0
                TotalHaberM = 0
                ProgressBar1.Maximum = Tabla.Count
                Dim Saldo As Long = 0
                ' Saldo1 is the current entry's Debe minus Haber, and Saldo is the running total
                ' of the entries before it. For example, entries 100/0 then 0/30 show a Debe-Haber
                ' of 100 then -30 and a running Saldo of 100 then 70.
                Dim Saldo1 As Long = Tabla.Current("Debe") - Tabla.Current("Haber")
                While (I < Tabla.Count)

                    Dim Fecha1 As Date = Tabla.Current("FechaCD")
                    DataGridView1.Rows.Add(Tabla.Current("CodCuenta"), _
                        Tabla.Current("DesCuenta"), _
                        Fecha1.ToShortDateString, _
                        Tabla.Current("NumCD"), _
                        Tabla.Current("Glosa"), _
                        FormatNumber(Tabla.Current("Debe"), 0), _
                        FormatNumber(Tabla.Current("Haber"), 0), _
                        FormatNumber(Saldo1, 0), _
                        FormatNumber(Saldo1 + Saldo, 0))
                    Saldo = Saldo1 + Saldo

                    ' Column10 is the Debe-Haber cell, so an entry whose net is negative is shown
                    ' in red.
                    If (Tabla.Current("Debe") - Tabla.Current("Haber")) < 0 Then
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                    End If

                    TotalDebeM = TotalDebeM + Tabla.Current("Debe")
                    TotalHaberM = TotalHaberM + Tabla.Current("Haber")

                    I += 1
                    ProgressBar1.Value = I
                    ' At the last row MoveNext leaves the BindingSource on that row, so reading
                    ' Current afterwards does not fail. The value read there is not shown.
                    Tabla.MoveNext()
                    Saldo1 = Tabla.Current("Debe") - Tabla.Current("Haber")
                End While
                ' Only eight values are given, so the Saldo column of each summary row stays empty
                ' and the month's net goes in the Debe-Haber column.
                DataGridView1.Rows.Add("", _
                    "", _
                    "", _
                    "", _
                    "                   Sumas Parciales", _
                    FormatNumber(TotalDebeM, 0), _
                  FormatNumber(TotalHaberM, 0), _
                   FormatNumber(TotalDebeM - TotalHaberM, 0))
                '
                If (TotalDebeM - TotalHaberM) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                '
                '   Fila En blanco
                '
                DataGridView1.Rows.Add("", "", "", "", "", "", "", "")
                '
                ' Rescatando saldo anterior mientras
                '
                If ComboBox1.Text <> "1" Then
                    ' January has no earlier months in the year, so its previous balance stays
                    ' zero. For other months this sums every entry of the account from 1 January
                    ' to the last day of the month before; for example, April 2024 covers
                    ' 01/01/2024 to 31/03/2024.
                    AdaptadorC.SelectCommand = New OleDbCommand("Select * From CompDiario Where CodCuenta ='" & IDmayor & "' And FechaCD BETWEEN #" & Inicio & "# And #" & FinalA & "# Order By CodCuenta ASC", ConexionA)
                    DataCajaA = New DataSet
                    DataCajaA.Tables.Add("CompDiario")
                    AdaptadorC.Fill(DataCajaA.Tables.Item("CompDiario"))
                    TablaCajaA.DataSource = DataCajaA.Tables.Item("CompDiario")
                    TablaCajaA.MoveFirst()
                    I = 0
                    While I < TablaCajaA.Count
                        TotalDebeA = TotalDebeA + TablaCajaA.Current("Debe")
                        TotalHaberA = TotalHaberA + TablaCajaA.Current("Haber")
                        I += 1
                        TablaCajaA.MoveNext()
                    End While
                Else
                    TotalDebeA = 0
                    TotalHaberA = 0
                End If
                ' The previous-balance row shows the totals of all earlier months of the year and
                ' their net.
                DataGridView1.Rows.Add("1101101", _
                    "Caja", _
                    "", _
                    "", _
                    "                    SALDO ANTERIOR", _
                    FormatNumber(TotalDebeA, 0), _
                    FormatNumber(TotalHaberA, 0), _
                    FormatNumber(TotalDebeA - TotalHaberA, 0))
                If (TotalDebeA - TotalHaberA) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                '
                DataGridView1.Rows.Add("", _
                    "", _
                    "", _
                    "", _
                    "                    SALDO DEL MES", _
                    FormatNumber(TotalDebeM, 0), _
                    FormatNumber(TotalHaberM, 0), _
                    FormatNumber(TotalDebeM - TotalHaberM, 0))
                If (TotalDebeM - TotalHaberM) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If

                ' The accumulated row adds the previous and month figures. For example, a previous
                ' net of 500 and a month net of -70 give 430, which stays black.
                DataGridView1.Rows.Add("", _
                    "", _
                    "", _
                    "", _
                    "                    SALDO ACUMULADO", _
                    FormatNumber(TotalDebeA + TotalDebeM, 0), _
                    FormatNumber(TotalHaberA + TotalHaberM, 0), _
                    FormatNumber((TotalDebeA - TotalHaberA) + (TotalDebeM - TotalHaberM), 0))
                If ((TotalDebeA - TotalHaberA) + (TotalDebeM - TotalHaberM)) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                '
                TotalDebeM = 0
                TotalHaberM = 0
                SumaDebe = SumaDebe + 1

                RecorreLM.MoveNext()
                TotalDebeA = 0
                TotalHaberA = 0
                '
                If conexion1.State = ConnectionState.Open Then
                    conexion1.Close()
                End If

                ' In this branch the grid always has rows by now. Button2 is also switched by the
                ' result of TipoLic.
                If DataGridView1.RowCount <> 0 Then
                    Button1.Enabled = True
                    If TipoLic() = "14357" Then
                        Button2.Enabled = False
                    Else
                        Button2.Enabled = True
                    End If
                Else
                    Button1.Enabled = False
                    Button2.Enabled = False
                End If
                Me.Cursor = Cursors.Default
            Else
                Label6.Text = "Sin Datos"
                Label7.Text = " LIBRO CAJA SIN DATOS PARA EL MES DE " & UCase(Format(CDate("01" & "/" & Mesno & "/" & Ano), "MMMM") & " " & Ano)
                Me.Cursor = Cursors.Default
                Button1.Enabled = False
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the connection string, the headings and widths of the nine grid columns, and then the
    ''' first month.
    ''' </summary>
    Private Sub LibroCaja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label7.Text = "SELECIONE PERIODO"
        conexion1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text

        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.RowHeadersVisible = False
        DataGridView1.Columns(0).HeaderText = "Cod.CC"
        DataGridView1.Columns(0).Width = 70
        DataGridView1.Columns(1).HeaderText = "Cuenta"
        DataGridView1.Columns(1).Width = 125
        DataGridView1.Columns(2).HeaderText = "Fecha"
        DataGridView1.Columns(2).Width = 75
        DataGridView1.Columns(3).HeaderText = "CD"
        DataGridView1.Columns(3).Width = 58
        DataGridView1.Columns(4).HeaderText = "Glosa Movimiento"
        DataGridView1.Columns(4).Width = 250
        DataGridView1.Columns(5).HeaderText = "Debe"
        DataGridView1.Columns(5).Width = 95
        DataGridView1.Columns(6).HeaderText = "Haber"
        DataGridView1.Columns(6).Width = 95
        DataGridView1.Columns(7).HeaderText = "Debe-Haber"
        DataGridView1.Columns(7).Width = 95
        DataGridView1.Columns(8).HeaderText = "Saldo"
        DataGridView1.Columns(8).Width = 95
        ' Sorting is turned off because a re-sort would break the entry order the running balance
        ' follows and scatter the summary rows.
        For I As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' When the index changes from no selection, setting it raises SelectedIndexChanged, which
        ' runs CriterioLM, so the form opens with the first month's report.
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub LibroCaja_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Disposes the form once it is closed, which frees its controls and components.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The print dialog comes first, and the preview opens only on OK. The pages are drawn by
    ''' PrintDocument1_PrintPage.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        Dim resul As DialogResult = PrintDialog1.ShowDialog
        If resul = Windows.Forms.DialogResult.OK Then
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' This is the index of the last grid row. Summary and blank rows are printed like entries.
        Dim TotalReg As Integer = DataGridView1.Rows.Count - 1
        Dim sf As New StringFormat
        Dim sf1 As New StringFormat
        sf.Alignment = StringAlignment.Center
        sf1.Alignment = StringAlignment.Far
        Dim sf2 As New StringFormat
        sf2.Alignment = StringAlignment.Near
        Dim LPen As New Pen(Color.Black, 1)
        Dim MFont As New Font("Arial", 7, FontStyle.Regular)
        Dim SbBlack As New SolidBrush(Color.Black)
        Dim Hojast As Integer
        '
        Hojast = Math.Ceiling((DataGridView1.Rows.Count / 60))
        Dim Alinear As Integer = 210
        Dim TextoDelaH As String = UCase(MonthName(ComboBox1.Text)) + " " + Vprincipal.TextBox9.Text
        Dim Empresa As String = TipoLic()

        While Fila <= TotalReg
            ' A paso of 60 means a new page. The page number, titles and column headings are
            ' drawn, the page count is advanced and the row count starts again at zero.
            If Paso = 60 Then
                e.Graphics.DrawString(Hoja & "/" & Hojast, New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 760, 30, sf1)
                e.Graphics.DrawString("LIBRO CAJA", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 150, sf)
                e.Graphics.DrawString(TextoDelaH, New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 167, sf)
                e.Graphics.DrawLine(LPen, 45, 185, 805, 185)

                e.Graphics.DrawString("CUENTA", MFont, SbBlack, 75, 190, sf)
                e.Graphics.DrawString("NOMBRE CUENTA", MFont, SbBlack, 150, 190, sf)
                e.Graphics.DrawString("FECHA", MFont, SbBlack, 230, 190, sf)
                e.Graphics.DrawString("Nº C.D.", MFont, SbBlack, 292, 190, sf)
                e.Graphics.DrawString("GLOSA", MFont, SbBlack, 350, 190, sf)
                e.Graphics.DrawString("DEBE", MFont, SbBlack, 562, 190, sf)
                e.Graphics.DrawString("HABER", MFont, SbBlack, 638, 190, sf)
                e.Graphics.DrawString("DEBE-HABER", MFont, SbBlack, 705, 190, sf)
                e.Graphics.DrawString("SALDO", MFont, SbBlack, 783, 190, sf)
                e.Graphics.DrawLine(LPen, 45, 205, 805, 205)

                Hoja += 1
                Paso = 0
            End If
            '-- llena el reporte()
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column1").Value, MFont, SbBlack, 95, Alinear, sf1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column2").Value, MFont, SbBlack, 108, Alinear, sf2) '--nombre cuenta
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column3").Value, MFont, SbBlack, 209, Alinear, sf2)
            'fecha
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column4").Value, MFont, SbBlack, 298, Alinear, sf1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column5").Value, MFont, SbBlack, 330, Alinear, sf2)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column6").Value, MFont, SbBlack, 590, Alinear, sf1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column7").Value, MFont, SbBlack, 660, Alinear, sf1)
            ' Column10 and Column11 are the Debe-Haber and Saldo cells, under the DEBE-HABER and
            ' SALDO headings.
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column10").Value, MFont, SbBlack, 730, Alinear, sf1)
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column11").Value, MFont, SbBlack, 800, Alinear, sf1)
            ' Each row is drawn 13 units below the last one, starting at y 210, so a full page of
            ' 60 rows puts its last row at 977.
            Alinear = Alinear + 13

            Paso += 1

            Fila += 1
            ' A page ends after 60 rows when rows remain. The closing rule is drawn, y is reset,
            ' and HasMorePages True makes PrintDocument call this handler again, resuming at Fila.
            ' For example, 130 rows print 60, 60 and then 10.
            If Paso = 60 And DataGridView1.Rows.Count > 60 And Fila <= TotalReg Then
                e.Graphics.DrawLine(LPen, 45, Alinear + 5, 805, Alinear + 5)
                Alinear = 210
                e.HasMorePages = True
                Return
            Else
                e.HasMorePages = False

            End If
        End While

        ' After the last page the closing rule is drawn and the page state is reset, so a second
        ' run, such as printing from the preview, starts again at row 0 on page 1.
        e.Graphics.DrawLine(LPen, 45, Alinear + 5, 805, Alinear + 5)
        Hoja = 1
        Paso = 60
        Fila = 0

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Every change of month rebuilds the report from the database.
        CriterioLM()
    End Sub

    ''' <summary>
    ''' Copies the grid as shown, including summary and blank rows, into a new Excel workbook, then
    ''' makes Excel visible.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ApExcel As Excel.Application
        Dim ApLibro As Excel.Workbook
        Dim ApHoja As Excel.Worksheet

        Try
            Me.Cursor = Cursors.WaitCursor
            ApExcel = New Excel.Application
            ApLibro = ApExcel.Workbooks.Add
            ApHoja = ApLibro.Worksheets.Add
            '
            Dim Columnas As Integer = Me.DataGridView1.ColumnCount
            Dim Filas As Integer = Me.DataGridView1.RowCount
            '
            Me.ProgressBar1.Maximum = Me.DataGridView1.RowCount

            ApHoja.Cells(1, 1) = "Cod.CC"
            ApHoja.Cells(1, 2) = "Cuenta"
            ApHoja.Cells(1, 3) = "Fecha"
            ApHoja.Cells(1, 4) = "Nº CD"
            ApHoja.Cells(1, 5) = "Glosa Movimiento"
            ApHoja.Cells(1, 6) = "Debe"
            ApHoja.Cells(1, 7) = "Haber"
            ApHoja.Cells(1, 8) = "Debe-Haber"
            ApHoja.Cells(1, 9) = "Saldo"

            For I As Integer = 0 To Filas - 1
                For J As Integer = 0 To Columnas - 1
                    ' Debe, Haber, Debe-Haber and Saldo are written as numbers when the cell has
                    ' text. Empty summary cells are copied as they are.
                    If J = 5 Or J = 6 Or J = 7 Or J = 8 Then
                        If Me.DataGridView1.Rows(I).Cells(J).Value <> "" Then
                            ApHoja.Cells(I + 2, J + 1) = CLng(Me.DataGridView1.Rows(I).Cells(J).Value)
                        Else
                            ApHoja.Cells(I + 2, J + 1) = Me.DataGridView1.Rows(I).Cells(J).Value
                        End If
                    Else
                        ApHoja.Cells(I + 2, J + 1) = Me.DataGridView1.Rows(I).Cells(J).Value
                    End If
                    ' The bar advances once per grid row, and Maximum was set to the row count
                    ' above.
                    ProgressBar1.Value = I + 1
                Next
            Next

            ApHoja.Rows.Item(1).Font.Bold = 1
            ApHoja.Rows.Item(1).HorizontalAlignment = 3
            ApHoja.Columns.AutoFit()
            ' Excel stays open for the user, and the local references are only set to Nothing.
            ApExcel.Application.Visible = True

            ApHoja = Nothing
            ApLibro = Nothing
            ApExcel = Nothing
            Me.Cursor = Cursors.Default
        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error al exportar a Excel")
        End Try
    End Sub

    Private Sub LibroCaja_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
    End Sub
End Class
