' Carries record data that XmlSerializer reads and writes. Each property keeps its value in a
' private backing field. It then calls RaisePropertyChanged with its own name, so
' INotifyPropertyChanged listeners see the new value. XmlElement Order numbers fix the element
' sequence, and integer-typed elements are held as String. Each Date is paired with a ...Specified
' Boolean that the serializer checks before writing that date. The classes share no state; the one
' call order that matters is setting a date's Specified flag to True whenever the date should
' appear in the XML.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' The attributes register the class with XmlSerializer under a fixed XML namespace and mark it for
''' runtime serialization. DebuggerStepThrough makes the debugger step over these accessors. Some
''' members carry an Order value, so XmlSerializer requires every serialized member to carry one. A
''' new property here must get the next free number, 10, or building the serializer fails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kapital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No constructor sets any field, so every String starts as Nothing. XmlSerializer leaves out
    ''' an element whose value is Nothing, and leaves the field Nothing when that element is absent
    ''' on read.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Unlike the id fields, its property has no integer DataType, so the stored text is written
    ''' as-is. Nothing here checks that it is numeric or fixes a decimal format.
    ''' </summary>
    Private kapitali_suurusField As String
    
    Private kapitali_valuutaField As String
    
    Private kapitali_valuuta_tekstinaField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so an unset value reads as DateTime.MinValue; only the flag in the
    ''' next field says whether the value is meant to be real.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Paired with algus_kpvField: True means the date element is written on serialization, and
    ''' XmlSerializer sets it True itself when it reads that element.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            ' Returns the stored text exactly as set, so a value such as "00123" keeps its leading
            ' zeros; this getter does no numeric parsing.
            Return Me.kirje_idField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads kirje_id
            ' back sees the new value. There is no equality check, so assigning the same value
            ' again still raises the event.
            Me.kirje_idField = value
            ' The literal must match the property name exactly; a handler filtering on
            ' e.PropertyName misses the change if the property is renamed and this string is not.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property kapitali_valuuta_tekstina() As String
        Get
            Return Me.kapitali_valuuta_tekstinaField
        End Get
        Set
            Me.kapitali_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("kapitali_valuuta_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property algus_kpv() As Date
        Get
            ' DataType date makes XmlSerializer write only the calendar part of the value, so any
            ' time of day is dropped on output and a value read back has midnight as its time.
            Return Me.algus_kpvField
        End Get
        Set
            ' Setting the date alone does not change algus_kpvSpecified; unless the caller also
            ' sets that flag to True, the serializer silently omits the new date from the XML.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; the serializer still finds it by
            ' its name pattern, algus_kpv plus Specified, to decide on the algus_kpv element.
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Clearing the flag hides the date from output without resetting algus_kpvField, so
            ' setting it True again later re-emits the old date.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            ' Same rule as algus_kpv: for a lopp_kpv element to be written, lopp_kpvSpecified must
            ' also be True before the object is handed to XmlSerializer.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly; it is Nothing until the first handler is added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own members the same way;
    ''' every setter in this class routes through it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the test and the call cannot turn the call into a NullReferenceException.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, as on an object the serializer has just created and is filling,
        ' nothing is raised and the setter only stores its value.
        If (Not (handler) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread; if one throws, the exception
            ' reaches the code that assigned the property, after the field has already changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_oigusliku_vormi_alaliik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries the same five leading elements as the class above at Orders 0 to 4, then sisu and
    ''' sisu_tekstina, then the two dates at Orders 7 and 8 rather than 8 and 9.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Stored without a DataType, so any text round-trips unchanged; sisu_tekstinaField is a
    ''' separate value and no code here keeps the two in step.
    ''' </summary>
    Private sisuField As String
    
    Private sisu_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            ' An integer-typed element kept as String, so digits beyond the range of Long pass
            ' through without overflow; this getter never converts them.
            Return Me.kaardi_piirkondField
        End Get
        Set
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            ' sisu and sisu_tekstina have independent setters that each raise only their own name,
            ' so a listener showing both must react to both names.
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property sisu_tekstina() As String
        Get
            Return Me.sisu_tekstinaField
        End Get
        Set
            Me.sisu_tekstinaField = value
            Me.RaisePropertyChanged("sisu_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property algus_kpv() As Date
        Get
            ' Order 7 here puts the date directly after sisu_tekstina; inserting a new element
            ' before it means renumbering every later Order value.
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' True makes the serializer write algus_kpv; False leaves it out whatever date is
            ' stored.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            ' The notification is raised under lopp_kpvSpecified, not lopp_kpv, so a listener
            ' watching only the date's name does not learn that the date was switched on or off.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and raiser with no shared base type, so a change to the
    ''' notification pattern has to be repeated in every class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The same local-copy guard as in the other classes, reading the event's hidden backing
        ' field.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_oiguslik_vorm
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same layout as the class above plus sisu_nr at Order 6, which pushes sisu_tekstina to 7 and
    ''' the dates to 8 and 9.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' Held as String for an integer-typed element; Nothing makes the serializer omit the element,
    ''' and only a non-Nothing value is written.
    ''' </summary>
    Private sisu_nrField As String
    
    Private sisu_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property sisu_nr() As String
        Get
            ' Returns the stored text untouched; callers that need a number must parse it
            ' themselves and handle non-numeric or oversized text.
            Return Me.sisu_nrField
        End Get
        Set
            Me.sisu_nrField = value
            Me.RaisePropertyChanged("sisu_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property sisu_tekstina() As String
        Get
            Return Me.sisu_tekstinaField
        End Get
        Set
            Me.sisu_tekstinaField = value
            Me.RaisePropertyChanged("sisu_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property algus_kpv() As Date
        Get
            ' Returns the stored date even when algus_kpvSpecified is False, so callers should
            ' test the flag first; on a fresh object this reads as DateTime.MinValue.
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            ' As with every date here, lopp_kpvSpecified is a separate property that must also be
            ' set for this value to be serialized.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' Listeners such as data-binding code subscribe here; each setter fires it once per
    ''' assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The sender is this instance and the argument carries only the property name, so
            ' handlers read the new value from the object itself.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kinnisasi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The largest record in the file: the shared five leading elements, then address text, then
    ''' two integer-typed elements, then the date pair at Orders 18 and 19.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' ehak and ehak_nimetus are stored separately with no code linking them, and each is written
    ''' as plain text.
    ''' </summary>
    Private ehakField As String
    
    Private ehak_nimetusField As String
    
    Private tanav_majaField As String
    
    ''' <summary>
    ''' The aadress_ads__ fields, Orders 8 to 14, are flat strings rather than a nested type, so
    ''' each maps to its own child element of this class.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    ''' <summary>
    ''' No DataType is given, so the text is stored and written unchanged, with any leading zeros or
    ''' spaces kept.
    ''' </summary>
    Private postiindeksField As String
    
    ''' <summary>
    ''' This field and kinnistusjaoskondField carry integer DataType on their properties yet are
    ''' Strings, like the id fields, so no numeric range is enforced here.
    ''' </summary>
    Private kinnisasja_nrField As String
    
    Private kinnistusjaoskondField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property ehak() As String
        Get
            Return Me.ehakField
        End Get
        Set
            Me.ehakField = value
            Me.RaisePropertyChanged("ehak")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property ehak_nimetus() As String
        Get
            Return Me.ehak_nimetusField
        End Get
        Set
            Me.ehak_nimetusField = value
            Me.RaisePropertyChanged("ehak_nimetus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property tanav_maja() As String
        Get
            Return Me.tanav_majaField
        End Get
        Set
            Me.tanav_majaField = value
            Me.RaisePropertyChanged("tanav_maja")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            ' The long property name and this literal must stay identical, since the literal is
            ' passed unchanged into PropertyChangedEventArgs.
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property postiindeks() As String
        Get
            Return Me.postiindeksField
        End Get
        Set
            Me.postiindeksField = value
            Me.RaisePropertyChanged("postiindeks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=16)>  _
    Public Property kinnisasja_nr() As String
        Get
            Return Me.kinnisasja_nrField
        End Get
        Set
            Me.kinnisasja_nrField = value
            Me.RaisePropertyChanged("kinnisasja_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=17)>  _
    Public Property kinnistusjaoskond() As String
        Get
            Return Me.kinnistusjaoskondField
        End Get
        Set
            Me.kinnistusjaoskondField = value
            Me.RaisePropertyChanged("kinnistusjaoskond")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=18)>  _
    Public Property algus_kpv() As Date
        Get
            ' Order 18 places the start date after all eighteen text elements at Orders 0 to 17.
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Raising this notification lets bound views react when the date is shown or hidden,
            ' even though the date value itself does not change.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=19)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            ' Same flag rule for lopp_kpv: a cleared flag omits the element but keeps the stored
            ' value.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy avoids a race with a handler being removed between the test and the call.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_ky_kinnaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A smaller record with no kirje_id or card fields: four strings and one date with its flag,
    ''' at Orders 0 to 4.
    ''' </summary>
    Private ads_oidField As String
    
    Private adr_idField As String
    
    Private ads_normaliseeritud_taisaadressField As String
    
    Private ads_koodaadressField As String
    
    ''' <summary>
    ''' DateTime.MinValue until set, and written only when laadimise_kpvFieldSpecified is True.
    ''' </summary>
    Private laadimise_kpvField As Date
    
    ''' <summary>
    ''' Its property is marked XmlIgnore, yet the serializer still uses it to decide whether to
    ''' write laadimise_kpv.
    ''' </summary>
    Private laadimise_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ads_oid() As String
        Get
            ' Unlike the id fields in the other classes, these strings carry no integer DataType,
            ' so any text is accepted and written as-is.
            Return Me.ads_oidField
        End Get
        Set
            Me.ads_oidField = value
            Me.RaisePropertyChanged("ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property adr_id() As String
        Get
            Return Me.adr_idField
        End Get
        Set
            Me.adr_idField = value
            Me.RaisePropertyChanged("adr_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ads_koodaadress() As String
        Get
            Return Me.ads_koodaadressField
        End Get
        Set
            Me.ads_koodaadressField = value
            Me.RaisePropertyChanged("ads_koodaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property laadimise_kpv() As Date
        Get
            ' Date-only serialization: the time of day is dropped on write and comes back as
            ' midnight on read.
            Return Me.laadimise_kpvField
        End Get
        Set
            ' Setting this does not set laadimise_kpvSpecified. For example, assign laadimise_kpv
            ' and then set laadimise_kpvSpecified to True, or the date never reaches the XML.
            Me.laadimise_kpvField = value
            Me.RaisePropertyChanged("laadimise_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property laadimise_kpvSpecified() As Boolean
        Get
            Return Me.laadimise_kpvFieldSpecified
        End Get
        Set
            ' XmlSerializer sets this to True when the element is present in the input, so after a
            ' read it reports whether the source carried the date.
            Me.laadimise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("laadimise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared again because this class carries its own copy of the notification pattern.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Invoked synchronously; an exception from a handler surfaces in the property setter
            ' after the value has been stored.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
