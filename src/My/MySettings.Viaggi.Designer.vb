Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv32X() As Single
            Get
                Return CType(Me("SommaBonusCiv32X"),Single)
            End Get
            Set
                Me("SommaBonusCiv32X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv33X() As Single
            Get
                Return CType(Me("SommaBonusCiv33X"),Single)
            End Get
            Set
                Me("SommaBonusCiv33X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv40X() As Single
            Get
                Return CType(Me("SommaBonusCiv40X"),Single)
            End Get
            Set
                Me("SommaBonusCiv40X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv41X() As Single
            Get
                Return CType(Me("SommaBonusCiv41X"),Single)
            End Get
            Set
                Me("SommaBonusCiv41X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv42X() As Single
            Get
                Return CType(Me("SommaBonusCiv42X"),Single)
            End Get
            Set
                Me("SommaBonusCiv42X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv43X() As Single
            Get
                Return CType(Me("SommaBonusCiv43X"),Single)
            End Get
            Set
                Me("SommaBonusCiv43X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv50X() As Single
            Get
                Return CType(Me("SommaBonusCiv50X"),Single)
            End Get
            Set
                Me("SommaBonusCiv50X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv51X() As Single
            Get
                Return CType(Me("SommaBonusCiv51X"),Single)
            End Get
            Set
                Me("SommaBonusCiv51X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv52X() As Single
            Get
                Return CType(Me("SommaBonusCiv52X"),Single)
            End Get
            Set
                Me("SommaBonusCiv52X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv53X() As Single
            Get
                Return CType(Me("SommaBonusCiv53X"),Single)
            End Get
            Set
                Me("SommaBonusCiv53X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv60X() As Single
            Get
                Return CType(Me("SommaBonusCiv60X"),Single)
            End Get
            Set
                Me("SommaBonusCiv60X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv61X() As Single
            Get
                Return CType(Me("SommaBonusCiv61X"),Single)
            End Get
            Set
                Me("SommaBonusCiv61X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv62X() As Single
            Get
                Return CType(Me("SommaBonusCiv62X"),Single)
            End Get
            Set
                Me("SommaBonusCiv62X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv63X() As Single
            Get
                Return CType(Me("SommaBonusCiv63X"),Single)
            End Get
            Set
                Me("SommaBonusCiv63X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv70X() As Single
            Get
                Return CType(Me("SommaBonusCiv70X"),Single)
            End Get
            Set
                Me("SommaBonusCiv70X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv71X() As Single
            Get
                Return CType(Me("SommaBonusCiv71X"),Single)
            End Get
            Set
                Me("SommaBonusCiv71X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv72X() As Single
            Get
                Return CType(Me("SommaBonusCiv72X"),Single)
            End Get
            Set
                Me("SommaBonusCiv72X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv73X() As Single
            Get
                Return CType(Me("SommaBonusCiv73X"),Single)
            End Get
            Set
                Me("SommaBonusCiv73X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AtteggiamentoVX() As String
            Get
                Return CType(Me("AtteggiamentoVX"),String)
            End Get
            Set
                Me("AtteggiamentoVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV0X() As String
            Get
                Return CType(Me("ViaggioAsGV0X"),String)
            End Get
            Set
                Me("ViaggioAsGV0X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV1X() As String
            Get
                Return CType(Me("ViaggioAsGV1X"),String)
            End Get
            Set
                Me("ViaggioAsGV1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV2X() As String
            Get
                Return CType(Me("ViaggioAsGV2X"),String)
            End Get
            Set
                Me("ViaggioAsGV2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV3X() As String
            Get
                Return CType(Me("ViaggioAsGV3X"),String)
            End Get
            Set
                Me("ViaggioAsGV3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV4X() As String
            Get
                Return CType(Me("ViaggioAsGV4X"),String)
            End Get
            Set
                Me("ViaggioAsGV4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV5X() As String
            Get
                Return CType(Me("ViaggioAsGV5X"),String)
            End Get
            Set
                Me("ViaggioAsGV5X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV6X() As String
            Get
                Return CType(Me("ViaggioAsGV6X"),String)
            End Get
            Set
                Me("ViaggioAsGV6X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV7X() As String
            Get
                Return CType(Me("ViaggioAsGV7X"),String)
            End Get
            Set
                Me("ViaggioAsGV7X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV8X() As String
            Get
                Return CType(Me("ViaggioAsGV8X"),String)
            End Get
            Set
                Me("ViaggioAsGV8X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV9X() As String
            Get
                Return CType(Me("ViaggioAsGV9X"),String)
            End Get
            Set
                Me("ViaggioAsGV9X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV10X() As String
            Get
                Return CType(Me("ViaggioAsGV10X"),String)
            End Get
            Set
                Me("ViaggioAsGV10X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV11X() As String
            Get
                Return CType(Me("ViaggioAsGV11X"),String)
            End Get
            Set
                Me("ViaggioAsGV11X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV12X() As String
            Get
                Return CType(Me("ViaggioAsGV12X"),String)
            End Get
            Set
                Me("ViaggioAsGV12X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV13X() As String
            Get
                Return CType(Me("ViaggioAsGV13X"),String)
            End Get
            Set
                Me("ViaggioAsGV13X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ViaggioAsGV14X() As String
            Get
                Return CType(Me("ViaggioAsGV14X"),String)
            End Get
            Set
                Me("ViaggioAsGV14X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV0X() As String
            Get
                Return CType(Me("DateVsGV0X"),String)
            End Get
            Set
                Me("DateVsGV0X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV1X() As String
            Get
                Return CType(Me("DateVsGV1X"),String)
            End Get
            Set
                Me("DateVsGV1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV2X() As String
            Get
                Return CType(Me("DateVsGV2X"),String)
            End Get
            Set
                Me("DateVsGV2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV3X() As String
            Get
                Return CType(Me("DateVsGV3X"),String)
            End Get
            Set
                Me("DateVsGV3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV4X() As String
            Get
                Return CType(Me("DateVsGV4X"),String)
            End Get
            Set
                Me("DateVsGV4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV5X() As String
            Get
                Return CType(Me("DateVsGV5X"),String)
            End Get
            Set
                Me("DateVsGV5X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV6X() As String
            Get
                Return CType(Me("DateVsGV6X"),String)
            End Get
            Set
                Me("DateVsGV6X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV7X() As String
            Get
                Return CType(Me("DateVsGV7X"),String)
            End Get
            Set
                Me("DateVsGV7X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV8X() As String
            Get
                Return CType(Me("DateVsGV8X"),String)
            End Get
            Set
                Me("DateVsGV8X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV9X() As String
            Get
                Return CType(Me("DateVsGV9X"),String)
            End Get
            Set
                Me("DateVsGV9X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV10X() As String
            Get
                Return CType(Me("DateVsGV10X"),String)
            End Get
            Set
                Me("DateVsGV10X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV11X() As String
            Get
                Return CType(Me("DateVsGV11X"),String)
            End Get
            Set
                Me("DateVsGV11X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV12X() As String
            Get
                Return CType(Me("DateVsGV12X"),String)
            End Get
            Set
                Me("DateVsGV12X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV13X() As String
            Get
                Return CType(Me("DateVsGV13X"),String)
            End Get
            Set
                Me("DateVsGV13X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateVsGV14X() As String
            Get
                Return CType(Me("DateVsGV14X"),String)
            End Get
            Set
                Me("DateVsGV14X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultureVX() As String
            Get
                Return CType(Me("CoopCultureVX"),String)
            End Get
            Set
                Me("CoopCultureVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AccordiTotVX() As String
            Get
                Return CType(Me("AccordiTotVX"),String)
            End Get
            Set
                Me("AccordiTotVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RepertiTotVX() As String
            Get
                Return CType(Me("RepertiTotVX"),String)
            End Get
            Set
                Me("RepertiTotVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ContaReperti1VX() As String
            Get
                Return CType(Me("ContaReperti1VX"),String)
            End Get
            Set
                Me("ContaReperti1VX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ContaReperti2VX() As String
            Get
                Return CType(Me("ContaReperti2VX"),String)
            End Get
            Set
                Me("ContaReperti2VX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VisioneSGVX() As String
            Get
                Return CType(Me("VisioneSGVX"),String)
            End Get
            Set
                Me("VisioneSGVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IncontriFattiVX() As String
            Get
                Return CType(Me("IncontriFattiVX"),String)
            End Get
            Set
                Me("IncontriFattiVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CoppaPremioNoX() As Boolean
            Get
                Return CType(Me("CoppaPremioNoX"),Boolean)
            End Get
            Set
                Me("CoppaPremioNoX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CoppaPremioSi2X() As Boolean
            Get
                Return CType(Me("CoppaPremioSi2X"),Boolean)
            End Get
            Set
                Me("CoppaPremioSi2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CoppaPremioNo2X() As Boolean
            Get
                Return CType(Me("CoppaPremioNo2X"),Boolean)
            End Get
            Set
                Me("CoppaPremioNo2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PremioTrattatoX() As Boolean
            Get
                Return CType(Me("PremioTrattatoX"),Boolean)
            End Get
            Set
                Me("PremioTrattatoX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiTotX() As Integer
            Get
                Return CType(Me("CoopScambiTotX"),Integer)
            End Get
            Set
                Me("CoopScambiTotX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ContaPVX() As String
            Get
                Return CType(Me("ContaPVX"),String)
            End Get
            Set
                Me("ContaPVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GovMemCVX() As String
            Get
                Return CType(Me("GovMemCVX"),String)
            End Get
            Set
                Me("GovMemCVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CittaSepolteDispVX() As String
            Get
                Return CType(Me("CittaSepolteDispVX"),String)
            End Get
            Set
                Me("CittaSepolteDispVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DateIncontroVX() As String
            Get
                Return CType(Me("DateIncontroVX"),String)
            End Get
            Set
                Me("DateIncontroVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VetPlanetsVX() As String
            Get
                Return CType(Me("VetPlanetsVX"),String)
            End Get
            Set
                Me("VetPlanetsVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GsColoreV0X() As String
            Get
                Return CType(Me("GsColoreV0X"),String)
            End Get
            Set
                Me("GsColoreV0X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GsColoreV1X() As String
            Get
                Return CType(Me("GsColoreV1X"),String)
            End Get
            Set
                Me("GsColoreV1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property InvStruVX() As String
            Get
                Return CType(Me("InvStruVX"),String)
            End Get
            Set
                Me("InvStruVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SubSettoreGVX() As String
            Get
                Return CType(Me("SubSettoreGVX"),String)
            End Get
            Set
                Me("SubSettoreGVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StellaSatBisX() As Integer
            Get
                Return CType(Me("StellaSatBisX"),Integer)
            End Get
            Set
                Me("StellaSatBisX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IxPianetaX() As Integer
            Get
                Return CType(Me("IxPianetaX"),Integer)
            End Get
            Set
                Me("IxPianetaX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Stella1X() As Integer
            Get
                Return CType(Me("Stella1X"),Integer)
            End Get
            Set
                Me("Stella1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Stella2X() As Integer
            Get
                Return CType(Me("Stella2X"),Integer)
            End Get
            Set
                Me("Stella2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumeroMusica2X() As Integer
            Get
                Return CType(Me("NumeroMusica2X"),Integer)
            End Get
            Set
                Me("NumeroMusica2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property VecchiaMusicaX() As Integer
            Get
                Return CType(Me("VecchiaMusicaX"),Integer)
            End Get
            Set
                Me("VecchiaMusicaX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumAstronaveX() As Integer
            Get
                Return CType(Me("NumAstronaveX"),Integer)
            End Get
            Set
                Me("NumAstronaveX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NomeAstronaveX() As String
            Get
                Return CType(Me("NomeAstronaveX"),String)
            End Get
            Set
                Me("NomeAstronaveX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property AltraCultura2X() As String
            Get
                Return CType(Me("AltraCultura2X"),String)
            End Get
            Set
                Me("AltraCultura2X") = value
            End Set
        End Property
    End Class
End Namespace
