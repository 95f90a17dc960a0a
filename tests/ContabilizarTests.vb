Imports DorroTro

Public Class ContabilizarTests

    ' IngresoCD en mayo, con el diálogo de ComboBox2 abierto.
    Private Shared Sub EnMayo(Item As String, Tipo As Type, Trabajo As Action(Of Form))
        ConFormulario(Of IngresoCD)(Function() Formularios.Vprincipal.IngresoCDToolStripMenuItem,
            Sub(F)
                F.ComboBox1.SelectedIndex = 4
                Responder(Sub() F.ComboBox2.SelectedItem = Item, Tipo:=Tipo, AlAbrir:=Trabajo)
                Assert.Equal(0, F.ComboBox2.SelectedIndex)
            End Sub)
    End Sub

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
                               V.ComboBox1.SelectedValue = "4101101"
                               V.Button1.PerformClick()
                           Next
                           Assert.Equal("57.000", V.Label3.Text)
                           Assert.Equal("357.000", V.Label4.Text)
                           Assert.Equal({"4101101", "Ventas", "0", "300000", "57000", "357000"}, Filas(V.DataGridView2)(0))
                           Responder(Sub() V.Button2.PerformClick(), Tipo:=GetType(IngresoPorVentas),
                                     AlAbrir:=Sub(I)
                                                  Dim P = CType(I, IngresoPorVentas)
                                                  Assert.Equal("357.000", P.TextBox4.Text)
                                                  Assert.Equal("357.000", P.TextBox2.Text)
                                                  P.TextBox1.Text = ""
                                                  Assert.Equal({"GLOSA deben tener un valor"}, Responder(Sub() P.Button1.PerformClick()))
                                                  P.TextBox1.Text = "Ventas de mayo"
                                                  Assert.Equal({"C.Diario Nº: 12 Contabilizado"}, Responder(Sub() P.Button1.PerformClick()))
                                              End Sub)
                       End Sub)
                   Assert.Equal({"1102101|357000|0", "2101303|0|57000", "4101101|0|300000"},
                                Consulta("SELECT CodCuenta, Debe, Haber FROM CompDiario WHERE NumCD = 12 ORDER BY NumAS"))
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
                                                  Assert.Equal("60.000", P.TextBox4.Text)
                                                  Assert.Equal("59.500", P.TextBox2.Text)
                                                  Assert.False(P.Button1.Enabled)
                                              End Sub)
                       End Sub)
                   Assert.Empty(Consulta("SELECT * FROM CompDiario WHERE NumCD = 12"))
               End Sub)
    End Sub

End Class
