' Defines the XmlSerializer data classes for two message shapes. The first is a request in which
' earveLisaKlient_v1 wraps, in its keha element, an earveLisaKlient_v1_IN holding two strings and
' a list of earveLisaKlient_v1_Klient entries. The second is a response tree:
' kandedMaarused_v1_vastus holds kandedMaarused_v1_ettevote items, each with
' kandedMaarused_v1_kanne and kandedMaarused_v1_maarus arrays, and the maarus items nest
' kandedMaarused_v1_maaruse_oleku_muudatus entries. Each property reads and writes one private
' backing field, and each setter then raises PropertyChanged through its own class's
' RaisePropertyChanged. Element sequence comes from Order values, optional dates pair with
' XmlIgnore'd Specified flags, and integer-typed values are kept as strings.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Request body type whose children are written and expected on read in the sequence
''' earve_kasutajanimi, earve_parool, kliendid, as set by Order 0, 1 and 2. DebuggerStepThrough
''' makes the debugger step over these accessors, and Serializable also allows binary copying of the
''' whole object graph.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1_IN
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned; XmlSerializer then omits the element entirely instead of writing an
    ''' empty one.
    ''' </summary>
    Private earve_kasutajanimiField As String
    
    Private earve_paroolField As String
    
    ''' <summary>
    ''' Holds the array instance exactly as assigned, so changing an element in place raises no
    ''' PropertyChanged; only replacing the whole array does.
    ''' </summary>
    Private kliendidField() As earveLisaKlient_v1_Klient
    
    ''' <summary>
    ''' Once one member of a type sets Order, every serialized member of that type must set it too,
    ''' or XmlSerializer refuses to build a serializer for the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property earve_kasutajanimi() As String
        Get
            Return Me.earve_kasutajanimiField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers that read the property
            ' see the new value. No equality check is made, so assigning the same value again
            ' still raises the event.
            Me.earve_kasutajanimiField = value
            Me.RaisePropertyChanged("earve_kasutajanimi")
        End Set
    End Property
    
    ''' <summary>
    ''' The value is stored and serialized exactly as given. The PropertyChanged event carries only
    ''' the property name, never the value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property earve_parool() As String
        Get
            Return Me.earve_paroolField
        End Get
        Set
            Me.earve_paroolField = value
            Me.RaisePropertyChanged("earve_parool")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as one kliendid wrapper element with a klient child for each array entry;
    ''' IsNullable false means no nil-marked child is written for a Nothing entry. A Nothing array
    ''' produces no wrapper at all, while an empty array produces an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("klient", IsNullable:=false)>  _
    Public Property kliendid() As earveLisaKlient_v1_Klient()
        Get
            Return Me.kliendidField
        End Get
        Set
            Me.kliendidField = value
            Me.RaisePropertyChanged("kliendid")
        End Set
    End Property
    
    ''' <summary>
    ''' One event serves every property of the instance; handlers tell which property changed only
    ''' from PropertyName in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notifier for all setters. Listeners run synchronously on the setter's thread, so an
    ''' exception thrown by a handler leaves the setter after the field is already updated and stops
    ''' any later handlers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the implicit backing delegate Visual Basic creates for the
        ' event, and it is Nothing while nobody is subscribed. Copying it to a local first means a
        ' handler removed on another thread between the test and the call cannot cause a null
        ' invocation.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One entry of the kliendid list. On the wire it is named klient, taken from the parent's
''' XmlArrayItem rather than from this class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1_Klient
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private registrikoodField As String
    
    Private kontakt_epostField As String
    
    ''' <summary>
    ''' DataType integer types the element as xsd:integer while the value stays a String here, so
    ''' the digits travel as text exactly as assigned, with no numeric range limit from a .NET
    ''' integer type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property registrikood() As String
        Get
            Return Me.registrikoodField
        End Get
        Set
            Me.registrikoodField = value
            Me.RaisePropertyChanged("registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property kontakt_epost() As String
        Get
            Return Me.kontakt_epostField
        End Get
        Set
            Me.kontakt_epostField = value
            Me.RaisePropertyChanged("kontakt_epost")
        End Set
    End Property
    
    ''' <summary>
    ''' Same single-event pattern as earveLisaKlient_v1_IN, with a separate event per instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the delegate before the Nothing test for the same thread-race reason as in
    ''' earveLisaKlient_v1_IN.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Outer request object. A request is built by filling an earveLisaKlient_v1_IN, assigning it to
''' keha, and serializing this instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' While this is Nothing, serializing writes no keha element, and an empty envelope results.
    ''' </summary>
    Private kehaField As earveLisaKlient_v1_IN
    
    ''' <summary>
    ''' The only serialized member, yet it still needs Order because every type in this file uses
    ''' explicit sequencing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As earveLisaKlient_v1_IN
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One state change of a maarus, written as an item element inside maaruse_oleku_muudatused. It
''' carries three strings in Order 0 to 2 and an optional timestamp at Order 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_maaruse_oleku_muudatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private oleku_muutuse_idField As String
    
    Private olekField As String
    
    Private olek_tekstinaField As String
    
    ''' <summary>
    ''' Date is a value type that defaults to DateTime.MinValue, so without the companion flag an
    ''' absent element could not be told apart from that value.
    ''' </summary>
    Private oleku_muutuse_kpvField As Date
    
    ''' <summary>
    ''' Paired with oleku_muutuse_kpv by the XmlSerializer memberSpecified convention. When False,
    ''' the date element is skipped on write; on read, the serializer sets it True only if the
    ''' element was present.
    ''' </summary>
    Private oleku_muutuse_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer-typed text, like the other DataType integer members: the value stays a String, so
    ''' compare it as text, not as a number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property oleku_muutuse_id() As String
        Get
            Return Me.oleku_muutuse_idField
        End Get
        Set
            Me.oleku_muutuse_idField = value
            Me.RaisePropertyChanged("oleku_muutuse_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property olek() As String
        Get
            Return Me.olekField
        End Get
        Set
            Me.olekField = value
            Me.RaisePropertyChanged("olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property olek_tekstina() As String
        Get
            Return Me.olek_tekstinaField
        End Get
        Set
            Me.olek_tekstinaField = value
            Me.RaisePropertyChanged("olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Without a DataType the value is written as xsd:dateTime, time of day included, unlike
    ''' lisatahtaeg in kandedMaarused_v1_maarus.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property oleku_muutuse_kpv() As Date
        Get
            Return Me.oleku_muutuse_kpvField
        End Get
        Set
            Me.oleku_muutuse_kpvField = value
            Me.RaisePropertyChanged("oleku_muutuse_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Setting oleku_muutuse_kpv does not set this
    ''' flag, so a caller who sets only the date finds it left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property oleku_muutuse_kpvSpecified() As Boolean
        Get
            Return Me.oleku_muutuse_kpvFieldSpecified
        End Get
        Set
            Me.oleku_muutuse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("oleku_muutuse_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Identical notifier to the other classes; setting oleku_muutuse_kpv and then
    ''' oleku_muutuse_kpvSpecified raises two separate events.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Its first ten elements match kandedMaarused_v1_kanne in the same order. It then adds
''' maaruse_oleku_kpv, lisatahtaeg and the nested state-change list, which moves kaardi_nr and
''' kaardi_tyyp to Order 12 and 13 here instead of 10 and 11 in kanne.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_maarus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Value-type date; read it only when kande_kpvFieldSpecified is True, since otherwise it holds
    ''' DateTime.MinValue.
    ''' </summary>
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    Private maaruse_nrField As String
    
    ''' <summary>
    ''' Same absent-versus-MinValue pairing as kande_kpvField, using maaruse_kpvFieldSpecified.
    ''' </summary>
    Private maaruse_kpvField As Date
    
    Private maaruse_kpvFieldSpecified As Boolean
    
    Private maaruse_liikField As String
    
    Private maaruse_liik_tekstinaField As String
    
    Private maaruse_olekField As String
    
    Private maaruse_olek_tekstinaField As String
    
    ''' <summary>
    ''' Date of the current maaruse_olek value in this type's own fields; it has its own Specified
    ''' flag and is not derived from the maaruse_oleku_muudatused entries.
    ''' </summary>
    Private maaruse_oleku_kpvField As Date
    
    Private maaruse_oleku_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Set through the lisatahtaeg property, which serializes only the date part.
    ''' </summary>
    Private lisatahtaegField As Date
    
    Private lisatahtaegFieldSpecified As Boolean
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    ''' <summary>
    ''' Nothing when no state-change list was received; an empty wrapper element in the XML yields
    ''' an empty array instead.
    ''' </summary>
    Private maaruse_oleku_muudatusedField() As kandedMaarused_v1_maaruse_oleku_muudatus
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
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
    ''' When kande_kpvSpecified is False nothing is written at Order 1, and kandeliik follows
    ''' kande_nr directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property kande_kpv() As Date
        Get
            Return Me.kande_kpvField
        End Get
        Set
            Me.kande_kpvField = value
            Me.RaisePropertyChanged("kande_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True alongside kande_kpv for the date to be written; the setter raises its own
    ''' PropertyChanged with the Specified name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kande_kpvSpecified() As Boolean
        Get
            Return Me.kande_kpvFieldSpecified
        End Get
        Set
            Me.kande_kpvFieldSpecified = value
            Me.RaisePropertyChanged("kande_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property kandeliik() As String
        Get
            Return Me.kandeliikField
        End Get
        Set
            Me.kandeliikField = value
            Me.RaisePropertyChanged("kandeliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kandeliik_tekstina() As String
        Get
            Return Me.kandeliik_tekstinaField
        End Get
        Set
            Me.kandeliik_tekstinaField = value
            Me.RaisePropertyChanged("kandeliik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property maaruse_nr() As String
        Get
            Return Me.maaruse_nrField
        End Get
        Set
            Me.maaruse_nrField = value
            Me.RaisePropertyChanged("maaruse_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when maaruse_kpvSpecified is True, as xsd:dateTime.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property maaruse_kpv() As Date
        Get
            Return Me.maaruse_kpvField
        End Get
        Set
            Me.maaruse_kpvField = value
            Me.RaisePropertyChanged("maaruse_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maaruse_kpvSpecified() As Boolean
        Get
            Return Me.maaruse_kpvFieldSpecified
        End Get
        Set
            Me.maaruse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("maaruse_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property maaruse_liik() As String
        Get
            Return Me.maaruse_liikField
        End Get
        Set
            Me.maaruse_liikField = value
            Me.RaisePropertyChanged("maaruse_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property maaruse_liik_tekstina() As String
        Get
            Return Me.maaruse_liik_tekstinaField
        End Get
        Set
            Me.maaruse_liik_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_liik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property maaruse_olek() As String
        Get
            Return Me.maaruse_olekField
        End Get
        Set
            Me.maaruse_olekField = value
            Me.RaisePropertyChanged("maaruse_olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property maaruse_olek_tekstina() As String
        Get
            Return Me.maaruse_olek_tekstinaField
        End Get
        Set
            Me.maaruse_olek_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 here takes the slot that kaardi_nr uses in kandedMaarused_v1_kanne, so code that
    ''' copies between the two types must go by property name, not by position.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property maaruse_oleku_kpv() As Date
        Get
            Return Me.maaruse_oleku_kpvField
        End Get
        Set
            Me.maaruse_oleku_kpvField = value
            Me.RaisePropertyChanged("maaruse_oleku_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether maaruse_oleku_kpv appears in the output; deserialization sets it True only
    ''' when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maaruse_oleku_kpvSpecified() As Boolean
        Get
            Return Me.maaruse_oleku_kpvFieldSpecified
        End Get
        Set
            Me.maaruse_oleku_kpvFieldSpecified = value
            Me.RaisePropertyChanged("maaruse_oleku_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar date, for example 2021-03-05, so any time of day
    ''' assigned here is lost on a round trip through XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
    Public Property lisatahtaeg() As Date
        Get
            Return Me.lisatahtaegField
        End Get
        Set
            Me.lisatahtaegField = value
            Me.RaisePropertyChanged("lisatahtaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other flags, it is independent of lisatahtaeg: clearing it drops the element but
    ''' leaves the stored date unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lisatahtaegSpecified() As Boolean
        Get
            Return Me.lisatahtaegFieldSpecified
        End Get
        Set
            Me.lisatahtaegFieldSpecified = value
            Me.RaisePropertyChanged("lisatahtaegSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed text at Order 12 in this type but at Order 10 in kandedMaarused_v1_kanne.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=12)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    ''' Each change is written as an item child of a maaruse_oleku_muudatused wrapper, and Nothing
    ''' entries are not written as nil-marked items. As Order 14 it is the last element of a maarus.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=14),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maaruse_oleku_muudatused() As kandedMaarused_v1_maaruse_oleku_muudatus()
        Get
            Return Me.maaruse_oleku_muudatusedField
        End Get
        Set
            Me.maaruse_oleku_muudatusedField = value
            Me.RaisePropertyChanged("maaruse_oleku_muudatused")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds the same fields as the first ten of kandedMaarused_v1_maarus plus kaardi_nr and
''' kaardi_tyyp. It has no state-change list and no maaruse_oleku_kpv or lisatahtaeg.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_kanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kande_nrField As String
    
    Private kande_kpvField As Date
    
    ''' <summary>
    ''' Same pairing rule as in kandedMaarused_v1_maarus: only when True does kande_kpvField hold a
    ''' received value.
    ''' </summary>
    Private kande_kpvFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    Private maaruse_nrField As String
    
    Private maaruse_kpvField As Date
    
    Private maaruse_kpvFieldSpecified As Boolean
    
    Private maaruse_liikField As String
    
    Private maaruse_liik_tekstinaField As String
    
    Private maaruse_olekField As String
    
    Private maaruse_olek_tekstinaField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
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
    ''' Written as xsd:dateTime when kande_kpvSpecified is True; otherwise skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property kande_kpv() As Date
        Get
            Return Me.kande_kpvField
        End Get
        Set
            Me.kande_kpvField = value
            Me.RaisePropertyChanged("kande_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kande_kpvSpecified() As Boolean
        Get
            Return Me.kande_kpvFieldSpecified
        End Get
        Set
            Me.kande_kpvFieldSpecified = value
            Me.RaisePropertyChanged("kande_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property kandeliik() As String
        Get
            Return Me.kandeliikField
        End Get
        Set
            Me.kandeliikField = value
            Me.RaisePropertyChanged("kandeliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kandeliik_tekstina() As String
        Get
            Return Me.kandeliik_tekstinaField
        End Get
        Set
            Me.kandeliik_tekstinaField = value
            Me.RaisePropertyChanged("kandeliik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property maaruse_nr() As String
        Get
            Return Me.maaruse_nrField
        End Get
        Set
            Me.maaruse_nrField = value
            Me.RaisePropertyChanged("maaruse_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' Optional like kande_kpv, controlled by maaruse_kpvSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property maaruse_kpv() As Date
        Get
            Return Me.maaruse_kpvField
        End Get
        Set
            Me.maaruse_kpvField = value
            Me.RaisePropertyChanged("maaruse_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored by XmlSerializer as XML content, but read by it to decide whether maaruse_kpv is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maaruse_kpvSpecified() As Boolean
        Get
            Return Me.maaruse_kpvFieldSpecified
        End Get
        Set
            Me.maaruse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("maaruse_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property maaruse_liik() As String
        Get
            Return Me.maaruse_liikField
        End Get
        Set
            Me.maaruse_liikField = value
            Me.RaisePropertyChanged("maaruse_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property maaruse_liik_tekstina() As String
        Get
            Return Me.maaruse_liik_tekstinaField
        End Get
        Set
            Me.maaruse_liik_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_liik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property maaruse_olek() As String
        Get
            Return Me.maaruse_olekField
        End Get
        Set
            Me.maaruse_olekField = value
            Me.RaisePropertyChanged("maaruse_olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property maaruse_olek_tekstina() As String
        Get
            Return Me.maaruse_olek_tekstinaField
        End Get
        Set
            Me.maaruse_olek_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 here directly follows maaruse_olek_tekstina, because this type lacks the two extra
    ''' dates found in kandedMaarused_v1_maarus.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=10)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same delegate-copy notifier as the other classes; each setter passes its own property name
    ''' as a literal string, so renaming a property also means editing that literal.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One entity in the response. Its scalar fields, in Order 0 to 8, come before two separate lists,
''' kanded then maarused; in this code the only connection between a kanne and a maarus is that
''' their field values match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer-typed text; stored as a String, so values keep their exact digits.
    ''' </summary>
    Private ettevotja_idField As String
    
    Private evnimiField As String
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    Private ariregistri_koodField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private kandedField() As kandedMaarused_v1_kanne
    
    Private maarusedField() As kandedMaarused_v1_maarus
    
    ''' <summary>
    ''' Order 0 puts this identifier first inside each item element of ettevotjad.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property oigusliku_vormi_alaliik() As String
        Get
            Return Me.oigusliku_vormi_alaliikField
        End Get
        Set
            Me.oigusliku_vormi_alaliikField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property oigusliku_vormi_alaliik_tekstina() As String
        Get
            Return Me.oigusliku_vormi_alaliik_tekstinaField
        End Get
        Set
            Me.oigusliku_vormi_alaliik_tekstinaField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Another integer-typed string. It is independent of ettevotja_id, and neither is checked
    ''' against the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    ''' Both arrays name their children item, so only the wrapper names kanded and maarused keep the
    ''' two lists apart; renaming either wrapper breaks reading existing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kanded() As kandedMaarused_v1_kanne()
        Get
            Return Me.kandedField
        End Get
        Set
            Me.kandedField = value
            Me.RaisePropertyChanged("kanded")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 places maarused after kanded. Each maarus in it may carry its own nested item list
    ''' of state changes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maarused() As kandedMaarused_v1_maarus()
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Notifier for the entity; changing an element inside kanded or maarused raises nothing here,
    ''' since only the array property setters call it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Top of the response tree. Deserializing this type fills ettevotjad and, through it, every nested
''' kanne, maarus and state-change array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class kandedMaarused_v1_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing when the response had no ettevotjad element; an empty wrapper gives a zero-length
    ''' array.
    ''' </summary>
    Private ettevotjadField() As kandedMaarused_v1_ettevote
    
    ''' <summary>
    ''' Each entity is read from an item child of the ettevotjad wrapper. As the only member, it
    ''' still needs Order 0 because the file uses explicit sequencing throughout.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As kandedMaarused_v1_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notifier as elsewhere; replacing the whole ettevotjad array raises one event named
    ''' ettevotjad.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
