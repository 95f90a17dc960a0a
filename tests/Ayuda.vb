Imports System.IO
Imports System.Reflection
Imports System.Threading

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
    ''' primero). Cuando se abre un formulario modal de tipo T, llama a AlAbrir con él y lo cierra.
    ''' Devuelve los textos de los mensajes.
    ''' </summary>
    Function Responder(Accion As Action, Optional Respuesta As DialogResult = DialogResult.None,
                       Optional AlAbrir As Action(Of Form) = Nothing, Optional Tipo As Type = Nothing) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Vistos As New HashSet(Of Form)
        Dim Fallo As Exception = Nothing
        Dim Reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Reloj.Tick,
            Sub()
                For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If F.GetType().Name = "MessageBoxForm" AndAlso F.Visible AndAlso Vistos.Add(F) Then
                        Textos.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                        Dim Botones = CType(F.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F), Button())
                        Dim Boton = Botones.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = Respuesta)
                        If Boton Is Nothing Then Boton = Botones(0)
                        Boton.PerformClick()
                    ElseIf Tipo IsNot Nothing AndAlso Tipo.IsInstanceOfType(F) AndAlso F.Visible AndAlso F.Modal AndAlso Vistos.Add(F) Then
                        Try
                            AlAbrir(F)
                        Catch ex As Exception
                            Fallo = ex
                        Finally
                            F.Close()
                        End Try
                    End If
                Next
            End Sub
        Reloj.Start()
        Try
            Accion()
            Application.DoEvents()
        Finally
            Reloj.Stop()
            Reloj.Dispose()
        End Try
        If Fallo IsNot Nothing Then Throw New Exception(Fallo.Message, Fallo)
        Return Textos
    End Function

End Module
