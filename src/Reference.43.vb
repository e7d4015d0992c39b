' Four XML-serializable data classes describe nested records that XmlSerializer reads and writes:
' one record with scalar elements and four child arrays, two flat record types, and a container
' that nests arrays of those two flat types. Each class keeps its values in private backing fields
' and exposes them as properties. The XmlElement or XmlArray Order on each property fixes the
' element sequence on the wire, and every setter raises PropertyChanged so bound views can
' refresh. Optional value-type elements follow the XmlSerializer Specified convention, where a
' paired Boolean decides whether the element is written and reports whether it was read. No
' validation, parsing or cross-field logic happens here, so callers must keep each value and its
' Specified flag in step themselves. Option Compare Text would make string comparisons
' case-insensitive, but none of the code compares strings.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets the type go through binary formatting as well as XML, and DebuggerStepThrough
''' makes the debugger step over its accessors. XmlType puts the child elements in the namespace
''' given here, so elements in any other namespace are not bound to these properties on read. Scalar
''' elements take orders 0 through 15 and the four child arrays take 16 through 19, and the
''' serializer writes them in that sequence.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kommertspant
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as String although the element is typed xs:integer, so digits of any length pass
    ''' through without numeric conversion, and this class does no range or format check.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private pandi_idField As String
    
    Private pandi_numberField As String
    
    Private pandi_olekField As String
    
    Private pandi_olek_tekstinaField As String
    
    Private pandi_jarjekohtField As String
    
    Private pandi_jarjekoht_tekstinaField As String
    
    Private pandi_summaField As String
    
    Private pandi_valuutaField As String
    
    Private pandi_valuuta_tekstinaField As String
    
    ''' <summary>
    ''' When the element is absent this keeps the Date default, Date.MinValue, so check
    ''' algus_kpvFieldSpecified before treating it as a real value.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' True means the date element is present. XmlSerializer sets it to True on read and consults
    ''' it on write through the algus_kpvSpecified property.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' The four child arrays stay Nothing when their wrapper element is missing from the input, so
    ''' code reading them must handle Nothing as well as zero-length arrays.
    ''' </summary>
    Private jarjekohadField() As detailandmed_v5_kp_jarjekoht
    
    Private pandisummadField() As detailandmed_v5_kp_pandisumma
    
    Private pandipidajadField() As detailandmed_v5_kp_pandipidaja
    
    Private markusedField() As detailandmed_v5_kp_markus
    
    ''' <summary>
    ''' Once any member of a class sets Order, XmlSerializer requires every serialized member to set
    ''' it too, which is why each property here carries one. Changing these numbers changes the
    ''' element sequence written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The value is stored before the notification is raised, so a handler that reads the
            ' property sees the new value. The event fires even when the assigned value equals the
            ' old one.
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' There is no DataType here, so unlike its integer-typed neighbours this element is a plain
    ''' xs:string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property kande_nr() As String
        Get
            Return Me.kande_nrField
        End Get
        Set
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' The elements from here through pandi_valuuta_tekstina carry no DataType, so any text
    ''' round-trips unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property pandi_id() As String
        Get
            Return Me.pandi_idField
        End Get
        Set
            Me.pandi_idField = value
            Me.RaisePropertyChanged("pandi_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property pandi_number() As String
        Get
            Return Me.pandi_numberField
        End Get
        Set
            Me.pandi_numberField = value
            Me.RaisePropertyChanged("pandi_number")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property pandi_olek() As String
        Get
            Return Me.pandi_olekField
        End Get
        Set
            Me.pandi_olekField = value
            Me.RaisePropertyChanged("pandi_olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property pandi_olek_tekstina() As String
        Get
            Return Me.pandi_olek_tekstinaField
        End Get
        Set
            Me.pandi_olek_tekstinaField = value
            Me.RaisePropertyChanged("pandi_olek_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property pandi_jarjekoht() As String
        Get
            Return Me.pandi_jarjekohtField
        End Get
        Set
            Me.pandi_jarjekohtField = value
            Me.RaisePropertyChanged("pandi_jarjekoht")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property pandi_jarjekoht_tekstina() As String
        Get
            Return Me.pandi_jarjekoht_tekstinaField
        End Get
        Set
            Me.pandi_jarjekoht_tekstinaField = value
            Me.RaisePropertyChanged("pandi_jarjekoht_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as String rather than Decimal, so the serializer writes exactly the text it holds, and
    ''' no rounding or culture-dependent conversion happens in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property pandi_summa() As String
        Get
            Return Me.pandi_summaField
        End Get
        Set
            Me.pandi_summaField = value
            Me.RaisePropertyChanged("pandi_summa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property pandi_valuuta() As String
        Get
            Return Me.pandi_valuutaField
        End Get
        Set
            Me.pandi_valuutaField = value
            Me.RaisePropertyChanged("pandi_valuuta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property pandi_valuuta_tekstina() As String
        Get
            Return Me.pandi_valuuta_tekstinaField
        End Get
        Set
            Me.pandi_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("pandi_valuuta_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar day in ISO form, so any time-of-day part of the Date
    ''' is dropped on write. The element appears only while algus_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' Setting the date does not touch algus_kpvSpecified. Unless the caller also sets that
            ' flag to True, the serializer leaves the element out and the value is lost on the
            ' round trip.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the Specified
    ''' name suffix, uses it to decide whether algus_kpv is written, and sets it to True when that
    ''' element is read.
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
    ''' lopp_kpv has the same day-only form and is written only while lopp_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=15)>  _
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
    ''' Paired with lopp_kpv by name. Renaming either property breaks the pairing silently, and the
    ''' date would then always be written.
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
    ''' XmlArray writes a wrapper element named after the property, holding one item element per
    ''' entry, and IsNullable false makes Nothing entries be skipped rather than written as nil. A
    ''' Nothing array writes no wrapper at all, while a zero-length array writes one empty wrapper.
    ''' Reading an empty wrapper gives a zero-length array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=16),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property jarjekohad() As detailandmed_v5_kp_jarjekoht()
        Get
            Return Me.jarjekohadField
        End Get
        Set
            ' The array reference is stored as given, so changing its elements later raises no
            ' notification. Only assigning a new array notifies listeners.
            Me.jarjekohadField = value
            Me.RaisePropertyChanged("jarjekohad")
        End Set
    End Property
    
    ''' <summary>
    ''' The order in which the two attributes are listed has no effect, so this array behaves like
    ''' jarjekohad, with its position fixed at 17.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
    Public Property pandisummad() As detailandmed_v5_kp_pandisumma()
        Get
            Return Me.pandisummadField
        End Get
        Set
            Me.pandisummadField = value
            Me.RaisePropertyChanged("pandisummad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=18),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pandipidajad() As detailandmed_v5_kp_pandipidaja()
        Get
            Return Me.pandipidajadField
        End Get
        Set
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=19)>  _
    Public Property markused() As detailandmed_v5_kp_markus()
        Get
            Return Me.markusedField
        End Get
        Set
            Me.markusedField = value
            Me.RaisePropertyChanged("markused")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here get the sender and the property name on every setter call, including
    ''' calls made by the serializer while it fills a new instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can raise notifications for their own properties. RaiseEvent
    ''' does nothing when no handler is attached. Handlers run synchronously on the thread that ran
    ''' the setter, so an exception from a handler leaves the setter after the field has already
    ''' changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat record with six elements in orders 0 to 5 and no child arrays.
''' detailandmed_v5_hooneyhistu_liige holds arrays of it under kitsendused, each entry written as an
''' item element.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_hy_kitsendus
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is an integer-typed element kept as text, like the other kirje_id fields, with no
    ''' parsing in this class.
    ''' </summary>
    Private kirje_idField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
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
    ''' A code and its text form are stored independently, so changing one leaves the other as it
    ''' was.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property tyyp() As String
        Get
            Return Me.tyypField
        End Get
        Set
            Me.tyypField = value
            Me.RaisePropertyChanged("tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property tyyp_tekstina() As String
        Get
            Return Me.tyyp_tekstinaField
        End Get
        Set
            Me.tyyp_tekstinaField = value
            Me.RaisePropertyChanged("tyyp_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' A free-text element with no DataType or length limit here, written exactly as held.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' This date follows the same pairing as the other dates and is written only while
    ''' algus_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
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
    ''' lopp_kpv is independent of algus_kpv, so nothing here orders the two dates or requires one
    ''' when the other is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class declares its own copy of this helper instead of sharing a base class, so changing
    ''' how notifications are raised means editing all four classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat record of 29 elements in orders 0 to 28, the widest type here. Its instances appear in the
''' liikmed array of detailandmed_v5_hooneyhistu_liige. Two of its value-type elements, synniaeg and
''' osamaks, plus the two dates, are optional through Specified flags.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_hy_liige
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private isiku_tyypField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Decimal defaults to 0, so osamaksFieldSpecified is the only thing that tells an absent
    ''' value from a real zero.
    ''' </summary>
    Private osamaksField As Decimal
    
    Private osamaksFieldSpecified As Boolean
    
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
    
    Private omandiliikField As String
    
    Private omandiliik_tekstinaField As String
    
    Private murdosa_lugejaField As String
    
    Private murdosa_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Private gruppField As String
    
    ''' <summary>
    ''' Declaring the event ahead of the properties has no effect on behaviour or on the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property nimi_arinimi() As String
        Get
            Return Me.nimi_arinimiField
        End Get
        Set
            Me.nimi_arinimiField = value
            Me.RaisePropertyChanged("nimi_arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property isikukood_registrikood() As String
        Get
            Return Me.isikukood_registrikoodField
        End Get
        Set
            Me.isikukood_registrikoodField = value
            Me.RaisePropertyChanged("isikukood_registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable true makes a Nothing value serialize as an empty element marked xsi:nil instead
    ''' of being left out, unlike every other string in this class. A nil element reads back as
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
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
    ''' This is a day-only date written only while synniaegSpecified is True. Without it,
    ''' Date.MinValue would be sent as a real birth date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property synniaeg() As Date
        Get
            Return Me.synniaegField
        End Get
        Set
            Me.synniaegField = value
            Me.RaisePropertyChanged("synniaeg")
        End Set
    End Property
    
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
    ''' For example, osamaks = 0 with osamaksSpecified False writes no element, and the same value
    ''' with the flag True writes an element holding 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property osamaks() As Decimal
        Get
            Return Me.osamaksField
        End Get
        Set
            Me.osamaksField = value
            Me.RaisePropertyChanged("osamaks")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer binds this flag to osamaks by name and sets it to True whenever the element
    ''' is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osamaksSpecified() As Boolean
        Get
            Return Me.osamaksFieldSpecified
        End Get
        Set
            Me.osamaksFieldSpecified = value
            Me.RaisePropertyChanged("osamaksSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_ehak() As String
        Get
            Return Me.aadress_ehakField
        End Get
        Set
            Me.aadress_ehakField = value
            Me.RaisePropertyChanged("aadress_ehak")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property aadress_ehak_tekstina() As String
        Get
            Return Me.aadress_ehak_tekstinaField
        End Get
        Set
            Me.aadress_ehak_tekstinaField = value
            Me.RaisePropertyChanged("aadress_ehak_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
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
    ''' The aadress_ads__ group in orders 15 to 21 is a set of independent strings. Setting one does
    ''' not clear or update the others, or the aadress_ehak and aadress_riik values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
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
    ''' A code and its text form, like the other _tekstina pairs, with nothing keeping the two
    ''' consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property omandiliik() As String
        Get
            Return Me.omandiliikField
        End Get
        Set
            Me.omandiliikField = value
            Me.RaisePropertyChanged("omandiliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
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
    ''' This pair of integer-typed elements is stored as text. The class never combines them, so any
    ''' arithmetic with them is left to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=24)>  _
    Public Property murdosa_lugeja() As String
        Get
            Return Me.murdosa_lugejaField
        End Get
        Set
            Me.murdosa_lugejaField = value
            Me.RaisePropertyChanged("murdosa_lugeja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=25)>  _
    Public Property murdosa_nimetaja() As String
        Get
            Return Me.murdosa_nimetajaField
        End Get
        Set
            Me.murdosa_nimetajaField = value
            Me.RaisePropertyChanged("murdosa_nimetaja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=26)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=27)>  _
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
    ''' The last element, order 28, is typed xs:integer but held as String like kirje_id.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=28)>  _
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
    ''' Fires for every property in this class, including the Specified flags, which notify
    ''' separately from the values they guard.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Container record with seven scalar elements in orders 0 to 6, followed by the liikmed and
''' kitsendused arrays in orders 7 and 8. It nests detailandmed_v5_hy_liige and
''' detailandmed_v5_hy_kitsendus instances, so serializing it walks into each child in its own
''' element order.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_hooneyhistu_liige
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private liikmesuse_nrField As String
    
    ''' <summary>
    ''' This field combines two absence markers. The Specified flag decides whether the element is
    ''' written at all. When it is written, a Nothing value becomes an xsi:nil element.
    ''' </summary>
    Private pindalaField As System.Nullable(Of Decimal)
    
    Private pindalaFieldSpecified As Boolean
    
    Private maksumaara_lugejaField As String
    
    Private maksumaara_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Private liikmedField() As detailandmed_v5_hy_liige
    
    Private kitsendusedField() As detailandmed_v5_hy_kitsendus
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    Public Property liikmesuse_nr() As String
        Get
            Return Me.liikmesuse_nrField
        End Get
        Set
            Me.liikmesuse_nrField = value
            Me.RaisePropertyChanged("liikmesuse_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' For example, with pindalaSpecified False nothing is written; with it True and the value
    ''' Nothing, a nil element is written; with it True and 12.5, an element holding 12.5 is
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property pindala() As System.Nullable(Of Decimal)
        Get
            Return Me.pindalaField
        End Get
        Set
            Me.pindalaField = value
            Me.RaisePropertyChanged("pindala")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property pindalaSpecified() As Boolean
        Get
            Return Me.pindalaFieldSpecified
        End Get
        Set
            Me.pindalaFieldSpecified = value
            Me.RaisePropertyChanged("pindalaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This element, together with maksumaara_nimetaja, is integer-typed text that this class never
    ''' parses or combines.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
    Public Property maksumaara_lugeja() As String
        Get
            Return Me.maksumaara_lugejaField
        End Get
        Set
            Me.maksumaara_lugejaField = value
            Me.RaisePropertyChanged("maksumaara_lugeja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property maksumaara_nimetaja() As String
        Get
            Return Me.maksumaara_nimetajaField
        End Get
        Set
            Me.maksumaara_nimetajaField = value
            Me.RaisePropertyChanged("maksumaara_nimetaja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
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
    ''' Each entry is written as an item element whose content follows detailandmed_v5_hy_liige's
    ''' own element order. A Nothing array omits the liikmed wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property liikmed() As detailandmed_v5_hy_liige()
        Get
            Return Me.liikmedField
        End Get
        Set
            ' Replacing the array raises one notification. The child objects raise their own
            ' PropertyChanged events, which this class neither listens to nor forwards.
            Me.liikmedField = value
            Me.RaisePropertyChanged("liikmed")
        End Set
    End Property
    
    ''' <summary>
    ''' This works like liikmed but holds detailandmed_v5_hy_kitsendus entries and comes second in
    ''' the sequence, at order 8.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
    Public Property kitsendused() As detailandmed_v5_hy_kitsendus()
        Get
            Return Me.kitsendusedField
        End Get
        Set
            Me.kitsendusedField = value
            Me.RaisePropertyChanged("kitsendused")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on this container hear only about its own properties, so watching a whole tree
    ''' means subscribing to every child as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
