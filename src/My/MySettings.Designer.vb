Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.11.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("324SFfdsd44sdzdfgsdaRT44")>  _
        Public Property Usuario() As String
            Get
                Return CType(Me("Usuario"),String)
            End Get
            Set
                Me("Usuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("greergerret")>  _
        Public Property ClaveUsuario() As String
            Get
                Return CType(Me("ClaveUsuario"),String)
            End Get
            Set
                Me("ClaveUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DEMO")>  _
        Public Property RutUsuario() As String
            Get
                Return CType(Me("RutUsuario"),String)
            End Get
            Set
                Me("RutUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DEMO")>  _
        Public Property DirecUsuario() As String
            Get
                Return CType(Me("DirecUsuario"),String)
            End Get
            Set
                Me("DirecUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DEMO")>  _
        Public Property CiudadUsuario() As String
            Get
                Return CType(Me("CiudadUsuario"),String)
            End Get
            Set
                Me("CiudadUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("tyKI654F")>  _
        Public Property CorreoUsuario() As String
            Get
                Return CType(Me("CorreoUsuario"),String)
            End Get
            Set
                Me("CorreoUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8hfghvcvH")>  _
        Public Property RegistroP() As String
            Get
                Return CType(Me("RegistroP"),String)
            End Get
            Set
                Me("RegistroP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("JUREi864545")>  _
        Public Property VersionP() As String
            Get
                Return CType(Me("VersionP"),String)
            End Get
            Set
                Me("VersionP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("KLfgfGGF656")>  _
        Public Property NomUsuario() As String
            Get
                Return CType(Me("NomUsuario"),String)
            End Get
            Set
                Me("NomUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RecUsuario() As String
            Get
                Return CType(Me("RecUsuario"),String)
            End Get
            Set
                Me("RecUsuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("587")>  _
        Public Property PuertoP() As Integer
            Get
                Return CType(Me("PuertoP"),Integer)
            End Get
            Set
                Me("PuertoP") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ClaveCorreo() As String
            Get
                Return CType(Me("ClaveCorreo"),String)
            End Get
            Set
                Me("ClaveCorreo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Copia() As Integer
            Get
                Return CType(Me("Copia"),Integer)
            End Get
            Set
                Me("Copia") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property DireREspaldo() As String
            Get
                Return CType(Me("DireREspaldo"),String)
            End Get
            Set
                Me("DireREspaldo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Reciente1() As String
            Get
                Return CType(Me("Reciente1"),String)
            End Get
            Set
                Me("Reciente1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Reciente11() As String
            Get
                Return CType(Me("Reciente11"),String)
            End Get
            Set
                Me("Reciente11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Reciente2() As String
            Get
                Return CType(Me("Reciente2"),String)
            End Get
            Set
                Me("Reciente2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Reciente22() As String
            Get
                Return CType(Me("Reciente22"),String)
            End Get
            Set
                Me("Reciente22") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Reciente3() As String
            Get
                Return CType(Me("Reciente3"),String)
            End Get
            Set
                Me("Reciente3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Reciente33() As String
            Get
                Return CType(Me("Reciente33"),String)
            End Get
            Set
                Me("Reciente33") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Rut1() As String
            Get
                Return CType(Me("Rut1"),String)
            End Get
            Set
                Me("Rut1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Desc1() As String
            Get
                Return CType(Me("Desc1"),String)
            End Get
            Set
                Me("Desc1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Ruta1() As String
            Get
                Return CType(Me("Ruta1"),String)
            End Get
            Set
                Me("Ruta1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Rut2() As String
            Get
                Return CType(Me("Rut2"),String)
            End Get
            Set
                Me("Rut2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Desc2() As String
            Get
                Return CType(Me("Desc2"),String)
            End Get
            Set
                Me("Desc2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Ruta2() As String
            Get
                Return CType(Me("Ruta2"),String)
            End Get
            Set
                Me("Ruta2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Rut3() As String
            Get
                Return CType(Me("Rut3"),String)
            End Get
            Set
                Me("Rut3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property desc3() As String
            Get
                Return CType(Me("desc3"),String)
            End Get
            Set
                Me("desc3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Sin Inf.")>  _
        Public Property Ruta3() As String
            Get
                Return CType(Me("Ruta3"),String)
            End Get
            Set
                Me("Ruta3") = value
            End Set
        End Property
    End Class
End Namespace
