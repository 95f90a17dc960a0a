' Computes payroll-style amounts on the form, keeping each raw figure in a label and a formatted
' copy in a text box, with empty fields set to 0 before they are read. The labels act as shared
' state between methods: Gratifica fills Label82 and Nueva_Hora_Extra fills Label83, and
' Suma_Benef_Imponible sums both into Label17. CalculaSalud fills Label58 and Label63, CalculaAFP
' fills Label57, and the two sum methods fill Label64 and Label71, which Sueldo_Liquido then
' subtracts from Label79. TextChanged handlers chain the steps, so writing a total's display box
' reruns the next calculation. Methods without a handler here need their inputs filled before they
' are called.
Partial Public Class Liquidaciones
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Puts the larger of two figures into Label49: 7% of Label78 (only when TextBox52 reads
    ''' "Normal", else 0) and the plan amount in Label62. The part of Label62 above the 7% goes into
    ''' Label63. Example: Label78 500000 gives 35000; "Uf" with TextBox39 2 and Label24 36000 gives
    ''' 72000, so Label63 is 37000 and Label49 is 72000.
    ''' </summary>
    Private Sub CalculaSalud()

        If Trim(TextBox39.Text) = "" Then
            TextBox39.Text = 0
        End If
        If Trim(Label63.Text) = "" Then
            Label63.Text = 0
        End If
        If Trim(Label10.Text) = "" Then
            Label10.Text = 0
        End If
        If Trim(Label17.Text) = "" Then
            Label17.Text = 0
        End If
        If Trim(TextBox20.Text) = "" Then
            TextBox20.Text = 0
        End If
        If Trim(Label78.Text) = "" Then
            Label78.Text = 0
        End If

        ' CInt rounds to a whole Integer using banker's rounding, so the percentage is taken of a
        ' whole amount; Label78 must hold a number, since only emptiness is guarded.
        Dim RentaTotal As Integer = CInt(CDbl(Label78.Text))

        If TextBox52.Text = "Normal" Then
            ' Example: 123457 times 0.07 is 8641.99, which rounds to 8642.
            Label58.Text = Math.Round(RentaTotal * (7 / 100), 0, MidpointRounding.AwayFromZero)
            TextBox37.Text = Format(CDbl(Label58.Text), "###,###")
        Else
            Label58.Text = 0
            TextBox37.Text = 0
        End If

        ' With "Uf", the text in TextBox39 is multiplied by the rate in Label24 through implicit
        ' conversion; any other value takes TextBox39 as the final amount.
        If TextBox38.Text = "Uf" Then
            Label62.Text = Math.Round((TextBox39.Text * Label24.Text), 0, MidpointRounding.AwayFromZero)
            TextBox40.Text = Format(CDbl(Label62.Text), "###,###")
        Else
            Label62.Text = CDbl(TextBox39.Text)
            TextBox40.Text = Format(CDbl(Label62.Text), "###,###")
        End If

        ' When the 7% already covers the plan, the extra is 0, so Label63 never goes negative.
        If CDbl(Label58.Text) >= CDbl(Label62.Text) Then
            Label63.Text = 0
            TextBox41.Text = 0
        Else
            Label63.Text = Label62.Text - Label58.Text
            TextBox41.Text = Format(CInt(Label63.Text), "###,###")
        End If

        ' Because Label63 is either the excess or zero, this sum always equals the larger of
        ' Label58 and Label62.
        Label49.Text = CDbl(Label58.Text) + CDbl(Label63.Text)
        Label49.Text = Math.Round(CDbl(Label49.Text), 0, MidpointRounding.AwayFromZero)
        TextBox35.Text = Format(CInt(Label49.Text), "###,###")

    End Sub
    ''' <summary>
    ''' Multiplies the percentage in TextBox44 by Label78 through implicit text-to-number
    ''' conversion, with no empty guard, so both must already hold numbers. Example: 10 and 500000
    ''' give 50000 in Label57.
    ''' </summary>
    Private Sub CalculaAFP()
        Label57.Text = TextBox44.Text / 100 * Label78.Text
        Label57.Text = Math.Round(CDbl(Label57.Text), 0, MidpointRounding.AwayFromZero)
        TextBox43.Text = Format(CInt(Label57.Text), "###,###")
    End Sub
    ''' <summary>
    ''' Adds the three input boxes, Gratifica's Label82 and Nueva_Hora_Extra's Label83 into Label17;
    ''' it reruns whenever TextBox16, Gratifica's display box, changes.
    ''' </summary>
    Private Sub Suma_Benef_Imponible()
        If Trim(TextBox15.Text) = "" Then
            TextBox15.Text = 0
        End If
        If Trim(TextBox14.Text) = "" Then
            TextBox14.Text = 0
        End If
        If Trim(TextBox13.Text) = "" Then
            TextBox13.Text = 0
        End If
        If Trim(Label82.Text) = "" Then
            Label82.Text = 0
        End If
        If Trim(Label83.Text) = "" Then
            Label83.Text = 0
        End If

        Label17.Text = CDbl(TextBox15.Text) + CDbl(TextBox14.Text) + CDbl(TextBox13.Text) + CDbl(Label82.Text) + CDbl(Label83.Text)
        TextBox9.Text = Format(CInt(Label17.Text), "###,###")
    End Sub

    ''' <summary>
    ''' Fills Label82 only when Label87 reads "Si". Otherwise Label82 and TextBox16 become 0, and
    ''' the TextBox16 handler then reruns Suma_Benef_Imponible.
    ''' </summary>
    Private Sub Gratifica()
        If Label87.Text = "Si" Then
            If Trim(TextBox15.Text) = "" Then
                TextBox15.Text = 0
            End If
            If Trim(TextBox14.Text) = "" Then
                TextBox14.Text = 0
            End If
            If Trim(TextBox13.Text) = "" Then
                TextBox13.Text = 0
            End If
            If Trim(Label82.Text) = "" Then
                Label82.Text = 0
            End If
            If Trim(Label83.Text) = "" Then
                Label83.Text = 0
            End If
            If Trim(Label28.Text) = "" Then
                Label28.Text = 0
            End If

            ' Gratificación art. 50 del Código del Trabajo
            Dim GRA As Integer = CDbl(Label11.Text) + CDbl(TextBox15.Text) + CDbl(TextBox14.Text) + CDbl(TextBox13.Text) + CDbl(Label83.Text)
            ' GRA is an Integer, so the sum and its 25% are each rounded with banker's rounding on
            ' assignment. The base leaves out Label82, which this method writes, but includes
            ' Label83. Label11 is not guarded and must be numeric. Example: a base of 400000 gives
            ' 100000, and with Label28 at 95000, Label82 becomes 95000.
            GRA = GRA * (25 / 100)
            ' Elegir el Monto menor de las dos Gratificaciones
            If GRA > CDbl(Label28.Text) Then
                Label82.Text = Math.Round(CDbl(Label28.Text), 0, MidpointRounding.AwayFromZero)
            Else
                Label82.Text = GRA
            End If
            TextBox16.Text = Format(CDbl(Label82.Text), "###,###")
        Else
            Label82.Text = 0
            TextBox16.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs the calculation only when TextBox4's text is not exactly "0"; the test compares text,
    ''' so an empty or "00" entry still takes the calculation path.
    ''' </summary>
    Private Sub Nueva_Hora_Extra()
        'Permite Tener el Valor de la nueva Hora Extra de acuerdo a la ley
        If Trim(TextBox15.Text) = "" Then
            TextBox15.Text = 0
        End If
        If Trim(TextBox14.Text) = "" Then
            TextBox14.Text = 0
        End If
        If Trim(TextBox13.Text) = "" Then
            TextBox13.Text = 0
        End If
        If Trim(Label82.Text) = "" Then
            Label82.Text = 0
        End If
        If Trim(Label83.Text) = "" Then
            Label83.Text = 0
        End If

        If TextBox4.Text <> "0" Then

            ' The base adds Label10, the three boxes and Label82, but not Label83, which this
            ' method overwrites below.
            Dim valor As Double = Label10.Text + CDbl(TextBox15.Text) + CDbl(TextBox14.Text) + CDbl(TextBox13.Text) + CDbl(Label82.Text)
            ' Example: a base of 500000 gives 3888.85, kept to two decimals.
            Label32.Text = Math.Round(CDbl(valor * (0.0077777)), 2, MidpointRounding.AwayFromZero)
            TextBox8.Text = Format(CDbl(Label32.Text), "###,#####0.00")

            ' NumericUpDown2 supplies the multiplier. With 10 and 3888.85, the product 38888.5
            ' rounds away from zero to 38889 in Label83.
            Label83.Text = Math.Round((CDbl(NumericUpDown2.Value) * Label32.Text), 0, MidpointRounding.AwayFromZero)
            TextBox17.Text = Format(CDbl(Label83.Text), "###,###")

        Else
            ' Besides this method's own outputs, it zeroes Label17 and TextBox9, which
            ' Suma_Benef_Imponible produces, and also TextBox5 and TextBox6.
            Label32.Text = 0
            TextBox8.Text = 0
            Label17.Text = 0
            TextBox9.Text = 0
            TextBox5.Text = 0
            TextBox6.Text = 0
            Label83.Text = 0
            TextBox17.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Totals four boxes and Label86 into Label64; handlers on TextBox50, 49, 48, 57 and 58 call
    ''' it. Writing TextBox47 then reruns Sueldo_Liquido.
    ''' </summary>
    Private Sub Suma_Desc_Laborales()
        If Trim(TextBox50.Text) = "" Then
            TextBox50.Text = 0
        End If
        If Trim(TextBox49.Text) = "" Then
            TextBox49.Text = 0
        End If
        If Trim(TextBox48.Text) = "" Then
            TextBox48.Text = 0
        End If
        If Trim(TextBox57.Text) = "" Then
            TextBox57.Text = 0
        End If
        If Trim(Label86.Text) = "" Then
            Label86.Text = 0
        End If


        Label64.Text = CDbl(TextBox50.Text) + CDbl(TextBox49.Text) + CDbl(TextBox48.Text) + CDbl(TextBox57.Text) + _
                       CDbl(Label86.Text)
        TextBox47.Text = Format(CInt(Label64.Text), "###,###")
    End Sub
    ''' <summary>
    ''' Totals three boxes into Label71; writing TextBox53 then reruns Sueldo_Liquido.
    ''' </summary>
    Private Sub Suma_otros()
        If Trim(TextBox56.Text) = "" Then
            TextBox56.Text = 0
        End If
        If Trim(TextBox55.Text) = "" Then
            TextBox55.Text = 0
        End If
        If Trim(TextBox54.Text) = "" Then
            TextBox54.Text = 0
        End If
        Label71.Text = CDbl(TextBox56.Text) + CDbl(TextBox55.Text) + CDbl(TextBox54.Text)
        TextBox53.Text = Format(CInt(Label71.Text), "###,###")
    End Sub
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        Call Suma_Benef_Imponible()
    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        Call Suma_Desc_Laborales()
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        Call Suma_Desc_Laborales()
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        Call Suma_Desc_Laborales()
    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        Call Suma_Desc_Laborales()
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        Call Suma_Desc_Laborales()
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        Call Suma_otros()
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        Call Suma_otros()
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        Call Suma_otros()
    End Sub

    ''' <summary>
    ''' Adds Label78, Label36 and Label38 into Label79. Its display box TextBox59 then triggers
    ''' Sueldo_Liquido, so a change here flows on to the net result.
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        If Trim(Label78.Text) = "" Then
            Label78.Text = 0
        End If
        If Trim(Label36.Text) = "" Then
            Label36.Text = 0
        End If
        If Trim(Label38.Text) = "" Then
            Label38.Text = 0
        End If
        Label79.Text = CDbl(Label78.Text) + CDbl(Label36.Text) + CDbl(Label38.Text)

        TextBox59.Text = Format(CDbl(Label79.Text), "###,###")

    End Sub

    ''' <summary>
    ''' Same as the TextBox24 handler, so a change in either box refreshes Label79.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If Trim(Label78.Text) = "" Then
            Label78.Text = 0
        End If
        If Trim(Label36.Text) = "" Then
            Label36.Text = 0
        End If
        If Trim(Label38.Text) = "" Then
            Label38.Text = 0
        End If
        Label79.Text = CDbl(Label78.Text) + CDbl(Label36.Text) + CDbl(Label38.Text)

        TextBox59.Text = Format(CDbl(Label79.Text), "###,###")

    End Sub

    ''' <summary>
    ''' Computes the net in Label70 and the total deductions in Label91. It first works out Label69
    ''' and then subtracts it together with Label58, Label57, Label64, Label71 and Label63.
    ''' </summary>
    Private Sub Sueldo_Liquido()
        If Trim(Label58.Text) = "" Then
            Label58.Text = 0
        End If
        If Trim(Label57.Text) = "" Then
            Label57.Text = 0
        End If
        If Trim(Label64.Text) = "" Then
            Label64.Text = 0
        End If
        If Trim(Label71.Text) = "" Then
            Label71.Text = 0
        End If
        If Trim(Label69.Text) = "" Then
            Label69.Text = 0
        End If
        If Trim(Label63.Text) = "" Then
            Label63.Text = 0
        End If
        ' Label69 is 0.6% of Label78 only when TextBox51 reads "Indefinido" and Label92 reads
        ' "Si"; example: 500000 gives 3000.
        If TextBox51.Text = "Indefinido" Then
            If Label92.Text = "Si" Then
                Label69.Text = Math.Round(CDbl(Label78.Text) * (0.6 / 100), 0, MidpointRounding.AwayFromZero)
                TextBox42.Text = Format(CDbl(Label69.Text), "###,###")
            Else
                Label69.Text = 0
                TextBox42.Text = 0
            End If
        Else
            Label69.Text = 0
            TextBox42.Text = 0
        End If
        ' Label79 has no guard here and must be numeric. Example: 600000 less 35000, 50000, 10000,
        ' 0, 3000 and 37000 leaves 465000.
        Label70.Text = CDbl(Label79.Text) - (CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label64.Text) + CDbl(Label71.Text) + CDbl(Label69.Text) + CDbl(Label63.Text))
        Label91.Text = CDbl(Label58.Text) + CDbl(Label57.Text) + CDbl(Label64.Text) + CDbl(Label71.Text) + CDbl(Label69.Text) + CDbl(Label63.Text)
        TextBox60.Text = Format(CDbl(Label91.Text), "###,###")
        ' A zero or negative result resets Label70 and shows 0, so the net never reads below zero.
        If CDbl(Label70.Text) > 0 Then
            TextBox46.Text = Format(CDbl(Label70.Text), "###,###")
        Else
            Label70.Text = 0
            TextBox46.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' TextBox59, TextBox47 and TextBox53 display Label79, Label64 and Label71. A change in any of
    ''' those totals recomputes the net, but only when the formatted text actually differs.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        Call Sueldo_Liquido()
    End Sub

    Private Sub Label79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label79.Click

    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        Call Sueldo_Liquido()
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        Call Sueldo_Liquido()
    End Sub

    Private Sub Label70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label70.Click

    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged

    End Sub
End Class
