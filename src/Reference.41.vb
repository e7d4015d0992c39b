' Defines XML-serializable data classes that share one XML namespace, which XmlSerializer writes
' to and reads from element trees. detailandmed_v2 wraps a detailandmed_v6_Query as its keha
' element. detailandmed_v2Response carries a query back as paring, next to a
' detailandmed_v6_Vastus body whose array holds the result items, and
' detailandmed_v5_registrikaart nests detailandmed_v5_kanne items the same way. Each class keeps
' every value in a private backing field and raises PropertyChanged from every setter, so bound
' listeners see each assignment. Explicit Order numbers fix the element sequence, and XmlIgnore
' Boolean companions decide whether each Date value and one flag are written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Body of a result. Its array of items is followed by a count element. The XmlType namespace is
''' shared by every class here, so nested elements are qualified alike whether they are reached
''' through detailandmed_v2Response or serialized alone. DebuggerStepThrough makes the debugger step
''' over these accessors rather than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_Vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Can be Nothing, empty or filled. Each case serializes differently, as the attributes on
    ''' ettevotjad show.
    ''' </summary>
    Private ettevotjadField() As detailandmed_v6_ettevotja
    
    ''' <summary>
    ''' Held as text rather than a numeric type, so the value passes through unchanged. Nothing in
    ''' this class ties it to the length of ettevotjad.
    ''' </summary>
    Private leitud_ettevotjate_arvField As String
    
    ''' <summary>
    ''' With IsNullable true on the array, Nothing is written as a nil wrapper element rather than
    ''' omitted, and an empty array gives an empty wrapper. Each entry becomes an "item" child, and
    ''' IsNullable false on the items means Nothing entries get no element. For example, three
    ''' entries with one Nothing produce two item children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As detailandmed_v6_ettevotja()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads ettevotjad
            ' back sees the new array. Swapping these two lines would hand listeners the old
            ' value.
            Me.ettevotjadField = value
            ' Raised on every assignment, even when the same reference is set again, because no
            ' equality check precedes it.
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    ''' <summary>
    ''' The schema integer type is attached to a String property. Digits of any length are carried
    ''' as text and are not limited to a .NET integer range.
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
    
    ''' <summary>
    ''' Single event that every setter in the class feeds. With no subscribers, RaiseEvent does
    ''' nothing, so setters are harmless before anyone attaches.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Takes the property name as a plain string. Renaming a property without changing the literal
    ''' passed by its setter leaves listeners watching a name that no longer fires.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Response envelope. Order 0 and 1 make paring always precede keha in the written XML, so a reader
''' expecting the body first would not match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v2Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same query type that detailandmed_v2 sends in its keha, so a request and its echoed paring
    ''' can be compared field by field.
    ''' </summary>
    Private paringField As detailandmed_v6_Query
    
    ''' <summary>
    ''' Not marked nullable, so when it is Nothing the keha element is left out entirely instead of
    ''' being written as nil.
    ''' </summary>
    Private kehaField As detailandmed_v6_Vastus
    
    ''' <summary>
    ''' Every serialized member in a class must carry an Order once any member does, or
    ''' XmlSerializer refuses the type. A property added later needs the next free number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As detailandmed_v6_Query
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As detailandmed_v6_Vastus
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
''' Query body with 26 ordered elements. The first four strings are nillable. Dates and one flag use
''' Specified companions, three string arrays are written as repeated sibling elements, and five
''' plain Booleans are always emitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_Query
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field and the next three are bound to IsNullable elements. When any of them is Nothing,
    ''' the element still appears with xsi:nil set, rather than being dropped as arinimi is.
    ''' </summary>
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
    ''' A Date cannot be Nothing, so on its own it could not express absence. The flag below carries
    ''' that instead.
    ''' </summary>
    Private fyysilise_isiku_synniaegField As Date
    
    ''' <summary>
    ''' False by default, so a new query omits the date element until the caller sets this flag to
    ''' True alongside the date.
    ''' </summary>
    Private fyysilise_isiku_synniaegFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    Private fyysilise_isiku_roll_jadaField() As String
    
    Private jurisik_nimetusField As String
    
    Private jurisik_arkField As String
    
    Private jurisik_roll_jadaField() As String
    
    ''' <summary>
    ''' This Boolean and the four after it have no Specified companion, so each is always written. A
    ''' fresh instance sends all five as false.
    ''' </summary>
    Private yandmedField As Boolean
    
    Private iandmedField As Boolean
    
    Private kandmedField As Boolean
    
    Private dandmedField As Boolean
    
    Private maarusedField As Boolean
    
    ''' <summary>
    ''' Unlike the five Booleans above, this one can be omitted, because
    ''' ainult_kehtivadFieldSpecified gates it.
    ''' </summary>
    Private ainult_kehtivadField As Boolean
    
    Private ainult_kehtivadFieldSpecified As Boolean
    
    ''' <summary>
    ''' Third string array in the class. Like the two role arrays, it becomes one sibling element
    ''' per entry with no wrapper.
    ''' </summary>
    Private staatusedField() As String
    
    Private keelField As String
    
    Private evarvField As String
    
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
    
    ''' <summary>
    ''' Nillable like its neighbours: Nothing yields a nil element rather than an absent one.
    ''' </summary>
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
    ''' Without IsNullable, a Nothing value here writes no element at all, so a reader cannot tell
    ''' an unset value from an omitted one.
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
    ''' Schema integer kept as a String. This is the same treatment ettevotja_id and evarv receive.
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
    ''' DataType "date" makes XmlSerializer write only the calendar part, so any time of day set
    ''' here is lost in the output.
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it when writing to
    ''' decide whether fyysilise_isiku_synniaeg appears, and sets it to True when reading if that
    ''' element was present.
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
    ''' XmlElement on an array, rather than XmlArray, writes each string as its own sibling element
    ''' with this name. Two roles give two adjacent elements, and Nothing gives none.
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
    ''' Same flat layout as fyysilise_isiku_roll_jada, placed after jurisik_ark by its Order of 16.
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
    ''' Written only when ainult_kehtivadSpecified is True. Setting this to True while the flag
    ''' stays False sends nothing.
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
    ''' Also set by XmlSerializer on reading. A response lacking the element leaves it False, and
    ''' ainult_kehtivad stays at its default.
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
    ''' Last element of the query. Like the other integer-typed strings, its text is passed through
    ''' without numeric parsing in this class.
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
    
    ''' <summary>
    ''' Shared by all setters of the query. Each passes its own property name, including the two
    ''' Specified flags, so listeners are also told when inclusion changes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper whose only element is the query. Its single Order 0 member still satisfies the
''' rule that ordered classes number every serialized member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v2
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing here means the keha element is omitted, because the attribute does not set
    ''' IsNullable.
    ''' </summary>
    Private kehaField As detailandmed_v6_Query
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As detailandmed_v6_Query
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
''' One entry within a registrikaart's kanded array. Two integer-typed strings come first, then an
''' optional date and two text values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Written only when kande_kpvFieldSpecified is True. In that case only its date part reaches
    ''' the XML.
    ''' </summary>
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    ''' <summary>
    ''' Schema integer carried as a String, like kande_nr below.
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
    Public Property kande_nr() As String
        Get
            Return Me.kande_nrField
        End Get
        Set
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property
    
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
    ''' Companion for kande_kpv. XmlSerializer sets it to True on reading when the element exists,
    ''' so code consuming a parsed kanne should test it before trusting kande_kpv.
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
''' Holds four ordered scalar values followed by a wrapped array of kanne entries, so each parsed
''' registrikaart brings its kanded with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_registrikaart
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    ''' <summary>
    ''' Serialized through the wrapped-array attributes on kanded. Nothing and empty behave
    ''' differently there.
    ''' </summary>
    Private kandedField() As detailandmed_v5_kanne
    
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
    
    ''' <summary>
    ''' IsNullable is not set on the array, so Nothing omits the kanded element, while an empty
    ''' array writes an empty wrapper. Entries appear as "item" children, and Nothing entries are
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kanded() As detailandmed_v5_kanne()
        Get
            Return Me.kandedField
        End Get
        Set
            Me.kandedField = value
            Me.RaisePropertyChanged("kanded")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Entry with 13 ordered elements. Four dates each have a Specified companion, and several codes
''' are paired with a tekstina text element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_maarus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private maaruse_nrField As String
    
    ''' <summary>
    ''' This date and the three below each pair with their own Specified field. Each can be present
    ''' or absent independently of the others.
    ''' </summary>
    Private maaruse_kpvField As Date
    
    Private maaruse_kpvFieldSpecified As Boolean
    
    Private maaruse_liikField As String
    
    Private maaruse_liik_tekstinaField As String
    
    Private maaruse_olekField As String
    
    Private maaruse_olek_tekstinaField As String
    
    ''' <summary>
    ''' Same element name as kande_kpv in detailandmed_v5_kanne. It belongs to this type, so the two
    ''' never collide in the XML.
    ''' </summary>
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    Private joustumise_kpvField As Date
    
    Private joustumise_kpvFieldSpecified As Boolean
    
    Private joust_olekField As String
    
    Private joust_olek_tekstinaField As String
    
    Private lisatahtaegField As Date
    
    Private lisatahtaegFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property maaruse_nr() As String
        Get
            Return Me.maaruse_nrField
        End Get
        Set
            Me.maaruse_nrField = value
            Me.RaisePropertyChanged("maaruse_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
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
    ''' Governs maaruse_kpv only. Setting maaruse_kpv without also setting this to True leaves the
    ''' date out of the written XML.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property maaruse_liik() As String
        Get
            Return Me.maaruse_liikField
        End Get
        Set
            Me.maaruse_liikField = value
            Me.RaisePropertyChanged("maaruse_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property maaruse_liik_tekstina() As String
        Get
            Return Me.maaruse_liik_tekstinaField
        End Get
        Set
            Me.maaruse_liik_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_liik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property maaruse_olek() As String
        Get
            Return Me.maaruse_olekField
        End Get
        Set
            Me.maaruse_olekField = value
            Me.RaisePropertyChanged("maaruse_olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property maaruse_olek_tekstina() As String
        Get
            Return Me.maaruse_olek_tekstinaField
        End Get
        Set
            Me.maaruse_olek_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_olek_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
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
    ''' Independent of maaruse_kpvSpecified. A maarus may carry kande_kpv while maaruse_kpv is
    ''' absent, or the reverse.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property joustumise_kpv() As Date
        Get
            Return Me.joustumise_kpvField
        End Get
        Set
            Me.joustumise_kpvField = value
            Me.RaisePropertyChanged("joustumise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property joustumise_kpvSpecified() As Boolean
        Get
            Return Me.joustumise_kpvFieldSpecified
        End Get
        Set
            Me.joustumise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("joustumise_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property joust_olek() As String
        Get
            Return Me.joust_olekField
        End Get
        Set
            Me.joust_olekField = value
            Me.RaisePropertyChanged("joust_olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property joust_olek_tekstina() As String
        Get
            Return Me.joust_olek_tekstinaField
        End Get
        Set
            Me.joust_olek_tekstinaField = value
            Me.RaisePropertyChanged("joust_olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 10 places it after joust_olek_tekstina. It is written only when lisatahtaegSpecified
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
    Public Property lisatahtaeg() As Date
        Get
            Return Me.lisatahtaegField
        End Get
        Set
            Me.lisatahtaegField = value
            Me.RaisePropertyChanged("lisatahtaeg")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property kandeliik() As String
        Get
            Return Me.kandeliikField
        End Get
        Set
            Me.kandeliikField = value
            Me.RaisePropertyChanged("kandeliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
    
    ''' <summary>
    ''' Invoked by all 17 setters of this class, including the four Specified flags, each passing
    ''' its own property name as the event argument.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
