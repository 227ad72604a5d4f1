Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=jalvitia;User ID=sa;Password=sa")> _
        Public ReadOnly Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=127.0.0.1,1433;Initial Catalog=jalvitia;User ID=sa;Password=sa")> _
        Public ReadOnly Property jalvitiaConnectionString() As String
            Get
                Return CType(Me("jalvitiaConnectionString"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0000")> _
        Public ReadOnly Property UnlockCode() As String
            Get
                Return CType(Me("UnlockCode"), String)
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property isLock() As Boolean
            Get
                Return CType(Me("isLock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("isLock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Language() As String
            Get
                Return CType(Me("Language"), String)
            End Get
            Set(ByVal value As String)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Order2010PIC_noColPic() As Boolean
            Get
                Return CType(Me("Order2010PIC_noColPic"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Order2010PIC_noColPic") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ExpOrderBuBarcode() As Boolean
            Get
                Return CType(Me("ExpOrderBuBarcode"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ExpOrderBuBarcode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OrdersUsePrice2() As Boolean
            Get
                Return CType(Me("OrdersUsePrice2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrdersUsePrice2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Order2010PIC_showNaviBar() As Boolean
            Get
                Return CType(Me("Order2010PIC_showNaviBar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Order2010PIC_showNaviBar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OrderPIC2010_Bulto2() As Boolean
            Get
                Return CType(Me("OrderPIC2010_Bulto2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrderPIC2010_Bulto2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Use3Units() As Boolean
            Get
                Return CType(Me("Use3Units"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Use3Units") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Order2010PIC_showPrice2() As Boolean
            Get
                Return CType(Me("Order2010PIC_showPrice2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Order2010PIC_showPrice2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property OrdersShowPrice2() As Boolean
            Get
                Return CType(Me("OrdersShowPrice2"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("OrdersShowPrice2") = value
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
        Friend ReadOnly Property Settings() As Global.zalreVan.My.MySettings
            Get
                Return Global.zalreVan.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
