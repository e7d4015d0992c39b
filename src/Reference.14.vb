' Defines the XML data types for one business-registry query over a web service: a request, the
' wrapper that carries it, and a response that echoes the request and holds the list of companies
' found. Companies, addresses and annual reports are also represented as their own types.
' XmlSerializer reads and writes every class, so element order, namespace, nullability and the
' *Specified flags together decide the exact XML produced. Every property setter stores its value
' and then raises PropertyChanged with the property's name, so UI bindings can follow changes. The
' caller fills an ettevotjaRekvisiidid_v2_paring and puts it in ettevotjaRekvisiidid_v2.keha; the
' reply is read into ettevotjaRekvisiidid_v2Response, whose keha.ettevotjad holds the results.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace puts every element of this type in the producer namespace, so changing it
''' would stop the serializer from matching the service's XML. DebuggerStepThrough makes the
''' debugger step over these accessors rather than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_evaadress
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields start as Nothing. The first four properties are marked IsNullable, so a
    ''' Nothing there is written as an empty element with xsi:nil="true". The seven ads_ properties
    ''' have no such mark, so a Nothing there drops the element from the output.
    ''' </summary>
    Private asukoht_ettevotja_aadressisField As String
    
    ''' <summary>
    ''' The Order values run from 0 to 10 in field order, and the serializer writes and expects the
    ''' elements in that sequence. If one member of a class has an Order, XmlSerializer requires all
    ''' of its serialized members to have one, so a new property must get an Order as well.
    ''' </summary>
    Private asukoha_ehak_koodField As String
    
    Private asukoha_ehak_tekstinaField As String
    
    Private indeks_ettevotja_aadressisField As String
    
    Private ads_adr_idField As String
    
    Private ads_oidField As String
    
    Private ads_normaliseeritud_taisaadressField As String
    
    Private ads_adob_idField As String
    
    Private ads_koodaadressField As String
    
    Private ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private ads_tyypField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property asukoht_ettevotja_aadressis() As String
        Get
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back sees the new value. The event fires on every assignment, even when the
            ' value is the same.
            Me.asukoht_ettevotja_aadressisField = value
            ' The name is a string literal, so renaming the property without changing this text
            ' would notify bindings about a name that no longer exists.
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property asukoha_ehak_kood() As String
        Get
            Return Me.asukoha_ehak_koodField
        End Get
        Set
            Me.asukoha_ehak_koodField = value
            Me.RaisePropertyChanged("asukoha_ehak_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property asukoha_ehak_tekstina() As String
        Get
            Return Me.asukoha_ehak_tekstinaField
        End Get
        Set
            Me.asukoha_ehak_tekstinaField = value
            Me.RaisePropertyChanged("asukoha_ehak_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property indeks_ettevotja_aadressis() As String
        Get
            Return Me.indeks_ettevotja_aadressisField
        End Get
        Set
            Me.indeks_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("indeks_ettevotja_aadressis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ads_adr_id() As String
        Get
            Return Me.ads_adr_idField
        End Get
        Set
            ' The ads_ values are kept as strings, so this class parses or checks none of them,
            ' including the ones named as ids.
            Me.ads_adr_idField = value
            Me.RaisePropertyChanged("ads_adr_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property ads_oid() As String
        Get
            Return Me.ads_oidField
        End Get
        Set
            Me.ads_oidField = value
            Me.RaisePropertyChanged("ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ads_adob_id() As String
        Get
            Return Me.ads_adob_idField
        End Get
        Set
            Me.ads_adob_idField = value
            Me.RaisePropertyChanged("ads_adob_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property ads_koodaadress() As String
        Get
            Return Me.ads_koodaadressField
        End Get
        Set
            Me.ads_koodaadressField = value
            Me.RaisePropertyChanged("ads_koodaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property ads_tyyp() As String
        Get
            Return Me.ads_tyypField
        End Get
        Set
            Me.ads_tyypField = value
            Me.RaisePropertyChanged("ads_tyyp")
        End Set
    End Property
    
    ''' <summary>
    ''' Implementing INotifyPropertyChanged lets data binding subscribe to this event, and every
    ''' setter in the class feeds it through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' It is Protected so that derived classes can raise the same notification for their own
    ''' properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters stay
        ' cheap on objects nobody observes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_maj_aruanne
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer cannot be Nothing, so a value of 0 alone cannot tell "year 0" apart from "no year
    ''' given". The paired flag below carries that difference.
    ''' </summary>
    Private aastaField As Integer
    
    ''' <summary>
    ''' The serializer writes aasta only when aastaSpecified is True, and it sets the flag to True
    ''' while reading if the element is present. Worked example: aasta=0 with the flag False
    ''' produces no element, while aasta=0 with the flag True produces &lt;aasta&gt;0&lt;/aasta&gt;.
    ''' XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    Private aastaFieldSpecified As Boolean
    
    ''' <summary>
    ''' An unset Date holds Date.MinValue, and because of the Specified flag that default is never
    ''' written unless the caller turns the flag on.
    ''' </summary>
    Private majandusaasta_algusField As Date
    
    Private majandusaasta_algusFieldSpecified As Boolean
    
    Private majandusaasta_loppField As Date
    
    Private majandusaasta_loppFieldSpecified As Boolean
    
    ''' <summary>
    ''' aruande_liik is a reference type with no Specified flag and no IsNullable, so it is written
    ''' when not Nothing and left out when Nothing.
    ''' </summary>
    Private aruande_liikField As String
    
    Private esitamise_aegField As Date
    
    Private esitamise_aegFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aasta() As Integer
        Get
            Return Me.aastaField
        End Get
        Set
            ' Setting aasta does not change aastaSpecified, so a caller that sets only the value
            ' sends nothing. Both properties must be set.
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aastaSpecified() As Boolean
        Get
            Return Me.aastaFieldSpecified
        End Get
        Set
            Me.aastaFieldSpecified = value
            Me.RaisePropertyChanged("aastaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property majandusaasta_algus() As Date
        Get
            Return Me.majandusaasta_algusField
        End Get
        Set
            ' DataType "date" maps to xsd:date, so only the calendar date is written and any time
            ' of day in the value is dropped.
            Me.majandusaasta_algusField = value
            Me.RaisePropertyChanged("majandusaasta_algus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_algusSpecified() As Boolean
        Get
            Return Me.majandusaasta_algusFieldSpecified
        End Get
        Set
            Me.majandusaasta_algusFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_algusSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property majandusaasta_lopp() As Date
        Get
            Return Me.majandusaasta_loppField
        End Get
        Set
            Me.majandusaasta_loppField = value
            Me.RaisePropertyChanged("majandusaasta_lopp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_loppSpecified() As Boolean
        Get
            Return Me.majandusaasta_loppFieldSpecified
        End Get
        Set
            Me.majandusaasta_loppFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_loppSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property aruande_liik() As String
        Get
            Return Me.aruande_liikField
        End Get
        Set
            Me.aruande_liikField = value
            Me.RaisePropertyChanged("aruande_liik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property esitamise_aeg() As Date
        Get
            ' esitamise_aeg is also xsd:date, so a time of submission does not survive a round
            ' trip through the XML, only the day does.
            Return Me.esitamise_aegField
        End Get
        Set
            Me.esitamise_aegField = value
            Me.RaisePropertyChanged("esitamise_aeg")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esitamise_aegSpecified() As Boolean
        Get
            Return Me.esitamise_aegFieldSpecified
        End Get
        Set
            Me.esitamise_aegFieldSpecified = value
            Me.RaisePropertyChanged("esitamise_aegSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class here declares its own event and raiser instead of sharing a base class, so a
    ''' change to notification behaviour has to be made in every class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same behaviour as the raiser in the other classes. With no handlers attached, nothing
    ''' happens.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_v2_ettevote
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The nested address, land-register address and annual-report members use the rekvisiidid_v2_
    ''' types, not the rekvisiidid_evaadress and rekvisiidid_maj_aruanne classes declared above, so
    ''' changing those classes does not change this one.
    ''' </summary>
    Private nimiField As String
    
    Private ariregistri_koodField As String
    
    Private kmkr_nrField As String
    
    Private ettevotja_staatusField As String
    
    Private ettevotja_staatus_tekstinaField As String
    
    ''' <summary>
    ''' Nullable date with both IsNullable and a Specified flag gives three outcomes on output. Flag
    ''' False means no element. Flag True with Nothing means an xsi:nil element. Flag True with a
    ''' value means an xsd:date element.
    ''' </summary>
    Private ettevotja_kustutamise_kpvField As System.Nullable(Of Date)
    
    Private ettevotja_kustutamise_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable means a Nothing address is written as a nil element instead of being omitted.
    ''' </summary>
    Private ettevotja_aadressField As rekvisiidid_v2_evaadress
    
    ''' <summary>
    ''' XmlArray writes a wrapper element named after the property, with one "item" child per entry.
    ''' Because the array is IsNullable, a Nothing array is written as a nil wrapper, while an empty
    ''' array gives an empty wrapper.
    ''' </summary>
    Private ky_kinnistu_aadressidField() As rekvisiidid_v2_ky_kinnaadress
    
    ''' <summary>
    ''' This Boolean is written only when its Specified flag is True, so a False value stays
    ''' distinct from "not reported".
    ''' </summary>
    Private info_kohustuse_taitmise_kohtaField As Boolean
    
    Private info_kohustuse_taitmise_kohtaFieldSpecified As Boolean
    
    ''' <summary>
    ''' This array has no IsNullable on its wrapper, so a Nothing array drops the wrapper element
    ''' entirely. Its entries are named "aruanne", not "item".
    ''' </summary>
    Private majandusaasta_aruandedField() As rekvisiidid_v2_maj_aruanne
    
    ''' <summary>
    ''' Same Specified pattern as the other Boolean: without the flag, maksuvola_info is not sent,
    ''' whatever its value.
    ''' </summary>
    Private maksuvola_infoField As Boolean
    
    Private maksuvola_infoFieldSpecified As Boolean
    
    Private teabesysteemi_linkField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property kmkr_nr() As String
        Get
            Return Me.kmkr_nrField
        End Get
        Set
            Me.kmkr_nrField = value
            Me.RaisePropertyChanged("kmkr_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ettevotja_staatus() As String
        Get
            Return Me.ettevotja_staatusField
        End Get
        Set
            Me.ettevotja_staatusField = value
            Me.RaisePropertyChanged("ettevotja_staatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ettevotja_staatus_tekstina() As String
        Get
            Return Me.ettevotja_staatus_tekstinaField
        End Get
        Set
            Me.ettevotja_staatus_tekstinaField = value
            Me.RaisePropertyChanged("ettevotja_staatus_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=5)>  _
    Public Property ettevotja_kustutamise_kpv() As System.Nullable(Of Date)
        Get
            Return Me.ettevotja_kustutamise_kpvField
        End Get
        Set
            ' Assigning Nothing here does not clear the Specified flag. With the flag still True
            ' the element stays and is written as nil.
            Me.ettevotja_kustutamise_kpvField = value
            Me.RaisePropertyChanged("ettevotja_kustutamise_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ettevotja_kustutamise_kpvSpecified() As Boolean
        Get
            Return Me.ettevotja_kustutamise_kpvFieldSpecified
        End Get
        Set
            Me.ettevotja_kustutamise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("ettevotja_kustutamise_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ettevotja_aadress() As rekvisiidid_v2_evaadress
        Get
            Return Me.ettevotja_aadressField
        End Get
        Set
            Me.ettevotja_aadressField = value
            Me.RaisePropertyChanged("ettevotja_aadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ky_kinnistu_aadressid() As rekvisiidid_v2_ky_kinnaadress()
        Get
            Return Me.ky_kinnistu_aadressidField
        End Get
        Set
            ' The event fires only when the whole array is replaced. Changing an element of the
            ' existing array raises nothing.
            Me.ky_kinnistu_aadressidField = value
            Me.RaisePropertyChanged("ky_kinnistu_aadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property info_kohustuse_taitmise_kohta() As Boolean
        Get
            Return Me.info_kohustuse_taitmise_kohtaField
        End Get
        Set
            Me.info_kohustuse_taitmise_kohtaField = value
            Me.RaisePropertyChanged("info_kohustuse_taitmise_kohta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property info_kohustuse_taitmise_kohtaSpecified() As Boolean
        Get
            Return Me.info_kohustuse_taitmise_kohtaFieldSpecified
        End Get
        Set
            Me.info_kohustuse_taitmise_kohtaFieldSpecified = value
            Me.RaisePropertyChanged("info_kohustuse_taitmise_kohtaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aruanne", IsNullable:=false)>  _
    Public Property majandusaasta_aruanded() As rekvisiidid_v2_maj_aruanne()
        Get
            Return Me.majandusaasta_aruandedField
        End Get
        Set
            ' Likewise for the reports array: it is stored by reference, so changes made to it
            ' after assignment reach this object without notification.
            Me.majandusaasta_aruandedField = value
            Me.RaisePropertyChanged("majandusaasta_aruanded")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property maksuvola_info() As Boolean
        Get
            Return Me.maksuvola_infoField
        End Get
        Set
            Me.maksuvola_infoField = value
            Me.RaisePropertyChanged("maksuvola_info")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maksuvola_infoSpecified() As Boolean
        Get
            Return Me.maksuvola_infoFieldSpecified
        End Get
        Set
            Me.maksuvola_infoFieldSpecified = value
            Me.RaisePropertyChanged("maksuvola_infoSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property teabesysteemi_link() As String
        Get
            Return Me.teabesysteemi_linkField
        End Get
        Set
            Me.teabesysteemi_linkField = value
            Me.RaisePropertyChanged("teabesysteemi_link")
        End Set
    End Property
    
    ''' <summary>
    ''' Notification event for this class, fed by every setter through the method below.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Passes the literal property name, so the event argument matches the property only while
    ''' names and strings are kept in step.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v2_vastus
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The found companies arrive as "item" children inside an ettevotjad wrapper. If the wrapper
    ''' is absent on input, this stays Nothing rather than becoming an empty array.
    ''' </summary>
    Private ettevotjadField() As rekvisiidid_v2_ettevote
    
    ''' <summary>
    ''' The count is typed as xsd:integer but held as a String, so its text passes through without
    ''' an Integer range limit, and callers must parse it themselves.
    ''' </summary>
    Private leitud_ettevotjate_arvField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As rekvisiidid_v2_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As String
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            ' Nothing ties this count to ettevotjad.Length. The two are set separately and may
            ' differ.
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v2_paring
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The three leading request fields are IsNullable, so leaving one as Nothing still sends an
    ''' empty element marked xsi:nil="true" rather than leaving it out.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private nimiField As String
    
    ''' <summary>
    ''' ariregistri_kood is xsd:integer on the wire but a String here, so any formatting or leading
    ''' zeros in the text are sent as the caller gives them.
    ''' </summary>
    Private ariregistri_koodField As String
    
    ''' <summary>
    ''' The requested result count uses the same String-for-integer mapping. Nothing means the
    ''' element is left out.
    ''' </summary>
    Private ettevotjate_arv_valjundisField As String
    
    ''' <summary>
    ''' Each of the three option flags below combines Nullable(Of Boolean), IsNullable and a
    ''' Specified flag. Specified False sends nothing. Specified True with Nothing sends a nil
    ''' element. Specified True with a value sends true or false.
    ''' </summary>
    Private otsida_kehtetud_nimedField As System.Nullable(Of Boolean)
    
    Private otsida_kehtetud_nimedFieldSpecified As Boolean
    
    Private naidata_aruandeidField As System.Nullable(Of Boolean)
    
    Private naidata_aruandeidFieldSpecified As Boolean
    
    Private naidata_kustutatuidField As System.Nullable(Of Boolean)
    
    Private naidata_kustutatuidFieldSpecified As Boolean
    
    ''' <summary>
    ''' keel is the last element (Order 9). It is an ordinary optional string, omitted when Nothing.
    ''' </summary>
    Private keelField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ariregister_valjundi_formaat() As String
        Get
            Return Me.ariregister_valjundi_formaatField
        End Get
        Set
            Me.ariregister_valjundi_formaatField = value
            Me.RaisePropertyChanged("ariregister_valjundi_formaat")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property ettevotjate_arv_valjundis() As String
        Get
            Return Me.ettevotjate_arv_valjundisField
        End Get
        Set
            Me.ettevotjate_arv_valjundisField = value
            Me.RaisePropertyChanged("ettevotjate_arv_valjundis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property otsida_kehtetud_nimed() As System.Nullable(Of Boolean)
        Get
            Return Me.otsida_kehtetud_nimedField
        End Get
        Set
            ' Setting this option does not turn on otsida_kehtetud_nimedSpecified. The flag must
            ' be set too, or the option is never sent.
            Me.otsida_kehtetud_nimedField = value
            Me.RaisePropertyChanged("otsida_kehtetud_nimed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property otsida_kehtetud_nimedSpecified() As Boolean
        Get
            Return Me.otsida_kehtetud_nimedFieldSpecified
        End Get
        Set
            Me.otsida_kehtetud_nimedFieldSpecified = value
            Me.RaisePropertyChanged("otsida_kehtetud_nimedSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property naidata_aruandeid() As System.Nullable(Of Boolean)
        Get
            Return Me.naidata_aruandeidField
        End Get
        Set
            Me.naidata_aruandeidField = value
            Me.RaisePropertyChanged("naidata_aruandeid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property naidata_aruandeidSpecified() As Boolean
        Get
            Return Me.naidata_aruandeidFieldSpecified
        End Get
        Set
            Me.naidata_aruandeidFieldSpecified = value
            Me.RaisePropertyChanged("naidata_aruandeidSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property naidata_kustutatuid() As System.Nullable(Of Boolean)
        Get
            Return Me.naidata_kustutatuidField
        End Get
        Set
            ' The same rule holds here: naidata_kustutatuid reaches the request only after
            ' naidata_kustutatuidSpecified is set.
            Me.naidata_kustutatuidField = value
            Me.RaisePropertyChanged("naidata_kustutatuid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property naidata_kustutatuidSpecified() As Boolean
        Get
            Return Me.naidata_kustutatuidFieldSpecified
        End Get
        Set
            Me.naidata_kustutatuidFieldSpecified = value
            Me.RaisePropertyChanged("naidata_kustutatuidSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property
    
    ''' <summary>
    ''' Notification event for the request type. It lets a form bound to the query fields refresh as
    ''' they change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised after each field store, in the same way as the other classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v2
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The request wrapper has exactly one element, keha, which carries the whole query. A Nothing
    ''' here leaves the wrapper with no body.
    ''' </summary>
    Private kehaField As ettevotjaRekvisiidid_v2_paring
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevotjaRekvisiidid_v2_paring
        Get
            Return Me.kehaField
        End Get
        Set
            ' Replacing the body raises "keha", but editing fields of the same query object raises
            ' only that object's own events, not this one's.
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v2Response
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The response gives back the query as paring (Order 0) before the result body keha (Order 1),
    ''' and the serializer expects them in that order.
    ''' </summary>
    Private paringField As ettevotjaRekvisiidid_v2_paring
    
    Private kehaField As ettevotjaRekvisiidid_v2_vastus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevotjaRekvisiidid_v2_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As ettevotjaRekvisiidid_v2_vastus
        Get
            ' keha holds the ettevotjaRekvisiidid_v2_vastus with the company list and count. It is
            ' Nothing if the reply has no keha element.
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    ''' <summary>
    ''' Notification event for the response wrapper, raised when paring or keha is replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raiser as in every class here. Subscribers receive this object as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
