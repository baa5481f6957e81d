Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Toko TAS")> _
        Public Property NamaToko() As String
            Get
                Return CType(Me("NamaToko"), String)
            End Get
            Set(ByVal value As String)
                Me("NamaToko") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Jl. Merdeka No. 1")> _
        Public Property Alamat() As String
            Get
                Return CType(Me("Alamat"), String)
            End Get
            Set(ByVal value As String)
                Me("Alamat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("127.0.0.1")> _
        Public Property dbServer() As String
            Get
                Return CType(Me("dbServer"), String)
            End Get
            Set(ByVal value As String)
                Me("dbServer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("tas")> _
        Public Property dbUser() As String
            Get
                Return CType(Me("dbUser"), String)
            End Get
            Set(ByVal value As String)
                Me("dbUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("tas")> _
        Public Property dbPassword() As String
            Get
                Return CType(Me("dbPassword"), String)
            End Get
            Set(ByVal value As String)
                Me("dbPassword") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("tas")> _
        Public Property dbName() As String
            Get
                Return CType(Me("dbName"), String)
            End Get
            Set(ByVal value As String)
                Me("dbName") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.TAS.My.MySettings
            Get
                Return Global.TAS.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
