' Declares the fields of the application's main window form: a menu strip and a toolbar for its
' commands, a status strip, group boxes holding text boxes, unattached grid columns, dialog,
' tray-icon and tooltip components, and a group of OLE DB data-access fields. Every control field
' is declared WithEvents, so handlers in any part of this partial class can attach with a Handles
' clause. The closing OleDb and BindingSource fields are private to the form, and only Recorre
' gets an object at construction; the rest hold Nothing until code assigns them. The Imports lets
' those last fields use OleDb types without qualification.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Vprincipal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a different MenuStrip to it at run time detaches
    ''' Handles-based handlers from the old object and attaches them to the new one, so replace
    ''' controls by assignment, not by swapping them in and out of Controls, if their handlers must
    ''' follow.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EmpresasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CrearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' These three ToolStripStatusLabel fields (Strip3 is declared further down) show their Text
    ''' only once they are items of a StatusStrip; their numbered names do not say which text each
    ''' carries, so check the code that writes them before reusing one.
    ''' </summary>
    Friend WithEvents Strip1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Strip2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators hold no data and raise no useful events; they only split a menu or toolbar into
    ''' visual groups, so moving or removing one changes layout but no behaviour.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The numbers in TextBox names are counters, not positions or indexes, and they are not
    ''' consecutive; refer to each box through its own field rather than building a name from a
    ''' number at run time.
    ''' </summary>
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DataGridViewTextBoxColumn shows data only after it is added to a grid's Columns
    ''' collection; these named columns carry the names of company fields such as RutEmp and
    ''' NombreEmp, which a bound grid matches through each column's DataPropertyName, not through
    ''' the field name.
    ''' </summary>
    Friend WithEvents RutEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GiroEmpresaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DomicilioEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CiudadEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegionEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CorreoEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FonoEmpDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RutRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreRepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreMutualDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoMutualDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TasaMutualDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NombreCCAFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodigoCCAFDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelecRutaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Campo1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Campo2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Campo3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Campo4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Campo5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These columns are distinguished only by their counters, so the field name says nothing about
    ''' the data each shows; read its HeaderText or DataPropertyName before changing one.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' From here the menu entries cover the accounting, payroll, purchase and sales commands; each
    ''' is a ToolStripMenuItem whose Click can be handled by a method that names it in Handles, and
    ''' one method may list several items so a menu entry and a toolbar button share the same
    ''' action.
    ''' </summary>
    Friend WithEvents IngresoCDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibrosContablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibroDiarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibroMayorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SistemaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AcercaDeDorroTroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificarCDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CuentasContablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnalisisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuentasContablesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Both dialogs are reusable components: ShowDialog returns DialogResult.OK only when the user
    ''' confirms, and FileName should be read only after that result, since cancelling leaves it at
    ''' its previous value.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Accented letters are valid in Visual Basic identifiers, so this name compiles as written;
    ''' renaming it means updating every Handles clause and reference that spells it.
    ''' </summary>
    Friend WithEvents FoliaciónHojasDeContabilidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuscarActualizaciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ModificarCorreoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModificarClaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CerrarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutocompletarGlosaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStrip1 carries the Btn buttons below; a ToolStripButton raises Click like a menu item,
    ''' so a button and its matching menu entry stay consistent only if one handler serves both or
    ''' both call the same routine.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents BtnAbrir As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCrear As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnCerrar As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnCD As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnDiario As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnMayor As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtnBalance As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BtnAcerca As System.Windows.Forms.ToolStripButton
    Friend WithEvents CuentaContableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BalanceGeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibroDeInventarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CajaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AsientosSuplementariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LibroCajaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemuneracionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParámetrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NóminasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrabajadoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiquidacionesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NuevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MantenciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaludToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AFPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CCAFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MutualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents CMonetarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParámetrosToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsientosCMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CPropioInicialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActualizarParámetrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CVSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VerVentasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerComprasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimbreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Typed to the ListControl class of the project's own DorroTro namespace rather than a
    ''' framework control, so changes to that class's public members affect how this form can use
    ''' both ListControl1 and ListControl2.
    ''' </summary>
    Friend WithEvents ListControl1 As DorroTro.ListControl
    ''' <summary>
    ''' Controls that reference ImageList1 by ImageIndex depend on the order of its images;
    ''' inserting or removing an image shifts every later index, while references by ImageKey
    ''' survive reordering.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A NotifyIcon appears in the notification area only while Visible is True and an Icon is set,
    ''' and it stays there until hidden or disposed, independent of whether the form itself is
    ''' shown.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Strip3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ParametrosDeCompraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetearDorroTroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IngresoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InforImpAdicionalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImpAdicionalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListControl2 As DorroTro.ListControl
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Accented field name kept as written; a Button's Click handler attaches through this exact
    ''' identifier, so a rename must be mirrored in its Handles clause.
    ''' </summary>
    Friend WithEvents Donación As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' ToolTip1 holds no text itself; each control's tip is registered on it with SetToolTip, and
    ''' one ToolTip serves every control on the form.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents anualLibroDiarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents anualLibroMayorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Dim at class level makes this Private; the connection is Nothing until created, and any
    ''' command using it needs it in the Open state, except adapter Fill and Update, which open and
    ''' close a closed connection on their own.
    ''' </summary>
    Dim db As OleDbConnection
    ''' <summary>
    ''' Before ExecuteReader or ExecuteNonQuery, cmnd needs its Connection set to an open
    ''' OleDbConnection; OleDb parameters are matched by position to ? placeholders, not by name, so
    ''' add them in the order they appear in the SQL.
    ''' </summary>
    Dim cmnd As OleDbCommand
    ''' <summary>
    ''' A plain String that is Nothing until assigned; nothing in this declaration ties it to
    ''' MiConexion2, so any link between them comes from the code that assigns both.
    ''' </summary>
    Dim Con2 As String
    ''' <summary>
    ''' A second OleDbConnection separate from db; each must be opened, closed and disposed on its
    ''' own, and closing one does not affect the other.
    ''' </summary>
    Dim MiConexion2 As OleDbConnection
    ''' <summary>
    ''' Fill on this adapter needs its SelectCommand set first and loads rows into a DataSet table;
    ''' Update writes changed rows back only if matching Insert, Update or Delete commands exist,
    ''' otherwise it throws when it meets such a row.
    ''' </summary>
    Dim TablaEmpresas As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Nothing until created with New; calling Fill with a Nothing DataSet throws, so the DataSet
    ''' must exist before TablaEmpresas loads into it.
    ''' </summary>
    Dim DataEmpresas As DataSet
    ''' <summary>
    ''' The only field here created at construction: field initializers run right after the base
    ''' constructor, so Recorre exists before any statement in the constructor body; bound controls
    ''' follow its Position once DataSource and DataMember point at a table, and moving Position
    ''' moves every bound text box together.
    ''' </summary>
    Dim Recorre As New BindingSource
End Class
