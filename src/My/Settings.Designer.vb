Option Strict On
Option Explicit On


Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.MLT2_VB.Settings
            Get
                Return Global.MLT2_VB.Settings.Default
            End Get
        End Property
    End Module
End Namespace

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute( _
    "Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", _
    "16.1.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute( _
    Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Friend NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As Settings = _
        CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings), _
              Settings)

    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property Mytooltip() As String
        Get
            Return CType(Me("Mytooltip"), String)
        End Get
        Set(ByVal value As String)
            Me("Mytooltip") = value
        End Set
    End Property

    <Global.System.Configuration.ApplicationScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString), Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\MLT-2_be.mdb;Jet OLEDB:Database Password=<DATABASE_PASSWORD>;")> _
    Public ReadOnly Property MLT_2_beConnectionString() As String
        Get
            Return CType(Me("MLT_2_beConnectionString"), String)
        End Get
    End Property
End Class
