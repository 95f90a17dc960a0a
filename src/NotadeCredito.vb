Imports System.Data.OleDb
''' <summary>
''' Las notas de crédito (documento 61) del mes de IngresoCD sin contabilizar, de proveedores
''' (RadioButton1, tabla Compra) o de clientes (RadioButton2, tabla Ventas); Label23 nombra la
''' tabla. Se elige la nota por su número (TextBox1) y la cuenta de su línea: DataGridView1 queda
''' con esa nota (celda 14 el Id) y DataGridView4 con sus líneas, en las celdas de
''' ComprasDelMes.DataGridView2. VerACNcredito arma y graba el comprobante.
''' </summary>
Public Class NotadeCredito

    Private Cuentas As New DataTable

    Private Sub NotadeCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Ad As New OleDbDataAdapter("Select Cod, Descr, Cm from PCuenta ORDER BY Descr ASC", Conexion())
        Ad.Fill(Cuentas)
        ComboBox1.ValueMember = "Cod"
        ComboBox1.DisplayMember = "Descr"
        ComboBox1.DataSource = Cuentas
        RadioButton1.Checked = True
    End Sub

    ' Lista las notas del mes del lado elegido.
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        Dim Fecha As Date = IngresoCD.DateTimePicker1.Value
        Dim Sql As String
        If RadioButton1.Checked Then
            Label23.Text = "Compra"
            Sql = "Select Tdoc, Tventa, Rutc, Rsocial, Folio, Fdoc, Exento, Neto, Iva, IvaNoRec, OtroImp, CodImp, Total, Contabilizado, Id, CuentaAsignada From Compra"
        Else
            Label23.Text = "Ventas"
            Sql = "Select Tdoc, Tventa, Rutc, Rsocial, Folio, Fdoc, 0 AS Exento, Mneto AS Neto, Miva AS Iva, 0 AS IvaNoRec, 0 AS OtroImp, '' AS CodImp, Mtotal AS Total, Contabilizado, Id, CuentaAsignada From Ventas"
        End If
        Dim Ad As New OleDbDataAdapter(Sql & " Where Tdoc = ? AND Contabilizado = ? AND Month(Fdoc) = ? AND YEAR(Fdoc) = ? ORDER BY Folio", Conexion())
        Ad.SelectCommand.Parameters.AddWithValue("@Tdoc", "61")
        Ad.SelectCommand.Parameters.AddWithValue("@Contabilizado", "No")
        Ad.SelectCommand.Parameters.AddWithValue("@Mes", Month(Fecha))
        Ad.SelectCommand.Parameters.AddWithValue("@Ano", Year(Fecha))
        Dim Notas As New DataTable
        Ad.Fill(Notas)
        DataGridView1.Rows.Clear()
        DataGridView4.Rows.Clear()
        For Each Nota As DataRow In Notas.Rows
            DataGridView1.Rows.Add(Nota("Tdoc"), Nota("Tventa"), Nota("Rutc"), Nota("Rsocial"), Nota("Folio"), CDate(Nota("Fdoc")).ToShortDateString,
                FormatNumber(Nota("Exento"), 0), FormatNumber(Nota("Neto"), 0), FormatNumber(Nota("Iva"), 0), FormatNumber(Nota("IvaNoRec"), 0),
                FormatNumber(Nota("OtroImp"), 0), Nota("CodImp"), FormatNumber(Nota("Total"), 0), Nota("Contabilizado"), Nota("Id"), Nota("CuentaAsignada"))
        Next
        TextBox1.Text = ""
        Label19.Text = 0
        Label21.Text = 0
        Label22.Text = 0
        Button2.Enabled = False
    End Sub

    ' Una nota pulsada deja su número y su cuenta para elegirla.
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        TextBox1.Text = DataGridView1.CurrentRow.Cells(4).Value
        If Cuentas.Select("Cod = '" & DataGridView1.CurrentRow.Cells(15).Value & "'").Length > 0 Then ComboBox1.SelectedValue = DataGridView1.CurrentRow.Cells(15).Value
    End Sub

    ''' <summary>
    ''' Deja en DataGridView1 solo la nota de número TextBox1 y arma sus líneas: la de la cuenta
    ''' elegida y, si tiene, la de su impuesto específico.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        For Each Fila As DataGridViewRow In DataGridView1.Rows.Cast(Of DataGridViewRow).ToList()
            If Fila.Cells(4).Value.ToString <> Trim(TextBox1.Text) Then DataGridView1.Rows.Remove(Fila)
        Next
        If DataGridView1.RowCount = 0 OrElse ComboBox1.SelectedValue Is Nothing Then Exit Sub
        Dim Nota As DataGridViewRow = DataGridView1.Rows(0)
        Dim Cuenta As DataRowView = ComboBox1.SelectedItem
        Nota.Cells(15).Value = Cuenta("Cod")
        DataGridView4.Rows.Clear()
        DataGridView4.Rows.Add(Cuenta("Cod"), Cuenta("Descr"), CInt(Nota.Cells(7).Value), CInt(Nota.Cells(8).Value), CInt(Nota.Cells(6).Value),
            CInt(Nota.Cells(12).Value), "", 0, 1, If(Cuenta("Cm") = "1", "Si", "No"))
        If CInt(Nota.Cells(10).Value) > 0 Then
            DataGridView4.Rows.Add("1103105", Cuentas.Select("Cod = '1103105'")(0)("Descr"), 0, 0, 0, 0, "Imp" & Nota.Cells(11).Value, CInt(Nota.Cells(10).Value), 0, "No")
        End If
        Label19.Text = Nota.Cells(8).Value
        Label21.Text = Nota.Cells(9).Value
        Label22.Text = Nota.Cells(12).Value
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dialogo(VerACNcredito)
    End Sub

    Private Sub NotadeCredito_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        If Not IngresoCD.IsDisposed Then IngresoCD.ComboBox2.SelectedIndex = 0
        Me.Dispose()
    End Sub

End Class
