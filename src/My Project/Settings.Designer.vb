Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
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
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=VallaFen.accdb")> _
        Public Property _dbcon() As String
            Get
                Return CType(Me("_dbcon"), String)
            End Get
            Set(ByVal value As String)
                Me("_dbcon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=VallaFenTemp.accdb")> _
        Public Property _tempDB() As String
            Get
                Return CType(Me("_tempDB"), String)
            End Get
            Set(ByVal value As String)
                Me("_tempDB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("localhost")> _
        Public Property _smtpHost() As String
            Get
                Return CType(Me("_smtpHost"), String)
            End Get
            Set(ByVal value As String)
                Me("_smtpHost") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("25")> _
        Public Property _smtpPort() As Integer
            Get
                Return CType(Me("_smtpPort"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("_smtpPort") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("vallafen@localhost")> _
        Public Property _smtpSender() As String
            Get
                Return CType(Me("_smtpSender"), String)
            End Get
            Set(ByVal value As String)
                Me("_smtpSender") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.VallaFen.My.MySettings
            Get
                Return Global.VallaFen.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
