Imports System.Data.OleDb
''' <summary>
''' Las ventas del mes de IngresoCD por contabilizar: a cada documento se le asigna su cuenta de
''' ingreso y se lleva al comprobante, que IngresoPorVentas arma y graba. Las filas ocultas son los
''' documentos llevados (celda 11 el Id, celda 12 la cuenta); DataGridView2 tiene una línea por
''' cuenta: 0 código, 1 nombre, 2 Debe, 3 Haber (el neto), 4 IVA y 5 total.
''' </summary>
Public Class ImportarValoresVenta

    Private Sub ImportarValoresVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Fecha As Date = IngresoCD.DateTimePicker1.Value
        Label1.Text = "Ventas del Mes " & Month(Fecha) & "-" & Year(Fecha)
        Dim Cn As OleDbConnection = Conexion()
        Dim Ds As New DataSet
        Dim Cuentas As New OleDbDataAdapter("Select Cod, Descr from PCuenta Where Cod LIKE ? ORDER BY Descr ASC", Cn)
        Cuentas.SelectCommand.Parameters.AddWithValue("@Cod", "4%")
        Ds.Tables.Add("PCuenta")
        Cuentas.Fill(Ds.Tables("PCuenta"))
        ComboBox1.ValueMember = "Cod"
        ComboBox1.DisplayMember = "Descr"
        ComboBox1.DataSource = Ds.Tables("PCuenta")

        ' Los documentos del mes sin contabilizar; las notas de crédito van por NotadeCredito.
        Dim Ventas As New OleDbDataAdapter("Select * From Ventas Where Tdoc <> ? AND Contabilizado = ? AND Month(Fdoc) = ? AND YEAR(Fdoc) = ? ORDER BY Folio", Cn)
        Ventas.SelectCommand.Parameters.AddWithValue("@Tdoc", "61")
        Ventas.SelectCommand.Parameters.AddWithValue("@Contabilizado", "No")
        Ventas.SelectCommand.Parameters.AddWithValue("@Mes", Month(Fecha))
        Ventas.SelectCommand.Parameters.AddWithValue("@Ano", Year(Fecha))
        Ds.Tables.Add("Ventas")
        Ventas.Fill(Ds.Tables("Ventas"))
        For Each Doc As DataRow In Ds.Tables("Ventas").Rows
            DataGridView1.Rows.Add(Doc("Tdoc"), Doc("Tventa"), Doc("Rutc"), Doc("Rsocial"), Doc("Folio"), CDate(Doc("Fdoc")).ToShortDateString,
                FormatNumber(Doc("Mneto"), 0), FormatNumber(Doc("Miva"), 0), FormatNumber(Doc("Mtotal"), 0), Doc("Pagado"), Doc("Contabilizado"), Doc("Id"), "")
        Next
    End Sub

    ''' <summary>
    ''' Lleva el documento actual al comprobante con la cuenta elegida: suma su neto, IVA y total a
    ''' la línea de esa cuenta y a los totales, y oculta su fila.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Doc As DataGridViewRow = DataGridView1.CurrentRow
        If Doc Is Nothing OrElse ComboBox1.SelectedValue Is Nothing Then Exit Sub
        Doc.Cells(12).Value = ComboBox1.SelectedValue
        Dim Linea As DataGridViewRow = DataGridView2.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells(0).Value = ComboBox1.SelectedValue)
        If Linea Is Nothing Then Linea = DataGridView2.Rows(DataGridView2.Rows.Add(ComboBox1.SelectedValue, ComboBox1.Text, 0, 0, 0, 0))
        Linea.Cells(3).Value += CInt(Doc.Cells(6).Value)
        Linea.Cells(4).Value += CInt(Doc.Cells(7).Value)
        Linea.Cells(5).Value += CInt(Doc.Cells(8).Value)
        Label3.Text = FormatNumber(CInt(Label3.Text) + CInt(Doc.Cells(7).Value), 0)
        Label4.Text = FormatNumber(CInt(Label4.Text) + CInt(Doc.Cells(8).Value), 0)
        DataGridView1.CurrentCell = Nothing
        Doc.Visible = False
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dialogo(IngresoPorVentas)
    End Sub

    Private Sub ImportarValoresVenta_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        IngresoCD.ComboBox2.SelectedIndex = 0
        Me.Dispose()
    End Sub

End Class
