' Defines the XML message classes for a detailandmed_v3 exchange. The request wrapper
' detailandmed_v3 carries a detailandmed_x6v3_Query in keha. The response detailandmed_v3Response
' carries a Query in paring and a detailandmed_x6v3_Vastus in keha. The Vastus holds an array of
' detailandmed_x6v3_ettevotja records plus a count, and detailandmed_v6_registrikaart groups
' detailandmed_v6_kanne entries. Every class follows one pattern: a private backing field per
' property, a setter that stores the value and then raises PropertyChanged with the property's
' name, and System.Xml.Serialization attributes that fix element names, order, schema types and
' optionality. No member does more than store values, so all wire behaviour comes from
' XmlSerializer reading these attributes.
Option Strict On
Option Explicit On



''' <summary>
''' One record inside a Vastus result. Its ten serialized properties carry Order 0 to 9, so
''' XmlSerializer writes and expects the child elements in exactly that sequence. Once any member of
''' a class uses Order, XmlSerializer requires every serialized member of that class to have one. A
''' new property therefore needs its own Order value, or building the serializer fails.
''' DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory "code"
''' keeps the class out of the visual designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_ettevotja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregistri_koodField As String
    
    Private ettevotja_idField As String
    
    Private nimiField As String
    
    Private kmkr_numberField As String
    
    Private yldandmedField As detailandmed_x6v3_yldandmed
    
    Private isikuandmedField As detailandmed_x6v3_isikuandmed
    
    ''' <summary>
    ''' The array fields stay Nothing until a caller assigns them or deserialization finds their
    ''' wrapper element.
    ''' </summary>
    Private kommertspandiandmedField() As detailandmed_x6v3_kommertspant
    
    Private menetluses_avaldusedField() As detailandmed_x6v3_dokument
    
    Private maarusedField() As detailandmed_x6v3_maarus
    
    Private registrikaardidField() As detailandmed_x6v3_registrikaart
    
    ''' <summary>
    ''' DataType integer maps this String to the schema integer type. The accessors do no parsing,
    ''' so a value such as "12345678" is stored and written exactly as given. A string that is not a
    ''' number is not rejected here either.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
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
    Public Property kmkr_number() As String
        Get
            Return Me.kmkr_numberField
        End Get
        Set
            Me.kmkr_numberField = value
            Me.RaisePropertyChanged("kmkr_number")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property yldandmed() As detailandmed_x6v3_yldandmed
        Get
            Return Me.yldandmedField
        End Get
        Set
            Me.yldandmedField = value
            Me.RaisePropertyChanged("yldandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isikuandmed() As detailandmed_x6v3_isikuandmed
        Get
            Return Me.isikuandmedField
        End Get
        Set
            Me.isikuandmedField = value
            Me.RaisePropertyChanged("isikuandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a kommertspandiandmed wrapper with one item child per entry. For example, a
    ''' two-entry array becomes a wrapper holding two item elements. IsNullable false on the items
    ''' means no entry is written with xsi:nil. A Nothing array leaves the wrapper out, while an
    ''' empty array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
    Public Property kommertspandiandmed() As detailandmed_x6v3_kommertspant()
        Get
            Return Me.kommertspandiandmedField
        End Get
        Set
            ' The setter keeps the caller's array reference. Changing an element of that array
            ' later changes this object too but raises no PropertyChanged; only assigning a new
            ' array notifies.
            Me.kommertspandiandmedField = value
            Me.RaisePropertyChanged("kommertspandiandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
    Public Property menetluses_avaldused() As detailandmed_x6v3_dokument()
        Get
            Return Me.menetluses_avaldusedField
        End Get
        Set
            Me.menetluses_avaldusedField = value
            Me.RaisePropertyChanged("menetluses_avaldused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
    Public Property maarused() As detailandmed_x6v3_maarus()
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    ''' <summary>
    ''' The two attributes are listed in the opposite order from the arrays above. Attribute order
    ''' has no effect, so this still maps to the wrapper-plus-item form at position 9.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property registrikaardid() As detailandmed_x6v3_registrikaart()
        Get
            Return Me.registrikaardidField
        End Get
        Set
            Me.registrikaardidField = value
            Me.RaisePropertyChanged("registrikaardid")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every setter in the class. It fires even when the new value equals the old one,
    ''' because no setter compares values before raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter calls this only after writing its field, so a handler that reads the property
    ''' sees the new value. The name is a string literal: renaming a property without changing its
    ''' literal leaves listeners waiting for the old name. RaiseEvent does nothing when no handler
    ''' is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result container with ettevotjad at Order 0 and leitud_ettevotjate_arv at Order 1. The class
''' does not check that the count matches the length of the ettevotjad array; each is read and
''' written on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_Vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ettevotjadField() As detailandmed_x6v3_ettevotja
    
    Private leitud_ettevotjate_arvField As String
    
    ''' <summary>
    ''' IsNullable true on the array itself means a Nothing value is written as an empty ettevotjad
    ''' element marked xsi:nil="true" instead of being omitted. Such an element reads back as
    ''' Nothing. The entries themselves still go inside item elements that are never nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ettevotjad() As detailandmed_x6v3_ettevotja()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    ''' <summary>
    ''' A count kept as an integer-typed string. As with other integer strings here, the accessors
    ''' neither parse nor range-check it.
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
''' Response envelope whose two children are written in a fixed sequence: paring first, then keha.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v3Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As detailandmed_x6v3_Query
    
    Private kehaField As detailandmed_x6v3_Vastus
    
    ''' <summary>
    ''' Uses detailandmed_x6v3_Query, the same type the request wrapper sends. Any change to that
    ''' class changes both the outgoing request and how this element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As detailandmed_x6v3_Query
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Here keha is a Vastus, whereas in detailandmed_v3 the element of the same name is a Query.
    ''' The element name alone does not identify the type; the enclosing class decides.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As detailandmed_x6v3_Vastus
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
''' Query parameters with 26 serialized members at Order 0 to 25, plus two XmlIgnore flags that
''' control optional dates and booleans. A string left as Nothing is left out of the XML unless its
''' member is marked IsNullable. Value-typed members are always written unless they have a Specified
''' partner.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_Query
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private arinimiField As String
    
    Private ariregistri_koodField As String
    
    Private ettevotja_idField As String
    
    Private asukoht_ettevotja_aadressisField As String
    
    Private haldyksus_ettevotja_aadressisField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perekonnanimiField As String
    
    ''' <summary>
    ''' Holds the default Date value until assigned. Whether it is sent depends only on the
    ''' Specified field below.
    ''' </summary>
    Private fyysilise_isiku_synniaegField As Date
    
    Private fyysilise_isiku_synniaegFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    Private fyysilise_isiku_roll_jadaField() As String
    
    Private jurisik_nimetusField As String
    
    Private jurisik_arkField As String
    
    Private jurisik_roll_jadaField() As String
    
    Private yandmedField As Boolean
    
    Private iandmedField As Boolean
    
    Private kandmedField As Boolean
    
    Private dandmedField As Boolean
    
    Private maarusedField As Boolean
    
    Private ainult_kehtivadField As Boolean
    
    Private ainult_kehtivadFieldSpecified As Boolean
    
    Private staatusedField() As String
    
    Private keelField As String
    
    Private evarvField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is sent as an empty element with xsi:nil="true"
    ''' instead of being dropped. The element is therefore present in every serialized request, and
    ''' the same holds for Order 1 to 3.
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
    ''' There is no IsNullable here, so leaving arinimi as Nothing drops the element from the
    ''' request entirely. This differs from the four members before it. The later string members at
    ''' Order 4 to 25 behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property arinimi() As String
        Get
            Return Me.arinimiField
        End Get
        Set
            Me.arinimiField = value
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property
    
    ''' <summary>
    ''' An integer-typed string at Order 5. An empty string is still written as an element because
    ''' only Nothing suppresses it, and the accessors do not check its content.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property asukoht_ettevotja_aadressis() As String
        Get
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            Me.asukoht_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property haldyksus_ettevotja_aadressis() As String
        Get
            Return Me.haldyksus_ettevotja_aadressisField
        End Get
        Set
            Me.haldyksus_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("haldyksus_ettevotja_aadressis")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
    ''' DataType date writes only the calendar part, so a value that carries a time of day goes out
    ''' with the time dropped. The element is written only when fyysilise_isiku_synniaegSpecified is
    ''' True. This setter does not change that flag, so assigning a date alone sends nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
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
    ''' XmlSerializer pairs a Boolean named with the member's name plus "Specified" with that
    ''' member. When writing, False suppresses the element. When reading, the serializer sets it
    ''' True if the element was present. XmlIgnore keeps the flag itself out of the XML.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute on an array, with no XmlArray, writes each string as a repeated sibling
    ''' element with no wrapper. For example, {"A","B"} becomes two fyysilise_isiku_roll_jada
    ''' elements in a row at position 13. On reading, consecutive elements are collected back into
    ''' the array, and Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fyysilise_isiku_roll_jada", Order:=13)>  _
    Public Property fyysilise_isiku_roll_jada() As String()
        Get
            Return Me.fyysilise_isiku_roll_jadaField
        End Get
        Set
            Me.fyysilise_isiku_roll_jadaField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll_jada")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property jurisik_nimetus() As String
        Get
            Return Me.jurisik_nimetusField
        End Get
        Set
            Me.jurisik_nimetusField = value
            Me.RaisePropertyChanged("jurisik_nimetus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property jurisik_ark() As String
        Get
            Return Me.jurisik_arkField
        End Get
        Set
            Me.jurisik_arkField = value
            Me.RaisePropertyChanged("jurisik_ark")
        End Set
    End Property
    
    ''' <summary>
    ''' Same repeated-element form as fyysilise_isiku_roll_jada, at position 16.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("jurisik_roll_jada", Order:=16)>  _
    Public Property jurisik_roll_jada() As String()
        Get
            Return Me.jurisik_roll_jadaField
        End Get
        Set
            Me.jurisik_roll_jadaField = value
            Me.RaisePropertyChanged("jurisik_roll_jada")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean with no Specified partner is always written. A freshly created Query therefore
    ''' sends yandmed with the value false rather than omitting it. The same holds for iandmed,
    ''' kandmed, dandmed and maarused.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property yandmed() As Boolean
        Get
            Return Me.yandmedField
        End Get
        Set
            Me.yandmedField = value
            Me.RaisePropertyChanged("yandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property iandmed() As Boolean
        Get
            Return Me.iandmedField
        End Get
        Set
            Me.iandmedField = value
            Me.RaisePropertyChanged("iandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property kandmed() As Boolean
        Get
            Return Me.kandmedField
        End Get
        Set
            Me.kandmedField = value
            Me.RaisePropertyChanged("kandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property dandmed() As Boolean
        Get
            Return Me.dandmedField
        End Get
        Set
            Me.dandmedField = value
            Me.RaisePropertyChanged("dandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property maarused() As Boolean
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the five flags before it, this Boolean has ainult_kehtivadSpecified. While that flag
    ''' is False, which is the default, the element is omitted whatever this value is. A True here
    ''' is sent only if ainult_kehtivadSpecified is also set True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property ainult_kehtivad() As Boolean
        Get
            Return Me.ainult_kehtivadField
        End Get
        Set
            Me.ainult_kehtivadField = value
            Me.RaisePropertyChanged("ainult_kehtivad")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter changes only the flag; it does not touch ainult_kehtivad. Callers must set both
    ''' to send the element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Repeated staatused elements with no wrapper. An empty or Nothing array writes no staatused
    ''' element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("staatused", Order:=23)>  _
    Public Property staatused() As String()
        Get
            Return Me.staatusedField
        End Get
        Set
            Me.staatusedField = value
            Me.RaisePropertyChanged("staatused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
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
    ''' Integer-typed string at Order 25, the last element of the query. The accessors neither parse
    ''' nor range-check it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=25)>  _
    Public Property evarv() As String
        Get
            Return Me.evarvField
        End Get
        Set
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper that serializes a single keha element holding the query. Its keha has the same
''' Query type as paring in detailandmed_v3Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v3
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As detailandmed_x6v3_Query
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As detailandmed_x6v3_Query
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
''' One entry of a registrikaart, with Order 0 to 4. The two identifiers are integer strings,
''' kande_kpv is optional through its Specified flag, and kandeliik and kandeliik_tekstina are plain
''' strings that are omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_kanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kande_nrField As String
    
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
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
    ''' Uses the same date and Specified pattern as the query's date. When reading XML that lacks
    ''' this element, kande_kpvSpecified stays False and kande_kpv keeps the default Date value.
    ''' Check the flag before treating the date as real.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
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
    ''' For an outgoing entry, set this True whenever kande_kpv is assigned, or the date is silently
    ''' left out.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kandeliik() As String
        Get
            Return Me.kandeliikField
        End Get
        Set
            Me.kandeliikField = value
            Me.RaisePropertyChanged("kandeliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property kandeliik_tekstina() As String
        Get
            Return Me.kandeliik_tekstinaField
        End Get
        Set
            Me.kandeliik_tekstinaField = value
            Me.RaisePropertyChanged("kandeliik_tekstina")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds three integer-string identifiers, a kaardi_tyyp string and a kanded array of
''' detailandmed_v6_kanne. The array is written in wrapper-plus-item form at Order 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_registrikaart
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kandedField() As detailandmed_v6_kanne
    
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
    ''' Integer-typed but stored as a string, so a value with leading zeros keeps them as given. The
    ''' accessors do not normalize it.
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
    ''' A Nothing array omits the kanded wrapper, while an empty array writes an empty one. Reading
    ''' back, an absent wrapper leaves the array Nothing, so callers must handle both Nothing and
    ''' zero length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kanded() As detailandmed_v6_kanne()
        Get
            Return Me.kandedField
        End Get
        Set
            Me.kandedField = value
            Me.RaisePropertyChanged("kanded")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helper as in the other classes. It is Protected, so a subclass's own
    ''' setters can raise PropertyChanged through it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
