Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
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
         Global.System.Configuration.DefaultSettingValueAttribute("Linear")> _
        Public Property TextureFilter() As String
            Get
                Return CType(Me("TextureFilter"), String)
            End Get
            Set(ByVal value As String)
                Me("TextureFilter") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Fuchsia")> _
        Public Property ColorKey() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorKey"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("ColorKey") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")> _
        Public Property UpdateInterval() As Integer
            Get
                Return CType(Me("UpdateInterval"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("UpdateInterval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("255")> _
        Public Property Opacity() As Integer
            Get
                Return CType(Me("Opacity"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Opacity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("192")> _
        Public Property BackOpacity() As Integer
            Get
                Return CType(Me("BackOpacity"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BackOpacity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Trail() As Boolean
            Get
                Return CType(Me("Trail"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Trail") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("128")> _
        Public Property TrailPercent() As Integer
            Get
                Return CType(Me("TrailPercent"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TrailPercent") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("8")> _
        Public Property FBOBlur() As Integer
            Get
                Return CType(Me("FBOBlur"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FBOBlur") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Stack() As Boolean
            Get
                Return CType(Me("Stack"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Stack") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FasterRotation() As Boolean
            Get
                Return CType(Me("FasterRotation"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FasterRotation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property MainFrames() As Integer
            Get
                Return CType(Me("MainFrames"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MainFrames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("15")> _
        Public Property MoveFrames() As Integer
            Get
                Return CType(Me("MoveFrames"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("MoveFrames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property FPS() As Integer
            Get
                Return CType(Me("FPS"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("FPS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SmoothMain() As Boolean
            Get
                Return CType(Me("SmoothMain"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SmoothMain") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property SmoothMove() As Boolean
            Get
                Return CType(Me("SmoothMove"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SmoothMove") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property Reverse() As Boolean
            Get
                Return CType(Me("Reverse"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Reverse") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property TopDesk() As Boolean
            Get
                Return CType(Me("TopDesk"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TopDesk") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property Modifier() As Integer
            Get
                Return CType(Me("Modifier"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Modifier") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PosX() As Single
            Get
                Return CType(Me("PosX"), Single)
            End Get
            Set(ByVal value As Single)
                Me("PosX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PosY() As Single
            Get
                Return CType(Me("PosY"), Single)
            End Get
            Set(ByVal value As Single)
                Me("PosY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PosZ() As Single
            Get
                Return CType(Me("PosZ"), Single)
            End Get
            Set(ByVal value As Single)
                Me("PosZ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("15")> _
        Public Property CamX() As Single
            Get
                Return CType(Me("CamX"), Single)
            End Get
            Set(ByVal value As Single)
                Me("CamX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-30")> _
        Public Property CamY() As Single
            Get
                Return CType(Me("CamY"), Single)
            End Get
            Set(ByVal value As Single)
                Me("CamY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("6")> _
        Public Property Dist() As Single
            Get
                Return CType(Me("Dist"), Single)
            End Get
            Set(ByVal value As Single)
                Me("Dist") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0.5")> _
        Public Property Interval() As Single
            Get
                Return CType(Me("Interval"), Single)
            End Get
            Set(ByVal value As Single)
                Me("Interval") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4")> _
        Public Property Windows() As Integer
            Get
                Return CType(Me("Windows"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Windows") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("45")> _
        Public Property Pov() As Single
            Get
                Return CType(Me("Pov"), Single)
            End Get
            Set(ByVal value As Single)
                Me("Pov") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ShiftX() As Single
            Get
                Return CType(Me("ShiftX"), Single)
            End Get
            Set(ByVal value As Single)
                Me("ShiftX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ShiftY() As Single
            Get
                Return CType(Me("ShiftY"), Single)
            End Get
            Set(ByVal value As Single)
                Me("ShiftY") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ShiftXQ() As Single
            Get
                Return CType(Me("ShiftXQ"), Single)
            End Get
            Set(ByVal value As Single)
                Me("ShiftXQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property ShiftYQ() As Single
            Get
                Return CType(Me("ShiftYQ"), Single)
            End Get
            Set(ByVal value As Single)
                Me("ShiftYQ") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property ThumbnailPos() As Integer
            Get
                Return CType(Me("ThumbnailPos"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ThumbnailPos") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("128")> _
        Public Property ThumbnailSize() As Integer
            Get
                Return CType(Me("ThumbnailSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ThumbnailSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ThumbnailFade() As Boolean
            Get
                Return CType(Me("ThumbnailFade"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ThumbnailFade") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2")> _
        Public Property Background() As Integer
            Get
                Return CType(Me("Background"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Background") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property BgColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("BgColor"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("BgColor") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property BgImage() As String
            Get
                Return CType(Me("BgImage"), String)
            End Get
            Set(ByVal value As String)
                Me("BgImage") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("255")> _
        Public Property Brightness() As Integer
            Get
                Return CType(Me("Brightness"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Brightness") = value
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
        Friend ReadOnly Property Settings() As Global.Thlips4D.My.MySettings
            Get
                Return Global.Thlips4D.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
