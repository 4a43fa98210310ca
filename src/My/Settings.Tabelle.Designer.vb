Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt19X() As Integer
            Get
                Return CType(Me("AstroPt19X"),Integer)
            End Get
            Set
                Me("AstroPt19X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt20X() As Integer
            Get
                Return CType(Me("AstroPt20X"),Integer)
            End Get
            Set
                Me("AstroPt20X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt21X() As Integer
            Get
                Return CType(Me("AstroPt21X"),Integer)
            End Get
            Set
                Me("AstroPt21X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AStroPt22X() As Integer
            Get
                Return CType(Me("AStroPt22X"),Integer)
            End Get
            Set
                Me("AStroPt22X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt23X() As Integer
            Get
                Return CType(Me("AstroPt23X"),Integer)
            End Get
            Set
                Me("AstroPt23X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt24X() As Integer
            Get
                Return CType(Me("AstroPt24X"),Integer)
            End Get
            Set
                Me("AstroPt24X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt25X() As Integer
            Get
                Return CType(Me("AstroPt25X"),Integer)
            End Get
            Set
                Me("AstroPt25X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PercInvest0X() As Integer
            Get
                Return CType(Me("PercInvest0X"),Integer)
            End Get
            Set
                Me("PercInvest0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PercInvest1X() As Integer
            Get
                Return CType(Me("PercInvest1X"),Integer)
            End Get
            Set
                Me("PercInvest1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PercInvest2X() As Integer
            Get
                Return CType(Me("PercInvest2X"),Integer)
            End Get
            Set
                Me("PercInvest2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PercInvest3X() As Integer
            Get
                Return CType(Me("PercInvest3X"),Integer)
            End Get
            Set
                Me("PercInvest3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property AreaTematicaX() As Integer
            Get
                Return CType(Me("AreaTematicaX"),Integer)
            End Get
            Set
                Me("AreaTematicaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi1X() As Integer
            Get
                Return CType(Me("Nastronavi1X"),Integer)
            End Get
            Set
                Me("Nastronavi1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi2X() As Integer
            Get
                Return CType(Me("Nastronavi2X"),Integer)
            End Get
            Set
                Me("Nastronavi2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi3X() As Integer
            Get
                Return CType(Me("Nastronavi3X"),Integer)
            End Get
            Set
                Me("Nastronavi3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi4X() As Integer
            Get
                Return CType(Me("Nastronavi4X"),Integer)
            End Get
            Set
                Me("Nastronavi4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi5X() As Integer
            Get
                Return CType(Me("Nastronavi5X"),Integer)
            End Get
            Set
                Me("Nastronavi5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi6X() As Integer
            Get
                Return CType(Me("Nastronavi6X"),Integer)
            End Get
            Set
                Me("Nastronavi6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi7X() As Integer
            Get
                Return CType(Me("Nastronavi7X"),Integer)
            End Get
            Set
                Me("Nastronavi7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi8X() As Integer
            Get
                Return CType(Me("Nastronavi8X"),Integer)
            End Get
            Set
                Me("Nastronavi8X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi9X() As Integer
            Get
                Return CType(Me("Nastronavi9X"),Integer)
            End Get
            Set
                Me("Nastronavi9X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi10X() As Integer
            Get
                Return CType(Me("Nastronavi10X"),Integer)
            End Get
            Set
                Me("Nastronavi10X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi11X() As Integer
            Get
                Return CType(Me("Nastronavi11X"),Integer)
            End Get
            Set
                Me("Nastronavi11X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi12X() As Integer
            Get
                Return CType(Me("Nastronavi12X"),Integer)
            End Get
            Set
                Me("Nastronavi12X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi13X() As Integer
            Get
                Return CType(Me("Nastronavi13X"),Integer)
            End Get
            Set
                Me("Nastronavi13X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi14X() As Integer
            Get
                Return CType(Me("Nastronavi14X"),Integer)
            End Get
            Set
                Me("Nastronavi14X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi15X() As Integer
            Get
                Return CType(Me("Nastronavi15X"),Integer)
            End Get
            Set
                Me("Nastronavi15X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi16X() As Integer
            Get
                Return CType(Me("Nastronavi16X"),Integer)
            End Get
            Set
                Me("Nastronavi16X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi17X() As Integer
            Get
                Return CType(Me("Nastronavi17X"),Integer)
            End Get
            Set
                Me("Nastronavi17X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi18X() As Integer
            Get
                Return CType(Me("Nastronavi18X"),Integer)
            End Get
            Set
                Me("Nastronavi18X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi19X() As Integer
            Get
                Return CType(Me("Nastronavi19X"),Integer)
            End Get
            Set
                Me("Nastronavi19X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi20X() As Integer
            Get
                Return CType(Me("Nastronavi20X"),Integer)
            End Get
            Set
                Me("Nastronavi20X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi21X() As Integer
            Get
                Return CType(Me("Nastronavi21X"),Integer)
            End Get
            Set
                Me("Nastronavi21X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi22X() As Integer
            Get
                Return CType(Me("Nastronavi22X"),Integer)
            End Get
            Set
                Me("Nastronavi22X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi23X() As Integer
            Get
                Return CType(Me("Nastronavi23X"),Integer)
            End Get
            Set
                Me("Nastronavi23X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi24X() As Integer
            Get
                Return CType(Me("Nastronavi24X"),Integer)
            End Get
            Set
                Me("Nastronavi24X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Nastronavi25X() As Integer
            Get
                Return CType(Me("Nastronavi25X"),Integer)
            End Get
            Set
                Me("Nastronavi25X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue1X() As Single
            Get
                Return CType(Me("MinCdue1X"),Single)
            End Get
            Set
                Me("MinCdue1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue2X() As Single
            Get
                Return CType(Me("MinCdue2X"),Single)
            End Get
            Set
                Me("MinCdue2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue3X() As Single
            Get
                Return CType(Me("MinCdue3X"),Single)
            End Get
            Set
                Me("MinCdue3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue4X() As Single
            Get
                Return CType(Me("MinCdue4X"),Single)
            End Get
            Set
                Me("MinCdue4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue5X() As Single
            Get
                Return CType(Me("MinCdue5X"),Single)
            End Get
            Set
                Me("MinCdue5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue6X() As Single
            Get
                Return CType(Me("MinCdue6X"),Single)
            End Get
            Set
                Me("MinCdue6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue7X() As Single
            Get
                Return CType(Me("MinCdue7X"),Single)
            End Get
            Set
                Me("MinCdue7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue8X() As Single
            Get
                Return CType(Me("MinCdue8X"),Single)
            End Get
            Set
                Me("MinCdue8X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue9X() As Single
            Get
                Return CType(Me("MinCdue9X"),Single)
            End Get
            Set
                Me("MinCdue9X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue10X() As Single
            Get
                Return CType(Me("MinCdue10X"),Single)
            End Get
            Set
                Me("MinCdue10X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue11X() As Single
            Get
                Return CType(Me("MinCdue11X"),Single)
            End Get
            Set
                Me("MinCdue11X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue12X() As Single
            Get
                Return CType(Me("MinCdue12X"),Single)
            End Get
            Set
                Me("MinCdue12X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue13X() As Single
            Get
                Return CType(Me("MinCdue13X"),Single)
            End Get
            Set
                Me("MinCdue13X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue14X() As Single
            Get
                Return CType(Me("MinCdue14X"),Single)
            End Get
            Set
                Me("MinCdue14X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue15X() As Single
            Get
                Return CType(Me("MinCdue15X"),Single)
            End Get
            Set
                Me("MinCdue15X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue16X() As Single
            Get
                Return CType(Me("MinCdue16X"),Single)
            End Get
            Set
                Me("MinCdue16X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue17X() As Single
            Get
                Return CType(Me("MinCdue17X"),Single)
            End Get
            Set
                Me("MinCdue17X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue18X() As Single
            Get
                Return CType(Me("MinCdue18X"),Single)
            End Get
            Set
                Me("MinCdue18X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MInCdue19X() As Single
            Get
                Return CType(Me("MInCdue19X"),Single)
            End Get
            Set
                Me("MInCdue19X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue20X() As Single
            Get
                Return CType(Me("MinCdue20X"),Single)
            End Get
            Set
                Me("MinCdue20X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue21X() As Single
            Get
                Return CType(Me("MinCdue21X"),Single)
            End Get
            Set
                Me("MinCdue21X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue22X() As Single
            Get
                Return CType(Me("MinCdue22X"),Single)
            End Get
            Set
                Me("MinCdue22X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue23X() As Single
            Get
                Return CType(Me("MinCdue23X"),Single)
            End Get
            Set
                Me("MinCdue23X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue24X() As Single
            Get
                Return CType(Me("MinCdue24X"),Single)
            End Get
            Set
                Me("MinCdue24X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCdue25X() As Single
            Get
                Return CType(Me("MinCdue25X"),Single)
            End Get
            Set
                Me("MinCdue25X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Premio1X() As Boolean
            Get
                Return CType(Me("Premio1X"),Boolean)
            End Get
            Set
                Me("Premio1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Premio2X() As Boolean
            Get
                Return CType(Me("Premio2X"),Boolean)
            End Get
            Set
                Me("Premio2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Premio3X() As Boolean
            Get
                Return CType(Me("Premio3X"),Boolean)
            End Get
            Set
                Me("Premio3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCiv0X() As String
            Get
                Return CType(Me("IndiziCiv0X"),String)
            End Get
            Set
                Me("IndiziCiv0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCiv1X() As String
            Get
                Return CType(Me("IndiziCiv1X"),String)
            End Get
            Set
                Me("IndiziCiv1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCiv2X() As String
            Get
                Return CType(Me("IndiziCiv2X"),String)
            End Get
            Set
                Me("IndiziCiv2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCiv3X() As String
            Get
                Return CType(Me("IndiziCiv3X"),String)
            End Get
            Set
                Me("IndiziCiv3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCiv4X() As String
            Get
                Return CType(Me("IndiziCiv4X"),String)
            End Get
            Set
                Me("IndiziCiv4X") = value
            End Set
        End Property
    End Class
End Namespace
