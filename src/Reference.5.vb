' Defines XML message classes that XmlSerializer maps to and from elements in a single XML
' namespace. There are two message families. The first is a request and response around one
' document record: toimikuDokument_v1 wraps a toimiku_dokument_v1_Request as keha, and
' toimikuDokument_v1Response carries a request in paring and a toimiku_dokument_v1_Vastus in keha,
' which nests the full document record. The second is a report answer holding an array of records,
' and each record holds its own array of decimal entries. In every class, each property setter
' stores its field and then calls the class's RaisePropertyChanged, so listeners see every
' assignment. Optional value-typed elements depend on a companion Specified flag that callers must
' set themselves, and Option Compare Text makes string comparison in this file ignore case.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class toimiku_dokumendid_dokument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as text because its element is typed xs:integer, which XmlSerializer binds to String.
    ''' The value is written verbatim, so a twenty-digit number that would overflow Long still
    ''' round-trips, but callers must parse it before doing arithmetic.
    ''' </summary>
    Private dokumendi_idField As String
    
    ''' <summary>
    ''' Plain string elements without IsNullable behave the same way: Nothing leaves the element
    ''' out, while an empty string writes an empty element, so the two reach the XML differently.
    ''' </summary>
    Private dokumendi_numberField As String
    
    Private dokumendi_tyypField As String
    
    Private dokumendi_tyyp_tekstinaField As String
    
    Private dokumendi_toimikField As String
    
    Private dokumendi_toimik_tekstinaField As String
    
    Private pohi_dokumendi_idField As String
    
    Private menetluse_numberField As String
    
    ''' <summary>
    ''' This nullable date is paired with a Specified flag. On write, the flag decides whether the
    ''' element appears at all; when it does appear and the value is Nothing, IsNullable lets the
    ''' serializer emit an element marked xsi:nil.
    ''' </summary>
    Private menetluse_algus_kuupaevField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Hidden from the XML by XmlIgnore on its property. XmlSerializer consults it to skip the
    ''' element when False and sets it True when it reads the element, so after deserialization it
    ''' reports whether the start date was present.
    ''' </summary>
    Private menetluse_algus_kuupaevFieldSpecified As Boolean
    
    Private menetluse_lopp_kuupaevField As System.Nullable(Of Date)
    
    Private menetluse_lopp_kuupaevFieldSpecified As Boolean
    
    Private dokumendi_liikField As String
    
    Private dokumendi_liik_tekstinaField As String
    
    Private dokumendi_olekField As String
    
    Private dokumendi_olek_tekstinaField As String
    
    Private notari_idField As String
    
    Private notari_nimiField As String
    
    Private notari_isikukoodField As String
    
    Private notari_tehingu_nrField As String
    
    Private notari_tehingu_aastaField As String
    
    Private dokumendi_paritoluField As String
    
    Private dokumendi_paritolu_tekstinaField As String
    
    Private dokumendi_failinimiField As String
    
    ''' <summary>
    ''' The size is carried like the dates. Assigning a size alone, say 2048, leaves the element out
    ''' until dokumendi_suurusSpecified is also set True.
    ''' </summary>
    Private dokumendi_suurusField As System.Nullable(Of Integer)
    
    Private dokumendi_suurusFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property dokumendi_id() As String
        Get
            ' Getters return the stored field with no conversion or default substitution, so a
            ' string never assigned comes back as Nothing.
            Return Me.dokumendi_idField
        End Get
        Set
            ' Every setter stores first and raises afterwards, so a handler reading the property
            ' already sees the new value. No equality check is made, so assigning the same value
            ' twice fires PropertyChanged twice.
            Me.dokumendi_idField = value
            ' The string must match the property name exactly, because listeners such as data
            ' bindings match on it. Renaming a property without updating this literal silently
            ' stops its notifications.
            Me.RaisePropertyChanged("dokumendi_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property dokumendi_number() As String
        Get
            Return Me.dokumendi_numberField
        End Get
        Set
            Me.dokumendi_numberField = value
            Me.RaisePropertyChanged("dokumendi_number")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dokumendi_tyyp() As String
        Get
            Return Me.dokumendi_tyypField
        End Get
        Set
            Me.dokumendi_tyypField = value
            Me.RaisePropertyChanged("dokumendi_tyyp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dokumendi_tyyp_tekstina() As String
        Get
            Return Me.dokumendi_tyyp_tekstinaField
        End Get
        Set
            Me.dokumendi_tyyp_tekstinaField = value
            Me.RaisePropertyChanged("dokumendi_tyyp_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property dokumendi_toimik() As String
        Get
            Return Me.dokumendi_toimikField
        End Get
        Set
            Me.dokumendi_toimikField = value
            Me.RaisePropertyChanged("dokumendi_toimik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property dokumendi_toimik_tekstina() As String
        Get
            Return Me.dokumendi_toimik_tekstinaField
        End Get
        Set
            Me.dokumendi_toimik_tekstinaField = value
            Me.RaisePropertyChanged("dokumendi_toimik_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property pohi_dokumendi_id() As String
        Get
            ' Same integer-as-text rule as dokumendi_id. Like the members before it and unlike
            ' those from dokumendi_liik on, it has no IsNullable, so a Nothing value is omitted
            ' rather than written as nil.
            Return Me.pohi_dokumendi_idField
        End Get
        Set
            Me.pohi_dokumendi_idField = value
            Me.RaisePropertyChanged("pohi_dokumendi_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property menetluse_number() As String
        Get
            Return Me.menetluse_numberField
        End Get
        Set
            Me.menetluse_numberField = value
            Me.RaisePropertyChanged("menetluse_number")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=8)>  _
    Public Property menetluse_algus_kuupaev() As System.Nullable(Of Date)
        Get
            ' With DataType date the serializer writes only the calendar part, so any time of day
            ' held in this value is lost on a round trip.
            Return Me.menetluse_algus_kuupaevField
        End Get
        Set
            ' Assigning the date does not touch menetluse_algus_kuupaevSpecified. The flag must be
            ' set True separately, or the date is dropped on write.
            Me.menetluse_algus_kuupaevField = value
            Me.RaisePropertyChanged("menetluse_algus_kuupaev")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property menetluse_algus_kuupaevSpecified() As Boolean
        Get
            Return Me.menetluse_algus_kuupaevFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own notification, separate from the date's, so a caller
            ' that sets both value and flag triggers two events.
            Me.menetluse_algus_kuupaevFieldSpecified = value
            Me.RaisePropertyChanged("menetluse_algus_kuupaevSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=9)>  _
    Public Property menetluse_lopp_kuupaev() As System.Nullable(Of Date)
        Get
            ' Follows the same date and flag rules as the start date. The two dates are stored
            ' independently, and nothing here compares them.
            Return Me.menetluse_lopp_kuupaevField
        End Get
        Set
            Me.menetluse_lopp_kuupaevField = value
            Me.RaisePropertyChanged("menetluse_lopp_kuupaev")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property menetluse_lopp_kuupaevSpecified() As Boolean
        Get
            Return Me.menetluse_lopp_kuupaevFieldSpecified
        End Get
        Set
            Me.menetluse_lopp_kuupaevFieldSpecified = value
            Me.RaisePropertyChanged("menetluse_lopp_kuupaevSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=10)>  _
    Public Property dokumendi_liik() As String
        Get
            ' From here through dokumendi_suurus every element carries IsNullable. A Nothing
            ' string is therefore written as an element marked xsi:nil instead of being left out.
            Return Me.dokumendi_liikField
        End Get
        Set
            Me.dokumendi_liikField = value
            Me.RaisePropertyChanged("dokumendi_liik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=11)>  _
    Public Property dokumendi_liik_tekstina() As String
        Get
            Return Me.dokumendi_liik_tekstinaField
        End Get
        Set
            Me.dokumendi_liik_tekstinaField = value
            Me.RaisePropertyChanged("dokumendi_liik_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=12)>  _
    Public Property dokumendi_olek() As String
        Get
            Return Me.dokumendi_olekField
        End Get
        Set
            Me.dokumendi_olekField = value
            Me.RaisePropertyChanged("dokumendi_olek")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=13)>  _
    Public Property dokumendi_olek_tekstina() As String
        Get
            Return Me.dokumendi_olek_tekstinaField
        End Get
        Set
            Me.dokumendi_olek_tekstinaField = value
            Me.RaisePropertyChanged("dokumendi_olek_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property notari_id() As String
        Get
            Return Me.notari_idField
        End Get
        Set
            Me.notari_idField = value
            Me.RaisePropertyChanged("notari_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property notari_nimi() As String
        Get
            Return Me.notari_nimiField
        End Get
        Set
            Me.notari_nimiField = value
            Me.RaisePropertyChanged("notari_nimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=16)>  _
    Public Property notari_isikukood() As String
        Get
            Return Me.notari_isikukoodField
        End Get
        Set
            Me.notari_isikukoodField = value
            Me.RaisePropertyChanged("notari_isikukood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=17)>  _
    Public Property notari_tehingu_nr() As String
        Get
            Return Me.notari_tehingu_nrField
        End Get
        Set
            Me.notari_tehingu_nrField = value
            Me.RaisePropertyChanged("notari_tehingu_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=18)>  _
    Public Property notari_tehingu_aasta() As String
        Get
            Return Me.notari_tehingu_aastaField
        End Get
        Set
            Me.notari_tehingu_aastaField = value
            Me.RaisePropertyChanged("notari_tehingu_aasta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=19)>  _
    Public Property dokumendi_paritolu() As String
        Get
            Return Me.dokumendi_paritoluField
        End Get
        Set
            Me.dokumendi_paritoluField = value
            Me.RaisePropertyChanged("dokumendi_paritolu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=20)>  _
    Public Property dokumendi_paritolu_tekstina() As String
        Get
            Return Me.dokumendi_paritolu_tekstinaField
        End Get
        Set
            Me.dokumendi_paritolu_tekstinaField = value
            Me.RaisePropertyChanged("dokumendi_paritolu_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=21)>  _
    Public Property dokumendi_failinimi() As String
        Get
            Return Me.dokumendi_failinimiField
        End Get
        Set
            Me.dokumendi_failinimiField = value
            Me.RaisePropertyChanged("dokumendi_failinimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=22)>  _
    Public Property dokumendi_suurus() As System.Nullable(Of Integer)
        Get
            ' Unlike the nullable strings above, a Nothing size becomes a nil element only when
            ' dokumendi_suurusSpecified is True. With the flag False the element is absent
            ' whatever the value.
            Return Me.dokumendi_suurusField
        End Get
        Set
            ' Assigning the size leaves dokumendi_suurusSpecified unchanged, so both must be set
            ' for the size to be serialized.
            Me.dokumendi_suurusField = value
            Me.RaisePropertyChanged("dokumendi_suurus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dokumendi_suurusSpecified() As Boolean
        Get
            Return Me.dokumendi_suurusFieldSpecified
        End Get
        Set
            Me.dokumendi_suurusFieldSpecified = value
            Me.RaisePropertyChanged("dokumendi_suurusSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden delegate field named PropertyChangedEvent.
    ''' RaisePropertyChanged reads that field directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class funnels through this method. It is Protected, so a subclass or
    ''' another part of the partial class can raise the same notification.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate to a local before testing it. A handler removed on another thread
        ' between the test and the call then cannot turn the invocation into a null call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the call is skipped, so a setter then costs
        ' only the assignment. This also holds while XmlSerializer fills a fresh instance.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread. An exception thrown by a handler
            ' propagates out of the property setter after the field has already been changed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class toimiku_dokument_v1_Vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a string with DataType anyURI. The text is serialized as given, and no Uri object is
    ''' built from it here.
    ''' </summary>
    Private viide_manuseleField As String
    
    Private failinimiField As String
    
    ''' <summary>
    ''' The nested record is stored by reference. Later changes made through that object are visible
    ''' here but raise only the nested object's PropertyChanged, not this class's.
    ''' </summary>
    Private dokumentField As toimiku_dokumendid_dokument
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=0)>  _
    Public Property viide_manusele() As String
        Get
            Return Me.viide_manuseleField
        End Get
        Set
            Me.viide_manuseleField = value
            Me.RaisePropertyChanged("viide_manusele")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property failinimi() As String
        Get
            Return Me.failinimiField
        End Get
        Set
            Me.failinimiField = value
            Me.RaisePropertyChanged("failinimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dokument() As toimiku_dokumendid_dokument
        Get
            Return Me.dokumentField
        End Get
        Set
            Me.dokumentField = value
            Me.RaisePropertyChanged("dokument")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class owns its event and raiser. Nothing forwards notifications from nested objects or
    ''' array entries up to the containing object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class toimikuDokument_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses the same toimiku_dokument_v1_Request type that toimikuDokument_v1 wraps, so one request
    ''' object can be assigned to both.
    ''' </summary>
    Private paringField As toimiku_dokument_v1_Request
    
    ''' <summary>
    ''' Without IsNullable, a Nothing body is simply omitted on write and stays Nothing after
    ''' reading a message that lacks it. Check for Nothing before walking into keha.dokument.
    ''' </summary>
    Private kehaField As toimiku_dokument_v1_Vastus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As toimiku_dokument_v1_Request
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
    Public Property keha() As toimiku_dokument_v1_Vastus
        Get
            Return Me.kehaField
        End Get
        Set
            ' Replacing the body raises PropertyChanged here, but edits made inside the body do
            ' not.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class toimiku_dokument_v1_Request
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both credential-like elements carry IsNullable, so leaving them Nothing still produces nil
    ''' elements in the request. The two later elements are instead omitted when Nothing.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private dokumendi_idField As String
    
    Private dokumendi_tyypField As String
    
    '''<remarks/>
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property dokumendi_id() As String
        Get
            ' Integer-typed text like the record's identifier. It is carried as a string, so
            ' callers holding a number must convert it before assigning.
            Return Me.dokumendi_idField
        End Get
        Set
            Me.dokumendi_idField = value
            Me.RaisePropertyChanged("dokumendi_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dokumendi_tyyp() As String
        Get
            Return Me.dokumendi_tyypField
        End Get
        Set
            Me.dokumendi_tyypField = value
            Me.RaisePropertyChanged("dokumendi_tyyp")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class toimikuDokument_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class's only member. Building a call means filling a toimiku_dokument_v1_Request and
    ''' assigning it here before serializing.
    ''' </summary>
    Private kehaField As toimiku_dokument_v1_Request
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As toimiku_dokument_v1_Request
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class aruande_myygitulu_kirje_myygitulu
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Two plain strings without IsNullable, omitted when Nothing. Nothing in this class links one
    ''' to the other.
    ''' </summary>
    Private emtak_koodField As String
    
    Private emtak_versioonField As String
    
    ''' <summary>
    ''' A Decimal cannot be Nothing and defaults to 0, so absence is carried only by the matching
    ''' Specified flag. For example, summa = 0 with summaSpecified False is omitted, while the same
    ''' 0 with the flag True is written as 0.
    ''' </summary>
    Private summaField As Decimal
    
    Private summaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same Specified rule. The three amounts are stored independently, and nothing
    ''' here recomputes one from another.
    ''' </summary>
    Private summa_protsentField As Decimal
    
    Private summa_protsentFieldSpecified As Boolean
    
    Private summa_koefField As Decimal
    
    Private summa_koefFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has no Specified companion, so it is always written. An instance where it was never assigned
    ''' sends false.
    ''' </summary>
    Private pohitegevusField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property emtak_kood() As String
        Get
            Return Me.emtak_koodField
        End Get
        Set
            Me.emtak_koodField = value
            Me.RaisePropertyChanged("emtak_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property emtak_versioon() As String
        Get
            Return Me.emtak_versioonField
        End Get
        Set
            Me.emtak_versioonField = value
            Me.RaisePropertyChanged("emtak_versioon")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property summa() As Decimal
        Get
            Return Me.summaField
        End Get
        Set
            ' Assigning summa does not set summaSpecified. Callers must set both, or the amount
            ' never reaches the XML.
            Me.summaField = value
            Me.RaisePropertyChanged("summa")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property summaSpecified() As Boolean
        Get
            Return Me.summaFieldSpecified
        End Get
        Set
            Me.summaFieldSpecified = value
            Me.RaisePropertyChanged("summaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property summa_protsent() As Decimal
        Get
            Return Me.summa_protsentField
        End Get
        Set
            ' Like summa, this only reaches the XML once summa_protsentSpecified is True.
            Me.summa_protsentField = value
            Me.RaisePropertyChanged("summa_protsent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property summa_protsentSpecified() As Boolean
        Get
            Return Me.summa_protsentFieldSpecified
        End Get
        Set
            Me.summa_protsentFieldSpecified = value
            Me.RaisePropertyChanged("summa_protsentSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property summa_koef() As Decimal
        Get
            Return Me.summa_koefField
        End Get
        Set
            ' Like summa, this only reaches the XML once summa_koefSpecified is True.
            Me.summa_koefField = value
            Me.RaisePropertyChanged("summa_koef")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property summa_koefSpecified() As Boolean
        Get
            Return Me.summa_koefFieldSpecified
        End Get
        Set
            Me.summa_koefFieldSpecified = value
            Me.RaisePropertyChanged("summa_koefSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property pohitegevus() As Boolean
        Get
            Return Me.pohitegevusField
        End Get
        Set
            Me.pohitegevusField = value
            Me.RaisePropertyChanged("pohitegevus")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class aruande_myygitulu_kirje
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregistri_koodField As String
    
    Private oiguslik_vormField As String
    
    ''' <summary>
    ''' A non-nullable Date with no Specified flag is always written, and only its calendar part
    ''' survives. An instance where it was never assigned writes Date's default value rather than
    ''' omitting the element.
    ''' </summary>
    Private esitamise_aegField As Date
    
    ''' <summary>
    ''' The year is held as integer-typed text like the identifiers, so parse it before comparing
    ''' numerically. As text, "9" sorts after "10".
    ''' </summary>
    Private aastaField As String
    
    ''' <summary>
    ''' Paired with a Specified flag, this Boolean can express three states on the wire: absent,
    ''' false and true. After reading, check the flag first, because an absent element leaves the
    ''' value False as well.
    ''' </summary>
    Private myygituluta_tegutsev_ettevoteField As Boolean
    
    Private myygituluta_tegutsev_ettevoteFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized as a myygitulud wrapper element with one child named item per entry. A Nothing
    ''' array leaves the wrapper out entirely.
    ''' </summary>
    Private myygituludField() As aruande_myygitulu_kirje_myygitulu
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property esitamise_aeg() As Date
        Get
            Return Me.esitamise_aegField
        End Get
        Set
            Me.esitamise_aegField = value
            Me.RaisePropertyChanged("esitamise_aeg")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
    Public Property aasta() As String
        Get
            Return Me.aastaField
        End Get
        Set
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property myygituluta_tegutsev_ettevote() As Boolean
        Get
            Return Me.myygituluta_tegutsev_ettevoteField
        End Get
        Set
            Me.myygituluta_tegutsev_ettevoteField = value
            Me.RaisePropertyChanged("myygituluta_tegutsev_ettevote")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property myygituluta_tegutsev_ettevoteSpecified() As Boolean
        Get
            Return Me.myygituluta_tegutsev_ettevoteFieldSpecified
        End Get
        Set
            Me.myygituluta_tegutsev_ettevoteFieldSpecified = value
            Me.RaisePropertyChanged("myygituluta_tegutsev_ettevoteSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property myygitulud() As aruande_myygitulu_kirje_myygitulu()
        Get
            Return Me.myygituludField
        End Get
        Set
            ' Replacing the array raises PropertyChanged, but changing an element of the existing
            ' array in place does not.
            Me.myygituludField = value
            Me.RaisePropertyChanged("myygitulud")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class aruande_myygitulu_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wrapped the same way as myygitulud, with item children inside a kirjed element, and omitted
    ''' when the array is Nothing.
    ''' </summary>
    Private kirjedField() As aruande_myygitulu_kirje
    
    ''' <summary>
    ''' Integer-typed text set independently of kirjed. Code must not assume it equals
    ''' kirjed.Length, and must parse it before using it as a count.
    ''' </summary>
    Private leitud_kirjete_arvField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kirjed() As aruande_myygitulu_kirje()
        Get
            Return Me.kirjedField
        End Get
        Set
            ' Replacing the array raises PropertyChanged here, while edits to the records inside
            ' it raise only their own events.
            Me.kirjedField = value
            Me.RaisePropertyChanged("kirjed")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_kirjete_arv() As String
        Get
            Return Me.leitud_kirjete_arvField
        End Get
        Set
            Me.leitud_kirjete_arvField = value
            Me.RaisePropertyChanged("leitud_kirjete_arv")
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
