Option Strict On
Option Explicit On


Namespace My

    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TotCoopGX() As Integer
            Get
                Return CType(Me("TotCoopGX"),Integer)
            End Get
            Set
                Me("TotCoopGX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RepertiMaxX() As Integer
            Get
                Return CType(Me("RepertiMaxX"),Integer)
            End Get
            Set
                Me("RepertiMaxX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Usepolta1X() As String
            Get
                Return CType(Me("Usepolta1X"),String)
            End Get
            Set
                Me("Usepolta1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Usepolta2X() As String
            Get
                Return CType(Me("Usepolta2X"),String)
            End Get
            Set
                Me("Usepolta2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RischioOrigineX() As Boolean
            Get
                Return CType(Me("RischioOrigineX"),Boolean)
            End Get
            Set
                Me("RischioOrigineX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PuntiCulturaGX() As Integer
            Get
                Return CType(Me("PuntiCulturaGX"),Integer)
            End Get
            Set
                Me("PuntiCulturaGX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IxViaggioX() As Integer
            Get
                Return CType(Me("IxViaggioX"),Integer)
            End Get
            Set
                Me("IxViaggioX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IxAstroX() As Integer
            Get
                Return CType(Me("IxAstroX"),Integer)
            End Get
            Set
                Me("IxAstroX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GruppoMembroX() As Integer
            Get
                Return CType(Me("GruppoMembroX"),Integer)
            End Get
            Set
                Me("GruppoMembroX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CulturaLontanaX() As String
            Get
                Return CType(Me("CulturaLontanaX"),String)
            End Get
            Set
                Me("CulturaLontanaX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property TipoStellaXX() As String
            Get
                Return CType(Me("TipoStellaXX"),String)
            End Get
            Set
                Me("TipoStellaXX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoStXX() As String
            Get
                Return CType(Me("GruppoStXX"),String)
            End Get
            Set
                Me("GruppoStXX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ContaFiltroX() As Integer
            Get
                Return CType(Me("ContaFiltroX"),Integer)
            End Get
            Set
                Me("ContaFiltroX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Conta8X() As Integer
            Get
                Return CType(Me("Conta8X"),Integer)
            End Get
            Set
                Me("Conta8X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property UltimoTurnoX() As Integer
            Get
                Return CType(Me("UltimoTurnoX"),Integer)
            End Get
            Set
                Me("UltimoTurnoX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StGX() As String
            Get
                Return CType(Me("StGX"),String)
            End Get
            Set
                Me("StGX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nMisX() As Integer
            Get
                Return CType(Me("nMisX"),Integer)
            End Get
            Set
                Me("nMisX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""TFHH""")>  _
        Public Property PremiCielo36X() As String
            Get
                Return CType(Me("PremiCielo36X"),String)
            End Get
            Set
                Me("PremiCielo36X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""TTHH""")>  _
        Public Property PremiCielo54X() As String
            Get
                Return CType(Me("PremiCielo54X"),String)
            End Get
            Set
                Me("PremiCielo54X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property nTappeSVX() As String
            Get
                Return CType(Me("nTappeSVX"),String)
            End Get
            Set
                Me("nTappeSVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CercaMissioniVX() As String
            Get
                Return CType(Me("CercaMissioniVX"),String)
            End Get
            Set
                Me("CercaMissioniVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PopTotCultVX() As String
            Get
                Return CType(Me("PopTotCultVX"),String)
            End Get
            Set
                Me("PopTotCultVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro1X() As Single
            Get
                Return CType(Me("MdPAstro1X"),Single)
            End Get
            Set
                Me("MdPAstro1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro2X() As Single
            Get
                Return CType(Me("MdPAstro2X"),Single)
            End Get
            Set
                Me("MdPAstro2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro3X() As Single
            Get
                Return CType(Me("MdPAstro3X"),Single)
            End Get
            Set
                Me("MdPAstro3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro4X() As Single
            Get
                Return CType(Me("MdPAstro4X"),Single)
            End Get
            Set
                Me("MdPAstro4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro5X() As Single
            Get
                Return CType(Me("MdPAstro5X"),Single)
            End Get
            Set
                Me("MdPAstro5X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro6X() As Single
            Get
                Return CType(Me("MdPAstro6X"),Single)
            End Get
            Set
                Me("MdPAstro6X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro7X() As Single
            Get
                Return CType(Me("MdPAstro7X"),Single)
            End Get
            Set
                Me("MdPAstro7X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro8X() As Single
            Get
                Return CType(Me("MdPAstro8X"),Single)
            End Get
            Set
                Me("MdPAstro8X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro9X() As Single
            Get
                Return CType(Me("MdPAstro9X"),Single)
            End Get
            Set
                Me("MdPAstro9X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro10X() As Single
            Get
                Return CType(Me("MdPAstro10X"),Single)
            End Get
            Set
                Me("MdPAstro10X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro11X() As Single
            Get
                Return CType(Me("MdPAstro11X"),Single)
            End Get
            Set
                Me("MdPAstro11X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro12X() As Single
            Get
                Return CType(Me("MdPAstro12X"),Single)
            End Get
            Set
                Me("MdPAstro12X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro13X() As Single
            Get
                Return CType(Me("MdPAstro13X"),Single)
            End Get
            Set
                Me("MdPAstro13X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro14X() As Single
            Get
                Return CType(Me("MdPAstro14X"),Single)
            End Get
            Set
                Me("MdPAstro14X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro15X() As Single
            Get
                Return CType(Me("MdPAstro15X"),Single)
            End Get
            Set
                Me("MdPAstro15X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro16X() As Single
            Get
                Return CType(Me("MdPAstro16X"),Single)
            End Get
            Set
                Me("MdPAstro16X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro17X() As Single
            Get
                Return CType(Me("MdPAstro17X"),Single)
            End Get
            Set
                Me("MdPAstro17X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro18X() As Single
            Get
                Return CType(Me("MdPAstro18X"),Single)
            End Get
            Set
                Me("MdPAstro18X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro19X() As Single
            Get
                Return CType(Me("MdPAstro19X"),Single)
            End Get
            Set
                Me("MdPAstro19X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro20X() As Single
            Get
                Return CType(Me("MdPAstro20X"),Single)
            End Get
            Set
                Me("MdPAstro20X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro21X() As Single
            Get
                Return CType(Me("MdPAstro21X"),Single)
            End Get
            Set
                Me("MdPAstro21X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro22X() As Single
            Get
                Return CType(Me("MdPAstro22X"),Single)
            End Get
            Set
                Me("MdPAstro22X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro23X() As Single
            Get
                Return CType(Me("MdPAstro23X"),Single)
            End Get
            Set
                Me("MdPAstro23X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro24X() As Single
            Get
                Return CType(Me("MdPAstro24X"),Single)
            End Get
            Set
                Me("MdPAstro24X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MdPAstro25X() As Single
            Get
                Return CType(Me("MdPAstro25X"),Single)
            End Get
            Set
                Me("MdPAstro25X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoluzioniAg0X() As String
            Get
                Return CType(Me("SoluzioniAg0X"),String)
            End Get
            Set
                Me("SoluzioniAg0X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoluzioniAg1X() As String
            Get
                Return CType(Me("SoluzioniAg1X"),String)
            End Get
            Set
                Me("SoluzioniAg1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoluzioniAg2X() As String
            Get
                Return CType(Me("SoluzioniAg2X"),String)
            End Get
            Set
                Me("SoluzioniAg2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoluzioniAg3X() As String
            Get
                Return CType(Me("SoluzioniAg3X"),String)
            End Get
            Set
                Me("SoluzioniAg3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property SoluzioniAg4X() As String
            Get
                Return CType(Me("SoluzioniAg4X"),String)
            End Get
            Set
                Me("SoluzioniAg4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoAg0X() As String
            Get
                Return CType(Me("GruppoAg0X"),String)
            End Get
            Set
                Me("GruppoAg0X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoAg1X() As String
            Get
                Return CType(Me("GruppoAg1X"),String)
            End Get
            Set
                Me("GruppoAg1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoAg2X() As String
            Get
                Return CType(Me("GruppoAg2X"),String)
            End Get
            Set
                Me("GruppoAg2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoAg3X() As String
            Get
                Return CType(Me("GruppoAg3X"),String)
            End Get
            Set
                Me("GruppoAg3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GruppoAg4X() As String
            Get
                Return CType(Me("GruppoAg4X"),String)
            End Get
            Set
                Me("GruppoAg4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ProgressoCulturaVX() As String
            Get
                Return CType(Me("ProgressoCulturaVX"),String)
            End Get
            Set
                Me("ProgressoCulturaVX") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiV1X() As Single
            Get
                Return CType(Me("CoopScambiV1X"),Single)
            End Get
            Set
                Me("CoopScambiV1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiV2X() As Single
            Get
                Return CType(Me("CoopScambiV2X"),Single)
            End Get
            Set
                Me("CoopScambiV2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiV3X() As Single
            Get
                Return CType(Me("CoopScambiV3X"),Single)
            End Get
            Set
                Me("CoopScambiV3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiV4X() As Single
            Get
                Return CType(Me("CoopScambiV4X"),Single)
            End Get
            Set
                Me("CoopScambiV4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt1X() As Integer
            Get
                Return CType(Me("AstroPt1X"),Integer)
            End Get
            Set
                Me("AstroPt1X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt2X() As Integer
            Get
                Return CType(Me("AstroPt2X"),Integer)
            End Get
            Set
                Me("AstroPt2X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt3X() As Integer
            Get
                Return CType(Me("AstroPt3X"),Integer)
            End Get
            Set
                Me("AstroPt3X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt4X() As Integer
            Get
                Return CType(Me("AstroPt4X"),Integer)
            End Get
            Set
                Me("AstroPt4X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt5X() As Integer
            Get
                Return CType(Me("AstroPt5X"),Integer)
            End Get
            Set
                Me("AstroPt5X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt6X() As Integer
            Get
                Return CType(Me("AstroPt6X"),Integer)
            End Get
            Set
                Me("AstroPt6X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt7X() As Integer
            Get
                Return CType(Me("AstroPt7X"),Integer)
            End Get
            Set
                Me("AstroPt7X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt8X() As Integer
            Get
                Return CType(Me("AstroPt8X"),Integer)
            End Get
            Set
                Me("AstroPt8X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt9X() As Integer
            Get
                Return CType(Me("AstroPt9X"),Integer)
            End Get
            Set
                Me("AstroPt9X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt10X() As Integer
            Get
                Return CType(Me("AstroPt10X"),Integer)
            End Get
            Set
                Me("AstroPt10X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt11X() As Integer
            Get
                Return CType(Me("AstroPt11X"),Integer)
            End Get
            Set
                Me("AstroPt11X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt12X() As Integer
            Get
                Return CType(Me("AstroPt12X"),Integer)
            End Get
            Set
                Me("AstroPt12X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AStroPt13X() As Integer
            Get
                Return CType(Me("AStroPt13X"),Integer)
            End Get
            Set
                Me("AStroPt13X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt14X() As Integer
            Get
                Return CType(Me("AstroPt14X"),Integer)
            End Get
            Set
                Me("AstroPt14X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt15X() As Integer
            Get
                Return CType(Me("AstroPt15X"),Integer)
            End Get
            Set
                Me("AstroPt15X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt16X() As Integer
            Get
                Return CType(Me("AstroPt16X"),Integer)
            End Get
            Set
                Me("AstroPt16X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt17X() As Integer
            Get
                Return CType(Me("AstroPt17X"),Integer)
            End Get
            Set
                Me("AstroPt17X") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property AstroPt18X() As Integer
            Get
                Return CType(Me("AstroPt18X"),Integer)
            End Get
            Set
                Me("AstroPt18X") = value
            End Set
        End Property
    End Class
End Namespace
