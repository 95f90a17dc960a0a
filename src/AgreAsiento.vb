' Adds a new line to the journal entry grid on the ModificaCD form, or edits its current line, and
' keeps that form's totals and cash balance in step. On load it binds ListBox2 to accounts from
' PCuenta, fills the description box's autocomplete list, and enters edit mode when
' ModificaCD.Label2 is "1". The four radio buttons rebind ListBox2 to the accounts whose code
' starts with 1, 2, 3 or 4. Picking an account reads its Cm flag into Label7. Button2 appends a
' row and Button4 rewrites the captured row; both validate, adjust the running balance of account
' 1101101 in TextBox8, recompute the Debe/Haber totals and close.
Imports System.Data.OleDb
Public Class AgreAsiento
    ''' <summary>
    ''' Connection, adapter and data set for the account list; Load and each radio handler overwrite
    ''' them with a fresh query result bound to ListBox2.
    ''' </summary>
    Dim Con21 As String
    Dim MiConexion21 As OleDbConnection
    Dim TablaEmpresas21 As OleDbDataAdapter
    Dim DataEmpresas21 As DataSet
    ''' <summary>
    ''' Used only during Load to read the autocomplete phrases for TextBox1.
    ''' </summary>
    Dim MiConexion2 As OleDbConnection
    Dim TablaAuto As OleDbDataAdapter
    Dim DataAuto As DataSet
    ''' <summary>
    ''' Evaluated when the form instance is created, so it holds whichever grid row was current on
    ''' ModificaCD at that moment; Load and Button4 both read and write this same row.
    ''' </summary>
    Dim Traspaso As DataGridViewRow = ModificaCD.DataGridView1.CurrentRow


    ''' <summary>
    ''' Validates the Debe/Haber pair and the description, appends a row to ModificaCD's grid,
    ''' updates the cash balance and totals, then closes the form.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim titulo As String = "Error De Ingreso"
        Dim Botones As MessageBoxButtons = MessageBoxButtons.OK

        '****************************************
        If TextBox4.Text = "" And TextBox5.Text = "" Then
            MessageBox.Show("DEBE o HABER deben tener un valor", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        '*****there is no text box ***************
        If Trim(TextBox4.Text) = "" Then
            TextBox4.Text = "0"
        End If
        '*****************************************
        If Trim(TextBox5.Text) = "" Then
            TextBox5.Text = "0"
        End If
        '****************************************
        '*****there is nothing in the text box ***************
        If CInt(TextBox4.Text) < 1 And CInt(TextBox5.Text) < 1 Then
            MessageBox.Show("Ingresar valor al DEBE o al HABER", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If CInt(TextBox4.Text) > 0 And CInt(TextBox5.Text) > 0 Then
            MessageBox.Show("Solo se permite un valor al DEBE o al HABER", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("Si informacion en Glosa", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '************* tomar dato de combobox
        If CInt(TextBox4.Text) > 0 Then
            TextBox5.Text = 0
        End If
        If CInt(TextBox5.Text) > 0 Then
            TextBox4.Text = 0
        End If
        '*************
        If ListBox2.SelectedValue = "1101101" And CInt(TextBox5.Text) > CInt(TextBox8.Text) Then
            MessageBox.Show("Saldo insuficiente en CAJA", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        '*************
        Dim fila As Integer
        Dim DatoADD As Integer
        ' The new line number is one more than Column4 of the last grid row; with a last value of
        ' 5 it becomes 6, and an empty grid starts at 1.
        If ModificaCD.DataGridView1.RowCount <> 0 Then
            fila = ModificaCD.DataGridView1.RowCount - 1
            DatoADD = ModificaCD.DataGridView1.Rows.Item(fila).Cells("Column4").Value + 1

        Else
            DatoADD = 1

        End If
        Dim Cm As String
        ' Label7 holds the selected account's Cm flag as set by ListBox2_SelectedIndexChanged; "1"
        ' is shown as Si in the last column.
        If Label7.Text = "1" Then
            Cm = "Si"
        Else
            Cm = "No"
        End If

        ' Column order is code, description, Label3 (copied from ModificaCD.Label8), line number,
        ' description text, Debe, Haber, Si/No; Load and Button4 address these cells by index 0 to
        ' 7.
        ModificaCD.DataGridView1.Rows.Add(ListBox2.SelectedValue, ListBox2.Text, Label3.Text, DatoADD, TextBox1.Text, FormatNumber(TextBox4.Text, 0), FormatNumber(TextBox5.Text, 0), Cm)
        ModificaCD.Label4.Text = ModificaCD.DataGridView1.RowCount
        '*****************************
        '*****Totaliza Columnas Saldos****
        Dim SumaDebe As Integer = 0
        Dim SumaHaber As Integer = 0
        ' For account 1101101 a Debe raises and a Haber lowers the TextBox8 balance; for example,
        ' 50,000 with a Haber of 20,000 becomes 30,000.
        If ListBox2.SelectedValue = "1101101" Then
            If CInt(TextBox4.Text) > 0 Then
                TextBox8.Text = FormatNumber(CInt(TextBox8.Text) + CInt(TextBox4.Text), 0)
            End If
            If CInt(TextBox5.Text) > 0 Then
                TextBox8.Text = FormatNumber(CInt(TextBox8.Text) - CInt(TextBox5.Text), 0)
            End If
        End If
        ' Copies the new balance back to ModificaCD so the next opening of this form starts from
        ' it.
        ModificaCD.TextBox8.Text = TextBox8.Text
        ' The amounts are stored as formatted text and are converted back to Integer as they are
        ' added up.
        For Each row As DataGridViewRow In ModificaCD.DataGridView1.Rows
            SumaDebe += row.Cells("column6").Value
            SumaHaber += row.Cells("column7").Value
        Next

        ' When the grand totals match, ModificaCD shows PictureBox1 and enables Button3 and
        ' Button4; otherwise it shows PictureBox2 and disables both buttons.
        If SumaDebe = SumaHaber Then
            ModificaCD.PictureBox1.Visible = True
            ModificaCD.PictureBox2.Visible = False
            ModificaCD.Button3.Enabled = True
            ModificaCD.Button4.Enabled = True
        Else
            ModificaCD.Button3.Enabled = False
            ModificaCD.PictureBox1.Visible = False
            ModificaCD.PictureBox2.Visible = True
            ModificaCD.Button4.Enabled = False
        End If
        ' Each total is stored first and then reformatted with FormatNumber, to zero decimals, for
        ' display.
        ModificaCD.TextBox6.Text = SumaDebe
        ModificaCD.TextBox6.Text = FormatNumber(ModificaCD.TextBox6.Text, 0)
        ModificaCD.TextBox7.Text = SumaHaber
        ModificaCD.TextBox7.Text = FormatNumber(ModificaCD.TextBox7.Text, 0)
        '******************
        '*******************************
        Close()
    End Sub
    ''' <summary>
    ''' Day 0 of the month after the selected one is the last day of the selected month; for month 2
    ''' the call becomes DateSerial(year, 3, 0), the last day of February, and month 12 rolls over
    ''' to the end of December.
    ''' </summary>
    Private Function UltimoDia() As Date
        Dim FD As Date
        FD = DateSerial(ModificaCD.TextBox4.Text, CInt(ModificaCD.ComboBox1.Text) + 1, 0)
        Return FD

    End Function
    ''' <summary>
    ''' Binds the starting account list and autocomplete, copies the date, labels and cash balance
    ''' from ModificaCD, then sets up either add mode or edit mode for the captured row.
    ''' </summary>
    Private Sub AgreAsiento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '******************************
        If ModificaCD.DataGridView1.Rows.Count <> 0 Then
            Button1.Enabled = True
        Else
            Button1.Enabled = False
        End If
        Label3.Text = ModificaCD.Label8.Text

        Label1.Text = ModificaCD.Label5.Text

        ' The database path comes from Vprincipal.Strip2; the same string is rebuilt by every
        ' query in this form.
        Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
        MiConexion21 = New OleDbConnection(Con21)
        MiConexion21.Open()

        TablaEmpresas21 = New OleDbDataAdapter
        TablaEmpresas21.SelectCommand = New OleDbCommand("Select * from PCuenta Where Cod LIKE '1%' ORDER BY Descr ASC", MiConexion21)
        DataEmpresas21 = New DataSet
        DataEmpresas21.Tables.Add("Empresas")
        Try
            TablaEmpresas21.Fill(DataEmpresas21.Tables("Empresas"))
        Finally
            ' Si la lectura falla, la conexión no queda abierta.
            MiConexion21.Close()
        End Try

        ' ValueMember and DisplayMember are set before DataSource so the binding picks up Cod as
        ' the value and Descr as the text.
        ListBox2.ValueMember = "Cod"
        ListBox2.DisplayMember = "Descr"
        ListBox2.DataSource = DataEmpresas21.Tables("Empresas")

        'CARGA AUTOCSOMPLETAR
        Dim Con2 As String
        ' This file name is relative, so it is resolved against the process's current directory
        ' rather than the Strip2 path.
        Con2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Pcontabiobio3.accdb"
        MiConexion2 = New OleDbConnection(Con2)
        MiConexion2.Open()
        TablaAuto = New OleDbDataAdapter
        TablaAuto.SelectCommand = New OleDbCommand("Select * From Auto", MiConexion2)
        DataAuto = New DataSet
        DataAuto.Tables.Add("Auto")
        Try
            TablaAuto.Fill(DataAuto.Tables("Auto"))
        Finally
            ' Si la lectura falla, la conexión no queda abierta.
            MiConexion2.Close()
        End Try
        ' The first column of each Auto row becomes a suggestion for the description box.
        For Each row As DataRow In DataAuto.Tables("Auto").Rows
            TextBox1.AutoCompleteCustomSource.Add(row(0).ToString)
        Next
        'fin1 auto completar
        MiConexion2.Close()
        MiConexion21.Close()
        TextBox4.Select()
        Label10.Text = ModificaCD.Label11.Text
        ' The balance starts from ModificaCD's copy and is adjusted below when a cash row is being
        ' edited.
        TextBox8.Text = ModificaCD.TextBox8.Text
        Button2.Enabled = True
        Button4.Enabled = False
        ' Label2 = "1" marks edit mode. The Closed handler resets it to "0", so the next opening
        ' defaults to adding.
        If ModificaCD.Label2.Text = "1" Then
            ' The old row's effect on the cash balance is undone first; an old Debe of 10,000 is
            ' subtracted and an old Haber is added back, so Button4 can apply the new amounts from
            ' a clean base.
            If Traspaso.Cells(0).Value.ToString = "1101101" Then
                If CInt(Traspaso.Cells(5).Value) > 0 Then
                    TextBox8.Text = FormatNumber(CInt(TextBox8.Text) - CInt(Traspaso.Cells(5).Value), 0)
                End If
                If CInt(Traspaso.Cells(6).Value) > 0 Then
                    TextBox8.Text = FormatNumber(CInt(TextBox8.Text) + CInt(Traspaso.Cells(6).Value), 0)
                End If
            End If
            ' Cells 4, 5 and 6 are the description, Debe and Haber written by Button2.
            TextBox1.Text = Traspaso.Cells(4).Value.ToString

            TextBox4.Text = Traspaso.Cells(5).Value.ToString
            TextBox5.Text = Traspaso.Cells(6).Value.ToString
            Dim mensaje As String = "Se produce cuando la cuenta contable a editar " & Chr(13) & "no existe en el plan de Cuenta. Solución borre la fila" & Chr(13) & "e ingrésala nuevamente con el código correspondiente."
            Dim Titulo As String = "Error al editar"
            ' Checking the radio button for the code's first digit fires its handler, which
            ' rebinds ListBox2 to that account group. FindString then does a prefix match on the
            ' description, and if no account matches, the row cannot be edited and the form
            ' closes.
            If Mid(Traspaso.Cells(0).Value.ToString, 1, 1) = "1" Then
                RadioButton1.Checked = True
                'para seleccionar codigo y descr en el listbox
                Dim index As Integer = ListBox2.FindString(Traspaso.Cells(1).Value.ToString)
                If index <> -1 Then
                    ListBox2.SetSelected(index, True)
                Else
                    MessageBox.Show(mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                End If

            End If
            If Mid(Traspaso.Cells(0).Value.ToString, 1, 1) = "2" Then
                RadioButton2.Checked = True
                Dim index As Integer = ListBox2.FindString(Traspaso.Cells(1).Value.ToString)
                If index <> -1 Then
                    ListBox2.SetSelected(index, True)
                Else
                    MessageBox.Show(mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                End If
            End If
            If Mid(Traspaso.Cells(0).Value.ToString, 1, 1) = "3" Then
                RadioButton3.Checked = True
                Dim index As Integer = ListBox2.FindString(Traspaso.Cells(1).Value.ToString)
                If index <> -1 Then
                    ListBox2.SetSelected(index, True)
                Else
                    MessageBox.Show(mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                End If
            End If
            If Mid(Traspaso.Cells(0).Value.ToString, 1, 1) = "4" Then
                RadioButton4.Checked = True
                Dim index As Integer = ListBox2.FindString(Traspaso.Cells(1).Value.ToString)
                If index <> -1 Then
                    ListBox2.SetSelected(index, True)
                Else
                    MessageBox.Show(mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.Close()
                End If
            End If
            ' In edit mode only Button4, which saves the change, is active.
            Button2.Enabled = False
            Button4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Recomputes the balance of account 1101101 from CompDiario, from January 1 of the year in
    ''' ModificaCD.TextBox4 through the date in Label3.
    ''' </summary>
    Private Sub TotalCaja()
        Label10.Text = "Total Caja al " + Label3.Text
        Dim Fecha1 As Date
        Dim Fecha2 As Date
        Dim SaldoI As Integer
        Dim MiSaldoII As Integer
        Dim Con21 As String
        Dim MiConexion21 As OleDbConnection
        Dim TablaEmpresas21 As OleDbDataAdapter
        Dim DataEmpresas21 As DataSet
        Dim Bs As New BindingSource
        Try

            Fecha1 = DateSerial(ModificaCD.TextBox4.Text, 1, 1)

            Fecha2 = Label3.Text
            '****************************
            Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion21 = New OleDbConnection(Con21)
            MiConexion21.Open()

            TablaEmpresas21 = New OleDbDataAdapter
            ' The dates are written into the Access # literals from their default string form.
            TablaEmpresas21.SelectCommand = New OleDbCommand("SELECT SUM(Debe) AS Expr1, SUM(Haber) AS Expr2 FROM CompDiario WHERE (CodCuenta = '1101101') AND (FechaCD BETWEEN #" & Fecha1 & "# AND #" & Fecha2 & "#)", MiConexion21)

            DataEmpresas21 = New DataSet
            DataEmpresas21.Tables.Add("CompDiario")

            TablaEmpresas21.Fill(DataEmpresas21.Tables("CompDiario"))

            Bs.DataSource = DataEmpresas21.Tables("CompDiario")

            Bs.MoveFirst()
            'hace una suma total caja
            If Not IsDBNull(Bs.Current("Expr1")) Then
                SaldoI = Bs.Current("Expr1")
            Else
                SaldoI = 0
            End If
            If Not IsDBNull(Bs.Current("Expr2")) Then
                MiSaldoII = Bs.Current("Expr2")
            Else
                MiSaldoII = 0
            End If
            TextBox8.Text = FormatNumber(SaldoI - MiSaldoII, 0)

            MiConexion21.Close()
        Catch ex As System.Security.Cryptography.CryptographicException
            MessageBox.Show(ex.Message, "Func.Error Sumar Caja", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Resets ModificaCD to add mode and disposes this instance, so a later opening gets a fresh
    ''' form and a freshly captured row.
    ''' </summary>
    Private Sub AgreAsiento_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        ModificaCD.Label2.Text = "0"
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each radio handler highlights its own button, and only on the checked transition rebinds
    ''' ListBox2 to the PCuenta accounts whose code starts with its digit, ordered by description.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton1.ForeColor = Color.Blue
            RadioButton2.ForeColor = Color.Black
            RadioButton3.ForeColor = Color.Black
            RadioButton4.ForeColor = Color.Black
            '**************************

            Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion21 = New OleDbConnection(Con21)
            MiConexion21.Open()

            TablaEmpresas21 = New OleDbDataAdapter
            TablaEmpresas21.SelectCommand = New OleDbCommand("Select * from PCuenta Where Cod LIKE '1%' ORDER BY Descr ASC", MiConexion21)
            DataEmpresas21 = New DataSet
            DataEmpresas21.Tables.Add("Empresas")
            ' Rebinding ListBox2 raises its SelectedIndexChanged, which refreshes Label4 and
            ' Label7 for the first account in the new list.
            TablaEmpresas21.Fill(DataEmpresas21.Tables("Empresas"))

            ListBox2.ValueMember = "Cod"
            ListBox2.DisplayMember = "Descr"
            ListBox2.DataSource = DataEmpresas21.Tables("Empresas")

            MiConexion21.Close()
            TextBox4.Select()

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            RadioButton1.ForeColor = Color.Black
            RadioButton2.ForeColor = Color.Blue
            RadioButton3.ForeColor = Color.Black
            RadioButton4.ForeColor = Color.Black
            '**************************

            Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion21 = New OleDbConnection(Con21)
            MiConexion21.Open()

            TablaEmpresas21 = New OleDbDataAdapter
            ' Same as the group 1 handler but for codes beginning with 2; unlike that handler,
            ' focus is not moved to the Debe box.
            TablaEmpresas21.SelectCommand = New OleDbCommand("Select * from PCuenta Where Cod LIKE '2%' ORDER BY Descr ASC", MiConexion21)
            DataEmpresas21 = New DataSet
            DataEmpresas21.Tables.Add("Empresas")
            TablaEmpresas21.Fill(DataEmpresas21.Tables("Empresas"))

            ListBox2.ValueMember = "Cod"
            ListBox2.DisplayMember = "Descr"
            ListBox2.DataSource = DataEmpresas21.Tables("Empresas")

            MiConexion21.Close()

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            RadioButton1.ForeColor = Color.Black
            RadioButton2.ForeColor = Color.Black
            RadioButton3.ForeColor = Color.Blue
            RadioButton4.ForeColor = Color.Black
            '**************************

            Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion21 = New OleDbConnection(Con21)
            MiConexion21.Open()

            TablaEmpresas21 = New OleDbDataAdapter
            ' Codes beginning with 3.
            TablaEmpresas21.SelectCommand = New OleDbCommand("Select * from PCuenta Where Cod LIKE '3%' ORDER BY Descr ASC", MiConexion21)
            DataEmpresas21 = New DataSet
            DataEmpresas21.Tables.Add("Empresas")
            TablaEmpresas21.Fill(DataEmpresas21.Tables("Empresas"))

            ListBox2.ValueMember = "Cod"
            ListBox2.DisplayMember = "Descr"
            ListBox2.DataSource = DataEmpresas21.Tables("Empresas")

            MiConexion21.Close()

        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            RadioButton1.ForeColor = Color.Black
            RadioButton2.ForeColor = Color.Black
            RadioButton3.ForeColor = Color.Black
            RadioButton4.ForeColor = Color.Blue
            '**************************

            Con21 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
            MiConexion21 = New OleDbConnection(Con21)
            MiConexion21.Open()

            TablaEmpresas21 = New OleDbDataAdapter
            ' Codes beginning with 4.
            TablaEmpresas21.SelectCommand = New OleDbCommand("Select * from PCuenta Where Cod LIKE '4%' ORDER BY Descr ASC", MiConexion21)
            DataEmpresas21 = New DataSet
            DataEmpresas21.Tables.Add("Empresas")
            TablaEmpresas21.Fill(DataEmpresas21.Tables("Empresas"))

            ListBox2.ValueMember = "Cod"
            ListBox2.DisplayMember = "Descr"
            ListBox2.DataSource = DataEmpresas21.Tables("Empresas")

            MiConexion21.Close()

        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)
        Label4.Text = ListBox2.SelectedValue & " - " & ListBox2.Text
    End Sub

    ''' <summary>
    ''' Shows the chosen account and looks up its Cm flag in PCuenta, with the selected code passed
    ''' as a positional parameter.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        Label4.Text = ListBox2.SelectedValue & " - " & ListBox2.Text

        Dim MiConsulta As String = ""
        Dim MiConexion As New OleDbConnection
        Dim DataAdapter As OleDbDataAdapter
        Dim Ds As DataSet
        Dim Bs As New BindingSource
        MiConsulta = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + Vprincipal.Strip2.Text
        MiConexion = New OleDbConnection(MiConsulta)
        If MiConexion.State = ConnectionState.Closed Then
            MiConexion.Open()
        End If

        DataAdapter = New OleDbDataAdapter

        Dim Comando As New OleDbCommand("Select * FROM PCuenta WHERE Cod = ?", MiConexion)
        ' A null selection, which can occur while the list is being rebound, is sent as an empty
        ' code, and that matches no row.
        Comando.Parameters.AddWithValue("@Cod", If(ListBox2.SelectedValue, ""))
        DataAdapter.SelectCommand = Comando

        Ds = New DataSet
        Ds.Tables.Add("CompDiario")

        DataAdapter.Fill(Ds.Tables("CompDiario"))
        Bs.DataSource = Ds.Tables("CompDiario")


        Bs.MoveFirst()

        ' Takes Cm from the first row matching the selected code; with no selection or a code
        ' missing from PCuenta there is no row, and the account counts as without Cm.
        Label7.Text = If(Bs.Current Is Nothing, "0", Bs.Current("Cm"))
        ' Accounts with the Cm flag get a "Cm/" prefix on their label.
        If Label7.Text = "1" Then
            Label4.Text = "Cm/" & ListBox2.SelectedValue & " - " & ListBox2.Text
        Else
            Label4.Text = ListBox2.SelectedValue & " - " & ListBox2.Text
        End If
        ' The connection is closed only if it is open; this lookup runs on every selection change.
        If MiConexion.State = ConnectionState.Open Then
            MiConexion.Close()
        End If

    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub
    'VALIDACION AL HABER Y DEBE que solo permita numeros
    Private Sub TextBox4_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        ' Only digits and backspace (Chr(8)) pass; any other key has its character replaced, so
        ' the amount boxes are meant to hold whole numbers only.
        If InStr(1, "0123456789" & Chr(8), e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub TextBox5_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If InStr(1, "0123456789" & Chr(8), e.KeyChar) = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Copies the description of ModificaCD's current grid row into TextBox1, which is useful when
    ''' several lines share the same description.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim FilaDgv As DataGridViewRow
        FilaDgv = ModificaCD.DataGridView1.CurrentRow
        TextBox1.Text = FilaDgv.Cells(4).Value.ToString
    End Sub

    Private Sub AgreAsiento_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    End Sub

    ''' <summary>
    ''' Runs the same checks as Button2, then rewrites the captured row in place instead of adding
    ''' one; the line number and the Label3 cell are left unchanged.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim titulo As String = "Error De Ingreso"
        Dim Botones As MessageBoxButtons = MessageBoxButtons.OK

        '****************************************
        If TextBox4.Text = "" And TextBox5.Text = "" Then
            MessageBox.Show("DEBE o HABER deben tener un valor", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        '*****there is no text box ***************
        If Trim(TextBox4.Text) = "" Then
            TextBox4.Text = "0"
        End If
        '*****************************************
        If Trim(TextBox5.Text) = "" Then
            TextBox5.Text = "0"
        End If
        '****************************************
        '*****there is nothing in the text box ***************
        If CInt(TextBox4.Text) < 1 And CInt(TextBox5.Text) < 1 Then
            MessageBox.Show("Ingresar valor al DEBE o al HABER", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If CInt(TextBox4.Text) > 0 And CInt(TextBox5.Text) > 0 Then
            MessageBox.Show("Solo se permite un valor al DEBE o al HABER", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If Trim(TextBox1.Text) = "" Then
            MessageBox.Show("Si informacion en Glosa", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '************* tomar dato de combobox
        If CInt(TextBox4.Text) > 0 Then
            TextBox5.Text = 0
        End If
        If CInt(TextBox5.Text) > 0 Then
            TextBox4.Text = 0
        End If
        '*************
        If ListBox2.SelectedValue = "1101101" And CInt(TextBox5.Text) > CInt(TextBox8.Text) Then
            MessageBox.Show("Saldo insuficiente en CAJA", titulo, Botones, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        ' The account code and description follow the current ListBox2 selection, so an edit can
        ' move the line to another account.
        Traspaso.Cells(0).Value = ListBox2.SelectedValue
        Traspaso.Cells(1).Value = ListBox2.Text


        Traspaso.Cells(4).Value = TextBox1.Text
        Traspaso.Cells(5).Value = FormatNumber(TextBox4.Text, 0)
        Traspaso.Cells(6).Value = FormatNumber(TextBox5.Text, 0)
        ' The Si/No column follows the account now on the row, as Button2_Click sets it.
        Traspaso.Cells(7).Value = If(Label7.Text = "1", "Si", "No")

        ' Load already removed the old amounts from the balance, so only the new Debe or Haber is
        ' applied here, using the same rule as Button2.
        If ListBox2.SelectedValue = "1101101" Then
            If CInt(Traspaso.Cells(5).Value) > 0 Then
                TextBox8.Text = FormatNumber(CInt(TextBox8.Text) + CInt(TextBox4.Text), 0)
            End If
            If CInt(Traspaso.Cells(6).Value) > 0 Then
                TextBox8.Text = FormatNumber(CInt(TextBox8.Text) - CInt(TextBox5.Text), 0)
            End If
        End If
        ModificaCD.TextBox8.Text = TextBox8.Text
        Dim SumaDebe As Integer = 0
        Dim SumaHaber As Integer = 0

        ' The totals are recomputed over every row, including the row just rewritten, because the
        ' old amounts of the edited row can no longer be subtracted on their own.
        For Each row As DataGridViewRow In ModificaCD.DataGridView1.Rows
            SumaDebe += row.Cells("column6").Value
            SumaHaber += row.Cells("column7").Value
        Next

        If SumaDebe = SumaHaber Then
            ModificaCD.PictureBox1.Visible = True
            ModificaCD.PictureBox2.Visible = False
            ModificaCD.Button3.Enabled = True
            ModificaCD.Button4.Enabled = True
        Else
            ModificaCD.Button3.Enabled = False
            ModificaCD.PictureBox1.Visible = False
            ModificaCD.PictureBox2.Visible = True
            ModificaCD.Button4.Enabled = False
        End If
        ModificaCD.TextBox6.Text = SumaDebe
        ModificaCD.TextBox6.Text = FormatNumber(ModificaCD.TextBox6.Text, 0)
        ModificaCD.TextBox7.Text = SumaHaber
        ModificaCD.TextBox7.Text = FormatNumber(ModificaCD.TextBox7.Text, 0)
        ' Closing fires the Closed handler, which resets ModificaCD.Label2 and disposes the form.
        Close()

    End Sub
End Class
