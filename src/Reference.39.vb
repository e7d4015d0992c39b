' Holds three record shapes that XmlSerializer reads from and writes to XML elements in one
' namespace. Each record carries text identifiers typed as xs:integer, one content value (text,
' Boolean or date) and an optional start and end date. Each value-type element has a paired
' Specified flag that decides whether it appears in the XML, and each element's Order attribute
' fixes its position. Every setter stores its value and then raises PropertyChanged with the
' property's name. Each instance owns its fields and its event, so the three classes share no
' state.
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
Partial Public Class detailandmed_v6_teg_aeg
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text-only shape: sisu and all four period fields are strings, and only algus_kpv and
    ''' lopp_kpv are typed dates. The backing fields are written only by their property setters.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    Private sisuField As String
    
    Private periood_algus_kpvField As String
    
    Private periood_lopp_kpvField As String
    
    Private perioodField As String
    
    Private periood_tekstinaField As String
    
    ''' <summary>
    ''' Starts at Date's default value. With algus_kpvFieldSpecified left False, that default is
    ''' never written to XML.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' xs:integer has no upper bound, so the value is kept as a String rather than a numeric type.
    ''' A value such as "98765432109876543210", larger than Long allows, still fits as text. Order 0
    ''' puts this element first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is set before the event is raised, so a handler that reads kirje_id sees
            ' the new value.
            Me.kirje_idField = value
            ' There is no equality check, so assigning the current value again still raises the
            ' event. Assignments the serializer makes while reading XML raise it too.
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
    
    ''' <summary>
    ''' Has no DataType, so any text is accepted, unlike the integer-typed siblings around it.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property tyyp() As String
        Get
            Return Me.tyypField
        End Get
        Set
            Me.tyypField = value
            Me.RaisePropertyChanged("tyyp")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property tyyp_tekstina() As String
        Get
            Return Me.tyyp_tekstinaField
        End Get
        Set
            Me.tyyp_tekstinaField = value
            Me.RaisePropertyChanged("tyyp_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' This period field is a plain String, not a Date, so its text is stored and written as given,
    ''' with no date parsing or formatting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property periood_algus_kpv() As String
        Get
            Return Me.periood_algus_kpvField
        End Get
        Set
            Me.periood_algus_kpvField = value
            Me.RaisePropertyChanged("periood_algus_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property periood_lopp_kpv() As String
        Get
            Return Me.periood_lopp_kpvField
        End Get
        Set
            Me.periood_lopp_kpvField = value
            Me.RaisePropertyChanged("periood_lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Order values run 0 to 13 without gaps in this class. A new element needs its own Order,
    ''' placed where it should appear in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property periood() As String
        Get
            Return Me.perioodField
        End Get
        Set
            Me.perioodField = value
            Me.RaisePropertyChanged("periood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property periood_tekstina() As String
        Get
            Return Me.periood_tekstinaField
        End Get
        Set
            Me.periood_tekstinaField = value
            Me.RaisePropertyChanged("periood_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar part of the value. Any time of day is dropped on
    ''' write, and a value read back has a midnight time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=12)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with algus_kpv by the
    ''' "Specified" name suffix. Trace: set algus_kpv and leave this False, and no algus_kpv element
    ''' is written. Read XML that contains the element, and the serializer sets this True.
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
    
    ''' <summary>
    ''' Follows the same date and Specified rules as algus_kpv. Nothing here checks that lopp_kpv is
    ''' later than algus_kpv.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=13)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True by callers building a message, or lopp_kpv is left out of the output.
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
    ''' When no handler is attached, RaiseEvent does nothing, so setters work on instances that have
    ''' no listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected, so other partial declarations of the class or derived classes can raise
    ''' change notices, including for names that are not properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sends a new PropertyChangedEventArgs on each call, with this instance as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_raamatupidamiskohustus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same identifier layout as the text-only shape, but sisu is a Boolean. The date range comes
    ''' right after it, so algus_kpv has Order 6 here instead of 12.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' A Boolean defaults to False, which cannot be told apart from an explicit False.
    ''' sisuFieldSpecified records whether sisu is present.
    ''' </summary>
    Private sisuField As Boolean
    
    ''' <summary>
    ''' Starts False, so a new instance writes no sisu element until a caller sets sisuSpecified.
    ''' </summary>
    Private sisuFieldSpecified As Boolean
    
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
    
    ''' <summary>
    ''' This integer-typed text field sits at Order 4, just before the content element.
    ''' </summary>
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
    ''' Written as an xs:boolean element only when sisuSpecified is True. Trace: sisu = True with
    ''' sisuSpecified = False writes nothing, and reading that XML back leaves sisu False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property sisu() As Boolean
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' Raises its own change notice, separate from sisu, so a listener sees two events when a
    ''' caller sets both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sisuSpecified() As Boolean
        Get
            Return Me.sisuFieldSpecified
        End Get
        Set
            Me.sisuFieldSpecified = value
            Me.RaisePropertyChanged("sisuSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 6 follows the content element. Changing the order of the properties in this class does
    ''' not move elements in the XML; only the Order values do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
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
    ''' A time of day is dropped on write, as with algus_kpv.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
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
    
    ''' <summary>
    ''' Each class declares its own event, so a handler attached to one record type receives nothing
    ''' from the others.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A property change and its notice happen on the caller's thread, in the setter's call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_v6_mkrreg_kuupaev
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shares the layout of the Boolean shape, but sisu is a date. All three date elements
    ''' therefore use the same calendar-only format and Specified pairing.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' When sisuFieldSpecified is False, this keeps Date's default value, and that value must not
    ''' be read as a real date.
    ''' </summary>
    Private sisuField As Date
    
    Private sisuFieldSpecified As Boolean
    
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
    
    ''' <summary>
    ''' Declared the same way in all three classes, so code can copy identifiers between shapes as
    ''' strings with no conversion.
    ''' </summary>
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
    ''' A DataType "date" on sisu means any time of day set by a caller is lost on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property sisu() As Date
        Get
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' When this is left False, the sisu element is left out of the XML even after sisu has been
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sisuSpecified() As Boolean
        Get
            Return Me.sisuFieldSpecified
        End Get
        Set
            Me.sisuFieldSpecified = value
            Me.RaisePropertyChanged("sisuSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Order 6 as the Boolean shape, because both put a single content element at Order 5.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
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
    ''' Needs lopp_kpvSpecified set True before it appears in the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer sets this flag when it meets a lopp_kpv element, which lets readers tell a
    ''' missing end date from Date's default value.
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
    ''' When no listener is attached, each setter call only updates the field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Setters pass the property's name as text, so renaming a property also means changing the
    ''' string passed here to keep bound views in step.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
