' Defines two XML data classes that XmlSerializer maps to and from elements of one XML namespace.
' Each public property is an element written in a fixed sequence. Each optional date or decimal
' element is paired with a Boolean flag that decides whether it appears. Neither class holds logic
' beyond storing values: every setter stores its value and then raises PropertyChanged with the
' property's name, so observers see each change. The two classes share no state, though both
' repeat the same address element names. A caller sets values and flags before serializing, and
' reads the flags before trusting date or decimal values after deserializing.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' The attributes tie the class to the XML schema type of the same name in the producer namespace,
''' so XmlSerializer reads and writes it under that namespace. DebuggerStepThrough makes the
''' debugger step over these members, so breakpoints inside them are not hit during step-in.
''' Serializable also allows binary serialization of the fields. The class has 38 elements numbered
''' Order 0 through 37 and seven flag properties, each flag paired with a Date or Decimal element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kaardivaline_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the text of an xs:integer element, which lets values of any length pass through
    ''' without a numeric overflow at this layer.
    ''' </summary>
    Private kirje_idField As String
    
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    ''' <summary>
    ''' Date fields default to Date.MinValue when never set, so the value alone cannot show whether
    ''' the element was present; the matching Specified field carries that.
    ''' </summary>
    Private synniaegField As Date
    
    ''' <summary>
    ''' False by default, so a newly built object omits the birth date element even if synniaegField
    ''' was assigned, until the flag is also set to True.
    ''' </summary>
    Private synniaegFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_tanav_maja_korterField As String
    
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, which is indistinguishable from a real zero share;
    ''' osaluse_protsentFieldSpecified records whether the element exists.
    ''' </summary>
    Private osaluse_protsentField As Decimal
    
    Private osaluse_protsentFieldSpecified As Boolean
    
    Private osaluse_suurusField As Decimal
    
    Private osaluse_suurusFieldSpecified As Boolean
    
    Private osaluse_valuutaField As String
    
    Private osaluse_valuuta_tekstinaField As String
    
    Private osaluse_omandiliikField As String
    
    Private osaluse_omandiliik_tekstinaField As String
    
    Private osaluse_murdosa_lugejaField As String
    
    Private osaluse_murdosa_nimetajaField As String
    
    Private volituste_loppemise_kpvField As Date
    
    Private volituste_loppemise_kpvFieldSpecified As Boolean
    
    Private kontrolli_allikasField As String
    
    Private kontrolli_allikas_tekstinaField As String
    
    Private kontrolli_allika_kpvField As Date
    
    Private kontrolli_allika_kpvFieldSpecified As Boolean
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Private gruppField As String
    
    ''' <summary>
    ''' DataType integer makes the serializer treat the string as xs:integer content. The value is
    ''' stored as text exactly as set, and nothing in this setter parses or range-checks it. Order 0
    ''' puts it first in the written element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    ''' <summary>
    ''' Because members in this type carry an explicit Order, XmlSerializer requires every
    ''' serialized member to have one. If a new property is added without Order, building the
    ''' serializer for this type fails with InvalidOperationException. Orders must also stay unique.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property isiku_tyyp() As String
        Get
            Return Me.isiku_tyypField
        End Get
        Set
            Me.isiku_tyypField = value
            Me.RaisePropertyChanged("isiku_tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property isiku_roll() As String
        Get
            Return Me.isiku_rollField
        End Get
        Set
            Me.isiku_rollField = value
            Me.RaisePropertyChanged("isiku_roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property isiku_roll_tekstina() As String
        Get
            Return Me.isiku_roll_tekstinaField
        End Get
        Set
            Me.isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("isiku_roll_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' String elements left Nothing are not written at all, since no IsNullable setting asks for an
    ''' xsi:nil element. An empty string, by contrast, produces an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property nimi_arinimi() As String
        Get
            Return Me.nimi_arinimiField
        End Get
        Set
            Me.nimi_arinimiField = value
            Me.RaisePropertyChanged("nimi_arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property isikukood_registrikood() As String
        Get
            Return Me.isikukood_registrikoodField
        End Get
        Set
            Me.isikukood_registrikoodField = value
            Me.RaisePropertyChanged("isikukood_registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property valis_kood_riik_tekstina() As String
        Get
            Return Me.valis_kood_riik_tekstinaField
        End Get
        Set
            Me.valis_kood_riik_tekstinaField = value
            Me.RaisePropertyChanged("valis_kood_riik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar day in yyyy-MM-dd form, so any time of day or
    ''' DateTimeKind set here is dropped on output. Read values come back at midnight. The element
    ''' is written only when synniaegSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
    Public Property synniaeg() As Date
        Get
            Return Me.synniaegField
        End Get
        Set
            Me.synniaegField = value
            Me.RaisePropertyChanged("synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a public Boolean named after a member plus Specified as that member's
    ''' presence flag. When False, synniaeg is skipped on write. On read, the serializer sets it
    ''' True if the element was found. XmlIgnore keeps the flag from becoming an element itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property synniaegSpecified() As Boolean
        Get
            Return Me.synniaegFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own change notification, separate from the one raised
            ' when the date itself is set. A caller wanting the element written must set both
            ' properties.
            Me.synniaegFieldSpecified = value
            Me.RaisePropertyChanged("synniaegSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The address group from here through Order 22 is a run of plain text elements. The same names
    ''' reappear in detailandmed_v5_pandipidaja, where they sit at different Order positions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property aadress_ehak() As String
        Get
            Return Me.aadress_ehakField
        End Get
        Set
            Me.aadress_ehakField = value
            Me.RaisePropertyChanged("aadress_ehak")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property aadress_ehak_tekstina() As String
        Get
            Return Me.aadress_ehak_tekstinaField
        End Get
        Set
            Me.aadress_ehak_tekstinaField = value
            Me.RaisePropertyChanged("aadress_ehak_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property aadress_tanav_maja_korter() As String
        Get
            Return Me.aadress_tanav_maja_korterField
        End Get
        Set
            Me.aadress_tanav_maja_korterField = value
            Me.RaisePropertyChanged("aadress_tanav_maja_korter")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: with osaluse_protsent = 25.5 and osaluse_protsentSpecified left False, no element
    ''' is written. Once the flag is set to True, the element is written with the text 25.5.
    ''' Deserializing a message without this element leaves the value 0 and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property osaluse_protsent() As Decimal
        Get
            Return Me.osaluse_protsentField
        End Get
        Set
            Me.osaluse_protsentField = value
            Me.RaisePropertyChanged("osaluse_protsent")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting osaluse_protsent does not turn this flag on; the two are independent properties, and
    ''' only this flag governs whether the decimal is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osaluse_protsentSpecified() As Boolean
        Get
            Return Me.osaluse_protsentFieldSpecified
        End Get
        Set
            Me.osaluse_protsentFieldSpecified = value
            Me.RaisePropertyChanged("osaluse_protsentSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This decimal has its own flag, independent of osaluse_protsentSpecified. Either one can be
    ''' written without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property osaluse_suurus() As Decimal
        Get
            Return Me.osaluse_suurusField
        End Get
        Set
            Me.osaluse_suurusField = value
            Me.RaisePropertyChanged("osaluse_suurus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osaluse_suurusSpecified() As Boolean
        Get
            Return Me.osaluse_suurusFieldSpecified
        End Get
        Set
            Me.osaluse_suurusFieldSpecified = value
            Me.RaisePropertyChanged("osaluse_suurusSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property osaluse_valuuta() As String
        Get
            Return Me.osaluse_valuutaField
        End Get
        Set
            Me.osaluse_valuutaField = value
            Me.RaisePropertyChanged("osaluse_valuuta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property osaluse_valuuta_tekstina() As String
        Get
            Return Me.osaluse_valuuta_tekstinaField
        End Get
        Set
            Me.osaluse_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("osaluse_valuuta_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property osaluse_omandiliik() As String
        Get
            Return Me.osaluse_omandiliikField
        End Get
        Set
            Me.osaluse_omandiliikField = value
            Me.RaisePropertyChanged("osaluse_omandiliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property osaluse_omandiliik_tekstina() As String
        Get
            Return Me.osaluse_omandiliik_tekstinaField
        End Get
        Set
            Me.osaluse_omandiliik_tekstinaField = value
            Me.RaisePropertyChanged("osaluse_omandiliik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Numerator and denominator of the share are separate xs:integer strings. For example, "1" and
    ''' "3" are stored as text. Any arithmetic needs the caller to parse them first, and nothing
    ''' here rejects a denominator of "0" or a numerator without a denominator.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=29)>  _
    Public Property osaluse_murdosa_lugeja() As String
        Get
            Return Me.osaluse_murdosa_lugejaField
        End Get
        Set
            Me.osaluse_murdosa_lugejaField = value
            Me.RaisePropertyChanged("osaluse_murdosa_lugeja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=30)>  _
    Public Property osaluse_murdosa_nimetaja() As String
        Get
            Return Me.osaluse_murdosa_nimetajaField
        End Get
        Set
            Me.osaluse_murdosa_nimetajaField = value
            Me.RaisePropertyChanged("osaluse_murdosa_nimetaja")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other dates, this one is written only when volituste_loppemise_kpvSpecified is
    ''' True, and only the day part is kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=31)>  _
    Public Property volituste_loppemise_kpv() As Date
        Get
            Return Me.volituste_loppemise_kpvField
        End Get
        Set
            Me.volituste_loppemise_kpvField = value
            Me.RaisePropertyChanged("volituste_loppemise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property volituste_loppemise_kpvSpecified() As Boolean
        Get
            Return Me.volituste_loppemise_kpvFieldSpecified
        End Get
        Set
            Me.volituste_loppemise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("volituste_loppemise_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
    Public Property kontrolli_allikas() As String
        Get
            Return Me.kontrolli_allikasField
        End Get
        Set
            Me.kontrolli_allikasField = value
            Me.RaisePropertyChanged("kontrolli_allikas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property kontrolli_allikas_tekstina() As String
        Get
            Return Me.kontrolli_allikas_tekstinaField
        End Get
        Set
            Me.kontrolli_allikas_tekstinaField = value
            Me.RaisePropertyChanged("kontrolli_allikas_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' The text element kontrolli_allikas has no flag, since a Nothing string is omitted on its
    ''' own. This date next to it needs kontrolli_allika_kpvSpecified to appear.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=34)>  _
    Public Property kontrolli_allika_kpv() As Date
        Get
            Return Me.kontrolli_allika_kpvField
        End Get
        Set
            Me.kontrolli_allika_kpvField = value
            Me.RaisePropertyChanged("kontrolli_allika_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kontrolli_allika_kpvSpecified() As Boolean
        Get
            Return Me.kontrolli_allika_kpvFieldSpecified
        End Get
        Set
            Me.kontrolli_allika_kpvFieldSpecified = value
            Me.RaisePropertyChanged("kontrolli_allika_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' algus_kpv and lopp_kpv each have their own flag. Either can be present without the other,
    ''' and nothing here checks that the start precedes the end.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=35)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Being the last date element, lopp_kpv is written just before grupp, the final element at
    ''' Order 37.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=36)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' grupp is another xs:integer carried as a string, so it is omitted when Nothing rather than
    ''' defaulting to zero like a numeric type would.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=37)>  _
    Public Property grupp() As String
        Get
            Return Me.gruppField
        End Get
        Set
            Me.gruppField = value
            Me.RaisePropertyChanged("grupp")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared as the implementation of INotifyPropertyChanged.PropertyChanged, so data-binding
    ''' code that listens through the interface receives the same notifications.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each property setter calls this with its own property name. It is Protected, so a derived
    ''' class can raise notifications for its own members through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null check
        ' is needed. Handlers run synchronously before the setter returns. It fires on every set,
        ' even when the new value equals the old one. During deserialization the serializer calls
        ' these setters on an object it just created, so handlers attached later do not see those
        ' events.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same serialization setup as the class above, in the same namespace, with 24 elements numbered
''' Order 0 through 23. Only three elements here have presence flags: the birth date and the two
''' period dates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds an xs:integer as text, like kirje_idField in the class above, so no numeric limit
    ''' applies at this layer.
    ''' </summary>
    Private kirje_idField As String
    
    Private pandipidaja_isiku_liikField As String
    
    Private pandipidaja_isikukood_registrikoodField As String
    
    Private pandipidaja_valis_koodField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue, so pandipidaja_synniaegFieldSpecified is what marks a birth date
    ''' as present or absent.
    ''' </summary>
    Private pandipidaja_synniaegField As Date
    
    Private pandipidaja_synniaegFieldSpecified As Boolean
    
    Private pandipidaja_nimiField As String
    
    Private pandipidaja_eesnimiField As String
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    Private omandiliikField As String
    
    Private omandiliik_tekstinaField As String
    
    Private murdosa_lugejaField As String
    
    Private murdosa_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' kirje_id is again first at Order 0. Its element name matches the one in the other class, but
    ''' the two objects hold separate values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property pandipidaja_isiku_liik() As String
        Get
            Return Me.pandipidaja_isiku_liikField
        End Get
        Set
            Me.pandipidaja_isiku_liikField = value
            Me.RaisePropertyChanged("pandipidaja_isiku_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property pandipidaja_isikukood_registrikood() As String
        Get
            Return Me.pandipidaja_isikukood_registrikoodField
        End Get
        Set
            Me.pandipidaja_isikukood_registrikoodField = value
            Me.RaisePropertyChanged("pandipidaja_isikukood_registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property pandipidaja_valis_kood() As String
        Get
            Return Me.pandipidaja_valis_koodField
        End Get
        Set
            Me.pandipidaja_valis_koodField = value
            Me.RaisePropertyChanged("pandipidaja_valis_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' Written in yyyy-MM-dd form only when pandipidaja_synniaegSpecified is True. Between
    ''' pandipidaja_valis_kood and pandipidaja_nimi, it takes Order 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property pandipidaja_synniaeg() As Date
        Get
            Return Me.pandipidaja_synniaegField
        End Get
        Set
            Me.pandipidaja_synniaegField = value
            Me.RaisePropertyChanged("pandipidaja_synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' Read by XmlSerializer through the Specified naming convention. On read, it is set True only
    ''' if the birth date element was present in the input.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pandipidaja_synniaegSpecified() As Boolean
        Get
            Return Me.pandipidaja_synniaegFieldSpecified
        End Get
        Set
            Me.pandipidaja_synniaegFieldSpecified = value
            Me.RaisePropertyChanged("pandipidaja_synniaegSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property pandipidaja_nimi() As String
        Get
            Return Me.pandipidaja_nimiField
        End Get
        Set
            Me.pandipidaja_nimiField = value
            Me.RaisePropertyChanged("pandipidaja_nimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property pandipidaja_eesnimi() As String
        Get
            Return Me.pandipidaja_eesnimiField
        End Get
        Set
            Me.pandipidaja_eesnimiField = value
            Me.RaisePropertyChanged("pandipidaja_eesnimi")
        End Set
    End Property
    
    ''' <summary>
    ''' The address elements start at Order 7 here rather than 11 as in the other class. This type
    ''' has no aadress_tanav_maja_korter, so the ADS elements end at Order 17.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property aadress_ehak() As String
        Get
            Return Me.aadress_ehakField
        End Get
        Set
            Me.aadress_ehakField = value
            Me.RaisePropertyChanged("aadress_ehak")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_ehak_tekstina() As String
        Get
            Return Me.aadress_ehak_tekstinaField
        End Get
        Set
            Me.aadress_ehak_tekstinaField = value
            Me.RaisePropertyChanged("aadress_ehak_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
        End Set
    End Property
    
    ''' <summary>
    ''' The ownership elements here have no prefix, unlike the osaluse_ names in the other class.
    ''' They are plain strings, so none of them needs a presence flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property omandiliik() As String
        Get
            Return Me.omandiliikField
        End Get
        Set
            Me.omandiliikField = value
            Me.RaisePropertyChanged("omandiliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property omandiliik_tekstina() As String
        Get
            Return Me.omandiliik_tekstinaField
        End Get
        Set
            Me.omandiliik_tekstinaField = value
            Me.RaisePropertyChanged("omandiliik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' murdosa_lugeja and murdosa_nimetaja are kept as unparsed xs:integer text, for example "1"
    ''' and "2". Nothing here requires both to be set together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=20)>  _
    Public Property murdosa_lugeja() As String
        Get
            Return Me.murdosa_lugejaField
        End Get
        Set
            Me.murdosa_lugejaField = value
            Me.RaisePropertyChanged("murdosa_lugeja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=21)>  _
    Public Property murdosa_nimetaja() As String
        Get
            Return Me.murdosa_nimetajaField
        End Get
        Set
            Me.murdosa_nimetajaField = value
            Me.RaisePropertyChanged("murdosa_nimetaja")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when algus_kpvSpecified is True. It then precedes lopp_kpv, the last element at
    ''' Order 23.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=22)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of lopp_kpvSpecified, so a start date alone, an end date alone, or both may be
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=23)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting lopp_kpv alone leaves this flag False, and the end date is silently left out of the
    ''' serialized output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance has its own PropertyChanged event. A handler attached to one object does not
    ''' hear changes made to another.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class reaches this method, and it raises the change event with the
    ''' property name it receives.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
