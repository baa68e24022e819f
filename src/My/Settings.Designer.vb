Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.0.0.0"), _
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
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GoodsReception_TopLevel() As Boolean
            Get
                Return CType(Me("GoodsReception_TopLevel"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GoodsReception_TopLevel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("75, 23")> _
        Public Property GoodsReception_Size() As Global.System.Drawing.Size
            Get
                Return CType(Me("GoodsReception_Size"), Global.System.Drawing.Size)
            End Get
            Set(ByVal value As Global.System.Drawing.Size)
                Me("GoodsReception_Size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property GoodsReception_Split1() As Boolean
            Get
                Return CType(Me("GoodsReception_Split1"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GoodsReception_Split1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("GrowOnly")> _
        Public Property GoodsReception_style1() As Global.System.Windows.Forms.AutoSizeMode
            Get
                Return CType(Me("GoodsReception_style1"), Global.System.Windows.Forms.AutoSizeMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.AutoSizeMode)
                Me("GoodsReception_style1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Sizable")> _
        Public Property GoodsReception_style2() As Global.System.Windows.Forms.FormBorderStyle
            Get
                Return CType(Me("GoodsReception_style2"), Global.System.Windows.Forms.FormBorderStyle)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.FormBorderStyle)
                Me("GoodsReception_style2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GoodsReception_style3() As Boolean
            Get
                Return CType(Me("GoodsReception_style3"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GoodsReception_style3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Font")> _
        Public Property GoodsReception_style4() As Global.System.Windows.Forms.AutoScaleMode
            Get
                Return CType(Me("GoodsReception_style4"), Global.System.Windows.Forms.AutoScaleMode)
            End Get
            Set(ByVal value As Global.System.Windows.Forms.AutoScaleMode)
                Me("GoodsReception_style4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property GoodsReceptionState() As Boolean
            Get
                Return CType(Me("GoodsReceptionState"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GoodsReceptionState") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property GoodsReceptionSplit() As Boolean
            Get
                Return CType(Me("GoodsReceptionSplit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("GoodsReceptionSplit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property LocalDatabase() As String
            Get
                Return CType(Me("LocalDatabase"), String)
            End Get
            Set(ByVal value As String)
                Me("LocalDatabase") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CachedItemsLastSubmittedPath() As String
            Get
                Return CType(Me("CachedItemsLastSubmittedPath"), String)
            End Get
            Set(ByVal value As String)
                Me("CachedItemsLastSubmittedPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DisableEnterKey() As Boolean
            Get
                Return CType(Me("DisableEnterKey"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DisableEnterKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SuppressEscapeKey() As Boolean
            Get
                Return CType(Me("SuppressEscapeKey"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SuppressEscapeKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property enterKeyMoveFocus() As Boolean
            Get
                Return CType(Me("enterKeyMoveFocus"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("enterKeyMoveFocus") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ErrorNotification() As Boolean
            Get
                Return CType(Me("ErrorNotification"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ErrorNotification") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ResizableForms() As Boolean
            Get
                Return CType(Me("ResizableForms"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ResizableForms") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property ScaleResizableForms() As Boolean
            Get
                Return CType(Me("ScaleResizableForms"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ScaleResizableForms") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property UpdateUrl() As String
            Get
                Return CType(Me("UpdateUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("UpdateUrl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property EbpPharmacyEnabled() As Boolean
            Get
                Return CType(Me("EbpPharmacyEnabled"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("EbpPharmacyEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property OptionsHelpUrl() As String
            Get
                Return CType(Me("OptionsHelpUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("OptionsHelpUrl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PrivacyHelpUrl() As String
            Get
                Return CType(Me("PrivacyHelpUrl"), String)
            End Get
            Set(ByVal value As String)
                Me("PrivacyHelpUrl") = value
            End Set
        End Property

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.A.My.MySettings
            Get
                Return Global.A.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
