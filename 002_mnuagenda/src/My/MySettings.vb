' Exposes two application-scoped connection strings through one shared settings object. Callers go
' through Default, and each property reads its value by key from the base settings collection.
' When configuration supplies no value, the declared default is used.
Namespace My
'''<summary>
'''Provides access to MySettings.Default.
'''</summary>
<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    ''' <summary>
    ''' Synchronized wraps the single instance so that access from several threads is serialized.
    ''' The shared initializer creates it once, on first use of the class.
    ''' </summary>
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
    
    ''' <summary>
    ''' Returns the same wrapped instance on every call. Application-scoped settings are read-only,
    ''' so no setters exist.
    ''' </summary>
    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\brinebex.net\arc\CRMDB.MDB;Persist Secu"& _ 
        "rity Info=True;Jet OLEDB:Database Password=<DATABASE_PASSWORD>")>  _
    Public ReadOnly Property AGENZIADBConnectionString() As String
        Get
            ' The key must match the property name exactly. The indexer returns Object, so CType
            ' casts it to String.
            Return CType(Me("AGENZIADBConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\brinebex.net\arc\incassi.mdb")>  _
    Public ReadOnly Property incassiConnectionString() As String
        Get
            ' This uses the same key-by-name lookup and cast as the other connection-string
            ' property.
            Return CType(Me("incassiConnectionString"),String)
        End Get
    End Property
End Class
End Namespace
