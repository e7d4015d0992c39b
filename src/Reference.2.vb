' Declares the XML message classes for a registry query, a client removal and the reply to a
' client addition, all in one XML namespace so XmlSerializer matches them to the service's
' elements. Each request wrapper holds its _IN body under keha. Each response wrapper holds an _IN
' under paring and an _OUT under keha, and every _OUT carries an array of per-client result
' objects written as klient elements. Every property keeps its value in a private backing field
' and raises PropertyChanged from its setter. Element order on the wire comes from the Order value
' on each property.
Option Compare Text
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


''' <summary>
''' One client row of the registry query result. DebuggerStepThrough makes the debugger step over
''' these accessors instead of into them. Serializable allows runtime serialization in addition to
''' the XmlSerializer mapping set by the Xml attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveRegistriParing_v1Response_Klient
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as String rather than a numeric type because xs:integer has no upper bound: a 20-digit
    ''' code would overflow Long, whose maximum has 19 digits, but passes through a String
    ''' unchanged.
    ''' </summary>
    Private registrikoodField As String
    
    Private nimiField As String
    
    Private teenusepakkujaField As String
    
    ''' <summary>
    ''' This is a value type with no Specified companion, so staatus is always written, even on a
    ''' new instance where it still holds the enum's zero value.
    ''' </summary>
    Private staatusField As enum_earveRegistriParing_v1Response_Klient_Staatus
    
    ''' <summary>
    ''' DataType integer maps the element to xs:integer while the CLR type stays String, so the text
    ''' should be a plain integer such as "12345678", with no spaces or group separators.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property registrikood() As String
        Get
            Return Me.registrikoodField
        End Get
        Set
            ' The field is assigned before the notification, so a handler that reads registrikood
            ' sees the new value. There is no equality check, so assigning the same value raises
            ' PropertyChanged again.
            Me.registrikoodField = value
            Me.RaisePropertyChanged("registrikood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property teenusepakkuja() As String
        Get
            Return Me.teenusepakkujaField
        End Get
        Set
            Me.teenusepakkujaField = value
            Me.RaisePropertyChanged("teenusepakkuja")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property staatus() As enum_earveRegistriParing_v1Response_Klient_Staatus
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every setter in this class with the property name as a string literal. Renaming a
    ''' property without updating its literal leaves listeners bound to the old name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent in VB does nothing when no handler is attached. Protected lets a derived class
    ''' raise notifications for its own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result body of the registry query: a page value at Order 0 followed by the client rows at Order
''' 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveRegistriParing_v1_OUT
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer text kept as String for the same xs:integer mapping as registrikood. Nothing omits
    ''' the lehekylgi element on write.
    ''' </summary>
    Private lehekylgiField As String
    
    ''' <summary>
    ''' Nothing and an empty array differ on the wire: Nothing omits the kliendid wrapper element,
    ''' while a zero-length array writes an empty one. After reading, code should test for Nothing
    ''' before looping.
    ''' </summary>
    Private kliendidField() As earveRegistriParing_v1Response_Klient
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property lehekylgi() As String
        Get
            Return Me.lehekylgiField
        End Get
        Set
            Me.lehekylgiField = value
            Me.RaisePropertyChanged("lehekylgi")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a kliendid wrapper with one klient child per entry, in array order. IsNullable
    ''' false means Nothing entries are skipped rather than sent as nil, so an array of 3 with one
    ''' Nothing writes 2 klient elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("klient", IsNullable:=false)>  _
    Public Property kliendid() As earveRegistriParing_v1Response_Klient()
        Get
            Return Me.kliendidField
        End Get
        Set
            Me.kliendidField = value
            Me.RaisePropertyChanged("kliendid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply wrapper of the registry query. It carries the same earveRegistriParing_v1_IN type that the
''' request uses, so one class describes both directions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveRegistriParing_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As earveRegistriParing_v1_IN
    
    ''' <summary>
    ''' Stays Nothing after reading when the keha element is absent, so callers must check it before
    ''' reaching keha.kliendid.
    ''' </summary>
    Private kehaField As earveRegistriParing_v1_OUT
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As earveRegistriParing_v1_IN
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As earveRegistriParing_v1_OUT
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
''' Parameters of the registry query. The three elements go out in Order 0 to 2, and tagasta_nimed
''' is emitted only when its Specified flag is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveRegistriParing_v1_IN
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private tagasta_nimedField As Boolean
    
    ''' <summary>
    ''' XmlSerializer writes tagasta_nimed only while this flag is True, and on read it sets the
    ''' flag to True when the element is present. This tells an absent element apart from an
    ''' explicit False, since a Boolean alone cannot hold a third state.
    ''' </summary>
    Private tagasta_nimedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer text for the xs:integer element at Order 1. Nothing leaves the element out.
    ''' </summary>
    Private tulemuste_lkField As String
    
    Private registrikoodidField() As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property tagasta_nimed() As Boolean
        Get
            Return Me.tagasta_nimedField
        End Get
        Set
            ' Setting tagasta_nimed = True alone sends nothing. tagasta_nimedSpecified must also
            ' be set to True, in either order, before serializing.
            Me.tagasta_nimedField = value
            Me.RaisePropertyChanged("tagasta_nimed")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with tagasta_nimed
    ''' by the Specified suffix on its name, so both names must change together.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tagasta_nimedSpecified() As Boolean
        Get
            Return Me.tagasta_nimedFieldSpecified
        End Get
        Set
            Me.tagasta_nimedFieldSpecified = value
            Me.RaisePropertyChanged("tagasta_nimedSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property tulemuste_lk() As String
        Get
            Return Me.tulemuste_lkField
        End Get
        Set
            Me.tulemuste_lkField = value
            Me.RaisePropertyChanged("tulemuste_lk")
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes one registrikood element typed xs:integer inside a registrikoodid
    ''' wrapper. For example, an array of "10000001" and "10000002" writes two children in that
    ''' order, and Nothing entries are dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("registrikood", DataType:="integer", IsNullable:=false)>  _
    Public Property registrikoodid() As String()
        Get
            Return Me.registrikoodidField
        End Get
        Set
            Me.registrikoodidField = value
            Me.RaisePropertyChanged("registrikoodid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outer request element of the registry query. Keha is its only content, so leaving keha as
''' Nothing sends an empty request element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveRegistriParing_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As earveRegistriParing_v1_IN
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As earveRegistriParing_v1_IN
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
''' Per-client result of a removal. It is narrower than the registry row, with only registrikood and
''' staatus at Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1Response_Klient
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private registrikoodField As String
    
    ''' <summary>
    ''' Like the other staatus fields, this is always written because it is a value type without a
    ''' Specified flag.
    ''' </summary>
    Private staatusField As enum_earveEemaldaKlient_v1Response_Klient_Staatus
    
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
    Public Property staatus() As enum_earveEemaldaKlient_v1Response_Klient_Staatus
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Removal result body. Unlike the registry result it has no page element, so kliendid takes Order
''' 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1_OUT
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kliendidField() As earveEemaldaKlient_v1Response_Klient
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("klient", IsNullable:=false)>  _
    Public Property kliendid() As earveEemaldaKlient_v1Response_Klient()
        Get
            Return Me.kliendidField
        End Get
        Set
            Me.kliendidField = value
            Me.RaisePropertyChanged("kliendid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Removal reply, pairing an earveEemaldaKlient_v1_IN under paring with an
''' earveEemaldaKlient_v1_OUT under keha, in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As earveEemaldaKlient_v1_IN
    
    ''' <summary>
    ''' Read and written independently of paring. Either may be Nothing after reading if its element
    ''' is missing.
    ''' </summary>
    Private kehaField As earveEemaldaKlient_v1_OUT
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As earveEemaldaKlient_v1_IN
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As earveEemaldaKlient_v1_OUT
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
''' Removal request body: two earve_ string elements at Order 0 and 1 come before the client list at
''' Order 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1_IN
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private earve_kasutajanimiField As String
    
    ''' <summary>
    ''' Written as ordinary element text with only XML escaping applied, the same as any other
    ''' String property here.
    ''' </summary>
    Private earve_paroolField As String
    
    ''' <summary>
    ''' Uses the request-side earveEemaldaKlient_v1_Klient, not the response row type. The two
    ''' classes carry different fields, so entries cannot be assigned between request and reply
    ''' arrays.
    ''' </summary>
    Private kliendidField() As earveEemaldaKlient_v1_Klient
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property earve_kasutajanimi() As String
        Get
            Return Me.earve_kasutajanimiField
        End Get
        Set
            Me.earve_kasutajanimiField = value
            Me.RaisePropertyChanged("earve_kasutajanimi")
        End Set
    End Property
    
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
    ''' Same wrapper layout as the result arrays: a kliendid element holding klient children, with
    ''' Nothing entries skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("klient", IsNullable:=false)>  _
    Public Property kliendid() As earveEemaldaKlient_v1_Klient()
        Get
            Return Me.kliendidField
        End Get
        Set
            Me.kliendidField = value
            Me.RaisePropertyChanged("kliendid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request-side client entry for a removal, sent as registrikood followed by kontakt_epost.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1_Klient
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private registrikoodField As String
    
    ''' <summary>
    ''' Without a DataType this is free text. As a reference-type element with the default
    ''' IsNullable, it is omitted entirely when Nothing rather than sent empty.
    ''' </summary>
    Private kontakt_epostField As String
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outer removal request element whose only child is keha.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveEemaldaKlient_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As earveEemaldaKlient_v1_IN
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As earveEemaldaKlient_v1_IN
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
''' Per-client result of the addition reply. It has the same shape as the removal result but its own
''' staatus enum, so values of the two enums are not interchangeable without conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1Response_Klient
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer text at Order 0, matching the registrikood used in the other result rows.
    ''' </summary>
    Private registrikoodField As String
    
    Private staatusField As enum_earveLisaKlient_v1Response_Klient_Staatus
    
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
    Public Property staatus() As enum_earveLisaKlient_v1Response_Klient_Staatus
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Addition result body: the kliendid array at Order 0 is its only content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1_OUT
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing omits the wrapper, so a reply whose kliendid is Nothing after reading had no
    ''' kliendid element, not merely an empty one.
    ''' </summary>
    Private kliendidField() As earveLisaKlient_v1Response_Klient
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("klient", IsNullable:=false)>  _
    Public Property kliendid() As earveLisaKlient_v1Response_Klient()
        Get
            Return Me.kliendidField
        End Get
        Set
            Me.kliendidField = value
            Me.RaisePropertyChanged("kliendid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply wrapper of the client addition, holding an earveLisaKlient_v1_IN under paring at Order 0
''' and the result under keha at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class earveLisaKlient_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As earveLisaKlient_v1_IN
    
    ''' <summary>
    ''' Check for Nothing before reading kliendid, since a missing keha element leaves this field
    ''' unset.
    ''' </summary>
    Private kehaField As earveLisaKlient_v1_OUT
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As earveLisaKlient_v1_IN
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As earveLisaKlient_v1_OUT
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
