Imports System.IO
Imports System.IO.Compression
Imports System.Text
Imports DorroTro

Public Class LibrosTests

    <Fact>
    Sub LibroMayorDeMarzo()
        EnHilo(Sub() ConFormulario(Of LibroMayor)(Function() Formularios.Vprincipal.LibroMayorToolStripMenuItem,
            Sub(F)
                Assert.Equal("Con Corrección Monetaria", F.Label1.Text)
                ' Index 2 selects March. Filas returns each grid row as display-formatted strings.
                F.ComboBox1.SelectedIndex = 2
                Dim G = Filas(F.DataGridView1)
                ' FindIndex finds the account's first row; its movements, subtotal and balance
                ' rows follow at fixed offsets.
                Dim i = G.FindIndex(Function(r) r(0) = "1101101")
                Assert.Equal({"1101101", "Caja", "20-03-2026", "8", "Intereses ganados", "40.000", "0", "40.000"}, G(i))
                Assert.Equal({"1101101", "Caja", "31-03-2026", "7", "Pago factura 501", "0", "595.000", "-595.000"}, G(i + 1))
                ' Subtotal row: 40.000 debit − 595.000 credit = −555.000.
                Assert.Equal({"40.000", "595.000", "-555.000"}, G(i + 2).Skip(5).ToArray())
                ' Label cells are padded, hence the Trim. The opening balance is 6.190.000 −
                ' 1.000.000 = 5.190.000.
                Assert.Equal({"SALDO ANTERIOR", "6.190.000", "1.000.000", "5.190.000"}, G(i + 4).Skip(4).Select(Function(c) c.Trim()).ToArray())
                ' The accumulated balance adds the month to the opening one: 6.190.000 + 40.000 =
                ' 6.230.000 and 1.000.000 + 595.000 = 1.595.000, leaving 4.635.000.
                Assert.Equal({"SALDO ACUMULADO", "6.230.000", "1.595.000", "4.635.000"}, G(i + 6).Skip(4).Select(Function(c) c.Trim()).ToArray())
                ' Una cuenta sin movimientos en marzo: solo sus saldos.
                Dim k = G.FindIndex(Function(r) r(0) = "2301101")
                Assert.Equal({"SALDO ANTERIOR", "0", "5.000.000", "-5.000.000"}, G(k).Skip(4).Select(Function(c) c.Trim()).ToArray())

                ' 64 filas: dos páginas de 60.
                Assert.Equal(64, G.Count)
                Assert.Equal(2, Paginas(F.PrintDocument1))

                ' Excel: encabezado y cada fila, los montos como números.
                Dim Csv = Exportar(F.Button2)
                ' One header line plus the 64 grid rows.
                Assert.Equal(65, Csv.Length)
                Assert.Equal("""Cod.CC"",""Cuenta"",""Fecha"",""CD"",""Glosa Movimiento"",""Debe"",""Haber"",""Saldo""", Csv(0))
                ' The header shifts rows by one, so Csv(i + 2) is grid row i + 1. Text is quoted,
                ' while the voucher number and the amounts are unformatted numbers.
                Assert.Equal("""1101101"",""Caja"",""31-03-2026"",7,""Pago factura 501"",0,595000,-595000", Csv(i + 2))
            End Sub))
    End Sub

    <Fact>
    Sub LibroCajaDeFebreroYMesSinDatos()
        EnHilo(Sub() ConFormulario(Of LibroCaja)(Function() Formularios.Vprincipal.LibroCajaToolStripMenuItem,
            Sub(F)
                ' Index 1 selects February.
                F.ComboBox1.SelectedIndex = 1
                Dim G = Filas(F.DataGridView1)
                Assert.Equal({"1101101", "Caja", "10-02-2026", "5", "Cobro factura 101", "1.190.000", "0", "1.190.000", "1.190.000"}, G(0))
                ' The last column is a running balance: 1.190.000 − 200.000 = 990.000.
                Assert.Equal({"1101101", "Caja", "25-02-2026", "6", "Gastos de oficina", "0", "200.000", "-200.000", "990.000"}, G(1))
                Assert.Equal({"SALDO ANTERIOR", "5.000.000", "800.000", "4.200.000"}, G(4).Skip(4).Take(4).Select(Function(c) c.Trim()).ToArray())
                ' 5.000.000 + 1.190.000 = 6.190.000 and 800.000 + 200.000 = 1.000.000. The March
                ' ledger above shows these same figures as its opening balance.
                Assert.Equal({"SALDO ACUMULADO", "6.190.000", "1.000.000", "5.190.000"}, G(6).Skip(4).Take(4).Select(Function(c) c.Trim()).ToArray())
                Assert.Equal(1, Paginas(F.PrintDocument1))
                ' Con la licencia restringida la exportación a Excel queda cerrada.
                Assert.False(F.Button2.Enabled)

                ' Index 3 is a month with no movements, so the grid stays empty and printing is
                ' disabled.
                F.ComboBox1.SelectedIndex = 3
                Assert.Equal("Sin Datos", F.Label6.Text)
                Assert.Equal(0, F.DataGridView1.RowCount)
                Assert.False(F.Button1.Enabled)
            End Sub))
    End Sub

    <Fact>
    Sub BalanceGeneralAMarzoConPdf()
        EnHilo(Sub() ConFormulario(Of BalanceGeneral)(Function() Formularios.Vprincipal.BalanceGeneralToolStripMenuItem,
            Sub(F)
                F.ComboBox1.SelectedIndex = 2
                Dim G = Filas(F.DataGridView1)
                Assert.Equal({"1", "1101101", "Caja", "6.230.000", "1.595.000", "4.635.000", "0", "4.635.000", "0", "0", "0"}, G(0))
                Assert.Equal({"6", "2101101", "Proveedores", "595.000", "595.000", "0", "0", "0", "0", "0", "0"}, G(5))
                ' 3501101 con saldo acreedor va a Ganancia.
                Assert.Equal({"10", "3501101", "Corrección Monetaria", "0", "30.000", "0", "30.000", "0", "0", "0", "30.000"}, G(9))
                ' The balance columns, 6.060.000 debit against 5.190.000 credit, differ by
                ' 870.000. The result columns, 1.070.000 − 200.000, differ by the same amount.
                Assert.Equal({"Sub - Totales", "9.640.000", "9.640.000", "6.260.000", "6.260.000", "6.060.000", "5.190.000", "200.000", "1.070.000"}, G(13).Skip(2).ToArray())
                ' The 870.000 goes on the short side of each pair, so the totals row below
                ' balances both pairs.
                Assert.Equal({"Pérdidas/Ganancias", "0", "0", "0", "0", "0", "870.000", "870.000", "0"}, G(14).Skip(2).ToArray())
                Assert.Equal({"T O T A L E S", "9.640.000", "9.640.000", "6.260.000", "6.260.000", "6.060.000", "6.060.000", "1.070.000", "1.070.000"}, G(15).Skip(2).ToArray())

                Dim Csv = Exportar(F.Button2)
                ' One header line plus one line per grid row, subtotal rows included.
                Assert.Equal(G.Count + 1, Csv.Length)
                Assert.Equal("1,""1101101"",""Caja"",6230000,1595000,4635000,0,4635000,0,0,0", Csv(1))

                ' A unique name in the temp folder, so separate runs never write to the same file.
                Dim Pdf = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
                Responder(Sub() F.Button3.PerformClick(), Tipo:=GetType(BalancePDF),
                          AlAbrir:=Sub(P)
                                       CType(P, BalancePDF).TextBox1.Text = Pdf
                                       CType(P, BalancePDF).Button2.PerformClick()
                                   End Sub)
                Dim Texto = TextoPdf(Pdf)
                Assert.Contains("BALANCE GENERAL MARZO/2026", Texto)
                Assert.Contains("T O T A L E S", Texto)
                Assert.Contains("6.230.000", Texto)
            End Sub))
    End Sub

    <Fact>
    Sub MontosSobreDosMilMillones()
        ' Dos aportes de 1.500 millones en marzo: el Libro Diario Anual y la exportación del
        ' Balance llevan enteras las sumas.
        EnHilo(Sub()
                   Abrir(Preparar())
                   For Each NumCD In {12, 13}
                       Consulta("INSERT INTO CompDiario (NumCD, NumAS, FechaCD, Glosa, CodCuenta, DesCuenta, Debe, Haber, Apertura, Cm, Origen) VALUES " &
                                $"({NumCD}, 1, '2026-03-10', 'Aporte', '1101101', 'Caja', 1500000000, 0, '0', '0', 'IngresoCD'), ({NumCD}, 2, '2026-03-10', 'Aporte', '2301101', 'Capital', 0, 1500000000, '0', '0', 'IngresoCD')")
                   Next
                   Dim Caja As String() = Nothing
                   Responder(Sub() Formularios.Vprincipal.anualLibroDiarioToolStripMenuItem.PerformClick(), Tipo:=GetType(LibroDiarioAnual),
                             AlAbrir:=Sub(L) Caja = Filas(CType(L, LibroDiarioAnual).DataGridView1).First(Function(r) r(0) = "1101101 Caja"))
                   Assert.Equal({"3.000.635.000", "3.007.825.000"}, {Caja(3), Caja(13)})
                   Responder(Sub() Formularios.Vprincipal.BalanceGeneralToolStripMenuItem.PerformClick(), Tipo:=GetType(BalanceGeneral),
                             AlAbrir:=Sub(B)
                                          CType(B, BalanceGeneral).ComboBox1.SelectedIndex = 2
                                          Assert.StartsWith("1,""1101101"",""Caja"",3006230000,", Exportar(CType(B, BalanceGeneral).Button2)(1))
                                      End Sub)
               End Sub)
    End Sub

    ' Las cadenas de los flujos comprimidos de un PDF.
    Private Shared Function TextoPdf(Ruta As String) As String
        Dim Bytes = File.ReadAllBytes(Ruta)
        ' Code page 1252 maps each byte to one char, so positions found in Crudo are also byte
        ' offsets into Bytes.
        Dim Crudo = Encoding.GetEncoding(1252).GetString(Bytes)
        Dim Texto As New StringBuilder
        ' Only streams whose dictionary ends directly before the keyword, as in >>stream, are
        ' found.
        Dim i = Crudo.IndexOf(">>stream")
        While i >= 0
            ' The data begins after the line feed that ends the stream keyword line.
            Dim Inicio = Crudo.IndexOf(vbLf, i) + 1
            Dim Fin = Crudo.IndexOf("endstream", Inicio)
            Try
                ' The first two bytes, the zlib header, are skipped because DeflateStream reads
                ' raw deflate data. Reading stops at the final block, before the trailing
                ' checksum.
                Using Entrada As New DeflateStream(New MemoryStream(Bytes, Inicio + 2, Fin - Inicio - 2), CompressionMode.Decompress),
                      Lector As New StreamReader(Entrada, Encoding.GetEncoding(1252))
                    Texto.Append(Lector.ReadToEnd())
                End Using
            Catch ex As InvalidDataException
            End Try
            ' The search resumes from Fin, so each stream is read once; the loop ends when IndexOf
            ' returns −1.
            i = Crudo.IndexOf(">>stream", Fin)
        End While
        Return Texto.ToString()
    End Function

End Class
