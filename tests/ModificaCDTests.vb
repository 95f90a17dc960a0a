Imports DorroTro

Public Class ModificaCDTests

    ' Abre AgreAsiento desde el botón y trabaja en él.
    Private Shared Sub Asiento(Boton As Button, Trabajo As Action(Of AgreAsiento))
        ' Responder runs the click, and Trabajo gets the AgreAsiento window through AlAbrir while
        ' it is open.
        Responder(Sub() Boton.PerformClick(), Tipo:=GetType(AgreAsiento), AlAbrir:=Sub(A) Trabajo(CType(A, AgreAsiento)))
    End Sub

    Private Shared Sub Cargar(M As ModificaCD, Numero As String)
        ' Button1 loads the voucher whose number is in TextBox1.
        M.TextBox1.Text = Numero
        M.Button1.PerformClick()
    End Sub

    <Fact>
    Sub AgregarEditarYGrabar()
        EnHilo(Sub()
                   ConFormulario(Of ModificaCD)(Function() Formularios.Vprincipal.ModificarCDToolStripMenuItem,
                       Sub(M)
                           Cargar(M, "8")
                           ' Voucher 8 as loaded: its Caja line debits 40.000 and is marked with
                           ' no monetary correction.
                           Assert.Equal({"1101101", "Caja", "20-03-2026", "1", "Intereses ganados", "40.000", "0", "No"}, Filas(M.DataGridView1)(0))
                           Assert.Equal("3", M.ComboBox1.Text)
                           Assert.Equal("20-03-2026", M.Label8.Text)
                           ' 5.230.000 is Caja's balance including this voucher: the 5.190.000
                           ' carried from February plus 40.000.
                           Assert.Equal("5.230.000", M.TextBox8.Text)
                           ' Button4 saves the voucher. It is enabled here because debits and
                           ' credits are equal.
                           Assert.True(M.Button4.Enabled)

                           Asiento(M.Button2, Sub(A)
                                                  ' Adds a 10.000 credit line, so credits reach 50.000
                                                  ' against 40.000 of debits and saving becomes
                                                  ' disabled.
                                                  A.RadioButton4.Checked = True
                                                  A.ListBox2.SelectedValue = "4102101"
                                                  A.TextBox1.Text = "Intereses del mes"
                                                  A.TextBox5.Text = "10000"
                                                  A.Button2.PerformClick()
                                              End Sub)
                           Assert.Equal({"4102101", "Otros Ingresos", "20-03-2026", "3", "Intereses del mes", "0", "10.000", "No"}, Filas(M.DataGridView1)(2))
                           Assert.False(M.Button4.Enabled)

                           ' Button5 edits the line under the current cell, so row 0 must be
                           ' selected first.
                           M.DataGridView1.CurrentCell = M.DataGridView1.Rows(0).Cells(0)
                           Asiento(M.Button5, Sub(A)
                                                  Assert.Equal("40.000", A.TextBox4.Text)
                                                  A.TextBox4.Text = "50000"
                                                  A.Button4.PerformClick()
                                              End Sub)
                           Assert.Equal("50.000", M.DataGridView1.Rows(0).Cells(5).Value)
                           ' The debit rises by 10.000, moving Caja from 5.230.000 to 5.240.000
                           ' and balancing the voucher at 50.000 on each side.
                           Assert.Equal("5.240.000", M.TextBox8.Text)
                           ' Otra cuenta, con corrección monetaria: la columna Si/No la sigue.
                           M.DataGridView1.CurrentCell = M.DataGridView1.Rows(2).Cells(0)
                           Asiento(M.Button5, Sub(A)
                                                  A.RadioButton1.Checked = True
                                                  A.ListBox2.SelectedValue = "1201101"
                                                  ' Only the account changes; the 10.000 credit
                                                  ' carries over, as the stored row below shows.
                                                  A.Button4.PerformClick()
                                              End Sub)
                           Assert.Equal({"1201101", "Si"}, {M.DataGridView1.Rows(2).Cells(0).Value, M.DataGridView1.Rows(2).Cells(7).Value})
                           Assert.True(M.Button4.Enabled)
                           ' Exactly one confirmation message is expected from the save.
                           Assert.Equal({"C.Diario Nº: 8 Modificado"}, Responder(Sub() M.Button4.PerformClick()))
                       End Sub)
                   ' The line the grid showed as Si is stored with Cm = 1.
                   Assert.Equal({"1|1101101|50000|0|0", "2|4102101|0|40000|0", "3|1201101|0|10000|1"},
                                Consulta("SELECT NumAS, CodCuenta, Debe, Haber, Cm FROM CompDiario WHERE NumCD = 8 ORDER BY NumAS"))
                   Dim Caja As String() = Nothing
                   Responder(Sub() Formularios.Vprincipal.anualLibroDiarioToolStripMenuItem.PerformClick(), Tipo:=GetType(LibroDiarioAnual),
                             AlAbrir:=Sub(L) Caja = Filas(CType(L, LibroDiarioAnual).DataGridView1).First(Function(r) r(0) = "1101101 Caja"))
                   Assert.Equal("645.000", Caja(3))
               End Sub)
    End Sub

    <Fact>
    Sub ControlesDeAgreAsiento()
        EnHilo(Sub() ConFormulario(Of ModificaCD)(Function() Formularios.Vprincipal.ModificarCDToolStripMenuItem,
            Sub(M)
                Cargar(M, "8")
                ' Probar fills one Caja line and expects the add button to raise exactly the given
                ' message.
                Dim Probar = Sub(Debe As String, Haber As String, Glosa As String, Mensaje As String)
                                 Dim Textos As List(Of String) = Nothing
                                 Asiento(M.Button2, Sub(A)
                                                        A.ListBox2.SelectedValue = "1101101"
                                                        A.TextBox4.Text = Debe : A.TextBox5.Text = Haber : A.TextBox1.Text = Glosa
                                                        Textos = Responder(Sub() A.Button2.PerformClick())
                                                    End Sub)
                                 Assert.Equal({Mensaje}, Textos)
                             End Sub
                Probar("", "", "Retiro", "DEBE o HABER deben tener un valor")
                Probar("0", "0", "Retiro", "Ingresar valor al DEBE o al HABER")
                Probar("10", "10", "Retiro", "Solo se permite un valor al DEBE o al HABER")
                Probar("", "10", "", "Si informacion en Glosa")
                ' A credit of 5.300.000 is more than Caja's balance of 5.230.000.
                Probar("", "5300000", "Retiro", "Saldo insuficiente en CAJA")
                ' None of the rejected lines reached the grid, which still holds the voucher's two
                ' lines.
                Assert.Equal(2, M.DataGridView1.RowCount)
            End Sub))
    End Sub

End Class
