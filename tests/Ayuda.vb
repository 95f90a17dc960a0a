Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Drawing

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Ayudas de las pruebas: una copia nueva de los archivos de ejemplo, un hilo de interfaz propio
''' para cada prueba (los formularios predeterminados de My.Forms son de cada hilo) y la respuesta a
''' los cuadros modales.
''' </summary>
Friend Module Ayuda

    ''' <summary>Copia los .accdb de la salida del programa a una carpeta temporal, que queda como
    ''' carpeta de trabajo, y devuelve la ruta de la empresa de ejemplo.</summary>
    Function Preparar() As String
        Dim Dir As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(Dir, "src", "DorroTro.vbproj"))
            Dir = Path.GetDirectoryName(Dir.TrimEnd(Path.DirectorySeparatorChar))
        End While
        Dim Temp As String = Path.Combine(Path.GetTempPath(), "dorrotro-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Temp)
        For Each Archivo In Directory.GetFiles(Path.Combine(Dir, "src", "bin"), "*.accdb")
            File.Copy(Archivo, Path.Combine(Temp, Path.GetFileName(Archivo)))
        Next
        Environment.CurrentDirectory = Temp
        Return Path.Combine(Temp, "Ejemplo.accdb")
    End Function

    ''' <summary>Ejecuta la prueba en un hilo STA nuevo y devuelve su excepción, si la hubo.</summary>
    Sub EnHilo(Prueba As Action)
        Dim Fallo As Exception = Nothing
        Dim Hilo As New Thread(Sub()
                                   Try
                                       Prueba()
                                   Catch ex As Exception
                                       Fallo = ex
                                   Finally
                                       For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           F.Dispose()
                                       Next
                                   End Try
                               End Sub)
        Hilo.SetApartmentState(ApartmentState.STA)
        Hilo.Start()
        Hilo.Join()
        If Fallo IsNot Nothing Then Throw New Exception(Fallo.Message, Fallo)
    End Sub

    ''' <summary>
    ''' Ejecuta la acción y responde los cuadros de mensaje que abra con el botón de Respuesta (o el
    ''' primero) y el diálogo de archivo con Archivo. Cuando se abre un formulario modal de tipo T,
    ''' llama a AlAbrir con él y lo cierra.
    ''' Devuelve los textos de los mensajes.
    ''' </summary>
    ' Los mensajes los responde el Responder más interno.
    <ThreadStatic> Private Profundidad As Integer

    Function Responder(Accion As Action, Optional Respuesta As DialogResult = DialogResult.None,
                       Optional AlAbrir As Action(Of Form) = Nothing, Optional Tipo As Type = Nothing,
                       Optional Archivo As String = Nothing) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Vistos As New HashSet(Of Form)
        Dim Fallo As Exception = Nothing
        Profundidad += 1
        Dim Nivel As Integer = Profundidad
        Dim Reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Reloj.Tick,
            Sub()
                For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If F.GetType().Name = "MessageBoxForm" AndAlso Nivel = Profundidad AndAlso F.Visible AndAlso Vistos.Add(F) Then
                        Textos.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                        Dim Botones = CType(F.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), Button())
                        Dim Boton = Botones.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = Respuesta)
                        If Boton Is Nothing Then Boton = Botones(0)
                        Boton.PerformClick()
                    ElseIf Archivo IsNot Nothing AndAlso F.GetType().Name = "DialogForm" AndAlso F.Visible AndAlso Vistos.Add(F) Then
                        ' El diálogo de archivo: su nombre y Abrir.
                        Dim Dialogo = F.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)
                        Dim Campo = Function(Nombre As String) GetType(FileDialog).GetField(Nombre, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo)
                        CType(Campo("fileNameComboBox"), ComboBox).Text = Archivo
                        CType(Campo("openSaveButton"), Button).PerformClick()
                    ElseIf Tipo IsNot Nothing AndAlso Tipo.IsInstanceOfType(F) AndAlso F.Visible AndAlso F.Modal AndAlso Vistos.Add(F) Then
                        ' Fuera del Tick, para que el reloj siga respondiendo los modales que abra.
                        F.BeginInvoke(New MethodInvoker(Sub()
                                                            Try
                                                                AlAbrir(F)
                                                            Catch ex As Exception
                                                                Fallo = ex
                                                            Finally
                                                                If Not F.IsDisposed Then F.Close()
                                                            End Try
                                                        End Sub))
                    End If
                Next
            End Sub
        Reloj.Start()
        Try
            ' Sin DoEvents: en Mono, DoEvents tras cerrar y desechar un modal deja colgado su ShowDialog.
            Accion()
        Finally
            Reloj.Stop()
            Reloj.Dispose()
            Profundidad -= 1
        End Try
        If Fallo IsNot Nothing Then Throw New Exception(Fallo.Message, Fallo)
        Return Textos
    End Function

    ReadOnly Property Formularios As DorroTro.My.MyProject.MyForms
        Get
            Return DorroTro.My.MyProject.Forms
        End Get
    End Property

    '''<summary>Deja la empresa en la lista de recientes, muestra la ventana principal y pulsa su
    ''' entrada. Devuelve los mensajes.</summary>
    Function Abrir(Ruta As String) As List(Of String)
        With DorroTro.My.MySettings.Default
            .Rut1 = "76543210-5" : .Desc1 = "Comercial Ejemplo Ltda." : .Ruta1 = Ruta
        End With
        Dim V = Formularios.Vprincipal
        V.Show()
        Return Responder(Sub() CType(V.ListControl2.Controls(0), Button).PerformClick())
    End Function

    '''<summary>Abre la empresa de ejemplo, pulsa el menú y trabaja en el formulario modal que abre.</summary>
    Sub ConFormulario(Of T As Form)(Menu As Func(Of ToolStripItem), Trabajo As Action(Of T))
        Abrir(Preparar())
        Responder(Sub() Menu().PerformClick(), AlAbrir:=Sub(F) Trabajo(CType(F, T)), Tipo:=GetType(T))
    End Sub

    '''<summary>Los textos de las celdas de cada fila.</summary>
    Function Filas(Grilla As DataGridView) As List(Of String())
        Return Grilla.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell).Select(Function(c) If(c.Value, "").ToString).ToArray()).ToList()
    End Function

    '''<summary>Pulsa el botón y devuelve el CSV que escribe Excel al hacerse visible.</summary>
    Function Exportar(Boton As Button) As String()
        Dim Salida As New StringWriter
        Dim Antes = Console.Out
        Console.SetOut(Salida)
        Try
            Boton.PerformClick()
        Finally
            Console.SetOut(Antes)
        End Try
        Return File.ReadAllLines(Salida.ToString().Trim())
    End Function

    '''<summary>Cuenta las páginas que imprime el documento, sin impresora.</summary>
    Function Paginas(Documento As Printing.PrintDocument) As Integer
        Dim N As Integer = 0
        Dim Contar As Printing.PrintPageEventHandler = Sub() N += 1
        AddHandler Documento.PrintPage, Contar
        Documento.PrintController = New Printing.PreviewPrintController()
        Documento.Print()
        RemoveHandler Documento.PrintPage, Contar
        Return N
    End Function

    '''<summary>Lee la empresa de ejemplo de la carpeta de trabajo: una fila por línea, columnas separadas por |.</summary>
    Function Consulta(Sql As String) As String()
        Using Cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=Ejemplo.accdb;Version=3"),
              Cmd As New Mono.Data.Sqlite.SqliteCommand(Sql, Cn)
            Cn.Open()
            Dim Filas As New List(Of String)
            Using Lector = Cmd.ExecuteReader()
                While Lector.Read()
                    Filas.Add(String.Join("|", Enumerable.Range(0, Lector.FieldCount).Select(Function(i) Convert.ToString(Lector.GetValue(i)))))
                End While
            End Using
            Return Filas.ToArray()
        End Using
    End Function

    '''<summary>Doble clic en el control, como el usuario.</summary>
    Sub DobleClicControl(Control As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Control, {EventArgs.Empty})
    End Sub

    '''<summary>Doble clic en una celda, como el usuario.</summary>
    Sub DobleClic(Grilla As DataGridView, Fila As Integer)
        Grilla.CurrentCell = Grilla.Rows(Fila).Cells(1)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Grilla, {New DataGridViewCellEventArgs(1, Fila)})
    End Sub

End Module
