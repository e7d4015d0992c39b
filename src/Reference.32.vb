' Two XML-serializable record classes, detailandmed_v6_kaardivaline_isik with 38 ordered elements
' and detailandmed_v6_pandipidaja with 24, are filled by an XmlSerializer when reading and drained
' by it when writing. Each public property wraps one private backing field, and every setter
' stores the value and then raises PropertyChanged under the property's own name, so a
' deserializing read also fires a notification per element. Date and Decimal members cannot hold
' Nothing, so each has a companion ...Specified flag that decides whether its element is written
' and records whether it was read. Callers must set a value and its flag together. Option Strict
' Off allows implicit narrowing conversions and late binding when these types are used in this
' file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serializable permits runtime serialization of the instance fields, DebuggerStepThrough makes the
''' debugger step over these accessors, and DesignerCategory "code" keeps design tools in code view.
''' XmlType puts the type in the same producer namespace as detailandmed_v6_pandipidaja, so a
''' document must use that namespace for the serializer to match either type. The implicit public
''' parameterless constructor is what XmlSerializer uses to create instances on read.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code")>  _
Public Class detailandmed_v6_kaardivaline_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as String although the element is typed xs:integer, so identifiers of any length
    ''' round-trip digit for digit, with no Int32 or Int64 overflow and no loss of leading text
    ''' formatting; the class itself passes the text through as given.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' String members left as Nothing are omitted from the output entirely, while an empty string
    ''' produces an empty element, so Nothing and "" are not interchangeable when building a request
    ''' or response.
    ''' </summary>
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    ''' <summary>
    ''' Each *_tekstina member is a separate field from its coded partner; assigning isiku_roll does
    ''' not change isiku_roll_tekstina, and no code here keeps the two consistent.
    ''' </summary>
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    ''' <summary>
    ''' Starts as Date.MinValue, 0001-01-01, until assigned; that placeholder reaches the XML only
    ''' if synniaegFieldSpecified is True, which is how an absent value is represented for a
    ''' non-nullable type.
    ''' </summary>
    Private synniaegField As Date
    
    ''' <summary>
    ''' False by default, so a freshly created object writes no synniaeg element; after a read it is
    ''' True exactly when the element was present in the input.
    ''' </summary>
    Private synniaegFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_tanav_maja_korterField As String
    
    ''' <summary>
    ''' The aadress_ads__ fields are independent strings with no cross-checks; any subset can be
    ''' filled and each is written only when not Nothing.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, which is indistinguishable from a real zero; only
    ''' osaluse_protsentFieldSpecified tells the two apart. With the flag False the element is
    ''' skipped, and with it True a 0 is written as
    ''' &lt;osaluse_protsent&gt;0&lt;/osaluse_protsent&gt;.
    ''' </summary>
    Private osaluse_protsentField As Decimal
    
    Private osaluse_protsentFieldSpecified As Boolean
    
    Private osaluse_suurusField As Decimal
    
    Private osaluse_suurusFieldSpecified As Boolean
    
    Private osaluse_valuutaField As String
    
    Private osaluse_valuuta_tekstinaField As String
    
    Private osaluse_omandiliikField As String
    
    Private osaluse_omandiliik_tekstinaField As String
    
    ''' <summary>
    ''' Together with osaluse_murdosa_nimetajaField this pair is typed xs:integer but stored as
    ''' text; nothing here requires both to be set together or the second to be non-zero.
    ''' </summary>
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
    
    ''' <summary>
    ''' The last field in element order; typed xs:integer and held as String like kirje_idField.
    ''' </summary>
    Private gruppField As String
    
    ''' <summary>
    ''' Order:=0 makes this the first child element. XmlSerializer requires Order on every
    ''' serialized member once any member has it, so a property added to this class without its own
    ''' Order makes the type fail to serialize.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is assigned before the event is raised so that a handler reading kirje_id
            ' sees the new value. No equality check is made, so assigning "5" twice raises two
            ' notifications.
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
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
    ''' DataType "date" writes only the calendar date: a value of 1980-05-01 14:30 is written as
    ''' 1980-05-01 and reads back as midnight on that day. The element is emitted only when
    ''' synniaegSpecified is True.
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
    ''' XmlIgnore keeps the flag from becoming an element of its own, while the serializer still
    ''' pairs it with synniaeg by its name ending in Specified. Assigning synniaeg does not set this
    ''' flag: setting synniaeg to a date and leaving the flag False produces XML without that date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property synniaegSpecified() As Boolean
        Get
            Return Me.synniaegFieldSpecified
        End Get
        Set
            Me.synniaegFieldSpecified = value
            Me.RaisePropertyChanged("synniaegSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Orders 11 through 22 form the address block; the serializer writes the elements in that
    ''' numeric sequence regardless of the order in which the properties were assigned.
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
    ''' Without a DataType, the Decimal is written in invariant XML decimal form, for example 12.5,
    ''' and is emitted only while osaluse_protsentSpecified is True.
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
    ''' Set to True by the serializer when osaluse_protsent appears in the input, so a reader can
    ''' tell a transmitted 0 from a missing value.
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
    ''' Same pairing as osaluse_protsent: osaluse_suurus carries the number, and
    ''' osaluse_suurusSpecified decides whether it is written and reports whether it was read.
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
    ''' Integer-typed string like kirje_id; osaluse_murdosa_lugeja and osaluse_murdosa_nimetaja are
    ''' serialized independently, so either can appear without the other.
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
    ''' Date-only element with its own Specified flag; an unset flag hides both the Date.MinValue
    ''' default and any value assigned without also setting the flag.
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
    
    ''' <summary>
    ''' As with the other flags, the setter raises a notification named
    ''' kontrolli_allika_kpvSpecified, separate from the one raised for kontrolli_allika_kpv itself.
    ''' </summary>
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
    ''' algus_kpv and lopp_kpv each carry their own flag, so one can be sent without the other.
    ''' Nothing here requires algus_kpv to fall on or before lopp_kpv.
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
    ''' Order:=37 places grupp last; a new element meant to follow it needs Order 38 or above to
    ''' keep the existing sequence unchanged.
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
    ''' Raised by every setter, including the ...Specified setters; when no handler is attached,
    ''' RaiseEvent does nothing, so setters work the same with or without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that a derived class can raise notifications for its own members. The name is
    ''' passed as a literal string, so renaming a property without editing its string leaves
    ''' bindings listening for the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same attribute set and namespace as detailandmed_v6_kaardivaline_isik. Both classes can be used
''' in one XML exchange, and each is matched to its elements through the shared namespace.
''' </summary>
<Serializable(),  _
 DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class detailandmed_v6_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer-typed text, as in the other class: large values are never narrowed into a numeric
    ''' type, and they are written back exactly as they were read.
    ''' </summary>
    Private kirje_idField As String
    
    Private pandipidaja_isiku_liikField As String
    
    Private pandipidaja_isikukood_registrikoodField As String
    
    Private pandipidaja_valis_koodField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. It stays out of the output unless
    ''' pandipidaja_synniaegFieldSpecified is True, the only way this class marks a birth date as
    ''' absent.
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
    
    ''' <summary>
    ''' omandiliikField and omandiliik_tekstinaField are stored independently; neither setter
    ''' updates the other, so the two can disagree.
    ''' </summary>
    Private omandiliikField As String
    
    Private omandiliik_tekstinaField As String
    
    Private murdosa_lugejaField As String
    
    Private murdosa_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order:=0 here as well. Every serialized member of this class carries an Order from 0 to 23,
    ''' and each new member must carry one too.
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
    ''' If pandipidaja_synniaegSpecified is False, the element at Order 4 is skipped and the output
    ''' goes straight from pandipidaja_valis_kood to pandipidaja_nimi. The remaining elements keep
    ''' their relative order.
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
    ''' XmlIgnore hides the flag itself from the XML; the serializer sets it to True on read only
    ''' when pandipidaja_synniaeg was present, and consults it on write.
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
    ''' The address members mirror those of the other class but start at Order 7. Code that copies
    ''' an address between the two types must map the properties by name, not by Order.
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
    ''' murdosa_lugeja and murdosa_nimetaja are integer-typed strings with no check that both are
    ''' present or that the second is non-zero.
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
    ''' Only the date part is serialized; for example, 2020-03-15 09:00 is written as 2020-03-15.
    ''' The element appears only when algus_kpvSpecified is True.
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
    ''' Must be set to True alongside lopp_kpv for the end date to be written; after a read it
    ''' reports whether the input contained a lopp_kpv element.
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
    ''' Fires once per property assignment, including each assignment the serializer makes while
    ''' reading, so a handler attached before deserialization receives one call per element present.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Creates a new PropertyChangedEventArgs on each call, with this instance as the sender.
    ''' Handlers run synchronously inside the setter that triggered them.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
