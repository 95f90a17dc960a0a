' Shows one account's journal movements for the year and, for the two account codes that have a
' CSV layout, imports a tax-document CSV whose total must match the account's balance before it is
' saved. On load, the account code in LibroInventario's current row picks the layout, the
' CompDiario rows for that code and the year in Vprincipal.TextBox9 fill DataGridView1, and the
' Debe and Haber sums give the balance in TextBox3. Button2 loads rows of document types 33 and 34
' into DataGridView2, and SumarExp with CuadrarExp compare their sum in TextBox4 with TextBox3,
' enabling Button3 only on an exact match. Button3 writes every imported row to Inventario in one
' transaction. Button1 instead sends each journal line back to LibroInventario through that form's
' Button3.
Imports System.Data.OleDb

Public Class VerCuenta

    ''' <summary>
    ''' Read once, when the form instance is created, so every later use of row (layout choice,
    ''' query filter, file-type check) refers to the LibroInventario row that was current at that
    ''' moment. Cell 1 holds the account code.
    ''' </summary>
    Dim row As DataGridViewRow = LibroInventario.DataGridView1.CurrentRow
    ''' <summary>
    ''' Used only by Button3_Click, which opens and closes it around the insert transaction.
    ''' </summary>
    Dim MiConexion2x As OleDbConnection
    Private Sub VerCuenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the codes 1102101 and 2101101 enable the CSV import and the taller window with the
        ' import panel. Any other code hides the labels, disables Button2 and leaves Tipo empty in
        ' Button2_Click.
        Select Case row.Cells(1).Value.ToString

            Case "1102101"
                Button2.Enabled = True
                Button2.Text = "CSV SII-Venta "

                Me.Size = New Size(850, 680)
                Label8.Text = "DESGLOSE CVS SII / VENTAS"

                Label6.Visible = True
                Label4.Visible = True
                Label8.Visible = True
            Case "2101101"
                Button2.Enabled = True
                Button2.Text = "CSV SII-Compra"
                Me.Size = New Size(850, 680)
                Label8.Text = "DESGLOSE CVS SII / COMPRAS"

                Label6.Visible = True
                Label4.Visible = True
                Label8.Visible = True
            Case Else
                Button2.Text = "Importar CSV SII"
                Button2.Enabled = False
                Me.Size = New Size(850, 420)
                Label6.Visible = False
                Label4.Visible = False
                Label8.Visible = False
        End Select

        ' The grid columns are assumed to exist already, seven here and six in DataGridView2.
        ' Sorting is switched off on every column so the rows stay in date order for DataGridView1
        ' and in import order until an explicit Sort call for DataGridView2.
        With DataGridView1
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView1.RowHeadersVisible = False

            DataGridView1.Columns(0).HeaderText = "Cod."
            DataGridView1.Columns(0).Width = 65
            DataGridView1.Columns(1).HeaderText = "Cuenta"
            DataGridView1.Columns(1).Width = 200
            DataGridView1.Columns(2).HeaderText = "Fecha"
            DataGridView1.Columns(2).Width = 75
            DataGridView1.Columns(3).HeaderText = "CD"
            DataGridView1.Columns(3).Width = 58
            DataGridView1.Columns(4).HeaderText = "Glosa Movimiento"
            DataGridView1.Columns(4).Width = 200
            DataGridView1.Columns(5).HeaderText = "Debe"
            DataGridView1.Columns(5).Width = 96
            DataGridView1.Columns(6).HeaderText = "Haber"
            DataGridView1.Columns(6).Width = 96

            For x = 0 To DataGridView1.ColumnCount - 1
                DataGridView1.Columns(x).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

        With DataGridView2
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            DataGridView2.RowHeadersVisible = False

            DataGridView2.Columns(0).HeaderText = "Cod.Sii"
            DataGridView2.Columns(0).Width = 70
            DataGridView2.Columns(1).HeaderText = "Rut"
            DataGridView2.Columns(1).Width = 90
            DataGridView2.Columns(2).HeaderText = "Razón Social Proveedor"
            DataGridView2.Columns(2).Width = 340
            DataGridView2.Columns(3).HeaderText = "Fecha"
            DataGridView2.Columns(3).Width = 90
            DataGridView2.Columns(4).HeaderText = "Folio"
            DataGridView2.Columns(4).Width = 106
            DataGridView2.Columns(5).HeaderText = "Total"
            DataGridView2.Columns(5).Width = 95

            For x = 0 To DataGridView2.ColumnCount - 1
                DataGridView2.Columns(x).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
        Dim CadenadeConexion As String = ""
        Dim MiConexion2 As New OleDbConnection
        Dim MyBindinsource2 As New BindingSource
        Try

            Dim suma2debe As Long = 0
            Dim suma2haber As Long = 0

            Dim contadorb As Long = 0

            ' The database path is taken from Vprincipal.Strip2.Text. Each method builds its own
            ' connection string from it instead of sharing a connection.
            CadenadeConexion = "Provider=Microsoft.ACE.OLEDB.12.0;" + "Data Source=" & Vprincipal.Strip2.Text

            MiConexion2 = New OleDbConnection(CadenadeConexion)
            If MiConexion2.State = ConnectionState.Closed Then
                MiConexion2.Open()
            End If

            Dim Dat As New OleDbDataAdapter

            Dim Anno As String = Vprincipal.TextBox9.Text
            If MiConexion2.State = ConnectionState.Closed Then
                MiConexion2.Open()
            End If
            ' OleDb binds the ? placeholders by position, so the parameters must be added in this
            ' order: year first, then account code. Their names are ignored.
            Dat.SelectCommand = New OleDbCommand("Select * FROM CompDiario WHERE YEAR(FechaCD) = ? AND CodCuenta = ? ORDER BY FechaCD ASC", MiConexion2)
            Dat.SelectCommand.Parameters.AddWithValue("@Anno", Anno)
            Dat.SelectCommand.Parameters.AddWithValue("@CodCuenta", row.Cells(1).Value.ToString)

            Dim DSet21 As New DataSet
            DSet21.Tables.Add("CompDiario")
            Dat.Fill(DSet21.Tables("CompDiario"))
            MyBindinsource2.DataSource = DSet21.Tables("CompDiario")
            MyBindinsource2.MoveFirst()

            ' The binding source is walked with an explicit counter and MoveNext, so Current is
            ' the row being read. Each row's Debe and Haber are added to Long sums as well as
            ' shown formatted without decimals.
            Do While contadorb < MyBindinsource2.Count


                Dim fechaque2 As Date = MyBindinsource2.Current("FechaCD")

                DataGridView1.Rows.Add(MyBindinsource2.Current("CodCuenta"), MyBindinsource2.Current("DesCuenta"), fechaque2.ToShortDateString, MyBindinsource2.Current("NumCD"), MyBindinsource2.Current("Glosa"), FormatNumber(MyBindinsource2.Current("Debe"), 0), FormatNumber(MyBindinsource2.Current("Haber"), 0))

                contadorb += 1

                suma2debe += MyBindinsource2.Current("Debe")
                suma2haber += MyBindinsource2.Current("Haber")

                MyBindinsource2.MoveNext()
            Loop

            TextBox1.Text = FormatNumber(suma2debe, 0)
            TextBox2.Text = FormatNumber(suma2haber, 0)

            ' TextBox3 ends up holding the absolute difference of the two sums. Example: Debe 500
            ' and Haber 200 give 300, and Debe 200 and Haber 500 also give 300. When the sums are
            ' equal, the later checks write 0.
            If suma2debe >= suma2haber Then
                TextBox3.Text = FormatNumber(suma2debe - suma2haber, 0)
            End If

            If suma2haber >= suma2debe Then
                TextBox3.Text = FormatNumber(suma2haber - suma2debe, 0)
            End If

            If suma2haber = suma2debe Then
                TextBox3.Text = FormatNumber(suma2haber - suma2debe, 0)
            End If

            If MiConexion2.State = ConnectionState.Open Then
                MiConexion2.Close()
            End If

            ' When LibroInventario's DataGridView2 already has rows, both actions are disabled and
            ' Label6 shows 0. Otherwise Label6 starts as TextBox4 minus the balance, in red.
            If LibroInventario.DataGridView2.Rows.Count <> 0 Then
                Button1.Enabled = False
                Button2.Enabled = False
                Label6.Text = 0
            Else
                Label6.Text = FormatNumber(CInt(TextBox4.Text) - CInt(TextBox3.Text), 0)
                Label6.ForeColor = Color.Red
            End If

            ' Button1_Click chooses a single amount column, so it is left enabled only when at
            ' most one of the two totals is positive.
            If CInt(TextBox1.Text) > 0 And CInt(TextBox2.Text) > 0 Then

                Button1.Enabled = False

            End If
        Catch ex As Exception

            ' Any failure while loading, including a conversion of a row value, ends here with
            ' whatever rows were already added to DataGridView1 left in place.
            MsgBox(ex.Message)
            MiConexion2.Close()

        End Try

    End Sub

    Private Sub VerCuenta_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Disposing on close discards this instance, so the captured row and the grid contents do
        ' not carry over to a later opening.
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' CampoCalzar selects column 5 (Debe) when only Debe is positive and column 6 (Haber) when
        ' only Haber is positive. If both totals are zero it stays 0, and column 0 (Cod.) is sent.
        Dim CampoCalzar As Integer

        If CInt(TextBox1.Text) > 0 And CInt(TextBox2.Text) = 0 Then
            CampoCalzar = 5
        End If
        If CInt(TextBox2.Text) > 0 And CInt(TextBox1.Text) = 0 Then
            CampoCalzar = 6
        End If


        With Me.DataGridView1
            Dim UltFil As Integer = DataGridView1.Rows.Count - 1
            ' Each journal line is made current and its Glosa and chosen amount are copied into
            ' LibroInventario's TextBox2 and TextBox3. Button3 there is then clicked, so that form
            ' processes one line per iteration before the next overwrites the text boxes.
            For i = 0 To UltFil

                DataGridView1.CurrentCell = DataGridView1(0, (i))
                Dim FilaRow As DataGridViewRow = DataGridView1.CurrentRow

                LibroInventario.TextBox2.Text = FilaRow.Cells(4).Value.ToString
                LibroInventario.TextBox3.Text = FilaRow.Cells(CampoCalzar).Value.ToString

                LibroInventario.Button3.PerformClick()

            Next
        End With

        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim NombreArchivo As String = ""

            Dim Tipo As String = ""
            OpenFileDialog1.InitialDirectory = "C:\TEMP\"
            OpenFileDialog1.Filter = "CSV FILES (*.CSV)|*.CSV"
            OpenFileDialog1.FilterIndex = 2
            OpenFileDialog1.RestoreDirectory = True

            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                NombreArchivo = OpenFileDialog1.FileName

                Dim FileName As String = OpenFileDialog1.SafeFileName
                Dim VComp1 As String = Vprincipal.TextBox1.Text
                ' The period check looks only at the last 10 characters of the file name,
                ' extension included. The year text must appear there, while the company text from
                ' Vprincipal.TextBox1 may appear anywhere in the name.
                Dim VComp2 As String = Microsoft.VisualBasic.Right(OpenFileDialog1.SafeFileName, 10)

                Dim Incluye1 As Boolean = FileName.Contains(VComp1)
                Dim Incluye2 As Boolean = VComp2.Contains(Vprincipal.TextBox9.Text)

                If Incluye1 = False Then
                    MsgBox("Este archivo No Pertenece a La Empresa Activa", MsgBoxStyle.Information, "Error de Archivo")

                    Exit Sub
                End If
                If Incluye2 = False Then
                    MsgBox("Periodo Incorrecto", MsgBoxStyle.Information, "Error de Archivo")
                    Exit Sub
                End If
                ' String.Contains is case-sensitive, so the file name must contain VENTA or COMPRA
                ' in capitals to match the account's layout.
                Select Case row.Cells(1).Value.ToString
                    Case "1102101"
                        Tipo = "VENTA"
                        VComp1 = "VENTA"
                        Incluye1 = FileName.Contains(VComp1)
                        If Incluye1 = False Then
                            MsgBox("No Es Un Archivo de VENTA", MsgBoxStyle.Information, "Error de Archivo")

                            Exit Sub

                        End If
                    Case "2101101"
                        Tipo = "COMPRA"
                        VComp1 = "COMPRA"
                        Incluye1 = FileName.Contains(VComp1)
                        If Incluye1 = False Then
                            MsgBox("No Es Un Archivo de COMPRA", MsgBoxStyle.Information, "Error de Archivo")

                            Exit Sub

                        End If
                End Select


                If System.IO.File.Exists(NombreArchivo) = True Then

                    If Tipo = "VENTA" Then
                        '1*****/*****TIPO VENTA****************

                        Dim L_Separador As String = ";"
                        Dim LineasV As String = ""
                        Dim LineasV2 As String = ""
                        Dim Lin() As String
                        Dim cont As Integer = 0
                        Dim cont2 As Integer = 0
                        Dim suma2 As Integer = 0
                        Dim Sn1, Sn2, Sn3, Sn4, Sn5, Sn6 As String

                        ' Two readers are opened on the same file. archivo2 only counts lines,
                        ' skipping the first and counting each later line while Peek reports more
                        ' data. Example: a header plus 3 data lines gives cont2 = 3, and a header
                        ' alone gives 0 and the "Archivo Sin Registros" message.
                        Dim archivo As New System.IO.StreamReader(NombreArchivo)
                        Dim archivo2 As New System.IO.StreamReader(NombreArchivo)
                        LineasV2 = archivo2.ReadLine
                        While archivo2.Peek <> -1
                            cont2 = cont2 + 1
                            LineasV2 = archivo2.ReadLine

                        End While
                        archivo2.Close()

                        If cont2 > 0 Then
                            Button4.Enabled = True
                            LineasV = archivo.ReadLine
                            ' The first ReadLine skips the header, and this one loads the first
                            ' data line, which the loop processes before reading the next, up to
                            ' the last line.
                            LineasV = archivo.ReadLine

                            While LineasV IsNot Nothing
                                Lin = Split(LineasV, L_Separador)


                                ' Fields are taken by position after splitting on semicolons: 1
                                ' document type, 3 Rut, 4 business name, 5 folio, 6 date and 13
                                ' total. A line with fewer than 14 fields throws, and the outer
                                ' Catch stops the import with the rows added so far kept.
                                Sn1 = Split(LineasV, L_Separador, , CompareMethod.Text)(1)
                                Sn2 = Split(LineasV, L_Separador, , CompareMethod.Text)(3)
                                Sn3 = Split(LineasV, L_Separador, , CompareMethod.Text)(4)
                                Sn4 = Split(LineasV, L_Separador, , CompareMethod.Text)(5)
                                Sn5 = Split(LineasV, L_Separador, , CompareMethod.Text)(6)
                                Sn6 = Split(LineasV, L_Separador, , CompareMethod.Text)(13) 'Valor



                                ' The next line is read before the current one is processed, so
                                ' the loop ends when ReadLine returns Nothing after the last line.
                                LineasV = archivo.ReadLine


                                Dim Miestado As String = Sn1

                                ' Only document types 33 and 34 are kept, and rows with a blank
                                ' total are skipped. Type 34 rows are painted aqua. A total that
                                ' is not numeric makes CInt throw into the outer Catch.
                                If Miestado = "33" Or Miestado = "34" Then

                                    If Trim(Sn6) = "" Then
                                    Else
                                        ' The grid order is Cod.Sii, Rut, Razón Social, Fecha,
                                        ' Folio, Total, so field 6 (Sn5) goes to Fecha and field 5
                                        ' (Sn4) to Folio.
                                        DataGridView2.Rows.Add(Sn1, Sn2, Sn3, Sn5, Sn4, CInt(Sn6))
                                        cont = cont + 1
                                        suma2 = suma2 + CInt(Sn6)

                                        If Miestado = "34" Then
                                            DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Aqua
                                        End If
                                    End If


                                End If

                            End While

                            ' The totals are recomputed from the whole grid, not from suma2, so
                            ' rows from an earlier import stay in the sum.
                            SumarExp()
                        Else
                            MsgBox("Archivo Sin Registros", MsgBoxStyle.Information, "CSV NULO")
                        End If
                        archivo.Close()

                    End If

                    If Tipo = "COMPRA" Then
                        '2*****/*****TIPO COMPRA****************

                        Dim L_Separador As String = ";"
                        Dim LineasV As String = ""
                        Dim LineasV2 As String = ""
                        Dim Lin() As String
                        Dim cont As Integer = 0
                        Dim cont2 As Integer = 0
                        Dim suma2 As Integer = 0
                        Dim Sn1, Sn2, Sn3, Sn4, Sn5, Sn6 As String

                        Dim archivo As New System.IO.StreamReader(NombreArchivo)
                        Dim archivo2 As New System.IO.StreamReader(NombreArchivo)
                        LineasV2 = archivo2.ReadLine
                        While archivo2.Peek <> -1
                            cont2 = cont2 + 1
                            LineasV2 = archivo2.ReadLine

                        End While
                        archivo2.Close()

                        If cont2 > 0 Then
                            Button4.Enabled = True
                            LineasV = archivo.ReadLine
                            LineasV = archivo.ReadLine

                            While LineasV IsNot Nothing
                                Lin = Split(LineasV, L_Separador)


                                ' The purchase layout matches the sales one except that the total
                                ' is field 14. Here Sn6 carries the date from field 6 and Sn5
                                ' carries the total.
                                Sn1 = Split(LineasV, L_Separador, , CompareMethod.Text)(1)
                                Sn2 = Split(LineasV, L_Separador, , CompareMethod.Text)(3)
                                Sn3 = Split(LineasV, L_Separador, , CompareMethod.Text)(4)
                                Sn4 = Split(LineasV, L_Separador, , CompareMethod.Text)(5)
                                Sn6 = Split(LineasV, L_Separador, , CompareMethod.Text)(6)
                                Sn5 = Split(LineasV, L_Separador, , CompareMethod.Text)(14) 'Valor

                                LineasV = archivo.ReadLine


                                Dim Miestado As String = Sn1

                                If Miestado = "33" Or Miestado = "34" Then
                                    If Trim(Sn5) = "" Then
                                    Else
                                        DataGridView2.Rows.Add(Sn1, Sn2, Sn3, Sn6, Sn4, CInt(Sn5))
                                        cont = cont + 1
                                        suma2 = suma2 + CInt(Sn5)

                                        If Miestado = "34" Then
                                            DataGridView2.Rows(DataGridView2.Rows.Count - 1).DefaultCellStyle.BackColor = Color.Aqua
                                        End If
                                    End If

                                End If

                            End While

                            SumarExp()
                        Else
                            MsgBox("Archivo Sin Registros", MsgBoxStyle.Information, "CSV NULO")
                        End If
                        archivo.Close()
                    End If
                    ' Rows are sorted by Total, largest first. The totals were added as Integer,
                    ' so they compare numerically.
                    If DataGridView2.Rows.Count <> 0 Then
                        DataGridView2.Sort(DataGridView2.Columns(5), System.ComponentModel.ListSortDirection.Descending)

                    End If
                Else
                    MsgBox("ARCHIVO INEXISTENTE", MsgBoxStyle.Information, "CSV INEXISTENTE")
                End If

            End If
        Catch ex As Exception
            MsgBox("ERROR DE IMPORTACION: " & ex.ToString)
        End Try
    End Sub

    Private Sub DataGridView2_GotFocus(sender As Object, e As EventArgs) Handles DataGridView2.GotFocus

        ' The header color marks which grid has focus: green while focused, gray after LostFocus.
        Me.DataGridView2.ColumnHeadersDefaultCellStyle.BackColor = Color.Green

    End Sub

    Private Sub DataGridView2_LostFocus(sender As Object, e As EventArgs) Handles DataGridView2.LostFocus

        Me.DataGridView2.ColumnHeadersDefaultCellStyle.BackColor = Color.Gray
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_LostFocus(sender As Object, e As EventArgs) Handles DataGridView1.LostFocus


        Me.DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.Gray
    End Sub

    Private Sub DataGridView1_GotFocus(sender As Object, e As EventArgs) Handles DataGridView1.GotFocus

        Me.DataGridView1.ColumnHeadersDefaultCellStyle.BackColor = Color.Green
    End Sub


    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click

        ' Removing the current row is followed by SumarExp, so TextBox4, Label6 and the Button3
        ' state reflect the remaining rows. Button4 is disabled once the grid is empty.
        If DataGridView2.Rows.Count > 0 Then
            DataGridView2.Rows.Remove(DataGridView2.CurrentRow)
            SumarExp()

        End If

        If Not DataGridView2.Rows.Count > 0 Then

            Button4.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the imported sum, the difference and the balance check from the rows of
    ''' DataGridView2, after an import, after a row is removed here or changed in ModifcaFact.
    ''' </summary>
    Friend Sub SumarExp()
        ' ************** Importa SUMA en TOTAL FORMATEADO *************************
        Dim TotalEx As Integer = 0
        ' The sum is recomputed from every grid row, because the grid is never cleared and a
        ' second import adds its rows to the first. TotalEx is an Integer, so a sum above
        ' 2,147,483,647 throws OverflowException.
        For Each filaEX As DataGridViewRow In DataGridView2.Rows

            ' Each cell value is added late-bound into an Integer. Imported rows hold Integer
            ' totals, so a grid of 1,000, 250 and 90 gives 1,340.
            TotalEx += filaEX.Cells("ValorColumn5").Value
        Next
        TextBox4.Text = FormatNumber(TotalEx, 0)
        ' CInt reads the formatted texts with their group separators under the current culture.
        ' Example: TextBox4 10,500 and TextBox3 10,000 give Label6 500 in red, and equal texts
        ' give 0 in green-yellow.
        Label6.Text = FormatNumber(CInt(TextBox4.Text) - CInt(TextBox3.Text), 0)
        If CInt(Label6.Text) <> 0 Then
            Label6.ForeColor = Color.Red
        Else
            Label6.ForeColor = Color.GreenYellow

        End If
        CuadrarExp()
        ' ***********************************************************************************
    End Sub

    Friend Sub CuadrarExp()

        ' Saving is possible only when the imported sum equals the account's balance exactly.
        ' PictureBox1 and PictureBox2 show the matched and unmatched states, one at a time.
        If CInt(TextBox4.Text) = Int(TextBox3.Text) Then
            Button3.Enabled = True
            PictureBox1.Visible = True
            PictureBox2.Visible = False
        Else
            Button3.Enabled = False
            PictureBox1.Visible = False
            PictureBox2.Visible = True
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim Cadena3 As String = "Provider=Microsoft.ACE.OLEDB.12.0;" + "Data Source=" & Vprincipal.Strip2.Text
        MiConexion2x = New OleDbConnection(Cadena3)
        Try
            MiConexion2x.Open()
            ' Los documentos se graban juntos: si uno falla, cerrar sin confirmar no deja ninguno.
            Dim Transaccion As OleDbTransaction = MiConexion2x.BeginTransaction()

            ' Read at click time, unlike the row field, and the same LibroInventario row supplies
            ' Cod, Cuenta, Debito and Credito for every inserted document.
            Dim originRow As DataGridViewRow = LibroInventario.DataGridView1.CurrentRow

            For fila = 0 To DataGridView2.Rows.Count - 1

                Using consulta4 As New OleDbCommand

                    With consulta4
                        ' OleDb ignores the @ names and binds by position, so the Parameters.Add
                        ' calls must follow the column order of the VALUES list.
                        .CommandText = "INSERT INTO Inventario([Fecha],[Cod],[Cuenta],[Rut],[NumDoc],[Desc],[Monto],[Debito],[Credito]) VALUES (@Fecha,@Cod,@Cuenta,@Rut,@NumDoc,@Desc,@Monto,@Debito,@Credito)"
                        .CommandType = CommandType.Text
                        .Connection = MiConexion2x
                        .Transaction = Transaccion
                        .Parameters.Clear()

                        ' The date is built as day 01 of the month in LibroInventario.ComboBox1
                        ' and the year in Vprincipal.TextBox9. CDate parses it with the current
                        ' culture, so the text is read as day/month/year only where the culture
                        ' orders dates that way.
                        Dim FechaCompleta As Date = CDate("01/" & LibroInventario.ComboBox1.Text & "/" & Vprincipal.TextBox9.Text)

                        .Parameters.AddWithValue("@Fecha", OleDbType.Date).Value = FechaCompleta.ToShortDateString
                        .Parameters.AddWithValue("@Cod", OleDbType.VarChar).Value = originRow.Cells(1).Value.ToString
                        .Parameters.AddWithValue("@Cuenta", OleDbType.VarChar).Value = originRow.Cells(2).Value.ToString
                        .Parameters.AddWithValue("@Rut", OleDbType.VarChar).Value = DataGridView2.Rows(fila).Cells(1).Value
                        .Parameters.AddWithValue("@NumDoc", OleDbType.VarChar).Value = DataGridView2.Rows(fila).Cells(4).Value
                        .Parameters.AddWithValue("@Desc", OleDbType.VarChar).Value = DataGridView2.Rows(fila).Cells(2).Value
                        .Parameters.AddWithValue("@Monto", OleDbType.Integer).Value = CInt(DataGridView2.Rows(fila).Cells(5).Value)
                        .Parameters.AddWithValue("@Debito", OleDbType.Integer).Value = originRow.Cells(5).Value.ToString
                        .Parameters.AddWithValue("@Credito", OleDbType.Integer).Value = originRow.Cells(6).Value.ToString

                    End With

                    consulta4.ExecuteNonQuery()

                End Using

            Next
            ' Commit is reached only after every row's insert succeeds. On an error the Catch
            ' shows the message and leaves, Finally closes the connection, and LibroInventario is
            ' not refreshed.
            Transaccion.Commit()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            MiConexion2x.Close()
        End Try
        ' After the refresh, cell 4 of LibroInventario's current row is set to the opposite of
        ' LibroInventario.Button3's Enabled state.
        LibroInventario.Rellenar2()

        'Chequeo
        Dim currentRow As DataGridViewRow = LibroInventario.DataGridView1.CurrentRow

        If LibroInventario.Button3.Enabled = True Then
            currentRow.Cells(4).Value = False
        Else
            currentRow.Cells(4).Value = True

        End If

        Me.Close()

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick


    End Sub

    Private Sub DataGridView2_DoubleClick(sender As Object, e As EventArgs) Handles DataGridView2.DoubleClick

        Dim currentRow As DataGridViewRow = DataGridView2.CurrentRow
        If currentRow IsNot Nothing Then
            ' ModifcaFact opens modally over the current imported row. By the SumarExp summary,
            ' that form changes rows and calls SumarExp afterward.
            ModifcaFact.ShowDialog()

        End If

    End Sub


    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label6_DoubleClick(sender As Object, e As EventArgs) Handles Label6.DoubleClick

        Dim Valor2 As Integer = CInt(Label6.Text)
        Dim ValorFinal As Integer = 0
        Dim posicion As Integer = 0

        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The difference and each row's Total are compared as signed Integers, so a negative
        ' difference is matched against positive totals by full distance. A tie keeps the earlier
        ' row because the comparison is strict.
        ValorFinal = Math.Abs(Valor2 - CInt(DataGridView2.Rows(0).Cells(5).Value))

        For i = 0 To DataGridView2.Rows.Count - 1
            ' The search is seeded with the first row's distance. Example: a difference of 150
            ' with totals 1,000, 160 and 90 gives distances 850, 10 and 60, and the second row is
            ' selected.
            If Math.Abs(CInt(Label6.Text) - CInt(DataGridView2.Rows(i).Cells(5).Value)) < ValorFinal Then
                ValorFinal = Math.Abs(CInt(Label6.Text) - CInt(DataGridView2.Rows(i).Cells(5).Value))
                posicion = i
            End If

        Next
        ' Only the selection moves. The rows and totals are left unchanged, so Button4 can then
        ' remove the selected row.
        DataGridView2.CurrentCell = DataGridView2(0, posicion)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        ' Applies the same sort as the end of an import, by Total with the largest first.
        If DataGridView2.Rows.Count <> 0 Then
            DataGridView2.Sort(DataGridView2.Columns(5), System.ComponentModel.ListSortDirection.Descending)

        End If
    End Sub

End Class
