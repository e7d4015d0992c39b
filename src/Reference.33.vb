' Maps four record types to and from XML elements in one namespace through XmlSerializer, which
' builds each object with the implicit parameterless constructor and fills it through the public
' setters in the sequence fixed by each property's Order value. Each property reads and writes a
' private backing field and then raises PropertyChanged with its own name, so every assignment,
' whether by the serializer or by program code, notifies subscribers. Date and Decimal values are
' paired with a Boolean Specified property that XmlSerializer checks before writing the element
' and sets to True when it reads one. The first class nests an array of another record type under
' a wrapper element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds fourteen serialized elements, Order 0 through 13, plus four ignored flags that gate its
''' optional Date and Decimal elements. SerializableAttribute also lets runtime serializers copy the
''' private fields directly, which bypasses the setters and their change events. DebuggerStepThrough
''' makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_osa_pant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs an element whose schema type is integer but is held as a String, so its size is not
    ''' limited by the range of Integer or Long. Code that needs a number must parse it and handle
    ''' values that do not fit.
    ''' </summary>
    Private kirje_idField As String
    
    Private osapant_voi_tingimuslik_voorandamineField As String
    
    Private osa_omaniku_liikField As String
    
    Private osa_omaniku_isikukood_registrikoodField As String
    
    Private osa_omaniku_valis_koodField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. That default reaches the XML only if the matching flag below is
    ''' True, which is how an absent value is told apart from a real one.
    ''' </summary>
    Private osa_omaniku_synniaegField As Date
    
    ''' <summary>
    ''' Stays False until it is set. While it is False, XmlSerializer leaves out the
    ''' osa_omaniku_synniaeg element entirely, whatever the date field holds.
    ''' </summary>
    Private osa_omaniku_synniaegFieldSpecified As Boolean
    
    Private osa_omaniku_nimiField As String
    
    Private osa_omaniku_eesnimiField As String
    
    ''' <summary>
    ''' A Decimal defaults to 0, so without the paired flag a missing element and an explicit 0
    ''' could not be told apart. For example, reading XML without osa_suurus leaves 0 here with the
    ''' flag False, while reading an osa_suurus element containing 0 gives 0 with the flag True.
    ''' </summary>
    Private osa_suurusField As Decimal
    
    Private osa_suurusFieldSpecified As Boolean
    
    Private osapandi_jarjekohtField As String
    
    Private osapandi_kirjeldusField As String
    
    Private osapandi_algus_kpvField As Date
    
    Private osapandi_algus_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' No code compares this with osapandi_algus_kpvField. Any pair of dates, including an end
    ''' before the start, is stored as given.
    ''' </summary>
    Private osapandi_lopp_kpvField As Date
    
    Private osapandi_lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Is Nothing until assigned, and while it is Nothing XmlSerializer omits the whole
    ''' pandipidajad wrapper element. Assignment stores the array reference, not a copy.
    ''' </summary>
    Private pandipidajadField() As detailandmed_v6_pandipidaja
    
    ''' <summary>
    ''' The element name comes from the property name because no ElementName is given, so renaming
    ''' the property changes the XML it reads and writes. Order 0 places it first among this class's
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            ' The event is raised after the field is updated, so a handler that reads kirje_id
            ' sees the new value. It fires on every assignment, even when the value is unchanged.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string element. A Nothing value is omitted on write, while an empty string is
    ''' written as an empty element, so the two come back differently after a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property osapant_voi_tingimuslik_voorandamine() As String
        Get
            Return Me.osapant_voi_tingimuslik_voorandamineField
        End Get
        Set
            Me.osapant_voi_tingimuslik_voorandamineField = value
            Me.RaisePropertyChanged("osapant_voi_tingimuslik_voorandamine")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property osa_omaniku_liik() As String
        Get
            Return Me.osa_omaniku_liikField
        End Get
        Set
            Me.osa_omaniku_liikField = value
            Me.RaisePropertyChanged("osa_omaniku_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property osa_omaniku_isikukood_registrikood() As String
        Get
            Return Me.osa_omaniku_isikukood_registrikoodField
        End Get
        Set
            Me.osa_omaniku_isikukood_registrikoodField = value
            Me.RaisePropertyChanged("osa_omaniku_isikukood_registrikood")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here makes sure that only one of osa_omaniku_isikukood_registrikood and
    ''' osa_omaniku_valis_kood is filled. Both, either or neither may be set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property osa_omaniku_valis_kood() As String
        Get
            Return Me.osa_omaniku_valis_koodField
        End Get
        Set
            Me.osa_omaniku_valis_koodField = value
            Me.RaisePropertyChanged("osa_omaniku_valis_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes XmlSerializer write only the calendar date. Any time of day on the value
    ''' is dropped on output, and a value read back has a time of 00:00:00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property osa_omaniku_synniaeg() As Date
        Get
            Return Me.osa_omaniku_synniaegField
        End Get
        Set
            Me.osa_omaniku_synniaegField = value
            Me.RaisePropertyChanged("osa_omaniku_synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by the name pattern
    ''' of the value property plus Specified, so renaming either property without the other breaks
    ''' the link, and the date would then be written every time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osa_omaniku_synniaegSpecified() As Boolean
        Get
            Return Me.osa_omaniku_synniaegFieldSpecified
        End Get
        Set
            Me.osa_omaniku_synniaegFieldSpecified = value
            ' Raises its own notification, separate from the one for osa_omaniku_synniaeg. Setting
            ' the date does not set this flag, so code building XML must assign the date and also
            ' set this flag to True.
            Me.RaisePropertyChanged("osa_omaniku_synniaegSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property osa_omaniku_nimi() As String
        Get
            Return Me.osa_omaniku_nimiField
        End Get
        Set
            Me.osa_omaniku_nimiField = value
            Me.RaisePropertyChanged("osa_omaniku_nimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property osa_omaniku_eesnimi() As String
        Get
            Return Me.osa_omaniku_eesnimiField
        End Get
        Set
            Me.osa_omaniku_eesnimiField = value
            Me.RaisePropertyChanged("osa_omaniku_eesnimi")
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is given, so the default decimal mapping applies. For example, 0.5D is written
    ''' as 0.5 and read back as the same Decimal.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property osa_suurus() As Decimal
        Get
            Return Me.osa_suurusField
        End Get
        Set
            Me.osa_suurusField = value
            Me.RaisePropertyChanged("osa_suurus")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer sets this to True when it reads an osa_suurus element and writes that element
    ''' only while this is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osa_suurusSpecified() As Boolean
        Get
            Return Me.osa_suurusFieldSpecified
        End Get
        Set
            Me.osa_suurusFieldSpecified = value
            Me.RaisePropertyChanged("osa_suurusSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Another integer-typed element kept as text. For example, 12345678901234567890 is beyond the
    ''' range of Long but still fits in this String.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
    Public Property osapandi_jarjekoht() As String
        Get
            Return Me.osapandi_jarjekohtField
        End Get
        Set
            Me.osapandi_jarjekohtField = value
            Me.RaisePropertyChanged("osapandi_jarjekoht")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property osapandi_kirjeldus() As String
        Get
            Return Me.osapandi_kirjeldusField
        End Get
        Set
            Me.osapandi_kirjeldusField = value
            Me.RaisePropertyChanged("osapandi_kirjeldus")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same date-only mapping as the owner date above. The value stays Date.MinValue when
    ''' the element is absent from the input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
    Public Property osapandi_algus_kpv() As Date
        Get
            Return Me.osapandi_algus_kpvField
        End Get
        Set
            Me.osapandi_algus_kpvField = value
            Me.RaisePropertyChanged("osapandi_algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside osapandi_algus_kpv for the start date to appear in serialized
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osapandi_algus_kpvSpecified() As Boolean
        Get
            Return Me.osapandi_algus_kpvFieldSpecified
        End Get
        Set
            Me.osapandi_algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("osapandi_algus_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=12)>  _
    Public Property osapandi_lopp_kpv() As Date
        Get
            Return Me.osapandi_lopp_kpvField
        End Get
        Set
            Me.osapandi_lopp_kpvField = value
            Me.RaisePropertyChanged("osapandi_lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with osapandi_lopp_kpv in the same way. While it is False, the end date is skipped on
    ''' write even if a real date is stored.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osapandi_lopp_kpvSpecified() As Boolean
        Get
            Return Me.osapandi_lopp_kpvFieldSpecified
        End Get
        Set
            Me.osapandi_lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("osapandi_lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order 13 writes a pandipidajad wrapper element after all other elements, and
    ''' XmlArrayItem names each child item. IsNullable False means a Nothing entry in the array is
    ''' not written as a nil item.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=13),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pandipidajad() As detailandmed_v6_pandipidaja()
        Get
            ' Returns the stored array itself. Changing one of its entries therefore alters this
            ' object without raising PropertyChanged; only assigning a new array through the
            ' setter notifies.
            Return Me.pandipidajadField
        End Get
        Set
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property
    
    ''' <summary>
    ''' Satisfies INotifyPropertyChanged. Handlers receive this instance as sender and the property
    ''' name as a string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass can raise notifications too. The name is passed on unchecked, so a
    ''' misspelled name reaches handlers exactly as given.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so objects filled by the serializer
        ' with no subscribers still load normally.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds ten elements, Order 0 through 9, with two flags for its optional dates. Its first five
''' elements have the same names, order and data types as the first five of
''' detailandmed_v6_kaardile_kantud_isik, but the two classes share no base type, so code treating
''' them alike must handle each class separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_esindusoiguse_eritingimus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    ''' <summary>
    ''' kaardi_piirkond, kaardi_nr and kande_nr are integer-typed elements kept as String.
    ''' kaardi_tyyp, which sits between them, is a plain string with no DataType.
    ''' </summary>
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private esinduse_tyypField As String
    
    ''' <summary>
    ''' Stored independently of esinduse_tyypField. No code here derives one from the other or keeps
    ''' the two in step.
    ''' </summary>
    Private esinduse_tyyp_tekstinaField As String
    
    Private esinduse_sisuField As String
    
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Defaults to False, so algus_kpv is left out of the output until a caller or the serializer
    ''' sets it.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same mapping as kirje_id in the first class: integer schema type, string storage, first
    ''' position.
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
    ''' Order 1 makes XmlSerializer write this element immediately after kirje_id. Changing Order
    ''' values changes the element sequence in the output.
    ''' </summary>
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
    
    ''' <summary>
    ''' Held as a String like the other integer-typed fields, so assigning a non-numeric value is
    ''' accepted here without complaint.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property esinduse_tyyp() As String
        Get
            Return Me.esinduse_tyypField
        End Get
        Set
            Me.esinduse_tyypField = value
            Me.RaisePropertyChanged("esinduse_tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property esinduse_tyyp_tekstina() As String
        Get
            Return Me.esinduse_tyyp_tekstinaField
        End Get
        Set
            Me.esinduse_tyyp_tekstinaField = value
            Me.RaisePropertyChanged("esinduse_tyyp_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' A free-text element with no length or format limit applied in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property esinduse_sisu() As String
        Get
            Return Me.esinduse_sisuField
        End Get
        Set
            Me.esinduse_sisuField = value
            Me.RaisePropertyChanged("esinduse_sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only on the wire. For example, a value of 10:30 on some day is written as that day
    ''' alone, and it reads back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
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
    ''' Independent of algus_kpvSpecified. A record may carry an end date with no start date, or the
    ''' reverse.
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
    ''' Each of the four classes declares its own event and raiser rather than inheriting them, so a
    ''' change to notification behaviour has to be made in every class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds two string elements and no flags. Because both are reference types, a Nothing value simply
''' omits its element, so no Specified pair is needed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_esindusoiguse_normaalregulatsioon
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private rollField As String
    
    Private sisuField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property roll() As String
        Get
            Return Me.rollField
        End Get
        Set
            Me.rollField = value
            ' Notifies with the literal name roll. If the property is renamed, this string must be
            ' updated too, or handlers will receive a name that no longer exists.
            Me.RaisePropertyChanged("roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raiser as in the other classes. It sends one notification per setter call, with nothing
    ''' batched.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The widest of the four records: thirty-five elements, Order 0 through 34, and five Specified
''' flags for its Date and Decimal members. Everything else is a String, so no format is checked
''' when a value is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_kaardile_kantud_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    ''' <summary>
    ''' eesnimiField and nimi_arinimiField are separate elements with separate events. Setting one
    ''' does not clear or rewrite the other.
    ''' </summary>
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal with a paired flag. An absent element leaves 0 here and the flag False, so code
    ''' should test osamaksSpecified before treating 0 as a real amount.
    ''' </summary>
    Private osamaksField As Decimal
    
    Private osamaksFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of osamaksField. Nothing here checks that this value is present when osamaks is,
    ''' or the other way round.
    ''' </summary>
    Private osamaksu_valuutaField As String
    
    Private osamaksu_valuuta_tekstinaField As String
    
    Private volituste_loppemise_kpvField As Date
    
    Private volituste_loppemise_kpvFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_tanav_maja_korterField As String
    
    Private aadress_postiindeksField As String
    
    ''' <summary>
    ''' The aadress_ads__ fields keep their double underscores in the XML element names, because
    ''' each property name is used unchanged as its element name.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string whose format is not checked. It is written last, at Order 34.
    ''' </summary>
    Private emailField As String
    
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
    ''' DataType integer on a String property means no numeric range applies. For example, assigning
    ''' "007" stores those three characters, and nothing here normalises them.
    ''' </summary>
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
    ''' Like the other fields, this is written in the position its Order value gives, between
    ''' kande_nr and isiku_roll.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isiku_tyyp() As String
        Get
            Return Me.isiku_tyypField
        End Get
        Set
            Me.isiku_tyypField = value
            Me.RaisePropertyChanged("isiku_tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property isiku_roll() As String
        Get
            Return Me.isiku_rollField
        End Get
        Set
            Me.isiku_rollField = value
            Me.RaisePropertyChanged("isiku_roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property isiku_roll_tekstina() As String
        Get
            Return Me.isiku_roll_tekstinaField
        End Get
        Set
            Me.isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("isiku_roll_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property nimi_arinimi() As String
        Get
            Return Me.nimi_arinimiField
        End Get
        Set
            Me.nimi_arinimiField = value
            Me.RaisePropertyChanged("nimi_arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property isikukood_registrikood() As String
        Get
            Return Me.isikukood_registrikoodField
        End Get
        Set
            Me.isikukood_registrikoodField = value
            Me.RaisePropertyChanged("isikukood_registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    ''' Maps to a date-only element. It keeps Date.MinValue when the element is absent from the
    ''' input.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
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
    ''' Gates the synniaeg element. While it is False, the date is never written, even if it was
    ''' assigned.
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
    ''' Uses the default decimal mapping. For example, 2500.00D is written with its scale, as
    ''' 2500.00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
    ''' Set to True by the serializer only when an osamaks element is actually read.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property osamaksu_valuuta() As String
        Get
            Return Me.osamaksu_valuutaField
        End Get
        Set
            Me.osamaksu_valuutaField = value
            Me.RaisePropertyChanged("osamaksu_valuuta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property osamaksu_valuuta_tekstina() As String
        Get
            Return Me.osamaksu_valuuta_tekstinaField
        End Get
        Set
            Me.osamaksu_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("osamaksu_valuuta_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only element in position 18. Its presence is governed by
    ''' volituste_loppemise_kpvSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=18)>  _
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
    ''' Must be set to True with the date for volituste_loppemise_kpv to reach the output.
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
    
    ''' <summary>
    ''' The address strings from aadress_riik through aadress_ads__tyyp occupy Order 19 to 31 and
    ''' are written in that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property aadress_ehak() As String
        Get
            Return Me.aadress_ehakField
        End Get
        Set
            Me.aadress_ehakField = value
            Me.RaisePropertyChanged("aadress_ehak")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property aadress_ehak_tekstina() As String
        Get
            Return Me.aadress_ehak_tekstinaField
        End Get
        Set
            Me.aadress_ehak_tekstinaField = value
            Me.RaisePropertyChanged("aadress_ehak_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property aadress_tanav_maja_korter() As String
        Get
            Return Me.aadress_tanav_maja_korterField
        End Get
        Set
            Me.aadress_tanav_maja_korterField = value
            Me.RaisePropertyChanged("aadress_tanav_maja_korter")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property aadress_postiindeks() As String
        Get
            Return Me.aadress_postiindeksField
        End Get
        Set
            Me.aadress_postiindeksField = value
            Me.RaisePropertyChanged("aadress_postiindeks")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    ''' <summary>
    ''' The longest element name in the class. It matches the property name exactly, underscores
    ''' included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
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
    ''' Start date at Order 32, followed by the end date at Order 33, each with its own flag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=32)>  _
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
    ''' When it is False, the algus_kpv element is skipped on write.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=33)>  _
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
    ''' Gates lopp_kpv on write and is set by the serializer when lopp_kpv is read.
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
    ''' Comes last in the element sequence because of Order 34.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            ' Fires after the assignment, in the same way as every other setter in these classes.
            Me.RaisePropertyChanged("email")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds a fresh PropertyChangedEventArgs for each raise, carrying the name passed by the
        ' setter.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
