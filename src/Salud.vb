' Reads every row of the RemuSalud table from the Parametros3.accdb Access database into a DataSet
' when the form loads. It then binds the list box and both text boxes to that same DataTable.
' Because they share one data source, choosing a name in the list moves the text boxes to that
' row's Codigo and Nombre values.
Imports System.Data.OleDb
Public Class Salud

    Dim Con2 As String
    Dim MiConexion2 As System.Data.OleDb.OleDbConnection
    Private TablaAuto As OleDbDataAdapter
    Private DataAuto As DataSet
    Private comandosemma As New OleDb.OleDbCommand
    Private conexionemma As New OleDb.OleDbConnection

    Private Sub Rellenar()
        Con2 = ("Provider=Microsoft.ACE.OLEDB.12.0;Data Source = Parametros3.accdb")
        MiConexion2 = New OleDb.OleDbConnection(Con2)
        MiConexion2.Open()
        TablaAuto = New OleDbDataAdapter
        TablaAuto.SelectCommand = New OleDbCommand("Select * From RemuSalud", MiConexion2)
        DataAuto = New DataSet
        ' The table is created under the name RemuSalud so that Fill and every binding below look
        ' up that same table object.
        DataAuto.Tables.Add("RemuSalud")
        Try
            TablaAuto.Fill(DataAuto.Tables("RemuSalud"))
        Finally
            ' Si la lectura falla, la conexión no queda abierta.
            MiConexion2.Close()
        End Try
        ' Existing bindings are cleared first because adding a second binding to the same Text
        ' property throws an exception if Rellenar runs again.
        TextBox1.DataBindings.Clear(): TextBox2.DataBindings.Clear()
        ListBox2.DataSource = DataAuto.Tables("RemuSalud")
        ListBox2.DisplayMember = "Nombre"
        ' Each list item shows the row's Nombre, while SelectedValue returns its id column.
        ListBox2.ValueMember = "id"
        TextBox1.Text = ""
        TextBox1.DataBindings.Add("Text", DataAuto.Tables("RemuSalud"), "Codigo")
        TextBox2.Text = ""
        TextBox2.DataBindings.Add("Text", DataAuto.Tables("RemuSalud"), "Nombre")
        MiConexion2.Close()
    End Sub
    Private Sub Salud_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rellenar()
    End Sub


    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

    End Sub

    Private Sub Salud_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Dispose()
    End Sub
End Class
