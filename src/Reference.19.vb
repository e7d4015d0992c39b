' Plain data classes that XmlSerializer maps to and from elements of one XML namespace. Each class
' keeps its values in private backing fields behind public properties. Every setter stores the
' value and then raises PropertyChanged with that property's own name, so listeners see each
' change right after it lands. Optional dates and numbers are paired with a Boolean XxxSpecified
' property: the element is written only when that flag is True, and reading a document sets the
' flag when the element is present. The last class holds arrays of the second and third classes,
' so one serialized record of it carries both of its child lists inline.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlType places this type's elements in the producer namespace, and DebuggerStepThrough makes the
''' debugger step over these accessors. Elements are written in ascending Order, 0 to 15 here. Once
''' any member has an Order, XmlSerializer requires one on every serialized member, so a new
''' property needs its own unused Order value. The Specified properties carry no Order because
''' XmlIgnore keeps them off the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kasusaaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The identifier is held as text. The integer DataType on its property only shapes the XML
    ''' schema type, and this class never parses the value, so a digit string of any length fits
    ''' without a numeric overflow.
    ''' </summary>
    Private kirje_idField As String
    
    Private eesnimiField As String
    
    Private nimiField As String
    
    Private isikukoodField As String
    
    ''' <summary>
    ''' The foreign code, its country code and the country text are three independent strings. No
    ''' setter derives one from another, so a caller that changes one must set the others itself.
    ''' </summary>
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    ''' <summary>
    ''' A Date can't be Nothing, so an unset value is Date's default, the earliest representable
    ''' day, rather than absent. That is why a separate presence flag follows.
    ''' </summary>
    Private synniaegField As Date
    
    ''' <summary>
    ''' This is the presence flag for synniaegField. It stays False until it is set, or until a
    ''' document being read contains the element. While it is False the date is not written, even
    ''' when it holds a real value.
    ''' </summary>
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each code here is stored beside its _tekstina text form, and nothing keeps a pair in step.
    ''' Setting aadress_riik leaves aadress_riik_tekstina as it was.
    ''' </summary>
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private kontrolli_teostamise_viisField As String
    
    Private kontrolli_teostamise_viis_tekstinaField As String
    
    Private lopetamise_liikField As String
    
    Private lopetamise_liik_tekstinaField As String
    
    ''' <summary>
    ''' The start and end dates each use the same value-plus-flag pairing. The two pairs are
    ''' independent, so either one may be written without the other, and nothing here compares the
    ''' two dates.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 makes the identifier the first child element of every serialized instance of this
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            ' The event fires after the field is assigned, so a handler that reads the property
            ' sees the new value. There is no equality check, so assigning the same value again
            ' still raises the event.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property isikukood() As String
        Get
            Return Me.isikukoodField
        End Get
        Set
            Me.isikukoodField = value
            Me.RaisePropertyChanged("isikukood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
    ''' With DataType date, only the day part of the Date is written, in xsd:date form. A time of
    ''' day such as 14:30 held in the value is dropped, and reading the element back yields that day
    ''' at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to synniaeg only
    ''' through the name pattern of the member name plus Specified, so renaming either property
    ''' silently breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property synniaegSpecified() As Boolean
        Get
            Return Me.synniaegFieldSpecified
        End Get
        Set
            ' Setting the flag does not touch the date, and setting the date does not set the
            ' flag. A caller who assigns only synniaeg therefore gets no synniaeg element in the
            ' output at all.
            Me.synniaegFieldSpecified = value
            Me.RaisePropertyChanged("synniaegSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property kontrolli_teostamise_viis() As String
        Get
            Return Me.kontrolli_teostamise_viisField
        End Get
        Set
            Me.kontrolli_teostamise_viisField = value
            Me.RaisePropertyChanged("kontrolli_teostamise_viis")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property kontrolli_teostamise_viis_tekstina() As String
        Get
            Return Me.kontrolli_teostamise_viis_tekstinaField
        End Get
        Set
            Me.kontrolli_teostamise_viis_tekstinaField = value
            Me.RaisePropertyChanged("kontrolli_teostamise_viis_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property lopetamise_liik() As String
        Get
            Return Me.lopetamise_liikField
        End Get
        Set
            Me.lopetamise_liikField = value
            Me.RaisePropertyChanged("lopetamise_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property lopetamise_liik_tekstina() As String
        Get
            Return Me.lopetamise_liik_tekstinaField
        End Get
        Set
            Me.lopetamise_liik_tekstinaField = value
            Me.RaisePropertyChanged("lopetamise_liik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' The element sits at Order 14. When algus_kpvSpecified is False, the writer goes from
    ''' lopetamise_liik_tekstina (Order 13) straight to lopp_kpv, or to the end of the element if
    ''' that is unflagged too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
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
    ''' The end-date flag works exactly like the start-date flag. After a read, False here means the
    ''' source lacked the element, and lopp_kpv then holds Date's default.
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
    ''' Listeners attach here. Every setter in the class funnels through RaisePropertyChanged below,
    ''' and the class keeps no other state shared between properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters cost little without
    ''' listeners. The names arrive as string literals, so renaming a property means updating its
    ''' literal too. The method is Protected, so a derived class can raise the event as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is a small record: an identifier, a code with its text form, a free text and an optional
''' date range, written in Order 0 to 5. Here it is the element type of the kitsendused array in the
''' last class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_hy_kitsendus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    ''' <summary>
    ''' tyyp and tyyp_tekstina are stored separately with no link between them. Assigning one raises
    ''' PropertyChanged only for that one and leaves the other untouched.
    ''' </summary>
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    ''' <summary>
    ''' A plain string at Order 3 with no IsNullable setting, so a value of Nothing is simply left
    ''' out when writing rather than written as nil.
    ''' </summary>
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' The identifier again has Order 0, so each item element of this type starts with its kirje_id
    ''' when that value is not Nothing.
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
    ''' This is a date-only element at Order 4. With algus_kpvSpecified False, the writer goes from
    ''' sisu (Order 3) directly to lopp_kpv if that is flagged, or to the end of the item.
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
    
    ''' <summary>
    ''' This must be True for algus_kpv to be written. After a read, False means the item had no
    ''' such element.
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
    
    ''' <summary>
    ''' The end date follows the same rule. An item with neither flag set serializes as only
    ''' kirje_id, tyyp, tyyp_tekstina and sisu, and any of those that are Nothing are omitted as
    ''' well.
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
    ''' Each class declares its own event. A listener on a parent object therefore hears nothing
    ''' when an item inside one of its arrays changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Identical in shape to the raiser in the first class. The event argument carries only the
    ''' name, so a handler has to read the property to get the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the widest record here, with 29 ordered elements, Order 0 to 28. It mixes identity
''' texts, an optional date and amount, address parts, two integer texts, a date range and a
''' trailing grupp value. In this file it is the item type of the liikmed array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_hy_liige
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private isiku_tyypField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    ''' <summary>
    ''' One string holds whichever identifier fits the record. This class applies no format check to
    ''' it, and the isiku_tyyp value beside it is not consulted.
    ''' </summary>
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal defaults to 0, so a zero amount can't be told apart from an unset one without
    ''' osamaksFieldSpecified.
    ''' </summary>
    Private osamaksField As Decimal
    
    Private osamaksFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private aadress_ehakField As String
    
    Private aadress_ehak_tekstinaField As String
    
    Private aadress_tanav_maja_korterField As String
    
    ''' <summary>
    ''' The aadress_ads__ strings are written at Order 15 to 21. No ElementName override is given,
    ''' so the element names are the property names exactly, double underscore included.
    ''' </summary>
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
    ''' Unlike the other strings, Nothing here is written as an empty element with xsi:nil set to
    ''' true instead of being left out. Such an element reads back as Nothing.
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
    ''' This date is written at Order 8, day part only, and only while synniaegSpecified is True.
    ''' The flag below is the sole switch.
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
    ''' The amount is written only when osamaksSpecified is True. With osamaks at 2500.50 and the
    ''' flag False, no element appears. With osamaks at 0 and the flag True, an element holding 0 is
    ''' written.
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
    ''' Readers should test this flag before trusting osamaks, since an absent element leaves the
    ''' amount at 0 and the flag at False.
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
    ''' Another code-and-text pair, at Order 22 and 23. As elsewhere, the two strings are
    ''' independent and neither is validated here.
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
    ''' This and murdosa_nimetaja are two separate integer texts, at Order 24 and 25. Nothing in
    ''' this class combines or checks them, so either one may be Nothing or hold any digit string on
    ''' its own.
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
    
    ''' <summary>
    ''' The start and end dates at Order 26 and 27 keep the same value-plus-flag rule and write only
    ''' their day part.
    ''' </summary>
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
    ''' This is the last element, at Order 28. Orders 0 to 27 are all taken, so a new member placed
    ''' before it in the XML means renumbering.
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
    ''' Each instance of this class raises its own event. Containers holding it in an array are not
    ''' notified of changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The property-name literal passed here has to match the property exactly for binding code to
    ''' find it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the parent record. Its scalar fields are at Order 0 to 6, followed by two wrapped arrays
''' of child records at Order 7 and 8. One element of this type carries its nested liikmed and
''' kitsendused lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_hooneyhistu_liige
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private liikmesuse_nrField As String
    
    ''' <summary>
    ''' A Nullable Decimal plus a Specified flag gives three written states. With the flag False,
    ''' the element is omitted. With the flag True and Nothing, an xsi:nil element is written. With
    ''' the flag True and 12.5, the value 12.5 is written.
    ''' </summary>
    Private pindalaField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' This gates pindala's output just as the date flags gate theirs, independently of whether the
    ''' nullable holds a value.
    ''' </summary>
    Private pindalaFieldSpecified As Boolean
    
    ''' <summary>
    ''' This pair uses the same separate-integer-text pattern as in the member record, at Order 3
    ''' and 4. No division or zero check happens here.
    ''' </summary>
    Private maksumaara_lugejaField As String
    
    Private maksumaara_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' The arrays are held by reference. The getter hands out this same array, so replacing an
    ''' entry inside it changes this object without raising PropertyChanged. Only assigning a whole
    ''' new array raises the event.
    ''' </summary>
    Private liikmedField() As detailandmed_x6v3_hy_liige
    
    ''' <summary>
    ''' This array has the same reference semantics as liikmedField. The two arrays are independent,
    ''' and nothing keeps their lengths or entries related.
    ''' </summary>
    Private kitsendusedField() As detailandmed_x6v3_hy_kitsendus
    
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
    ''' IsNullable lets a Nothing value be written as nil rather than dropped, but only while
    ''' pindalaSpecified is True.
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
    
    ''' <summary>
    ''' The end date of this parent record comes before both arrays in the output, at Order 6.
    ''' </summary>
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
    ''' The array is written as a liikmed wrapper element holding one item element per entry. With
    ''' IsNullable False on the items, Nothing entries are skipped rather than written as nil, and a
    ''' Nothing array leaves the wrapper out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property liikmed() As detailandmed_x6v3_hy_liige()
        Get
            Return Me.liikmedField
        End Get
        Set
            ' Assigning a new array raises liikmed once. Later edits to individual members raise
            ' events only on those member objects.
            Me.liikmedField = value
            Me.RaisePropertyChanged("liikmed")
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same wrapper-and-item layout at Order 8, so kitsendused always follows liikmed
    ''' in the output. Both lists use the name item for their entries and are told apart by their
    ''' wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kitsendused() As detailandmed_x6v3_hy_kitsendus()
        Get
            Return Me.kitsendusedField
        End Get
        Set
            Me.kitsendusedField = value
            Me.RaisePropertyChanged("kitsendused")
        End Set
    End Property
    
    ''' <summary>
    ''' A listener here hears only assignments to this record's own properties, including
    ''' whole-array replacements, but not edits inside child records.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised after every setter in this class, with no equality check and no batching. Setting all
    ''' nine properties therefore raises nine separate events.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
