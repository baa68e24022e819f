Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class for the settings and texts of the recent-files list.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Class s

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("A.My.Resources.s", GetType(s).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property EQ_btnClearLeftPadding() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_btnClearLeftPadding", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_btnClearText() As String
            Get
                Return ResourceManager.GetString("EQ_btnClearText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_btnClearTopPadding() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_btnClearTopPadding", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_btnOpenLeft() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_btnOpenLeft", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_btnOpenText() As String
            Get
                Return ResourceManager.GetString("EQ_btnOpenText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_btnOpenTopPadding() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_btnOpenTopPadding", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_CleanAt() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_CleanAt", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_CleanupMessageBoxCaption() As String
            Get
                Return ResourceManager.GetString("EQ_CleanupMessageBoxCaption", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_CleanupMessageBoxText() As String
            Get
                Return ResourceManager.GetString("EQ_CleanupMessageBoxText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ClearMRUText() As String
            Get
                Return ResourceManager.GetString("EQ_ClearMRUText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_dColKeyPath() As String
            Get
                Return ResourceManager.GetString("EQ_dColKeyPath", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_dColPath2() As String
            Get
                Return ResourceManager.GetString("EQ_dColPath2", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_DirectoryMissingLogText() As String
            Get
                Return ResourceManager.GetString("EQ_DirectoryMissingLogText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_DirectoryMissingText() As String
            Get
                Return ResourceManager.GetString("EQ_DirectoryMissingText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_DisplayGap() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_DisplayGap", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_DisplayHead() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_DisplayHead", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_DisplayMinOverflow() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_DisplayMinOverflow", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_Ellipsis() As String
            Get
                Return ResourceManager.GetString("EQ_Ellipsis", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_FilterMissing() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_FilterMissing", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_FormHeight() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_FormHeight", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_FormTitleSuffix() As String
            Get
                Return ResourceManager.GetString("EQ_FormTitleSuffix", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_FormWidthAdd() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_FormWidthAdd", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_IsBalloon() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_IsBalloon", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_IsShow() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_IsShow", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ListBoxHeightMargin() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ListBoxHeightMargin", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ListBoxPaddingThickness() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ListBoxPaddingThickness", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ListBoxVisible() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ListBoxVisible", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ListSeparator() As String
            Get
                Return ResourceManager.GetString("EQ_ListSeparator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_MaxPathWidth() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_MaxPathWidth", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_MenuSeparator() As String
            Get
                Return ResourceManager.GetString("EQ_MenuSeparator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_NoTooltipText() As String
            Get
                Return ResourceManager.GetString("EQ_NoTooltipText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_PathSeparator() As String
            Get
                Return ResourceManager.GetString("EQ_PathSeparator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_resResString() As String
            Get
                Return ResourceManager.GetString("EQ_resResString", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_Separator() As String
            Get
                Return ResourceManager.GetString("EQ_Separator", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ShowClearMRU() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ShowClearMRU", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ToolTipDuration() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ToolTipDuration", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_ToolTipX() As Integer
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_ToolTipX", resourceCulture)
                Return CType(obj, Integer)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_tsmi2Text() As String
            Get
                Return ResourceManager.GetString("EQ_tsmi2Text", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_UseRelativePaths() As Boolean
            Get
                Dim obj As Object = ResourceManager.GetObject("EQ_UseRelativePaths", resourceCulture)
                Return CType(obj, Boolean)
            End Get
        End Property

        Friend Shared ReadOnly Property EQ_XmlParserLogText() As String
            Get
                Return ResourceManager.GetString("EQ_XmlParserLogText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property File_OutilsFile() As String
            Get
                Return ResourceManager.GetString("File_OutilsFile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XMLAttributeName() As String
            Get
                Return ResourceManager.GetString("XMLAttributeName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XMLElementName() As String
            Get
                Return ResourceManager.GetString("XMLElementName", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XmlPersistLogText() As String
            Get
                Return ResourceManager.GetString("XmlPersistLogText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XmlPersistText() As String
            Get
                Return ResourceManager.GetString("XmlPersistText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XmlReportDefaultLogText() As String
            Get
                Return ResourceManager.GetString("XmlReportDefaultLogText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XmlReportLogText() As String
            Get
                Return ResourceManager.GetString("XmlReportLogText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XmlReportText() As String
            Get
                Return ResourceManager.GetString("XmlReportText", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XMLXPath() As String
            Get
                Return ResourceManager.GetString("XMLXPath", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property XMLXPath2() As String
            Get
                Return ResourceManager.GetString("XMLXPath2", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
