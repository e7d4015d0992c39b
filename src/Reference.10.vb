' Defines XML-serializable data classes for one request and response exchange, in two parallel
' families: the v5 types and the tasuta types. A paring object holds the request elements;
' lihtandmed_v1 wraps one for sending, and each Response class pairs a paring with a vastus. Each
' vastus holds an ettevotjad array of ettevote entries, and each entry may list kehtetunimi items.
' Every class keeps its values in private fields behind properties whose setters store the value
' and then raise PropertyChanged. XmlSerializer calls those setters while reading elements and
' reads the getters when writing, following each member's Order.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' Holds one entity entry of a v5 response, with seventeen elements in Order 0 through 16.
''' XmlSerializer requires an Order on every serialized member once any member has one. So a new
''' property needs its own number, and renumbering changes the element sequence in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_v5_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private evnimiField As String

    Private oiguslik_vormField As String

    Private oiguslik_vorm_tekstinaField As String

    Private oigusliku_vormi_alaliikField As String

    Private oigusliku_vormi_alaliik_tekstinaField As String

    ''' <summary>
    ''' Stays Nothing until set, or until the kehtetud_nimed wrapper element is read. When that
    ''' element is absent from the input, no array is created.
    ''' </summary>
    Private kehtetud_nimedField() As paringliht_v5_kehtetunimi

    Private ariregistri_koodField As String

    Private staatusField As String

    Private staatus_tekstinaField As String

    Private tegutsebField As String

    Private tegutseb_tekstinaField As String

    Private registrist_kustutamise_aegField As String

    Private piirkondField As String

    Private piirkond_tekstinaField As String

    ''' <summary>
    ''' Holds a single paringliht_v5_evkapital object, not an array, so at most one such element is
    ''' read or written per entry.
    ''' </summary>
    Private evkapitalidField As paringliht_v5_evkapital

    Private evaadressidField As paringliht_v5_evaadress

    Private esmakande_aegField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            ' The event is raised after the field is stored, so a handler that reads evnimi
            ' already sees the new value. It fires on every set, including when the value has not
            ' changed. It also fires while XmlSerializer fills a fresh instance, but nothing is
            ' subscribed to that instance yet.
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property oigusliku_vormi_alaliik() As String
        Get
            Return Me.oigusliku_vormi_alaliikField
        End Get
        Set
            Me.oigusliku_vormi_alaliikField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    ''' Written as a kehtetud_nimed wrapper element with one evnimi child per array item. Because
    ''' the item is not nullable, Nothing entries in the array are skipped rather than written as
    ''' nil. A Nothing array leaves out the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evnimi", IsNullable:=false)>  _
    Public Property kehtetud_nimed() As paringliht_v5_kehtetunimi()
        Get
            Return Me.kehtetud_nimedField
        End Get
        Set
            Me.kehtetud_nimedField = value
            Me.RaisePropertyChanged("kehtetud_nimed")
        End Set
    End Property

    ''' <summary>
    ''' Unlike the request classes, this element has no integer DataType. The code therefore travels
    ''' as an ordinary string in both directions, and any leading zeros are kept.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property tegutseb() As String
        Get
            Return Me.tegutsebField
        End Get
        Set
            Me.tegutsebField = value
            Me.RaisePropertyChanged("tegutseb")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property tegutseb_tekstina() As String
        Get
            Return Me.tegutseb_tekstinaField
        End Get
        Set
            Me.tegutseb_tekstinaField = value
            Me.RaisePropertyChanged("tegutseb_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable true, a Nothing value is still written, as an empty element marked xsi:nil.
    ''' Such an element reads back as Nothing. The value stays text; no date parsing happens in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property registrist_kustutamise_aeg() As String
        Get
            Return Me.registrist_kustutamise_aegField
        End Get
        Set
            Me.registrist_kustutamise_aegField = value
            Me.RaisePropertyChanged("registrist_kustutamise_aeg")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property piirkond() As String
        Get
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property piirkond_tekstina() As String
        Get
            Return Me.piirkond_tekstinaField
        End Get
        Set
            Me.piirkond_tekstinaField = value
            Me.RaisePropertyChanged("piirkond_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' Uses the same nil handling as registrist_kustutamise_aeg. A nil or missing element leaves
    ''' this property as Nothing, so callers must test for Nothing before using the object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property evkapitalid() As paringliht_v5_evkapital
        Get
            Return Me.evkapitalidField
        End Get
        Set
            Me.evkapitalidField = value
            Me.RaisePropertyChanged("evkapitalid")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property evaadressid() As paringliht_v5_evaadress
        Get
            Return Me.evaadressidField
        End Get
        Set
            Me.evaadressidField = value
            Me.RaisePropertyChanged("evaadressid")
        End Set
    End Property

    ''' <summary>
    ''' Nullable like the two properties above it, so Nothing produces a nil element rather than
    ''' leaving it out. The text is stored unparsed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property esmakande_aeg() As String
        Get
            Return Me.esmakande_aegField
        End Get
        Set
            Me.esmakande_aegField = value
            Me.RaisePropertyChanged("esmakande_aeg")
        End Set
    End Property

    ''' <summary>
    ''' VB's RaiseEvent does nothing when there are no handlers, so the setters work without
    ''' subscribers. Because the class is marked Serializable, binary serialization also captures
    ''' the event's backing delegate, so any subscriber must then be serializable too.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Declared Protected so derived classes can raise the event for their own properties. The name
    ''' passed in must match a property name for binding code to match the notification to that
    ''' property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the body of a v5 response: the array of entity entries, followed by a count element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_v5_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ettevotjadField() As paringliht_v5_ettevote

    Private leitud_ettevotjate_arvField As String

    ''' <summary>
    ''' Each entry is written as an item element inside an ettevotjad wrapper. An empty array
    ''' produces an empty wrapper, while Nothing omits the wrapper. On reading, a missing wrapper
    ''' leaves the property as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringliht_v5_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property

    ''' <summary>
    ''' The schema type is xsd integer, but the value is held as a String, so this class does no
    ''' numeric parsing. Nothing here checks the count against the length of ettevotjad. A caller
    ''' converting it must handle bad text or overflow; for example, Integer.Parse("2147483648")
    ''' throws because the value is one above Int32.MaxValue.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As String
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Top-level v5 response, written as the paring element followed by the keha element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class lihtandmed_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Uses the same type as the request body in lihtandmed_v1, so the request fields can be read
    ''' from a response object just as from a request.
    ''' </summary>
    Private paringField As paringliht_v5_paring

    Private kehaField As paringliht_v5_vastus

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringliht_v5_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As paringliht_v5_vastus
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
''' Holds a v5 request body of eight elements in Order 0 to 7. Both lihtandmed_v1 and
''' lihtandmed_v1Response hold this type, so any change to it affects outgoing requests and parsed
''' responses alike.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_v5_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ariregister_kasutajanimiField As String

    Private ariregister_paroolField As String

    Private ariregister_sessioonField As String

    Private ariregister_valjundi_formaatField As String

    Private evnimiField As String

    Private ariregistri_koodField As String

    Private evarvField As String

    Private keelField As String

    ''' <summary>
    ''' This and the next three properties are nullable. When left as Nothing, each is still sent as
    ''' an xsi:nil element rather than being dropped.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property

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
    ''' No IsNullable is set here, so a Nothing evnimi omits the element instead of writing nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property

    ''' <summary>
    ''' The schema type is xsd integer, but the value is held as a String. Text such as "0123" keeps
    ''' its leading zero in this object, and no conversion to a .NET number takes place here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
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
    ''' Follows the same String-for-integer rule as ariregistri_kood. A caller wanting a count must
    ''' parse it and deal with failure itself.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property evarv() As String
        Get
            Return Me.evarvField
        End Get
        Set
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper with one keha element that carries a paringliht_v5_paring. Leaving keha as
''' Nothing drops the element, because the property is not nullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class lihtandmed_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kehaField As paringliht_v5_paring

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringliht_v5_paring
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
''' One kehtetud_nimed item in the tasuta family. It holds a name plus start and end dates typed as
''' Date rather than String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_tasuta_kehtetunimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private evnimiField As String

    Private algus_kpvField As Date

    Private lopp_kpvField As Date

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the yyyy-MM-dd part, so any time of day is dropped on output. Date
    ''' is a value type, so an unset value is written as 0001-01-01 instead of being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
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
    ''' Follows the same rules as algus_kpv. Nothing here checks that lopp_kpv falls on or after
    ''' algus_kpv.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A reduced entity in the tasuta family with three elements in Order 0 to 2. Its kehtetud_nimed
''' array takes paringliht_tasuta_kehtetunimi items, so v5 and tasuta entries cannot be mixed in one
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_tasuta_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private evnimiField As String

    Private kehtetud_nimedField() As paringliht_tasuta_kehtetunimi

    Private ariregistri_koodField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property

    ''' <summary>
    ''' Uses the same wrapper and item naming as the v5 entry: a kehtetud_nimed element holding one
    ''' evnimi child per item, with Nothing items skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evnimi", IsNullable:=false)>  _
    Public Property kehtetud_nimed() As paringliht_tasuta_kehtetunimi()
        Get
            Return Me.kehtetud_nimedField
        End Get
        Set
            Me.kehtetud_nimedField = value
            Me.RaisePropertyChanged("kehtetud_nimed")
        End Set
    End Property

    ''' <summary>
    ''' Follows the same rule as the v5 entry: plain string text without an integer DataType, unlike
    ''' ariregistri_kood in the request classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same shape as paringliht_v5_vastus, except that ettevotjad holds
''' paringliht_tasuta_ettevote entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_tasuta_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ettevotjadField() As paringliht_tasuta_ettevote

    Private leitud_ettevotjate_arvField As String

    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringliht_tasuta_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property

    ''' <summary>
    ''' Held as a String like the v5 count, and likewise never compared with the number of entries
    ''' in ettevotjad.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As String
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs a paringliht_tasuta_paring with a paringliht_tasuta_vastus, written paring first, then
''' keha.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class lihtandmedTasuta_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private paringField As paringliht_tasuta_paring

    Private kehaField As paringliht_tasuta_vastus

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringliht_tasuta_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As paringliht_tasuta_vastus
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
''' Matches paringliht_v5_paring field for field, including Order values, nullability and the
''' integer DataType. Being a separate type, it cannot be assigned where the v5 request is expected,
''' so data must be copied across property by property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_tasuta_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ariregister_kasutajanimiField As String

    Private ariregister_paroolField As String

    Private ariregister_sessioonField As String

    Private ariregister_valjundi_formaatField As String

    Private evnimiField As String

    Private ariregistri_koodField As String

    Private evarvField As String

    Private keelField As String

    ''' <summary>
    ''' Like the v5 request, the first four properties are nullable and are written as nil elements
    ''' when they are Nothing.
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

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property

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

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property evarv() As String
        Get
            Return Me.evarvField
        End Get
        Set
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property

    ''' <summary>
    ''' Without IsNullable, leaving keel as Nothing removes the element from the output. By
    ''' contrast, Nothing in the four leading properties still produces nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Creates a fresh PropertyChangedEventArgs on each call, so every setter call produces its own
    ''' notification object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
