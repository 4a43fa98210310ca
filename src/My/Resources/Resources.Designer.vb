Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "15.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("ALPHA_CIELO_AZZURRO.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciataAperta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciataAperta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ambasciatore() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ambasciatore", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatoreArancio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatoreArancio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatoreAzzurro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatoreAzzurro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatoreBlu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatoreBlu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatoreGiallo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatoreGiallo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatoreRosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatoreRosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatriceAzzurra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatriceAzzurra", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatriceRosa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatriceRosa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatriceVerde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatriceVerde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AmbasciatriceViola() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AmbasciatriceViola", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AnticheMappeSte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnticheMappeSte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AstronaveDiplomatica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AstronaveDiplomatica", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AstronaveMu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AstronaveMu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AtmosferaDorata() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AtmosferaDorata", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AtmosferaRosa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AtmosferaRosa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cittasepolta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cittasepolta", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CittasepoltaP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CittasepoltaP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CoppaPremio12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CoppaPremio12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspBimboGrande() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspBimboGrande", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspBimboPiccolo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspBimboPiccolo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspDonnaGrande() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspDonnaGrande", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspDonnaPiccola() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspDonnaPiccola", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspUomoGrande2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspUomoGrande2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CspUomoPiccolo2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CspUomoPiccolo2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DesertoGiallo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DesertoGiallo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property DesertoRosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DesertoRosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Favolosia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Favolosia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Galassia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Galassia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GassosoAnelli() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GassosoAnelli", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Geolandia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Geolandia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Ghiaccio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ghiaccio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GiganteGassoso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GiganteGassoso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GrandeColoniaIS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GrandeColoniaIS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LeggiGalassia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LeggiGalassia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ManovraSpaziale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ManovraSpaziale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MareSalato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MareSalato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Metallifero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Metallifero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property MetanoLiquido() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MetanoLiquido", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to (Stream).
        '''</summary>
        Friend ReadOnly Property Musica1Cielo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Musica1Cielo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to (Stream).
        '''</summary>
        Friend ReadOnly Property Musica2Cielo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Musica2Cielo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to (Stream).
        '''</summary>
        Friend ReadOnly Property Musica3Cielo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Musica3Cielo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to (Stream).
        '''</summary>
        Friend ReadOnly Property Musica4Cielo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Musica4Cielo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.IO.UnmanagedMemoryStream similar to (Stream).
        '''</summary>
        Friend ReadOnly Property Musica5Cielo() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("Musica5Cielo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property NuovaColonia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NuovaColonia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PiccolaColoniaIP() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PiccolaColoniaIP", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PiccolaColoniaIS() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PiccolaColoniaIS", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Prosperia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Prosperia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RocciaGrigia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RocciaGrigia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RocciaSulfurea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RocciaSulfurea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property RocciaViola() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RocciaViola", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SatelliteGp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SatelliteGp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SfondoAlpha() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SfondoAlpha", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SfondodelFinale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SfondodelFinale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SfondoInterfa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SfondoInterfa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SfondoPremiazione() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SfondoPremiazione", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SmartProbe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SmartProbe", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sonda() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sonda", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpaceshipX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpaceshipX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Spazio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spazio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpazioConStelle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpazioConStelle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SpazioVuoto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SpazioVuoto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property StellaVuota() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StellaVuota", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Strutture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Strutture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property StruX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("StruX", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraformato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraformato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Atmosfera_Rosa() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Atmosfera_Rosa", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Deserto_Giallo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Deserto_Giallo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Deserto_Rosso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Deserto_Rosso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Mare_Salato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Mare_Salato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Metallifero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Metallifero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Roccia_Grigia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Roccia_Grigia", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Roccia_Sulfurea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Roccia_Sulfurea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Terraforming_Roccia_Viola() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Terraforming_Roccia_Viola", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property TrattatoGalattico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TrattatoGalattico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vulcanico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vulcanico", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ZaffiroBlu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ZaffiroBlu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
