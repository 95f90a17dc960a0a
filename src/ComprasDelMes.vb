Imports System.Data.OleDb
''' <summary>
''' Las compras del mes de IngresoCD por contabilizar: a cada documento se le asigna su cuenta y se
''' lleva al comprobante, que VerComprasDelMes arma y graba. Las filas ocultas son los documentos
''' llevados (celda 14 el Id, celda 15 la cuenta). DataGridView2 tiene una línea por cuenta
''' (0 código, 1 nombre, 2 neto, 3 IVA, 4 exento, 5 total, 8 = 1, 9 Cm "Si"/"No") y una por
''' impuesto específico (6 la columna de Empresas que dice si se recupera, 7 su monto, 8 = 0).
''' </summary>
Public Class ComprasDelMes

    Private Cuentas As New DataTable

    Private Sub ComprasDelMes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Fecha As Date = IngresoCD.DateTimePicker1.Value
        Label1.Text = "Compras del Mes " & Month(Fecha) & "-" & Year(Fecha)
        Dim Cn As OleDbConnection = Conexion()
        Dim Ad As New OleDbDataAdapter("Select Cod, Descr, Cm from PCuenta ORDER BY Descr ASC", Cn)
        Ad.Fill(Cuentas)
        ComboBox1.ValueMember = "Cod"
        ComboBox1.DisplayMember = "Descr"
        ComboBox1.DataSource = Cuentas

        ' Los documentos del mes sin contabilizar; las notas de crédito van por NotadeCredito.
        Dim Compras As New OleDbDataAdapter("Select * From Compra Where Tdoc <> ? AND Contabilizado = ? AND Month(Fdoc) = ? AND YEAR(Fdoc) = ? ORDER BY Folio", Cn)
        Compras.SelectCommand.Parameters.AddWithValue("@Tdoc", "61")
        Compras.SelectCommand.Parameters.AddWithValue("@Contabilizado", "No")
        Compras.SelectCommand.Parameters.AddWithValue("@Mes", Month(Fecha))
        Compras.SelectCommand.Parameters.AddWithValue("@Ano", Year(Fecha))
        Dim Docs As New DataTable
        Compras.Fill(Docs)
        For Each Doc As DataRow In Docs.Rows
            DataGridView1.Rows.Add(Doc("Tdoc"), Doc("Tventa"), Doc("Rutc"), Doc("Rsocial"), Doc("Folio"), CDate(Doc("Fdoc")).ToShortDateString,
                FormatNumber(Doc("Exento"), 0), FormatNumber(Doc("Neto"), 0), FormatNumber(Doc("Iva"), 0), FormatNumber(Doc("IvaNoRec"), 0),
                FormatNumber(Doc("OtroImp"), 0), Doc("CodImp"), FormatNumber(Doc("Total"), 0), Doc("Contabilizado"), Doc("Id"), "")
        Next
    End Sub

    ' La línea de DataGridView2 con ese código en la celda Celda, o una nueva.
    Private Function Linea(Celda As Integer, Clave As String, ParamArray Nueva() As Object) As DataGridViewRow
        Dim Fila As DataGridViewRow = DataGridView2.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells(Celda).Value = Clave)
        If Fila Is Nothing Then Fila = DataGridView2.Rows(DataGridView2.Rows.Add(Nueva))
        Return Fila
    End Function

    ''' <summary>
    ''' Lleva el documento actual al comprobante con la cuenta elegida: su compra a la línea de la
    ''' cuenta, su impuesto específico a la línea del impuesto, los totales a las etiquetas, y
    ''' oculta su fila.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim Doc As DataGridViewRow = DataGridView1.CurrentRow
        If Doc Is Nothing OrElse ComboBox1.SelectedValue Is Nothing Then Exit Sub
        Dim Cuenta As DataRowView = ComboBox1.SelectedItem
        Doc.Cells(15).Value = Cuenta("Cod")
        Dim Compra = Linea(0, Cuenta("Cod"), Cuenta("Cod"), Cuenta("Descr"), 0, 0, 0, 0, "", 0, 1, If(Cuenta("Cm") = "1", "Si", "No"))
        Compra.Cells(2).Value += CInt(Doc.Cells(7).Value)
        Compra.Cells(3).Value += CInt(Doc.Cells(8).Value)
        Compra.Cells(4).Value += CInt(Doc.Cells(6).Value)
        Compra.Cells(5).Value += CInt(Doc.Cells(12).Value)
        If CInt(Doc.Cells(10).Value) > 0 Then
            Dim Recuperable As DataRow = Cuentas.Select("Cod = '1103105'")(0)
            Dim Impuesto = Linea(6, "Imp" & Doc.Cells(11).Value, "1103105", Recuperable("Descr"), 0, 0, 0, 0, "Imp" & Doc.Cells(11).Value, 0, 0, "No")
            Impuesto.Cells(7).Value += CInt(Doc.Cells(10).Value)
        End If
        Label22.Text = FormatNumber(CInt(Label22.Text) + CInt(Doc.Cells(8).Value), 0)
        Label24.Text = FormatNumber(CInt(Label24.Text) + CInt(Doc.Cells(9).Value), 0)
        Label25.Text = FormatNumber(CInt(Label25.Text) + CInt(Doc.Cells(12).Value), 0)
        DataGridView1.CurrentCell = Nothing
        Doc.Visible = False
        Button2.Enabled = True
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dialogo(VerComprasDelMes)
    End Sub

    Private Sub ComprasDelMes_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        IngresoCD.ComboBox2.SelectedIndex = 0
        Me.Dispose()
    End Sub

End Class
