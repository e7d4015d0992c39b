' Defines data classes that XmlSerializer maps to and from XML elements in one shared XML
' namespace: a query, a request wrapper that holds the query as its keha element, a response that
' holds the query as paring followed by an array of seos rows, and three further record shapes.
' Every public property is a thin wrapper over a private field. Its setter stores the value and
' then raises PropertyChanged, so bound views refresh on any assignment. Value-type members that
' may be missing from the XML are paired with a hidden Specified flag. The serializer reads that
' flag before it writes the value and sets it after it reads one, so callers must set a value and
' its flag together.
Option Compare Text
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Holds one row of the response's seos array. It has plain string elements, three date elements
''' and two decimal elements, and each date and decimal has its own Specified flag. XmlType places
''' the type in the same namespace as every other class here, so the rows match the elements the
''' response expects. DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class seos
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are touched only through the properties below. String fields start as
    ''' Nothing, and a Nothing string whose element is not marked IsNullable is simply left out of
    ''' the written XML.
    ''' </summary>
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    ''' <summary>
    ''' Holds Date.MinValue (0001-01-01) until assigned or read from XML. The value carries meaning
    ''' only when synniaegFieldSpecified is True.
    ''' </summary>
    Private synniaegField As Date
    
    ''' <summary>
    ''' Backs synniaegSpecified. It stays False on a new object, so a birth date that was assigned
    ''' but not flagged is never written.
    ''' </summary>
    Private synniaegFieldSpecified As Boolean
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts at 0, so a zero percentage and a missing one differ only by
    ''' osaluse_protsentFieldSpecified.
    ''' </summary>
    Private osaluse_protsentField As Decimal
    
    Private osaluse_protsentFieldSpecified As Boolean
    
    Private osaluse_suurusField As Decimal
    
    Private osaluse_suurusFieldSpecified As Boolean
    
    Private osaluse_valuutaField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    ''' <summary>
    ''' XmlSerializer writes elements in ascending Order. Once one member carries Order, every
    ''' element member of the class must carry it. A new element here would therefore take Order 16,
    ''' or building the serializer for this type throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property isiku_tyyp() As String
        Get
            Return Me.isiku_tyypField
        End Get
        Set
            Me.isiku_tyypField = value
            ' The setter stores the value before raising the event, so a handler that reads
            ' isiku_tyyp inside PropertyChanged sees the new value. The event fires even when the
            ' new value equals the old one.
            Me.RaisePropertyChanged("isiku_tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property isiku_roll() As String
        Get
            Return Me.isiku_rollField
        End Get
        Set
            Me.isiku_rollField = value
            Me.RaisePropertyChanged("isiku_roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property isiku_roll_tekstina() As String
        Get
            Return Me.isiku_roll_tekstinaField
        End Get
        Set
            Me.isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("isiku_roll_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property nimi_arinimi() As String
        Get
            Return Me.nimi_arinimiField
        End Get
        Set
            Me.nimi_arinimiField = value
            Me.RaisePropertyChanged("nimi_arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isikukood_registrikood() As String
        Get
            Return Me.isikukood_registrikoodField
        End Get
        Set
            Me.isikukood_registrikoodField = value
            Me.RaisePropertyChanged("isikukood_registrikood")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar date, so any time of day is
    ''' dropped. For example, 1980-05-17 14:30 is written as 1980-05-17 and read back as midnight on
    ''' that day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property synniaeg() As Date
        Get
            ' Returns Date.MinValue when the element was absent from the XML that was read.
            ' Callers should check synniaegSpecified before trusting this value.
            Return Me.synniaegField
        End Get
        Set
            Me.synniaegField = value
            Me.RaisePropertyChanged("synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with synniaeg by name: it
    ''' writes synniaeg only when the flag is True and sets the flag to True when it reads that
    ''' element. Assigning synniaeg leaves the flag unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property synniaegSpecified() As Boolean
        Get
            Return Me.synniaegFieldSpecified
        End Get
        Set
            Me.synniaegFieldSpecified = value
            ' Raises its own property name, not synniaeg, so listeners that watch only the date
            ' are not told when the flag flips.
            Me.RaisePropertyChanged("synniaegSpecified")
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
    
    ''' <summary>
    ''' Works like synniaeg with its own flag. Setting algus_kpvSpecified to True without assigning
    ''' a date writes 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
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
    ''' Nothing ties lopp_kpv to algus_kpv. An end date earlier than the start date is stored and
    ''' serialized exactly as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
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
    ''' Decimal keeps the exact digits it was given, so 33.33 round-trips as 33.33 with no binary
    ''' rounding. The element is written only when osaluse_protsentSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property osaluse_protsent() As Decimal
        Get
            Return Me.osaluse_protsentField
        End Get
        Set
            Me.osaluse_protsentField = value
            Me.RaisePropertyChanged("osaluse_protsent")
        End Set
    End Property
    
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
    ''' osaluse_suurus and osaluse_valuuta are written independently. The string element appears
    ''' whenever it is not Nothing, even if osaluse_suurusSpecified is False and the amount is
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property osaluse_valuuta() As String
        Get
            Return Me.osaluse_valuutaField
        End Get
        Set
            Me.osaluse_valuutaField = value
            Me.RaisePropertyChanged("osaluse_valuuta")
        End Set
    End Property
    
    ''' <summary>
    ''' staatus and staatus_tekstina are separate elements, and no code here keeps them consistent
    ''' with each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
    ''' While deserializing, the serializer assigns through these setters. The object is newly
    ''' created at that point and has no handlers yet, so filling it raises no events that reach
    ''' outside code.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' In VB, RaiseEvent does nothing when no handler is attached, so the setters need no null
    ''' check. The name string must match the property name exactly for data bindings to react.
    ''' Protected access lets derived classes raise the event for their own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the query as paring (Order 0), followed by keha, the list of seos rows. Both are plain
''' references, so the caller owns the objects and can change them after assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevottegaSeotudIsikud_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As ettevottega_seotud_isikud_paring
    
    Private kehaField() As seos
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevottega_seotud_isikud_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' keha is written as one wrapper element that holds one seosed child per array entry, in array
    ''' order. A Nothing array leaves out the wrapper, while an empty array writes an empty wrapper.
    ''' On reading, those two cases give Nothing and a zero-length array respectively. IsNullable
    ''' false means Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("seosed", IsNullable:=false)>  _
    Public Property keha() As seos()
        Get
            ' Returns the same array instance that was assigned. Replacing an element inside it
            ' raises no PropertyChanged; only assigning a new array does.
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Query parameters, used both inside the request wrapper and as the paring part of the response.
''' Three elements use IsNullable, one is a Boolean and one is a Date; each of those two value types
''' has its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevottega_seotud_isikud_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_sessioonField As String
    
    Private keelField As String
    
    ''' <summary>
    ''' Starts False. Without vastupidiFieldSpecified it is not written at all.
    ''' </summary>
    Private vastupidiField As Boolean
    
    Private vastupidiFieldSpecified As Boolean
    
    Private ariregister_valjundi_formaatField As String
    
    Private ariregistri_koodField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perekonnanimiField As String
    
    Private fyysilise_isiku_synniaegField As Date
    
    Private fyysilise_isiku_synniaegFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    ''' <summary>
    ''' IsNullable true makes a Nothing value appear as an empty element marked xsi:nil="true"
    ''' instead of being left out. This element is therefore always present in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' A Boolean element is written only when vastupidiSpecified is True. Without the flag, False
    ''' and absent look the same to a reader of this object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property vastupidi() As Boolean
        Get
            Return Me.vastupidiField
        End Get
        Set
            Me.vastupidiField = value
            Me.RaisePropertyChanged("vastupidi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vastupidiSpecified() As Boolean
        Get
            Return Me.vastupidiFieldSpecified
        End Get
        Set
            Me.vastupidiFieldSpecified = value
            Me.RaisePropertyChanged("vastupidiSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Also nillable, like ariregister_sessioon, so a Nothing format is sent explicitly as nil
    ''' rather than dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ariregister_valjundi_formaat() As String
        Get
            Return Me.ariregister_valjundi_formaatField
        End Get
        Set
            Me.ariregister_valjundi_formaatField = value
            Me.RaisePropertyChanged("ariregister_valjundi_formaat")
        End Set
    End Property
    
    ''' <summary>
    ''' The value is held as a String but marked as an XML integer, so .NET places no numeric range
    ''' on the .NET side. The text must still be an integer when written; a value such as 12a3 would
    ''' not serialize as an integer element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Unlike the nillable elements above, a Nothing first name is left out entirely rather than
    ''' sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property fyysilise_isiku_perekonnanimi() As String
        Get
            Return Me.fyysilise_isiku_perekonnanimiField
        End Get
        Set
            Me.fyysilise_isiku_perekonnanimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perekonnanimi")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only element. A birth time is discarded, and the value is written only when
    ''' fyysilise_isiku_synniaegSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property fyysilise_isiku_synniaeg() As Date
        Get
            Return Me.fyysilise_isiku_synniaegField
        End Get
        Set
            Me.fyysilise_isiku_synniaegField = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set alongside fyysilise_isiku_synniaeg. Otherwise a filled-in birth date is silently
    ''' left out of the query.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fyysilise_isiku_synniaegSpecified() As Boolean
        Get
            Return Me.fyysilise_isiku_synniaegFieldSpecified
        End Get
        Set
            Me.fyysilise_isiku_synniaegFieldSpecified = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaegSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper whose only element is keha, holding one query object. A Nothing keha leaves the
''' element out, so the request carries no parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevottegaSeotudIsikud_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As ettevottega_seotud_isikud_paring
    
    ''' <summary>
    ''' Assigning a different query object raises PropertyChanged for keha. Editing fields on the
    ''' existing query raises events only on that inner object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevottega_seotud_isikud_paring
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One annual-report record: a year as Integer, three dates and a report-kind string. Each of the
''' four value-type elements has its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_v2_maj_aruanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aastaField As Integer
    
    Private aastaFieldSpecified As Boolean
    
    Private majandusaasta_algusField As Date
    
    Private majandusaasta_algusFieldSpecified As Boolean
    
    Private majandusaasta_loppField As Date
    
    Private majandusaasta_loppFieldSpecified As Boolean
    
    Private aruande_liikField As String
    
    Private esitamise_aegField As Date
    
    Private esitamise_aegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer defaults to 0. A year of 0 is written only if aastaSpecified is set, and an absent
    ''' year reads back as 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aasta() As Integer
        Get
            Return Me.aastaField
        End Get
        Set
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' The start and end dates are independent elements. No check keeps majandusaasta_algus before
    ''' majandusaasta_lopp.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property majandusaasta_algus() As Date
        Get
            Return Me.majandusaasta_algusField
        End Get
        Set
            Me.majandusaasta_algusField = value
            Me.RaisePropertyChanged("majandusaasta_algus")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Serialized as a date only, so any time of submission stored in this value is dropped when
    ''' written. After reading, the time is always midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property esitamise_aeg() As Date
        Get
            Return Me.esitamise_aegField
        End Get
        Set
            Me.esitamise_aegField = value
            Me.RaisePropertyChanged("esitamise_aeg")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Address record made of four string elements and one date-only element, whose flag decides
''' whether the date is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_v2_ky_kinnaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ads_oidField As String
    
    Private adr_idField As String
    
    Private ads_normaliseeritud_taisaadressField As String
    
    Private ads_koodaadressField As String
    
    Private laadimise_kpvField As Date
    
    Private laadimise_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' ads_oid and adr_id are plain strings. A Nothing value leaves its element out, since neither
    ''' is marked IsNullable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ads_oid() As String
        Get
            Return Me.ads_oidField
        End Get
        Set
            Me.ads_oidField = value
            Me.RaisePropertyChanged("ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property adr_id() As String
        Get
            Return Me.adr_idField
        End Get
        Set
            Me.adr_idField = value
            Me.RaisePropertyChanged("adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ads_koodaadress() As String
        Get
            Return Me.ads_koodaadressField
        End Get
        Set
            Me.ads_koodaadressField = value
            Me.RaisePropertyChanged("ads_koodaadress")
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to Date.MinValue and reaches the XML only when laadimise_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property laadimise_kpv() As Date
        Get
            Return Me.laadimise_kpvField
        End Get
        Set
            Me.laadimise_kpvField = value
            Me.RaisePropertyChanged("laadimise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property laadimise_kpvSpecified() As Boolean
        Get
            Return Me.laadimise_kpvFieldSpecified
        End Get
        Set
            Me.laadimise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("laadimise_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Address record with eleven string elements. The first four are nillable and the last seven are
''' not, which changes how Nothing values are written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_v2_evaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private asukoht_ettevotja_aadressisField As String
    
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
    
    ''' <summary>
    ''' Nillable, so a Nothing value is still written as an element marked nil. For example, an
    ''' object with every field Nothing writes four nil elements and nothing else.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property asukoht_ettevotja_aadressis() As String
        Get
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            Me.asukoht_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' From Order 4 onward the elements are not nillable, so each one set to Nothing is dropped
    ''' from the output rather than sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ads_adr_id() As String
        Get
            Return Me.ads_adr_idField
        End Get
        Set
            Me.ads_adr_idField = value
            Me.RaisePropertyChanged("ads_adr_id")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Travels next to ads_normaliseeritud_taisaadress but is a separate element. Either one can be
    ''' present without the other.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as the other classes: each setter in this record calls this after storing its
    ''' value, with the matching property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
