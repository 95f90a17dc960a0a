Imports DorroTro

Public Class RemuneracionesTests

    ' Liquidaciones del trabajador para mayo, calculada con Horas extra.
    Private Shared Sub Liquidar(Rut As String, Horas As Integer, Revisar As Action(Of Liquidaciones))
        ConFormulario(Of Liquidaciones)(Function() Formularios.Vprincipal.IngresoToolStripMenuItem,
            Sub(L)
                ' Index 4 of ComboBox2 is the month stored as 202605 in the saved rows.
                L.ComboBox1.SelectedValue = Rut
                L.ComboBox2.SelectedIndex = 4
                L.NumericUpDown2.Value = Horas
                ' Button2 calculates the payslip before Revisar reads the filled boxes.
                L.Button2.PerformClick()
                Revisar(L)
            End Sub)
    End Sub

    <Fact>
    Sub LiquidacionCalculadaAMano()
        ' Sueldo 640.000 en 30 días; gratificación 25 % = 160.000; hora extra
        ' (640.000 + 160.000) × 0,0077777 = 6.222,16, por 10 horas 62.222; imponible 862.222;
        ' salud 7 % 60.356; AFP 11,44 % 98.638; cesantía 0,6 % 5.173; anticipo 50.000; colación y
        ' movilización 70.000; líquido 932.222 − 214.167 = 718.055.
        EnHilo(Sub() Liquidar("12345678-5", 10,
            Sub(L)
                Assert.Equal({"160.000", "6.222,16", "62.222", "862.222"}, {L.TextBox16.Text, L.TextBox8.Text, L.TextBox17.Text, L.TextBox62.Text})
                ' Each percentage is rounded to whole units: 7 % of 862.222 is 60.355,54, shown as
                ' 60.356. The discounts add up as 60.356 + 98.638 + 5.173 + 50.000 = 214.167.
                Assert.Equal({"60.356", "0", "98.638", "5.173", "50.000"}, {L.TextBox37.Text, L.TextBox41.Text, L.TextBox43.Text, L.TextBox42.Text, L.TextBox47.Text})
                ' 862.222 taxable + 40.000 + 30.000 allowances = 932.222.
                Assert.Equal({"40.000", "30.000", "932.222", "214.167", "718.055"}, {L.TextBox24.Text, L.TextBox25.Text, L.TextBox59.Text, L.TextBox60.Text, L.TextBox46.Text})
            End Sub))
    End Sub

    <Fact>
    Sub GratificacionConTopeYSaludEnUf()
        ' 25 % de 1.500.000 pasa el tope de 209.396; el plan de 4,5 UF a 39.600 es 178.200, y lo
        ' que pasa del 7 % de 1.709.396 (119.658) es el adicional: 58.542.
        EnHilo(Sub() Liquidar("13579246-8", 0,
            Sub(L)
                Assert.Equal("209.396", L.TextBox16.Text)
                ' 1.500.000 + the capped 209.396.
                Assert.Equal("1.709.396", L.TextBox62.Text)
                ' TextBox35 shows 178.200, the larger plan amount, rather than the 7 %.
                Assert.Equal({"119.658", "178.200", "58.542", "178.200"}, {L.TextBox37.Text, L.TextBox40.Text, L.TextBox41.Text, L.TextBox35.Text})
            End Sub))
    End Sub

    <Fact>
    Sub CalcularDeNuevoDaLoMismo()
        EnHilo(Sub() Liquidar("12345678-5", 10,
            Sub(L)
                ' A second calculation on the same form must give the same amounts, with nothing
                ' added twice.
                L.Button2.PerformClick()
                Assert.Equal({"160.000", "62.222", "718.055"}, {L.TextBox16.Text, L.TextBox17.Text, L.TextBox46.Text})
                ' Sin jornada no hay horas extra, pero sí gratificación.
                L.TextBox4.Text = "0"
                L.Button2.PerformClick()
                ' Without overtime the taxable amount is 640.000 + 160.000 = 800.000.
                Assert.Equal({"160.000", "0", "800.000"}, {L.TextBox16.Text, L.TextBox17.Text, L.TextBox62.Text})
            End Sub))
    End Sub

    <Fact>
    Sub OtroMesCambiaElPlanEnUf()
        ' Junio: 4,5 UF a 39.700 = 178.650.
        EnHilo(Sub() Liquidar("13579246-8", 0,
            Sub(L)
                L.ComboBox2.SelectedIndex = 5
                L.Button2.PerformClick()
                ' 178.650 − 119.658 = 58.992. The 7 % does not change because the taxable amount
                ' is the same.
                Assert.Equal({"178.650", "58.992", "178.650"}, {L.TextBox40.Text, L.TextBox41.Text, L.TextBox35.Text})
            End Sub))
    End Sub

    <Fact>
    Sub GrabarOtroTrabajadorGrabaSuLiquidacion()
        ' Carla: 500.000 sin gratificación ni horas extra; salud 35.000 y AFP 57.200.
        EnHilo(Sub() Liquidar("12345678-5", 10,
            Sub(L)
                ' The worker is changed after the calculation, and the row saved belongs to the
                ' newly selected worker.
                L.ComboBox1.SelectedValue = "15975346-2"
                Assert.Equal({"Liquidación grabada"}, Responder(Sub() L.Button3.PerformClick()))
                ' 500.000 − 35.000 − 57.200 = 407.800, with no unemployment insurance or advance
                ' taken off.
                Assert.Equal({"202605|15975346-2|500000|407800"}, Consulta("SELECT Mes, Rut, Imponible, Liquido FROM Liquidaciones WHERE Mes = 202605"))
            End Sub))
    End Sub

    <Fact>
    Sub ContratoAPlazoFijoSinSeguroDeCesantia()
        EnHilo(Sub() Liquidar("15975346-2", 0,
            Sub(L)
                Assert.Equal({"500.000", "0", "0"}, {L.TextBox62.Text, L.TextBox16.Text, L.TextBox42.Text})
            End Sub))
    End Sub

    <Fact>
    Sub MesYaEmitido()
        EnHilo(Sub() ConFormulario(Of Liquidaciones)(Function() Formularios.Vprincipal.IngresoToolStripMenuItem,
            Sub(L)
                ' Selecting a month already issued raises the message as soon as it is chosen.
                Assert.Equal({"La liquidación del mes 4-2026 ya fue emitida"}, Responder(Sub() L.ComboBox2.SelectedIndex = 3))
                L.ComboBox2.SelectedIndex = 4
                L.Button2.PerformClick()
                Assert.Equal({"Liquidación grabada"}, Responder(Sub() L.Button3.PerformClick()))
                ' A second save for the same month is refused, and the table keeps one row.
                Assert.Equal({"La liquidación del mes 5-2026 ya fue emitida"}, Responder(Sub() L.Button3.PerformClick()))
                ' 800.000 − 56.000 − 91.520 − 4.800 − 50.000 + 70.000 = 667.680, the default
                ' worker's payslip without overtime.
                Assert.Equal({"202605|12345678-5|800000|667680"}, Consulta("SELECT Mes, Rut, Imponible, Liquido FROM Liquidaciones WHERE Mes = 202605"))
            End Sub))
    End Sub

    <Fact>
    Sub ListasDeSaludYCcaf()
        EnHilo(Sub()
                   ConFormulario(Of Salud)(Function() Formularios.Vprincipal.SaludToolStripMenuItem,
                       Sub(S)
                           Assert.Equal(4, S.ListBox2.Items.Count)
                           ' Selecting an entry fills its code and name boxes.
                           S.ListBox2.SelectedIndex = 1
                           Assert.Equal({"01", "Banmédica"}, {S.TextBox1.Text, S.TextBox2.Text})
                       End Sub)
                   ' Opened through Responder, so the checks in AlAbrir run while the form is
                   ' open.
                   Responder(Sub() Formularios.Vprincipal.CCAFToolStripMenuItem.PerformClick(), Tipo:=GetType(Ccaf),
                       AlAbrir:=Sub(C)
                                    Dim Caja = CType(C, Ccaf)
                                    Assert.Equal(4, Caja.ListBox2.Items.Count)
                                    Caja.ListBox2.SelectedIndex = 2
                                    Assert.Equal({"02", "La Araucana"}, {Caja.TextBox1.Text, Caja.TextBox2.Text})
                                End Sub)
               End Sub)
    End Sub

End Class
