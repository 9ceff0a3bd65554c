Option Strict On
Option Explicit On
Imports System


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "18.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Calcoli_giurassici.Resources", GetType(Resources).Assembly)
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
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property applauso1() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("applauso1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property archaeopterix1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("archaeopterix1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property Archi_ko1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Archi_ko1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property Archi_ok1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Archi_ok1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property boxcalcolo_div() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boxcalcolo_div", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property boxcalcolo_meno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boxcalcolo_meno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property boxcalcolo_per() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boxcalcolo_per", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property boxcalcolo_piu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("boxcalcolo_piu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property brachiosauro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("brachiosauro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property bronto_ok2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bronto_ok2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property ceratosaurus_cerato() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ceratosaurus-cerato", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property conferma() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("conferma", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property cornice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cornice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Byte[].
        '''</summary>
        Friend ReadOnly Property dino_dinosaur_icon_153295() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("dino_dinosaur_icon_153295", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property diplodoco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diplodoco", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property era_periodi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("era_periodi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Byte[].
        '''</summary>
        Friend ReadOnly Property icon_dinosauro() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("icon-dinosauro", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property ittiosauro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ittiosauro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property mascotte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mascotte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property meteorite() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("meteorite", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property mosasauro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mosasauro", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property mozart_serenata() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("mozart_serenata", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property NO() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("NO", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property pangea() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pangea", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property plesio_ko2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plesio_ko2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property plesio_ok2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plesio_ok2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property plesiosauro1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("plesiosauro1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property pteranodonte() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pteranodonte", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property pteroanim() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pteroanim", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property pteroanim3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pteroanim3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property pterodattilo1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pterodattilo1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_acquatici() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_acquatici", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_aereo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_aereo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_carivori() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_carivori", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_crociera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_crociera", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_erbivori() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_erbivori", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_indice() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_indice", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_insalatona() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_insalatona", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_pollo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_pollo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_volanti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_volanti", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSaddizione_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSaddizione_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSaddizione_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSaddizione_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSaddizione_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSaddizione_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSaddizione_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSaddizione_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSdivisione_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSdivisione_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSdivisione_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSdivisione_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSdivisione_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSdivisione_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSdivisione_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSdivisione_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSmoltiplicazione_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSmoltiplicazione_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSmoltiplicazione_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSmoltiplicazione_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSmoltiplicazione_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSmoltiplicazione_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSmoltiplicazione_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSmoltiplicazione_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSmoltiplicazione_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSmoltiplicazione_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSsottrazione_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSsottrazione_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSsottrazione_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSsottrazione_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSsottrazione_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSsottrazione_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property SOSsottrazione_40() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SOSsottrazione_40", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property Spinosauro1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spinosauro1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property stego() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stego", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property stego_ko2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stego_ko2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property stegosaurus_steg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stegosaurus-steg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property t_rex_anim2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("t-rex_anim2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property TedRex2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TedRex2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property titolo_calcoli_giurassici() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("titolo_calcoli_giurassici", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property TomRex2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TomRex2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property TRex() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TRex", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property triceratopo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("triceratopo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo Bitmap.
        '''</summary>
        Friend ReadOnly Property velociraptor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("velociraptor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property vivaldi_autunno() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("vivaldi_autunno", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property vivaldi_estate() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("vivaldi_estate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.IO.UnmanagedMemoryStream.
        '''</summary>
        Friend ReadOnly Property vivaldi_primavera() As System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("vivaldi_primavera", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
