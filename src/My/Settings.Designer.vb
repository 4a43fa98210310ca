Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SpNuovoSceltoX() As Boolean
            Get
                Return CType(Me("SpNuovoSceltoX"),Boolean)
            End Get
            Set
                Me("SpNuovoSceltoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SalvaUscitaX() As Boolean
            Get
                Return CType(Me("SalvaUscitaX"),Boolean)
            End Get
            Set
                Me("SalvaUscitaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GpVincitoreX() As Integer
            Get
                Return CType(Me("GpVincitoreX"),Integer)
            End Get
            Set
                Me("GpVincitoreX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property BonusVincitoreX() As Single
            Get
                Return CType(Me("BonusVincitoreX"),Single)
            End Get
            Set
                Me("BonusVincitoreX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IxVincitoreX() As Integer
            Get
                Return CType(Me("IxVincitoreX"),Integer)
            End Get
            Set
                Me("IxVincitoreX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property PuntiVincitoreX() As Integer
            Get
                Return CType(Me("PuntiVincitoreX"),Integer)
            End Get
            Set
                Me("PuntiVincitoreX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FineEnigmiX() As Boolean
            Get
                Return CType(Me("FineEnigmiX"),Boolean)
            End Get
            Set
                Me("FineEnigmiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property EnigmiOkX() As Boolean
            Get
                Return CType(Me("EnigmiOkX"),Boolean)
            End Get
            Set
                Me("EnigmiOkX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property StSepolta1X() As Integer
            Get
                Return CType(Me("StSepolta1X"),Integer)
            End Get
            Set
                Me("StSepolta1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property StSepolta2X() As Integer
            Get
                Return CType(Me("StSepolta2X"),Integer)
            End Get
            Set
                Me("StSepolta2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property VisDueCittaX() As Boolean
            Get
                Return CType(Me("VisDueCittaX"),Boolean)
            End Get
            Set
                Me("VisDueCittaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IndiziGX() As Integer
            Get
                Return CType(Me("IndiziGX"),Integer)
            End Get
            Set
                Me("IndiziGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MappaSX() As Boolean
            Get
                Return CType(Me("MappaSX"),Boolean)
            End Get
            Set
                Me("MappaSX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CulturaUltimaX() As Integer
            Get
                Return CType(Me("CulturaUltimaX"),Integer)
            End Get
            Set
                Me("CulturaUltimaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZaffiroDonatoX() As Boolean
            Get
                Return CType(Me("ZaffiroDonatoX"),Boolean)
            End Get
            Set
                Me("ZaffiroDonatoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ZaffiroSiX() As Boolean
            Get
                Return CType(Me("ZaffiroSiX"),Boolean)
            End Get
            Set
                Me("ZaffiroSiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RisolviEgX() As Boolean
            Get
                Return CType(Me("RisolviEgX"),Boolean)
            End Get
            Set
                Me("RisolviEgX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property IpotesiStellaX() As Integer
            Get
                Return CType(Me("IpotesiStellaX"),Integer)
            End Get
            Set
                Me("IpotesiStellaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ContaCittaX() As Integer
            Get
                Return CType(Me("ContaCittaX"),Integer)
            End Get
            Set
                Me("ContaCittaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DueCittaGX() As Boolean
            Get
                Return CType(Me("DueCittaGX"),Boolean)
            End Get
            Set
                Me("DueCittaGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GovMemGX() As Integer
            Get
                Return CType(Me("GovMemGX"),Integer)
            End Get
            Set
                Me("GovMemGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nCivPX() As Integer
            Get
                Return CType(Me("nCivPX"),Integer)
            End Get
            Set
                Me("nCivPX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property IndiceScambioX() As Integer
            Get
                Return CType(Me("IndiceScambioX"),Integer)
            End Get
            Set
                Me("IndiceScambioX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property StellaASveroX() As Boolean
            Get
                Return CType(Me("StellaASveroX"),Boolean)
            End Get
            Set
                Me("StellaASveroX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AttivaScambioISX() As Boolean
            Get
                Return CType(Me("AttivaScambioISX"),Boolean)
            End Get
            Set
                Me("AttivaScambioISX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MissioniArcheoGX() As Integer
            Get
                Return CType(Me("MissioniArcheoGX"),Integer)
            End Get
            Set
                Me("MissioniArcheoGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property RotteComGBX() As Integer
            Get
                Return CType(Me("RotteComGBX"),Integer)
            End Get
            Set
                Me("RotteComGBX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ArcheoAvv1X() As Boolean
            Get
                Return CType(Me("ArcheoAvv1X"),Boolean)
            End Get
            Set
                Me("ArcheoAvv1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DonoAzzurroX() As Integer
            Get
                Return CType(Me("DonoAzzurroX"),Integer)
            End Get
            Set
                Me("DonoAzzurroX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DoniChiestiX() As Integer
            Get
                Return CType(Me("DoniChiestiX"),Integer)
            End Get
            Set
                Me("DoniChiestiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DoniFattiX() As Integer
            Get
                Return CType(Me("DoniFattiX"),Integer)
            End Get
            Set
                Me("DoniFattiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TrattatoOkGX() As Boolean
            Get
                Return CType(Me("TrattatoOkGX"),Boolean)
            End Get
            Set
                Me("TrattatoOkGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MembroGX() As Boolean
            Get
                Return CType(Me("MembroGX"),Boolean)
            End Get
            Set
                Me("MembroGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nAccordiX() As Integer
            Get
                Return CType(Me("nAccordiX"),Integer)
            End Get
            Set
                Me("nAccordiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FggIntX() As Integer
            Get
                Return CType(Me("FggIntX"),Integer)
            End Get
            Set
                Me("FggIntX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FelicitaGlobaleGX() As Single
            Get
                Return CType(Me("FelicitaGlobaleGX"),Single)
            End Get
            Set
                Me("FelicitaGlobaleGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TotProgressiX() As Integer
            Get
                Return CType(Me("TotProgressiX"),Integer)
            End Get
            Set
                Me("TotProgressiX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property OriginStarX() As Integer
            Get
                Return CType(Me("OriginStarX"),Integer)
            End Get
            Set
                Me("OriginStarX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property dCompletaX() As Boolean
            Get
                Return CType(Me("dCompletaX"),Boolean)
            End Get
            Set
                Me("dCompletaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CliccatoX() As Boolean
            Get
                Return CType(Me("CliccatoX"),Boolean)
            End Get
            Set
                Me("CliccatoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property EsplorataVX() As String
            Get
                Return CType(Me("EsplorataVX"),String)
            End Get
            Set
                Me("EsplorataVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property GuadagnoCooperVX() As String
            Get
                Return CType(Me("GuadagnoCooperVX"),String)
            End Get
            Set
                Me("GuadagnoCooperVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StellaASVX() As String
            Get
                Return CType(Me("StellaASVX"),String)
            End Get
            Set
                Me("StellaASVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property StellaBSVX() As String
            Get
                Return CType(Me("StellaBSVX"),String)
            End Get
            Set
                Me("StellaBSVX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CreditoRicercaX() As Integer
            Get
                Return CType(Me("CreditoRicercaX"),Integer)
            End Get
            Set
                Me("CreditoRicercaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TurnoX() As Integer
            Get
                Return CType(Me("TurnoX"),Integer)
            End Get
            Set
                Me("TurnoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nTappeScoperteX() As Integer
            Get
                Return CType(Me("nTappeScoperteX"),Integer)
            End Get
            Set
                Me("nTappeScoperteX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property OpzioneAstronaveX() As Boolean
            Get
                Return CType(Me("OpzioneAstronaveX"),Boolean)
            End Get
            Set
                Me("OpzioneAstronaveX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ViaggioDecisoX() As Boolean
            Get
                Return CType(Me("ViaggioDecisoX"),Boolean)
            End Get
            Set
                Me("ViaggioDecisoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ViaggioOkX() As Boolean
            Get
                Return CType(Me("ViaggioOkX"),Boolean)
            End Get
            Set
                Me("ViaggioOkX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PrimoRepertoX() As Boolean
            Get
                Return CType(Me("PrimoRepertoX"),Boolean)
            End Get
            Set
                Me("PrimoRepertoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ChiamataX() As Boolean
            Get
                Return CType(Me("ChiamataX"),Boolean)
            End Get
            Set
                Me("ChiamataX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AvviaRicercaX() As Boolean
            Get
                Return CType(Me("AvviaRicercaX"),Boolean)
            End Get
            Set
                Me("AvviaRicercaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StellaX() As Integer
            Get
                Return CType(Me("StellaX"),Integer)
            End Get
            Set
                Me("StellaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property CoopScambiV0X() As Single
            Get
                Return CType(Me("CoopScambiV0X"),Single)
            End Get
            Set
                Me("CoopScambiV0X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StellaOrigineX() As Integer
            Get
                Return CType(Me("StellaOrigineX"),Integer)
            End Get
            Set
                Me("StellaOrigineX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property CancellaX() As Boolean
            Get
                Return CType(Me("CancellaX"),Boolean)
            End Get
            Set
                Me("CancellaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GruppoStellareX() As Integer
            Get
                Return CType(Me("GruppoStellareX"),Integer)
            End Get
            Set
                Me("GruppoStellareX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property Impostazione1X() As Integer
            Get
                Return CType(Me("Impostazione1X"),Integer)
            End Get
            Set
                Me("Impostazione1X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property ProgressoX() As Integer
            Get
                Return CType(Me("ProgressoX"),Integer)
            End Get
            Set
                Me("ProgressoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property nStruttureRicercaX() As Integer
            Get
                Return CType(Me("nStruttureRicercaX"),Integer)
            End Get
            Set
                Me("nStruttureRicercaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StFelicitaX() As Integer
            Get
                Return CType(Me("StFelicitaX"),Integer)
            End Get
            Set
                Me("StFelicitaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StEstrazioneX() As Integer
            Get
                Return CType(Me("StEstrazioneX"),Integer)
            End Get
            Set
                Me("StEstrazioneX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StAccumuloX() As Integer
            Get
                Return CType(Me("StAccumuloX"),Integer)
            End Get
            Set
                Me("StAccumuloX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property PopTotaleGX() As Integer
            Get
                Return CType(Me("PopTotaleGX"),Integer)
            End Get
            Set
                Me("PopTotaleGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property LivelloPropulsioneX() As Integer
            Get
                Return CType(Me("LivelloPropulsioneX"),Integer)
            End Get
            Set
                Me("LivelloPropulsioneX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property TurnoAvanzatoX() As Boolean
            Get
                Return CType(Me("TurnoAvanzatoX"),Boolean)
            End Get
            Set
                Me("TurnoAvanzatoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCentX() As Single
            Get
                Return CType(Me("MinCentX"),Single)
            End Get
            Set
                Me("MinCentX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property MinCent2X() As Single
            Get
                Return CType(Me("MinCent2X"),Single)
            End Get
            Set
                Me("MinCent2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property NumPlanetX() As Integer
            Get
                Return CType(Me("NumPlanetX"),Integer)
            End Get
            Set
                Me("NumPlanetX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FirstStarX() As Integer
            Get
                Return CType(Me("FirstStarX"),Integer)
            End Get
            Set
                Me("FirstStarX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property FirstStar2X() As Integer
            Get
                Return CType(Me("FirstStar2X"),Integer)
            End Get
            Set
                Me("FirstStar2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property SbSettoreGOX() As Integer
            Get
                Return CType(Me("SbSettoreGOX"),Integer)
            End Get
            Set
                Me("SbSettoreGOX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property StellaOrX() As Integer
            Get
                Return CType(Me("StellaOrX"),Integer)
            End Get
            Set
                Me("StellaOrX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GStellare2X() As Integer
            Get
                Return CType(Me("GStellare2X"),Integer)
            End Get
            Set
                Me("GStellare2X") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property MembriTrattatoX() As Integer
            Get
                Return CType(Me("MembriTrattatoX"),Integer)
            End Get
            Set
                Me("MembriTrattatoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property GovernoGX() As Integer
            Get
                Return CType(Me("GovernoGX"),Integer)
            End Get
            Set
                Me("GovernoGX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GiocoSalvatoX() As Boolean
            Get
                Return CType(Me("GiocoSalvatoX"),Boolean)
            End Get
            Set
                Me("GiocoSalvatoX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IngleseX() As Boolean
            Get
                Return CType(Me("IngleseX"),Boolean)
            End Get
            Set
                Me("IngleseX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property LivelloX() As Integer
            Get
                Return CType(Me("LivelloX"),Integer)
            End Get
            Set
                Me("LivelloX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property TipoVittoriaX() As Integer
            Get
                Return CType(Me("TipoVittoriaX"),Integer)
            End Get
            Set
                Me("TipoVittoriaX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property ColoreCulturaX() As Integer
            Get
                Return CType(Me("ColoreCulturaX"),Integer)
            End Get
            Set
                Me("ColoreCulturaX") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.ALPHA_CIELO_AZZURRO.My.MySettings
            Get
                Return Global.ALPHA_CIELO_AZZURRO.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
