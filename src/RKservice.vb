' Defines XML-serializable data classes for two request and response pairs: one built on
' aruande_myygitulu_paring and one on aruande_auditeerimiseandmed_paring. A caller fills a query
' object and places it under keha of the matching _v1 class. The serializer then writes each
' element in the sequence fixed by its Order attribute, not by the order of declaration. The
' matching _v1Response class returns the query under paring and the result under keha. Every class
' raises INotifyPropertyChanged from each setter through its own RaisePropertyChanged. Optional
' value-type elements depend on companion Specified flags, and elements typed as XML integers are
' held as strings.
Option Strict On

''' <summary>
''' aruandeMyygituluEMTAKjargi_v1Response
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruandeMyygituluEMTAKjargi_v1Response
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds the query that is returned in the response. Order 0 on its property makes it serialize
    ''' before keha.
    ''' </summary>
    Private paringField As aruande_myygitulu_paring

    ''' <summary>
    ''' Holds the result body. Its property has Order 1, so it is always written after paring.
    ''' </summary>
    Private kehaField As aruande_myygitulu_vastus


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property paring() As aruande_myygitulu_paring
        Get
            ' Returns the stored reference as it is. Changes made through the returned object
            ' raise PropertyChanged on that object, not on this wrapper, so listeners on the
            ' wrapper see only replacement of the whole object.
            Return Me.paringField
        End Get
        Set(value As aruande_myygitulu_paring)
            Me.paringField = value
            ' Raised after the assignment, so a handler that reads paring sees the new value.
            ' There is no equality check, so assigning the same reference again still raises the
            ' event.
            Me.RaisePropertyChanged("paring")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property keha() As aruande_myygitulu_vastus
        Get
            Return Me.kehaField
        End Get
        Set(value As aruande_myygitulu_vastus)
            Me.kehaField = value
            ' Same pattern as paring: the field is stored first, then the event is raised with a
            ' name literal that must match the property name.
            Me.RaisePropertyChanged("keha")
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic creates a hidden backing field named PropertyChangedEvent for this event, and
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' Copies the delegate into a local first. If another thread removes the last handler
        ' between the Nothing test and the call, the copy still holds the handlers that were
        ' present, so Nothing is never invoked.
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and a set costs only the field assignment.
        If (Not (handler) Is Nothing) Then
            ' Bindings match the event by its name string. Renaming a property without changing
            ' its literal in the setter leaves listeners unaware of that property's changes.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' aruande_myygitulu_paring
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruande_myygitulu_paring
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Serialized at Order 0, so it is the first element of the query. Setting it to Nothing omits
    ''' the element, because the member has no nullable flag.
    ''' </summary>
    Private ariregister_kasutajanimiField As String

    Private ariregister_paroolField As String

    ''' <summary>
    ''' A Date with no DataType is written as a full date-time. Because it has no Specified
    ''' companion, it is always emitted, and an unset value goes out as Date.MinValue.
    ''' </summary>
    Private esitatud_algusField As Date

    ''' <summary>
    ''' Same rules as esitatud_algus: always written, and Date.MinValue when not assigned.
    ''' </summary>
    Private esitatud_loppField As Date

    ''' <summary>
    ''' Stored as a string although its property declares the XML integer type. Its size is
    ''' therefore not limited by any .NET integer range, and the setter does no numeric check.
    ''' </summary>
    Private ariregistri_koodField As String

    ''' <summary>
    ''' Also a string under the XML integer type. No code here checks it against aruande_aasta_algus
    ''' or aruande_aasta_lopp.
    ''' </summary>
    Private aruande_aastaField As String

    ''' <summary>
    ''' Paired with aruande_aasta_algusFieldSpecified. This value reaches the XML only when that
    ''' flag is True.
    ''' </summary>
    Private aruande_aasta_algusField As Date

    ''' <summary>
    ''' Starts False. So unless a caller sets aruande_aasta_algusSpecified, the date below is left
    ''' out of the request even after it has been assigned.
    ''' </summary>
    Private aruande_aasta_algusFieldSpecified As Boolean

    Private aruande_aasta_loppField As Date

    ''' <summary>
    ''' Starts False, like the flag above. It gates aruande_aasta_lopp the same way.
    ''' </summary>
    Private aruande_aasta_loppFieldSpecified As Boolean

    Private oiguslik_vormField As String

    ''' <summary>
    ''' A string typed as an XML integer, like the other numeric elements of this query.
    ''' </summary>
    Private lehekylgField As String

    Private keelField As String


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set(value As String)
            Me.ariregister_kasutajanimiField = value
            ' Raised for every assignment, including one that writes the same text again.
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set(value As String)
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property esitatud_algus() As Date
        Get
            ' A Date always has a value, so this getter never returns Nothing. An unset field
            ' reads as Date.MinValue.
            Return Me.esitatud_algusField
        End Get
        Set(value As Date)
            Me.esitatud_algusField = value
            Me.RaisePropertyChanged("esitatud_algus")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property esitatud_lopp() As Date
        Get
            Return Me.esitatud_loppField
        End Get
        Set(value As Date)
            Me.esitatud_loppField = value
            Me.RaisePropertyChanged("esitatud_lopp")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)> _
    Public Property ariregistri_kood() As String
        Get
            ' Returns the text exactly as it was set. The serializer writes that text in an
            ' element declared as integer, and no step in between checks that it is numeric.
            Return Me.ariregistri_koodField
        End Get
        Set(value As String)
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)> _
    Public Property aruande_aasta() As String
        Get
            Return Me.aruande_aastaField
        End Get
        Set(value As String)
            Me.aruande_aastaField = value
            ' Setting aruande_aasta does not touch the two year-boundary dates or their Specified
            ' flags. Each must be set separately.
            Me.RaisePropertyChanged("aruande_aasta")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)> _
    Public Property aruande_aasta_algus() As Date
        Get
            ' Because DataType is date, only the calendar part is written. Any time of day held in
            ' the field is dropped from the XML.
            Return Me.aruande_aasta_algusField
        End Get
        Set(value As Date)
            Me.aruande_aasta_algusField = value
            Me.RaisePropertyChanged("aruande_aasta_algus")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property aruande_aasta_algusSpecified() As Boolean
        Get
            ' XmlSerializer treats a Boolean named after another member plus Specified as that
            ' member's presence flag. It reads this value before writing aruande_aasta_algus, and
            ' skips the element when the value is False.
            Return Me.aruande_aasta_algusFieldSpecified
        End Get
        Set(value As Boolean)
            ' On reading, the serializer sets this to True when the element is present. After
            ' deserialization, False means the element was absent, and aruande_aasta_algus then
            ' holds Date.MinValue.
            Me.aruande_aasta_algusFieldSpecified = value
            Me.RaisePropertyChanged("aruande_aasta_algusSpecified")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)> _
    Public Property aruande_aasta_lopp() As Date
        Get
            ' Written with DataType date, so only the calendar part is kept, as with
            ' aruande_aasta_algus.
            Return Me.aruande_aasta_loppField
        End Get
        Set(value As Date)
            Me.aruande_aasta_loppField = value
            Me.RaisePropertyChanged("aruande_aasta_lopp")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property aruande_aasta_loppSpecified() As Boolean
        Get
            ' Works like aruande_aasta_algusSpecified: XmlIgnore keeps the flag out of the XML,
            ' and the serializer still uses it to decide whether aruande_aasta_lopp is written.
            Return Me.aruande_aasta_loppFieldSpecified
        End Get
        Set(value As Boolean)
            ' Raises its own change event, separate from the one for aruande_aasta_lopp. Setting
            ' the date does not flip this flag on its own.
            Me.aruande_aasta_loppFieldSpecified = value
            Me.RaisePropertyChanged("aruande_aasta_loppSpecified")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set(value As String)
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)> _
    Public Property lehekylg() As String
        Get
            ' Numeric text under the XML integer type. The setter does not check its range or
            ' format.
            Return Me.lehekylgField
        End Get
        Set(value As String)
            Me.lehekylgField = value
            Me.RaisePropertyChanged("lehekylg")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)> _
    Public Property keel() As String
        Get
            ' Last element of this query at Order 10. It is written only when it is not Nothing.
            Return Me.keelField
        End Get
        Set(value As String)
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same mechanism as in every other class of this file. Each class declares its own event and
    ''' raiser instead of sharing a base class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The sender is Me, so a handler shared by several query objects can tell which one
            ' changed.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' aruandeMyygituluEMTAKjargi_v1
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruandeMyygituluEMTAKjargi_v1
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The request wrapper's only content, serialized at Order 0. Leaving it Nothing produces a
    ''' wrapper with no query element.
    ''' </summary>
    Private kehaField As aruande_myygitulu_paring


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property keha() As aruande_myygitulu_paring
        Get
            ' Returns the same query instance that was assigned. Edits to it after assignment
            ' appear in the next serialization, with no copy taken.
            Return Me.kehaField
        End Get
        Set(value As aruande_myygitulu_paring)
            Me.kehaField = value
            ' Raised only when the whole query object is replaced, not when one of its fields
            ' changes.
            Me.RaisePropertyChanged("keha")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Same local-copy guard as in the other classes, so a concurrent unsubscribe cannot
            ' cause a null invocation.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class


''' <remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruande_auditeerimiseandmed_kirje_audiitor
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' First of six string elements of one auditor entry. None of them has a Specified flag, so
    ''' each is written whenever it is not Nothing.
    ''' </summary>
    Private va_koodField As String

    Private va_nimiField As String

    Private va_kutsetunnistuse_nrField As String

    Private aev_koodField As String

    Private aev_nimiField As String

    Private aev_loa_nrField As String

    ''' <summary>
    ''' Typed as date and without a Specified companion, so every auditor entry carries this
    ''' element. It shows Date.MinValue when not assigned.
    ''' </summary>
    Private audit_kpvField As Date

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property va_kood() As String
        Get
            ' Returns the stored text unchanged. Any trimming or validation happens outside this
            ' class.
            Return Me.va_koodField
        End Get
        Set(value As String)
            Me.va_koodField = value
            ' The literal matches the property name, which is what a binding needs to refresh this
            ' field.
            Me.RaisePropertyChanged("va_kood")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property va_nimi() As String
        Get
            Return Me.va_nimiField
        End Get
        Set(value As String)
            Me.va_nimiField = value
            Me.RaisePropertyChanged("va_nimi")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property va_kutsetunnistuse_nr() As String
        Get
            Return Me.va_kutsetunnistuse_nrField
        End Get
        Set(value As String)
            Me.va_kutsetunnistuse_nrField = value
            Me.RaisePropertyChanged("va_kutsetunnistuse_nr")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property aev_kood() As String
        Get
            Return Me.aev_koodField
        End Get
        Set(value As String)
            Me.aev_koodField = value
            Me.RaisePropertyChanged("aev_kood")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property aev_nimi() As String
        Get
            Return Me.aev_nimiField
        End Get
        Set(value As String)
            Me.aev_nimiField = value
            Me.RaisePropertyChanged("aev_nimi")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property aev_loa_nr() As String
        Get
            Return Me.aev_loa_nrField
        End Get
        Set(value As String)
            Me.aev_loa_nrField = value
            Me.RaisePropertyChanged("aev_loa_nr")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)> _
    Public Property audit_kpv() As Date
        Get
            ' Only the date part survives serialization because of DataType date, as with the
            ' report-year dates of the query classes.
            Return Me.audit_kpvField
        End Get
        Set(value As Date)
            Me.audit_kpvField = value
            ' Raised after the new date is stored, so a handler sees the updated value.
            Me.RaisePropertyChanged("audit_kpv")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Invoked synchronously on the thread that ran the setter, so a slow handler delays
            ' the assignment's return.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruande_auditeerimiseandmed_kirje
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declared without a DataType, unlike ariregistri_kood in the query classes, so it is written
    ''' as plain string text.
    ''' </summary>
    Private ariregistri_koodField As String

    ''' <summary>
    ''' Has no DataType, so it is written as a full date-time and keeps the time of day, unlike the
    ''' date-only fields next to it.
    ''' </summary>
    Private esitamise_aegField As Date

    ''' <summary>
    ''' A string under the XML integer type, holding the year value as text.
    ''' </summary>
    Private aastaField As String

    Private aruande_aasta_algusField As Date

    Private aruande_aasta_loppField As Date

    ''' <summary>
    ''' A Boolean that defaults to False. A False read from this field alone cannot tell an explicit
    ''' False from an absent element.
    ''' </summary>
    Private kohustuslik_auditField As Boolean

    ''' <summary>
    ''' Gates kohustuslik_audit. Only when this is True is the Boolean written, and after reading,
    ''' True means the element was present.
    ''' </summary>
    Private kohustuslik_auditFieldSpecified As Boolean

    ''' <summary>
    ''' Serialized as one wrapper element with one item child for each array entry, through the
    ''' XmlArray and XmlArrayItem attributes on its property.
    ''' </summary>
    Private audiitoridField() As aruande_auditeerimiseandmed_kirje_audiitor


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set(value As String)
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property esitamise_aeg() As Date
        Get
            Return Me.esitamise_aegField
        End Get
        Set(value As Date)
            Me.esitamise_aegField = value
            Me.RaisePropertyChanged("esitamise_aeg")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)> _
    Public Property aasta() As String
        Get
            Return Me.aastaField
        End Get
        Set(value As String)
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)> _
    Public Property aruande_aasta_algus() As Date
        Get
            Return Me.aruande_aasta_algusField
        End Get
        Set(value As Date)
            Me.aruande_aasta_algusField = value
            Me.RaisePropertyChanged("aruande_aasta_algus")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)> _
    Public Property aruande_aasta_lopp() As Date
        Get
            Return Me.aruande_aasta_loppField
        End Get
        Set(value As Date)
            Me.aruande_aasta_loppField = value
            Me.RaisePropertyChanged("aruande_aasta_lopp")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property kohustuslik_audit() As Boolean
        Get
            ' Check kohustuslik_auditSpecified before trusting this value from a parsed response.
            ' When that flag is False, this returns the default False.
            Return Me.kohustuslik_auditField
        End Get
        Set(value As Boolean)
            Me.kohustuslik_auditField = value
            Me.RaisePropertyChanged("kohustuslik_audit")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property kohustuslik_auditSpecified() As Boolean
        Get
            Return Me.kohustuslik_auditFieldSpecified
        End Get
        Set(value As Boolean)
            Me.kohustuslik_auditFieldSpecified = value
            ' Raised separately from kohustuslik_audit's event. A caller setting both gets two
            ' notifications.
            Me.RaisePropertyChanged("kohustuslik_auditSpecified")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6), _
        System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
    Public Property audiitorid() As aruande_auditeerimiseandmed_kirje_audiitor()
        Get
            ' Returns the array itself. Replacing an element through an index changes the stored
            ' data without raising PropertyChanged. Only assigning a new array notifies listeners.
            Return Me.audiitoridField
        End Get
        Set(value As aruande_auditeerimiseandmed_kirje_audiitor())
            ' Stores the caller's array reference. The caller and this object then share the same
            ' array, and later edits by either side are seen by both.
            Me.audiitoridField = value
            Me.RaisePropertyChanged("audiitorid")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruande_auditeerimiseandmed_vastus
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each kirje is written as an item element inside the kirjed wrapper. With IsNullable False,
    ''' the item attribute does not allow nil entries.
    ''' </summary>
    Private kirjedField() As aruande_auditeerimiseandmed_kirje

    ''' <summary>
    ''' Numeric text under the XML integer type. No code here ties it to the length of kirjed, so
    ''' both must be read as sent.
    ''' </summary>
    Private leitud_kirjete_arvField As String


    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
        System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)> _
    Public Property kirjed() As aruande_auditeerimiseandmed_kirje()
        Get
            ' May be Nothing when the result list was absent from the parsed XML. Test for Nothing
            ' before reading the length.
            Return Me.kirjedField
        End Get
        Set(value As aruande_auditeerimiseandmed_kirje())
            Me.kirjedField = value
            Me.RaisePropertyChanged("kirjed")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)> _
    Public Property leitud_kirjete_arv() As String
        Get
            ' Returned as text. Converting it to a number is left to the caller, and an empty or
            ' non-numeric value will fail there, not here.
            Return Me.leitud_kirjete_arvField
        End Get
        Set(value As String)
            Me.leitud_kirjete_arvField = value
            ' Raised independently of kirjed, so updating the list and its count produces two
            ' separate events.
            Me.RaisePropertyChanged("leitud_kirjete_arv")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' aruandeAuditeerimiseAndmed_v1Response
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruandeAuditeerimiseAndmed_v1Response
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Returns this operation's query under Order 0, ahead of keha, matching the layout of the
    ''' sales report response.
    ''' </summary>
    Private paringField As aruande_auditeerimiseandmed_paring

    ''' <summary>
    ''' The audit result, holding kirjed and leitud_kirjete_arv, written as the second element.
    ''' </summary>
    Private kehaField As aruande_auditeerimiseandmed_vastus


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property paring() As aruande_auditeerimiseandmed_paring
        Get
            ' Gives access to the returned query, so its parameters can be read next to the result
            ' without keeping the original request.
            Return Me.paringField
        End Get
        Set(value As aruande_auditeerimiseandmed_paring)
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property keha() As aruande_auditeerimiseandmed_vastus
        Get
            ' Returns the result body. Its kirjed list may be Nothing if the XML carried no
            ' records element.
            Return Me.kehaField
        End Get
        Set(value As aruande_auditeerimiseandmed_vastus)
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruande_auditeerimiseandmed_paring
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Starts the audit query with the same first four members as aruande_myygitulu_paring, in the
    ''' same order.
    ''' </summary>
    Private ariregister_kasutajanimiField As String

    Private ariregister_paroolField As String

    Private esitatud_algusField As Date

    Private esitatud_loppField As Date

    ''' <summary>
    ''' A string typed as an XML integer. It has the same name and position as in the sales query.
    ''' </summary>
    Private ariregistri_koodField As String

    Private aruande_aastaField As String

    ''' <summary>
    ''' Present only in this query. It sits at Order 6, where the sales query has the date pair
    ''' gated by Specified flags.
    ''' </summary>
    Private aev_ariregistri_koodField As String

    ''' <summary>
    ''' Numeric text, like the sales query's lehekylg, but serialized at Order 7 here instead of 9.
    ''' </summary>
    Private lehekylgField As String

    Private keelField As String


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set(value As String)
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set(value As String)
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property esitatud_algus() As Date
        Get
            ' Always emitted, because this Date has no Specified flag, and Date.MinValue is
            ' written when it is left unset.
            Return Me.esitatud_algusField
        End Get
        Set(value As Date)
            Me.esitatud_algusField = value
            Me.RaisePropertyChanged("esitatud_algus")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property esitatud_lopp() As Date
        Get
            Return Me.esitatud_loppField
        End Get
        Set(value As Date)
            Me.esitatud_loppField = value
            Me.RaisePropertyChanged("esitatud_lopp")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)> _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set(value As String)
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)> _
    Public Property aruande_aasta() As String
        Get
            Return Me.aruande_aastaField
        End Get
        Set(value As String)
            Me.aruande_aastaField = value
            Me.RaisePropertyChanged("aruande_aasta")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)> _
    Public Property aev_ariregistri_kood() As String
        Get
            Return Me.aev_ariregistri_koodField
        End Get
        Set(value As String)
            Me.aev_ariregistri_koodField = value
            ' Raised whenever this extra filter is set, including when it is set to Nothing to
            ' drop it from the request.
            Me.RaisePropertyChanged("aev_ariregistri_kood")
        End Set
    End Property


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)> _
    Public Property lehekylg() As String
        Get
            Return Me.lehekylgField
        End Get
        Set(value As String)
            Me.lehekylgField = value
            ' Changes here are reported by name. A view showing the page value needs this event to
            ' refresh.
            Me.RaisePropertyChanged("lehekylg")
        End Set
    End Property


    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set(value As String)
            Me.keelField = value
            ' Last element at Order 8. When keel is Nothing, the element is omitted.
            Me.RaisePropertyChanged("keel")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Same guarded invocation as elsewhere in this file. Nothing happens when no handler
            ' is attached.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
System.SerializableAttribute(), _
System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"), _
System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class aruandeAuditeerimiseAndmed_v1
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The request wrapper's only member. It carries the audit query at Order 0, like the sales
    ''' request wrapper does for its own query.
    ''' </summary>
    Private kehaField As aruande_auditeerimiseandmed_paring

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property keha() As aruande_auditeerimiseandmed_paring
        Get
            ' Returns the live query object, not a copy, so the wrapper and the caller share one
            ' instance.
            Return Me.kehaField
        End Get
        Set(value As aruande_auditeerimiseandmed_paring)
            Me.kehaField = value
            ' Replacing the query object fires this event. Changes inside it fire only on the
            ' query itself.
            Me.RaisePropertyChanged("keha")
        End Set
    End Property

    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        Dim handler As Global.System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Handlers run in subscription order, on the thread that performed the set.
            handler(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
