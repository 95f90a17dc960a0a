Imports System.Data
Imports System.Data.OleDb
Public Class LibroDiarioAnual
#Region "Funciones/Propiedades-Publicas"
    'cadena de conexion
    Dim Con As String
    'conexion con el origen de datos mediante proveedor OLE DB
    Private MiConexion As OleDbConnection
    'adaptador de datos y tabla destino.
    Private TablaCD As OleDbDataAdapter
    'datase
    Private DataCD As DataSet

    Dim Recorre As New BindingSource
    Dim Recorre1 As New BindingSource

#End Region

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub LibroDiarioAnual_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Alineacion de los encabezados al centro, ultima columna a la derecha
        DataGridView1.ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        'ocultamos columna numeros de linea
        DataGridView1.RowHeadersVisible = False


        'DIMENSIONAMIENTO Columnas
        DataGridView1.Columns(0).Width = 210
        ' Widths are 210 + 12 × 75 + 92 = 1202, inside the 1222 grid, leaving room for the
        ' vertical scrollbar.
        DataGridView1.Columns(1).Width = 75
        DataGridView1.Columns(2).Width = 75
        DataGridView1.Columns(3).Width = 75
        DataGridView1.Columns(4).Width = 75
        DataGridView1.Columns(5).Width = 75
        DataGridView1.Columns(6).Width = 75
        DataGridView1.Columns(7).Width = 75
        DataGridView1.Columns(8).Width = 75
        DataGridView1.Columns(9).Width = 75
        DataGridView1.Columns(10).Width = 75
        DataGridView1.Columns(11).Width = 75
        DataGridView1.Columns(12).Width = 75
        DataGridView1.Columns(13).Width = 92

        'Tratamiento de las columnas de la grillas
        For i As Integer = 0 To DataGridView1.ColumnCount - 1 Step 1
            ' Sorting would move the Total rows away from the groups they close.
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        '---------Limpiamos Grilla
        If DataGridView1.Rows.Count <> 0 Then
            DataGridView1.Rows.Clear()
        End If

        '-----------------------
        'CONEXION A BASE DE DATOS PARA TRABAJAR CON LOS DATOS
        '-----------------------
        Con = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text
        'establecemos conexion con la BD
        MiConexion = New OleDbConnection(Con)

        '3 - LLENADO DATOS
        Dim TablaCD As New OleDbDataAdapter("SELECT DISTINCT CodCuenta, DesCuenta FROM CompDiario ORDER BY CodCuenta ASC;", MiConexion)
        Dim DataCD As New DataSet
        'CONSULTA SQL PARA LLENAR
        DataCD.Tables.Add("Codigos")
        'LLENAMOS CON EL ADAPTADOR TABLA
        TablaCD.Fill(DataCD.Tables("Codigos"))

        '2 VALIDAMOS QUE EL TABLA ESTE CON REGISTROS O VACIA
        Dim CantidadF As Integer = DataCD.Tables("Codigos").Rows.Count

        '------------------SI HAY REGISTROS LLENAMOS LA GRILLA  -------------
        If Not CantidadF = 0 Then
            'PROGRESS BAR
            ProgressBar1.Value = 0
            Recorre.MoveFirst()
            ProgressBar1.Maximum = CantidadF
            ProgressBar1.Minimum = 0

            'Variables Que controlan Las Subtotales
            Dim GrupoActual As String
            '---------------------------------POR AÑO ----------------------
            'Primera Vuelta comprovamos la primera cuenta de la consulta para inicial el IF
            GrupoActual = 1
            '---Cuerpo de la Función---
            'RECORREMOS TABLA CODIGOS

            For Each row As DataRow In DataCD.Tables("Codigos").Rows
                Dim CodCuenta As String = row("CodCuenta")
                ' The first character of the code is the group. Accounts come ordered by
                ' CodCuenta, so each group is contiguous. For codes 1101, 1102, 2101, a Total row
                ' goes in before 2101.
                Dim Grupo As String = CodCuenta.Substring(0, 1)
                '----------COMPARACION CON SUBTOTALES
                If Not (Grupo = GrupoActual) Then
                    ' Total rows carry only the label; no amounts are summed into them.
                    DataGridView1.Rows.Add("Total")
                    DataGridView1.Rows(DataGridView1.Rows.Count() - 1).DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                    DataGridView1.Rows(DataGridView1.Rows.Count() - 1).Cells(0).Style.Alignment = DataGridViewContentAlignment.MiddleRight
                    GrupoActual = Grupo
                End If
                ' The row is filled while detached and is added to the grid only after all twelve
                ' months.
                Dim row0 As New DataGridViewRow
                row0.CreateCells(DataGridView1)

                Dim Total1 As Long = 0
                For x As Integer = 1 To 12
                    'CONSULTA POR DISTINTOS SUB
                    Dim TablaCD1 As New OleDbDataAdapter("Select * FROM CompDiario WHERE CodCuenta = ? and MONTH(FechaCD)='" & x & "' ORDER BY FechaCD ASC;", MiConexion)
                    ' OLE DB binds ? markers by position, not by name, so this value fills the
                    ' only ? in the query.
                    TablaCD1.SelectCommand.Parameters.AddWithValue("@CodCuenta", CodCuenta)
                    TablaCD1.Fill(DataCD, "OtraTabla")
                    Dim FilasC1 As Integer = DataCD.Tables("OtraTabla").Rows.Count

                    '2 VALIDAMOS QUE EL TABLA ESTE CON REGISTROS O VACIA
                    If Not FilasC1 = 0 Then
                        Dim TotalMes As Long = 0
                        For Each row1 As DataRow In DataCD.Tables("OtraTabla").Rows
                            'AÑADIMOS EL VALOR DEL CODIGO DEVIDO AL ROW0
                            row0.Cells(0).Value = row("CodCuenta") + " " + row("DesCuenta")
                            'AGREGAMOS VALORES DEL MES
                            If row1("Debe") <> 0 Then
                                ' Each line counts its Debe when it is non-zero, otherwise its
                                ' Haber; the month's cell holds the sum of its lines.
                                TotalMes = TotalMes + row1("Debe")
                                Total1 = Total1 + row1("Debe")
                            Else
                                TotalMes = TotalMes + row1("Haber")
                                Total1 = Total1 + row1("Haber")
                            End If
                            row0.Cells(x).Value = FormatNumber(TotalMes, 0)
                        Next
                    Else
                        row0.Cells(x).Value = 0
                    End If
                    ' Fill appends to OtraTabla, so it is emptied after each month; without this a
                    ' month's rows would also be read again for every later month.
                    DataCD.Tables("OtraTabla").Clear()
                Next
                row0.Cells(13).Value = FormatNumber(Total1, 0)
                row0.Cells(13).Style.Font = New Font(DataGridView1.Font, FontStyle.Bold)
                DataGridView1.Rows.Add(row0)
                ProgressBar1.Value += 1

            Next
            ' This closes the last group, which no later code change triggers.
            DataGridView1.Rows.Add("Total")
            DataGridView1.Rows(DataGridView1.Rows.Count() - 1).DefaultCellStyle.Font = New Font(DataGridView1.Font, FontStyle.Bold)
            DataGridView1.Rows(DataGridView1.Rows.Count() - 1).Cells(0).Style.Alignment = DataGridViewContentAlignment.MiddleRight

        Else
            Label7.Text = "SIN INFORMACIÓN"
        End If
        '3-Deshabilitar Botones Cuando no hay registros, cuando hay habilitamos
        If (DataGridView1.RowCount <> 0) Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
            Button2.Enabled = False
        End If

    End Sub

    Private Sub LibroDiarioAnual_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        ' Once disposed, the form cannot be shown again; a new instance is needed.
        Me.Dispose()
    End Sub
End Class
