' Five data classes carry record details in XML, with each public property mapped to one child
' element whose position is fixed by its Order value. XmlSerializer reads and writes instances
' only through those properties. Every setter stores the value in its private backing field and
' then calls RaisePropertyChanged with the property's own name, so listeners bound to an instance
' learn of each change, including the changes made while the serializer fills a new object.
' Optional Date and Decimal values are paired with a Boolean flag that decides whether their
' element is written at all, and the flag must be set alongside the value. The classes share no
' state with one another, and the event is per instance.
Option Compare Text
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_maarus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing; a string element left at Nothing is omitted from the XML output rather
    ''' than written as an empty element.
    ''' </summary>
    Private maaruse_nrField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so this starts at Date.MinValue. Whether the value is emitted
    ''' depends on maaruse_kpvFieldSpecified, not on the date itself.
    ''' </summary>
    Private maaruse_kpvField As Date
    
    ''' <summary>
    ''' False on a new instance, so maaruse_kpv is not written until a caller sets
    ''' maaruse_kpvSpecified to True, even if a date has been assigned.
    ''' </summary>
    Private maaruse_kpvFieldSpecified As Boolean
    
    Private maaruse_liikField As String
    
    Private maaruse_liik_tekstinaField As String
    
    Private maaruse_olekField As String
    
    Private maaruse_olek_tekstinaField As String
    
    ''' <summary>
    ''' Uses the same pairing as maaruse_kpv: the date is held here and its presence in
    ''' kande_kpvFieldSpecified. Both must be set together for the element to appear.
    ''' </summary>
    Private kande_kpvField As Date
    
    Private kande_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Paired with joustumise_kpvFieldSpecified below. Reading the date without checking that flag
    ''' can yield 0001-01-01 for a record that had no such element.
    ''' </summary>
    Private joustumise_kpvField As Date
    
    Private joustumise_kpvFieldSpecified As Boolean
    
    Private joust_olekField As String
    
    Private joust_olek_tekstinaField As String
    
    ''' <summary>
    ''' Follows the same rule as the other dates: without lisatahtaegFieldSpecified set to True,
    ''' this value stays out of the XML.
    ''' </summary>
    Private lisatahtaegField As Date
    
    Private lisatahtaegFieldSpecified As Boolean
    
    Private kandeliikField As String
    
    Private kandeliik_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property maaruse_nr() As String
        Get 
            ' Returns the backing field with no check, so a property never set reads back as
            ' Nothing.
            Return Me.maaruse_nrField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads maaruse_nr
            ' inside PropertyChanged already sees the new value.
            Me.maaruse_nrField = value
            ' This call runs on every set, even when the new value equals the old one. The name
            ' passed must match the property name exactly, or bound listeners refresh the wrong
            ' member or none.
            Me.RaisePropertyChanged("maaruse_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property maaruse_kpv() As Date
        Get 
            ' Returns Date.MinValue until a value is set, whatever the Specified flag says.
            Return Me.maaruse_kpvField
        End Get
        Set
            ' Because DataType is date, only the calendar day is written, as yyyy-MM-dd. A time of
            ' day stored here does not survive a write and read.
            Me.maaruse_kpvField = value
            Me.RaisePropertyChanged("maaruse_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer instead reads it, by the
    ''' member-name-plus-Specified pattern, to decide whether to write maaruse_kpv, and sets it to
    ''' True when it reads that element. For example, a date with the flag False produces no
    ''' element, while the flag True with no date set writes 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maaruse_kpvSpecified() As Boolean
        Get 
            Return Me.maaruse_kpvFieldSpecified
        End Get
        Set
            Me.maaruse_kpvFieldSpecified = value
            ' Raises the event under the flag's own name, separately from maaruse_kpv. A listener
            ' that watches only the date is not told when the element's presence changes.
            Me.RaisePropertyChanged("maaruse_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property maaruse_liik() As String
        Get 
            ' Order values in this class run from 0 to 12 without gaps. XmlSerializer writes
            ' elements in that sequence and expects that sequence when reading. Once Order is used
            ' on any element member, every element member needs one, so a new property must be
            ' given its own Order.
            Return Me.maaruse_liikField
        End Get
        Set
            Me.maaruse_liikField = value
            Me.RaisePropertyChanged("maaruse_liik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property maaruse_liik_tekstina() As String
        Get 
            ' Returns the text paired with maaruse_liik. The two properties are set independently,
            ' and nothing here keeps them consistent.
            Return Me.maaruse_liik_tekstinaField
        End Get
        Set
            Me.maaruse_liik_tekstinaField = value
            Me.RaisePropertyChanged("maaruse_liik_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property maaruse_olek() As String
        Get 
            Return Me.maaruse_olekField
        End Get
        Set
            ' A plain string with no DataType, so any text, including an empty string, is written
            ' as given.
            Me.maaruse_olekField = value
            Me.RaisePropertyChanged("maaruse_olek")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property kande_kpv() As Date
        Get 
            ' Reads Date.MinValue until set. Callers should check kande_kpvSpecified before
            ' trusting the value.
            Return Me.kande_kpvField
        End Get
        Set
            Me.kande_kpvField = value
            Me.RaisePropertyChanged("kande_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' As with maaruse_kpvSpecified, the serializer sets this flag to True when kande_kpv is read,
    ''' and only writes kande_kpv when the flag is True.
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property joustumise_kpv() As Date
        Get 
            Return Me.joustumise_kpvField
        End Get
        Set
            ' Only the day part is kept in the XML because of the date DataType.
            Me.joustumise_kpvField = value
            Me.RaisePropertyChanged("joustumise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' When this flag is False, joustumise_kpv is not written. This is the only way a missing date
    ''' is signalled, because the Date field has no empty value.
    ''' </summary>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property joust_olek() As String
        Get 
            Return Me.joust_olekField
        End Get
        Set
            ' Stored and announced like every other string member. No check ties the value to
            ' joustumise_kpv.
            Me.joust_olekField = value
            Me.RaisePropertyChanged("joust_olek")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
    Public Property lisatahtaeg() As Date
        Get 
            ' Like the other Date getters, this returns Date.MinValue when no element was read.
            Return Me.lisatahtaegField
        End Get
        Set
            Me.lisatahtaegField = value
            Me.RaisePropertyChanged("lisatahtaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' This flag controls whether the serializer writes lisatahtaeg, and it becomes True when
    ''' lisatahtaeg is read. It is the final Specified flag in this class.
    ''' </summary>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property kandeliik() As String
        Get 
            Return Me.kandeliikField
        End Get
        Set
            ' kandeliik and kandeliik_tekstina, at Order 11 and 12, are the last two elements
            ' written for this class.
            Me.kandeliikField = value
            Me.RaisePropertyChanged("kandeliik")
        End Set
    End Property
    
    '''<remarks/>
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
    
    ''' <summary>
    ''' Handlers receive the sender instance and the changed property's name. With no handler
    ''' attached, RaiseEvent does nothing, so setters never fail for lack of listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can report changes through the same event. It does not compare
    ''' old and new values; the setters call it unconditionally.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built for each call. Handlers run synchronously on the
        ' setter's thread before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_dokument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the digits of an xs:integer as text, as the integer DataType on number shows. A String
    ''' keeps any length of digits without the range limit of a fixed-width numeric type.
    ''' </summary>
    Private numberField As String
    
    ''' <summary>
    ''' Starts at Date.MinValue. Whether it is written depends on esitamise_kpvFieldSpecified.
    ''' </summary>
    Private esitamise_kpvField As Date
    
    ''' <summary>
    ''' False until set, so a new instance omits esitamise_kpv.
    ''' </summary>
    Private esitamise_kpvFieldSpecified As Boolean
    
    Private dok_liikField As String
    
    Private dok_liik_tekstinaField As String
    
    ''' <summary>
    ''' Unlike number and notar_nr, this carries no integer DataType, so it is written as whatever
    ''' text it holds.
    ''' </summary>
    Private aastaField As String
    
    Private notar_idField As String
    
    Private notar_nrField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    Private olekField As String
    
    Private olek_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property number() As String
        Get 
            ' Returns the stored text without converting it to a number, so callers must parse it
            ' themselves if they need arithmetic.
            Return Me.numberField
        End Get
        Set
            ' Any string can be assigned here. The integer DataType describes the XML element but
            ' is not enforced by this setter.
            Me.numberField = value
            Me.RaisePropertyChanged("number")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esitamise_kpv() As Date
        Get 
            Return Me.esitamise_kpvField
        End Get
        Set
            ' Because of the date DataType, only the day is serialized, and a time of day is lost
            ' on a round trip.
            Me.esitamise_kpvField = value
            Me.RaisePropertyChanged("esitamise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer reads this flag before writing esitamise_kpv and sets it to True after
    ''' reading that element. Setting only the date leaves the element out.
    ''' </summary>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dok_liik() As String
        Get 
            ' dok_liik and dok_liik_tekstina are separate elements at Order 2 and 3, set and
            ' announced independently.
            Return Me.dok_liikField
        End Get
        Set
            Me.dok_liikField = value
            Me.RaisePropertyChanged("dok_liik")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property aasta() As String
        Get 
            ' Returns Nothing when the aasta element was absent, because string fields start as
            ' Nothing.
            Return Me.aastaField
        End Get
        Set
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property notar_id() As String
        Get 
            ' notar_id has no DataType, while notar_nr, at the next Order, is typed as an integer.
            ' Both are still held as strings.
            Return Me.notar_idField
        End Get
        Set
            Me.notar_idField = value
            Me.RaisePropertyChanged("notar_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property notar_nr() As String
        Get 
            ' Integer-typed text. It is held as a String so the value is kept exactly as received,
            ' including leading zeros if present.
            Return Me.notar_nrField
        End Get
        Set
            Me.notar_nrField = value
            Me.RaisePropertyChanged("notar_nr")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property piirkond() As String
        Get 
            ' Holds integer-typed text, while piirkond_tekstina holds its companion text. Neither
            ' is derived from the other in this class.
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property olek() As String
        Get 
            Return Me.olekField
        End Get
        Set
            ' Stored first and announced second, as in every setter here, so handlers see the
            ' updated olek.
            Me.olekField = value
            Me.RaisePropertyChanged("olek")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property olek_tekstina() As String
        Get 
            Return Me.olek_tekstinaField
        End Get
        Set
            Me.olek_tekstinaField = value
            ' olek_tekstina, at Order 10, is the last element of this class. Adding an element
            ' after it needs Order 11.
            Me.RaisePropertyChanged("olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance has its own event; subscribing to one detailandmed_v6_dokument does not report
    ''' changes on another.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Passes the name given by the setter straight through, with no check that a property of that
    ''' name exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no subscribers this raise is skipped. With several, they are called in subscription
        ' order.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_kp_markus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer-typed text for the element at Order 0. It is kept as a String so large values do not
    ''' overflow.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' kaardi_piirkond, kaardi_nr, kande_nr and veeru_nr are all integer-typed elements held as
    ''' strings, while kaardi_tyyp between them is untyped text.
    ''' </summary>
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private veeru_nrField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    ''' <summary>
    ''' Free text with no DataType, written as given. An empty string produces an empty element,
    ''' while Nothing produces no element.
    ''' </summary>
    Private sisuField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. algus_kpvFieldSpecified decides whether it is emitted.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' lopp_kpv has its own flag, so either end of the range can be present without the other.
    ''' Nothing here checks that lopp_kpv is on or after algus_kpv.
    ''' </summary>
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get 
            ' Returns the stored text unparsed. Comparisons on it elsewhere are string
            ' comparisons, not numeric ones.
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
            ' kaardi_tyyp has no DataType, so its value is written unchanged.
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property veeru_nr() As String
        Get 
            Return Me.veeru_nrField
        End Get
        Set
            ' Integer-typed but unchecked here: the setter accepts any string and raises the
            ' event.
            Me.veeru_nrField = value
            Me.RaisePropertyChanged("veeru_nr")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property sisu() As String
        Get 
            ' Returns Nothing if no sisu element was read.
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
    Public Property algus_kpv() As Date
        Get 
            Return Me.algus_kpvField
        End Get
        Set
            ' Only the day part reaches the XML because of the date DataType.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer sets this flag to True when it reads algus_kpv, and writes algus_kpv only
    ''' while the flag is True. For example, a flag of True with the date never assigned writes
    ''' 0001-01-01.
    ''' </summary>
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
    Public Property lopp_kpv() As Date
        Get 
            Return Me.lopp_kpvField
        End Get
        Set
            ' Stored with no comparison against algus_kpv.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is independent of algus_kpvSpecified: clearing one leaves the other date's element
    ''' in place.
    ''' </summary>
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
    ''' Listeners on this event receive the name of the one property that changed; there is no batch
    ''' notice when several are set in turn.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called once per property set, so deserializing a full record raises one event per element
    ''' present.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Runs handlers synchronously on the calling thread. An exception thrown by a handler
        ' propagates out of the property setter.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_kp_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The same integer-typed identifier as in the other kp classes, held as a String.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' pidaja_isikuliik, pidaja_nimi and pidaja_kood are untyped strings at Order 5, 6 and 7.
    ''' </summary>
    Private pidaja_isikuliikField As String
    
    Private pidaja_nimiField As String
    
    Private pidaja_koodField As String
    
    ''' <summary>
    ''' pidaja_riik and pidaja_riik_tekstina are separate fields, and nothing here fills one from
    ''' the other.
    ''' </summary>
    Private pidaja_riikField As String
    
    Private pidaja_riik_tekstinaField As String
    
    ''' <summary>
    ''' The pidaja_asukoht_ehak code and its text companion follow at Order 10 and 11.
    ''' </summary>
    Private pidaja_asukoht_ehakField As String
    
    Private pidaja_asukoht_ehak_tekstinaField As String
    
    ''' <summary>
    ''' Free text with no DataType, so the value is written exactly as stored, with no numeric
    ''' parsing.
    ''' </summary>
    Private pidaja_murdosaField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. algus_kpvFieldSpecified decides emission.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' lopp_kpv is paired with lopp_kpvFieldSpecified, just as in detailandmed_v6_kp_markus.
    ''' </summary>
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get 
            ' Order values in this class run from 0 to 14. Reordering them changes the element
            ' sequence the serializer writes and expects.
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
    Public Property pidaja_isikuliik() As String
        Get 
            Return Me.pidaja_isikuliikField
        End Get
        Set
            ' Any text is accepted and announced, and no list of allowed values is checked here.
            Me.pidaja_isikuliikField = value
            Me.RaisePropertyChanged("pidaja_isikuliik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property pidaja_nimi() As String
        Get 
            Return Me.pidaja_nimiField
        End Get
        Set
            Me.pidaja_nimiField = value
            Me.RaisePropertyChanged("pidaja_nimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property pidaja_kood() As String
        Get 
            Return Me.pidaja_koodField
        End Get
        Set
            ' Stored as given, so surrounding spaces or leading zeros are kept in the XML.
            Me.pidaja_koodField = value
            Me.RaisePropertyChanged("pidaja_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property pidaja_riik() As String
        Get 
            Return Me.pidaja_riikField
        End Get
        Set
            Me.pidaja_riikField = value
            Me.RaisePropertyChanged("pidaja_riik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property pidaja_riik_tekstina() As String
        Get 
            Return Me.pidaja_riik_tekstinaField
        End Get
        Set
            Me.pidaja_riik_tekstinaField = value
            Me.RaisePropertyChanged("pidaja_riik_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property pidaja_asukoht_ehak() As String
        Get 
            Return Me.pidaja_asukoht_ehakField
        End Get
        Set
            Me.pidaja_asukoht_ehakField = value
            Me.RaisePropertyChanged("pidaja_asukoht_ehak")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property pidaja_asukoht_ehak_tekstina() As String
        Get 
            Return Me.pidaja_asukoht_ehak_tekstinaField
        End Get
        Set
            Me.pidaja_asukoht_ehak_tekstinaField = value
            Me.RaisePropertyChanged("pidaja_asukoht_ehak_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property pidaja_murdosa() As String
        Get 
            Return Me.pidaja_murdosaField
        End Get
        Set
            ' The setter does no parsing, so the text is written back unchanged.
            Me.pidaja_murdosaField = value
            Me.RaisePropertyChanged("pidaja_murdosa")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=13)>  _
    Public Property algus_kpv() As Date
        Get 
            Return Me.algus_kpvField
        End Get
        Set
            ' Because of the date DataType, the time of day is dropped when serialized.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag set to True, algus_kpv is skipped on write, whatever date it holds.
    ''' </summary>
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property lopp_kpv() As Date
        Get 
            Return Me.lopp_kpvField
        End Get
        Set
            ' Stored without any range check against algus_kpv.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Becomes True when the serializer reads lopp_kpv, and False on a new instance.
    ''' </summary>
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
    ''' Notifications are per instance and per property name, with no sender filtering.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires even when the value did not change, so handlers that do costly work should compare
    ''' values themselves.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds fresh event arguments on every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_kp_pandisumma
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The same integer-typed identifier as in the other kp classes, held as a String.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, so a zero amount and an absent one look the same here;
    ''' summaFieldSpecified tells them apart.
    ''' </summary>
    Private summaField As Decimal
    
    ''' <summary>
    ''' When False, summa is omitted on write. It becomes True when summa is read.
    ''' </summary>
    Private summaFieldSpecified As Boolean
    
    ''' <summary>
    ''' valuuta and valuuta_tekstina are untyped strings at Order 6 and 7, set independently of
    ''' summa.
    ''' </summary>
    Private valuutaField As String
    
    Private valuuta_tekstinaField As String
    
    ''' <summary>
    ''' algus_kpv and lopp_kpv each carry their own flag, as in the other kp classes.
    ''' </summary>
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
    Public Property summa() As Decimal
        Get 
            ' Returns 0 when no summa element was read. Check summaSpecified to distinguish that
            ' from a real zero.
            Return Me.summaField
        End Get
        Set
            ' With no DataType, XmlSerializer writes this as xs:decimal using invariant
            ' formatting, so 1234.5 is written with a dot regardless of the machine's culture.
            Me.summaField = value
            Me.RaisePropertyChanged("summa")
        End Set
    End Property
    
    ''' <summary>
    ''' As with the date flags, this governs whether summa is written and is set to True when summa
    ''' is read. For example, summa 0 with the flag True writes an element with the value 0, while
    ''' with the flag False nothing is written.
    ''' </summary>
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property valuuta() As String
        Get 
            Return Me.valuutaField
        End Get
        Set
            ' No check ties the currency text to summa; either can be set without the other.
            Me.valuutaField = value
            Me.RaisePropertyChanged("valuuta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property valuuta_tekstina() As String
        Get 
            Return Me.valuuta_tekstinaField
        End Get
        Set
            Me.valuuta_tekstinaField = value
            Me.RaisePropertyChanged("valuuta_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property algus_kpv() As Date
        Get 
            Return Me.algus_kpvField
        End Get
        Set
            ' Only the day part survives serialization because of the date DataType.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether algus_kpv is written. It is False until set by a caller or by reading the
    ''' element.
    ''' </summary>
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
            ' Stored without comparison to algus_kpv.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of algus_kpvSpecified, so a record can carry an end date with no start date.
    ''' </summary>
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
    ''' Each instance has its own event, so subscribers receive changes only for the object they
    ''' attached to.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The single route by which every setter in this class reports a change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Runs handlers synchronously before the setter returns. An exception in a handler stops
        ' the setter after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
