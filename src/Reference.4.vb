' Data classes for XmlSerializer that describe two request/response exchanges in one XML
' namespace: a wrapper class holds the outgoing query in keha, and a matching Response class holds
' the same query again in paring next to a result body in keha. Every property setter stores its
' value and then raises PropertyChanged through the class's own RaisePropertyChanged. This lets
' the objects be bound to UI or other change listeners while they are filled before sending or
' after reading. Value-type elements that may be absent are paired with an XmlIgnore'd Boolean
' named with a Specified suffix, which the serializer reads and writes to decide whether the
' element exists. Element order on the wire is fixed by the Order values, so properties must keep
' their numbering when members are added.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Result of the kandedMaarused_v1 call: the serializer reads paring first and keha second, as
''' Order 0 and 1 require. The Namespace on XmlType qualifies this class's elements, and it must
''' match the service's schema or the elements will not be recognised on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As kandedMaarused_v1_paring
    
    Private kehaField As kandedMaarused_v1_vastus
    
    ''' <summary>
    ''' XmlSerializer writes elements in ascending Order and expects them in that order on read.
    ''' Once any member of a class uses Order, every serialized member must have one, or building
    ''' the serializer throws InvalidOperationException. A new property here therefore needs Order 2
    ''' or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As kandedMaarused_v1_paring
        Get
            Return Me.paringField
        End Get
        Set
            ' The value is stored before the event is raised so that handlers reading the property
            ' see the new value. The event also fires when the same value is assigned again,
            ' because no equality check is made.
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As kandedMaarused_v1_vastus
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies PropertyChangedEvent, the hidden backing field Visual Basic creates for the
    ''' PropertyChanged event, into a local before testing it. This prevents a handler removed from
    ''' another thread between the test and the call from causing a call on Nothing. With no
    ''' subscribers, nothing happens. Being Protected, it lets a subclass raise the event for its
    ''' own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Query parameters for kandedMaarused_v1. The same type is sent as kandedMaarused_v1.keha and
''' comes back echoed as kandedMaarused_v1Response.paring, so a change here affects both directions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private liikField As String
    
    Private algus_kpvField As Date
    
    Private lopp_kpvField As Date
    
    Private keelField As String
    
    Private tulemuste_lkField As Integer
    
    Private tulemuste_lkFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable true makes a Nothing value be written as an empty element with xsi:nil="true"
    ''' instead of being left out, so this element is always present. Reading a nil element gives
    ''' back Nothing.
    ''' </summary>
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
    
    ''' <summary>
    ''' Without IsNullable, a Nothing value here is simply left out of the XML. This differs from
    ''' the two strings above, which are still written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property liik() As String
        Get
            Return Me.liikField
        End Get
        Set
            Me.liikField = value
            Me.RaisePropertyChanged("liik")
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is set, so the value is written as xs:dateTime, including the time part. There
    ''' is no Specified partner, so the element is always sent. An unassigned value goes out as
    ''' Date.MinValue, that is 0001-01-01T00:00:00.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' Written the same way as algus_kpv: always present, with a time part. Nothing in this class
    ''' checks that it is on or after algus_kpv.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
    ''' Being an Integer, this cannot be Nothing, so whether it is sent depends only on
    ''' tulemuste_lkSpecified. For example, tulemuste_lk = 2 with the flag left False sends no
    ''' element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property tulemuste_lk() As Integer
        Get
            Return Me.tulemuste_lkField
        End Get
        Set
            Me.tulemuste_lkField = value
            Me.RaisePropertyChanged("tulemuste_lk")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer recognises a Boolean property named after another member plus Specified. When
    ''' it is False, the element is omitted on write. On read it is set True only if the element was
    ''' present. Assigning tulemuste_lk does not set this flag, so callers must set both. XmlIgnore
    ''' stops the flag itself from being written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tulemuste_lkSpecified() As Boolean
        Get
            Return Me.tulemuste_lkFieldSpecified
        End Get
        Set
            Me.tulemuste_lkFieldSpecified = value
            Me.RaisePropertyChanged("tulemuste_lkSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request wrapper for kandedMaarused_v1: its single keha element carries the query object defined
''' above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As kandedMaarused_v1_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As kandedMaarused_v1_paring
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One entry in tegelikudKasusaajadVastus.kasusaajad. Each code field, such as valis_kood_riik, has
''' a separate _tekstina string beside it. The two are independent strings, and nothing here keeps
''' them consistent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class kasusaaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private eesnimiField As String
    
    Private nimiField As String
    
    Private isikukoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    Private valis_kood_riik_tekstinaField As String
    
    Private synniaegField As Date
    
    Private synniaegFieldSpecified As Boolean
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private kontrolli_teostamise_viisField As String
    
    Private kontrolli_teostamise_viis_tekstinaField As String
    
    Private lopetamise_liikField As String
    
    Private lopetamise_liik_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType "integer" maps to xs:integer while the value is held as a String. Digit strings
    ''' longer than Integer or Long can hold are therefore kept exactly, with no overflow, but no
    ''' arithmetic is possible without parsing.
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
    ''' DataType "date" writes only the yyyy-MM-dd part, so any time of day set on the Date is
    ''' dropped on the wire. The element is sent only when synniaegSpecified is True.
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
    ''' This flag must be True for synniaeg to be written. After a read it tells a missing element
    ''' apart from a real date, because a missing synniaeg still holds Date.MinValue.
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
    ''' This has the same name as kandedMaarused_v1_paring.algus_kpv but is serialized as xs:date
    ''' and is optional through algus_kpvSpecified, whereas that one is always sent as xs:dateTime.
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
    ''' When the response leaves out lopp_kpv, this stays False and lopp_kpv keeps Date.MinValue.
    ''' Check this flag before treating lopp_kpv as a real end date.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Result body of tegelikudKasusaajad_v1. None of its members set Order, so adding Order to one
''' member means adding it to all three serialized ones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class tegelikudKasusaajadVastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' If this is Nothing, the kasusaajad wrapper element is left out. An empty array still writes
    ''' an empty kasusaajad element, so readers may receive either form.
    ''' </summary>
    Private kasusaajadField() As kasusaaja
    
    Private esitab_kasusaajadField As Boolean
    
    Private esitab_kasusaajadFieldSpecified As Boolean
    
    ''' <summary>
    ''' The array goes out as a kasusaajad wrapper with one child element per kasusaaja. Because
    ''' IsNullable is false, Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property kasusaajad() As kasusaaja()
        Get
            Return Me.kasusaajadField
        End Get
        Set
            Me.kasusaajadField = value
            Me.RaisePropertyChanged("kasusaajad")
        End Set
    End Property
    
    ''' <summary>
    ''' A missing element leaves this False and esitab_kasusaajadSpecified False as well, so only
    ''' the Specified flag separates a sent False from an absent value.
    ''' </summary>
    Public Property esitab_kasusaajad() As Boolean
        Get
            Return Me.esitab_kasusaajadField
        End Get
        Set
            Me.esitab_kasusaajadField = value
            Me.RaisePropertyChanged("esitab_kasusaajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esitab_kasusaajadSpecified() As Boolean
        Get
            Return Me.esitab_kasusaajadFieldSpecified
        End Get
        Set
            Me.esitab_kasusaajadFieldSpecified = value
            Me.RaisePropertyChanged("esitab_kasusaajadSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Result of the tegelikudKasusaajad_v1 call: the request echoed back in paring (Order 0), then the
''' body in keha (Order 1).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class tegelikudKasusaajad_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As tegelikudKasusaajadRequest
    
    Private kehaField As tegelikudKasusaajadVastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As tegelikudKasusaajadRequest
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As tegelikudKasusaajadVastus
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Parameters for tegelikudKasusaajad_v1, sent as tegelikudKasusaajad_v1.keha and echoed in the
''' response's paring. Unlike kandedMaarused_v1_paring, its strings have no IsNullable, so Nothing
''' values are left out rather than written as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class tegelikudKasusaajadRequest
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    ''' <summary>
    ''' This has no Specified partner, so it is always written, as 0 when never assigned.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    Private ainult_kehtivadField As Boolean
    
    Private ainult_kehtivadFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ariregistri_kood() As Integer
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only when ainult_kehtivadSpecified is True. Setting this to True alone does not put it
    ''' on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ainult_kehtivad() As Boolean
        Get
            Return Me.ainult_kehtivadField
        End Get
        Set
            Me.ainult_kehtivadField = value
            Me.RaisePropertyChanged("ainult_kehtivad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ainult_kehtivadSpecified() As Boolean
        Get
            Return Me.ainult_kehtivadFieldSpecified
        End Get
        Set
            Me.ainult_kehtivadFieldSpecified = value
            Me.RaisePropertyChanged("ainult_kehtivadSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request wrapper for tegelikudKasusaajad_v1: one keha element holding a
''' tegelikudKasusaajadRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class tegelikudKasusaajad_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As tegelikudKasusaajadRequest
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As tegelikudKasusaajadRequest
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
