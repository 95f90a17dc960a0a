Imports DorroTro

''' <summary>
''' The tests drive IngresoCD by entering lines, editing them through EditDatgridCD and saving. They
''' check the grid, TextBox8 (the Caja balance, judging by the message that quotes the same amount)
''' and the rows written for voucher 12.
''' </summary>
Public Class IngresoCDTests

    ''' <summary>
    ''' Only fills the fields; Button2 must still be pressed to add the line. An empty string leaves
    ''' that side of the entry blank.
    ''' </summary>
    Private Shared Sub Linea(F As IngresoCD, Glosa As String, Cuenta As String, Debe As String, Haber As String)
        F.TextBox1.Text = Glosa
        F.ComboBox3.SelectedValue = Cuenta
        F.TextBox4.Text = Debe
        F.TextBox5.Text = Haber
    End Sub

    <Fact>
    Sub IngresarEditarYGrabarUnComprobante()
        EnHilo(Sub()
            ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.IngresoCDToolStripMenuItem,
            Sub(F)
                ' Month index 3 puts the voucher date on 30 April 2026, with number 12 and Caja at
                ' 4.635.000.
                F.ComboBox1.SelectedIndex = 3
                Assert.Equal(#4/30/2026#, F.DateTimePicker1.Value.Date)
                Assert.Equal("12", F.Label3.Text)
                Assert.Equal("4.635.000", F.TextBox8.Text)

                Linea(F, "Aporte adicional", "1101101", "100000", "")
                ' A valid line raises no message. Button4 stays disabled while debits and credits
                ' do not match.
                Assert.Empty(Responder(Sub() F.Button2.PerformClick()))
                Assert.False(F.Button4.Enabled)
                Assert.Equal("4.735.000", F.TextBox8.Text)
                Linea(F, "Aporte adicional", "2301101", "", "100000")
                F.Button2.PerformClick()
                Assert.True(F.Button4.Enabled)
                ' The second grid row holds the number, line, date, glosa, account, account name,
                ' debit 0 and credit 100.000.
                Assert.Equal({"12", "2", "30-04-2026", "Aporte adicional", "2301101", "Capital", "0", "100.000"}, Filas(F.DataGridView1)(1))

                ' Se edita la línea de Caja: el comprobante deja de cuadrar y no se puede grabar. La
                ' edición conserva la fecha de la línea aunque el comprobante tenga otra.
                F.DateTimePicker1.Value = #4/15/2026#
                ' A double click on a row opens EditDatgridCD as a modal. Button1 writes the
                ' edited values back into that grid row.
                Responder(Sub() DobleClic(F.DataGridView1, 0), Tipo:=GetType(EditDatgridCD),
                          AlAbrir:=Sub(E)
                                       CType(E, EditDatgridCD).TextBox4.Text = "150000"
                                       CType(E, EditDatgridCD).Button1.PerformClick()
                                   End Sub)
                Assert.Equal("150.000", F.DataGridView1.Rows(0).Cells(6).Value)
                ' The debit grows by 50.000, so the balance goes from 4.735.000 to 4.785.000.
                Assert.Equal("4.785.000", F.TextBox8.Text)
                ' A debit of 150.000 against a credit of 100.000 gives a difference of -50.000,
                ' which keeps Button4 disabled.
                Assert.Equal("Dif. -50.000", F.Label14.Text)
                Assert.False(F.Button4.Enabled)
                Responder(Sub() DobleClic(F.DataGridView1, 1), Tipo:=GetType(EditDatgridCD),
                          AlAbrir:=Sub(E)
                                       CType(E, EditDatgridCD).TextBox5.Text = "150000"
                                       CType(E, EditDatgridCD).Button1.PerformClick()
                                   End Sub)
                Assert.True(F.Button4.Enabled)

                ' Saving writes both lines, moves the form on to voucher 13 and empties the grid.
                Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() F.Button4.PerformClick()))
                Assert.Equal("13", F.Label3.Text)
                Assert.Equal(0, F.DataGridView1.RowCount)
                ' Both stored lines keep the date 30-04-2026, not the 15 April set in the picker.
                Assert.Equal({"1|30-04-2026 0:00:00|Aporte adicional|1101101|150000|0", "2|30-04-2026 0:00:00|Aporte adicional|2301101|0|150000"},
                             Consulta("SELECT NumAS, FechaCD, Glosa, CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
            End Sub)
            ' Y el Libro Diario Anual lo muestra en abril.
            Dim Caja As String() = Nothing
            ' This runs after ConFormulario has closed IngresoCD. The main window is still open,
            ' so the yearly journal can be opened from its menu.
            Responder(Sub() Formularios.Vprincipal.anualLibroDiarioToolStripMenuItem.PerformClick(), Tipo:=GetType(LibroDiarioAnual),
                      AlAbrir:=Sub(L) Caja = Filas(CType(L, LibroDiarioAnual).DataGridView1).First(Function(r) r(0) = "1101101 Caja"))
            Assert.Equal("150.000", Caja(4))
        End Sub)
    End Sub

    <Fact>
    Sub ControlesDeLaLineaYDeSuEdicion()
        EnHilo(Sub() ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.IngresoCDToolStripMenuItem,
            Sub(F)
                F.ComboBox1.SelectedIndex = 3
                Linea(F, "Retiro", "1101101", "", "5000000")
                ' A credit larger than the Caja balance is refused, and the message quotes that
                ' balance.
                Assert.Equal({"Saldo insuficiente en CAJA $4.635.000"}, Responder(Sub() F.Button2.PerformClick()))
                Linea(F, "Retiro", "1101101", "10", "10")
                Assert.Equal({"Solo se permite un valor al DEBE o al HABER"}, Responder(Sub() F.Button2.PerformClick()))
                Linea(F, "", "1101101", "10", "")
                Assert.Equal({"GLOSA deben tener un valor"}, Responder(Sub() F.Button2.PerformClick()))
                ' None of the three refused lines reached the grid.
                Assert.Equal(0, F.DataGridView1.RowCount)

                Linea(F, "Retiro", "1101101", "", "600000")
                F.Button2.PerformClick()
                ' Opens the editor on row 0, fills in its fields and captures the messages from
                ' Button1. It requires exactly the one expected message, so the edit must be
                ' refused.
                Dim Editar = Sub(Debe As String, Haber As String, Glosa As String, Mensaje As String)
                                 Dim Textos As List(Of String) = Nothing
                                 Responder(Sub() DobleClic(F.DataGridView1, 0), Tipo:=GetType(EditDatgridCD),
                                           AlAbrir:=Sub(E)
                                                        Dim Ed = CType(E, EditDatgridCD)
                                                        Ed.TextBox4.Text = Debe : Ed.TextBox5.Text = Haber : Ed.TextBox1.Text = Glosa
                                                        Textos = Responder(Sub() Ed.Button1.PerformClick())
                                                    End Sub)
                                 Assert.Equal({Mensaje}, Textos)
                             End Sub
                Editar("", "", "Retiro", "DEBE o HABER deben tener un valor")
                Editar("", "600000", "", "GLOSA deben tener un valor")
                Editar("0", "0", "Retiro", "Ingresar valor al DEBE o al HABER")
                Editar("5", "600000", "Retiro", "Solo se permite un valor al DEBE o al HABER")
                ' Sin esta línea el saldo vuelve a 4.635.000: un Haber mayor se rechaza.
                Editar("", "4700000", "Retiro", "Saldo insuficiente en CAJA $4.635.000")
                ' The Haber cell still holds 600.000, so none of the refused edits changed the
                ' row.
                Assert.Equal("600.000", F.DataGridView1.Rows(0).Cells(7).Value)
            End Sub))
    End Sub

    <Fact>
    Sub PagoClientesContabilizaDosFacturas()
        ' This test reaches IngresoCD through BtnCD instead of the menu entry.
        EnHilo(Sub() ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.BtnCD,
            Sub(F)
                F.ComboBox1.SelectedIndex = 3
                Responder(Sub() F.ComboBox2.SelectedItem = "Pago Clientes", Tipo:=GetType(PagoClientes),
                          AlAbrir:=Sub(D)
                                       Dim P = CType(D, PagoClientes)
                                       P.Button1.PerformClick()
                                       ' Las facturas contabilizadas e impagas; ni la pagada ni la nota de crédito.
                                       Assert.Equal({"102", "103"}, Filas(P.DataGridView1).Select(Function(r) r(5)).ToArray())
                                       P.Button2.PerformClick()
                                       ' Label9 is the sum of the two invoices. TextBox8 is
                                       ' 4.635.000 + 952.000 = 5.587.000.
                                       Assert.Equal("952.000", P.Label9.Text)
                                       Assert.Equal("5.587.000", P.TextBox8.Text)
                                       Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() P.Button3.PerformClick()))
                                   End Sub)
                ' The payment dialog leaves IngresoCD open, with ComboBox2 reset, the number moved
                ' on to 13 and the new Caja balance shown.
                Assert.Equal(0, F.ComboBox2.SelectedIndex)
                Assert.Equal("13", F.Label3.Text)
                Assert.Equal("5.587.000", F.TextBox8.Text)
                Assert.Equal({"1101101|952000|0", "1102101|0|952000"}, Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
                ' Rows with Id 2 to 4 are read: invoices 102 and 103 are paid with voucher 12, and
                ' note 11 is left as it was.
                Assert.Equal({"102|Si|12", "103|Si|12", "11|No|0"}, Consulta("SELECT Folio, Pagado, AsContableF FROM Ventas WHERE Id BETWEEN 2 AND 4 ORDER BY Id"))
            End Sub))
    End Sub

    <Fact>
    Sub PagoProveedoresContabilizaDosFacturas()
        EnHilo(Sub() ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.IngresoCDToolStripMenuItem,
            Sub(F)
                F.ComboBox1.SelectedIndex = 3
                Responder(Sub() F.ComboBox2.SelectedItem = "Pago Proveedores", Tipo:=GetType(PagoProvedores),
                          AlAbrir:=Sub(D)
                                       Dim P = CType(D, PagoProvedores)
                                       P.Button1.PerformClick()
                                       ' The grid lists 503 before 502, while the table rows read
                                       ' below come back in Id order.
                                       Assert.Equal({"503", "502"}, Filas(P.DataGridView1).Select(Function(r) r(5)).ToArray())
                                       P.Button2.PerformClick()
                                       Assert.Equal("714.000", P.Label9.Text)
                                       ' The payment lowers Caja: 4.635.000 − 714.000 = 3.921.000.
                                       Assert.Equal("3.921.000", P.TextBox8.Text)
                                       Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() P.Button3.PerformClick()))
                                   End Sub)
                Assert.Equal("13", F.Label3.Text)
                Assert.Equal("3.921.000", F.TextBox8.Text)
                ' Caja is credited and 2101101 is debited by the same 714000.
                Assert.Equal({"1101101|0|714000", "2101101|714000|0"}, Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
                Assert.Equal({"502|Si|12", "503|Si|12", "21|No|0"}, Consulta("SELECT Folio, Pagado, AsContableF FROM Compra WHERE Id BETWEEN 2 AND 4 ORDER BY Id"))
            End Sub))
    End Sub

End Class
