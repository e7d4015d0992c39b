' Defines the XML-serializable message classes for two request/reply pairs, esindus_v1 and
' esindus_v2, all in the producer namespace named on each class. A caller fills a
' paringesindus_v4_paring or paringesindus_v6_paring and places it in the keha of esindus_v1 or
' esindus_v2, and XmlSerializer writes each member as an element in the sequence given by its
' Order value. The reply is read into esindus_v1Response or esindus_v2Response, whose paring holds
' the request part and whose keha holds the result. For esindus_v1 that result nests as
' paringesindus_v4_vastus, then an ettevotjad array of paringesindus_v4_ettevote, each carrying
' isikud and esindusoiguse_eritingimused arrays. Every class keeps its data in private backing
' fields, and every setter stores the value unchecked and then raises PropertyChanged with the
' property's own name.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' The XmlType namespace places this type's elements in the producer namespace. DebuggerStepThrough
''' makes the debugger step over these accessors, and DesignerCategory "code" makes the IDE open the
''' class in code view. The same attributes appear on every class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class esindus_v2Response
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the request part as it comes back in the reply. It is read first, because its Order is
    ''' 0.
    ''' </summary>
    Private paringField As paringesindus_v6_paring
    
    ''' <summary>
    ''' Holds the reply body. It is read after paring because its Order is 1.
    ''' </summary>
    Private kehaField As paringesindus_v6_vastus
    
    ''' <summary>
    ''' Once any member of a class uses an Order value, XmlSerializer requires one on every
    ''' serialized member. Here the values make paring always precede keha in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringesindus_v6_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            ' The event is raised only after the field is assigned, so a handler that reads paring
            ' sees the new reference. It fires even when the same reference is assigned again.
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As paringesindus_v6_vastus
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the class's only change notice. When no handler is attached, RaiseEvent does
    ''' nothing, so the setters cost little without bindings.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' All setters of the class call this. The string passed must equal the property name for a
    ''' binding to react, and each setter passes its own name as a literal.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the request fields sent inside esindus_v2.keha and returned in esindus_v2Response.paring.
''' Its members match paringesindus_v4_paring one for one, but the two share no code, so editing one
''' leaves the other unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_paring
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    ''' <summary>
    ''' An Integer cannot be Nothing, so the Boolean field below decides whether this value is
    ''' written at all.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    ''' <summary>
    ''' XmlSerializer writes ariregistri_kood only while this flag is True. On read it sets the flag
    ''' to True when the element is present.
    ''' </summary>
    Private ariregistri_koodFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    Private fyysilise_isiku_koodi_riikField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perenimiField As String
    
    Private keelField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is still written, as an empty element marked xsi:nil,
    ''' rather than left out. Only Orders 0 to 3 in this class behave this way.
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
    ''' Assigning this alone does not send it. For example, setting ariregistri_kood to 70 while
    ''' ariregistri_koodSpecified is False yields no ariregistri_kood element; the value appears
    ''' only after the flag is set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    ''' XmlIgnore keeps the flag itself out of the XML, and XmlSerializer pairs it with
    ''' ariregistri_kood through the Specified suffix. After a read, a False flag with a value of 0
    ''' means the element was absent, which tells it apart from an actual 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ariregistri_koodSpecified() As Boolean
        Get
            Return Me.ariregistri_koodFieldSpecified
        End Get
        Set
            Me.ariregistri_koodFieldSpecified = value
            Me.RaisePropertyChanged("ariregistri_koodSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable is not set from here on, so a Nothing string produces no element at all, unlike
    ''' Orders 0 to 3. The elements keep their sequence, 5 through 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property fyysilise_isiku_koodi_riik() As String
        Get
            Return Me.fyysilise_isiku_koodi_riikField
        End Get
        Set
            Me.fyysilise_isiku_koodi_riikField = value
            Me.RaisePropertyChanged("fyysilise_isiku_koodi_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property fyysilise_isiku_perenimi() As String
        Get
            Return Me.fyysilise_isiku_perenimiField
        End Get
        Set
            Me.fyysilise_isiku_perenimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perenimi")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last element (Order 9). Like the other strings, it is passed through as text,
    ''' and nothing checks its value.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This works as in the other classes: the event carries only the property name, not the old or
    ''' new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper whose single keha element carries a paringesindus_v6_paring, the same type that
''' esindus_v2Response returns in paring.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class esindus_v2
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When this is Nothing, the keha element is left out of the request, because XmlElement
    ''' without IsNullable skips null references.
    ''' </summary>
    Private kehaField As paringesindus_v6_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringesindus_v6_paring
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
''' Represents one entry of paringesindus_v4_ettevote.esindusoiguse_eritingimused. Each array slot
''' is written as an item element that wraps this class's own item child, so the text sits two
''' levels deep, as in esindusoiguse_eritingimused, then item, then item holding the text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v4_eritingimus
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When this is Nothing, the inner item element is omitted, which leaves an empty outer item in
    ''' the array.
    ''' </summary>
    Private itemField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property item() As String
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Represents one entry of paringesindus_v4_ettevote.isikud. Every member is a String, so values
''' such as fyysilise_isiku_synniaeg and ainuesindusoigus_olemas arrive as raw element text, and any
''' conversion falls to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v4_isik
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private isiku_liikField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perenimiField As String
    
    Private fyysilise_isiku_koodField As String
    
    ''' <summary>
    ''' This and isikukoodi_riik_tekstina form a pair, as do fyysilise_isiku_roll and
    ''' fyysilise_isiku_roll_tekstina. The class stores each member independently and never fills
    ''' one from the other.
    ''' </summary>
    Private isikukood_riikField As String
    
    Private isikukoodi_riik_tekstinaField As String
    
    Private fyysilise_isiku_synniaegField As String
    
    Private fyysilise_isiku_rollField As String
    
    Private fyysilise_isiku_roll_tekstinaField As String
    
    Private ainuesindusoigus_olemasField As String
    
    ''' <summary>
    ''' Elements are matched in Order 0 to 9. On read, an absent element leaves its property Nothing
    ''' rather than an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property isiku_liik() As String
        Get
            Return Me.isiku_liikField
        End Get
        Set
            Me.isiku_liikField = value
            Me.RaisePropertyChanged("isiku_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property fyysilise_isiku_perenimi() As String
        Get
            Return Me.fyysilise_isiku_perenimiField
        End Get
        Set
            Me.fyysilise_isiku_perenimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perenimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property isikukood_riik() As String
        Get
            Return Me.isikukood_riikField
        End Get
        Set
            Me.isikukood_riikField = value
            Me.RaisePropertyChanged("isikukood_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isikukoodi_riik_tekstina() As String
        Get
            Return Me.isikukoodi_riik_tekstinaField
        End Get
        Set
            Me.isikukoodi_riik_tekstinaField = value
            Me.RaisePropertyChanged("isikukoodi_riik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' This is kept as a String, so no parsing or format check happens when the value is read or
    ''' set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property fyysilise_isiku_synniaeg() As String
        Get
            Return Me.fyysilise_isiku_synniaegField
        End Get
        Set
            Me.fyysilise_isiku_synniaegField = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaeg")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property fyysilise_isiku_roll() As String
        Get
            Return Me.fyysilise_isiku_rollField
        End Get
        Set
            Me.fyysilise_isiku_rollField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property fyysilise_isiku_roll_tekstina() As String
        Get
            Return Me.fyysilise_isiku_roll_tekstinaField
        End Get
        Set
            Me.fyysilise_isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other members, this is plain text, so comparisons against it depend on the exact
    ''' text received.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property ainuesindusoigus_olemas() As String
        Get
            Return Me.ainuesindusoigus_olemasField
        End Get
        Set
            Me.ainuesindusoigus_olemasField = value
            Me.RaisePropertyChanged("ainuesindusoigus_olemas")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Represents one company entry in paringesindus_v4_vastus.ettevotjad. It holds scalar fields
''' around two nested arrays, isikud and esindusoiguse_eritingimused, in Order 0 to 7.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v4_ettevote
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses a Nullable Integer instead of the Integer-plus-Specified pair in the paring classes.
    ''' Nothing is written as an xsi:nil element because IsNullable is true, and a nil element on
    ''' read gives Nothing rather than 0.
    ''' </summary>
    Private ariregistri_koodField As System.Nullable(Of Integer)
    
    Private arinimiField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private isikudField() As paringesindus_v4_isik
    
    Private esindusoiguse_eritingimusedField() As paringesindus_v4_eritingimus
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregistri_kood() As System.Nullable(Of Integer)
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' This and staatus_tekstina are separate elements. Setting one does not update the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' XmlArray wraps the entries in an isikud element, and XmlArrayItem names each entry item. A
    ''' Nothing array omits the wrapper, and an absent wrapper on read leaves the property Nothing,
    ''' so check it before iterating.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property isikud() As paringesindus_v4_isik()
        Get
            Return Me.isikudField
        End Get
        Set
            Me.isikudField = value
            Me.RaisePropertyChanged("isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same wrapping as isikud. Each item element here holds a
    ''' paringesindus_v4_eritingimus, which adds its own inner item element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esindusoiguse_eritingimused() As paringesindus_v4_eritingimus()
        Get
            Return Me.esindusoiguse_eritingimusedField
        End Get
        Set
            Me.esindusoiguse_eritingimusedField = value
            Me.RaisePropertyChanged("esindusoiguse_eritingimused")
        End Set
    End Property
    
    ''' <summary>
    ''' This and oiguslik_vorm_tekstina are two independent elements, read in sequence at Orders 6
    ''' and 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the result body of esindus_v1Response: the list of companies under ettevotjad, each entry
''' written as an item element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v4_vastus
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ettevotjadField() As paringesindus_v4_ettevote
    
    ''' <summary>
    ''' A reply with no companies can leave this property Nothing when the ettevotjad element is
    ''' missing, so callers must handle Nothing as well as a zero-length array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringesindus_v4_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply type for esindus_v1. paring returns the request part as the same paringesindus_v4_paring
''' type, and keha holds the company result tree.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class esindus_v1Response
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has the same type as esindus_v1.keha, so the fields sent can be compared with those
    ''' returned.
    ''' </summary>
    Private paringField As paringesindus_v4_paring
    
    Private kehaField As paringesindus_v4_vastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As paringesindus_v4_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 puts the result after the returned request part. If that element is absent, keha
    ''' stays Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As paringesindus_v4_vastus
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
''' Holds the request fields for esindus_v1, matching paringesindus_v6_paring in members, order and
''' nullability. Because the types are distinct, each maps to its own element type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v4_paring
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private ariregistri_koodField As Integer
    
    ''' <summary>
    ''' Together with ariregistri_koodField, this follows the same Specified rule as in
    ''' paringesindus_v6_paring: the Integer is written only while this flag is True.
    ''' </summary>
    Private ariregistri_koodFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    Private fyysilise_isiku_koodi_riikField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perenimiField As String
    
    Private keelField As String
    
    ''' <summary>
    ''' Nothing here still produces an element marked xsi:nil, the same as for Orders 1 to 3.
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
    ''' For example, leaving ariregistri_koodSpecified False and setting this to 70 still sends no
    ''' element, because the flag, not the value, controls output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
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
    ''' This is set to True by XmlSerializer when the element is present on read. It stays False,
    ''' with ariregistri_kood at 0, when the element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ariregistri_koodSpecified() As Boolean
        Get
            Return Me.ariregistri_koodFieldSpecified
        End Get
        Set
            Me.ariregistri_koodFieldSpecified = value
            Me.RaisePropertyChanged("ariregistri_koodSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Without IsNullable, a Nothing value here and in Orders 6 to 9 omits the element entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property fyysilise_isiku_koodi_riik() As String
        Get
            Return Me.fyysilise_isiku_koodi_riikField
        End Get
        Set
            Me.fyysilise_isiku_koodi_riikField = value
            Me.RaisePropertyChanged("fyysilise_isiku_koodi_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property fyysilise_isiku_perenimi() As String
        Get
            Return Me.fyysilise_isiku_perenimiField
        End Get
        Set
            Me.fyysilise_isiku_perenimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perenimi")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper for the paringesindus_v4_paring query. keha is serialized as its only child
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class esindus_v1
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When this is Nothing, no keha element is written, so the request carries no query fields.
    ''' </summary>
    Private kehaField As paringesindus_v4_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringesindus_v4_paring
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
    ''' Raised by the keha setter after assignment, with the literal name "keha".
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
