' Declares data classes that the .NET XmlSerializer maps to and from XML elements in one target
' namespace, each record kept in private fields behind public properties. Every setter stores the
' value and then raises PropertyChanged with the property's own name, so listeners see each change
' as soon as it is made. Optional dates and flags come in pairs with a Boolean ...Specified
' property, which the serializer reads to decide whether to write the element and sets when it
' reads one. Element sequence is fixed by each member's Order value, and several numeric values
' travel as strings typed xs:integer. Option Strict Off allows implicit narrowing conversions and
' late binding anywhere in this file.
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
Partial Public Class detailandmed_v5_isikuandmed
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing and an empty array serialize differently. With Nothing the wrapper element is left
    ''' out entirely; with an empty array an empty wrapper is written. On reading, an absent wrapper
    ''' leaves this field Nothing.
    ''' </summary>
    Private kaardile_kantud_isikudField() As detailandmed_v5_kaardile_kantud_isik
    
    ''' <summary>
    ''' Like the other array fields here, this holds the reference the setter receives and does not
    ''' copy it. Later changes to elements of the caller's array show through the property without
    ''' any PropertyChanged being raised.
    ''' </summary>
    Private esindusoiguse_normaalregulatsioonidField() As detailandmed_v5_esindusoiguse_normaalregulatsioon
    
    Private esindusoiguse_eritingimusedField() As detailandmed_v5_esindusoiguse_eritingimus
    
    Private osapandid_tingimuslikud_voorandamisedField() As detailandmed_v5_osa_pant
    
    Private kaardivalised_isikudField() As detailandmed_v5_kaardivaline_isik
    
    Private hooneyhistu_liikmedField() As detailandmed_v5_hooneyhistu_liige
    
    ''' <summary>
    ''' Handlers run synchronously on the thread that calls a setter, before that setter returns.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each array element is written as a child named item inside a wrapper named after the
    ''' property. With IsNullable false, a Nothing entry is skipped rather than written as a nil
    ''' element. Order 0 puts this wrapper first of the six.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property kaardile_kantud_isikud() As detailandmed_v5_kaardile_kantud_isik()
        Get
            Return Me.kaardile_kantud_isikudField
        End Get
        Set
            Me.kaardile_kantud_isikudField = value
            ' Raised after the field is written, so a handler that reads the property already sees
            ' the new array. It fires even when the same reference is assigned again.
            Me.RaisePropertyChanged("kaardile_kantud_isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' Once any member of a type carries an Order, XmlSerializer requires an Order on every
    ''' serialized element member. Any new element property added here therefore needs its own Order
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esindusoiguse_normaalregulatsioonid() As detailandmed_v5_esindusoiguse_normaalregulatsioon()
        Get
            Return Me.esindusoiguse_normaalregulatsioonidField
        End Get
        Set
            Me.esindusoiguse_normaalregulatsioonidField = value
            Me.RaisePropertyChanged("esindusoiguse_normaalregulatsioonid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property esindusoiguse_eritingimused() As detailandmed_v5_esindusoiguse_eritingimus()
        Get
            Return Me.esindusoiguse_eritingimusedField
        End Get
        Set
            Me.esindusoiguse_eritingimusedField = value
            Me.RaisePropertyChanged("esindusoiguse_eritingimused")
        End Set
    End Property
    
    ''' <summary>
    ''' The item type differs from the other arrays, but the child element name is still item. The
    ''' element's type, not its name, tells the serializer which class to build.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property osapandid_tingimuslikud_voorandamised() As detailandmed_v5_osa_pant()
        Get
            Return Me.osapandid_tingimuslikud_voorandamisedField
        End Get
        Set
            Me.osapandid_tingimuslikud_voorandamisedField = value
            Me.RaisePropertyChanged("osapandid_tingimuslikud_voorandamised")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
    Public Property kaardivalised_isikud() As detailandmed_v5_kaardivaline_isik()
        Get
            Return Me.kaardivalised_isikudField
        End Get
        Set
            Me.kaardivalised_isikudField = value
            Me.RaisePropertyChanged("kaardivalised_isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 makes this the last wrapper. Changing the Order values changes the sequence in which
    ''' the serializer writes and expects to read these elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
    Public Property hooneyhistu_liikmed() As detailandmed_v5_hooneyhistu_liige()
        Get
            Return Me.hooneyhistu_liikmedField
        End Get
        Set
            Me.hooneyhistu_liikmedField = value
            Me.RaisePropertyChanged("hooneyhistu_liikmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Protected, so derived classes or other parts of this partial class can signal a change
    ''' themselves. The name passed is taken as is and nothing checks it, so renaming a property
    ''' also requires updating the string in its setter. With no subscribers, RaiseEvent does
    ''' nothing.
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
Partial Public Class detailandmed_v5_aruande_info
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a String although the XML type is integer. The serializer does no numeric
    ''' conversion, so a value such as 12345678901234567890, beyond the range of Long, passes
    ''' through unchanged.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so when the element is absent this keeps Date.MinValue. The flag
    ''' below records whether the value is real.
    ''' </summary>
    Private majandusaasta_perioodi_algus_kpvField As Date
    
    Private majandusaasta_perioodi_algus_kpvFieldSpecified As Boolean
    
    Private majandusaasta_perioodi_lopp_kpvField As Date
    
    Private majandusaasta_perioodi_lopp_kpvFieldSpecified As Boolean
    
    Private tootajate_arvField As String
    
    Private ettevotja_aadress_aruandesField As String
    
    Private tegevusala_emtak_koodField As String
    
    Private tegevusala_emtak_tekstinaField As String
    
    Private tegevusala_emtak_versioonField As String
    
    Private tegevusala_emtak_versioon_tekstinaField As String
    
    Private tegevusala_nace_koodField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing leaves this element out, since string elements here are not nillable.
    ''' </summary>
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
    
    ''' <summary>
    ''' With DataType date, only the calendar day is written. A value holding 14:30 loses its time
    ''' part, and a value read back has midnight as its time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property majandusaasta_perioodi_algus_kpv() As Date
        Get
            Return Me.majandusaasta_perioodi_algus_kpvField
        End Get
        Set
            Me.majandusaasta_perioodi_algus_kpvField = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML, but the serializer still finds it by its name
    ''' pattern. While it is False, the start date element is not written, whatever date is stored.
    ''' Setting the date does not set this flag, so a caller must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_perioodi_algus_kpvSpecified() As Boolean
        Get
            Return Me.majandusaasta_perioodi_algus_kpvFieldSpecified
        End Get
        Set
            Me.majandusaasta_perioodi_algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_algus_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the start date above. Nothing here checks that the end date follows the
    ''' start, or that both are specified together.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property majandusaasta_perioodi_lopp_kpv() As Date
        Get
            Return Me.majandusaasta_perioodi_lopp_kpvField
        End Get
        Set
            Me.majandusaasta_perioodi_lopp_kpvField = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True by the serializer only when a lopp element is read. An instance built in code
    ''' starts with False and so omits the end date until this is set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_perioodi_lopp_kpvSpecified() As Boolean
        Get
            Return Me.majandusaasta_perioodi_lopp_kpvFieldSpecified
        End Get
        Set
            Me.majandusaasta_perioodi_lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Also an integer kept as text. A malformed value in code is not rejected by this setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
    Public Property tootajate_arv() As String
        Get
            Return Me.tootajate_arvField
        End Get
        Set
            Me.tootajate_arvField = value
            Me.RaisePropertyChanged("tootajate_arv")
        End Set
    End Property
    
    ''' <summary>
    ''' No DataType is given, so the text is written as a plain xs:string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ettevotja_aadress_aruandes() As String
        Get
            Return Me.ettevotja_aadress_aruandesField
        End Get
        Set
            Me.ettevotja_aadress_aruandesField = value
            Me.RaisePropertyChanged("ettevotja_aadress_aruandes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property tegevusala_emtak_kood() As String
        Get
            Return Me.tegevusala_emtak_koodField
        End Get
        Set
            Me.tegevusala_emtak_koodField = value
            Me.RaisePropertyChanged("tegevusala_emtak_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property tegevusala_emtak_tekstina() As String
        Get
            Return Me.tegevusala_emtak_tekstinaField
        End Get
        Set
            Me.tegevusala_emtak_tekstinaField = value
            Me.RaisePropertyChanged("tegevusala_emtak_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed integer in XML like kirje_id, yet kept as a String, so no leading zeros or large
    ''' values are altered by conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property tegevusala_emtak_versioon() As String
        Get
            Return Me.tegevusala_emtak_versioonField
        End Get
        Set
            Me.tegevusala_emtak_versioonField = value
            Me.RaisePropertyChanged("tegevusala_emtak_versioon")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property tegevusala_emtak_versioon_tekstina() As String
        Get
            Return Me.tegevusala_emtak_versioon_tekstinaField
        End Get
        Set
            Me.tegevusala_emtak_versioon_tekstinaField = value
            Me.RaisePropertyChanged("tegevusala_emtak_versioon_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 9 places this last. The ten elements must appear in Order sequence 0 through 9.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property tegevusala_nace_kood() As String
        Get
            Return Me.tegevusala_nace_koodField
        End Get
        Set
            Me.tegevusala_nace_koodField = value
            Me.RaisePropertyChanged("tegevusala_nace_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' The only place this class raises the event. Every setter, including those of the
    ''' ...Specified flags, routes through here with its own name.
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
Partial Public Class detailandmed_v5_teatatud_tegevusala
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The member list mirrors detailandmed_v5_aruande_info's tegevusala fields, without the
    ''' prefix, but adds a Boolean flag and a date range.
    ''' </summary>
    Private kirje_idField As String
    
    Private emtak_koodField As String
    
    Private emtak_tekstinaField As String
    
    Private emtak_versioonField As String
    
    Private emtak_versioon_tekstinaField As String
    
    Private nace_koodField As String
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so the companion flag below is the only way to tell an absent
    ''' element from one that says false.
    ''' </summary>
    Private on_pohitegevusalaField As Boolean
    
    ''' <summary>
    ''' While False, the on_pohitegevusala element is left out even if the Boolean is True. Reading
    ''' an element that contains false sets the Boolean to False and this flag to True.
    ''' </summary>
    Private on_pohitegevusalaFieldSpecified As Boolean
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property emtak_kood() As String
        Get
            Return Me.emtak_koodField
        End Get
        Set
            Me.emtak_koodField = value
            Me.RaisePropertyChanged("emtak_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property emtak_tekstina() As String
        Get
            Return Me.emtak_tekstinaField
        End Get
        Set
            Me.emtak_tekstinaField = value
            Me.RaisePropertyChanged("emtak_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
    Public Property emtak_versioon() As String
        Get
            Return Me.emtak_versioonField
        End Get
        Set
            Me.emtak_versioonField = value
            Me.RaisePropertyChanged("emtak_versioon")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property emtak_versioon_tekstina() As String
        Get
            Return Me.emtak_versioon_tekstinaField
        End Get
        Set
            Me.emtak_versioon_tekstinaField = value
            Me.RaisePropertyChanged("emtak_versioon_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property nace_kood() As String
        Get
            Return Me.nace_koodField
        End Get
        Set
            Me.nace_koodField = value
            Me.RaisePropertyChanged("nace_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as the text true or false at position 6. Its companion flag decides whether it is
    ''' written at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property on_pohitegevusala() As Boolean
        Get
            Return Me.on_pohitegevusalaField
        End Get
        Set
            Me.on_pohitegevusalaField = value
            Me.RaisePropertyChanged("on_pohitegevusala")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting on_pohitegevusala alone raises only its own PropertyChanged. This flag changes, and
    ''' notifies, only when assigned itself.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property on_pohitegevusalaSpecified() As Boolean
        Get
            Return Me.on_pohitegevusalaFieldSpecified
        End Get
        Set
            Me.on_pohitegevusalaFieldSpecified = value
            Me.RaisePropertyChanged("on_pohitegevusalaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same date handling as elsewhere in this file: the time is dropped on writing, and without
    ''' algus_kpvSpecified the element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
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
    ''' An open-ended range can be expressed by leaving lopp_kpvSpecified False while
    ''' algus_kpvSpecified is True.
    ''' </summary>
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
    ''' Raises for each assignment, with no comparison to the old value, so a handler may see
    ''' repeated notifications for identical values.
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
Partial Public Class detailandmed_v5_sidevahend
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The same integer-as-string identifier appears first, at Order 0, in every class in this file
    ''' that has it.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' liik and liik_tekstina are separate strings. Neither setter updates the other, so keeping
    ''' them consistent is left to the caller.
    ''' </summary>
    Private liikField As String
    
    Private liik_tekstinaField As String
    
    ''' <summary>
    ''' Holds the record's text as given. There is no length or format check before serialization.
    ''' </summary>
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property liik() As String
        Get
            Return Me.liikField
        End Get
        Set
            Me.liikField = value
            Me.RaisePropertyChanged("liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property liik_tekstina() As String
        Get
            Return Me.liik_tekstinaField
        End Get
        Set
            Me.liik_tekstinaField = value
            Me.RaisePropertyChanged("liik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    ''' Order 4, after the three strings. The date pair follows the same Specified rule as the other
    ''' classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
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
    ''' With both date flags False, only kirje_id, liik, liik_tekstina and sisu can appear in the
    ''' output.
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
    ''' Each class declares its own copy of this helper and event, since the classes share no base
    ''' type.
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
Partial Public Class detailandmed_v5_eesmark_kaardil
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The fields match detailandmed_v5_tegevusala_kaardil one for one, in the same Order. The two
    ''' classes remain distinct XML types and are not interchangeable.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' Another integer carried as text. The same applies to kaardi_nr and kande_nr.
    ''' </summary>
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    
    ''' <summary>
    ''' Typed integer at Order 1. An empty string here is written as an empty element, which an
    ''' xs:integer schema check on the receiving side would reject.
    ''' </summary>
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
    ''' The only non-text-typed string among the card fields here: no DataType, so any text is
    ''' accepted.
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
    ''' Positions 6 and 7 hold the date pair. Their Specified flags are ignored by the XML itself
    ''' but govern whether these elements exist.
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
    ''' Raised on the setter's thread. Any handler that throws propagates out of the setter after
    ''' the field has already changed.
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
Partial Public Class detailandmed_v5_tegevusala_kaardil
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The shape is identical to detailandmed_v5_eesmark_kaardil but with no shared base type. A
    ''' change meant for both must be made in each class.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    
    ''' <summary>
    ''' Order 1, before kaardi_nr at 2. Swapping them would change the element sequence the
    ''' serializer writes and reads.
    ''' </summary>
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
    ''' kande_nr sits at Order 4, between kaardi_tyyp and sisu, as in the matching class above.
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
    
    ''' <summary>
    ''' The time part is dropped on writing. The value only reaches the XML when algus_kpvSpecified
    ''' is True.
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
    ''' The serializer sets this to True when a lopp_kpv element is read, and writes lopp_kpv only
    ''' while it is True.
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
    ''' Called by all eleven setters of this class, each passing its own property name as a literal
    ''' string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
