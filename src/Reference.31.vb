' Two plain data classes are defined for use with XmlSerializer, and both are tied to the same
' producer XML namespace. detailandmed_v6_hy_liige is a flat record of string, Date and Decimal
' elements. detailandmed_v6_hooneyhistu_liige has its own scalar elements plus arrays of
' detailandmed_v6_hy_liige and detailandmed_v6_hy_kitsendus, so reading one container builds the
' whole nested graph. Every property setter stores the value and then raises PropertyChanged with
' the property's name. Optional value-type elements are paired with a companion Specified flag
' that the serializer consults, so callers must set the value and its flag together.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every element property carries an explicit Order, and XmlSerializer requires that either all or
''' none of a type's members use Order. Any property added here therefore needs its own Order value,
''' and renumbering changes the element sequence that is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_hy_liige
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private isiku_tyypField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    ''' <summary>
    ''' Date cannot be Nothing, so an absent element leaves this at Date.MinValue. Only
    ''' synniaegFieldSpecified tells an absent value apart from a real one.
    ''' </summary>
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds zero both when the element was absent and when it was present as 0.
    ''' osamaksFieldSpecified is the only way to tell these two cases apart.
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
    ''' XmlSerializer maps the XML integer type to a String property, so the value is kept as text
    ''' and is not limited to the range of Long. The text is not checked when the property is set in
    ''' code.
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
    ''' With IsNullable true, a Nothing value is written as an empty element marked xsi:nil instead
    ''' of being left out. The other String elements in this class are simply omitted when they are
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
    ''' DataType date makes the serializer write and read only the calendar part of the value. Any
    ''' time of day set on the Date is dropped on output.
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
    
    ''' <summary>
    ''' XmlSerializer writes synniaeg only when this flag is True, and sets it to True when it reads
    ''' that element. Setting synniaeg alone does not change the flag, so a value assigned without
    ''' also setting this flag is never sent.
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
    ''' This element is written only when osamaksSpecified is True. For example, with osamaks =
    ''' 2500.50 and the flag False, no element is emitted. Once the flag is True, the element is
    ''' written with the text 2500.50.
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
    ''' Like the other Specified properties, this is ignored as an element itself. It raises its own
    ''' PropertyChanged notification, separate from the one raised by osamaks.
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
    ''' This is another integer-typed String. murdosa_nimetaja is stored the same way, and nothing
    ''' here relates the two values or rejects a zero.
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
    ''' Date-only element. It is emitted only when algus_kpvSpecified is True, and Date.MinValue
    ''' stands in when the element was absent.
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
    
    ''' <summary>
    ''' This flag is independent of lopp_kpvSpecified, so either date can be present without the
    ''' other.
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
    ''' Nothing here compares this value with algus_kpv, so an end earlier than the start is
    ''' accepted as is.
    ''' </summary>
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
    ''' Integer-typed String and the last element in the sequence. A new element must take an Order
    ''' above 28 to keep the existing order unchanged.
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
    ''' Listeners attached here are notified on every property assignment, including assignments
    ''' made by XmlSerializer while it fills a new instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event for every assignment, even when the new value equals the old one. The name
    ''' passed in is the literal string used by each setter, so renaming a property also requires
    ''' changing that string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' When no handler is attached, VB's RaiseEvent does nothing, so setters can run on freshly
        ' created objects without any checks.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The same serializer rules apply here as for detailandmed_v6_hy_liige: explicit Order on every
''' element, Specified flags for the optional dates, and a change notification from every setter.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class detailandmed_v6_hooneyhistu_liige
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private liikmesuse_nrField As String
    
    ''' <summary>
    ''' A nullable Decimal, unlike the plain Decimal in detailandmed_v6_hy_liige. Nothing here
    ''' therefore means "no value" without needing a sentinel.
    ''' </summary>
    Private pindalaField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' The serializer writes pindala only when this is True. If it is True and pindala is Nothing,
    ''' the IsNullable setting makes the element appear as an empty xsi:nil element rather than
    ''' being left out.
    ''' </summary>
    Private pindalaFieldSpecified As Boolean
    
    Private maksumaara_lugejaField As String
    
    Private maksumaara_nimetajaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Private liikmedField() As detailandmed_v6_hy_liige
    
    Private kitsendusedField() As detailandmed_v6_hy_kitsendus
    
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
    ''' Three output cases follow from this attribute and the flag: flag False means no element,
    ''' flag True with a number means that number, and flag True with Nothing means a nil element.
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
    ''' Integer-typed Strings like murdosa_lugeja and murdosa_nimetaja in the other class.
    ''' maksumaara_nimetaja is stored the same way, and neither value is parsed or validated here.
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
    
    ''' <summary>
    ''' Date-only element, emitted only when algus_kpvSpecified is True. It has the same defaulting
    ''' to Date.MinValue as in the other class.
    ''' </summary>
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
    ''' The array is written inside a wrapper element named liikmed, with each entry as an element
    ''' named item that is read back as a detailandmed_v6_hy_liige. When the array itself is
    ''' Nothing, the wrapper element is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property liikmed() As detailandmed_v6_hy_liige()
        Get
            Return Me.liikmedField
        End Get
        Set
            ' The array reference is stored as is, not copied. Changing an element of the array
            ' later raises no PropertyChanged event here; only assigning a new array does.
            Me.liikmedField = value
            Me.RaisePropertyChanged("liikmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same wrapper-and-item layout as liikmed, but each item maps to
    ''' detailandmed_v6_hy_kitsendus. It comes after liikmed in the written sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kitsendused() As detailandmed_v6_hy_kitsendus()
        Get
            Return Me.kitsendusedField
        End Get
        Set
            Me.kitsendusedField = value
            Me.RaisePropertyChanged("kitsendused")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and raiser, because the two types share no base class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for members it adds, using the same
    ''' sender and argument shape.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
