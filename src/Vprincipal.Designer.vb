Partial Class Vprincipal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vprincipal))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.EmpresasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CrearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CerrarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImpAdicionalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CuentaContableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CVSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.VerVentasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerComprasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.InforImpAdicionalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngresoCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModificarCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibrosContablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibroCajaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.LibroDiarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.anualLibroDiarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.LibroMayorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.anualLibroMayorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BalanceGeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LibroDeInventarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AsientosSuplementariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalisisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuentasContablesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CajaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SistemaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ActualizarParámetrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuentasContablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutocompletarGlosaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimbreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ModificarCorreoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificarClaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ParametrosDeCompraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuscarActualizaciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetearDorroTroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AcercaDeDorroTroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemuneracionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NóminasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrabajadoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MantenciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiquidacionesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IngresoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ParámetrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaludToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AFPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CCAFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MutualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMonetarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CPropioInicialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsientosCMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParámetrosToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.Strip1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Strip2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Strip3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.BtnAbrir = New System.Windows.Forms.ToolStripButton()
        Me.BtnCrear = New System.Windows.Forms.ToolStripButton()
        Me.BtnCerrar = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnCD = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnDiario = New System.Windows.Forms.ToolStripButton()
        Me.BtnMayor = New System.Windows.Forms.ToolStripButton()
        Me.BtnBalance = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.BtnAcerca = New System.Windows.Forms.ToolStripButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListControl2 = New DorroTro.ListControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Donación = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmpresasToolStripMenuItem, Me.CVSToolStripMenuItem, Me.ToolStripMenuItem1, Me.LibrosContablesToolStripMenuItem, Me.AnalisisToolStripMenuItem, Me.SistemaToolStripMenuItem, Me.RemuneracionesToolStripMenuItem, Me.CMonetarioToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(8, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1250, 29)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'EmpresasToolStripMenuItem
        '
        Me.EmpresasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirToolStripMenuItem, Me.CrearToolStripMenuItem, Me.CerrarToolStripMenuItem, Me.ModificarToolStripMenuItem, Me.ImpAdicionalesToolStripMenuItem, Me.ToolStripSeparator1, Me.CuentaContableToolStripMenuItem, Me.FoliaciónHojasDeContabilidadToolStripMenuItem})
        Me.EmpresasToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.EmpresasToolStripMenuItem.Name = "EmpresasToolStripMenuItem"
        Me.EmpresasToolStripMenuItem.Padding = New System.Windows.Forms.Padding(30, 0, 4, 0)
        Me.EmpresasToolStripMenuItem.Size = New System.Drawing.Size(108, 25)
        Me.EmpresasToolStripMenuItem.Text = "Empresa"
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Image = My.Resources.Resources.Open32
        Me.AbrirToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.AbrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'CrearToolStripMenuItem
        '
        Me.CrearToolStripMenuItem.Image = My.Resources.Resources.new32
        Me.CrearToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CrearToolStripMenuItem.Name = "CrearToolStripMenuItem"
        Me.CrearToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.CrearToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.CrearToolStripMenuItem.Text = "Nueva"
        '
        'CerrarToolStripMenuItem
        '
        Me.CerrarToolStripMenuItem.Enabled = False
        Me.CerrarToolStripMenuItem.Image = My.Resources.Resources.DeleteFolder_32
        Me.CerrarToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CerrarToolStripMenuItem.Name = "CerrarToolStripMenuItem"
        Me.CerrarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CerrarToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.CerrarToolStripMenuItem.Text = "Cerrar"
        '
        'ModificarToolStripMenuItem
        '
        Me.ModificarToolStripMenuItem.Enabled = False
        Me.ModificarToolStripMenuItem.Image = My.Resources.Resources.DocumentEdit_321
        Me.ModificarToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModificarToolStripMenuItem.Name = "ModificarToolStripMenuItem"
        Me.ModificarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ModificarToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.ModificarToolStripMenuItem.Text = "Modificar"
        '
        'ImpAdicionalesToolStripMenuItem
        '
        Me.ImpAdicionalesToolStripMenuItem.Enabled = False
        Me.ImpAdicionalesToolStripMenuItem.Image = My.Resources.Resources.ImpAdiconal
        Me.ImpAdicionalesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImpAdicionalesToolStripMenuItem.Name = "ImpAdicionalesToolStripMenuItem"
        Me.ImpAdicionalesToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.ImpAdicionalesToolStripMenuItem.Text = "Imp. Adicionales"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(219, 6)
        '
        'CuentaContableToolStripMenuItem
        '
        Me.CuentaContableToolStripMenuItem.Enabled = False
        Me.CuentaContableToolStripMenuItem.Image = My.Resources.Resources.Tree_gris32g
        Me.CuentaContableToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CuentaContableToolStripMenuItem.Name = "CuentaContableToolStripMenuItem"
        Me.CuentaContableToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.CuentaContableToolStripMenuItem.Text = "Cuenta Contable"
        '
        'FoliaciónHojasDeContabilidadToolStripMenuItem
        '
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Enabled = False
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Image = My.Resources.Resources.New_Folio32
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Name = "FoliaciónHojasDeContabilidadToolStripMenuItem"
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Size = New System.Drawing.Size(222, 38)
        Me.FoliaciónHojasDeContabilidadToolStripMenuItem.Text = "Foliación Hojas SII"
        '
        'CVSToolStripMenuItem
        '
        Me.CVSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VentasToolStripMenuItem, Me.ComprasToolStripMenuItem, Me.ToolStripSeparator13, Me.VerVentasToolStripMenuItem, Me.VerComprasToolStripMenuItem, Me.ToolStripSeparator14, Me.InforImpAdicionalesToolStripMenuItem})
        Me.CVSToolStripMenuItem.Name = "CVSToolStripMenuItem"
        Me.CVSToolStripMenuItem.Size = New System.Drawing.Size(74, 25)
        Me.CVSToolStripMenuItem.Text = "CVS/SII"
        '
        'VentasToolStripMenuItem
        '
        Me.VentasToolStripMenuItem.Enabled = False
        Me.VentasToolStripMenuItem.Image = My.Resources.Resources.VENTC
        Me.VentasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VentasToolStripMenuItem.Name = "VentasToolStripMenuItem"
        Me.VentasToolStripMenuItem.Size = New System.Drawing.Size(249, 38)
        Me.VentasToolStripMenuItem.Text = "Importar Ventas"
        '
        'ComprasToolStripMenuItem
        '
        Me.ComprasToolStripMenuItem.Enabled = False
        Me.ComprasToolStripMenuItem.Image = My.Resources.Resources.COMPc
        Me.ComprasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ComprasToolStripMenuItem.Name = "ComprasToolStripMenuItem"
        Me.ComprasToolStripMenuItem.Size = New System.Drawing.Size(249, 38)
        Me.ComprasToolStripMenuItem.Text = "Importar Compras"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(246, 6)
        '
        'VerVentasToolStripMenuItem
        '
        Me.VerVentasToolStripMenuItem.Enabled = False
        Me.VerVentasToolStripMenuItem.Image = My.Resources.Resources.CLIST4
        Me.VerVentasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerVentasToolStripMenuItem.Name = "VerVentasToolStripMenuItem"
        Me.VerVentasToolStripMenuItem.Size = New System.Drawing.Size(249, 38)
        Me.VerVentasToolStripMenuItem.Text = "Ver Ventas"
        '
        'VerComprasToolStripMenuItem
        '
        Me.VerComprasToolStripMenuItem.Enabled = False
        Me.VerComprasToolStripMenuItem.Image = My.Resources.Resources.compra
        Me.VerComprasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VerComprasToolStripMenuItem.Name = "VerComprasToolStripMenuItem"
        Me.VerComprasToolStripMenuItem.Size = New System.Drawing.Size(249, 38)
        Me.VerComprasToolStripMenuItem.Text = "Ver Compras"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(246, 6)
        '
        'InforImpAdicionalesToolStripMenuItem
        '
        Me.InforImpAdicionalesToolStripMenuItem.Enabled = False
        Me.InforImpAdicionalesToolStripMenuItem.Image = My.Resources.Resources.Info_Adicional
        Me.InforImpAdicionalesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InforImpAdicionalesToolStripMenuItem.Name = "InforImpAdicionalesToolStripMenuItem"
        Me.InforImpAdicionalesToolStripMenuItem.Size = New System.Drawing.Size(249, 38)
        Me.InforImpAdicionalesToolStripMenuItem.Text = "Infor. Imp. Adicionales"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IngresoCDToolStripMenuItem, Me.ToolStripSeparator3, Me.ModificarCDToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(164, 25)
        Me.ToolStripMenuItem1.Text = "Comprobante Diario"
        '
        'IngresoCDToolStripMenuItem
        '
        Me.IngresoCDToolStripMenuItem.Enabled = False
        Me.IngresoCDToolStripMenuItem.Image = My.Resources.Resources.InsertarCD_32
        Me.IngresoCDToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.IngresoCDToolStripMenuItem.Name = "IngresoCDToolStripMenuItem"
        Me.IngresoCDToolStripMenuItem.Size = New System.Drawing.Size(162, 38)
        Me.IngresoCDToolStripMenuItem.Text = "Ingreso"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'ModificarCDToolStripMenuItem
        '
        Me.ModificarCDToolStripMenuItem.Enabled = False
        Me.ModificarCDToolStripMenuItem.Image = My.Resources.Resources.DocumentEditCD_32
        Me.ModificarCDToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModificarCDToolStripMenuItem.Name = "ModificarCDToolStripMenuItem"
        Me.ModificarCDToolStripMenuItem.Size = New System.Drawing.Size(162, 38)
        Me.ModificarCDToolStripMenuItem.Text = "Modificar"
        '
        'LibrosContablesToolStripMenuItem
        '
        Me.LibrosContablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LibroCajaToolStripMenuItem, Me.ToolStripSeparator15, Me.LibroDiarioToolStripMenuItem, Me.anualLibroDiarioToolStripMenuItem, Me.ToolStripSeparator16, Me.LibroMayorToolStripMenuItem, Me.anualLibroMayorToolStripMenuItem, Me.ToolStripSeparator5, Me.BalanceGeneralToolStripMenuItem, Me.LibroDeInventarioToolStripMenuItem, Me.ToolStripSeparator11, Me.AsientosSuplementariosToolStripMenuItem})
        Me.LibrosContablesToolStripMenuItem.Name = "LibrosContablesToolStripMenuItem"
        Me.LibrosContablesToolStripMenuItem.Size = New System.Drawing.Size(138, 25)
        Me.LibrosContablesToolStripMenuItem.Text = "Libros Contables"
        '
        'LibroCajaToolStripMenuItem
        '
        Me.LibroCajaToolStripMenuItem.Enabled = False
        Me.LibroCajaToolStripMenuItem.Image = My.Resources.Resources.Caja32_2
        Me.LibroCajaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LibroCajaToolStripMenuItem.Name = "LibroCajaToolStripMenuItem"
        Me.LibroCajaToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.LibroCajaToolStripMenuItem.Text = "Libro Caja"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(265, 6)
        '
        'LibroDiarioToolStripMenuItem
        '
        Me.LibroDiarioToolStripMenuItem.Enabled = False
        Me.LibroDiarioToolStripMenuItem.Image = My.Resources.Resources.LibroD_32
        Me.LibroDiarioToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LibroDiarioToolStripMenuItem.Name = "LibroDiarioToolStripMenuItem"
        Me.LibroDiarioToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.LibroDiarioToolStripMenuItem.Text = "Libro Diario"
        '
        'anualLibroDiarioToolStripMenuItem
        '
        Me.anualLibroDiarioToolStripMenuItem.Enabled = False
        Me.anualLibroDiarioToolStripMenuItem.Image = My.Resources.Resources.LibroDanual
        Me.anualLibroDiarioToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.anualLibroDiarioToolStripMenuItem.Name = "anualLibroDiarioToolStripMenuItem"
        Me.anualLibroDiarioToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.anualLibroDiarioToolStripMenuItem.Text = "Libro Diario Anual"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(265, 6)
        '
        'LibroMayorToolStripMenuItem
        '
        Me.LibroMayorToolStripMenuItem.Enabled = False
        Me.LibroMayorToolStripMenuItem.Image = My.Resources.Resources.mayor321
        Me.LibroMayorToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LibroMayorToolStripMenuItem.Name = "LibroMayorToolStripMenuItem"
        Me.LibroMayorToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.LibroMayorToolStripMenuItem.Text = "Libro Mayor"
        '
        'anualLibroMayorToolStripMenuItem
        '
        Me.anualLibroMayorToolStripMenuItem.Enabled = False
        Me.anualLibroMayorToolStripMenuItem.Image = My.Resources.Resources.mayoranual
        Me.anualLibroMayorToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.anualLibroMayorToolStripMenuItem.Name = "anualLibroMayorToolStripMenuItem"
        Me.anualLibroMayorToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.anualLibroMayorToolStripMenuItem.Text = "Libro Mayor Anual"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(265, 6)
        '
        'BalanceGeneralToolStripMenuItem
        '
        Me.BalanceGeneralToolStripMenuItem.Enabled = False
        Me.BalanceGeneralToolStripMenuItem.Image = My.Resources.Resources.Bgeneral
        Me.BalanceGeneralToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BalanceGeneralToolStripMenuItem.Name = "BalanceGeneralToolStripMenuItem"
        Me.BalanceGeneralToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.BalanceGeneralToolStripMenuItem.Text = "Balance General"
        '
        'LibroDeInventarioToolStripMenuItem
        '
        Me.LibroDeInventarioToolStripMenuItem.Enabled = False
        Me.LibroDeInventarioToolStripMenuItem.Image = My.Resources.Resources.Dictionary_16x
        Me.LibroDeInventarioToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LibroDeInventarioToolStripMenuItem.Name = "LibroDeInventarioToolStripMenuItem"
        Me.LibroDeInventarioToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.LibroDeInventarioToolStripMenuItem.Text = "Libro de Inventario"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(265, 6)
        '
        'AsientosSuplementariosToolStripMenuItem
        '
        Me.AsientosSuplementariosToolStripMenuItem.Enabled = False
        Me.AsientosSuplementariosToolStripMenuItem.Image = My.Resources.Resources.cierra1
        Me.AsientosSuplementariosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AsientosSuplementariosToolStripMenuItem.Name = "AsientosSuplementariosToolStripMenuItem"
        Me.AsientosSuplementariosToolStripMenuItem.Size = New System.Drawing.Size(268, 38)
        Me.AsientosSuplementariosToolStripMenuItem.Text = "Asientos Suplementarios"
        '
        'AnalisisToolStripMenuItem
        '
        Me.AnalisisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuentasContablesToolStripMenuItem1, Me.CajaToolStripMenuItem})
        Me.AnalisisToolStripMenuItem.Name = "AnalisisToolStripMenuItem"
        Me.AnalisisToolStripMenuItem.Size = New System.Drawing.Size(141, 25)
        Me.AnalisisToolStripMenuItem.Text = "Análisis Contable"
        '
        'CuentasContablesToolStripMenuItem1
        '
        Me.CuentasContablesToolStripMenuItem1.Enabled = False
        Me.CuentasContablesToolStripMenuItem1.Image = My.Resources.Resources.Tree_alisis
        Me.CuentasContablesToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CuentasContablesToolStripMenuItem1.Name = "CuentasContablesToolStripMenuItem1"
        Me.CuentasContablesToolStripMenuItem1.Size = New System.Drawing.Size(225, 38)
        Me.CuentasContablesToolStripMenuItem1.Text = "Cuentas Contables"
        '
        'CajaToolStripMenuItem
        '
        Me.CajaToolStripMenuItem.Enabled = False
        Me.CajaToolStripMenuItem.Image = My.Resources.Resources.grafico32
        Me.CajaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CajaToolStripMenuItem.Name = "CajaToolStripMenuItem"
        Me.CajaToolStripMenuItem.Size = New System.Drawing.Size(225, 38)
        Me.CajaToolStripMenuItem.Text = "Caja"
        '
        'SistemaToolStripMenuItem
        '
        Me.SistemaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.ActualizarParámetrosToolStripMenuItem, Me.CuentasContablesToolStripMenuItem, Me.AutocompletarGlosaToolStripMenuItem, Me.TimbreToolStripMenuItem, Me.ToolStripSeparator4, Me.ModificarCorreoToolStripMenuItem, Me.ModificarClaveToolStripMenuItem, Me.ToolStripSeparator7, Me.ParametrosDeCompraToolStripMenuItem, Me.BuscarActualizaciónToolStripMenuItem, Me.ResetearDorroTroToolStripMenuItem, Me.ToolStripSeparator6, Me.AcercaDeDorroTroToolStripMenuItem})
        Me.SistemaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SistemaToolStripMenuItem.Name = "SistemaToolStripMenuItem"
        Me.SistemaToolStripMenuItem.Size = New System.Drawing.Size(77, 25)
        Me.SistemaToolStripMenuItem.Text = "Sistema"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(282, 6)
        '
        'ActualizarParámetrosToolStripMenuItem
        '
        Me.ActualizarParámetrosToolStripMenuItem.Image = My.Resources.Resources.DownloadWebSetting_32
        Me.ActualizarParámetrosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ActualizarParámetrosToolStripMenuItem.Name = "ActualizarParámetrosToolStripMenuItem"
        Me.ActualizarParámetrosToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.ActualizarParámetrosToolStripMenuItem.Text = "Actualizar Parámetros"
        '
        'CuentasContablesToolStripMenuItem
        '
        Me.CuentasContablesToolStripMenuItem.Image = My.Resources.Resources.Tree_gris32g
        Me.CuentasContablesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CuentasContablesToolStripMenuItem.Name = "CuentasContablesToolStripMenuItem"
        Me.CuentasContablesToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.CuentasContablesToolStripMenuItem.Text = "Cuentas Contables Maestra"
        '
        'AutocompletarGlosaToolStripMenuItem
        '
        Me.AutocompletarGlosaToolStripMenuItem.Image = My.Resources.Resources.AutoComplete_32
        Me.AutocompletarGlosaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AutocompletarGlosaToolStripMenuItem.Name = "AutocompletarGlosaToolStripMenuItem"
        Me.AutocompletarGlosaToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.AutocompletarGlosaToolStripMenuItem.Text = "Autocompletar Glosa"
        '
        'TimbreToolStripMenuItem
        '
        Me.TimbreToolStripMenuItem.Image = My.Resources.Resources.timbre
        Me.TimbreToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TimbreToolStripMenuItem.Name = "TimbreToolStripMenuItem"
        Me.TimbreToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.TimbreToolStripMenuItem.Text = "Timbre de Contador"
        Me.TimbreToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(282, 6)
        '
        'ModificarCorreoToolStripMenuItem
        '
        Me.ModificarCorreoToolStripMenuItem.Image = My.Resources.Resources.Correo321
        Me.ModificarCorreoToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModificarCorreoToolStripMenuItem.Name = "ModificarCorreoToolStripMenuItem"
        Me.ModificarCorreoToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.ModificarCorreoToolStripMenuItem.Text = "Modificar Correo"
        '
        'ModificarClaveToolStripMenuItem
        '
        Me.ModificarClaveToolStripMenuItem.Image = My.Resources.Resources.New_key321
        Me.ModificarClaveToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ModificarClaveToolStripMenuItem.Name = "ModificarClaveToolStripMenuItem"
        Me.ModificarClaveToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.ModificarClaveToolStripMenuItem.Text = "Modificar Clave"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(282, 6)
        '
        'ParametrosDeCompraToolStripMenuItem
        '
        Me.ParametrosDeCompraToolStripMenuItem.Image = My.Resources.Resources._32
        Me.ParametrosDeCompraToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ParametrosDeCompraToolStripMenuItem.Name = "ParametrosDeCompraToolStripMenuItem"
        Me.ParametrosDeCompraToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.ParametrosDeCompraToolStripMenuItem.Text = "Parámetros de Compra"
        Me.ParametrosDeCompraToolStripMenuItem.Visible = False
        '
        'BuscarActualizaciónToolStripMenuItem
        '
        Me.BuscarActualizaciónToolStripMenuItem.Image = My.Resources.Resources.bucaractu
        Me.BuscarActualizaciónToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BuscarActualizaciónToolStripMenuItem.Name = "BuscarActualizaciónToolStripMenuItem"
        Me.BuscarActualizaciónToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.BuscarActualizaciónToolStripMenuItem.Text = "Buscar Actualización"
        '
        'ResetearDorroTroToolStripMenuItem
        '
        Me.ResetearDorroTroToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.ResetearDorroTroToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ResetearDorroTroToolStripMenuItem.Name = "ResetearDorroTroToolStripMenuItem"
        Me.ResetearDorroTroToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.ResetearDorroTroToolStripMenuItem.Text = "Resetear DorroTro"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(282, 6)
        '
        'AcercaDeDorroTroToolStripMenuItem
        '
        Me.AcercaDeDorroTroToolStripMenuItem.Image = CType(resources.GetObject("AcercaDeDorroTroToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AcercaDeDorroTroToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AcercaDeDorroTroToolStripMenuItem.Name = "AcercaDeDorroTroToolStripMenuItem"
        Me.AcercaDeDorroTroToolStripMenuItem.Size = New System.Drawing.Size(285, 38)
        Me.AcercaDeDorroTroToolStripMenuItem.Text = "Acerca de DorroTro"
        '
        'RemuneracionesToolStripMenuItem
        '
        Me.RemuneracionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NóminasToolStripMenuItem, Me.TrabajadoresToolStripMenuItem, Me.LiquidacionesToolStripMenuItem, Me.ToolStripSeparator12, Me.ParámetrosToolStripMenuItem})
        Me.RemuneracionesToolStripMenuItem.Name = "RemuneracionesToolStripMenuItem"
        Me.RemuneracionesToolStripMenuItem.Size = New System.Drawing.Size(138, 25)
        Me.RemuneracionesToolStripMenuItem.Text = "Remuneraciones"
        Me.RemuneracionesToolStripMenuItem.Visible = True
        '
        'NóminasToolStripMenuItem
        '
        Me.NóminasToolStripMenuItem.Image = My.Resources.Resources.nimona2
        Me.NóminasToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.NóminasToolStripMenuItem.Name = "NóminasToolStripMenuItem"
        Me.NóminasToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.NóminasToolStripMenuItem.Text = "Nóminas"
        '
        'TrabajadoresToolStripMenuItem
        '
        Me.TrabajadoresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoToolStripMenuItem, Me.MantenciónToolStripMenuItem, Me.InformesToolStripMenuItem})
        Me.TrabajadoresToolStripMenuItem.Image = My.Resources.Resources.Team_32x
        Me.TrabajadoresToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TrabajadoresToolStripMenuItem.Name = "TrabajadoresToolStripMenuItem"
        Me.TrabajadoresToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.TrabajadoresToolStripMenuItem.Text = "Trabajadores"
        '
        'NuevoToolStripMenuItem
        '
        Me.NuevoToolStripMenuItem.Name = "NuevoToolStripMenuItem"
        Me.NuevoToolStripMenuItem.Size = New System.Drawing.Size(162, 26)
        Me.NuevoToolStripMenuItem.Text = "Nuevo"
        '
        'MantenciónToolStripMenuItem
        '
        Me.MantenciónToolStripMenuItem.Name = "MantenciónToolStripMenuItem"
        Me.MantenciónToolStripMenuItem.Size = New System.Drawing.Size(162, 26)
        Me.MantenciónToolStripMenuItem.Text = "Mantención"
        '
        'InformesToolStripMenuItem
        '
        Me.InformesToolStripMenuItem.Name = "InformesToolStripMenuItem"
        Me.InformesToolStripMenuItem.Size = New System.Drawing.Size(162, 26)
        Me.InformesToolStripMenuItem.Text = "Informes"
        '
        'LiquidacionesToolStripMenuItem
        '
        Me.LiquidacionesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IngresoToolStripMenuItem})
        Me.LiquidacionesToolStripMenuItem.Image = My.Resources.Resources.LookupPrincipal_32x
        Me.LiquidacionesToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LiquidacionesToolStripMenuItem.Name = "LiquidacionesToolStripMenuItem"
        Me.LiquidacionesToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.LiquidacionesToolStripMenuItem.Text = "Liquidaciones"
        '
        'IngresoToolStripMenuItem
        '
        Me.IngresoToolStripMenuItem.Name = "IngresoToolStripMenuItem"
        Me.IngresoToolStripMenuItem.Size = New System.Drawing.Size(132, 26)
        Me.IngresoToolStripMenuItem.Text = "Ingreso"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(199, 6)
        '
        'ParámetrosToolStripMenuItem
        '
        Me.ParámetrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicesToolStripMenuItem, Me.SaludToolStripMenuItem, Me.AFPToolStripMenuItem, Me.CCAFToolStripMenuItem, Me.MutualToolStripMenuItem})
        Me.ParámetrosToolStripMenuItem.Image = My.Resources.Resources.ver32
        Me.ParámetrosToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ParámetrosToolStripMenuItem.Name = "ParámetrosToolStripMenuItem"
        Me.ParámetrosToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.ParámetrosToolStripMenuItem.Text = "Ver Parámetros"
        '
        'IndicesToolStripMenuItem
        '
        Me.IndicesToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.IndicesToolStripMenuItem.Name = "IndicesToolStripMenuItem"
        Me.IndicesToolStripMenuItem.Overflow = System.Windows.Forms.ToolStripItemOverflow.Always
        Me.IndicesToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.IndicesToolStripMenuItem.Text = "Indices"
        '
        'SaludToolStripMenuItem
        '
        Me.SaludToolStripMenuItem.Name = "SaludToolStripMenuItem"
        Me.SaludToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.SaludToolStripMenuItem.Text = "Salud"
        '
        'AFPToolStripMenuItem
        '
        Me.AFPToolStripMenuItem.Name = "AFPToolStripMenuItem"
        Me.AFPToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.AFPToolStripMenuItem.Text = "AFP"
        '
        'CCAFToolStripMenuItem
        '
        Me.CCAFToolStripMenuItem.Name = "CCAFToolStripMenuItem"
        Me.CCAFToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.CCAFToolStripMenuItem.Text = "CCAF"
        '
        'MutualToolStripMenuItem
        '
        Me.MutualToolStripMenuItem.Name = "MutualToolStripMenuItem"
        Me.MutualToolStripMenuItem.Size = New System.Drawing.Size(129, 26)
        Me.MutualToolStripMenuItem.Text = "Mutual"
        '
        'CMonetarioToolStripMenuItem
        '
        Me.CMonetarioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CPropioInicialToolStripMenuItem, Me.AsientosCMToolStripMenuItem, Me.ParámetrosToolStripMenuItem1})
        Me.CMonetarioToolStripMenuItem.Name = "CMonetarioToolStripMenuItem"
        Me.CMonetarioToolStripMenuItem.Size = New System.Drawing.Size(111, 25)
        Me.CMonetarioToolStripMenuItem.Text = "C. Monetario"
        Me.CMonetarioToolStripMenuItem.Visible = False
        '
        'CPropioInicialToolStripMenuItem
        '
        Me.CPropioInicialToolStripMenuItem.Enabled = False
        Me.CPropioInicialToolStripMenuItem.Name = "CPropioInicialToolStripMenuItem"
        Me.CPropioInicialToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.CPropioInicialToolStripMenuItem.Text = "C. Propio Inicial"
        '
        'AsientosCMToolStripMenuItem
        '
        Me.AsientosCMToolStripMenuItem.Enabled = False
        Me.AsientosCMToolStripMenuItem.Name = "AsientosCMToolStripMenuItem"
        Me.AsientosCMToolStripMenuItem.Size = New System.Drawing.Size(220, 26)
        Me.AsientosCMToolStripMenuItem.Text = "Asientos C.M."
        '
        'ParámetrosToolStripMenuItem1
        '
        Me.ParámetrosToolStripMenuItem1.Enabled = False
        Me.ParámetrosToolStripMenuItem1.Name = "ParámetrosToolStripMenuItem1"
        Me.ParámetrosToolStripMenuItem1.Size = New System.Drawing.Size(220, 26)
        Me.ParámetrosToolStripMenuItem1.Text = "Ver Parámetros C.M."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("Segoe UI Semibold", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 2, 12)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Strip1, Me.Strip2, Me.Strip3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 657)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1250, 27)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'Strip1
        '
        Me.Strip1.ForeColor = System.Drawing.Color.OrangeRed
        Me.Strip1.Margin = New System.Windows.Forms.Padding(10, 5, 0, 2)
        Me.Strip1.Name = "Strip1"
        Me.Strip1.Size = New System.Drawing.Size(48, 20)
        Me.Strip1.Text = "Ruta :"
        '
        'Strip2
        '
        Me.Strip2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Strip2.Margin = New System.Windows.Forms.Padding(0, 5, 20, 2)
        Me.Strip2.Name = "Strip2"
        Me.Strip2.Size = New System.Drawing.Size(221, 20)
        Me.Strip2.Text = "No Existe Empresa Selecionada"
        '
        'Strip3
        '
        Me.Strip3.ForeColor = System.Drawing.Color.Red
        Me.Strip3.Name = "Strip3"
        Me.Strip3.Size = New System.Drawing.Size(931, 22)
        Me.Strip3.Spring = True
        Me.Strip3.Text = "Sin Inf."
        Me.Strip3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Strip3.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.TextBox26)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.TextBox22)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(29, 88)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(786, 276)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Datos de la Empresa Selecionada"
        '
        'TextBox9
        '
        Me.TextBox9.AutoCompleteCustomSource.AddRange(New String() {"gmail", "vtr"})
        Me.TextBox9.BackColor = System.Drawing.Color.Gray
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox9.Location = New System.Drawing.Point(572, 43)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox9.MaxLength = 8
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(200, 26)
        Me.TextBox9.TabIndex = 26
        Me.TextBox9.Text = "                "
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(466, 43)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(101, 26)
        Me.TextBox8.TabIndex = 25
        Me.TextBox8.Text = "Año "
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.ForeColor = System.Drawing.Color.Black
        Me.TextBox27.Location = New System.Drawing.Point(467, 193)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(101, 26)
        Me.TextBox27.TabIndex = 24
        Me.TextBox27.Text = "Región"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.ForeColor = System.Drawing.Color.Black
        Me.TextBox26.Location = New System.Drawing.Point(467, 233)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(101, 26)
        Me.TextBox26.TabIndex = 23
        Me.TextBox26.Text = "Fono"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.ForeColor = System.Drawing.Color.Black
        Me.TextBox25.Location = New System.Drawing.Point(33, 234)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(183, 26)
        Me.TextBox25.TabIndex = 22
        Me.TextBox25.Text = "E-Mail"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.ForeColor = System.Drawing.Color.Black
        Me.TextBox24.Location = New System.Drawing.Point(33, 195)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(183, 26)
        Me.TextBox24.TabIndex = 21
        Me.TextBox24.Text = "Ciudad"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.ForeColor = System.Drawing.Color.Black
        Me.TextBox23.Location = New System.Drawing.Point(33, 156)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(183, 26)
        Me.TextBox23.TabIndex = 20
        Me.TextBox23.Text = "Domicilio"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.ForeColor = System.Drawing.Color.Black
        Me.TextBox22.Location = New System.Drawing.Point(33, 116)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(183, 26)
        Me.TextBox22.TabIndex = 19
        Me.TextBox22.Text = "Giro"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.Black
        Me.TextBox21.Location = New System.Drawing.Point(33, 77)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(183, 26)
        Me.TextBox21.TabIndex = 18
        Me.TextBox21.Text = "Nombre"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.Black
        Me.TextBox20.Location = New System.Drawing.Point(33, 43)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(183, 26)
        Me.TextBox20.TabIndex = 17
        Me.TextBox20.Text = "Rut"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.Gray
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox12.Location = New System.Drawing.Point(219, 116)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox12.MaxLength = 255
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(553, 26)
        Me.TextBox12.TabIndex = 8
        Me.TextBox12.Text = "                "
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Gray
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox7.Location = New System.Drawing.Point(572, 233)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox7.MaxLength = 29
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(200, 26)
        Me.TextBox7.TabIndex = 13
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Gray
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox6.Location = New System.Drawing.Point(219, 234)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox6.MaxLength = 255
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(229, 26)
        Me.TextBox6.TabIndex = 12
        Me.TextBox6.Text = "                "
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Gray
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox5.Location = New System.Drawing.Point(572, 193)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox5.MaxLength = 255
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(200, 26)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "                "
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.Gray
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox4.Location = New System.Drawing.Point(219, 195)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox4.MaxLength = 55
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(229, 26)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.AutoCompleteCustomSource.AddRange(New String() {"Calle"})
        Me.TextBox3.BackColor = System.Drawing.Color.Gray
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox3.Location = New System.Drawing.Point(219, 156)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(553, 26)
        Me.TextBox3.TabIndex = 9
        Me.TextBox3.Text = "                "
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Gray
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox2.Location = New System.Drawing.Point(219, 77)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.MaxLength = 60
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(553, 26)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.Text = "                "
        '
        'TextBox1
        '
        Me.TextBox1.AutoCompleteCustomSource.AddRange(New String() {"gmail", "vtr"})
        Me.TextBox1.BackColor = System.Drawing.Color.Gray
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox1.Location = New System.Drawing.Point(219, 43)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(229, 26)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "Selecione Una Empresa de Trabajo"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "accdb"
        Me.SaveFileDialog1.RestoreDirectory = True
        Me.SaveFileDialog1.Title = "Respaldar"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox29)
        Me.GroupBox2.Controls.Add(Me.TextBox30)
        Me.GroupBox2.Controls.Add(Me.TextBox14)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(836, 88)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(393, 118)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Datos del Archivo"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.ForeColor = System.Drawing.Color.Black
        Me.TextBox29.Location = New System.Drawing.Point(14, 76)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(183, 26)
        Me.TextBox29.TabIndex = 21
        Me.TextBox29.Text = "Fecha Creación"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.Location = New System.Drawing.Point(14, 36)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(183, 26)
        Me.TextBox30.TabIndex = 20
        Me.TextBox30.Text = "Último Acceso"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.AutoCompleteCustomSource.AddRange(New String() {"Calle"})
        Me.TextBox14.BackColor = System.Drawing.Color.Gray
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.White
        Me.TextBox14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox14.Location = New System.Drawing.Point(200, 36)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox14.MaxLength = 50
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(182, 26)
        Me.TextBox14.TabIndex = 9
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.Gray
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.White
        Me.TextBox15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox15.Location = New System.Drawing.Point(200, 76)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox15.MaxLength = 60
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(182, 26)
        Me.TextBox15.TabIndex = 7
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtnAbrir, Me.BtnCrear, Me.BtnCerrar, Me.ToolStripSeparator8, Me.BtnCD, Me.ToolStripSeparator9, Me.BtnDiario, Me.BtnMayor, Me.BtnBalance, Me.ToolStripSeparator10, Me.ToolStripButton1, Me.BtnAcerca})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 29)
        Me.ToolStrip1.Margin = New System.Windows.Forms.Padding(5)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(9, 3, 3, 3)
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1250, 52)
        Me.ToolStrip1.TabIndex = 13
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'BtnAbrir
        '
        Me.BtnAbrir.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnAbrir.Image = My.Resources.Resources.Open32
        Me.BtnAbrir.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAbrir.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAbrir.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnAbrir.Name = "BtnAbrir"
        Me.BtnAbrir.Size = New System.Drawing.Size(36, 43)
        Me.BtnAbrir.Text = "ToolStripButton1"
        Me.BtnAbrir.ToolTipText = "Abrir Empresa"
        '
        'BtnCrear
        '
        Me.BtnCrear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnCrear.Image = My.Resources.Resources.new32
        Me.BtnCrear.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCrear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCrear.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnCrear.Name = "BtnCrear"
        Me.BtnCrear.Size = New System.Drawing.Size(36, 43)
        Me.BtnCrear.Text = "ToolStripButton1"
        Me.BtnCrear.ToolTipText = "Nueva Empresa"
        '
        'BtnCerrar
        '
        Me.BtnCerrar.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnCerrar.Enabled = False
        Me.BtnCerrar.Image = My.Resources.Resources.DeleteFolder_32
        Me.BtnCerrar.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnCerrar.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCerrar.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnCerrar.Name = "BtnCerrar"
        Me.BtnCerrar.Size = New System.Drawing.Size(36, 43)
        Me.BtnCerrar.Text = "ToolStripButton2"
        Me.BtnCerrar.ToolTipText = "Cerrar Empresa"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 46)
        '
        'BtnCD
        '
        Me.BtnCD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnCD.Enabled = False
        Me.BtnCD.Image = My.Resources.Resources.InsertarCD_32
        Me.BtnCD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnCD.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnCD.Name = "BtnCD"
        Me.BtnCD.Size = New System.Drawing.Size(36, 43)
        Me.BtnCD.Text = "ToolStripButton3"
        Me.BtnCD.ToolTipText = "Ingreso C. Diario"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 46)
        '
        'BtnDiario
        '
        Me.BtnDiario.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnDiario.Enabled = False
        Me.BtnDiario.Image = My.Resources.Resources.LibroD_32
        Me.BtnDiario.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnDiario.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnDiario.Name = "BtnDiario"
        Me.BtnDiario.Size = New System.Drawing.Size(36, 43)
        Me.BtnDiario.Text = "ToolStripButton4"
        Me.BtnDiario.ToolTipText = "Libro Diario"
        '
        'BtnMayor
        '
        Me.BtnMayor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnMayor.Enabled = False
        Me.BtnMayor.Image = My.Resources.Resources.mayor321
        Me.BtnMayor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnMayor.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnMayor.Name = "BtnMayor"
        Me.BtnMayor.Size = New System.Drawing.Size(36, 43)
        Me.BtnMayor.Text = "ToolStripButton5"
        Me.BtnMayor.ToolTipText = "Libro Mayor"
        '
        'BtnBalance
        '
        Me.BtnBalance.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnBalance.DoubleClickEnabled = True
        Me.BtnBalance.Enabled = False
        Me.BtnBalance.Image = My.Resources.Resources.Bgeneral
        Me.BtnBalance.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnBalance.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnBalance.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnBalance.Name = "BtnBalance"
        Me.BtnBalance.Size = New System.Drawing.Size(36, 43)
        Me.BtnBalance.Text = "ToolStripButton6"
        Me.BtnBalance.ToolTipText = "Balance General"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.DownloadWebSetting_32
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 43)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Parámetros  On Line"
        '
        'BtnAcerca
        '
        Me.BtnAcerca.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtnAcerca.Image = My.Resources.Resources.Info_322
        Me.BtnAcerca.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BtnAcerca.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtnAcerca.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.BtnAcerca.Name = "BtnAcerca"
        Me.BtnAcerca.Size = New System.Drawing.Size(36, 43)
        Me.BtnAcerca.Text = "ToolStripButton7"
        Me.BtnAcerca.ToolTipText = "Acerca de DorroTro"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "64sinsombra.jpg")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListControl2)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox4.Location = New System.Drawing.Point(29, 372)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(786, 281)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Empresas Recientes"
        '
        'ListControl2
        '
        Me.ListControl2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grip
        Me.ListControl2.BackColor = System.Drawing.SystemColors.Control
        Me.ListControl2.Location = New System.Drawing.Point(10, 26)
        Me.ListControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.ListControl2.Name = "ListControl2"
        Me.ListControl2.Size = New System.Drawing.Size(762, 244)
        Me.ListControl2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(224, 368)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Ver prueba de notifocacion"
        Me.NotifyIcon1.Visible = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox2)
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Donación)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(825, 372)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(393, 281)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Donar con un click o Con tu teléfono"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Gray
        Me.PictureBox2.Image = My.Resources.Resources.unico
        Me.PictureBox2.Location = New System.Drawing.Point(42, 125)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(141, 145)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.mensual1
        Me.PictureBox1.Location = New System.Drawing.Point(243, 125)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(130, 145)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(243, 49)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 49)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Aporte Mensual"
        Me.ToolTip1.SetToolTip(Me.Button1, "Tu eliges el monto, Aporta mensualmente de $1.000 a $5.000 pesos")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Donación
        '
        Me.Donación.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Donación.Location = New System.Drawing.Point(42, 49)
        Me.Donación.Name = "Donación"
        Me.Donación.Size = New System.Drawing.Size(130, 49)
        Me.Donación.TabIndex = 1
        Me.Donación.Text = "Aporte Único"
        Me.ToolTip1.SetToolTip(Me.Donación, "Tu eliges el monto, Aporta cuando puedas.")
        Me.Donación.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        '
        'Vprincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1250, 684)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Vprincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DorroTro REMS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
