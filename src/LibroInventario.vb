Imports System.Data.OleDb
''' <summary>
''' El libro de inventario del mes de ComboBox1: las cuentas con su saldo (celda 1 código, 2
''' nombre, 3 saldo, 4 listo, 5 débito, 6 crédito) y, para la cuenta actual, las líneas de
''' Inventario que la detallan (DataGridView2). Button3 agrega una línea con TextBox2 y TextBox3
''' mientras las líneas no cubran el saldo; VerCuenta muestra la cuenta y trae sus líneas.
''' </summary>
Public Class LibroInventario

    ' El primer día del mes elegido: la fecha de las líneas de Inventario del mes.
    Private Function Periodo() As Date
        Return DateSerial(CInt(Vprincipal.TextBox9.Text), CInt(ComboBox1.Text), 1)
    End Function

    Private Sub LibroInventario_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 11
    End Sub

    ''' <summary>
    ''' Las cuentas con movimientos del año hasta el fin del mes, con su Debe, Haber y saldo; una
    ''' cuenta está lista cuando sus líneas del mes suman su saldo.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Ad As New OleDbDataAdapter("SELECT CodCuenta, MAX(DesCuenta) AS DesCuenta, SUM(Debe) AS Debe, SUM(Haber) AS Haber FROM CompDiario WHERE FechaCD BETWEEN ? AND ? GROUP BY CodCuenta ORDER BY CodCuenta", Conexion())
        Ad.SelectCommand.Parameters.Add("@Desde", OleDbType.Date).Value = DateSerial(CInt(Vprincipal.TextBox9.Text), 1, 1)
        Ad.SelectCommand.Parameters.Add("@Hasta", OleDbType.Date).Value = Periodo().AddMonths(1).AddDays(-1)
        Dim Cuentas As New DataTable
        Ad.Fill(Cuentas)
        Dim Detalle As New OleDbDataAdapter("SELECT Cod, SUM(Monto) AS Monto FROM Inventario WHERE Fecha = ? GROUP BY Cod", Conexion())
        Detalle.SelectCommand.Parameters.Add("@Fecha", OleDbType.Date).Value = Periodo()
        Dim Registrado As New DataTable
        Detalle.Fill(Registrado)
        DataGridView1.Rows.Clear()
        For Each Cuenta As DataRow In Cuentas.Rows
            Dim Saldo As Long = Math.Abs(CLng(Cuenta("Debe")) - CLng(Cuenta("Haber")))
            Dim Suma = Registrado.Select("Cod = '" & Cuenta("CodCuenta") & "'")
            Dim Listo As Boolean = Suma.Length > 0 AndAlso CLng(Suma(0)("Monto")) >= Saldo
            DataGridView1.Rows.Add(DataGridView1.RowCount + 1, Cuenta("CodCuenta"), Cuenta("DesCuenta"), FormatNumber(Saldo, 0), Listo,
                FormatNumber(Cuenta("Debe"), 0), FormatNumber(Cuenta("Haber"), 0))
        Next
        Rellenar2()
    End Sub

    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        Rellenar2()
    End Sub

    ''' <summary>
    ''' Las líneas de Inventario del mes de la cuenta actual; Button3 queda activo mientras no
    ''' cubran su saldo.
    ''' </summary>
    Friend Sub Rellenar2()
        DataGridView2.Rows.Clear()
        Button3.Enabled = False
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim Ad As New OleDbDataAdapter("SELECT * FROM Inventario WHERE Cod = ? AND Fecha = ? ORDER BY Id", Conexion())
        Ad.SelectCommand.Parameters.AddWithValue("@Cod", DataGridView1.CurrentRow.Cells(1).Value)
        Ad.SelectCommand.Parameters.Add("@Fecha", OleDbType.Date).Value = Periodo()
        Dim Lineas As New DataTable
        Ad.Fill(Lineas)
        Dim Suma As Long = 0
        For Each Linea As DataRow In Lineas.Rows
            DataGridView2.Rows.Add(CDate(Linea("Fecha")).ToShortDateString, Linea("Rut"), Linea("NumDoc"), Linea("Desc"), FormatNumber(Linea("Monto"), 0))
            Suma += CLng(Linea("Monto"))
        Next
        Button3.Enabled = Suma < CLng(DataGridView1.CurrentRow.Cells(3).Value)
    End Sub

    ' Agrega una línea de detalle a la cuenta actual.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Cuenta As DataGridViewRow = DataGridView1.CurrentRow
        If Cuenta Is Nothing OrElse Trim(TextBox2.Text) = "" OrElse Val(TextBox3.Text) = 0 Then Exit Sub
        Try
            Using Cn As OleDbConnection = Conexion(), Cmd As New OleDbCommand("INSERT INTO Inventario([Fecha],[Cod],[Cuenta],[Rut],[NumDoc],[Desc],[Monto],[Debito],[Credito]) VALUES (@Fecha,@Cod,@Cuenta,@Rut,@NumDoc,@Desc,@Monto,@Debito,@Credito)", Cn)
                Cmd.Parameters.Add("@Fecha", OleDbType.Date).Value = Periodo()
                Cmd.Parameters.AddWithValue("@Cod", Cuenta.Cells(1).Value)
                Cmd.Parameters.AddWithValue("@Cuenta", Cuenta.Cells(2).Value)
                Cmd.Parameters.AddWithValue("@Rut", "")
                Cmd.Parameters.AddWithValue("@NumDoc", "")
                Cmd.Parameters.AddWithValue("@Desc", TextBox2.Text)
                Cmd.Parameters.AddWithValue("@Monto", CInt(TextBox3.Text))
                Cmd.Parameters.AddWithValue("@Debito", CInt(Cuenta.Cells(5).Value))
                Cmd.Parameters.AddWithValue("@Credito", CInt(Cuenta.Cells(6).Value))
                Cn.Open()
                Cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        TextBox2.Text = ""
        TextBox3.Text = ""
        Rellenar2()
        Cuenta.Cells(4).Value = Not Button3.Enabled
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow IsNot Nothing Then VerCuenta.ShowDialog()
    End Sub

    Private Sub LibroInventario_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub

End Class

''' <summary>
''' El botón Agregar del libro. Mono desactiva el formulario dueño mientras VerCuenta está abierto
''' (Enabled del dueño y de sus controles queda en False, y PerformClick no hace nada); .NET no
''' toca esa propiedad. VerCuenta pulsa este botón y lee su Enabled con su dueño así desactivado,
''' por eso el botón guarda su propio estado.
''' </summary>
Friend Class BotonLibro
    Inherits Button

    Private Propio As Boolean = True

    Friend Shadows Property Enabled As Boolean
        Get
            Return Propio
        End Get
        Set(value As Boolean)
            Propio = value
            MyBase.Enabled = value
        End Set
    End Property

    Friend Shadows Sub PerformClick()
        If Propio AndAlso Visible Then OnClick(EventArgs.Empty)
    End Sub
End Class
