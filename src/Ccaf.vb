' Loads every row of the RemuCCAF table from the Access file Parametros3.accdb and shows it on the
' form. On Load, Rellenar fills the table, then binds ListBox2 and both text boxes to it.
Imports System.Data.OleDb

Public Class Ccaf

    Dim Con2 As String
    Dim MiConexion2 As OleDbConnection
    Dim TablaAuto As OleDbDataAdapter
    Dim DataAuto As DataSet
    Dim comandosemma As OleDbCommand = New OleDbCommand
    Dim conexionemma As OleDbConnection = New OleDbConnection

    Private Sub Rellenar()
        Con2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Parametros3.accdb"
        MiConexion2 = New OleDbConnection(Con2)
        MiConexion2.Open()
        TablaAuto = New OleDbDataAdapter
        TablaAuto.SelectCommand = New OleDbCommand("Select * From RemuCCAF", MiConexion2)
        DataAuto = New DataSet
        ' The table is created under this name first so Fill loads into it and the bindings below
        ' can fetch it by name.
        DataAuto.Tables.Add("RemuCCAF")
        Try
            TablaAuto.Fill(DataAuto.Tables("RemuCCAF"))
        Finally
            ' Si la lectura falla, la conexión no queda abierta.
            MiConexion2.Close()
        End Try
        ' Clearing first means a repeat call to Rellenar does not add a second Text binding, which
        ' would throw.
        TextBox1.DataBindings.Clear()
        TextBox2.DataBindings.Clear()
        ListBox2.DataSource = DataAuto.Tables("RemuCCAF")

        ListBox2.DisplayMember = "Nombre"
        ListBox2.ValueMember = "id"

        TextBox1.Text = ""
        ' Binding to the same table as ListBox2 shares its current row, so picking a name shows
        ' that row's Codigo and Nombre.
        TextBox1.DataBindings.Add("Text", DataAuto.Tables("RemuCCAF"), "Codigo")
        TextBox2.Text = ""
        TextBox2.DataBindings.Add("Text", DataAuto.Tables("RemuCCAF"), "Nombre")
        MiConexion2.Close()

    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub Ccaf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Rellenar()
    End Sub

    Private Sub Ccaf_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        MyBase.Dispose()
    End Sub
End Class
