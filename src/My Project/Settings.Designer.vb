'------------------------------------------------------------------------------
' The program's settings, user-scoped so that My.Settings.Save keeps them between runs.
' Lengths and offsets are in hundredths of an inch.
'------------------------------------------------------------------------------

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Printer() As String
            Get
                Return CType(Me("Printer"), String)
            End Get
            Set
                Me("Printer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("421")>  _
        Public Property BadgeWidth() As Integer
            Get
                Return CType(Me("BadgeWidth"), Integer)
            End Get
            Set
                Me("BadgeWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property BadgeHeight() As Integer
            Get
                Return CType(Me("BadgeHeight"), Integer)
            End Get
            Set
                Me("BadgeHeight") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property NameFontSize() As Integer
            Get
                Return CType(Me("NameFontSize"), Integer)
            End Get
            Set
                Me("NameFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")>  _
        Public Property NameBold() As String
            Get
                Return CType(Me("NameBold"), String)
            End Get
            Set
                Me("NameBold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Center")>  _
        Public Property NameAlignment() As String
            Get
                Return CType(Me("NameAlignment"), String)
            End Get
            Set
                Me("NameAlignment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property NameOffsetLeft() As Integer
            Get
                Return CType(Me("NameOffsetLeft"), Integer)
            End Get
            Set
                Me("NameOffsetLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property NameOffsetTop() As Integer
            Get
                Return CType(Me("NameOffsetTop"), Integer)
            End Get
            Set
                Me("NameOffsetTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property CompanyFontSize() As Integer
            Get
                Return CType(Me("CompanyFontSize"), Integer)
            End Get
            Set
                Me("CompanyFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")>  _
        Public Property CompanyBold() As String
            Get
                Return CType(Me("CompanyBold"), String)
            End Get
            Set
                Me("CompanyBold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Center")>  _
        Public Property CompanyAlignment() As String
            Get
                Return CType(Me("CompanyAlignment"), String)
            End Get
            Set
                Me("CompanyAlignment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property CompanyOffsetLeft() As Integer
            Get
                Return CType(Me("CompanyOffsetLeft"), Integer)
            End Get
            Set
                Me("CompanyOffsetLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property CompanyOffsetTop() As Integer
            Get
                Return CType(Me("CompanyOffsetTop"), Integer)
            End Get
            Set
                Me("CompanyOffsetTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property SNFontSize() As Integer
            Get
                Return CType(Me("SNFontSize"), Integer)
            End Get
            Set
                Me("SNFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property SNBold() As String
            Get
                Return CType(Me("SNBold"), String)
            End Get
            Set
                Me("SNBold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Left")>  _
        Public Property SNAlignment() As String
            Get
                Return CType(Me("SNAlignment"), String)
            End Get
            Set
                Me("SNAlignment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property SNOffsetLeft() As Integer
            Get
                Return CType(Me("SNOffsetLeft"), Integer)
            End Get
            Set
                Me("SNOffsetLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property SNOffsetTop() As Integer
            Get
                Return CType(Me("SNOffsetTop"), Integer)
            End Get
            Set
                Me("SNOffsetTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Yes")>  _
        Public Property BCEnabled() As String
            Get
                Return CType(Me("BCEnabled"), String)
            End Get
            Set
                Me("BCEnabled") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property BCFontSize() As Integer
            Get
                Return CType(Me("BCFontSize"), Integer)
            End Get
            Set
                Me("BCFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Right")>  _
        Public Property BCAlignment() As String
            Get
                Return CType(Me("BCAlignment"), String)
            End Get
            Set
                Me("BCAlignment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property BCOffsetLeft() As Integer
            Get
                Return CType(Me("BCOffsetLeft"), Integer)
            End Get
            Set
                Me("BCOffsetLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("240")>  _
        Public Property BCOffsetTop() As Integer
            Get
                Return CType(Me("BCOffsetTop"), Integer)
            End Get
            Set
                Me("BCOffsetTop") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property Ex1FontSize() As Integer
            Get
                Return CType(Me("Ex1FontSize"), Integer)
            End Get
            Set
                Me("Ex1FontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("No")>  _
        Public Property Ex1Bold() As String
            Get
                Return CType(Me("Ex1Bold"), String)
            End Get
            Set
                Me("Ex1Bold") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Left")>  _
        Public Property Ex1Alignment() As String
            Get
                Return CType(Me("Ex1Alignment"), String)
            End Get
            Set
                Me("Ex1Alignment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("20")>  _
        Public Property Ex1OffsetLeft() As Integer
            Get
                Return CType(Me("Ex1OffsetLeft"), Integer)
            End Get
            Set
                Me("Ex1OffsetLeft") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property Ex1OffsetTop() As Integer
            Get
                Return CType(Me("Ex1OffsetTop"), Integer)
            End Get
            Set
                Me("Ex1OffsetTop") = value
            End Set
        End Property
    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.WindowsApplication1.My.MySettings
            Get
                Return Global.WindowsApplication1.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
