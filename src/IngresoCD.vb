Imports System.Data.OleDb
''' <summary>
''' El comprobante diario en ingreso: sus líneas se agregan aquí, se editan en EditDatgridCD y se
''' graban en CompDiario con Button4. ComboBox2 abre los diálogos que contabilizan el mes.
''' </summary>
Public Class IngresoCD

    Private Sub IngresoCD_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Tabla As New OleDbDataAdapter("Select Cod, Descr From PCuenta ORDER BY Descr ASC", Conexion())
        Dim Ds As New DataSet
        Ds.Tables.Add("PCuenta")
        Tabla.Fill(Ds.Tables("PCuenta"))
        ComboBox3.ValueMember = "Cod"
        ComboBox3.DisplayMember = "Descr"
        ComboBox3.DataSource = Ds.Tables("PCuenta")
        Numerar()
        ' El mes actual si cae en el ejercicio abierto; si no, enero.
        ComboBox1.SelectedIndex = If(Year(Today) = CInt(Vprincipal.TextBox9.Text), Month(Today), 1) - 1
        ComboBox2.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' El número siguiente es MAX(NumCD) + 1, ligado a Label3 como lo dejan los diálogos de
    ''' contabilización.
    ''' </summary>
    Private Sub Numerar()
        Dim Ad As New OleDbDataAdapter("Select MAX(NumCD) As NumCD From CompDiario", Conexion())
        Dim Ds As New DataSet
        Ds.Tables.Add("CompDiario")
        Ad.Fill(Ds.Tables("CompDiario"))
        Label3.DataBindings.Clear()
        Label3.Text = ""
        Label3.DataBindings.Add("Text", Ds.Tables("CompDiario"), "NumCD")
        Label3.Text = Val(Label3.Text) + 1
    End Sub

    ''' <summary>
    ''' Saldo de Caja (1101101): Debe menos Haber del año hasta la fecha, más las líneas de Caja del
    ''' comprobante.
    ''' </summary>
    Private Sub SaldoCaja()
        Dim Saldo As Integer = MisFunc.SaldoCaja(DateTimePicker1.Value.Date, 0)
        For Each Fila As DataGridViewRow In DataGridView1.Rows
            If Fila.Cells(4).Value = "1101101" Then Saldo += CInt(Fila.Cells(6).Value) - CInt(Fila.Cells(7).Value)
        Next
        TextBox8.Text = FormatNumber(Saldo, 0)
    End Sub

    ' La fecha queda dentro del mes elegido, en su último día.
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Maxdate As Date = DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(ComboBox1.Text) + 1, 0)
        DateTimePicker1.MinDate = New Date(1900, 1, 1)
        DateTimePicker1.MaxDate = New Date(2050, 1, 1)
        DateTimePicker1.MinDate = New Date(CInt(Vprincipal.TextBox9.Text), CInt(ComboBox1.Text), 1)
        DateTimePicker1.MaxDate = Maxdate
        DateTimePicker1.Value = Maxdate
        SaldoCaja()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        If ComboBox1.SelectedIndex >= 0 Then SaldoCaja()
    End Sub

    ''' <summary>
    ''' Agrega una línea con la cuenta, la glosa y el Debe o el Haber, con los controles de
    ''' EditDatgridCD.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim mititulo As String = "Error De Ingreso"
        Dim botones As MessageBoxButtons = MessageBoxButtons.OK
        If Trim(TextBox4.Text) = "" And Trim(TextBox5.Text) = "" Then
            MessageBox.Show("DEBE o HABER deben tener un valor", mititulo, botones, MessageBoxIcon.Warning)
        ElseIf Trim(TextBox1.Text) = "" Then
            MessageBox.Show("GLOSA deben tener un valor", mititulo, botones, MessageBoxIcon.Warning)
        ElseIf Val(TextBox4.Text) < 1 And Val(TextBox5.Text) < 1 Then
            MessageBox.Show("Ingresar valor al DEBE o al HABER", mititulo, botones, MessageBoxIcon.Warning)
        ElseIf Val(TextBox4.Text) > 0 And Val(TextBox5.Text) > 0 Then
            MessageBox.Show("Solo se permite un valor al DEBE o al HABER", mititulo, botones, MessageBoxIcon.Warning)
        ElseIf ComboBox3.SelectedValue = "1101101" And Val(TextBox5.Text) > CInt(TextBox8.Text) Then
            MessageBox.Show("Saldo insuficiente en CAJA $" & TextBox8.Text, mititulo, botones, MessageBoxIcon.Warning)
        Else
            DataGridView1.Rows.Add(Label3.Text, DataGridView1.RowCount + 1, DateTimePicker1.Value.ToShortDateString, TextBox1.Text,
                ComboBox3.SelectedValue, ComboBox3.Text, FormatNumber(Val(TextBox4.Text), 0), FormatNumber(Val(TextBox5.Text), 0))
            TextBox4.Text = ""
            TextBox5.Text = ""
            Totalizar()
        End If
    End Sub

    ''' <summary>
    ''' Totales, diferencia, íconos y botones con la regla de EditDatgridCD: solo un comprobante
    ''' cuadrado se puede grabar.
    ''' </summary>
    Private Sub Totalizar()
        Dim suma1 As Integer = 0
        Dim suma2 As Integer = 0
        For Each caja As DataGridViewRow In DataGridView1.Rows
            suma1 += caja.Cells("column7").Value
            suma2 += caja.Cells("column8").Value
        Next
        Dim Cuadra As Boolean = suma1 = suma2
        PictureBox1.Visible = Cuadra
        PictureBox2.Visible = Not Cuadra
        Button3.Enabled = Cuadra
        Button7.Enabled = Cuadra
        Button4.Enabled = Cuadra
        CheckBox1.Enabled = Cuadra
        Label14.Text = "Dif. " & FormatNumber(suma2 - suma1, 0)
        TextBox6.Text = FormatNumber(suma1, 0)
        TextBox7.Text = FormatNumber(suma2, 0)
        SaldoCaja()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If DataGridView1.CurrentRow IsNot Nothing Then EditDatgridCD.ShowDialog()
    End Sub

    ''' <summary>
    ''' Graba el comprobante cuadrado en CompDiario y deja el formulario como lo dejan los diálogos
    ''' de contabilización.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim Cn As OleDbConnection = Conexion()
        Try
            Cn.Open()
            ' Las líneas se graban juntas: cerrar sin confirmar no deja ninguna.
            Dim Transaccion As OleDbTransaction = Cn.BeginTransaction()
            For Each Fila As DataGridViewRow In DataGridView1.Rows
                Using comand As New OleDbCommand()
                    With comand
                        .CommandText = "INSERT INTO CompDiario(NumCD,NumAS,FechaCD,Glosa,CodCuenta,DesCuenta,Debe,Haber,Apertura,Cm,Origen) VALUES (@NumCD, @NumAS, @FechaCD, @Glosa, @CodCuenta, @DesCuenta, @Debe, @Haber, @Apertura, @Cm, @Origen)"
                        .CommandType = CommandType.Text
                        .Connection = Cn
                        .Transaction = Transaccion
                        .Parameters.AddWithValue("@NumCD", OleDbType.Integer).Value = CInt(Fila.Cells("Column1").Value)
                        .Parameters.AddWithValue("@NumAS", OleDbType.Integer).Value = CInt(Fila.Cells("Column2").Value)
                        .Parameters.AddWithValue("@FechaCD", OleDbType.Date).Value = Fila.Cells("Column3").Value
                        .Parameters.AddWithValue("@Glosa", OleDbType.VarChar).Value = Fila.Cells("Column4").Value
                        .Parameters.AddWithValue("@CodCuenta", OleDbType.VarChar).Value = Fila.Cells("Column5").Value
                        .Parameters.AddWithValue("@DesCuenta", OleDbType.VarChar).Value = Fila.Cells("Column6").Value
                        .Parameters.AddWithValue("@Debe", OleDbType.Integer).Value = CInt(Fila.Cells("Column7").Value)
                        .Parameters.AddWithValue("@Haber", OleDbType.Integer).Value = CInt(Fila.Cells("Column8").Value)
                        .Parameters.AddWithValue("@Apertura", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Cm", OleDbType.VarChar).Value = 0
                        .Parameters.AddWithValue("@Origen", OleDbType.VarChar).Value = "IngresoCD"
                    End With
                    comand.ExecuteNonQuery()
                End Using
            Next
            Transaccion.Commit()
            Cn.Close()
            MessageBox.Show("C.Diario Nº: " & Label3.Text & " Contabilizado", "DorroTro", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Numerar()
            TextBox1.Text = ""
            Button4.Enabled = False
            Button7.Enabled = False
            Button2.Enabled = True
            DataGridView1.Rows.Clear()
            DateTimePicker1.Select()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Cn.State = ConnectionState.Open Then Cn.Close()
        End Try
    End Sub

    ' Los diálogos que contabilizan el mes; al cerrarse dejan ComboBox2 en 0.
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.Text
            Case "Ventas del Mes"
                ImportarValoresVenta.ShowDialog()
            Case "Compras del Mes"
                ComprasDelMes.ShowDialog()
            Case "Nota de Crédito"
                Dialogo(NotadeCredito)
            Case "Pago Clientes"
                PagoClientes.ShowDialog()
            Case "Pago Proveedores"
                PagoProvedores.ShowDialog()
        End Select
    End Sub

    Private Sub IngresoCD_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class
