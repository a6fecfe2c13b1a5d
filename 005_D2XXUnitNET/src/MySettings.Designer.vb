Option Strict On
Option Explicit On


Namespace My

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase
    
    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
    
    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source="&Chr(34)&"C:\Dev - 4.0\Database\TPData.mdb"&Chr(34)&";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD")>  _
    Public ReadOnly Property tpDataConnectionString() As String
        Get
            Return CType(Me("tpDataConnectionString"),String)
        End Get
    End Property
    
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
     Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source="&Chr(34)&"C:\Dev - 4.0\Database\tpNetwork.mdb"&Chr(34)&";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DATABASE_PASSWORD")>  _
    Public ReadOnly Property tpNetworkConnectionString() As String
        Get
            Return CType(Me("tpNetworkConnectionString"),String)
        End Get
    End Property
End Class

<Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
Friend Module MySettingsProperty

    <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
    Friend ReadOnly Property Settings() As Global.D2XXUnit_NET.My.MySettings
        Get
            Return Global.D2XXUnit_NET.My.MySettings.Default
        End Get
    End Property
End Module
End Namespace
