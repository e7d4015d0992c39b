' Defines three XmlSerializer-bound data classes for an XML response in the producer namespace
' named on each type. detailandmed_v5_Vastus holds an array of detailandmed_v5_ettevotja. Each of
' those holds one detailandmed_v5_yldandmed along with further nested objects and arrays. Every
' property wraps a private field, and every setter stores the value and then raises
' PropertyChanged with that property's own name. The Order values fix the element sequence, array
' properties become a wrapper element holding item children, and companion ...Specified flags
' decide whether optional value-type elements appear at all. No member validates or cross-checks
' values; the classes only carry data between the XML and the rest of the program.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Carries the scalar values and nested arrays of one yldandmed element, with XmlSerializer reading
''' and writing its children in the sequence Order 0 through 46. Order is set on every serialized
''' member, so any new property must also get an Order value. Without one, XmlSerializer throws
''' InvalidOperationException when it builds a serializer for this type. The implicit public
''' parameterless constructor is what lets the serializer create instances while reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_yldandmed
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The value is held as text although the element is declared as xs:integer, so the digits pass
    ''' through without numeric conversion and callers must parse them before doing arithmetic.
    ''' Nothing here omits the element on output.
    ''' </summary>
    Private ettevotteregistri_nrField As String
    
    ''' <summary>
    ''' Until it is assigned, this holds Date.MinValue, and that default cannot be told apart from a
    ''' real value without checking esmaregistreerimise_kpvFieldSpecified.
    ''' </summary>
    Private esmaregistreerimise_kpvField As Date
    
    ''' <summary>
    ''' False means the date element is absent. The reader sets this to True only when it finds the
    ''' element, and the writer emits the date only while it is True.
    ''' </summary>
    Private esmaregistreerimise_kpvFieldSpecified As Boolean
    
    Private kustutamise_kpvField As Date
    
    Private kustutamise_kpvFieldSpecified As Boolean
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    Private piirkond_tekstina_pikkField As String
    
    Private tegutsebField As String
    
    Private tegutseb_tekstinaField As String
    
    ''' <summary>
    ''' Array fields start as Nothing, which means no wrapper element is written. An empty array
    ''' instead produces an empty wrapper, so the two are distinct on output.
    ''' </summary>
    Private mkr_reg_kpvField() As detailandmed_v5_mkrreg_kuupaev
    
    Private raamatupidamiskohustusedField() As detailandmed_v5_raamatupidamiskohustus
    
    Private ettevotja_tegevuse_aegField() As detailandmed_v5_teg_aeg
    
    Private evks_registreeritudField As Boolean
    
    Private evks_registreeritudFieldSpecified As Boolean
    
    Private evks_registreeritud_kande_kpvField As Date
    
    Private evks_registreeritud_kande_kpvFieldSpecified As Boolean
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_nrField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    ''' <summary>
    ''' A single nested object rather than an array; Nothing leaves the element out entirely.
    ''' </summary>
    Private sundlopetamineField As detailandmed_v5_sundlopetamine
    
    Private staatusedField() As detailandmed_v5_staatus
    
    Private valismaa_ariyhingField As detailandmed_v5_valismaa_ariyhing
    
    Private arinimedField() As detailandmed_v5_arinimi
    
    Private aadressidField() As detailandmed_v5_aadress
    
    Private kinnisasjadField() As detailandmed_v5_kinnisasi
    
    Private oiguslikud_vormidField() As detailandmed_v5_oiguslik_vorm
    
    Private oigusliku_vormi_alaliigidField() As detailandmed_v5_oigusliku_vormi_alaliik
    
    Private kapitalidField() As detailandmed_v5_kapital
    
    Private nimivaartuseta_aktsiadField() As detailandmed_v5_nimivaartusetaaktsia
    
    Private oigusjargsusedField() As detailandmed_v5_oigusjargsus
    
    Private seisundi_muutusedField() As detailandmed_v5_seisundi_muutus
    
    Private majandusaastadField() As detailandmed_v5_majandusaasta
    
    Private pohikirjadField() As detailandmed_v5_pohikiri
    
    Private kompromissi_tahtajadField() As detailandmed_v5_kompromissi_tahtaeg
    
    Private asutamise_ajadField() As detailandmed_v5_asutamise_aeg
    
    Private tegutsemise_tahtajadField() As detailandmed_v5_tegutsemise_tahtaeg
    
    Private esmanimetamise_ajadField() As detailandmed_v5_esmanimetamise_aeg
    
    Private valislepingudField() As detailandmed_v5_valisleping
    
    Private markused_kaardilField() As detailandmed_v5_markus_kaardil
    
    Private tegevusalad_kaardilField() As detailandmed_v5_tegevusala_kaardil
    
    Private eesmargid_kaardilField() As detailandmed_v5_eesmark_kaardil
    
    Private sidevahendidField() As detailandmed_v5_sidevahend
    
    Private teatatud_tegevusaladField() As detailandmed_v5_teatatud_tegevusala
    
    Private info_majandusaasta_aruannetestField() As detailandmed_v5_aruande_info
    
    ''' <summary>
    ''' This field has no Specified companion, so it has three states: True, False, or Nothing.
    ''' Nothing is written as an element marked xsi:nil because of IsNullable on the property.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Unlike asutatud_sissemakset_tegemataField, this nullable value is paired with a Specified
    ''' flag, so the element can be absent as well as nil.
    ''' </summary>
    Private on_raamatupidamiskohustuslaneField As System.Nullable(Of Boolean)
    
    Private on_raamatupidamiskohustuslaneFieldSpecified As Boolean
    
    ''' <summary>
    ''' The element is typed xs:integer but exposed as String. XmlSerializer writes whatever text is
    ''' stored here, so callers are responsible for storing digits only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ettevotteregistri_nr() As String
        Get
            Return Me.ettevotteregistri_nrField
        End Get
        Set
            Me.ettevotteregistri_nrField = value
            Me.RaisePropertyChanged("ettevotteregistri_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar part of the value. A value
    ''' holding 14:30 loses the time when written and reads back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esmaregistreerimise_kpv() As Date
        Get
            Return Me.esmaregistreerimise_kpvField
        End Get
        Set
            Me.esmaregistreerimise_kpvField = value
            Me.RaisePropertyChanged("esmaregistreerimise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer uses it by name to decide whether
    ''' esmaregistreerimise_kpv is written. Assigning the date does not set this flag, so callers
    ''' must set both, or the date is silently dropped on output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esmaregistreerimise_kpvSpecified() As Boolean
        Get
            Return Me.esmaregistreerimise_kpvFieldSpecified
        End Get
        Set
            Me.esmaregistreerimise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("esmaregistreerimise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The value read here is meaningful only when kustutamise_kpvSpecified is True. Otherwise it
    ''' is Date.MinValue, whether the element was missing or the object was newly created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property kustutamise_kpv() As Date
        Get
            Return Me.kustutamise_kpvField
        End Get
        Set
            Me.kustutamise_kpvField = value
            Me.RaisePropertyChanged("kustutamise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' This must be set to True alongside kustutamise_kpv for the date to be written. After
    ''' reading, it reports whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kustutamise_kpvSpecified() As Boolean
        Get
            Return Me.kustutamise_kpvFieldSpecified
        End Get
        Set
            Me.kustutamise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("kustutamise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing string omits the element, while an empty string writes an empty element. After
    ''' reading, the two cases stay distinguishable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property staatus_tekstina() As String
        Get
            Return Me.staatus_tekstinaField
        End Get
        Set
            Me.staatus_tekstinaField = value
            Me.RaisePropertyChanged("staatus_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' This is another xs:integer element held as text, with the same parsing burden on callers as
    ''' ettevotteregistri_nr.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property piirkond() As String
        Get
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property piirkond_tekstina() As String
        Get
            Return Me.piirkond_tekstinaField
        End Get
        Set
            Me.piirkond_tekstinaField = value
            Me.RaisePropertyChanged("piirkond_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property piirkond_tekstina_pikk() As String
        Get
            Return Me.piirkond_tekstina_pikkField
        End Get
        Set
            Me.piirkond_tekstina_pikkField = value
            Me.RaisePropertyChanged("piirkond_tekstina_pikk")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property tegutseb() As String
        Get
            Return Me.tegutsebField
        End Get
        Set
            Me.tegutsebField = value
            Me.RaisePropertyChanged("tegutseb")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property tegutseb_tekstina() As String
        Get
            Return Me.tegutseb_tekstinaField
        End Get
        Set
            Me.tegutseb_tekstinaField = value
            Me.RaisePropertyChanged("tegutseb_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a mkr_reg_kpv wrapper element with one item child per array entry. Because
    ''' IsNullable is False on the items, no entry is written as an xsi:nil item. Reading a missing
    ''' wrapper leaves Nothing, so callers must check for Nothing before iterating.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property mkr_reg_kpv() As detailandmed_v5_mkrreg_kuupaev()
        Get
            Return Me.mkr_reg_kpvField
        End Get
        Set
            Me.mkr_reg_kpvField = value
            Me.RaisePropertyChanged("mkr_reg_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' This follows the same wrapper-and-item layout as mkr_reg_kpv. The setter fires
    ''' PropertyChanged only when the whole array is replaced, not when an entry inside it changes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property raamatupidamiskohustused() As detailandmed_v5_raamatupidamiskohustus()
        Get
            Return Me.raamatupidamiskohustusedField
        End Get
        Set
            Me.raamatupidamiskohustusedField = value
            Me.RaisePropertyChanged("raamatupidamiskohustused")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 12 places this wrapper after raamatupidamiskohustused and before evks_registreeritud.
    ''' The reader expects that sequence, so reordering the Order values changes which documents it
    ''' accepts.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=12),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotja_tegevuse_aeg() As detailandmed_v5_teg_aeg()
        Get
            Return Me.ettevotja_tegevuse_aegField
        End Get
        Set
            Me.ettevotja_tegevuse_aegField = value
            Me.RaisePropertyChanged("ettevotja_tegevuse_aeg")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Boolean defaults to False, so a False here may mean either an explicit false or a
    ''' missing element. Only evks_registreeritudSpecified tells the two apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property evks_registreeritud() As Boolean
        Get
            Return Me.evks_registreeritudField
        End Get
        Set
            Me.evks_registreeritudField = value
            Me.RaisePropertyChanged("evks_registreeritud")
        End Set
    End Property
    
    ''' <summary>
    ''' This controls whether evks_registreeritud is written. Leaving it False omits the element
    ''' even when the Boolean is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property evks_registreeritudSpecified() As Boolean
        Get
            Return Me.evks_registreeritudFieldSpecified
        End Get
        Set
            Me.evks_registreeritudFieldSpecified = value
            Me.RaisePropertyChanged("evks_registreeritudSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other date elements, only the date part is written, and the value is meaningful
    ''' only when evks_registreeritud_kande_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property evks_registreeritud_kande_kpv() As Date
        Get
            Return Me.evks_registreeritud_kande_kpvField
        End Get
        Set
            Me.evks_registreeritud_kande_kpvField = value
            Me.RaisePropertyChanged("evks_registreeritud_kande_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is set by the reader when the element appears and must be set by callers before
    ''' writing. Without it, the date is skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property evks_registreeritud_kande_kpvSpecified() As Boolean
        Get
            Return Me.evks_registreeritud_kande_kpvFieldSpecified
        End Get
        Set
            Me.evks_registreeritud_kande_kpvFieldSpecified = value
            Me.RaisePropertyChanged("evks_registreeritud_kande_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property
    
    ''' <summary>
    ''' This is numeric text under xs:integer, separate from the text form in
    ''' oiguslik_vorm_tekstina. No code here keeps the two consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=16)>  _
    Public Property oiguslik_vorm_nr() As String
        Get
            Return Me.oiguslik_vorm_nrField
        End Get
        Set
            Me.oiguslik_vorm_nrField = value
            Me.RaisePropertyChanged("oiguslik_vorm_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property oigusliku_vormi_alaliik() As String
        Get
            Return Me.oigusliku_vormi_alaliikField
        End Get
        Set
            Me.oigusliku_vormi_alaliikField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property oigusliku_vormi_alaliik_tekstina() As String
        Get
            Return Me.oigusliku_vormi_alaliik_tekstinaField
        End Get
        Set
            Me.oigusliku_vormi_alaliik_tekstinaField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Replacing this object raises PropertyChanged here. Changes made inside the nested object
    ''' raise events only on that object, so observers must subscribe to it separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property sundlopetamine() As detailandmed_v5_sundlopetamine
        Get
            Return Me.sundlopetamineField
        End Get
        Set
            Me.sundlopetamineField = value
            Me.RaisePropertyChanged("sundlopetamine")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this array raises one notification for the whole array. Edits made in place through
    ''' the returned array reference raise none, because the getter hands out the stored array
    ''' itself.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=21),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property staatused() As detailandmed_v5_staatus()
        Get
            Return Me.staatusedField
        End Get
        Set
            Me.staatusedField = value
            Me.RaisePropertyChanged("staatused")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing omits this element; an assigned instance is written as a single element at Order 22,
    ''' not wrapped in item children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property valismaa_ariyhing() As detailandmed_v5_valismaa_ariyhing
        Get
            Return Me.valismaa_ariyhingField
        End Get
        Set
            Me.valismaa_ariyhingField = value
            Me.RaisePropertyChanged("valismaa_ariyhing")
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper is named arinimed, and each entry appears as an item child. An array entry that
    ''' is Nothing is not written as a nil item.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=23),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property arinimed() As detailandmed_v5_arinimi()
        Get
            Return Me.arinimedField
        End Get
        Set
            Me.arinimedField = value
            Me.RaisePropertyChanged("arinimed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=24),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property aadressid() As detailandmed_v5_aadress()
        Get
            Return Me.aadressidField
        End Get
        Set
            Me.aadressidField = value
            Me.RaisePropertyChanged("aadressid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=25),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kinnisasjad() As detailandmed_v5_kinnisasi()
        Get
            Return Me.kinnisasjadField
        End Get
        Set
            Me.kinnisasjadField = value
            Me.RaisePropertyChanged("kinnisasjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=26),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oiguslikud_vormid() As detailandmed_v5_oiguslik_vorm()
        Get
            Return Me.oiguslikud_vormidField
        End Get
        Set
            Me.oiguslikud_vormidField = value
            Me.RaisePropertyChanged("oiguslikud_vormid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=27),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusliku_vormi_alaliigid() As detailandmed_v5_oigusliku_vormi_alaliik()
        Get
            Return Me.oigusliku_vormi_alaliigidField
        End Get
        Set
            Me.oigusliku_vormi_alaliigidField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliigid")
        End Set
    End Property
    
    ''' <summary>
    ''' The layout matches the other arrays. Each array property is independent, and nothing here
    ''' links entries across kapitalid, nimivaartuseta_aktsiad or oigusjargsused.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=28),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kapitalid() As detailandmed_v5_kapital()
        Get
            Return Me.kapitalidField
        End Get
        Set
            Me.kapitalidField = value
            Me.RaisePropertyChanged("kapitalid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=29),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property nimivaartuseta_aktsiad() As detailandmed_v5_nimivaartusetaaktsia()
        Get
            Return Me.nimivaartuseta_aktsiadField
        End Get
        Set
            Me.nimivaartuseta_aktsiadField = value
            Me.RaisePropertyChanged("nimivaartuseta_aktsiad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=30),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusjargsused() As detailandmed_v5_oigusjargsus()
        Get
            Return Me.oigusjargsusedField
        End Get
        Set
            Me.oigusjargsusedField = value
            Me.RaisePropertyChanged("oigusjargsused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=31),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property seisundi_muutused() As detailandmed_v5_seisundi_muutus()
        Get
            Return Me.seisundi_muutusedField
        End Get
        Set
            Me.seisundi_muutusedField = value
            Me.RaisePropertyChanged("seisundi_muutused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=32),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property majandusaastad() As detailandmed_v5_majandusaasta()
        Get
            Return Me.majandusaastadField
        End Get
        Set
            Me.majandusaastadField = value
            Me.RaisePropertyChanged("majandusaastad")
        End Set
    End Property
    
    ''' <summary>
    ''' Entries keep the order they had in the XML on reading and are written back in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=33),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pohikirjad() As detailandmed_v5_pohikiri()
        Get
            Return Me.pohikirjadField
        End Get
        Set
            Me.pohikirjadField = value
            Me.RaisePropertyChanged("pohikirjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=34),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kompromissi_tahtajad() As detailandmed_v5_kompromissi_tahtaeg()
        Get
            Return Me.kompromissi_tahtajadField
        End Get
        Set
            Me.kompromissi_tahtajadField = value
            Me.RaisePropertyChanged("kompromissi_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=35),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property asutamise_ajad() As detailandmed_v5_asutamise_aeg()
        Get
            Return Me.asutamise_ajadField
        End Get
        Set
            Me.asutamise_ajadField = value
            Me.RaisePropertyChanged("asutamise_ajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=36),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegutsemise_tahtajad() As detailandmed_v5_tegutsemise_tahtaeg()
        Get
            Return Me.tegutsemise_tahtajadField
        End Get
        Set
            Me.tegutsemise_tahtajadField = value
            Me.RaisePropertyChanged("tegutsemise_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=37),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esmanimetamise_ajad() As detailandmed_v5_esmanimetamise_aeg()
        Get
            Return Me.esmanimetamise_ajadField
        End Get
        Set
            Me.esmanimetamise_ajadField = value
            Me.RaisePropertyChanged("esmanimetamise_ajad")
        End Set
    End Property
    
    ''' <summary>
    ''' Arrays from Order 38 to 44 follow the same pattern, and each must keep a distinct Order
    ''' value for the sequence to stay valid.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=38),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property valislepingud() As detailandmed_v5_valisleping()
        Get
            Return Me.valislepingudField
        End Get
        Set
            Me.valislepingudField = value
            Me.RaisePropertyChanged("valislepingud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=39),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property markused_kaardil() As detailandmed_v5_markus_kaardil()
        Get
            Return Me.markused_kaardilField
        End Get
        Set
            Me.markused_kaardilField = value
            Me.RaisePropertyChanged("markused_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=40),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegevusalad_kaardil() As detailandmed_v5_tegevusala_kaardil()
        Get
            Return Me.tegevusalad_kaardilField
        End Get
        Set
            Me.tegevusalad_kaardilField = value
            Me.RaisePropertyChanged("tegevusalad_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=41),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property eesmargid_kaardil() As detailandmed_v5_eesmark_kaardil()
        Get
            Return Me.eesmargid_kaardilField
        End Get
        Set
            Me.eesmargid_kaardilField = value
            Me.RaisePropertyChanged("eesmargid_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=42),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property sidevahendid() As detailandmed_v5_sidevahend()
        Get
            Return Me.sidevahendidField
        End Get
        Set
            Me.sidevahendidField = value
            Me.RaisePropertyChanged("sidevahendid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=43),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property teatatud_tegevusalad() As detailandmed_v5_teatatud_tegevusala()
        Get
            Return Me.teatatud_tegevusaladField
        End Get
        Set
            Me.teatatud_tegevusaladField = value
            Me.RaisePropertyChanged("teatatud_tegevusalad")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last array in the sequence, followed only by the two nullable Boolean elements
    ''' at Order 45 and 46.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=44),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property info_majandusaasta_aruannetest() As detailandmed_v5_aruande_info()
        Get
            Return Me.info_majandusaasta_aruannetestField
        End Get
        Set
            Me.info_majandusaasta_aruannetestField = value
            Me.RaisePropertyChanged("info_majandusaasta_aruannetest")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable True and no Specified flag, this element is always written: Nothing produces
    ''' an element carrying xsi:nil="true", and True or False produces its value. On reading, a nil
    ''' element yields Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=45)>  _
    Public Property asutatud_sissemakset_tegemata() As System.Nullable(Of Boolean)
        Get
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
        End Set
    End Property
    
    ''' <summary>
    ''' Four outcomes are possible. Specified False omits the element; Specified True with Nothing
    ''' writes xsi:nil; Specified True with True or False writes that value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=46)>  _
    Public Property on_raamatupidamiskohustuslane() As System.Nullable(Of Boolean)
        Get
            Return Me.on_raamatupidamiskohustuslaneField
        End Get
        Set
            Me.on_raamatupidamiskohustuslaneField = value
            Me.RaisePropertyChanged("on_raamatupidamiskohustuslane")
        End Set
    End Property
    
    ''' <summary>
    ''' When it is False, on_raamatupidamiskohustuslane is left out even if it holds a value. The
    ''' reader sets this flag only when the element is present, including a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property on_raamatupidamiskohustuslaneSpecified() As Boolean
        Get
            Return Me.on_raamatupidamiskohustuslaneFieldSpecified
        End Get
        Set
            Me.on_raamatupidamiskohustuslaneFieldSpecified = value
            Me.RaisePropertyChanged("on_raamatupidamiskohustuslaneSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive this instance as sender and the property name in the event args.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when there are no handlers, so setters are cheap on unobserved
    ''' instances. Each name passed in is a string literal matching its property, so renaming a
    ''' property without updating its literal breaks bindings that listen for that name. There is no
    ''' equality check, so assigning the same value again still raises the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries one item of detailandmed_v5_Vastus.ettevotjad: identifying values at Order 0 to 3, the
''' yldandmed and isikuandmed objects, then four item arrays. It follows the same Order,
''' Nothing-means-omitted and notification rules as detailandmed_v5_yldandmed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_ettevotja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both ariregistri_kood and ettevotja_id are xs:integer elements held as text, so comparisons
    ''' between them are string comparisons under Option Compare Text unless the caller parses them.
    ''' </summary>
    Private ariregistri_koodField As String
    
    Private ettevotja_idField As String
    
    Private nimiField As String
    
    Private kmkr_numberField As String
    
    ''' <summary>
    ''' This holds the detailandmed_v5_yldandmed instance, with its flags and arrays, for this
    ''' entry. It is Nothing when the element was absent on reading.
    ''' </summary>
    Private yldandmedField As detailandmed_v5_yldandmed
    
    Private isikuandmedField As detailandmed_v5_isikuandmed
    
    Private kommertspandiandmedField() As detailandmed_v5_kommertspant
    
    Private menetluses_avaldusedField() As detailandmed_v5_dokument
    
    Private maarusedField() As detailandmed_v5_maarus
    
    Private registrikaardidField() As detailandmed_v5_registrikaart
    
    ''' <summary>
    ''' Order 0 makes this the first child element, and the reader expects it before ettevotja_id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    ''' <summary>
    ''' This is plain text with no DataType. Nothing omits the element, and an empty string writes
    ''' an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kmkr_number() As String
        Get
            Return Me.kmkr_numberField
        End Get
        Set
            Me.kmkr_numberField = value
            Me.RaisePropertyChanged("kmkr_number")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new yldandmed raises only "yldandmed" here. Handlers attached to the old
    ''' instance stay on it and see no further changes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property yldandmed() As detailandmed_v5_yldandmed
        Get
            Return Me.yldandmedField
        End Get
        Set
            Me.yldandmedField = value
            Me.RaisePropertyChanged("yldandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing leaves the isikuandmed element out. Otherwise the object is written as a single
    ''' nested element at Order 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isikuandmed() As detailandmed_v5_isikuandmed
        Get
            Return Me.isikuandmedField
        End Get
        Set
            Me.isikuandmedField = value
            Me.RaisePropertyChanged("isikuandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' This is written as a kommertspandiandmed wrapper with item children. Nothing omits the
    ''' wrapper, while an empty array writes an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kommertspandiandmed() As detailandmed_v5_kommertspant()
        Get
            Return Me.kommertspandiandmedField
        End Get
        Set
            Me.kommertspandiandmedField = value
            Me.RaisePropertyChanged("kommertspandiandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property menetluses_avaldused() As detailandmed_v5_dokument()
        Get
            Return Me.menetluses_avaldusedField
        End Get
        Set
            Me.menetluses_avaldusedField = value
            Me.RaisePropertyChanged("menetluses_avaldused")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter notifies only on replacement of the whole array, like every other array property
    ''' in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maarused() As detailandmed_v5_maarus()
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last child at Order 9. A new member added after it needs Order 10 or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property registrikaardid() As detailandmed_v5_registrikaart()
        Get
            Return Me.registrikaardidField
        End Get
        Set
            Me.registrikaardidField = value
            Me.RaisePropertyChanged("registrikaardid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This behaves like the helper in detailandmed_v5_yldandmed: it does nothing without handlers,
    ''' names are string literals, and it fires on every assignment.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The outermost type in this file. It pairs an array of detailandmed_v5_ettevotja with a count
''' element, and the caller reaches each entry's yldandmed through ettevotjad.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_Vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This starts as Nothing. Through IsNullable on the property, Nothing is written as a nil
    ''' wrapper rather than being left out.
    ''' </summary>
    Private ettevotjadField() As detailandmed_v5_ettevotja
    
    Private leitud_ettevotjate_arvField As String
    
    ''' <summary>
    ''' IsNullable True on the array changes the Nothing case: the ettevotjad wrapper is still
    ''' written, marked xsi:nil="true". An empty array writes an empty wrapper instead, so readers
    ''' can tell no array from an array with no entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As detailandmed_v5_ettevotja()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    ''' <summary>
    ''' This is count text under xs:integer. No code here ties it to the length of ettevotjad, so
    ''' callers must not assume the two match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As String
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class routes through here with its own property name, so observers of
    ''' this object see ettevotjad and leitud_ettevotjate_arv changes but not changes inside the
    ''' entries.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
