Imports System.Data.OleDb                                   ' accesso a D.Base
Namespace My.Resources
    
    '''<summary>
    '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        ''' <summary>
        ''' Holds the ResourceManager once it is created, so every later lookup reuses the same
        ''' instance instead of building a new one.
        ''' </summary>
        Private resourceMan As Global.System.Resources.ResourceManager

        ''' <summary>
        ''' Stays Nothing until Culture is set; a null culture makes ResourceManager lookups use the
        ''' current thread's UI culture.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is created lazily, on the first read of this property, which is the
                ' first lookup made by any property of this module.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the name of the embedded resources in the assembly;
                    ' if it does not, GetObject throws MissingManifestResourceException instead of
                    ' returning an image.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("mnu_utenti.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                ' Returns Nothing unless a caller has assigned a culture.
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                ' The value applies to every later lookup made by the image properties below,
                ' because each one passes resourceCulture to GetObject.
                resourceCulture = value
            End Set
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _53() As System.Drawing.Bitmap
            Get
                ' The key is "53", but the property is named _53 because a Visual Basic identifier
                ' cannot begin with a digit; if the key is absent, GetObject returns Nothing and
                ' the CType gives a Nothing Bitmap.
                Dim obj As Object = ResourceManager.GetObject("53", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Good_or_Tick() As System.Drawing.Bitmap
            Get
                ' The resource key contains spaces; the property name replaces them with
                ' underscores so that it is a legal identifier.
                Dim obj As Object = ResourceManager.GetObject("Good or Tick", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace

Namespace My
<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' There is only one shared instance, and it is wrapped by Synchronized so that several threads
    ''' can read and write its values.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Records whether the Shutdown handler is already attached, so Default attaches it at most
    ''' once.
    ''' </summary>
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        ' Settings are written on exit only when the application's SaveMySettingsOnExit option is
        ' on; otherwise changes last only for the session.
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region

    Public Shared ReadOnly Property [Default]() As MySettings
        Get

#If _MyType = "WindowsForms" Then
                   ' This is double-checked locking: the outer test skips the lock on every read
                   ' after the first, and the inner test stops two racing threads from both
                   ' attaching AutoSaveSettings.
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

    ''' <summary>
    ''' This is application-scoped, so it is read-only at runtime, and the default applies only when
    ''' the config file has no entry; the password form sets its adapter's connection string itself
    ''' and does not read this value.
    ''' </summary>
    <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\BRINEBEX.NET\arc\CRMDB.MDB;Persist Sec" & _
        "urity Info=True;Jet OLEDB:Database Password=<DB_PASSWORD>")> _
    Public ReadOnly Property GEADBConnectionString() As String
        Get
            ' The indexer key must match the property name exactly, or the settings lookup fails.
            Return CType(Me("GEADBConnectionString"), String)
        End Get
    End Property
End Class
End Namespace

Namespace My
    
    ''' <summary>
    ''' Exposes the shared settings instance as My.Settings.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.mnu_utenti.My.MySettings
            Get
                ' Going through Default means the first access also attaches the Shutdown save
                ' handler in Windows Forms builds.
                Return Global.mnu_utenti.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
