' Defines two data classes that XmlSerializer maps to and from elements of one producer XML
' namespace, set on each type by XmlType. Each private field backs exactly one public property.
' Each setter stores the incoming value and then raises PropertyChanged with that property's name,
' so a bound view or other listener sees every assignment, including those the serializer makes
' while reading. Elements are read and written in the sequence fixed by the Order values. Optional
' Date and Decimal elements each have a paired Boolean property ending in Specified, which the
' serializer checks before writing and sets after reading. Values typed as xs:integer are held as
' Strings and never parsed here.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' A flat record with 38 serialized elements numbered Order 0 to 37, plus 7 XmlIgnore flags that
''' mark which optional Date and Decimal elements are present. Serializable allows runtime
''' serialization of the fields. DebuggerStepThrough makes the debugger step over these plain
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kaardivaline_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the raw text of an xs:integer element, so this class sets no digit or range limit.
    ''' Nothing means the element is absent: the serializer leaves it Nothing on read and skips the
    ''' element on write.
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
    ''' Starts as Date.MinValue until assigned. Whether this date is written depends only on
    ''' synniaegFieldSpecified, not on whether the value is a real date.
    ''' </summary>
    Private synniaegField As Date
    
    ''' <summary>
    ''' False by default, so a newly built instance omits the synniaeg element even after a date is
    ''' assigned, until this flag is also set to True.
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
    ''' Decimal defaults to 0, so a genuine 0 and a missing element look the same here. Only
    ''' osaluse_protsentFieldSpecified tells them apart.
    ''' </summary>
    Private osaluse_protsentField As Decimal
    
    Private osaluse_protsentFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same rule as osaluse_protsentField but has its own flag, so either value can be
    ''' present without the other.
    ''' </summary>
    Private osaluse_suurusField As Decimal
    
    Private osaluse_suurusFieldSpecified As Boolean
    
    Private osaluse_valuutaField As String
    
    Private osaluse_valuuta_tekstinaField As String
    
    Private osaluse_omandiliikField As String
    
    Private osaluse_omandiliik_tekstinaField As String
    
    ''' <summary>
    ''' Together with osaluse_murdosa_nimetajaField, this holds xs:integer text. The class enforces
    ''' no relation between the two values, so any pair, including a zero, is stored as given.
    ''' </summary>
    Private osaluse_murdosa_lugejaField As String
    
    Private osaluse_murdosa_nimetajaField As String
    
    ''' <summary>
    ''' This and the other four Date fields below each have their own Specified flag. Each one
    ''' defaults to Date.MinValue and is only meaningful when its flag is True.
    ''' </summary>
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
    ''' The last serialized value, stored like kirje_idField as xs:integer text with no parsing.
    ''' </summary>
    Private gruppField As String
    
    ''' <summary>
    ''' Order 0 makes this the first child element. DataType integer tells the serializer the text
    ''' is xs:integer while the property itself stays a String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads kirje_id
            ' inside PropertyChanged already gets the new value. The event fires even when the new
            ' value equals the old one.
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    ''' <summary>
    ''' Orders 1 through 9 are plain strings with no DataType, so any text, including an empty
    ''' string, round-trips unchanged. Nothing drops the element.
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
    
    ''' <summary>
    ''' Each field ending in _tekstina sits at the Order right after its partner: isiku_roll is 2
    ''' and this is 3. Reordering one without the other changes the element sequence the serializer
    ''' expects.
    ''' </summary>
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
    ''' DataType date makes the serializer write only the date part. For example, 1990-05-17 14:30
    ''' is written as 1990-05-17 and read back with a midnight time, so any time of day is lost in a
    ''' round trip.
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
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer matches the Specified suffix
    ''' to synniaeg, writes that element only when this is True, and sets it to True when the
    ''' element is read.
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
    ''' Orders 11 to 22 cover the address group. Every member is an optional string, so any subset
    ''' may be present, and the class never checks them against each other.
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
    
    ''' <summary>
    ''' The ADS-prefixed elements keep their double underscore exactly as written. Changing the
    ''' property name would change the XML element name, because no ElementName is given.
    ''' </summary>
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
    ''' This Decimal has no DataType, so it is written in invariant decimal form, for example 25.5.
    ''' A value of 0 is still sent whenever osaluse_protsentSpecified is True.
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
    ''' Must be set to True by hand when building an object to send. Otherwise osaluse_protsent is
    ''' left out no matter what value it holds.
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
    ''' Has the same optional Decimal behavior as osaluse_protsent, at Order 24 with its own flag.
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
    ''' Orders 29 and 30 hold xs:integer text as Strings, so values longer than any .NET integer
    ''' type pass through unchanged.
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
    ''' Another optional date-only element. Only the date portion is kept, and it is emitted only
    ''' when volituste_loppemise_kpvSpecified is True.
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
    
    ''' <summary>
    ''' After a read, False means the element was missing and volituste_loppemise_kpv still holds
    ''' Date.MinValue rather than a real date.
    ''' </summary>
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
    ''' A date-only element at Order 34, between kontrolli_allikas_tekstina and algus_kpv. Its
    ''' presence is tracked separately by kontrolli_allika_kpvSpecified.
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
    ''' algus_kpv and lopp_kpv are independent optional dates. The class does not require one to
    ''' come before the other, and either can be present alone.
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
    
    ''' <summary>
    ''' Setting this to False removes lopp_kpv from the output but does not reset the stored date,
    ''' so turning it back to True sends the earlier value again.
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
    ''' Order 37 makes this the final child element. Adding a new element after it needs Order 38 or
    ''' higher to keep the existing sequence.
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
    ''' Implements INotifyPropertyChanged. Every setter above raises it, including the Specified
    ''' flags, so listeners also see changes in whether an element is present.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter passes a string literal naming its own property. Renaming a property without
    ''' updating its literal sends listeners a name that no longer matches. Being Protected, it can
    ''' also be called from derived classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so objects created by the
        ' serializer with no subscribers can be filled without error. Me is passed as the sender
        ' so a handler shared across instances can tell which one changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A record with 24 serialized elements numbered Order 0 to 23 and 3 Specified flags, using the
''' same accessor and notification pattern as the class above. It reuses many of that class's
''' element names at different Order positions: for example, aadress_riik is Order 11 above and
''' Order 7 here, so instances of one class cannot stand in for the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds xs:integer text, exactly as in the class above. Nothing leaves the element out.
    ''' </summary>
    Private kirje_idField As String
    
    Private pandipidaja_isiku_liikField As String
    
    Private pandipidaja_isikukood_registrikoodField As String
    
    Private pandipidaja_valis_koodField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. It is written only when pandipidaja_synniaegFieldSpecified is
    ''' True.
    ''' </summary>
    Private pandipidaja_synniaegField As Date
    
    ''' <summary>
    ''' False on a new instance, so the date element stays out of the XML until this is set.
    ''' </summary>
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
    ''' These ownership fields have no osaluse_ prefix, so their element names differ from the
    ''' similar members of the class above.
    ''' </summary>
    Private omandiliikField As String
    
    Private omandiliik_tekstinaField As String
    
    ''' <summary>
    ''' Together with murdosa_nimetajaField, this holds xs:integer text. No check links the two
    ''' values.
    ''' </summary>
    Private murdosa_lugejaField As String
    
    Private murdosa_nimetajaField As String
    
    ''' <summary>
    ''' Like the two fields below, an optional date whose presence is tracked by the Boolean
    ''' declared after it.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 with DataType integer, so the element carries xs:integer text while the property
    ''' stays a String.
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
    ''' Orders 1 to 3 are plain optional strings. Nothing drops the element, while an empty string
    ''' is still written as an empty element.
    ''' </summary>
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
    ''' Date-only at Order 4, sitting between pandipidaja_valis_kood and pandipidaja_nimi. A time of
    ''' day set here is lost on serialization.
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
    ''' The serializer pairs this flag with pandipidaja_synniaeg by its Specified suffix. It writes
    ''' the date only when the flag is True and sets the flag after reading the element.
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
    
    ''' <summary>
    ''' pandipidaja_nimi comes before pandipidaja_eesnimi in Order, the reverse of the name order in
    ''' the class above, so the serializer expects them in this sequence.
    ''' </summary>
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
    ''' Orders 7 to 17 form the address group. It has the same members as the class above but no
    ''' aadress_tanav_maja_korter element.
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
    ''' Order 18 is followed at 19 by the paired omandiliik_tekstina. Both are optional strings
    ''' stored without any check.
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
    ''' Orders 20 and 21 are xs:integer text held as Strings, so the class does no numeric parsing
    ''' or range checking.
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
    ''' Date-only, and written only when algus_kpvSpecified is True. A value of Date.MinValue with
    ''' the flag set would be sent as a real date.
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
    ''' XmlIgnore keeps the flag out of the XML. After a read, True means the algus_kpv element was
    ''' present.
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
    
    ''' <summary>
    ''' Order 23 is the last element of this type. It is independent of algus_kpv, and no ordering
    ''' between the two dates is enforced.
    ''' </summary>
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
    ''' Clearing this hides lopp_kpv from the output but keeps the stored date, which comes back if
    ''' the flag is set again.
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
    ''' This is a separate event from the one on the class above. Each class raises only its own,
    ''' and subscribers must attach to each instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Works the same way as in the other class: it raises with Me as the sender and the given
    ''' name, and does nothing when no handler is attached. Setters pass literal names, so they must
    ''' be kept in step with any property rename.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
