Imports DorroTro

''' <summary>
''' Each test runs on its own STA thread from EnHilo, opens a fresh copy of the sample company,
''' drives the dialogs through Responder and then checks the rows written to CompDiario and to the
''' Ventas or Compra table. A check of voucher 12 also serves as the check that nothing was written,
''' because 12 is the next number in the sample company.
''' </summary>
Public Class ContabilizarTests

    ' IngresoCD en mayo, con el diálogo de ComboBox2 abierto. Cierra: el diálogo cierra IngresoCD.
    Private Shared Sub EnMayo(Item As String, Tipo As Type, Trabajo As Action(Of Form), Optional Cierra As Boolean = False)
        ' Opens the sample company and clicks the IngresoCD menu entry. Everything else runs
        ' inside the modal IngresoCD, which Responder closes afterwards if the work has not
        ' already disposed it.
        ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.IngresoCDToolStripMenuItem,
            Sub(F)
                ' The month is set before the item because choosing the item is what opens the
                ' dialog.
                F.ComboBox1.SelectedIndex = 4
                ' This nested Responder waits for the modal of type Tipo, passes it to Trabajo and
                ' then closes it. Message boxes raised inside Trabajo are answered by Trabajo's
                ' own inner Responder calls.
                Responder(Sub() F.ComboBox2.SelectedItem = Item, Tipo:=Tipo, AlAbrir:=Trabajo)
                ' Once the dialog ends, IngresoCD puts ComboBox2 back on its first item, so
                ' choosing the same item again would open the dialog again.
                Assert.Equal(0, F.ComboBox2.SelectedIndex)
                ' With Cierra set, the dialog's own action has disposed IngresoCD. Without it,
                ' IngresoCD must still be open.
                Assert.Equal(Cierra, F.IsDisposed)
            End Sub)
    End Sub

    ''' <summary>
    ''' Finds the first row whose fifth cell holds the folio and makes that row's first cell
    ''' current. First throws when no row matches, and a row with a null Value in that cell throws
    ''' while the rows are searched.
    ''' </summary>
    Private Shared Sub Llevar(Grilla As DataGridView, Folio As String)
        Grilla.CurrentCell = Grilla.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(4).Value.ToString = Folio).Cells(0)
    End Sub

    <Fact>
    Sub VentasDelMesEnUnComprobante()
        EnHilo(Sub()
                   EnMayo("Ventas del Mes", GetType(ImportarValoresVenta),
                       Sub(D)
                           Dim V = CType(D, ImportarValoresVenta)
                           Assert.Equal({"104", "105", "106"}, Filas(V.DataGridView1).Select(Function(r) r(4)).ToArray())
                           For Each Folio In {"104", "105"}
                               Llevar(V.DataGridView1, Folio)
                               ' The account is chosen before Button1, so each folio is assigned
                               ' to the account shown in ComboBox1 at the moment of the click.
                               V.ComboBox1.SelectedValue = "4101101"
                               V.Button1.PerformClick()
                           Next
                           ' Both folios go to the same account, so their amounts are summed into
                           ' a single row: 300.000 net plus 57.000 tax gives the 357.000 total.
                           Assert.Equal("57.000", V.Label3.Text)
                           Assert.Equal("357.000", V.Label4.Text)
                           Assert.Equal({"4101101", "Ventas", "0", "300000", "57000", "357000"}, Filas(V.DataGridView2)(0))
                           ' IngresoPorVentas opens as a modal from inside the
                           ' ImportarValoresVenta dialog. Message boxes from its Button1 are
                           ' answered by the innermost Responder only.
                           Responder(Sub() V.Button2.PerformClick(), Tipo:=GetType(IngresoPorVentas),
                                     AlAbrir:=Sub(I)
                                                  Dim P = CType(I, IngresoPorVentas)
                                                  Assert.Equal("357.000", P.TextBox4.Text)
                                                  Assert.Equal("357.000", P.TextBox2.Text)
                                                  P.TextBox1.Text = ""
                                                  ' A blank glosa gives a single message and writes
                                                  ' nothing. The glosa is then filled in and the same
                                                  ' button is pressed again.
                                                  Assert.Equal({"GLOSA deben tener un valor"}, Responder(Sub() P.Button1.PerformClick()))
                                                  P.TextBox1.Text = "Ventas de mayo"
                                                  Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() P.Button1.PerformClick()))
                                              End Sub)
                           ' Contabilizing closes ImportarValoresVenta. IngresoCD stays open,
                           ' because EnMayo was called without Cierra.
                           Assert.True(V.IsDisposed)
                       End Sub)
                   ' The entry balances: a debit of 357000 equals the credits of 57000 plus
                   ' 300000.
                   Assert.Equal({"1102101|357000|0", "2101303|0|57000", "4101101|0|300000"},
                                Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
                   ' Only the two folios that were assigned are marked with voucher 12 and their
                   ' account. Folio 106 keeps No, 0 and an empty account.
                   Assert.Equal({"104|Si|12|4101101", "105|Si|12|4101101", "106|No|0|"},
                                Consulta("SELECT Folio, Contabilizado, AsContableP, CuentaAsignada FROM Ventas WHERE Folio > 103 ORDER BY Folio"))
               End Sub)
    End Sub

    <Fact>
    Sub VentasQueNoCuadranNoSeContabilizan()
        EnHilo(Sub()
                   EnMayo("Ventas del Mes", GetType(ImportarValoresVenta),
                       Sub(D)
                           Dim V = CType(D, ImportarValoresVenta)
                           ' La boleta exenta: su total no es neto + IVA.
                           Llevar(V.DataGridView1, "106")
                           V.Button1.PerformClick()
                           Responder(Sub() V.Button2.PerformClick(), Tipo:=GetType(IngresoPorVentas),
                                     AlAbrir:=Sub(I)
                                                  Dim P = CType(I, IngresoPorVentas)
                                                  ' TextBox4 and TextBox2 differ by 500, so the
                                                  ' comparison keeps Button1 disabled and nothing can
                                                  ' be contabilized.
                                                  Assert.Equal("60.000", P.TextBox4.Text)
                                                  Assert.Equal("59.500", P.TextBox2.Text)
                                                  Assert.False(P.Button1.Enabled)
                                              End Sub)
                       End Sub)
                   ' An empty result shows that voucher 12 was never written.
                   Assert.Empty(Consulta("SELECT * FROM CompDiario WHERE NumCD = 12"))
               End Sub)
    End Sub

    ''' <summary>
    ''' Performs the same three steps as the sales loop: select the folio, choose the account, then
    ''' add it with Button1.
    ''' </summary>
    Private Shared Sub LlevarCompra(C As ComprasDelMes, Folio As String, Cuenta As String)
        Llevar(C.DataGridView1, Folio)
        C.ComboBox1.SelectedValue = Cuenta
        C.Button1.PerformClick()
    End Sub

    <Fact>
    Sub ComprasDelMesConImpuestosEspecificos()
        EnHilo(Sub()
                   EnMayo("Compras del Mes", GetType(ComprasDelMes),
                       Sub(D)
                           Dim C = CType(D, ComprasDelMes)
                           Assert.Equal({"504", "505", "506", "507"}, Filas(C.DataGridView1).Select(Function(r) r(4)).ToArray())
                           LlevarCompra(C, "504", "1104101")
                           LlevarCompra(C, "505", "3101101")
                           LlevarCompra(C, "506", "3101101")
                           ' Label25 equals the total of the debit lines checked below: 76000 +
                           ' 21500 + 300000 + 160000 + 25000 = 582500. It is also the single
                           ' credit to 2101101.
                           Assert.Equal({"76.000", "9.500", "582.500"}, {C.Label22.Text, C.Label24.Text, C.Label25.Text})
                           Responder(Sub() C.Button2.PerformClick(), Tipo:=GetType(VerComprasDelMes),
                                     AlAbrir:=Sub(V)
                                                  Dim P = CType(V, VerComprasDelMes)
                                                  P.TextBox1.Text = ""
                                                  Assert.Equal({"GLOSA deben tener un valor"}, Responder(Sub() P.Button2.PerformClick()))
                                                  P.TextBox1.Text = "Compras de mayo"
                                                  Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() P.Button2.PerformClick()))
                                              End Sub)
                           Assert.True(C.IsDisposed)
                       End Sub)
                   ' El impuesto 28 (Imp28 = 1) tiene su línea; el 35 (Imp35 = 0) va con el IVA no
                   ' recuperable a Impuestos No recuperables.
                   Assert.Equal({"1|2101101|0|582500|0", "2|1103103|76000|0|0", "3|3202105|21500|0|0", "4|1104101|300000|0|1",
                                 "5|3101101|160000|0|0", "6|1103105|25000|0|0"},
                                Consulta("SELECT NumAS, CodCuenta, Debe, Haber, Cm FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
                   ' Folio 507 was never assigned, so it stays uncontabilized.
                   Assert.Equal({"504|Si|12|1104101", "505|Si|12|3101101", "506|Si|12|3101101", "507|No|0|"},
                                Consulta("SELECT Folio, Contabilizado, AsContableP, CuentaAsignada FROM Compra WHERE Folio > 503 ORDER BY Folio"))
               End Sub)
    End Sub

    <Fact>
    Sub ComprasQueNoCuadranNoSeContabilizan()
        EnHilo(Sub()
                   EnMayo("Compras del Mes", GetType(ComprasDelMes),
                       Sub(D)
                           Dim C = CType(D, ComprasDelMes)
                           LlevarCompra(C, "507", "1104101")
                           Responder(Sub() C.Button2.PerformClick(), Tipo:=GetType(VerComprasDelMes),
                                     AlAbrir:=Sub(V)
                                                  Dim P = CType(V, VerComprasDelMes)
                                                  ' The two totals differ by 2.400, so Button2 stays
                                                  ' disabled.
                                                  Assert.Equal({"47.600", "50.000"}, {P.TextBox3.Text, P.TextBox2.Text})
                                                  Assert.False(P.Button2.Enabled)
                                              End Sub)
                       End Sub)
                   Assert.Empty(Consulta("SELECT * FROM CompDiario WHERE NumCD = 12"))
               End Sub)
    End Sub

    ' Elige la nota por su fila (número y cuenta) y abre VerACNcredito; al contabilizar se cierran
    ' NotadeCredito e IngresoCD.
    Private Shared Sub Nota(Proveedor As Boolean, Folio As String, Trabajo As Action(Of VerACNcredito), Optional Contabiliza As Boolean = True)
        ' Cierra is set to Contabiliza, so a contabilized note must also have closed IngresoCD.
        EnMayo("Nota de Crédito", GetType(NotadeCredito),
            Sub(D)
                Dim N = CType(D, NotadeCredito)
                ' By default the search is over purchases, as the Label23 check shows.
                ' RadioButton2 switches it to sales.
                If Not Proveedor Then N.RadioButton2.Checked = True
                Assert.Equal(If(Proveedor, "Compra", "Ventas"), N.Label23.Text)
                N.TextBox1.Text = Folio
                N.ComboBox1.SelectedValue = If(Proveedor, "1104101", "4101101")
                ' Button1 searches by folio and account. Exactly one matching row is required
                ' before VerACNcredito can be opened.
                N.Button1.PerformClick()
                Assert.Equal(1, N.DataGridView1.RowCount)
                Responder(Sub() N.Button2.PerformClick(), Tipo:=GetType(VerACNcredito), AlAbrir:=Sub(V) Trabajo(CType(V, VerACNcredito)))
                ' NotadeCredito is disposed only when the note was contabilized.
                Assert.Equal(Contabiliza, N.IsDisposed)
            End Sub, Contabiliza)
    End Sub

    <Fact>
    Sub NotaDeCreditoDeProveedor()
        EnHilo(Sub()
                   Nota(True, "22", Sub(V) Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() V.Button2.PerformClick())))
                   ' Ordered by Id: the first three lines reverse the purchase (119000 = 19000 +
                   ' 100000), and the last two move 119000 between 1101101 and 2101101.
                   Assert.Equal({"2101101|119000|0", "1103103|0|19000", "1104101|0|100000", "1101101|119000|0", "2101101|0|119000"},
                                Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY Id"))
                   ' The purchase is marked as both contabilized and paid, with voucher 12 in both
                   ' reference columns.
                   Assert.Equal({"Si|Si|12|12"}, Consulta("SELECT Contabilizado, Pagado, AsContableP, AsContableF FROM Compra WHERE Folio = 22"))
               End Sub)
    End Sub

    <Fact>
    Sub NotaDeCreditoDeCliente()
        EnHilo(Sub()
                   Nota(False, "12", Sub(V) Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() V.Button2.PerformClick())))
                   ' This mirrors the supplier case on the sales side: 59500 = 9500 + 50000,
                   ' followed by a pair of 59500 lines between 1101101 and 1102101.
                   Assert.Equal({"1102101|0|59500", "2101303|9500|0", "4101101|50000|0", "1101101|0|59500", "1102101|59500|0"},
                                Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY Id"))
                   ' Note 12 is contabilized and paid. Note 13, which shares the document type, is
                   ' left untouched.
                   Assert.Equal({"12|Si|Si|12", "13|No|No|0"}, Consulta("SELECT Folio, Contabilizado, Pagado, AsContableF FROM Ventas WHERE Tdoc = '61' AND Folio > 11 ORDER BY Folio"))
               End Sub)
    End Sub

    <Fact>
    Sub NotaDeCreditoQueNoCuadraNoSeContabiliza()
        EnHilo(Sub()
                   Nota(False, "13", Sub(V)
                                         ' The note's two totals differ by 6.200, so Button2 stays
                                         ' disabled. Contabiliza is False, so NotadeCredito and
                                         ' IngresoCD must remain open.
                                         Assert.Equal({"53.800", "60.000"}, {V.TextBox3.Text, V.TextBox2.Text})
                                         Assert.False(V.Button2.Enabled)
                                     End Sub, False)
                   Assert.Empty(Consulta("SELECT * FROM CompDiario WHERE NumCD = 12"))
               End Sub)
    End Sub

End Class
