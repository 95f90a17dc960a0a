Imports System.IO
Imports DorroTro

Public Class InventarioTests

    ' LibroInventario en diciembre con la cuenta elegida; Trabajo recibe VerCuenta abierto.
    Private Shared Sub EnCuenta(Cuenta As String, Trabajo As Action(Of LibroInventario, VerCuenta))
        ConFormulario(Of LibroInventario)(Function() Formularios.Vprincipal.LibroDeInventarioToolStripMenuItem,
            Sub(L)
                ' First throws when no row of the account grid has Cuenta in column 1, so the
                ' account must be in the prepared data. The comparison is between the cell's
                ' value, as an object, and the string.
                L.DataGridView1.CurrentCell = L.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = Cuenta).Cells(1)
                ' Button1 opens VerCuenta, and Trabajo receives it only through AlAbrir. Every
                ' check a caller writes therefore runs while that window is open, with the book
                ' form still reachable.
                Responder(Sub() L.Button1.PerformClick(), Tipo:=GetType(VerCuenta), AlAbrir:=Sub(V) Trabajo(L, CType(V, VerCuenta)))
            End Sub)
    End Sub

    ' Una copia del CSV de prueba con otro nombre, en la carpeta de trabajo.
    Private Shared Function Csv(Origen As String, Nombre As String) As String
        ' File.Copy without overwrite throws if a file of that name is already in the working
        ' directory.
        Dim Ruta = Path.Combine(Environment.CurrentDirectory, Nombre)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", Origen), Ruta)
        Return Ruta
    End Function

    <Fact>
    Sub TomarLasLineasDeUnaCuenta()
        EnHilo(Sub()
                   Preparar()
                   EnCuenta("1104101", Sub(L, V)
                                           ' Column 4 of the account row is a taken flag. Before
                                           ' the lines are taken it is false and Button3 is
                                           ' enabled; both flip afterwards.
                                           Assert.False(CBool(L.DataGridView1.CurrentRow.Cells(4).Value))
                                           Assert.True(L.Button3.Enabled)
                                           ' 1.100.000 is the account total, 500.000 + 600.000
                                           ' from the two lines listed below.
                                           Assert.Equal("1.100.000", V.TextBox3.Text)
                                           V.Button1.PerformClick()
                                           Assert.Equal({"Compra factura 501|500.000", "Compras facturas 502 y 503|600.000"},
                                                        Filas(L.DataGridView2).Select(Function(r) r(3) & "|" & r(4)).ToArray())
                                           Assert.True(CBool(L.DataGridView1.CurrentRow.Cells(4).Value))
                                           Assert.False(L.Button3.Enabled)
                                       End Sub)
                   ' Each stored line keeps its own Monto in plain units, while Debito holds the
                   ' account total of 1.100.000 on both rows. ORDER BY Id returns them in the
                   ' order the grid showed.
                   Assert.Equal({"1104101|Compra factura 501|500000|1100000|0", "1104101|Compras facturas 502 y 503|600000|1100000|0"},
                                Consulta("SELECT Cod, ""Desc"", Monto, Debito, Credito FROM Inventario WHERE Cod = '1104101' ORDER BY Id"))
               End Sub)
    End Sub

    <Fact>
    Sub ImportarVentasCorregirUnDocumentoYEscribir()
        EnHilo(Sub()
                   Preparar()
                   ' The name carries the document kind, the company id and the period.
                   ' ArchivoQueNoSirve shows each of these being rejected when it differs.
                   Dim Archivo = Csv("RCV_VENTA_76543210-5_202604.csv", "RCV_VENTA_76543210-5_202604.csv")
                   EnCuenta("1102101", Sub(L, V)
                                           ' An empty result means the import raised no message at
                                           ' all.
                                           Assert.Empty(Responder(Sub() V.Button2.PerformClick(), Archivo:=Archivo))
                                           ' Solo los tipos 33 y 34, del mayor al menor total.
                                           Assert.Equal({"33|102|595000", "33|103|357000"}, Filas(V.DataGridView2).Select(Function(r) r(0) & "|" & r(4) & "|" & r(5)).ToArray())
                                           ' TextBox4 is the sum of the imported totals, 595.000 +
                                           ' 357.000 = 952.000. TextBox3 is the account figure it
                                           ' must match, and Label6 is their difference. Button3
                                           ' stays enabled only while that difference is zero.
                                           Assert.Equal({"952.000", "952.000", "0"}, {V.TextBox4.Text, V.TextBox3.Text, V.Label6.Text})
                                           Assert.True(V.Button3.Enabled)

                                           ' Corregir selects the first cell of a row,
                                           ' double-clicks the grid to open ModifcaFact, sets the
                                           ' total and confirms.
                                           Dim Corregir = Sub(Total As String, Fila As Integer)
                                                              V.DataGridView2.CurrentCell = V.DataGridView2.Rows(Fila).Cells(0)
                                                              Responder(Sub() DobleClicControl(V.DataGridView2), Tipo:=GetType(ModifcaFact),
                                                                        AlAbrir:=Sub(M)
                                                                                     CType(M, ModifcaFact).TextBox4.Text = Total
                                                                                     CType(M, ModifcaFact).Button1.PerformClick()
                                                                                 End Sub)
                                                          End Sub
                                           Corregir("300000", 1)
                                           ' Row 1 goes from 357.000 to 300.000: 595.000 + 300.000
                                           ' = 895.000, and 895.000 − 952.000 = −57.000, which
                                           ' disables writing.
                                           Assert.Equal({"895.000", "-57.000"}, {V.TextBox4.Text, V.Label6.Text})
                                           Assert.False(V.Button3.Enabled)
                                           ' Row 1 is restored first, then row 0 is set to
                                           ' 400.000. That leaves 757.000 and a difference of
                                           ' −195.000.
                                           Corregir("357000", 1)
                                           ' -195.000 está a 595.000 del 400.000 y a 552.000 del 357.000.
                                           Corregir("400000", 0)
                                           ' A double-click on the difference label is expected to
                                           ' select row 1, the document whose total is nearer to
                                           ' that difference.
                                           DobleClicControl(V.Label6)
                                           Assert.Equal(1, V.DataGridView2.CurrentRow.Index)
                                           ' Putting row 0 back at 595.000 returns the difference
                                           ' to zero and enables writing again.
                                           Corregir("595000", 0)
                                           Assert.True(V.Button3.Enabled)
                                           V.Button3.PerformClick()
                                           ' After writing, the account row is flagged and the
                                           ' book's line grid holds the two documents.
                                           Assert.True(CBool(L.DataGridView1.CurrentRow.Cells(4).Value))
                                           Assert.Equal(2, L.DataGridView2.RowCount)
                                       End Sub)
                   Assert.Equal({"2026-12-01|11111111-1|102|595000|2142000|1190000", "2026-12-01|22222222-2|103|357000|2142000|1190000"},
                                Consulta("SELECT date(Fecha), Rut, NumDoc, Monto, Debito, Credito FROM Inventario WHERE Cod = '1102101' ORDER BY Id"))
               End Sub)
    End Sub

    <Fact>
    Sub ImportarComprasCuadraConProveedores()
        EnHilo(Sub()
                   Preparar()
                   Dim Archivo = Csv("RCV_COMPRA_76543210-5_202604.csv", "RCV_COMPRA_76543210-5_202604.csv")
                   EnCuenta("2101101", Sub(L, V)
                                           Responder(Sub() V.Button2.PerformClick(), Archivo:=Archivo)
                                           Assert.Equal({"502|476000", "503|238000"}, Filas(V.DataGridView2).Select(Function(r) r(4) & "|" & r(5)).ToArray())
                                           Assert.Equal("0", V.Label6.Text)
                                           Assert.True(V.Button3.Enabled)
                                       End Sub)
               End Sub)
    End Sub

    <Theory>
    <InlineData("RCV_VENTA_11111111-1_202604.csv", "Este archivo No Pertenece a La Empresa Activa")>
    <InlineData("RCV_VENTA_76543210-5_202504.csv", "Periodo Incorrecto")>
    <InlineData("RCV_COMPRA_76543210-5_202604.csv", "No Es Un Archivo de VENTA")>
    <InlineData("", "Archivo Sin Registros")>
    Sub ArchivoQueNoSirve(Nombre As String, Mensaje As String)
        EnHilo(Sub()
                   Preparar()
                   Dim Archivo As String
                   If Nombre = "" Then
                       ' This name's period differs from the sample's, yet only the empty-file
                       ' message is expected.
                       Archivo = Path.Combine(Environment.CurrentDirectory, "RCV_VENTA_76543210-5_202605.csv")
                       ' Only the sample's first line, its header, is written, so the file has no
                       ' records.
                       File.WriteAllText(Archivo, File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Datos", "RCV_VENTA_76543210-5_202604.csv"))(0) & vbCrLf)
                   Else
                       Archivo = Csv("RCV_VENTA_76543210-5_202604.csv", Nombre)
                   End If
                   EnCuenta("1102101", Sub(L, V)
                                           Assert.Equal({Mensaje}, Responder(Sub() V.Button2.PerformClick(), Archivo:=Archivo))
                                           ' A rejected file leaves the document grid empty and
                                           ' writing disabled.
                                           Assert.Equal(0, V.DataGridView2.RowCount)
                                           Assert.False(V.Button3.Enabled)
                                       End Sub)
               End Sub)
    End Sub

End Class
