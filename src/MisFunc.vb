Imports System.IO
Imports System.Data.OleDb

''' <summary>
''' Funciones comunes de la ventana principal y de los libros.
''' </summary>
Module MisFunc

    ''' <summary>
    ''' Tipo de licencia. La licencia registrada se guarda cifrada y no se lee aquí, así que el
    ''' programa trabaja con la licencia restringida "14357".
    ''' </summary>
    Public Function TipoLic() As String
        Return "14357"
    End Function

    ''' <summary>
    ''' True cuando la ruta es un archivo de empresa (.accdb).
    ''' </summary>
    Public Function ValidarArchivo(ByVal Ruta As String) As Boolean
        Return Path.GetExtension(Ruta).ToLower = ".accdb"
    End Function

    ''' <summary>
    ''' Deja el archivo abierto como el más reciente de los tres que guarda My.Settings y devuelve
    ''' su ruta.
    ''' </summary>
    Public Function Actualizar3(ByVal Ruta As String) As String
        Dim S = My.Settings
        Dim Ruts As New List(Of String) From {S.Rut1, S.Rut2, S.Rut3}
        Dim Descs As New List(Of String) From {S.Desc1, S.Desc2, S.desc3}
        Dim Rutas As New List(Of String) From {S.Ruta1, S.Ruta2, S.Ruta3}
        Dim Anterior As Integer = Rutas.IndexOf(Ruta)
        If Anterior < 0 Then Anterior = 2
        Ruts.RemoveAt(Anterior)
        Descs.RemoveAt(Anterior)
        Rutas.RemoveAt(Anterior)
        Ruts.Insert(0, Vprincipal.TextBox1.Text)
        Descs.Insert(0, Vprincipal.TextBox2.Text)
        Rutas.Insert(0, Ruta)
        S.Rut1 = Ruts(0) : S.Desc1 = Descs(0) : S.Ruta1 = Rutas(0)
        S.Rut2 = Ruts(1) : S.Desc2 = Descs(1) : S.Ruta2 = Rutas(1)
        S.Rut3 = Ruts(2) : S.desc3 = Descs(2) : S.Ruta3 = Rutas(2)
        S.Save()
        Return Ruta
    End Function

    ''' <summary>
    ''' Botones de la barra que necesitan una empresa abierta: activos. Abrir y Crear quedan inactivos.
    ''' </summary>
    Public Sub MenuActivar()
        BotonesEmpresa(True)
    End Sub

    ''' <summary>
    ''' Sin empresa abierta: solo Abrir y Crear quedan activos en la barra.
    ''' </summary>
    Public Sub MenuDesactiva()
        BotonesEmpresa(False)
    End Sub

    Private Sub BotonesEmpresa(ByVal Abierta As Boolean)
        With Vprincipal
            .BtnAbrir.Enabled = Not Abierta
            .BtnCrear.Enabled = Not Abierta
            .BtnCerrar.Enabled = Abierta
            .BtnCD.Enabled = Abierta
            .BtnDiario.Enabled = Abierta
            .BtnMayor.Enabled = Abierta
            .BtnBalance.Enabled = Abierta
        End With
    End Sub

    ''' <summary>
    ''' Dice si el diario de la empresa abierta tiene asientos de corrección monetaria (Cm = "1").
    ''' </summary>
    Public Function HayCM() As String
        Using Cn As OleDbConnection = Conexion()
            Cn.Open()
            Dim Cmd As New OleDbCommand("SELECT COUNT(*) FROM CompDiario WHERE Cm = ?", Cn)
            Cmd.Parameters.AddWithValue("@Cm", "1")
            If CInt(Cmd.ExecuteScalar()) > 0 Then
                Return "Con Corrección Monetaria"
            End If
            Return "Sin Corrección Monetaria"
        End Using
    End Function

    ''' <summary>Una conexión, sin abrir, a la empresa abierta.</summary>
    Public Function Conexion() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Vprincipal.Strip2.Text)
    End Function

    ''' <summary>
    ''' Saldo grabado de Caja (1101101): Debe menos Haber del año de la empresa abierta hasta la
    ''' fecha, sin el comprobante SinNumCD.
    ''' </summary>
    Public Function SaldoCaja(ByVal Hasta As Date, ByVal SinNumCD As Integer) As Integer
        Dim Ad As New OleDbDataAdapter("SELECT SUM(Debe) AS Debe, SUM(Haber) AS Haber FROM CompDiario WHERE CodCuenta = ? AND NumCD <> ? AND FechaCD BETWEEN ? AND ?", Conexion())
        Ad.SelectCommand.Parameters.AddWithValue("@Cod", "1101101")
        Ad.SelectCommand.Parameters.AddWithValue("@NumCD", SinNumCD)
        Ad.SelectCommand.Parameters.Add("@Desde", OleDbType.Date).Value = DateSerial(CInt(Vprincipal.TextBox9.Text), 1, 1)
        Ad.SelectCommand.Parameters.Add("@Hasta", OleDbType.Date).Value = Hasta
        Dim Tabla As New DataTable
        Ad.Fill(Tabla)
        Return Val(Tabla.Rows(0)("Debe") & "") - Val(Tabla.Rows(0)("Haber") & "")
    End Function

    ''' <summary>
    ''' Descifra los datos registrados (CorreoReg). Sin la clave de cifrado, que el programa no
    ''' tiene, no descifra: falla como falla un descifrado sin su clave.
    ''' </summary>
    Public wrapper As New Cifrado

    ''' <summary>El correo registrado, cifrado como se guarda en My.Settings.</summary>
    Public ReadOnly Property CorreoReg As String
        Get
            Return My.Settings.CorreoUsuario
        End Get
    End Property

    ''' <summary>La clave registrada, cifrada como se guarda en My.Settings.</summary>
    Public ReadOnly Property PassUsuario As String
        Get
            Return My.Settings.ClaveUsuario
        End Get
    End Property

    ''' <summary>True si el equipo tiene una red disponible.</summary>
    Public Function HayInternet() As Boolean
        Return System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
    End Function

End Module

Public Class Cifrado

    Public Function DecryptData(ByVal Texto As String) As String
        Throw New System.Security.Cryptography.CryptographicException("No se puede descifrar el dato registrado sin su clave.")
    End Function

End Class

''' <summary>
''' Formulario que abre un diálogo que lo cierra al contabilizar. Mono no cierra un formulario
''' desactivado bajo un modal (Close no hace nada); .NET lo cierra cuando el modal vuelve. Por eso
''' el formulario guarda el pedido de cierre y lo cumple al volver el diálogo.
''' </summary>
Public Class FormularioDueno
    Inherits Form

    Private Cerrar As Boolean

    Friend Shadows Sub Close()
        Cerrar = True
        MyBase.Close()
    End Sub

    Friend Sub Dialogo(Formulario As Form)
        Formulario.ShowDialog()
        If Cerrar Then MyBase.Close()
    End Sub
End Class
