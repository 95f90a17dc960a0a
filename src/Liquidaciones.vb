' A payroll settlement form: the user picks a worker and a month, the form loads that worker's pay
' data and the month's indices, computes daily pay, period pay, income totals and the AFP
' deduction, and can save one settlement row. Load fills the worker list and selects a month; each
' change of worker or month reloads the labels and text boxes that the calculations then read.
' Button2 runs the calculation chain, and Button3 reruns it before inserting. Labels act as shared
' numeric storage between methods, so a calculation must run after the selection handler has
' filled them.
Imports System.Data.OleDb
Partial Public Class Liquidaciones
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label

    ''' <summary>
    ''' Used only by BuscarAnoMes, which rebuilds both the string and the connection on every call.
    ''' </summary>
    Dim Con21 As String
    Dim MiConexion21 As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Returns True when Liquidaciones already holds any row whose Mes equals the given AAAAMM
    ''' value.
    ''' </summary>
    Private Function BuscarAnoMes(ByVal AnoMes As Integer) As Boolean
        Dim encontrado As Boolean = False
        Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
        Dim Sql4 As String = ""
        Sql4 = "SELECT COUNT(*) " &
                        "FROM Liquidaciones " &
                        "WHERE Mes = @MesAno"
        MiConexion21 = New OleDb.OleDbConnection(Con21)
        ' The connection opens before the Try, so if Open fails the exception propagates and
        ' Finally does not run.
        MiConexion21.Open()
        Dim Consulta As OleDb.OleDbCommand = New OleDb.OleDbCommand(Sql4, MiConexion21)

        Consulta.Parameters.AddWithValue("@MesAno", AnoMes)
        Dim linerecord As Integer
        Try
            ' ExecuteScalar returns an Object; it is implicitly converted to Integer here.
            linerecord = Consulta.ExecuteScalar() 'recogemos el dato
        Finally
            MiConexion21.Close()
        End Try
        If linerecord = 0 Then
            encontrado = False
        Else
            encontrado = True
        End If
        Return encontrado
    End Function

    Private Sub Calculos()
        ' Daily pay is the monthly salary over 30, rounded to 2 decimals away from zero. For
        ' example, 450000 / 30 gives 15000.00.
        Me.Label12.Text = Math.Round(Me.Label10.Text / 30.0, 2, MidpointRounding.AwayFromZero)
        TextBox6.Text = Format((CDbl(Me.Label12.Text)), "###,#####0.00")
        ' Period pay is daily pay times the days worked: 15000.00 × 20 days gives 300000.
        Label11.Text = ((Me.Label12.Text) * NumericUpDown1.Value).ToString
        TextBox5.Text = Format((CDbl(Me.Label11.Text)), "###,###")
        Suma_Benef_Imponible()
        ' The CInt conversions need every label and box to hold a number, so they must already
        ' have been filled by the selection handler.
        Me.Label78.Text = CInt(Me.Label11.Text) + CInt(Me.TextBox20.Text) + CInt(Me.Label17.Text) 'Total Ingresos
        TextBox62.Text = Format(CDbl(Me.Label78.Text), "###,###")
        Me.Label79.Text = CInt(Me.Label36.Text) + CInt(Me.Label38.Text) + CInt(Me.Label78.Text) 'Liquido a pagar
        TextBox59.Text = Format(CDbl(Me.Label79.Text), "###,###")
        ' The AFP amount is total income times the worker's rate over 100, rounded to whole units.
        ' For example, 500000 × 11.44 / 100 gives 57200.
        Me.Label57.Text = Math.Round(Me.Label78.Text * (Me.TextBox44.Text / 100), 0, MidpointRounding.AwayFromZero)
        TextBox43.Text = Format(CInt(Me.Label57.Text), "###,###")
    End Sub


    ' El mes de la liquidación como AAAAMM, el de Liquidaciones.Mes y RemuIndices.Mes.
    Private Function AnoMes() As Integer
        ' For example, month "7" gives year × 100 + 7, so the months of one year compare as
        ' consecutive integers.
        Return CInt(Vprincipal.TextBox9.Text) * 100 + CInt(ComboBox2.Text)
    End Function

    Private Sub Liquidaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ad As New OleDbDataAdapter("Select * From Trabajadores ORDER BY Nombre", Conexion())
        Dim Trabajadores As New DataTable
        Ad.Fill(Trabajadores)
        ' ValueMember and DisplayMember are set before DataSource so that binding shows names and
        ' SelectedValue returns the Rut.
        ComboBox1.ValueMember = "Rut"
        ComboBox1.DisplayMember = "Nombre"
        ComboBox1.DataSource = Trabajadores
        ' Selects the current month when the year in Vprincipal.TextBox9 is this year, otherwise
        ' January (index 0).
        ComboBox2.SelectedIndex = If(Year(Today) = CInt(Vprincipal.TextBox9.Text), Month(Today), 1) - 1
    End Sub

    ''' <summary>
    ''' Los datos del trabajador elegido y los índices del mes (UF y tope de la gratificación de
    ''' Parametros3.accdb). Avisa si la liquidación del mes ya fue emitida.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        Dim Trabajador As DataRowView = TryCast(ComboBox1.SelectedItem, DataRowView)
        ' Binding the DataSource raises this event before a month is selected, and the
        ' SelectedIndex < 0 check stops that early call.
        If Trabajador Is Nothing OrElse ComboBox2.SelectedIndex < 0 Then Exit Sub
        ' Inputs are reset only when the worker changes; changing only the month keeps what was
        ' typed.
        If sender Is ComboBox1 Then
            ' Otro trabajador: los días, horas extra, bonos y descuentos escritos eran del anterior.
            NumericUpDown1.Value = 30
            NumericUpDown2.Value = 0
            ' Assigning 0 to Text stores the string "0", which the later CInt conversions accept.
            For Each Caja In {TextBox13, TextBox14, TextBox15, TextBox20, TextBox48, TextBox49, TextBox50, TextBox57, TextBox54, TextBox55, TextBox56}
                Caja.Text = 0
            Next
        End If
        Label10.Text = Trabajador("Sueldo")
        TextBox4.Text = Trabajador("Jornada")
        TextBox51.Text = Trabajador("Contrato")
        TextBox52.Text = Trabajador("Salud")
        TextBox38.Text = Trabajador("TipoPlan")
        TextBox39.Text = Trabajador("Plan")
        TextBox44.Text = Trabajador("TasaAfp")
        Label36.Text = Trabajador("Colacion")
        Label38.Text = Trabajador("Movilizacion")
        TextBox24.Text = Format(CDbl(Label36.Text), "###,###")
        TextBox25.Text = Format(CDbl(Label38.Text), "###,###")
        Label86.Text = Trabajador("Anticipo")
        Label87.Text = Trabajador("Gratificacion")
        Label92.Text = Trabajador("Seguro")
        Suma_Desc_Laborales()

        Dim Indices As New DataTable
        ' The relative Data Source resolves against the process's current directory, not the path
        ' in Vprincipal.Strip2. The adapter opens and closes this connection itself during Fill.
        Dim Ad As New OleDbDataAdapter("Select * From RemuIndices Where Mes = ?", New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Parametros3.accdb"))
        ' OleDb binds parameters by position, so the "?" takes this value whatever name it is
        ' given.
        Ad.SelectCommand.Parameters.AddWithValue("@Mes", AnoMes())
        Ad.Fill(Indices)
        If Indices.Rows.Count = 0 Then
            MessageBox.Show("No hay índices para el mes " & ComboBox2.Text & "-" & Vprincipal.TextBox9.Text, "Liquidaciones", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Without indices the UF and gratification cap become 0, and later calculations use
            ' those zeros.
            Label24.Text = 0
            Label28.Text = 0
        Else
            Label24.Text = Indices.Rows(0)("Uf")
            Label28.Text = Indices.Rows(0)("TopeGratificacion")
        End If
        ' The check runs on every change of worker or month, but it only warns; saving is blocked
        ' in Button3_Click.
        If BuscarAnoMes(AnoMes()) Then
            MessageBox.Show("La liquidación del mes " & ComboBox2.Text & "-" & Vprincipal.TextBox9.Text & " ya fue emitida", "Liquidaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Calcula la liquidación: el pago del período, la gratificación, las horas extra y de nuevo
    ''' los totales, la salud, la AFP y el líquido. Cada cálculo parte como en un formulario recién
    ''' abierto: Gratifica no lee las horas extra de un cálculo anterior.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Label82.Text = 0
        Label83.Text = 0
        ' The first pass fills the period pay and totals from the current inputs before Gratifica
        ' and Nueva_Hora_Extra run.
        Calculos()
        Gratifica()
        Nueva_Hora_Extra()
        ' The second pass recomputes the totals and the AFP after those two calls.
        Calculos()
        ' TextBox62 y TextBox59 no cambian si solo cambió la UF del mes; la AFP ya la dejó Calculos.
        CalculaSalud()
        ' Sueldo_Liquido runs after CalculaSalud, so it comes last in the chain.
        Sueldo_Liquido()
    End Sub

    ' Graba la liquidación del mes si no fue emitida, calculada para el trabajador y el mes elegidos.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The check is by month only, so once any worker has a row for that month, nothing more
        ' can be saved for it.
        If BuscarAnoMes(AnoMes()) Then
            MessageBox.Show("La liquidación del mes " & ComboBox2.Text & "-" & Vprincipal.TextBox9.Text & " ya fue emitida", "Liquidaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Recalculating first makes the saved Imponible (Label78) and Liquido (Label70) match the
        ' current inputs, not a stale earlier calculation.
        Button2_Click(Button2, EventArgs.Empty)
        Using Cn As OleDbConnection = Conexion(),
              Cmd As New OleDbCommand("INSERT INTO Liquidaciones (Mes, Rut, Imponible, Liquido) VALUES (@Mes, @Rut, @Imponible, @Liquido)", Cn)
            Cmd.Parameters.AddWithValue("@Mes", AnoMes())
            ' SelectedValue is the Rut because ValueMember was set to "Rut" in Load.
            Cmd.Parameters.AddWithValue("@Rut", ComboBox1.SelectedValue)
            Cmd.Parameters.AddWithValue("@Imponible", CInt(Label78.Text))
            Cmd.Parameters.AddWithValue("@Liquido", CInt(Label70.Text))
            Cn.Open()
            ' The Using block disposes the command and the connection even if the insert throws.
            Cmd.ExecuteNonQuery()
        End Using
        MessageBox.Show("Liquidación grabada", "Liquidaciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ' El total imponible cambió: la salud y la AFP se calculan sobre él.
    Private Sub TextBox62_TextChanged(sender As Object, e As EventArgs) Handles TextBox62.TextChanged
        ' The handler runs only when the text actually changes, which is why Button2_Click also
        ' calls CalculaSalud directly.
        CalculaSalud()
        CalculaAFP()
    End Sub

    ' Al pulsar un descuento se selecciona su valor para escribir encima.
    Private Sub TextBox54_Click(sender As Object, e As EventArgs) Handles TextBox54.Click, TextBox57.Click
        ' One handler serves both boxes, so sender identifies which box to select.
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub Liquidaciones_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Disposing on Closed releases the form's controls and components once the window has
        ' closed.
        Me.Dispose()
    End Sub

End Class
