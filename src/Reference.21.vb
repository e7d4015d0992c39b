' Four data classes that XmlSerializer maps to and from XML elements in one fixed XML namespace,
' each holding one record as text, date and decimal values. Every public property reads or writes
' a private backing field, and its setter then raises PropertyChanged through the class's own
' RaisePropertyChanged, so bound listeners see each assignment. Each Date or Decimal value has a
' companion Boolean "Specified" property that XmlSerializer uses to decide whether the element
' exists in the XML. The Order arguments fix the sequence of child elements.
' detailandmed_x6v3_osa_pant refers to detailandmed_x6v3_pandipidaja through an array.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Holds one record whose fields map to child elements in ascending Order, from 0 for kirje_id to
''' 13 for the pandipidajad list. No property gives an ElementName, so XmlSerializer uses each
''' property's name as the element name, and renaming a property changes the XML it reads and
''' writes. Serializable also allows runtime serialization, which copies the private fields.
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_osa_pant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has type String even though its element is declared as an XML integer, so the digits are
    ''' kept as text. The value is not limited to the range of any .NET numeric type, and no
    ''' arithmetic is done on it here.
    ''' </summary>
    Private kirje_idField As String
    
    Private osapant_voi_tingimuslik_voorandamineField As String
    
    Private osa_omaniku_liikField As String
    
    Private osa_omaniku_isikukood_registrikoodField As String
    
    Private osa_omaniku_valis_koodField As String
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so an element that is absent still leaves this
    ''' at Date's default value. Read osa_omaniku_synniaegFieldSpecified to tell a missing date from
    ''' a real one.
    ''' </summary>
    Private osa_omaniku_synniaegField As Date
    
    ''' <summary>
    ''' Set to True by XmlSerializer when the matching date element is present in the input. On
    ''' output the element is written only when this is True.
    ''' </summary>
    Private osa_omaniku_synniaegFieldSpecified As Boolean
    
    Private osa_omaniku_nimiField As String
    
    Private osa_omaniku_eesnimiField As String
    
    ''' <summary>
    ''' Defaults to 0 when the element is absent, so a 0 here means nothing unless
    ''' osa_suurusFieldSpecified is True.
    ''' </summary>
    Private osa_suurusField As Decimal
    
    Private osa_suurusFieldSpecified As Boolean
    
    Private osapandi_jarjekohtField As String
    
    Private osapandi_kirjeldusField As String
    
    Private osapandi_algus_kpvField As Date
    
    Private osapandi_algus_kpvFieldSpecified As Boolean
    
    Private osapandi_lopp_kpvField As Date
    
    Private osapandi_lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs the pandipidajad list. It stays Nothing until something assigns it, and nothing here
    ''' creates an empty array, so code that reads it must allow for Nothing.
    ''' </summary>
    Private pandipidajadField() As detailandmed_x6v3_pandipidaja
    
    ''' <summary>
    ''' DataType "integer" makes the serializer treat the text as an XML integer, while the .NET
    ''' side keeps it as a String. Order 0 puts this element first among the children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads kirje_id
            ' back gets the new value. There is no equality check, so assigning the same value
            ' again still raises the event.
            Me.kirje_idField = value
            ' The name passed here is a literal that must match the property name exactly. A
            ' listener that filters on the name stops matching if the property is renamed and this
            ' string is not changed with it.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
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
    ''' DataType "date" makes the serializer write only the calendar date, and any time of day in
    ''' the Date value is dropped. For example, a value of 14:30 on some day is written as just that
    ''' day and read back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property osa_omaniku_synniaeg() As Date
        Get
            Return Me.osa_omaniku_synniaegField
        End Get
        Set
            ' Assigning a date does not set osa_omaniku_synniaegSpecified. Code that builds an
            ' outgoing record must also set that flag to True, or the element is left out of the
            ' XML.
            Me.osa_omaniku_synniaegField = value
            Me.RaisePropertyChanged("osa_omaniku_synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer links it to
    ''' osa_omaniku_synniaeg only because its name is that property's name followed by "Specified",
    ''' so renaming either one breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osa_omaniku_synniaegSpecified() As Boolean
        Get
            Return Me.osa_omaniku_synniaegFieldSpecified
        End Get
        Set
            Me.osa_omaniku_synniaegFieldSpecified = value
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
    ''' No DataType is given, so the serializer writes the Decimal with its standard
    ''' invariant-culture XML format. That format does not depend on the thread culture.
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
    ''' Works the same way for osa_suurus as the date flags do for their dates. False means the
    ''' decimal is left out on write, and a value of 0 read back cannot be told apart from a missing
    ''' element.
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
    ''' This is another XML integer held as text. Like kirje_id, it is never parsed into a number in
    ''' this class, so ordering or comparing these values as strings would not give numeric order.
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
    ''' The start date and the end date below each have their own Specified flag. Either can be
    ''' present without the other, and nothing here checks that one comes before the other.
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
    ''' XmlArray writes a wrapper element named after the property at position 13, with each entry
    ''' inside it as an "item" element. IsNullable false means a Nothing entry gets no nil-marked
    ''' "item" element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=13)>  _
    Public Property pandipidajad() As detailandmed_x6v3_pandipidaja()
        Get
            Return Me.pandipidajadField
        End Get
        Set
            ' The setter stores the caller's array reference as is. Changing elements inside that
            ' array afterwards raises no PropertyChanged, because only assigning a new array
            ' reaches RaisePropertyChanged.
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements, so listeners that bind through INotifyPropertyChanged get the same
    ''' event that RaisePropertyChanged fires.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter above goes through this method. Since it is Protected, a derived class can
    ''' raise the event for its own properties by the same route.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached. An instance that XmlSerializer
        ' creates has no handlers while it is being filled, so deserializing raises no visible
        ' notifications.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds one record with card and entry identifiers, type and content text, and an optional start
''' and end date, in the same property-plus-event pattern as the class above. It has ten elements,
''' in Order 0 to 9.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_esindusoiguse_eritingimus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every field declared as an XML integer in these classes, this is text. An empty string
    ''' and Nothing stay different values here, because no conversion is done.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private esinduse_tyypField As String
    
    Private esinduse_tyyp_tekstinaField As String
    
    Private esinduse_sisuField As String
    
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
    ''' kaardi_piirkond, kaardi_nr and kande_nr all use DataType "integer" and are held as strings,
    ''' while kaardi_tyyp between them has no DataType and is plain text.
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
    
    ''' <summary>
    ''' This text element is written right after esinduse_tyyp. Both are stored as given, and
    ''' nothing in this class keeps the two consistent with each other.
    ''' </summary>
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
    ''' Only the date part is serialized, as with the other "date" elements. algus_kpvSpecified
    ''' below decides whether it is written at all.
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
    
    ''' <summary>
    ''' This must be True for algus_kpv to reach the XML. Deserializing sets it from whether the
    ''' element was present.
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
    ''' This is an optional end date with its own flag. A record with no end element reads back with
    ''' lopp_kpvSpecified False and lopp_kpv at Date's default value.
    ''' </summary>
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
    ''' This class has its own event and raiser, with no shared base, so every class in this file
    ''' repeats this pair.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Takes any string without checking it, so a name that matches no property is still passed on
    ''' to listeners.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The smallest record type here, with two text elements: roll first, then sisu. Neither has a
''' Specified flag, because String can be Nothing, and the serializer leaves out an element whose
''' value is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_esindusoiguse_normaalregulatsioon
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The setter stores whatever string it is given, including Nothing or an empty string, without
    ''' checking it.
    ''' </summary>
    Private rollField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' Order 0 puts roll before sisu. Listing the properties in another source order would not
    ''' change the XML, because only the Order values control the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property roll() As String
        Get
            Return Me.rollField
        End Get
        Set
            Me.rollField = value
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
            ' The event is raised on every assignment, which lets a UI bound to roll and sisu
            ' refresh.
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The widest record type here, with 35 elements in Order 0 to 34, covering identifiers, names,
''' codes with their text forms, a decimal amount with its currency, an address split into many
''' parts, dates and an email. Four Date values and one Decimal each have a Specified flag. All
''' other values are strings, and a string element is left out when its value is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kaardile_kantud_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text holding an XML integer, the same as kirje_id in the other classes.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    ''' <summary>
    ''' Several values here come in pairs, a code and a matching "_tekstina" string, such as
    ''' isiku_roll and isiku_roll_tekstina. The pairs are independent fields, and setting one does
    ''' not update the other.
    ''' </summary>
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    ''' <summary>
    ''' This is an optional birth date. Without synniaegFieldSpecified set, the serializer leaves it
    ''' out.
    ''' </summary>
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' This amount is optional through osamaksFieldSpecified. The currency code and its text are
    ''' separate strings that are serialized whether or not the amount is.
    ''' </summary>
    Private osamaksField As Decimal
    
    Private osamaksFieldSpecified As Boolean
    
    Private osamaksu_valuutaField As String
    
    Private osamaksu_valuuta_tekstinaField As String
    
    ''' <summary>
    ''' This date has its own Specified flag, separate from algus_kpv and lopp_kpv below, so each of
    ''' the three dates can be present or absent on its own.
    ''' </summary>
    Private volituste_loppemise_kpvField As Date
    
    Private volituste_loppemise_kpvFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_tanav_maja_korterField As String
    
    Private aadress_postiindeksField As String
    
    ''' <summary>
    ''' The double underscore is part of the member name, so it also appears in the element name
    ''' exactly as written. It must be kept as is, or the element will no longer match.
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
    
    Private emailField As String
    
    ''' <summary>
    ''' Order 0 to 4 repeat the same identifier and card elements as
    ''' detailandmed_x6v3_esindusoiguse_eritingimus, with the same integer-as-text rule for four of
    ''' them.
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
    ''' The serializer writes this as a date only, and any time of day in the value is lost.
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
    ''' This is the presence flag for synniaeg. Setting synniaeg alone does not make it appear in
    ''' the output.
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
    ''' The decimal is written in invariant format. It is meaningful only when osamaksSpecified is
    ''' True, because an absent element also reads back as 0.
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
    ''' Linked to osamaks by name alone, the same rule as for the other Specified properties.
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
    ''' This is a date-only element at Order 18 with its own Specified flag. A time of day in the
    ''' value is dropped on write.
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
    ''' This must be set to True along with volituste_loppemise_kpv, or the date is not sent.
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
    ''' Order 19 to 31 are address parts, all plain strings. Each is written only when it is not
    ''' Nothing, so any mix of them can appear.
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
    
    ''' <summary>
    ''' The aadress_ads__ group from Order 25 to 31 holds strings only, so any identifiers in it are
    ''' kept exactly as received, with no numeric parsing.
    ''' </summary>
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
    ''' This start date is optional through algus_kpvSpecified and is written as a date only.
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
    ''' This is the matching optional end date. Nothing here checks it against algus_kpv.
    ''' </summary>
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
    ''' This is the last element at Order 34 and is plain text. No format check is done on the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("email")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is separate from the ones in the other three classes. A listener must subscribe
    ''' to each instance it watches.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class calls this method right after it stores its field, so the event
    ''' args always carry the property's own name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
