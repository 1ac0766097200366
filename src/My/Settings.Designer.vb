Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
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
         Global.System.Configuration.DefaultSettingValueAttribute("mouse")> _
        Public Property gameType() As String
            Get
                Return CType(Me("gameType"), String)
            End Get
            Set(ByVal value As String)
                Me("gameType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property myShapeType() As Integer
            Get
                Return CType(Me("myShapeType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("myShapeType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property myTextureType() As Integer
            Get
                Return CType(Me("myTextureType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("myTextureType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property myBevelType() As Integer
            Get
                Return CType(Me("myBevelType"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("myBevelType") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("30")> _
        Public Property myHue1() As Long
            Get
                Return CType(Me("myHue1"), Long)
            End Get
            Set(ByVal value As Long)
                Me("myHue1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("90")> _
        Public Property myHue2() As Long
            Get
                Return CType(Me("myHue2"), Long)
            End Get
            Set(ByVal value As Long)
                Me("myHue2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("80")> _
        Public Property mySat() As Long
            Get
                Return CType(Me("mySat"), Long)
            End Get
            Set(ByVal value As Long)
                Me("mySat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("80")> _
        Public Property myBrt() As Long
            Get
                Return CType(Me("myBrt"), Long)
            End Get
            Set(ByVal value As Long)
                Me("myBrt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("150")> _
        Public Property myOpa() As Long
            Get
                Return CType(Me("myOpa"), Long)
            End Get
            Set(ByVal value As Long)
                Me("myOpa") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Arial")> _
        Public Property myFontName() As String
            Get
                Return CType(Me("myFontName"), String)
            End Get
            Set(ByVal value As String)
                Me("myFontName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("White")> _
        Public Property myFontFillCol() As Global.System.Drawing.Color
            Get
                Return CType(Me("myFontFillCol"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("myFontFillCol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")> _
        Public Property myFontOtlCol() As Global.System.Drawing.Color
            Get
                Return CType(Me("myFontOtlCol"), Global.System.Drawing.Color)
            End Get
            Set(ByVal value As Global.System.Drawing.Color)
                Me("myFontOtlCol") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property myFontOtl() As Boolean
            Get
                Return CType(Me("myFontOtl"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myFontOtl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property myFontShadow() As Boolean
            Get
                Return CType(Me("myFontShadow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("myFontShadow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property myFontStyle() As Integer
            Get
                Return CType(Me("myFontStyle"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("myFontStyle") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("16")> _
        Public Property myFontSize() As Integer
            Get
                Return CType(Me("myFontSize"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("myFontSize") = value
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
        Friend ReadOnly Property Settings() As Global.FlagScholar.My.MySettings
            Get
                Return Global.FlagScholar.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
