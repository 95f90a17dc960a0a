' Opens and closes a company database for the main window. A path comes from the recent-company
' list or from a file dialog and is checked. The Empresas table is then read through OLE DB, its
' first row fills the text boxes, and the menus are enabled. A company counts as open while
' TextBox1 holds more than six characters: opening refuses to run while that holds, closing
' empties the box, and the handlers that call EmpresaAbierta or repeat its test refuse to run
' without it. Label1 carries the selected path between steps, and up to three recent companies
' come from My.Settings at load.
Imports System.Data.OleDb 'Para la conexión con la base de datos
Imports VB = Microsoft.VisualBasic
Imports iTextSharp.text   'Para PDF
Imports iTextSharp.text.pdf
Imports System.Windows.Forms
Imports System.Windows.Forms.DataVisualization.Charting
Imports DorroTro.MisFunc

Partial Public Class Vprincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry point for both the recent-company list and the Abrir dialog, receiving a file path in
    ''' Index. Label1 holds that path for the rest of the method, and every outcome other than a
    ''' successful load empties it so no stale path remains.
    ''' </summary>
    Private Sub ListControl2_ItemClick(ByVal sender As Object, ByVal Index As String) Handles ListControl2.ItemClick
        Label1.Text = Index

        Try
            ' TextBox1 longer than six characters means a company is already loaded, so another
            ' must be closed first; the path is cleared and nothing else on the form changes.
            If Me.TextBox1.Text.Length > 6 Then ' ya ha abierto un bse
                Dim mensaje20 As String
                Dim titulo20 As String
                Dim botones20 As MessageBoxButtons
                Dim result20 As DialogResult
                mensaje20 = "Debe Cerrar Empresa Activa"
                titulo20 = "Información"
                botones20 = MessageBoxButtons.OK
                result20 = MessageBox.Show(mensaje20, titulo20, botones20, MessageBoxIcon.Information)
                Label1.Text = ""
                Exit Sub
            End If

            ' A path that does not exist never touches the database and falls to the Else branch,
            ' which sets the menus to the closed state and reports the missing file.
            If IO.File.Exists(Label1.Text) Then
                Me.Cursor = Cursors.WaitCursor
                Try    ' si no puede abrir el archivo debe presentar el mensaje de error
                    ' A False result from ValidarArchivo takes the Else branch, while any
                    ' exception from it or from the loading below lands in the inner Catch.
                    If ValidarArchivo(Label1.Text) Then
                        Me.Cursor = Cursors.WaitCursor

                        ' Strip2 both shows the path and feeds the connection string; Con2 and
                        ' MiConexion2 are form-level and are replaced on each successful open.
                        Me.Strip2.Text = Me.Label1.Text
                        ' The ACE OLE DB 12.0 provider reads Access .accdb files, the type the
                        ' Abrir dialog filters for.
                        Con2 = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Me.Strip2.Text
                        MiConexion2 = New System.Data.OleDb.OleDbConnection(Con2)

                        ' TablaEmpresas and DataEmpresas are created fresh, so no rows from a
                        ' previous company remain. Fill opens the connection itself when it is
                        ' closed and closes it again afterward.
                        TablaEmpresas = New OleDbDataAdapter
                        TablaEmpresas.SelectCommand = New OleDbCommand("SELECT * FROM Empresas", MiConexion2)
                        DataEmpresas = New DataSet
                        DataEmpresas.Tables.Add("Empresas")
                        TablaEmpresas.Fill(DataEmpresas.Tables("Empresas"))
                        Recorre.DataSource = DataEmpresas.Tables("Empresas")
                        ' Only the first row is used. RutEmp is shown with a dash before its last
                        ' character, so 765432109 becomes 76543210-9. An empty RutEmp gives
                        ' Strings.Left a negative length, which throws into the inner Catch.
                        Recorre.MoveFirst() 'selecciono el primer registro

                        'Empresas
                        Me.TextBox1.Text = Strings.Left(Recorre.Current("RutEmp"), Len(Recorre.Current("RutEmp")) - 1) & "-" & Strings.Right(Recorre.Current("RutEmp"), 1) 'rut de la empresa
                        ' A DBNull in any of these columns cannot be converted to String and
                        ' throws. TextBox1 is already filled by then; the Catch empties it.
                        Me.TextBox2.Text = Recorre.Current("NombreEmp") ' razon social
                        Me.TextBox12.Text = Recorre.Current("GiroEmpresa") ' Actividad giro
                        Me.TextBox3.Text = Recorre.Current("DomicilioEmp") 'Direccion
                        Me.TextBox4.Text = Recorre.Current("CiudadEmp") 'Ciudad
                        Me.TextBox5.Text = Recorre.Current("RegionEmp") 'Reión
                        Me.TextBox6.Text = Recorre.Current("CorreoEmp") 'Correo electronico
                        Me.TextBox7.Text = Recorre.Current("FonoEmp") 'Telefono
                        Me.TextBox9.Text = Recorre.Current("Campo1") 'ejercicio

                        Me.TextBox14.Text = Recorre.Current("1m") 'Letra de impresión
                        Me.TextBox15.Text = Recorre.Current("1c") 'Letra de impresión


                        ' After MenuActivar, each company menu item is enabled one by one. Abrir
                        ' and Crear are disabled so a second company cannot be opened on top of
                        ' this one.
                        Call MenuActivar()
                        Me.AbrirToolStripMenuItem.Enabled = False
                        Me.CrearToolStripMenuItem.Enabled = False
                        Me.CerrarToolStripMenuItem.Enabled = True
                        Me.ModificarToolStripMenuItem.Enabled = True
                        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Enabled = True
                        Me.CuentaContableToolStripMenuItem.Enabled = True
                        Me.IngresoCDToolStripMenuItem.Enabled = True
                        Me.ModificarCDToolStripMenuItem.Enabled = True
                        Me.LibroDiarioToolStripMenuItem.Enabled = True
                        Me.anualLibroDiarioToolStripMenuItem.Enabled = True
                        Me.LibroMayorToolStripMenuItem.Enabled = True
                        Me.anualLibroMayorToolStripMenuItem.Enabled = True
                        Me.BalanceGeneralToolStripMenuItem.Enabled = True
                        Me.LibroDeInventarioToolStripMenuItem.Enabled = True
                        Me.CuentasContablesToolStripMenuItem1.Enabled = True
                        Me.CajaToolStripMenuItem.Enabled = True
                        Me.AsientosSuplementariosToolStripMenuItem.Enabled = True
                        Me.LibroCajaToolStripMenuItem.Enabled = True
                        Me.CPropioInicialToolStripMenuItem.Enabled = True
                        Me.AsientosCMToolStripMenuItem.Enabled = True
                        Me.ParámetrosToolStripMenuItem1.Enabled = True
                        Me.VentasToolStripMenuItem.Enabled = True
                        Me.ComprasToolStripMenuItem.Enabled = True
                        Me.VerVentasToolStripMenuItem.Enabled = True
                        Me.VerComprasToolStripMenuItem.Enabled = True
                        Me.InforImpAdicionalesToolStripMenuItem.Enabled = True
                        Me.ImpAdicionalesToolStripMenuItem.Enabled = True
                        ' Because Fill closes the connection again, it is normally already closed
                        ' here; the check closes it only if still open, before Actualizar3
                        ' receives the same path.
                        If MiConexion2.State = ConnectionState.Open Then MiConexion2.Close()
                        Actualizar3(Label1.Text)
                        Me.Cursor = Cursors.Default
                    Else
                        ' The file exists but ValidarArchivo rejected it, so the path is cleared
                        ' and the menus are set to the closed state. The cursor is reset here
                        ' because Exit Sub returns before the reset after the outer If.
                        Label1.Text = ""
                        Me.Cursor = Cursors.Default

                        Dim mensaje4 As String
                        Dim titulo4 As String
                        Dim botones4 As MessageBoxButtons
                        Dim result4 As DialogResult
                        mensaje4 = "El archivo no tiene un formato ContabioBio3"
                        titulo4 = "Error De Ingreso"
                        botones4 = MessageBoxButtons.OK
                        result4 = MessageBox.Show(mensaje4, titulo4, botones4, MessageBoxIcon.Error)

                        Call MenuDesactiva()
                        Me.AbrirToolStripMenuItem.Enabled = True
                        Me.CrearToolStripMenuItem.Enabled = True

                        Me.CerrarToolStripMenuItem.Enabled = False
                        Me.ModificarToolStripMenuItem.Enabled = False
                        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Enabled = False
                        Me.CuentaContableToolStripMenuItem.Enabled = False
                        Me.IngresoCDToolStripMenuItem.Enabled = False
                        Me.ModificarCDToolStripMenuItem.Enabled = False
                        Me.LibroDiarioToolStripMenuItem.Enabled = False
                        Me.anualLibroDiarioToolStripMenuItem.Enabled = False
                        Me.LibroMayorToolStripMenuItem.Enabled = False
                        Me.anualLibroMayorToolStripMenuItem.Enabled = False
                        Me.BalanceGeneralToolStripMenuItem.Enabled = False
                        Me.LibroDeInventarioToolStripMenuItem.Enabled = False
                        Me.CajaToolStripMenuItem.Enabled = False
                        Me.CuentasContablesToolStripMenuItem1.Enabled = False
                        Me.AsientosSuplementariosToolStripMenuItem.Enabled = False
                        Me.LibroCajaToolStripMenuItem.Enabled = False
                        Me.CPropioInicialToolStripMenuItem.Enabled = False
                        Me.AsientosCMToolStripMenuItem.Enabled = False
                        Me.ParámetrosToolStripMenuItem1.Enabled = False
                        Me.VentasToolStripMenuItem.Enabled = False
                        Me.ComprasToolStripMenuItem.Enabled = False
                        Me.VerVentasToolStripMenuItem.Enabled = False
                        Me.VerComprasToolStripMenuItem.Enabled = False
                        Me.InforImpAdicionalesToolStripMenuItem.Enabled = False
                        Me.ImpAdicionalesToolStripMenuItem.Enabled = False
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' Any exception while validating, reading or filling lands here. Emptying
                    ' TextBox1 makes the open-company test fail again, and the menus return to the
                    ' closed state. The wait cursor stays until the reset after the outer If.
                    Label1.Text = ""
                    Me.TextBox1.Text = ""
                    MessageBox.Show("Imposible abrir este archivo: " & ex.Message)


                    Call MenuDesactiva()
                    Me.AbrirToolStripMenuItem.Enabled = True
                    Me.CrearToolStripMenuItem.Enabled = True

                    Me.CerrarToolStripMenuItem.Enabled = False
                    Me.ModificarToolStripMenuItem.Enabled = False
                    Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Enabled = False
                    Me.IngresoCDToolStripMenuItem.Enabled = False
                    Me.ModificarCDToolStripMenuItem.Enabled = False
                    Me.LibroDiarioToolStripMenuItem.Enabled = False
                    Me.anualLibroDiarioToolStripMenuItem.Enabled = False
                    Me.LibroMayorToolStripMenuItem.Enabled = False
                    Me.anualLibroMayorToolStripMenuItem.Enabled = False
                    Me.BalanceGeneralToolStripMenuItem.Enabled = False
                    Me.LibroDeInventarioToolStripMenuItem.Enabled = False
                    Me.CuentaContableToolStripMenuItem.Enabled = False
                    Me.CuentasContablesToolStripMenuItem1.Enabled = False
                    Me.CajaToolStripMenuItem.Enabled = False
                    Me.AsientosSuplementariosToolStripMenuItem.Enabled = False
                    Me.LibroCajaToolStripMenuItem.Enabled = False
                    Me.CPropioInicialToolStripMenuItem.Enabled = False
                    Me.AsientosCMToolStripMenuItem.Enabled = False
                    Me.ParámetrosToolStripMenuItem1.Enabled = False
                    Me.VentasToolStripMenuItem.Enabled = False
                    Me.ComprasToolStripMenuItem.Enabled = False
                    Me.VerVentasToolStripMenuItem.Enabled = False
                    Me.VerComprasToolStripMenuItem.Enabled = False
                    Me.InforImpAdicionalesToolStripMenuItem.Enabled = False
                    Me.ImpAdicionalesToolStripMenuItem.Enabled = False
                End Try
            Else
                ' The closed-state item list here matches the ones in the rejected-file branch,
                ' the inner Catch and CerrarToolStripMenuItem_Click, and mirrors the enabled list
                ' on success. A new company menu item has to be added to every one of them.
                Label1.Text = ""
                Call MenuDesactiva()
                Me.AbrirToolStripMenuItem.Enabled = True
                Me.CrearToolStripMenuItem.Enabled = True

                Me.CerrarToolStripMenuItem.Enabled = False
                Me.ModificarToolStripMenuItem.Enabled = False
                Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Enabled = False
                Me.IngresoCDToolStripMenuItem.Enabled = False
                Me.ModificarCDToolStripMenuItem.Enabled = False
                Me.LibroDiarioToolStripMenuItem.Enabled = False
                Me.anualLibroDiarioToolStripMenuItem.Enabled = False
                Me.LibroMayorToolStripMenuItem.Enabled = False
                Me.anualLibroMayorToolStripMenuItem.Enabled = False
                Me.BalanceGeneralToolStripMenuItem.Enabled = False
                Me.LibroDeInventarioToolStripMenuItem.Enabled = False
                Me.CuentaContableToolStripMenuItem.Enabled = False
                Me.CuentasContablesToolStripMenuItem1.Enabled = False
                Me.CajaToolStripMenuItem.Enabled = False
                Me.AsientosSuplementariosToolStripMenuItem.Enabled = False
                Me.LibroCajaToolStripMenuItem.Enabled = False
                Me.CPropioInicialToolStripMenuItem.Enabled = False
                Me.AsientosCMToolStripMenuItem.Enabled = False
                Me.ParámetrosToolStripMenuItem1.Enabled = False
                Me.VentasToolStripMenuItem.Enabled = False
                Me.ComprasToolStripMenuItem.Enabled = False
                Me.VerVentasToolStripMenuItem.Enabled = False
                Me.VerComprasToolStripMenuItem.Enabled = False
                Me.InforImpAdicionalesToolStripMenuItem.Enabled = False
                Me.ImpAdicionalesToolStripMenuItem.Enabled = False

                Dim mensaje5 As String
                Dim titulo5 As String
                Dim botones5 As MessageBoxButtons
                Dim result5 As DialogResult
                mensaje5 = "No Existe El Archivo En La Ruta Selecionada"
                titulo5 = "Información"
                botones5 = MessageBoxButtons.OK
                result5 = MessageBox.Show(mensaje5, titulo5, botones5, MessageBoxIcon.Error)
            End If
            ' Reached after a successful load, after the inner Catch, after the already-open
            ' message and after the missing-file message, but not after the rejected-file Exit
            ' Sub.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Errors raised outside the inner Try end here, for example from MenuDesactiva in the
            ' inner Catch or in the missing-file branch. PerformClick on the Cerrar item hands the
            ' reset of fields and menus to CerrarToolStripMenuItem_Click.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Me.CerrarToolStripMenuItem.PerformClick()
        End Try
    End Sub

    Private Sub Button1_Click_6(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it with the system's default handler, normally the
    ''' browser. Button1_Click_7 opens the same address, while Button1_Click_8 opens a different
    ''' one.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("https://app.reveniu.com/checkout-custom-link/CHECKOUT_LINK_ID_1")
    End Sub

    Private Sub Button1_Click_7(sender As Object, e As EventArgs)
        Process.Start("https://app.reveniu.com/checkout-custom-link/CHECKOUT_LINK_ID_1")
    End Sub

    Private Sub Button1_Click_8(sender As Object, e As EventArgs)
        Process.Start("https://app.reveniu.com/checkout-custom-link/CHECKOUT_LINK_ID_2")
    End Sub

    Private Sub AnalisisToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub


    ''' <summary>
    ''' Uses the same open-company test as EmpresaAbierta, written inline. LibroDiarioAnual is shown
    ''' modally through its My.Forms default instance.
    ''' </summary>
    Private Sub anualLibroDiarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles anualLibroDiarioToolStripMenuItem.Click
        If Me.TextBox1.Text.Length > 6 Then ' ya ha abierto un base
            My.Forms.LibroDiarioAnual.ShowDialog()
        Else
            Dim mensaje As String
            Dim titulo As String
            Dim botones As MessageBoxButtons
            Dim result As DialogResult
            mensaje = "Debe Seleccionar una empresa"
            titulo = "Información"
            botones = MessageBoxButtons.OK
            result = MessageBox.Show(mensaje, titulo, botones, MessageBoxIcon.Asterisk)
        End If
    End Sub

    ''' <summary>
    ''' Llena la lista con las tres empresas recientes de My.Settings.
    ''' </summary>
    Private Sub Vprincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each of the three settings slots is skipped when its Ruta equals the placeholder "Sin
        ' Inf.". The list therefore holds zero to three entries, added in slot order.
        Dim S = My.Settings
        If S.Ruta1 <> "Sin Inf." Then ListControl2.Add(S.Rut1, S.Desc1, S.Ruta1)
        If S.Ruta2 <> "Sin Inf." Then ListControl2.Add(S.Rut2, S.Desc2, S.Ruta2)
        If S.Ruta3 <> "Sin Inf." Then ListControl2.Add(S.Rut3, S.desc3, S.Ruta3)
    End Sub

    Private Sub AbrirToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbrirToolStripMenuItem.Click, BtnAbrir.Click
        ' The second filter lets any file through, and ValidarArchivo in ListControl2_ItemClick
        ' decides whether it is accepted.
        OpenFileDialog1.Filter = "Empresas ContabioBio3 (*.accdb)|*.accdb|Todos los archivos (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The chosen path is passed as Index, so the already-open check, the validation and
            ' the loading work exactly as for a click in the recent list. Cancel does nothing.
            ListControl2_ItemClick(sender, OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Cierra la empresa activa: vacía sus datos y deja los menús como sin empresa.
    ''' </summary>
    Private Sub CerrarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CerrarToolStripMenuItem.Click, BtnCerrar.Click
        ' Emptying TextBox1 is what marks the company as closed for EmpresaAbierta and for the
        ' inline length checks.
        For Each Caja As TextBox In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox9, TextBox12, TextBox14, TextBox15}
            Caja.Text = ""
        Next
        Me.Strip2.Text = "No Existe Empresa Selecionada"
        Label1.Text = ""
        ' Abrir and Crear are re-enabled so another company can be opened. The loop then disables
        ' the same company items that a successful open enabled.
        Call MenuDesactiva()
        Me.AbrirToolStripMenuItem.Enabled = True
        Me.CrearToolStripMenuItem.Enabled = True
        For Each Item As ToolStripMenuItem In {CerrarToolStripMenuItem, ModificarToolStripMenuItem, FoliaciónHojasDeContabilidadToolStripMenuItem,
            IngresoCDToolStripMenuItem, ModificarCDToolStripMenuItem, LibroDiarioToolStripMenuItem, anualLibroDiarioToolStripMenuItem,
            LibroMayorToolStripMenuItem, anualLibroMayorToolStripMenuItem, BalanceGeneralToolStripMenuItem, LibroDeInventarioToolStripMenuItem,
            CuentaContableToolStripMenuItem, CuentasContablesToolStripMenuItem1, CajaToolStripMenuItem, AsientosSuplementariosToolStripMenuItem,
            LibroCajaToolStripMenuItem, CPropioInicialToolStripMenuItem, AsientosCMToolStripMenuItem, ParámetrosToolStripMenuItem1,
            VentasToolStripMenuItem, ComprasToolStripMenuItem, VerVentasToolStripMenuItem, VerComprasToolStripMenuItem,
            InforImpAdicionalesToolStripMenuItem, ImpAdicionalesToolStripMenuItem}
            Item.Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' True con una empresa abierta; si no, avisa como el Libro Diario Anual.
    ''' </summary>
    Private Function EmpresaAbierta() As Boolean
        ' The test looks at text length only: more than six characters in TextBox1 counts as open,
        ' and the empty box left by closing does not.
        If Me.TextBox1.Text.Length > 6 Then Return True
        MessageBox.Show("Debe Seleccionar una empresa", "Información", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Return False
    End Function

    Private Sub LibroMayorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LibroMayorToolStripMenuItem.Click, BtnMayor.Click
        ' Each dialog below opens modally only while a company is open. Otherwise EmpresaAbierta
        ' shows its message and nothing opens.
        If EmpresaAbierta() Then LibroMayor.ShowDialog()
    End Sub

    Private Sub LibroCajaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LibroCajaToolStripMenuItem.Click
        If EmpresaAbierta() Then LibroCaja.ShowDialog()
    End Sub

    Private Sub BalanceGeneralToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BalanceGeneralToolStripMenuItem.Click, BtnBalance.Click
        If EmpresaAbierta() Then BalanceGeneral.ShowDialog()
    End Sub

    Private Sub IngresoCDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresoCDToolStripMenuItem.Click, BtnCD.Click
        If EmpresaAbierta() Then IngresoCD.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handler is wired to ModificarCDToolStripMenuItem and opens ModificaCD.
    ''' </summary>
    Private Sub EliminarToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ModificarCDToolStripMenuItem.Click
        If EmpresaAbierta() Then ModificaCD.ShowDialog()
    End Sub

    Private Sub LibroDeInventarioToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LibroDeInventarioToolStripMenuItem.Click
        If EmpresaAbierta() Then LibroInventario.ShowDialog()
    End Sub

    Private Sub IngresoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IngresoToolStripMenuItem.Click
        If EmpresaAbierta() Then Liquidaciones.ShowDialog()
    End Sub

    Private Sub SaludToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaludToolStripMenuItem.Click
        ' Salud and Ccaf open without the EmpresaAbierta check, so they are available even when no
        ' company is open.
        Salud.ShowDialog()
    End Sub

    Private Sub CCAFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CCAFToolStripMenuItem.Click
        Ccaf.ShowDialog()
    End Sub

    Private Delegate Sub setLabelTxtInvoker(ByVal text As String, ByVal lbl As System.Windows.Forms.Label)

End Class
