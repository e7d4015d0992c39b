' Plain data holders that XmlSerializer maps to and from XML elements in one shared namespace,
' each raising INotifyPropertyChanged when a property is assigned. Data moves in one direction
' through them: a caller fills a paringliht_x6v3_paring, sets it as the keha of lihtandmed_v3 and
' serializes that; the reply is read into lihtandmed_v3Response, whose keha is a
' paringliht_x6v3_vastus holding an array of paringliht_x6v3_ettevote records with further nested
' objects. Every class follows the same pattern: a private backing field, and a property whose
' setter stores the value and then calls RaisePropertyChanged. An Order value on each serialized
' member fixes the element sequence. No setter validates or converts anything, so text fields stay
' unparsed and callers must interpret them. Option Compare Text makes string comparisons in this
' file case-insensitive, and Option Strict Off allows implicit narrowing conversions.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_x6v3_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every backing field in this file, it starts as Nothing and stays Nothing when its
    ''' element is absent from the incoming XML.
    ''' </summary>
    Private evnimiField As String
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    ''' <summary>
    ''' Holds the array built from the kehtetud_nimed wrapper element. The getter hands back this
    ''' same array object, so changing one of its slots raises no PropertyChanged; only assigning a
    ''' whole new array does.
    ''' </summary>
    Private kehtetud_nimedField() As paringliht_x6v3_kehtetunimi
    
    Private ariregistri_koodField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private tegutsebField As String
    
    Private tegutseb_tekstinaField As String
    
    ''' <summary>
    ''' Kept as String rather than Date, so whatever text arrives is stored as is. Callers that need
    ''' a point in time must parse it themselves.
    ''' </summary>
    Private registrist_kustutamise_aegField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    ''' <summary>
    ''' Holds a single object, not an array, so exactly one element maps to it. The three address
    ''' fields below work the same way.
    ''' </summary>
    Private evkapitalidField As paringliht_x6v3_evkapital
    
    Private evaadressidField As paringliht_x6v3_evaadress
    
    Private juhatuse_asukoha_aadressidField As paringliht_x6v3_evaadress
    
    Private kontaktisiku_aadressidField As paringliht_x6v3_evaadress
    
    ''' <summary>
    ''' The only array field here whose wrapper is nullable, so it behaves differently from
    ''' kehtetud_nimed when it is Nothing (see its property).
    ''' </summary>
    Private ky_kinnistu_aadressidField() As paringliht_x6v3_ky_kinnaadress
    
    ''' <summary>
    ''' Also stored as text with no parsing, like registrist_kustutamise_aeg.
    ''' </summary>
    Private esmakande_aegField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            ' Returns the field directly, with no lazy creation, so reading before any assignment
            ' or deserialization yields Nothing.
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            ' Raised after the store, so a handler that reads evnimi sees the new value. The
            ' string must match the property name exactly or bound listeners will not refresh, so
            ' renaming the property means updating this literal too.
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
            ' Fires on every assignment, including one that repeats the current value, because no
            ' comparison is made first.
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
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property oigusliku_vormi_alaliik() As String
        Get
            ' Order values must run without gaps or clashes across the class. Inserting a member
            ' means renumbering the ones after it, and the new member needs an Order too, because
            ' XmlSerializer rejects a class where only some members carry one.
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
    Public Property kehtetud_nimed() As paringliht_x6v3_kehtetunimi()
        Get
            ' Serialized as a kehtetud_nimed wrapper element whose children are each named evnimi.
            ' Because the array attribute is not nullable, a Nothing array leaves the wrapper out
            ' of the XML entirely, while an empty array writes an empty wrapper.
            Return Me.kehtetud_nimedField
        End Get
        Set
            Me.kehtetud_nimedField = value
            Me.RaisePropertyChanged("kehtetud_nimed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ariregistri_kood() As String
        Get
            ' Declared here as plain String with no DataType, unlike the integer-typed
            ' ariregistri_kood in paringliht_x6v3_paring, so any text round-trips unchanged.
            Return Me.ariregistri_koodField
        End Get
        Set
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
            ' Because this element is nullable, a Nothing value is written as an empty element
            ' marked xsi:nil instead of being dropped. A nil element read back yields Nothing.
            Return Me.registrist_kustutamise_aegField
        End Get
        Set
            Me.registrist_kustutamise_aegField = value
            Me.RaisePropertyChanged("registrist_kustutamise_aeg")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property piirkond() As String
        Get
            ' Not nullable, so a Nothing value makes the serializer leave the piirkond element out
            ' altogether rather than writing it as nil.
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
    Public Property evkapitalid() As paringliht_x6v3_evkapital
        Get
            ' A nil evkapitalid element deserializes to Nothing, so check for Nothing before
            ' reading its members.
            Return Me.evkapitalidField
        End Get
        Set
            Me.evkapitalidField = value
            Me.RaisePropertyChanged("evkapitalid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property evaadressid() As paringliht_x6v3_evaadress
        Get
            ' Assigning a new object raises evaadressid, but later edits to that object's own
            ' properties raise events only on the nested object, not here.
            Return Me.evaadressidField
        End Get
        Set
            Me.evaadressidField = value
            Me.RaisePropertyChanged("evaadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property juhatuse_asukoha_aadressid() As paringliht_x6v3_evaadress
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
    Public Property kontaktisiku_aadressid() As paringliht_x6v3_evaadress
        Get
            Return Me.kontaktisiku_aadressidField
        End Get
        Set
            Me.kontaktisiku_aadressidField = value
            Me.RaisePropertyChanged("kontaktisiku_aadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=18),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ky_kinnistu_aadressid() As paringliht_x6v3_ky_kinnaadress()
        Get
            ' A nullable array, so Nothing is written as a nil ky_kinnistu_aadressid wrapper, not
            ' omitted. When it is present, each entry appears as a child element named item.
            Return Me.ky_kinnistu_aadressidField
        End Get
        Set
            Me.ky_kinnistu_aadressidField = value
            Me.RaisePropertyChanged("ky_kinnistu_aadressid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property esmakande_aeg() As String
        Get
            ' Last in the sequence, so any new member added to this class needs Order 20 or higher
            ' to stay after it.
            Return Me.esmakande_aegField
        End Get
        Set
            Me.esmakande_aegField = value
            Me.RaisePropertyChanged("esmakande_aeg")
        End Set
    End Property
    
    ''' <summary>
    ''' VB creates a hidden backing field named PropertyChangedEvent for this event;
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so extensions of this partial class or derived classes can raise notifications
    ''' for members they add.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local means that if the last handler unsubscribes on another
        ' thread between the test and the call, the call still runs on the copy instead of
        ' throwing NullReferenceException.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, nothing happens. That is the usual case while the serializer is
        ' filling a fresh instance.
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is Me and only the property name is passed, so handlers must read the new
            ' value from the sender.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_x6v3_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each record appears as a child element named item inside an ettevotjad wrapper. Because the
    ''' array attribute is not nullable, a Nothing array omits the wrapper.
    ''' </summary>
    Private ettevotjadField() As paringliht_x6v3_ettevote
    
    ''' <summary>
    ''' Stored as text even though its schema type is integer, so the count is never cut to a
    ''' fixed-width number. Nothing here keeps it equal to the length of ettevotjad, so compare the
    ''' two explicitly if a caller relies on both.
    ''' </summary>
    Private leitud_ettevotjate_arvField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringliht_x6v3_ettevote()
        Get
            ' Returns the live array. Sorting or replacing items in place bypasses
            ' PropertyChanged, which fires only when a new array is assigned.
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
            ' Callers must parse this string before doing arithmetic. With Option Strict Off, an
            ' implicit conversion compiles but throws at run time on text that is not numeric.
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class declares its own event and helper because none of them shares a base class other
    ''' than Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class lihtandmed_v3Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the request parameters as they appear in the reply, separate from the results in keha.
    ''' </summary>
    Private paringField As paringliht_x6v3_paring
    
    ''' <summary>
    ''' Results come first under keha; an element that is absent leaves this Nothing, so callers
    ''' should test it before reading ettevotjad.
    ''' </summary>
    Private kehaField As paringliht_x6v3_vastus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringliht_x6v3_paring
        Get
            ' Order 0 puts paring before keha, so the incoming XML must list them in that order
            ' for the serializer to pick up both.
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As paringliht_x6v3_vastus
        Get
            ' Returns the reply body directly; callers usually go from here to ettevotjad and then
            ' to each record.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_x6v3_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first four members are nullable, so leaving them Nothing writes nil elements rather than
    ''' dropping them. A service that treats nil differently from absent will see all four.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private evnimiField As String
    
    Private ariregistri_koodField As String
    
    Private evarvField As String
    
    ''' <summary>
    ''' keel is not nullable, so leaving it Nothing omits the element, unlike the first four
    ''' members.
    ''' </summary>
    Private keelField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            ' Getter and setter add no checks, so an empty string is sent as an empty element,
            ' which differs from the nil element that Nothing produces.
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
            ' Not nullable, so a Nothing evnimi drops the element from the request; set it only
            ' when searching by that field.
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
            ' DataType integer gives the schema type, but the property is String, so the digits
            ' are held as text and values beyond the range of Long are not cut.
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property evarv() As String
        Get
            ' Same integer-as-text handling as ariregistri_kood; convert with care, since Option
            ' Strict Off lets narrowing assignments compile and fail only at run time.
            Return Me.evarvField
        End Get
        Set
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property keel() As String
        Get
            ' Last member of the request, at Order 7; adding a member means giving it a higher
            ' Order.
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class lihtandmed_v3
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only payload of the request wrapper. If it is left Nothing, the element is simply
    ''' omitted, because it is not marked nullable.
    ''' </summary>
    Private kehaField As paringliht_x6v3_paring
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringliht_x6v3_paring
        Get
            ' Callers fill the returned object's properties before serializing; nothing here
            ' copies it, so later changes to it affect what gets written.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_v6_evaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Six of the thirteen members, including this one, are nullable and write nil when Nothing.
    ''' The rest are omitted when Nothing.
    ''' </summary>
    Private asukoht_ettevotja_aadressisField As String
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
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
            ' Nullable, so a Nothing value is written as a nil element rather than skipped.
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            Me.asukoht_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property aadress_riik() As String
        Get
            ' Not nullable, so Nothing omits aadress_riik entirely. Its paired text field
            ' aadress_riik_tekstina works the same way and is set independently; nothing keeps the
            ' two in step.
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property asukoha_ehak_kood() As String
        Get
            ' asukoha_ehak_kood and asukoha_ehak_tekstina are separate strings with no link
            ' enforced between them.
            Return Me.asukoha_ehak_koodField
        End Get
        Set
            Me.asukoha_ehak_koodField = value
            Me.RaisePropertyChanged("asukoha_ehak_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            ' The aadress_ads__ members from Order 6 to 12 are not nullable, so each one missing
            ' from the reply stays Nothing with no error.
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            ' The long literal must match the property name character for character, or listeners
            ' will never see this change.
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            ' Last in the sequence at Order 12.
            Me.RaisePropertyChanged("aadress_ads__tyyp")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_v6_evkapital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kapitali_suurusField As String
    
    Private kapitali_valuutaField As String
    
    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False, and Nothing for a nil or missing
    ''' element. Test HasValue before reading Value, or unwrap with GetValueOrDefault when Nothing
    ''' should count as False.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property kapitali_suurus() As String
        Get
            ' Kept as text, so no decimal rounding or culture-dependent parsing happens here; the
            ' caller chooses how to parse it.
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
            ' Paired with kapitali_suurus but set separately; nothing checks that both are present
            ' together.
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
            ' Assigning Nothing raises PropertyChanged just like assigning True or False.
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class paringliht_v6_kehtetunimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private evnimiField As String
    
    ''' <summary>
    ''' A plain Date, not Nullable, so a missing algus_kpv element leaves the field at the default
    ''' Date value rather than Nothing.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Same as algus_kpv: with no Nothing state, a record without an end date cannot be told apart
    ''' from one whose end date equals the default Date value, except by checking for that default.
    ''' </summary>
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
            ' DataType date writes only the calendar day. A value holding 14:30 on some day is
            ' written as that day alone and reads back as midnight of the same day.
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property lopp_kpv() As Date
        Get
            ' Time of day is dropped on serialization here too, so comparisons after a round trip
            ' should use the Date part only.
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run on the thread that called the setter. During deserialization, that is
            ' whichever thread is running XmlSerializer.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
