Namespace My
    
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti42X() As String
            Get
                Return CType(Me("MappaDeiPianeti42X"),String)
            End Get
            Set
                Me("MappaDeiPianeti42X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti43X() As String
            Get
                Return CType(Me("MappaDeiPianeti43X"),String)
            End Get
            Set
                Me("MappaDeiPianeti43X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti44X() As String
            Get
                Return CType(Me("MappaDeiPianeti44X"),String)
            End Get
            Set
                Me("MappaDeiPianeti44X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti45X() As String
            Get
                Return CType(Me("MappaDeiPianeti45X"),String)
            End Get
            Set
                Me("MappaDeiPianeti45X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti46X() As String
            Get
                Return CType(Me("MappaDeiPianeti46X"),String)
            End Get
            Set
                Me("MappaDeiPianeti46X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti47X() As String
            Get
                Return CType(Me("MappaDeiPianeti47X"),String)
            End Get
            Set
                Me("MappaDeiPianeti47X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti48X() As String
            Get
                Return CType(Me("MappaDeiPianeti48X"),String)
            End Get
            Set
                Me("MappaDeiPianeti48X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti49X() As String
            Get
                Return CType(Me("MappaDeiPianeti49X"),String)
            End Get
            Set
                Me("MappaDeiPianeti49X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti50X() As String
            Get
                Return CType(Me("MappaDeiPianeti50X"),String)
            End Get
            Set
                Me("MappaDeiPianeti50X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti51X() As String
            Get
                Return CType(Me("MappaDeiPianeti51X"),String)
            End Get
            Set
                Me("MappaDeiPianeti51X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti52X() As String
            Get
                Return CType(Me("MappaDeiPianeti52X"),String)
            End Get
            Set
                Me("MappaDeiPianeti52X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti53X() As String
            Get
                Return CType(Me("MappaDeiPianeti53X"),String)
            End Get
            Set
                Me("MappaDeiPianeti53X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti54X() As String
            Get
                Return CType(Me("MappaDeiPianeti54X"),String)
            End Get
            Set
                Me("MappaDeiPianeti54X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti55X() As String
            Get
                Return CType(Me("MappaDeiPianeti55X"),String)
            End Get
            Set
                Me("MappaDeiPianeti55X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti56X() As String
            Get
                Return CType(Me("MappaDeiPianeti56X"),String)
            End Get
            Set
                Me("MappaDeiPianeti56X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti57X() As String
            Get
                Return CType(Me("MappaDeiPianeti57X"),String)
            End Get
            Set
                Me("MappaDeiPianeti57X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti58X() As String
            Get
                Return CType(Me("MappaDeiPianeti58X"),String)
            End Get
            Set
                Me("MappaDeiPianeti58X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti59X() As String
            Get
                Return CType(Me("MappaDeiPianeti59X"),String)
            End Get
            Set
                Me("MappaDeiPianeti59X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti60X() As String
            Get
                Return CType(Me("MappaDeiPianeti60X"),String)
            End Get
            Set
                Me("MappaDeiPianeti60X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti61X() As String
            Get
                Return CType(Me("MappaDeiPianeti61X"),String)
            End Get
            Set
                Me("MappaDeiPianeti61X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti62X() As String
            Get
                Return CType(Me("MappaDeiPianeti62X"),String)
            End Get
            Set
                Me("MappaDeiPianeti62X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti63X() As String
            Get
                Return CType(Me("MappaDeiPianeti63X"),String)
            End Get
            Set
                Me("MappaDeiPianeti63X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti64X() As String
            Get
                Return CType(Me("MappaDeiPianeti64X"),String)
            End Get
            Set
                Me("MappaDeiPianeti64X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti65X() As String
            Get
                Return CType(Me("MappaDeiPianeti65X"),String)
            End Get
            Set
                Me("MappaDeiPianeti65X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti66X() As String
            Get
                Return CType(Me("MappaDeiPianeti66X"),String)
            End Get
            Set
                Me("MappaDeiPianeti66X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti67X() As String
            Get
                Return CType(Me("MappaDeiPianeti67X"),String)
            End Get
            Set
                Me("MappaDeiPianeti67X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti68X() As String
            Get
                Return CType(Me("MappaDeiPianeti68X"),String)
            End Get
            Set
                Me("MappaDeiPianeti68X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti69X() As String
            Get
                Return CType(Me("MappaDeiPianeti69X"),String)
            End Get
            Set
                Me("MappaDeiPianeti69X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti70X() As String
            Get
                Return CType(Me("MappaDeiPianeti70X"),String)
            End Get
            Set
                Me("MappaDeiPianeti70X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti71X() As String
            Get
                Return CType(Me("MappaDeiPianeti71X"),String)
            End Get
            Set
                Me("MappaDeiPianeti71X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti72X() As String
            Get
                Return CType(Me("MappaDeiPianeti72X"),String)
            End Get
            Set
                Me("MappaDeiPianeti72X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti73X() As String
            Get
                Return CType(Me("MappaDeiPianeti73X"),String)
            End Get
            Set
                Me("MappaDeiPianeti73X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti74X() As String
            Get
                Return CType(Me("MappaDeiPianeti74X"),String)
            End Get
            Set
                Me("MappaDeiPianeti74X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti75X() As String
            Get
                Return CType(Me("MappaDeiPianeti75X"),String)
            End Get
            Set
                Me("MappaDeiPianeti75X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti76X() As String
            Get
                Return CType(Me("MappaDeiPianeti76X"),String)
            End Get
            Set
                Me("MappaDeiPianeti76X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti77X() As String
            Get
                Return CType(Me("MappaDeiPianeti77X"),String)
            End Get
            Set
                Me("MappaDeiPianeti77X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti78X() As String
            Get
                Return CType(Me("MappaDeiPianeti78X"),String)
            End Get
            Set
                Me("MappaDeiPianeti78X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MappaDeiPianeti79X() As String
            Get
                Return CType(Me("MappaDeiPianeti79X"),String)
            End Get
            Set
                Me("MappaDeiPianeti79X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FirstStar3X() As Integer
            Get
                Return CType(Me("FirstStar3X"),Integer)
            End Get
            Set
                Me("FirstStar3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ContaFineRcrX() As Integer
            Get
                Return CType(Me("ContaFineRcrX"),Integer)
            End Get
            Set
                Me("ContaFineRcrX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property AccordiGiocX() As Integer
            Get
                Return CType(Me("AccordiGiocX"),Integer)
            End Get
            Set
                Me("AccordiGiocX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FedExtraGX() As Boolean
            Get
                Return CType(Me("FedExtraGX"),Boolean)
            End Get
            Set
                Me("FedExtraGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FedExtraCX() As Boolean
            Get
                Return CType(Me("FedExtraCX"),Boolean)
            End Get
            Set
                Me("FedExtraCX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UniExtraGX() As Boolean
            Get
                Return CType(Me("UniExtraGX"),Boolean)
            End Get
            Set
                Me("UniExtraGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UniExtraCX() As Boolean
            Get
                Return CType(Me("UniExtraCX"),Boolean)
            End Get
            Set
                Me("UniExtraCX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TreatyOkX() As Boolean
            Get
                Return CType(Me("TreatyOkX"),Boolean)
            End Get
            Set
                Me("TreatyOkX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CauseInaxX() As Boolean
            Get
                Return CType(Me("CauseInaxX"),Boolean)
            End Get
            Set
                Me("CauseInaxX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property GruppoPremioX() As Integer
            Get
                Return CType(Me("GruppoPremioX"),Integer)
            End Get
            Set
                Me("GruppoPremioX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VisibilitaStelleV0X() As String
            Get
                Return CType(Me("VisibilitaStelleV0X"),String)
            End Get
            Set
                Me("VisibilitaStelleV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property VisibilitaStelleV1X() As String
            Get
                Return CType(Me("VisibilitaStelleV1X"),String)
            End Get
            Set
                Me("VisibilitaStelleV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CooperazioniVX() As String
            Get
                Return CType(Me("CooperazioniVX"),String)
            End Get
            Set
                Me("CooperazioniVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OpzioniCulturaVX() As String
            Get
                Return CType(Me("OpzioniCulturaVX"),String)
            End Get
            Set
                Me("OpzioniCulturaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OpzioniScienzaVX() As String
            Get
                Return CType(Me("OpzioniScienzaVX"),String)
            End Get
            Set
                Me("OpzioniScienzaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OpzioniTecnologiaVX() As String
            Get
                Return CType(Me("OpzioniTecnologiaVX"),String)
            End Get
            Set
                Me("OpzioniTecnologiaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OttoCultureV0X() As String
            Get
                Return CType(Me("OttoCultureV0X"),String)
            End Get
            Set
                Me("OttoCultureV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OttoCultureV1X() As String
            Get
                Return CType(Me("OttoCultureV1X"),String)
            End Get
            Set
                Me("OttoCultureV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property OttoCultureV2X() As String
            Get
                Return CType(Me("OttoCultureV2X"),String)
            End Get
            Set
                Me("OttoCultureV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property SpazioportoExtraVX() As String
            Get
                Return CType(Me("SpazioportoExtraVX"),String)
            End Get
            Set
                Me("SpazioportoExtraVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CulturaFedUniX() As Integer
            Get
                Return CType(Me("CulturaFedUniX"),Integer)
            End Get
            Set
                Me("CulturaFedUniX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AccreditoFedUniX() As Boolean
            Get
                Return CType(Me("AccreditoFedUniX"),Boolean)
            End Get
            Set
                Me("AccreditoFedUniX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property CivMobIxVX() As String
            Get
                Return CType(Me("CivMobIxVX"),String)
            End Get
            Set
                Me("CivMobIxVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000""")>  _
        Public Property DirittiEnigmaVX() As String
            Get
                Return CType(Me("DirittiEnigmaVX"),String)
            End Get
            Set
                Me("DirittiEnigmaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000""")>  _
        Public Property DirittiEspVX() As String
            Get
                Return CType(Me("DirittiEspVX"),String)
            End Get
            Set
                Me("DirittiEspVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000""")>  _
        Public Property RicevutoVX() As String
            Get
                Return CType(Me("RicevutoVX"),String)
            End Get
            Set
                Me("RicevutoVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000""")>  _
        Public Property EnigmaRisoltoVX() As String
            Get
                Return CType(Me("EnigmaRisoltoVX"),String)
            End Get
            Set
                Me("EnigmaRisoltoVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000""")>  _
        Public Property IndiziBulVX() As String
            Get
                Return CType(Me("IndiziBulVX"),String)
            End Get
            Set
                Me("IndiziBulVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000000000""")>  _
        Public Property OpzioneCambioSpVX() As String
            Get
                Return CType(Me("OpzioneCambioSpVX"),String)
            End Get
            Set
                Me("OpzioneCambioSpVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbasciateVX() As String
            Get
                Return CType(Me("AmbasciateVX"),String)
            End Get
            Set
                Me("AmbasciateVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AvviaRVX() As String
            Get
                Return CType(Me("AvviaRVX"),String)
            End Get
            Set
                Me("AvviaRVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property ProgressoSpVX() As String
            Get
                Return CType(Me("ProgressoSpVX"),String)
            End Get
            Set
                Me("ProgressoSpVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property BonusEnergiaVX() As String
            Get
                Return CType(Me("BonusEnergiaVX"),String)
            End Get
            Set
                Me("BonusEnergiaVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""000""")>  _
        Public Property IndiziCtVX() As String
            Get
                Return CType(Me("IndiziCtVX"),String)
            End Get
            Set
                Me("IndiziCtVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV0X() As String
            Get
                Return CType(Me("AmbCultureV0X"),String)
            End Get
            Set
                Me("AmbCultureV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV1X() As String
            Get
                Return CType(Me("AmbCultureV1X"),String)
            End Get
            Set
                Me("AmbCultureV1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV2X() As String
            Get
                Return CType(Me("AmbCultureV2X"),String)
            End Get
            Set
                Me("AmbCultureV2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV3X() As String
            Get
                Return CType(Me("AmbCultureV3X"),String)
            End Get
            Set
                Me("AmbCultureV3X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("""00000000""")>  _
        Public Property AmbCultureV4X() As String
            Get
                Return CType(Me("AmbCultureV4X"),String)
            End Get
            Set
                Me("AmbCultureV4X") = value
            End Set
        End Property
    End Class
End Namespace
