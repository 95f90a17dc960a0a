' Builds a general-ledger listing for one month of the year typed in Vprincipal.TextBox9, reading
' the CompDiario table from the Access database whose path is in Vprincipal.Strip2. Choosing a
' month runs CriterioLM, and so does the automatic choice of the first entry when the form is
' shown. CriterioLM fills DataGridView1 with each account's movements, partial sums and its prior,
' monthly and accumulated balances. The grid then feeds both outputs. PrintDocument1_PrintPage
' draws it 60 rows per page and keeps its place in the Hoja, paso and Fila fields between page
' events. The Excel button copies it cell by cell into a new worksheet.
Imports System.Data.OleDb
Imports System.Windows

Public Class LibroMayor
    ''' <summary>
    ''' Reused by every CriterioLM run: its connection string is reassigned each time, and it is
    ''' opened only for the distinct-account query and closed right after, or in the error handler.
    ''' </summary>
    Private conexion1 As New OleDbConnection

    ''' <summary>
    ''' Walks the distinct account list; its Current row tells the outer loop in CriterioLM which
    ''' account it is on, so the MoveNext at the end of each pass is what advances that loop.
    ''' </summary>
    Private RecorreLM As New BindingSource
    Private DataLM As DataSet
    ''' <summary>
    ''' Hoja, paso and Fila outlive a single PrintPage event so a multi-page print resumes where the
    ''' last page stopped; paso starts at 60 so the first page draws its headings, and all three go
    ''' back to 1, 60 and 0 after the last row so the next preview or print starts again at row 0.
    ''' </summary>
    Private Hoja As Integer = 1
    Private paso As Integer = 60
    Private Fila As Integer = 0

    ''' <summary>
    ''' Columns(0) to Columns(7) are indexed directly, so the grid must already have eight columns
    ''' when the form loads.
    ''' </summary>
    Private Sub LibroMayor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label7.Text = "SELECIONE PERIODO"
        Label6.Text = ""

        ''creacion y visualizacion de los titulos de las columna
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridView1.RowHeadersVisible = False
        DataGridView1.Columns(0).HeaderText = "Cod.CC"
        DataGridView1.Columns(0).Width = 70
        DataGridView1.Columns(1).HeaderText = "Cuenta"
        DataGridView1.Columns(1).Width = 220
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
        DataGridView1.Columns(7).HeaderText = "Saldo"
        DataGridView1.Columns(7).Width = 95
        ' With sorting off, a header click cannot reorder rows and split up the per-account blocks
        ' of movements and summary rows that CriterioLM adds in sequence.
        For I As Integer = 0 To (DataGridView1.ColumnCount - 1)
            DataGridView1.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Label1.Text = HayCM()
    End Sub

    Private Function UltimoDia() As Date 'funcion que determina el ultimo dia del mes
        Dim dtmFecha5 As Date
        ' Day 0 of the following month rolls back to the last day of the selected month, e.g.
        ' month 2 gives DateSerial(year, 3, 0), which is 28 or 29 February; for month 12, month 13
        ' rolls into the next year and day 0 lands on 31 December. CInt throws if the combo text
        ' is not a whole number.
        dtmFecha5 = DateSerial(Vprincipal.TextBox9.Text, CInt(ComboBox1.Text) + 1, 0)
        Return dtmFecha5
    End Function

    Private Function UltimoDiaA() As Date 'funcion que determina el ultimo dia del mes anterior
        Dim dtmFecha5 As Date
        ' Day 0 of the selected month is the last day of the month before it; for month 1 it
        ' would be 31 December of the prior year, but CriterioLM skips the prior-balance query in
        ' January.
        dtmFecha5 = DateSerial(Vprincipal.TextBox9.Text, CInt(ComboBox1.Text), 0)
        Return dtmFecha5
    End Function

    Private Sub CriterioLM()
        Try

            Cursor = Cursors.WaitCursor
            Label6.Text = "Porcesando......"
            ' The grid is emptied first so each month's result replaces the previous one instead
            ' of being appended.
            If DataGridView1.Rows.Count <> 0 Then
                DataGridView1.Rows.Clear()
            End If
            DataGridView1.Refresh()

            Dim DatosAdapter1 As New OleDbDataAdapter               'setenciamiento e inicializacion
            Dim DatosDSet1 As New DataSet()
            Dim cadenaSQL1 As String
            Dim dtmFecha1 As Date
            Dim dtmFecha2, dtmFecha4 As Date

            ' dtmFecha1 is 1 January of the year; paired with dtmFecha2 it bounds the account list
            ' to year-to-date, and paired with dtmFecha4 it bounds the prior-balance sums.
            dtmFecha1 = DateSerial(Vprincipal.TextBox9.Text, 1, 1)
            dtmFecha2 = UltimoDia()
            dtmFecha4 = UltimoDiaA()

            conexion1.ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
            If conexion1.State = ConnectionState.Closed Then conexion1.Open()

            ' The account list covers 1 January to the end of the selected month, not just the
            ' month itself. An account with earlier movements but none this month still gets SALDO
            ' ANTERIOR, SALDO DEL MES and SALDO ACUMULADO rows, with a zero month.
            cadenaSQL1 = "Select  DISTINCT CodCuenta, DesCuenta From CompDiario Where (FechaCD BETWEEN #" & dtmFecha1 & "# And #" & dtmFecha2 & "#) Order By CodCuenta"
            DatosAdapter1 = New OleDbDataAdapter(cadenaSQL1, conexion1) ''Crear Adaptador
            DatosDSet1.Tables.Add("CompDiario")
            DatosAdapter1.Fill(DatosDSet1.Tables("CompDiario"))
            RecorreLM.DataSource = DatosDSet1.Tables("CompDiario")
            RecorreLM.MoveFirst()
            If conexion1.State = ConnectionState.Open Then conexion1.Close()

            'crear conexion para buscar un cuenta y "Copiar" la cabecera en la nueva hoja del libro Mayor
            Dim strConexionLM As String
            strConexionLM = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
            ' Both connections are only passed to data adapters; Fill opens a closed connection
            ' and closes it again afterwards, so neither is opened here.
            Dim ConexionLM As New OleDbConnection(strConexionLM)
            Dim ConexionLM2 As New OleDbConnection(strConexionLM)
            ''''instanciar nuevamente para consulta
            Dim DatosAdapterLM As New OleDbDataAdapter
            Dim DatosDSetLM As New DataSet
            Dim DatosAdapterLM2 As New OleDbDataAdapter
            Dim DatosDSetLM2 As New DataSet
            Dim RecorreLM2 As New BindingSource
            Dim RecorreLM3 As New BindingSource


            ' Debe and Haber are summed into Long values, and every amount is shown through
            ' FormatNumber with zero decimals.
            Dim DebeM As Long = 0
            Dim HaberM As Long = 0
            Dim DebeAnt As Long = 0
            Dim HaberAnt As Long = 0
            Dim CantReg As Long = 0
            Dim CantReg2 As Long = 0
            Dim CuentaIn As String
            Dim CantCuentas As Long = 0

            Dim mesBusq As String = ComboBox1.Text
            Dim anoBusq As String = Vprincipal.TextBox9.Text
            ' The labels show the uppercased month name and year; with no accounts found they
            ' report that the month has no data.
            If RecorreLM.Count <> 0 Then
                Label6.Text = UCase(Format(CDate("01/" & mesBusq & "/" & anoBusq), "MMMM")) & "/" & anoBusq
                Label7.Text = " LIBRO MAYOR " & UCase(Format(CDate("01/" & mesBusq & "/" & anoBusq), "MMMM") & " " & anoBusq)
            Else
                Label6.Text = "Sin Datos"
                Label7.Text = " LIBRO MAYOR SIN DATOS PARA EL MES DE " & UCase(Format(CDate("01/" & mesBusq & "/" & anoBusq), "MMMM") & " " & anoBusq)
            End If
            '************************************************************Impresión del Detalle de un LIBRO MAYOR***************************************************************************
            ProgressBar1.Maximum = RecorreLM.Count
            ' One pass per account, counted by CantCuentas and reflected in ProgressBar1.
            While CantCuentas < RecorreLM.Count
                CuentaIn = RecorreLM.Current("CodCuenta")
                ' OleDb binds ? placeholders by position, not by name, so the three AddWithValue
                ' calls must stay in the order month, year, account. A fresh command each pass
                ' keeps parameters from piling up.
                DatosAdapterLM.SelectCommand = New OleDbCommand("SELECT * FROM CompDiario WHERE Month(FechaCD) =? AND YEAR(FechaCD) =? AND CodCuenta =? ORDER BY FechaCD ASC", ConexionLM)
                DatosAdapterLM.SelectCommand.Parameters.AddWithValue("@Mes", CInt(mesBusq))
                DatosAdapterLM.SelectCommand.Parameters.AddWithValue("@Ano", CInt(anoBusq))
                DatosAdapterLM.SelectCommand.Parameters.AddWithValue("@Cuenta", CuentaIn)
                ' A new DataSet per account keeps the previous account's movements out of this
                ' one's table.
                DatosDSetLM = New DataSet
                DatosDSetLM.Tables.Add("CompDiario")
                DatosAdapterLM.Fill(DatosDSetLM.Tables("CompDiario"))
                RecorreLM2.DataSource = DatosDSetLM.Tables("CompDiario")
                RecorreLM2.MoveFirst()
                CantReg = 0
                DebeM = 0
                HaberM = 0
                ProgressBar2.Maximum = RecorreLM2.Count
                While CantReg < RecorreLM2.Count
                    Dim FechaI As Date = RecorreLM2.Current("FechaCD")
                    ' The Saldo cell of a movement row is that row's own Debe minus Haber, not a
                    ' running balance: Debe 500 and Haber 800 show -300 and are painted red below.
                    DataGridView1.Rows.Add(RecorreLM2.Current("CodCuenta"), RecorreLM2.Current("DesCuenta"), FechaI.ToShortDateString, RecorreLM2.Current("NumCD"), RecorreLM2.Current("Glosa"), FormatNumber(RecorreLM2.Current("Debe"), 0), FormatNumber(RecorreLM2.Current("Haber"), 0), FormatNumber(RecorreLM2.Current("Debe") - RecorreLM2.Current("Haber"), 0))
                    If (RecorreLM2.Current("Debe") - RecorreLM2.Current("Haber")) < 0 Then
                        ' Column10 is the name of the Saldo column (index 7); the print code reads
                        ' the same cell name.
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                    End If

                    DebeM = DebeM + RecorreLM2.Current("Debe")
                    HaberM = HaberM + RecorreLM2.Current("Haber")
                    CantReg = CantReg + 1
                    ProgressBar2.Value = CantReg
                    RecorreLM2.MoveNext()
                End While
                ' The partial-sum row and its blank spacer are added only when the account had
                ' movements in the selected month.
                If RecorreLM2.Count <> 0 Then
                    DataGridView1.Rows.Add("", "", "", "", "                   Sumas Parciales", FormatNumber(DebeM, 0), FormatNumber(HaberM, 0), FormatNumber(DebeM - HaberM, 0))
                    If (DebeM - HaberM) < 0 Then
                        DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                    End If
                    DataGridView1.Rows.Add("", "", "", "", "", "", "", "")
                End If
                ' In January there are no earlier months in the year, so the prior balance stays
                ' 0. Any other month sums every Debe and Haber of the account from 1 January
                ' through dtmFecha4, the last day of the previous month.
                If ComboBox1.Text <> "1" Then
                    DatosAdapterLM2.SelectCommand = New OleDbCommand("Select * From CompDiario Where CodCuenta =? And FechaCD BETWEEN #" & dtmFecha1 & "# And #" & dtmFecha4 & "# Order By CodCuenta ASC", ConexionLM2)
                    DatosAdapterLM2.SelectCommand.Parameters.AddWithValue("@Cuenta", CuentaIn)
                    DatosDSetLM2 = New DataSet
                    DatosDSetLM2.Tables.Add("CompDiario")
                    DatosAdapterLM2.Fill(DatosDSetLM2.Tables("CompDiario"))
                    RecorreLM3.DataSource = DatosDSetLM2.Tables("CompDiario")
                    RecorreLM3.MoveFirst()
                    CantReg2 = 0
                    ' ProgressBar2 is reused here, now tracking the prior-balance rows instead of
                    ' the month's movements.
                    ProgressBar2.Maximum = RecorreLM3.Count
                    While CantReg2 < RecorreLM3.Count
                        DebeAnt = DebeAnt + RecorreLM3.Current("Debe")
                        HaberAnt = HaberAnt + RecorreLM3.Current("Haber")
                        CantReg2 = CantReg2 + 1
                        ProgressBar2.Value = CantReg2
                        RecorreLM3.MoveNext()
                    End While
                Else
                    DebeAnt = 0
                    HaberAnt = 0
                End If

                'Mostrar Saldo de Acuerdo a las fechas entre el inicio del año y hasta el mes anterior

                DataGridView1.Rows.Add(RecorreLM.Current("CodCuenta"), RecorreLM.Current("DesCuenta"), "", "", "                    SALDO ANTERIOR", FormatNumber(DebeAnt, 0), FormatNumber(HaberAnt, 0), FormatNumber(DebeAnt - HaberAnt, 0))
                If (DebeAnt - HaberAnt) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                DataGridView1.Rows.Add("", "", "", "", "                    SALDO DEL MES", FormatNumber(DebeM, 0), FormatNumber(HaberM, 0), FormatNumber(DebeM - HaberM, 0))
                If (DebeM - HaberM) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                DataGridView1.Rows.Add("", "", "", "", "                    SALDO ACUMULADO", FormatNumber(DebeAnt + DebeM, 0), FormatNumber(HaberAnt + HaberM, 0), FormatNumber(DebeAnt - HaberAnt + (DebeM - HaberM), 0))
                If (DebeAnt - HaberAnt + (DebeM - HaberM)) < 0 Then
                    DataGridView1.Rows(DataGridView1.Rows.Count - 1).Cells("Column10").Style.ForeColor = Color.Red
                End If
                DataGridView1.Rows.Add("", "", "", "", "", "", "", "")

                ' The month and prior accumulators are cleared after each account. The
                ' prior-balance loop only adds to DebeAnt and HaberAnt, so without this reset the
                ' next account would inherit them.
                DebeM = 0
                HaberM = 0
                CantCuentas = CantCuentas + 1
                ProgressBar1.Value = CantCuentas
                RecorreLM.MoveNext()

                DebeAnt = 0
                HaberAnt = 0
            End While
            'Cerrar Conexion
            If conexion1.State = ConnectionState.Open Then conexion1.Close()

            ''Habilitar impresión
            If DataGridView1.RowCount <> 0 Then
                Button1.Enabled = True
                Button2.Enabled = True
            Else
                Button1.Enabled = False
                Button2.Enabled = False
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            ' Any failure restores the cursor, closes conexion1 and shows the message. Rows
            ' already added remain in the grid, and the buttons keep their previous state.
            Cursor = Cursors.Default
            If conexion1.State = ConnectionState.Open Then conexion1.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LibroMayor_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        MyBase.Dispose()
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        PrintPreviewDialog1.PrintPreviewControl.Zoom = 1
        ' The print dialog comes first; the maximized preview at 100% zoom opens only if it is
        ' confirmed with OK.
        Dim result As DialogResult = PrintDialog1.ShowDialog()
        If result = Windows.Forms.DialogResult.OK Then
            PrintPreviewDialog1.ShowDialog()
        End If
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' linea1 is the index of the last grid row; the loop stops once Fila passes it.
        Dim linea1 As Int32 = DataGridView1.Rows.Count - 1
        Dim centro As New StringFormat()
        centro.Alignment = StringAlignment.Center
        Dim derecha As New StringFormat()
        derecha.Alignment = StringAlignment.Far
        Dim izquierda As New StringFormat()
        izquierda.Alignment = StringAlignment.Near

        Dim lapizRecDelgado As New Pen(Color.Black, 1)
        Dim Fuente As New Font("Arial", 7, FontStyle.Regular)
        Dim pincel As New SolidBrush(Color.Black)

        Dim CantPags As Int32 = Math.Ceiling(DataGridView1.Rows.Count / 60) ''''calculo de la cantidad total de paginas que se puede necesitar.
        ' Every page, not only the first, starts its rows at this height, because the page-break
        ' branch sets YPos back to 210.
        Dim YPos As Integer = 210        'Altura a partir de la cual comienzan los datos en la primera página.
        Dim LibroMayor As String = UCase(MonthName(CInt(ComboBox1.Text), False)) & " " & Vprincipal.TextBox9.Text
        ' Each event draws rows from Fila onward until 60 are on the page or the grid ends. For
        ' example, 130 rows take three events: rows 0–59, 60–119 and 120–129.
        While Not Fila > linea1
            ' paso equals 60 both on the very first page and right after a break, so the title,
            ' month, column headings and rules are redrawn at the top of every page.
            If paso = 60 Then
                e.Graphics.DrawString("LIBRO MAYOR", New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 150, centro)
                e.Graphics.DrawString(LibroMayor, New Font("Arial", 9, FontStyle.Bold), Brushes.Black, 425, 167, centro)
                e.Graphics.DrawLine(lapizRecDelgado, 45, 185, 805, 185)

                e.Graphics.DrawString("CUENTA", Fuente, pincel, 75, 190, centro)
                e.Graphics.DrawString("NOMBRE CUENTA", Fuente, pincel, 200, 190, centro)
                e.Graphics.DrawString("FECHA", Fuente, pincel, 330, 190, centro)
                e.Graphics.DrawString("Nº C.D.", Fuente, pincel, 382, 190, centro)
                e.Graphics.DrawString("GLOSA", Fuente, pincel, 500, 190, centro)
                e.Graphics.DrawString("DEBE", Fuente, pincel, 630, 190, centro)
                e.Graphics.DrawString("HABER", Fuente, pincel, 708, 190, centro)
                e.Graphics.DrawString("SALDO", Fuente, pincel, 783, 190, centro)
                e.Graphics.DrawLine(lapizRecDelgado, 45, 205, 805, 205)

                Hoja += 1   'Incrementa hoja para controlar los saltos de pagina.
                paso = 0    'Reiniciar paso (cuando salta de hoja).
            End If
            ' Each grid cell goes to a fixed x position; names and text use left alignment from
            ' their x, while codes and amounts are right-aligned so digits line up.
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column1").Value, Fuente, pincel, 100, YPos, derecha) 'Columna1
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column2").Value, Fuente, pincel, 103, YPos, izquierda) 'Columna2
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column3").Value, Fuente, pincel, 300, YPos, izquierda) 'Columna3
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column4").Value, Fuente, pincel, 398, YPos, derecha) 'Columna4
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column5").Value, Fuente, pincel, 400, YPos, izquierda) 'Columna5
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column6").Value, Fuente, pincel, 660, YPos, derecha) 'Columna6
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column7").Value, Fuente, pincel, 730, YPos, derecha) 'Columna7
            e.Graphics.DrawString(DataGridView1.Rows(Fila).Cells("Column10").Value, Fuente, pincel, 800, YPos, derecha) 'Columna8
            ' At 13 units per line, 60 rows run from 210 to 990 before the page breaks.
            YPos += 13 'Incrementa la Varible de Alto para separar las líneas en la Impresión.
            paso += 1 'Incrementa el Paso para verificar cuando se cumplen la cantidad de líneas por pagina.
            Fila += 1 'Incrementa la fila para controlar el recorrido en el grid.
            ' After 60 rows the page ends and the event asks for another if rows remain; when the
            ' grid has 60 rows or fewer there is never a break.
            If paso = 60 And DataGridView1.Rows.Count > 60 And Fila <= linea1 Then
                ' A rule under the last row closes the page before HasMorePages asks for the next
                ' one.
                e.Graphics.DrawLine(lapizRecDelgado, 45, YPos + 5, 805, YPos + 5)
                YPos = 210
                e.HasMorePages = True
                Return
            Else
                e.HasMorePages = False
            End If
        End While

        ' After the final row, a closing rule is drawn and the paging fields are reset. A preview
        ' followed by a print from the preview therefore starts again at row 0 with headings.
        e.Graphics.DrawLine(lapizRecDelgado, 45, YPos + 5, 805, YPos + 5)
        Hoja = 1
        paso = 60
        Fila = 0

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Every month change reruns the whole CriterioLM query and rebuilds the grid.
        CriterioLM()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            Cursor = Cursors.WaitCursor
            Dim xlAplicacion As New Microsoft.Office.Interop.Excel.Application
            Dim xlLibro As Microsoft.Office.Interop.Excel.Workbook
            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
            '***********************************Para exportar el listado del studio*************************************************************
            Dim numfilas As Integer = DataGridView1.RowCount 'NUMERO DE FILAS
            Dim numcolumnas As Integer = DataGridView1.ColumnCount   'numero de columna
            xlLibro = xlAplicacion.Workbooks.Add
            oSheet = xlLibro.Worksheets.Add
            ProgressBar1.Maximum = DataGridView1.RowCount

            oSheet.Cells(1, 1) = "Cod.CC"
            oSheet.Cells(1, 2) = "Cuenta"
            oSheet.Cells(1, 3) = "Fecha"
            oSheet.Cells(1, 4) = "CD"
            oSheet.Cells(1, 5) = "Glosa Movimiento"
            oSheet.Cells(1, 6) = "Debe"
            oSheet.Cells(1, 7) = "Haber"
            oSheet.Cells(1, 8) = "Saldo"

            For f As Integer = 0 To numfilas - 1 ' Recorremosn las filas en positivas para recorrer las lineas de los registros arrojados
                For C As Integer = 0 To numcolumnas - 1 '''''''estos 2 for, recorren cada una de los datos de las columnas del grid en orden.
                    ' Columns 5 to 7 hold text produced by FormatNumber; CLng turns non-blank
                    ' values back into numbers so Excel stores them as numbers, while blank cells
                    ' from spacer and summary rows are copied unchanged.
                    If C = 5 Or C = 6 Or C = 7 Then               ''''''''' llenamos con los valores las filas de exel y creamos cada registro subido en las dilas
                        If DataGridView1.Rows(f).Cells(C).Value <> "" Then
                            oSheet.Cells(f + 2, C + 1) = CLng(DataGridView1.Rows(f).Cells(C).Value)
                        Else
                            oSheet.Cells(f + 2, C + 1) = DataGridView1.Rows(f).Cells(C).Value
                        End If
                    Else
                        oSheet.Cells(f + 2, C + 1) = DataGridView1.Rows(f).Cells(C).Value
                    End If
                    ' The progress value is set inside the column loop, so it is written once per
                    ' column with the same row number.
                    ProgressBar1.Value = f + 1
                Next
            Next

            oSheet.Rows(1).Font.Bold = 1
            oSheet.Rows(1).HorizontalAlignment = 3

            oSheet.Columns.AutoFit()

            ' The workbook is left open and unsaved in a visible Excel window for the user to
            ' handle.
            xlAplicacion.Application.Visible = True    'la propiedad Visible del elemento Application del elemento Excel se ha de poner en True para ver Excel

            ' Only the .NET references are dropped here; the Excel window made visible above stays
            ' open.
            oSheet = Nothing  ''''''desehabilitamos la hoja y el archivo
            xlLibro = Nothing
            xlAplicacion = Nothing
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error al exportar a Excel")
        End Try
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub LibroMayor_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Refresh paints the form before the long query starts. Setting SelectedIndex to 0 raises
        ' SelectedIndexChanged, which runs CriterioLM for the first month listed.
        Me.Refresh()
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click

    End Sub

    Private Sub ProgressBar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar2.Click

    End Sub
End Class
