' Defines data classes that XmlSerializer maps to elements of the producer namespace named in each
' XmlType attribute. One class holds seven collections of sub-records, and the others are flat
' records. Each class keeps private backing fields behind public properties whose attributes fix
' the element order and the XSD type. Every setter stores its value and then raises
' PropertyChanged through that class's own protected RaisePropertyChanged. Dates, and the one
' Boolean, come with a companion ...Specified flag that the serializer reads to decide whether the
' element is written at all, and sets when it finds the element while reading. No value is
' validated, copied or cross-checked, so callers must set a Specified flag themselves after
' assigning its value.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_isikuandmed
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Seven array fields back the seven collection properties. Each stays Nothing until a setter
    ''' or the serializer assigns it, so readers must check for Nothing before indexing or looping.
    ''' </summary>
    Private kaardile_kantud_isikudField() As detailandmed_x6v3_kaardile_kantud_isik
    
    Private esindusoiguse_normaalregulatsioonidField() As detailandmed_x6v3_esindusoiguse_normaalregulatsioon
    
    Private esindusoiguse_eritingimusedField() As detailandmed_x6v3_esindusoiguse_eritingimus
    
    Private osapandid_tingimuslikud_voorandamisedField() As detailandmed_x6v3_osa_pant
    
    Private kaardivalised_isikudField() As detailandmed_x6v3_kaardivaline_isik
    
    Private hooneyhistu_liikmedField() As detailandmed_x6v3_hooneyhistu_liige
    
    Private kasusaajadField() As detailandmed_x6v3_kasusaaja
    
    ''' <summary>
    ''' Raised from every property setter through RaisePropertyChanged. With no subscribers,
    ''' RaiseEvent does nothing, so plain serialization works without any listener attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' XmlArray writes one wrapper element for this property at position 0 of the sequence, and
    ''' XmlArrayItem names each child "item". With IsNullable false, a Nothing entry in the array
    ''' produces no child element rather than an xsi:nil one. A Nothing array omits the wrapper,
    ''' while an empty array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property kaardile_kantud_isikud() As detailandmed_x6v3_kaardile_kantud_isik()
        Get
            Return Me.kaardile_kantud_isikudField
        End Get
        Set
            ' Stores the caller's array reference, not a copy. Later changes to that array's
            ' elements show through this property without any PropertyChanged being raised.
            Me.kaardile_kantud_isikudField = value
            ' Raised on every assignment, even when the same array is assigned again, so listeners
            ' refreshing on this name must tolerate repeats.
            Me.RaisePropertyChanged("kaardile_kantud_isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places this wrapper right after kaardile_kantud_isikud. Because the members use
    ''' Order, XmlSerializer requires every serialized member of the class to carry one, and a new
    ''' property added without Order makes building the serializer fail.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property esindusoiguse_normaalregulatsioonid() As detailandmed_x6v3_esindusoiguse_normaalregulatsioon()
        Get
            Return Me.esindusoiguse_normaalregulatsioonidField
        End Get
        Set
            Me.esindusoiguse_normaalregulatsioonidField = value
            Me.RaisePropertyChanged("esindusoiguse_normaalregulatsioonid")
        End Set
    End Property
    
    ''' <summary>
    ''' Position 2 of the sequence; like the two collections before it, its children are written
    ''' under the name "item".
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property esindusoiguse_eritingimused() As detailandmed_x6v3_esindusoiguse_eritingimus()
        Get
            Return Me.esindusoiguse_eritingimusedField
        End Get
        Set
            Me.esindusoiguse_eritingimusedField = value
            Me.RaisePropertyChanged("esindusoiguse_eritingimused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property osapandid_tingimuslikud_voorandamised() As detailandmed_x6v3_osa_pant()
        Get
            Return Me.osapandid_tingimuslikud_voorandamisedField
        End Get
        Set
            Me.osapandid_tingimuslikud_voorandamisedField = value
            Me.RaisePropertyChanged("osapandid_tingimuslikud_voorandamised")
        End Set
    End Property
    
    ''' <summary>
    ''' Position 4; a Nothing value here omits this wrapper without affecting the wrappers written
    ''' before or after it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
    Public Property kaardivalised_isikud() As detailandmed_x6v3_kaardivaline_isik()
        Get
            Return Me.kaardivalised_isikudField
        End Get
        Set
            Me.kaardivalised_isikudField = value
            Me.RaisePropertyChanged("kaardivalised_isikud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
    Public Property hooneyhistu_liikmed() As detailandmed_x6v3_hooneyhistu_liige()
        Get
            Return Me.hooneyhistu_liikmedField
        End Get
        Set
            Me.hooneyhistu_liikmedField = value
            Me.RaisePropertyChanged("hooneyhistu_liikmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other six collections, the children here are named "kasusaaja" rather than
    ''' "item". Elements named "item" inside this wrapper are not matched and do not fill the array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("kasusaaja", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
    Public Property kasusaajad() As detailandmed_x6v3_kasusaaja()
        Get
            Return Me.kasusaajadField
        End Get
        Set
            Me.kasusaajadField = value
            Me.RaisePropertyChanged("kasusaajad")
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by every setter in this class. The name passed must match the property name exactly,
    ''' because listeners find the property by that string, and a misspelt name notifies nothing
    ''' useful. It is Protected, so other parts of this Partial class and subclasses can raise the
    ''' event too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the setter's thread, before the setter returns. An
        ' exception thrown by a handler propagates out of the property assignment after the
        ' backing field has already been updated.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_mps_kood
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' kirje_id through kande_nr are held as strings. Several are declared xs:integer in the XML
    ''' but kept as text here, so this class does no numeric parsing and no overflow can arise in
    ''' it.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' Date is a value type, so an unset date holds Date.MinValue (0001-01-01). That default is not
    ''' emitted unless algus_kpvFieldSpecified is True.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Backing flag that XmlSerializer reaches through algus_kpvSpecified. It starts False, so a
    ''' fresh instance writes no algus_kpv element.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' DataType integer sets the XSD type of this element while the value stays a String. For
    ''' example, "12345678901234567890" passes through this class intact even though it exceeds
    ''' Long's range, and the class applies no check to its digits.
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
    ''' Integer-typed text like kirje_id. A Nothing value is left out on write, which differs from
    ''' sending "0".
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
    ''' No DataType is given, so this maps to a plain XSD string, unlike the integer-typed elements
    ''' on either side of it.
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
    
    ''' <summary>
    ''' Free text with no DataType, and no length or format rule in this class.
    ''' </summary>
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
    ''' DataType date writes only the calendar day, in yyyy-MM-dd form. A value of 2020-03-15 14:30
    ''' goes out as 2020-03-15 and reads back as midnight of that day, so the time part is lost on a
    ''' round trip.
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
    
    ''' <summary>
    ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer pairs it with algus_kpv by
    ''' the Specified suffix: it writes algus_kpv only when this flag is True, and sets the flag
    ''' True when it reads algus_kpv.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Neither setter touches the other's field. A caller who assigns algus_kpv must also
            ' set this flag to True, or the date is dropped from the serialized output without any
            ' error.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same rules as algus_kpv at position 7. No ordering between lopp_kpv and
    ''' algus_kpv is enforced here, and each date is written or omitted by its own flag.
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
    ''' Independent of algus_kpvSpecified, so a record can carry an end date without a start date,
    ''' or the reverse.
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
    ''' Each class in this group has its own copy of this helper, and it notifies only listeners of
    ''' this instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_aruande_info
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' kirje_id and tootajate_arv are integer-typed text. The two period dates each have a
    ''' Specified flag, and the remaining strings have no DataType.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' An unset period start holds Date.MinValue and is written only when its Specified flag is
    ''' True, the same presence rule as the other dates in this group.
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
    ''' First element of the sequence. Changing any Order value in this class changes the element
    ''' order the serializer writes for every instance.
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
    ''' Written as yyyy-MM-dd only when majandusaasta_perioodi_algus_kpvSpecified is True. This
    ''' setter leaves that flag unchanged.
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
    ''' Starts False, and XmlSerializer sets it True when it reads the matching element. After
    ''' deserialization, False therefore means the element was absent, not that the date equals
    ''' Date.MinValue.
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
    ''' Same presence rule as the start date, controlled by
    ''' majandusaasta_perioodi_lopp_kpvSpecified. The two period dates are not compared anywhere in
    ''' this class.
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
    ''' Integer-typed element stored as text. An absent element leaves Nothing, and a Nothing value
    ''' is omitted on write, so callers converting it to a number must handle Nothing before
    ''' parsing.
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
    ''' Plain text with no DataType; this class neither parses nor checks it.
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
    
    ''' <summary>
    ''' No DataType, so any leading zeros or punctuation in the value are kept exactly as given
    ''' rather than normalised as a number.
    ''' </summary>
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
    ''' Integer-typed like kirje_id, although its neighbours at Orders 5, 6 and 8 are plain strings.
    ''' The class does not parse it.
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
    ''' Last element of the sequence, at Order 9. A property appended after it needs an Order above
    ''' 9 to come last.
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
    ''' Notifies listeners of this instance only. The same rules apply as for the helpers in the
    ''' other classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_teatatud_tegevusala
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Apart from the dates, this class adds on_pohitegevusala, a Boolean with its own Specified
    ''' flag. Every other value follows the string and date patterns used elsewhere in this group.
    ''' </summary>
    Private kirje_idField As String
    
    Private emtak_koodField As String
    
    Private emtak_tekstinaField As String
    
    Private emtak_versioonField As String
    
    Private emtak_versioon_tekstinaField As String
    
    Private nace_koodField As String
    
    ''' <summary>
    ''' Holds False both when the element said false and when it was absent.
    ''' on_pohitegevusalaFieldSpecified is what tells those two cases apart.
    ''' </summary>
    Private on_pohitegevusalaField As Boolean
    
    ''' <summary>
    ''' Starts False, so a new instance writes no on_pohitegevusala element until a caller sets the
    ''' flag.
    ''' </summary>
    Private on_pohitegevusalaFieldSpecified As Boolean
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 here too. The Order values are counted per class, so equal numbers in different
    ''' classes are unrelated.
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
    
    ''' <summary>
    ''' Integer-typed text between two plain strings. The class does not parse it.
    ''' </summary>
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
    ''' Written as xs:boolean text only when on_pohitegevusalaSpecified is True. For example, a
    ''' value of True with the flag still False writes nothing, and a reader then sees the element
    ''' as absent.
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
    ''' XmlIgnore keeps the flag out of the XML. After reading, True means the element was present,
    ''' whatever its value.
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
    ''' Follows the same date rule. It sits at Order 7 here, one later than in the other record
    ''' classes, because on_pohitegevusala takes position 6.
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
    
    ''' <summary>
    ''' Must be set True by the caller alongside algus_kpv for the start date to be written.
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
    
    ''' <summary>
    ''' Independent of algus_kpvSpecified and on_pohitegevusalaSpecified. Each of the three flags
    ''' governs only its own element.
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
    ''' Raises the event on this instance only; each setter passes its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_sidevahend
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses the same string, date and Specified pattern as detailandmed_x6v3_mps_kood, but with a
    ''' different element order.
    ''' </summary>
    Private kirje_idField As String
    
    Private liikField As String
    
    Private liik_tekstinaField As String
    
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Here kaardi_piirkond through kande_nr come after the dates, at Orders 6 to 9, whereas
    ''' detailandmed_x6v3_mps_kood and detailandmed_x6v3_eesmark_kaardil write them before sisu. XML
    ''' written from these classes therefore differs in element order even where the property names
    ''' match.
    ''' </summary>
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Integer-typed text at Order 0, stored without parsing.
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
    ''' liik and liik_tekstina are both plain strings. Nothing in this class ties one value to the
    ''' other, so setting one leaves the other unchanged.
    ''' </summary>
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
    ''' Written as yyyy-MM-dd only when algus_kpvSpecified is True. The time of day is dropped.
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
    
    ''' <summary>
    ''' Starts False. A caller assigning algus_kpv must set it True for the date to appear in the
    ''' output.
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
    ''' Independent of algus_kpvSpecified. An end date can be sent alone.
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
    ''' Integer-typed text at Order 6, after lopp_kpv. A Nothing value omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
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
    ''' No DataType, so this maps to a plain XSD string, like the same-named property in the other
    ''' record classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    ''' Last element of the sequence, at Order 9. A property appended after it needs a higher Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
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
    ''' Notifies listeners of this instance only, once per assignment, even when the value is
    ''' unchanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class detailandmed_x6v3_eesmark_kaardil
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field set and element order match detailandmed_x6v3_mps_kood exactly. Only the XML type
    ''' name differs, so instances serialize as a different XSD type.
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
    
    ''' <summary>
    ''' Order 0. The Order values and DataTypes line up one for one with detailandmed_x6v3_mps_kood.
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
    ''' Writes only the calendar day, and only when algus_kpvSpecified is True. For example,
    ''' 2021-07-01 09:00 becomes 2021-07-01.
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
    
    ''' <summary>
    ''' Starts False, and the algus_kpv setter does not change it, so both must be set for the date
    ''' to be serialized.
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
    ''' Set True by XmlSerializer when lopp_kpv is read. It is independent of the start-date flag.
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
    ''' Notifies only this instance's listeners. It runs synchronously inside the setter that called
    ''' it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
