Option Strict On
Option Explicit On


Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV5X() As String
            Get
                Return CType(Me("AmbCultureV5X"),String)
            End Get
            Set
                Me("AmbCultureV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV6X() As String
            Get
                Return CType(Me("AmbCultureV6X"),String)
            End Get
            Set
                Me("AmbCultureV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV7X() As String
            Get
                Return CType(Me("AmbCultureV7X"),String)
            End Get
            Set
                Me("AmbCultureV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoScoperteVX() As String
            Get
                Return CType(Me("StoricoScoperteVX"),String)
            End Get
            Set
                Me("StoricoScoperteVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MembriAccordoVX() As String
            Get
                Return CType(Me("MembriAccordoVX"),String)
            End Get
            Set
                Me("MembriAccordoVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV0X() As String
            Get
                Return CType(Me("ManufattiCivV0X"),String)
            End Get
            Set
                Me("ManufattiCivV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV1X() As String
            Get
                Return CType(Me("ManufattiCivV1X"),String)
            End Get
            Set
                Me("ManufattiCivV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV2X() As String
            Get
                Return CType(Me("ManufattiCivV2X"),String)
            End Get
            Set
                Me("ManufattiCivV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV3X() As String
            Get
                Return CType(Me("ManufattiCivV3X"),String)
            End Get
            Set
                Me("ManufattiCivV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV4X() As String
            Get
                Return CType(Me("ManufattiCivV4X"),String)
            End Get
            Set
                Me("ManufattiCivV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV5X() As String
            Get
                Return CType(Me("ManufattiCivV5X"),String)
            End Get
            Set
                Me("ManufattiCivV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV6X() As String
            Get
                Return CType(Me("ManufattiCivV6X"),String)
            End Get
            Set
                Me("ManufattiCivV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ManufattiCivV7X() As String
            Get
                Return CType(Me("ManufattiCivV7X"),String)
            End Get
            Set
                Me("ManufattiCivV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PuntiCulturaVX() As String
            Get
                Return CType(Me("PuntiCulturaVX"),String)
            End Get
            Set
                Me("PuntiCulturaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PuntiArmoniaVX() As String
            Get
                Return CType(Me("PuntiArmoniaVX"),String)
            End Get
            Set
                Me("PuntiArmoniaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PuntiDiploVX() As String
            Get
                Return CType(Me("PuntiDiploVX"),String)
            End Get
            Set
                Me("PuntiDiploVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PuntiVittoriaVX() As String
            Get
                Return CType(Me("PuntiVittoriaVX"),String)
            End Get
            Set
                Me("PuntiVittoriaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV0X() As Single
            Get
                Return CType(Me("ArcheoBonusV0X"),Single)
            End Get
            Set
                Me("ArcheoBonusV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV1X() As Single
            Get
                Return CType(Me("ArcheoBonusV1X"),Single)
            End Get
            Set
                Me("ArcheoBonusV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV2X() As Single
            Get
                Return CType(Me("ArcheoBonusV2X"),Single)
            End Get
            Set
                Me("ArcheoBonusV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV3X() As Single
            Get
                Return CType(Me("ArcheoBonusV3X"),Single)
            End Get
            Set
                Me("ArcheoBonusV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV4X() As Single
            Get
                Return CType(Me("ArcheoBonusV4X"),Single)
            End Get
            Set
                Me("ArcheoBonusV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV5X() As Single
            Get
                Return CType(Me("ArcheoBonusV5X"),Single)
            End Get
            Set
                Me("ArcheoBonusV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV6X() As Single
            Get
                Return CType(Me("ArcheoBonusV6X"),Single)
            End Get
            Set
                Me("ArcheoBonusV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ArcheoBonusV7X() As Single
            Get
                Return CType(Me("ArcheoBonusV7X"),Single)
            End Get
            Set
                Me("ArcheoBonusV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV0X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV0X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV1X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV1X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV2X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV2X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV3X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV3X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV4X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV4X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV5X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV5X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV6X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV6X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleCV7X() As Single
            Get
                Return CType(Me("FelicitaGlobaleCV7X"),Single)
            End Get
            Set
                Me("FelicitaGlobaleCV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GovernCultVX() As String
            Get
                Return CType(Me("GovernCultVX"),String)
            End Get
            Set
                Me("GovernCultVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PopTotaleCVX() As String
            Get
                Return CType(Me("PopTotaleCVX"),String)
            End Get
            Set
                Me("PopTotaleCVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property RelazioniGalassiaVX() As String
            Get
                Return CType(Me("RelazioniGalassiaVX"),String)
            End Get
            Set
                Me("RelazioniGalassiaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property IndiziCtnVX() As String
            Get
                Return CType(Me("IndiziCtnVX"),String)
            End Get
            Set
                Me("IndiziCtnVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV0X() As String
            Get
                Return CType(Me("StelleAnticheV0X"),String)
            End Get
            Set
                Me("StelleAnticheV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV1X() As String
            Get
                Return CType(Me("StelleAnticheV1X"),String)
            End Get
            Set
                Me("StelleAnticheV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV2X() As String
            Get
                Return CType(Me("StelleAnticheV2X"),String)
            End Get
            Set
                Me("StelleAnticheV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV3X() As String
            Get
                Return CType(Me("StelleAnticheV3X"),String)
            End Get
            Set
                Me("StelleAnticheV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV4X() As String
            Get
                Return CType(Me("StelleAnticheV4X"),String)
            End Get
            Set
                Me("StelleAnticheV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV5X() As String
            Get
                Return CType(Me("StelleAnticheV5X"),String)
            End Get
            Set
                Me("StelleAnticheV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV6X() As String
            Get
                Return CType(Me("StelleAnticheV6X"),String)
            End Get
            Set
                Me("StelleAnticheV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleAnticheV7X() As String
            Get
                Return CType(Me("StelleAnticheV7X"),String)
            End Get
            Set
                Me("StelleAnticheV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV0X() As String
            Get
                Return CType(Me("StoricoCultureV0X"),String)
            End Get
            Set
                Me("StoricoCultureV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV1X() As String
            Get
                Return CType(Me("StoricoCultureV1X"),String)
            End Get
            Set
                Me("StoricoCultureV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV2X() As String
            Get
                Return CType(Me("StoricoCultureV2X"),String)
            End Get
            Set
                Me("StoricoCultureV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV3X() As String
            Get
                Return CType(Me("StoricoCultureV3X"),String)
            End Get
            Set
                Me("StoricoCultureV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV4X() As String
            Get
                Return CType(Me("StoricoCultureV4X"),String)
            End Get
            Set
                Me("StoricoCultureV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV5X() As String
            Get
                Return CType(Me("StoricoCultureV5X"),String)
            End Get
            Set
                Me("StoricoCultureV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV6X() As String
            Get
                Return CType(Me("StoricoCultureV6X"),String)
            End Get
            Set
                Me("StoricoCultureV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StoricoCultureV7X() As String
            Get
                Return CType(Me("StoricoCultureV7X"),String)
            End Get
            Set
                Me("StoricoCultureV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV0X() As String
            Get
                Return CType(Me("CoopCultV0X"),String)
            End Get
            Set
                Me("CoopCultV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV1X() As String
            Get
                Return CType(Me("CoopCultV1X"),String)
            End Get
            Set
                Me("CoopCultV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV2X() As String
            Get
                Return CType(Me("CoopCultV2X"),String)
            End Get
            Set
                Me("CoopCultV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV3X() As String
            Get
                Return CType(Me("CoopCultV3X"),String)
            End Get
            Set
                Me("CoopCultV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV4X() As String
            Get
                Return CType(Me("CoopCultV4X"),String)
            End Get
            Set
                Me("CoopCultV4X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV5X() As String
            Get
                Return CType(Me("CoopCultV5X"),String)
            End Get
            Set
                Me("CoopCultV5X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV6X() As String
            Get
                Return CType(Me("CoopCultV6X"),String)
            End Get
            Set
                Me("CoopCultV6X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CoopCultV7X() As String
            Get
                Return CType(Me("CoopCultV7X"),String)
            End Get
            Set
                Me("CoopCultV7X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StellaCultVX() As String
            Get
                Return CType(Me("StellaCultVX"),String)
            End Get
            Set
                Me("StellaCultVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StelleCsepolteVX() As String
            Get
                Return CType(Me("StelleCsepolteVX"),String)
            End Get
            Set
                Me("StelleCsepolteVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv00X() As Single
            Get
                Return CType(Me("SommaBonusCiv00X"),Single)
            End Get
            Set
                Me("SommaBonusCiv00X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv01X() As Single
            Get
                Return CType(Me("SommaBonusCiv01X"),Single)
            End Get
            Set
                Me("SommaBonusCiv01X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv02X() As Single
            Get
                Return CType(Me("SommaBonusCiv02X"),Single)
            End Get
            Set
                Me("SommaBonusCiv02X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv03X() As Single
            Get
                Return CType(Me("SommaBonusCiv03X"),Single)
            End Get
            Set
                Me("SommaBonusCiv03X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv10X() As Single
            Get
                Return CType(Me("SommaBonusCiv10X"),Single)
            End Get
            Set
                Me("SommaBonusCiv10X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv11X() As Single
            Get
                Return CType(Me("SommaBonusCiv11X"),Single)
            End Get
            Set
                Me("SommaBonusCiv11X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv12X() As Single
            Get
                Return CType(Me("SommaBonusCiv12X"),Single)
            End Get
            Set
                Me("SommaBonusCiv12X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv13X() As Single
            Get
                Return CType(Me("SommaBonusCiv13X"),Single)
            End Get
            Set
                Me("SommaBonusCiv13X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv20X() As Single
            Get
                Return CType(Me("SommaBonusCiv20X"),Single)
            End Get
            Set
                Me("SommaBonusCiv20X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv21X() As Single
            Get
                Return CType(Me("SommaBonusCiv21X"),Single)
            End Get
            Set
                Me("SommaBonusCiv21X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv22X() As Single
            Get
                Return CType(Me("SommaBonusCiv22X"),Single)
            End Get
            Set
                Me("SommaBonusCiv22X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv23X() As Single
            Get
                Return CType(Me("SommaBonusCiv23X"),Single)
            End Get
            Set
                Me("SommaBonusCiv23X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv30X() As Single
            Get
                Return CType(Me("SommaBonusCiv30X"),Single)
            End Get
            Set
                Me("SommaBonusCiv30X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SommaBonusCiv31X() As Single
            Get
                Return CType(Me("SommaBonusCiv31X"),Single)
            End Get
            Set
                Me("SommaBonusCiv31X") = value
            End Set
        End Property
    End Class
End Namespace
