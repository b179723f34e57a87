Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LOGIN_SAVE_ID() As String
            Get
                Return CType(Me("LOGIN_SAVE_ID"), String)
            End Get
            Set(ByVal value As String)
                Me("LOGIN_SAVE_ID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property LOGIN_SAVE_PWD() As String
            Get
                Return CType(Me("LOGIN_SAVE_PWD"), String)
            End Get
            Set(ByVal value As String)
                Me("LOGIN_SAVE_PWD") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property IS_START_ON_BOOTUP() As Boolean
            Get
                Return CType(Me("IS_START_ON_BOOTUP"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IS_START_ON_BOOTUP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property IS_START_ON_READY() As Boolean
            Get
                Return CType(Me("IS_START_ON_READY"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IS_START_ON_READY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property IS_START_ON_TRAY() As Boolean
            Get
                Return CType(Me("IS_START_ON_TRAY"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IS_START_ON_TRAY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property IS_AUTO_MUTE() As Boolean
            Get
                Return CType(Me("IS_AUTO_MUTE"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IS_AUTO_MUTE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property CROSS_FADE() As Boolean
            Get
                Return CType(Me("CROSS_FADE"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CROSS_FADE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("100")>
        Public Property PLAYER_VOLUME() As Integer
            Get
                Return CType(Me("PLAYER_VOLUME"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PLAYER_VOLUME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property SAME_BELL_TIME() As Integer
            Get
                Return CType(Me("SAME_BELL_TIME"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SAME_BELL_TIME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property TIME_DIV() As Integer
            Get
                Return CType(Me("TIME_DIV"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TIME_DIV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property PROGRAM_POPUP_SHOW_TODAY() As String
            Get
                Return CType(Me("PROGRAM_POPUP_SHOW_TODAY"), String)
            End Get
            Set(ByVal value As String)
                Me("PROGRAM_POPUP_SHOW_TODAY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ACADEMY_MOBILE() As String
            Get
                Return CType(Me("ACADEMY_MOBILE"), String)
            End Get
            Set(ByVal value As String)
                Me("ACADEMY_MOBILE") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("")>
        Public Property ACADEMY_NAME() As String
            Get
                Return CType(Me("ACADEMY_NAME"), String)
            End Get
            Set(ByVal value As String)
                Me("ACADEMY_NAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("False")>
        Public Property MaxFormTF() As Boolean
            Get
                Return CType(Me("MaxFormTF"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MaxFormTF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property LocationX() As Integer
            Get
                Return CType(Me("LocationX"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LocationX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property LocationY() As Integer
            Get
                Return CType(Me("LocationY"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("LocationY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property SizeWidth() As Integer
            Get
                Return CType(Me("SizeWidth"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SizeWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),
         Global.System.Configuration.DefaultSettingValueAttribute("0")>
        Public Property SizeHeight() As Integer
            Get
                Return CType(Me("SizeHeight"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("SizeHeight") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>
        Friend ReadOnly Property Settings() As Global.TalriLin.My.MySettings
            Get
                Return Global.TalriLin.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
