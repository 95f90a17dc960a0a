Imports System.IO
Imports DorroTro

Public Class VprincipalTests

    ''' <summary>
    ''' Checks the full open-and-close cycle: opening fills the company fields and swaps menu
    ''' states, a second open is refused, and closing reverses everything.
    ''' </summary>
    <Fact>
    Sub AbrirEmpresaLlenaDatosYActivaMenus()
        EnHilo(Sub()
                   Dim Ruta = Preparar()
                   ' An empty result means opening the prepared company produced no message text.
                   Assert.Empty(Abrir(Ruta))
                   Dim V = Formularios.Vprincipal
                   Assert.Equal("76543210-5", V.TextBox1.Text)
                   Assert.Equal("Comercial Ejemplo Ltda.", V.TextBox2.Text)
                   Assert.Equal("Concepción", V.TextBox4.Text)
                   Assert.Equal("2026", V.TextBox9.Text)
                   Assert.Equal(Ruta, V.Strip2.Text)
                   Assert.True(V.IngresoCDToolStripMenuItem.Enabled)
                   Assert.True(V.BtnCerrar.Enabled)
                   Assert.False(V.BtnAbrir.Enabled)
                   ' The opened path must also be saved in the application settings, not only
                   ' shown in the status strip.
                   Assert.Equal(Ruta, DorroTro.My.MySettings.Default.Ruta1)

                   ' Una segunda apertura se rechaza.
                   Assert.Equal({"Debe Cerrar Empresa Activa"}, Responder(Sub() CType(V.ListControl2.Controls(0), Button).PerformClick()))

                   ' Closing must clear the fields and restore the menu and button states that
                   ' existed before opening.
                   V.CerrarToolStripMenuItem.PerformClick()
                   Assert.Equal("", V.TextBox1.Text)
                   Assert.False(V.IngresoCDToolStripMenuItem.Enabled)
                   Assert.True(V.BtnAbrir.Enabled)
                   Assert.False(V.BtnCerrar.Enabled)
               End Sub)
    End Sub

    ''' <summary>
    ''' Three failure cases: a missing file, a wrong extension, and a .accdb file whose content is
    ''' not a database.
    ''' </summary>
    <Theory>
    <InlineData("NoExiste.accdb", "No Existe El Archivo En La Ruta Selecionada")>
    <InlineData("Otro.txt", "El archivo no tiene un formato ContabioBio3")>
    <InlineData("Roto.accdb", "Imposible abrir este archivo")>
    Sub ArchivoInvalidoDejaMenusCerrados(Archivo As String, Mensaje As String)
        EnHilo(Sub()
                   Dim Ruta = Path.Combine(Path.GetDirectoryName(Preparar()), Archivo)
                   ' Only the missing-file case skips writing; the other two get a plain text file
                   ' so the format or open check fails.
                   If Archivo <> "NoExiste.accdb" Then File.WriteAllText(Ruta, "no es una base de datos")
                   Dim Textos = Abrir(Ruta)
                   Assert.Single(Textos)
                   ' StartsWith is used because the message may carry extra detail after this
                   ' prefix.
                   Assert.StartsWith(Mensaje, Textos(0))
                   Dim V = Formularios.Vprincipal
                   ' An empty Label1 shows that no company was left loaded after the failure.
                   Assert.Equal("", V.Label1.Text)
                   Assert.False(V.IngresoCDToolStripMenuItem.Enabled)
                   Assert.False(V.BtnCerrar.Enabled)
               End Sub)
    End Sub

    <Fact>
    Sub EmpresaConDatoVacioNoQuedaAbierta()
        EnHilo(Sub()
                   Dim Ruta = Preparar()
                   ' A null GiroEmpresa must make opening fail with the same message as a corrupt
                   ' file.
                   Consulta("UPDATE Empresas SET GiroEmpresa = NULL")
                   Assert.StartsWith("Imposible abrir este archivo", Abrir(Ruta).Single())
                   Assert.Equal("", Formularios.Vprincipal.TextBox1.Text)
                   ' Con el dato escrito, la empresa se abre sin cerrar otra antes.
                   Consulta("UPDATE Empresas SET GiroEmpresa = 'Venta'")
                   ' This succeeds without a close, so the failed open left no active company;
                   ' otherwise "Debe Cerrar Empresa Activa" would appear.
                   Assert.Empty(Abrir(Ruta))
                   Assert.Equal("76543210-5", Formularios.Vprincipal.TextBox1.Text)
               End Sub)
    End Sub

    <Fact>
    Sub LibroDiarioAnualSumaCadaMesPorCuenta()
        EnHilo(Sub()
                   Abrir(Preparar())
                   Dim Filas As New List(Of String())
                   Responder(Sub() Formularios.Vprincipal.anualLibroDiarioToolStripMenuItem.PerformClick(),
                             AlAbrir:=Sub(F)
                                          ' The callback reads the grid of the LibroDiarioAnual
                                          ' form when it opens, turning empty cells into "".
                                          For Each R As DataGridViewRow In CType(F, LibroDiarioAnual).DataGridView1.Rows
                                              Filas.Add(R.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, "").ToString).ToArray())
                                          Next
                                      End Sub, Tipo:=GetType(LibroDiarioAnual))
                   ' Caja: enero 5.000.000 + 800.000, febrero 1.190.000 + 200.000, marzo 595.000 + 40.000.
                   Dim Caja = Filas.First(Function(f) f(0) = "1101101 Caja")
                   ' Columns 1 to 4 are January to April: 5.000.000+800.000=5.800.000,
                   ' 1.190.000+200.000=1.390.000, 595.000+40.000=635.000, and April has no
                   ' entries.
                   Assert.Equal({"5.800.000", "1.390.000", "635.000", "0"}, Caja.Skip(1).Take(4).ToArray())
                   ' Index 13 comes after the twelve monthly columns and holds the year sum:
                   ' 5.800.000+1.390.000+635.000=7.825.000.
                   Assert.Equal("7.825.000", Caja(13))
                   ' Un renglón Total cierra cada grupo (1, 2, 3 y 4).
                   Assert.Equal(4, Filas.Where(Function(f) f(0) = "Total").Count)
                   Assert.Equal("Total", Filas.Last()(0))
                   ' The row just before the first 2101101 account must be Total, so group 1
                   ' closes before group 2 starts.
                   Assert.Equal("Total", Filas(Filas.FindIndex(Function(f) f(0).StartsWith("2101101")) - 1)(0))
               End Sub)
    End Sub

End Class
