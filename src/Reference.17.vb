' Defines the XML message shapes that XmlSerializer reads and writes under the producer namespace
' given in each class's XmlType attribute. Every class keeps each value in a private backing field
' and exposes it through a property whose setter stores the value and then raises PropertyChanged
' with the property's name. Element attributes fix each element's position and schema type. Date
' and Integer values are paired with an XmlIgnore'd Specified flag, and that flag alone decides
' whether the element is written. ettevotjaDokumentideLoetelu_v1 carries an
' ettevotja_dokumentide_loetelu_paring_v2 in keha, and detailandmed_x6v3_registrikaart nests an
' array of detailandmed_x6v3_kanne. No member here checks any value; formats and ranges are left
' to the serializer and the receiving side.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' XmlSerializer writes the nine elements of this type in Order 0 to 8. Any element added to it
''' must also get an Order value, because the serializer rejects a type where only some members
''' carry Order. DebuggerStepThrough makes the debugger step over these accessors, and
''' DesignerCategory code keeps the designer from opening the class as a component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_dokumentide_loetelu_paring_v2
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for ariregister_kasutajanimi. Because the property is marked IsNullable,
    ''' Nothing here is sent as an explicit nil element rather than being left out.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    ''' <summary>
    ''' Defaults to 0. Whether that 0 is sent depends only on ariregistri_koodFieldSpecified, never
    ''' on the value itself, so 0 cannot mean absent.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    ''' <summary>
    ''' Stays False until ariregistri_koodSpecified is set. A fresh instance therefore omits
    ''' ariregistri_kood from the XML even after ariregistri_kood has been assigned.
    ''' </summary>
    Private ariregistri_koodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Defaults to Date.MinValue. As with the Integer fields, only kuupaevFieldSpecified controls
    ''' whether it is written.
    ''' </summary>
    Private kuupaevField As Date
    
    Private kuupaevFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as text although the element's schema type is integer. Nothing in this class checks
    ''' that the text is numeric.
    ''' </summary>
    Private lehekylgField As String
    
    Private aruandeaastaField As Integer
    
    Private aruandeaastaFieldSpecified As Boolean
    
    Private dokumendi_liikField As String
    
    Private dokumendi_kehtivusField As String
    
    Private keelField As String
    
    ''' <summary>
    ''' With IsNullable, XmlSerializer emits an element marked xsi:nil true when this is Nothing, so
    ''' the element at position 0 is always present. ariregister_parool below behaves the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads the property
            ' inside PropertyChanged already sees the new value. There is no equality check, so
            ' assigning the same value again raises the event again; every setter in this file
            ' follows this pattern.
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
    ''' An Int32 element with no IsNullable. When ariregistri_koodSpecified is False the element is
    ''' skipped entirely on write; on read, the serializer sets the flag True when the element is
    ''' present.
    ''' </summary>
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer links it to ariregistri_kood only by
    ''' the name pattern member plus Specified, so renaming either property silently breaks the
    ''' link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ariregistri_koodSpecified() As Boolean
        Get
            Return Me.ariregistri_koodFieldSpecified
        End Get
        Set
            ' Setting the value never touches this flag, so a caller must set both. For example,
            ' ariregistri_kood = 5 with the flag left False produces no ariregistri_kood element
            ' at all.
            Me.ariregistri_koodFieldSpecified = value
            Me.RaisePropertyChanged("ariregistri_koodSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar day, in yyyy-MM-dd form. Any time of day held in the
    ''' Date is dropped on write and comes back as midnight on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property kuupaev() As Date
        Get
            Return Me.kuupaevField
        End Get
        Set
            Me.kuupaevField = value
            Me.RaisePropertyChanged("kuupaev")
        End Set
    End Property
    
    ''' <summary>
    ''' Applies the same Specified pattern to kuupaev. kuupaev is written only while this flag is
    ''' True, whatever date it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kuupaevSpecified() As Boolean
        Get
            Return Me.kuupaevFieldSpecified
        End Get
        Set
            Me.kuupaevFieldSpecified = value
            Me.RaisePropertyChanged("kuupaevSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer on a String maps the schema integer type to text, so long digit strings
    ''' pass through without Int32 overflow. Since IsNullable is not set, Nothing simply omits the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property lehekylg() As String
        Get
            Return Me.lehekylgField
        End Get
        Set
            Me.lehekylgField = value
            Me.RaisePropertyChanged("lehekylg")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike lehekylg, this is a real Integer. It is written only when aruandeaastaSpecified is
    ''' True, and its default of 0 is indistinguishable from an assigned 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property aruandeaasta() As Integer
        Get
            Return Me.aruandeaastaField
        End Get
        Set
            Me.aruandeaastaField = value
            Me.RaisePropertyChanged("aruandeaasta")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True, separately from aruandeaasta, for aruandeaasta to appear. It is set True
    ''' on read when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aruandeaastaSpecified() As Boolean
        Get
            Return Me.aruandeaastaFieldSpecified
        End Get
        Set
            Me.aruandeaastaFieldSpecified = value
            Me.RaisePropertyChanged("aruandeaastaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain string elements from here to the end of the class. Nothing leaves the element out,
    ''' while an empty string writes an empty element, so the two reach the receiver differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property dokumendi_liik() As String
        Get
            Return Me.dokumendi_liikField
        End Get
        Set
            Me.dokumendi_liikField = value
            Me.RaisePropertyChanged("dokumendi_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property dokumendi_kehtivus() As String
        Get
            Return Me.dokumendi_kehtivusField
        End Get
        Set
            Me.dokumendi_kehtivusField = value
            Me.RaisePropertyChanged("dokumendi_kehtivus")
        End Set
    End Property
    
    ''' <summary>
    ''' keel is the last element at Order 8. A new element appended after it needs Order 9 to keep
    ''' the sequence unbroken.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    ''' Raises PropertyChanged synchronously on the caller's thread, with Me as sender. RaiseEvent
    ''' does nothing when no handler is attached. The method is Protected, so a derived class can
    ''' notify for its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A wrapper whose only element is keha. Serializing it writes a keha element that contains the
''' fields of ettevotja_dokumentide_loetelu_paring_v2 in their declared order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaDokumentideLoetelu_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the inner object by reference, so later changes to that object appear when this
    ''' wrapper is serialized. Replacing keha raises PropertyChanged here, but edits inside the
    ''' inner object raise events only on that object.
    ''' </summary>
    Private kehaField As ettevotja_dokumentide_loetelu_paring_v2
    
    ''' <summary>
    ''' No IsNullable is set, so a Nothing keha produces no keha element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevotja_dokumentide_loetelu_paring_v2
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
''' One entry of detailandmed_x6v3_registrikaart.kanded, serialized there as an item element. It has
''' four elements held as text and one optional date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' kirje_id and kande_nr are integer-typed in the schema but held as strings. Values too large
    ''' for Int64 are therefore carried unchanged as text.
    ''' </summary>
    Private kirje_idField As String
    
    Private kande_nrField As String
    
    Private kande_kpvField As Date
    
    ''' <summary>
    ''' Paired with kande_kpvField. If the element is missing on read, the date stays at
    ''' Date.MinValue and this flag stays False.
    ''' </summary>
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
    ''' kande_kpv is written only when kande_kpvSpecified is True. Its time of day is dropped
    ''' because of DataType date.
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
    
    ''' <summary>
    ''' kandeliik and kandeliik_tekstina are separate elements. Setting one never fills in the
    ''' other, so each must be assigned on its own.
    ''' </summary>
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
''' Holds three integer-as-text fields, a text kaardi_tyyp, and the nested kanded array of
''' detailandmed_x6v3_kanne.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_registrikaart
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    ''' <summary>
    ''' Keeps the array reference exactly as assigned; the class neither copies nor resizes it.
    ''' Replacing individual elements of the array raises no PropertyChanged, only assigning a new
    ''' array does.
    ''' </summary>
    Private kandedField() As detailandmed_x6v3_kanne
    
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
    ''' XmlArray wraps the entries in a kanded element with one item child per
    ''' detailandmed_x6v3_kanne, so two entries give kanded containing two item elements. A Nothing
    ''' array omits the wrapper, while an empty array writes an empty kanded element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kanded() As detailandmed_x6v3_kanne()
        Get
            Return Me.kandedField
        End Get
        Set
            ' Stores the caller's array itself. Later element changes made through either
            ' reference are seen by both.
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
''' A flat record of string and date elements in Order 0 to 12. Each of its four dates has its own
''' Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_maarus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private maaruse_nrField As String
    
    ''' <summary>
    ''' Paired with maaruse_kpvFieldSpecified. Each date field in this class follows the same
    ''' pairing independently, so any subset of the four dates can be sent.
    ''' </summary>
    Private maaruse_kpvField As Date
    
    Private maaruse_kpvFieldSpecified As Boolean
    
    Private maaruse_liikField As String
    
    Private maaruse_liik_tekstinaField As String
    
    Private maaruse_olekField As String
    
    Private maaruse_olek_tekstinaField As String
    
    ''' <summary>
    ''' This kande_kpv belongs to this class only. It is unrelated in code to
    ''' detailandmed_x6v3_kanne.kande_kpv, even though the element names match.
    ''' </summary>
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    Private joustumise_kpvField As Date
    
    Private joustumise_kpvFieldSpecified As Boolean
    
    Private joust_olekField As String
    
    Private joust_olek_tekstinaField As String
    
    ''' <summary>
    ''' Paired with lisatahtaegFieldSpecified and written at Order 10, between the joust_olek pair
    ''' and the kandeliik pair.
    ''' </summary>
    Private lisatahtaegField As Date
    
    Private lisatahtaegFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    ''' <summary>
    ''' maaruse_nr is a plain string without DataType integer, so the serializer accepts any text
    ''' for it.
    ''' </summary>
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
    
    ''' <summary>
    ''' The date is written only while maaruse_kpvSpecified is True, and only its day part is sent.
    ''' </summary>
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
    
    ''' <summary>
    ''' As with the other dates, assigning joustumise_kpv alone has no effect on output until
    ''' joustumise_kpvSpecified is also True.
    ''' </summary>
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
    ''' Any time of day in lisatahtaeg is lost on write because of DataType date.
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
    ''' Same notifier as in the other classes, and it fires for Specified flags too. Observers
    ''' therefore see two events when both a date and its flag are set.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A flat record of document fields. number, notar_nr and piirkond are integer-typed text, while
''' aasta and notar_id are plain strings with no schema integer type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_dokument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private numberField As String
    
    ''' <summary>
    ''' Paired with esitamise_kpvFieldSpecified and the only date in this class. It stays unsent
    ''' until that flag is True.
    ''' </summary>
    Private esitamise_kpvField As Date
    
    Private esitamise_kpvFieldSpecified As Boolean
    
    Private dok_liikField As String
    
    Private dok_liik_tekstinaField As String
    
    Private aastaField As String
    
    Private notar_idField As String
    
    Private notar_nrField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    Private olekField As String
    
    Private olek_tekstinaField As String
    
    ''' <summary>
    ''' Integer-typed text. A Nothing number omits the element, because IsNullable is not set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
            Me.RaisePropertyChanged("number")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esitamise_kpv() As Date
        Get
            Return Me.esitamise_kpvField
        End Get
        Set
            Me.esitamise_kpvField = value
            Me.RaisePropertyChanged("esitamise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esitamise_kpvSpecified() As Boolean
        Get
            Return Me.esitamise_kpvFieldSpecified
        End Get
        Set
            Me.esitamise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("esitamise_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dok_liik() As String
        Get
            Return Me.dok_liikField
        End Get
        Set
            Me.dok_liikField = value
            Me.RaisePropertyChanged("dok_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dok_liik_tekstina() As String
        Get
            Return Me.dok_liik_tekstinaField
        End Get
        Set
            Me.dok_liik_tekstinaField = value
            Me.RaisePropertyChanged("dok_liik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as plain text with no DataType, so the serializer writes it verbatim without mapping it
    ''' to an integer type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property aasta() As String
        Get
            Return Me.aastaField
        End Get
        Set
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property notar_id() As String
        Get
            Return Me.notar_idField
        End Get
        Set
            Me.notar_idField = value
            Me.RaisePropertyChanged("notar_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property notar_nr() As String
        Get
            Return Me.notar_nrField
        End Get
        Set
            Me.notar_nrField = value
            Me.RaisePropertyChanged("notar_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' piirkond is integer-typed text, while piirkond_tekstina below is free text. The two are
    ''' separate elements, and neither is derived from the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property piirkond() As String
        Get
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property piirkond_tekstina() As String
        Get
            Return Me.piirkond_tekstinaField
        End Get
        Set
            Me.piirkond_tekstinaField = value
            Me.RaisePropertyChanged("piirkond_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property olek() As String
        Get
            Return Me.olekField
        End Get
        Set
            Me.olekField = value
            Me.RaisePropertyChanged("olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property olek_tekstina() As String
        Get
            Return Me.olek_tekstinaField
        End Get
        Set
            Me.olek_tekstinaField = value
            Me.RaisePropertyChanged("olek_tekstina")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Shares the element names kirje_id, kaardi_piirkond, kaardi_nr and kaardi_tyyp with
''' detailandmed_x6v3_registrikaart, plus kande_nr. No code here relates instances of the two
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kp_markus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private veeru_nrField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' algus_kpv and lopp_kpv are independent. Nothing checks that lopp_kpv falls after algus_kpv,
    ''' and either one can be sent alone through its own Specified flag.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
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
    ''' veeru_nr is integer-typed text like kande_nr. It is written verbatim, with no range or digit
    ''' check in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property veeru_nr() As String
        Get
            Return Me.veeru_nrField
        End Get
        Set
            Me.veeru_nrField = value
            Me.RaisePropertyChanged("veeru_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property tyyp() As String
        Get
            Return Me.tyypField
        End Get
        Set
            Me.tyypField = value
            Me.RaisePropertyChanged("tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property tyyp_tekstina() As String
        Get
            Return Me.tyyp_tekstinaField
        End Get
        Set
            Me.tyyp_tekstinaField = value
            Me.RaisePropertyChanged("tyyp_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' sisu is plain text. Nothing omits the element, while an empty string sends an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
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
    ''' On read, a missing lopp_kpv element leaves lopp_kpvSpecified False, which lets code tell an
    ''' absent date from Date.MinValue.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged with the name passed in. Every setter in this class passes its own
    ''' property name as a literal, so renaming a property means changing that string as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
