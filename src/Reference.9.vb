' Declares XML data contracts that XmlSerializer maps to and from elements in one shared
' namespace. lihtandmed_v2 wraps a paringliht_v6_paring as its keha. lihtandmed_v2Response pairs a
' paringliht_v6_paring with a paringliht_v6_vastus, whose ettevotjad array holds
' paringliht_v6_ettevote records. Every property wraps a private field, and its setter stores the
' value and then raises PropertyChanged with the property's own name. Order values fix the element
' sequence, and IsNullable decides whether a Nothing value becomes an xsi:nil element or is left
' out. No class validates, parses or cross-checks the values it holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Holds one record of paringliht_v6_vastus.ettevotjad, with nineteen properties serialized at
''' Order 0 to 18. The same class attributes recur on every class here. Serializable permits runtime
''' serialization of the fields, and DebuggerStepThrough makes the debugger step over these
''' accessors. DesignerCategory("code") opens the class in the code editor rather than a designer.
''' XmlType places the type in the shared XML namespace, so element names below are the property
''' names unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_v6_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field is read and written only through its property, and that is where change
    ''' notification happens. Assigning a field directly from inside the class would change the
    ''' value without raising PropertyChanged.
    ''' </summary>
    Private evnimiField As String
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    Private kehtetud_nimedField() As paringliht_v6_kehtetunimi
    
    Private ariregistri_koodField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private tegutsebField As String
    
    Private tegutseb_tekstinaField As String
    
    Private registrist_kustutamise_aegField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    ''' <summary>
    ''' The four composite fields from here down each hold one object, not a collection, so each
    ''' maps to at most one element in the XML.
    ''' </summary>
    Private evkapitalidField As paringliht_v6_evkapital
    
    Private evaadressidField As paringliht_v6_evaadress
    
    Private juhatuse_asukoha_aadressidField As paringliht_v6_evaadress
    
    Private kontaktisiku_aadressidField As paringliht_v6_evaadress
    
    Private esmakande_aegField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            Return Me.evnimiField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads evnimi sees
            ' the new value. The event fires on every assignment, even when the new value equals
            ' the old one.
            Me.evnimiField = value
            ' The literal must match the property name exactly, because binding code compares it
            ' with property names. Renaming a property means renaming its literal too, and the
            ' same holds for every setter in these classes.
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            ' This is kept apart from oiguslik_vorm: the two are set separately, and no code ties
            ' one to the other. The same holds for each other plain value and its _tekstina
            ' partner below.
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evnimi", IsNullable:=false)>  _
    Public Property kehtetud_nimed() As paringliht_v6_kehtetunimi()
        Get
            Return Me.kehtetud_nimedField
        End Get
        Set
            ' The array is written as one kehtetud_nimed wrapper with a child element named evnimi
            ' per item. That child is nested under the wrapper, so it does not clash with the
            ' top-level evnimi. A Nothing array writes no wrapper at all, while an empty array
            ' writes an empty one. Nothing entries inside the array are skipped because items are
            ' not nullable.
            Me.kehtetud_nimedField = value
            ' The event is raised only when the whole array is replaced. The setter keeps the
            ' caller's array reference, so changing an element of that array in place raises
            ' nothing.
            Me.RaisePropertyChanged("kehtetud_nimed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            ' Here ariregistri_kood is a plain string with no DataType, whereas
            ' paringliht_v6_paring types its ariregistri_kood as an XML integer. The text is kept
            ' exactly as it appears in the element.
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property registrist_kustutamise_aeg() As String
        Get
            Return Me.registrist_kustutamise_aegField
        End Get
        Set
            ' IsNullable:=true makes a Nothing value be written as an element marked
            ' xsi:nil="true" instead of being left out, and reading such an element gives Nothing.
            ' Properties without IsNullable, such as piirkond, drop the element when Nothing.
            Me.registrist_kustutamise_aegField = value
            Me.RaisePropertyChanged("registrist_kustutamise_aeg")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property evkapitalid() As paringliht_v6_evkapital
        Get
            Return Me.evkapitalidField
        End Get
        Set
            ' evkapitalid holds one paringliht_v6_evkapital written at Order 14. Because of
            ' IsNullable, serializing this class emits the element as nil even when no object is
            ' set.
            Me.evkapitalidField = value
            Me.RaisePropertyChanged("evkapitalid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property evaadressid() As paringliht_v6_evaadress
        Get
            Return Me.evaadressidField
        End Get
        Set
            ' evaadressid, juhatuse_asukoha_aadressid and kontaktisiku_aadressid share the type
            ' paringliht_v6_evaadress and differ only in element name and Order. Assigning one
            ' object to two of them makes both properties refer to that same instance.
            Me.evaadressidField = value
            Me.RaisePropertyChanged("evaadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property juhatuse_asukoha_aadressid() As paringliht_v6_evaadress
        Get
            Return Me.juhatuse_asukoha_aadressidField
        End Get
        Set
            Me.juhatuse_asukoha_aadressidField = value
            Me.RaisePropertyChanged("juhatuse_asukoha_aadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property kontaktisiku_aadressid() As paringliht_v6_evaadress
        Get
            Return Me.kontaktisiku_aadressidField
        End Get
        Set
            Me.kontaktisiku_aadressidField = value
            Me.RaisePropertyChanged("kontaktisiku_aadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property esmakande_aeg() As String
        Get
            Return Me.esmakande_aegField
        End Get
        Set
            ' This is held as text rather than Date, so no date format is imposed or checked here,
            ' and any parsing is left to whoever reads the property.
            Me.esmakande_aegField = value
            Me.RaisePropertyChanged("esmakande_aeg")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is declared explicitly to satisfy INotifyPropertyChanged. RaiseEvent in Visual
    ''' Basic does nothing when no handler is attached, so setters need no Nothing check before
    ''' raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' It is Protected so a derived class can announce changes to its own properties. Handlers run
    ''' synchronously on the thread that called the setter, before the setter returns, and each call
    ''' allocates a new PropertyChangedEventArgs.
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
Public Class paringliht_v6_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The array of result records stays Nothing when the ettevotjad element is absent, because the
    ''' field has no initial value.
    ''' </summary>
    Private ettevotjadField() As paringliht_v6_ettevote
    
    Private leitud_ettevotjate_arvField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringliht_v6_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            ' The array is written as an ettevotjad wrapper with one child element named item per
            ' record, so each paringliht_v6_ettevote is read from an item element. Nothing entries
            ' are skipped because the items are not nullable.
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
            ' The value is typed as an XML integer but held as text, and nothing in this class
            ' compares it with ettevotjad.Length. A caller needing a number must parse it:
            ' Integer.Parse("3") gives 3. xsd:integer has no upper bound, so text beyond Integer's
            ' range makes Integer.Parse throw OverflowException, and Long or BigInteger is needed
            ' instead.
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class has its own PropertyChanged, so a handler on a paringliht_v6_vastus hears only
    ''' ettevotjad or leitud_ettevotjate_arv being replaced. Changes inside a record, or inside its
    ''' nested objects, are heard only by subscribing to those objects as well.
    ''' </summary>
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
Public Class lihtandmed_v2Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds a paringliht_v6_paring, the same type that lihtandmed_v2 sends as its keha,
    ''' placed at Order 0 ahead of the result body. After deserialization it is a separate object
    ''' from any request instance.
    ''' </summary>
    Private paringField As paringliht_v6_paring
    
    Private kehaField As paringliht_v6_vastus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringliht_v6_paring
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
    Public Property keha() As paringliht_v6_vastus
        Get
            Return Me.kehaField
        End Get
        Set
            ' keha is the paringliht_v6_vastus carrying the ettevotjad records and their count.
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
Public Class paringliht_v6_paring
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            ' The first four properties of this class are marked IsNullable, so Nothing is sent as
            ' an xsi:nil element. evnimi, ariregistri_kood, evarv and keel are left out entirely
            ' when Nothing.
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
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            ' The value is typed as an XML integer but held as text. The setter does not check
            ' that the string is numeric, so whatever is assigned is stored as given.
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property evarv() As String
        Get
            Return Me.evarvField
        End Get
        Set
            ' evarv is held as text in the same way as ariregistri_kood. Because IsNullable is not
            ' set, Nothing leaves the element out.
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class lihtandmed_v2
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' lihtandmed_v2 has a single member, so its body is exactly one keha element holding the
    ''' paringliht_v6_paring fields in their declared Order.
    ''' </summary>
    Private kehaField As paringliht_v6_paring
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringliht_v6_paring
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_v5_evaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first four properties are IsNullable and are written as xsi:nil when Nothing. The seven
    ''' aadress_ads__ properties, at Order 4 to 10, are omitted when Nothing. The double underscores
    ''' are part of the element names, so renaming a property changes the XML it matches.
    ''' </summary>
    Private asukoht_ettevotja_aadressisField As String
    
    Private asukoha_ehak_koodField As String
    
    Private asukoha_ehak_tekstinaField As String
    
    Private indeks_ettevotja_aadressisField As String
    
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    '''<remarks/>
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
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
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
Public Class paringliht_v5_evkapital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The amount is held as text, so no rounding or culture-specific number parsing happens here.
    ''' kapitali_valuuta is a separate string with nothing tying it to the amount.
    ''' </summary>
    Private kapitali_suurusField As String
    
    Private kapitali_valuutaField As String
    
    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False and Nothing. With IsNullable on the
    ''' property, Nothing is written as an xsi:nil element and read back as Nothing, so "not given"
    ''' stays distinct from False.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property kapitali_suurus() As String
        Get
            Return Me.kapitali_suurusField
        End Get
        Set
            Me.kapitali_suurusField = value
            Me.RaisePropertyChanged("kapitali_suurus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property kapitali_valuuta() As String
        Get
            Return Me.kapitali_valuutaField
        End Get
        Set
            Me.kapitali_valuutaField = value
            Me.RaisePropertyChanged("kapitali_valuuta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property asutatud_sissemakset_tegemata() As System.Nullable(Of Boolean)
        Get
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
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
Public Class paringliht_v5_kehtetunimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private evnimiField As String
    
    ''' <summary>
    ''' Date is a value type, so algus_kpv and lopp_kpv can never be Nothing. A record read without
    ''' the element keeps Date's default value, and there is no way to express a missing date.
    ''' Nothing here checks that algus_kpv comes before lopp_kpv.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private lopp_kpvField As Date
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' DataType:="date" writes only the calendar date, so any time-of-day part of the
            ' assigned value is dropped on output and comes back as a zero time when read.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
