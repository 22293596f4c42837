Option Strict On
Option Explicit On


<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"), _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
Partial Friend NotInheritable Class MySettings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

    Public Shared ReadOnly Property [Default]() As MySettings
        Get
            Return defaultInstance
        End Get
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
Global.System.Configuration.DefaultSettingValueAttribute("0")> _
    Public Property index() As Integer
        Get
            Return CType(Me("index"), Integer)
        End Get
        Set(ByVal value As Integer)
            Me("index") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property serveradd() As String
        Get
            Return CType(Me("serveradd"), String)
        End Get
        Set(ByVal value As String)
            Me("serveradd") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property serveruser() As String
        Get
            Return CType(Me("serveruser"), String)
        End Get
        Set(ByVal value As String)
            Me("serveruser") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property serverpass() As String
        Get
            Return CType(Me("serverpass"), String)
        End Get
        Set(ByVal value As String)
            Me("serverpass") = value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(), _
Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
Global.System.Configuration.DefaultSettingValueAttribute("")> _
    Public Property serverpskey() As String
        Get
            Return CType(Me("serverpskey"), String)
        End Get
        Set(ByVal value As String)
            Me("serverpskey") = value
        End Set
    End Property
End Class
