' Defines the XML message types for two request and response pairs exchanged with a remote
' service, plus the records that a response carries. Each request wrapper holds a parameter object
' in `keha`, and each response wrapper holds an object of that same parameter type in `paring`
' beside a result object in `keha`. XmlSerializer reads and writes these objects:
' `XmlElement`/`XmlArray` `Order` values fix the element sequence, and `XmlIgnore`d `...Specified`
' flags decide whether optional value-type elements appear at all. Every property setter raises
' `PropertyChanged`, so bound UI or listeners see each assignment.
Option Strict On
Option Explicit On



''' <summary>
''' One record inside the `ettevotjad` array of `ettevotja_rekvisiidid_vastus`, nesting an address
''' object and an array of `rekvisiidid_maj_aruanne` entries; every field is plain storage with no
''' validation, so whatever the deserializer read is what callers get.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class rekvisiidid_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nimiField As String
    
    Private ariregistri_koodField As String
    
    Private kmkr_nrField As String
    
    Private ettevotja_staatusField As String
    
    Private ettevotja_staatus_tekstinaField As String
    
    ''' <summary>
    ''' Nullable date paired with the Specified flag below, which gives three XML states: element
    ''' absent (flag False), element present as xsi:nil (flag True, value Nothing), or a real date.
    ''' </summary>
    Private ettevotja_kustutamise_kpvField As System.Nullable(Of Date)
    
    Private ettevotja_kustutamise_kpvFieldSpecified As Boolean
    
    Private ettevotja_aadressField As rekvisiidid_evaadress
    
    ''' <summary>
    ''' A plain Boolean cannot tell "absent" from "False", so the serializer relies on the matching
    ''' Specified flag; after deserializing a message without this element the value reads False and
    ''' the flag stays False.
    ''' </summary>
    Private info_kohustuse_taitmise_kohtaField As Boolean
    
    Private info_kohustuse_taitmise_kohtaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Stays Nothing when the message has no wrapper element for the reports; callers must
    ''' null-check before iterating.
    ''' </summary>
    Private majandusaasta_aruandedField() As rekvisiidid_maj_aruanne
    
    Private maksuvola_infoField As Boolean
    
    Private maksuvola_infoFieldSpecified As Boolean
    
    Private teabesysteemi_linkField As String
    
    ''' <summary>
    ''' `Order` must stay unique and ascending within the class because XmlSerializer writes and
    ''' expects elements in exactly this sequence; once any member carries `Order`, all serialized
    ''' members in the class need one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            ' The event fires on every assignment, including when the new value equals the old
            ' one, because the setter does no comparison first.
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property kmkr_nr() As String
        Get
            Return Me.kmkr_nrField
        End Get
        Set
            Me.kmkr_nrField = value
            Me.RaisePropertyChanged("kmkr_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ettevotja_staatus() As String
        Get
            Return Me.ettevotja_staatusField
        End Get
        Set
            Me.ettevotja_staatusField = value
            Me.RaisePropertyChanged("ettevotja_staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property ettevotja_staatus_tekstina() As String
        Get
            Return Me.ettevotja_staatus_tekstinaField
        End Get
        Set
            Me.ettevotja_staatus_tekstinaField = value
            Me.RaisePropertyChanged("ettevotja_staatus_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' `DataType` "date" writes only the `yyyy-MM-dd` part, so a time of day is dropped on output;
    ''' `IsNullable` lets a Nothing value go out as an `xsi:nil` element when the Specified flag is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", IsNullable:=true, Order:=5)>  _
    Public Property ettevotja_kustutamise_kpv() As System.Nullable(Of Date)
        Get
            Return Me.ettevotja_kustutamise_kpvField
        End Get
        Set
            Me.ettevotja_kustutamise_kpvField = value
            Me.RaisePropertyChanged("ettevotja_kustutamise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads this flag by naming convention: when it is False,
    ''' `ettevotja_kustutamise_kpv` is left out on write; when the element is present in the input,
    ''' the flag is set to True on read. Code that sets the date must also set this flag to True, or
    ''' the date is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ettevotja_kustutamise_kpvSpecified() As Boolean
        Get
            Return Me.ettevotja_kustutamise_kpvFieldSpecified
        End Get
        Set
            Me.ettevotja_kustutamise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("ettevotja_kustutamise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' For a reference type, `IsNullable` makes a Nothing address appear as an empty `xsi:nil`
    ''' element rather than being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property ettevotja_aadress() As rekvisiidid_evaadress
        Get
            Return Me.ettevotja_aadressField
        End Get
        Set
            Me.ettevotja_aadressField = value
            Me.RaisePropertyChanged("ettevotja_aadress")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting this property alone does not put it in the output;
    ''' `info_kohustuse_taitmise_kohtaSpecified` must also be True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property info_kohustuse_taitmise_kohta() As Boolean
        Get
            Return Me.info_kohustuse_taitmise_kohtaField
        End Get
        Set
            Me.info_kohustuse_taitmise_kohtaField = value
            Me.RaisePropertyChanged("info_kohustuse_taitmise_kohta")
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with `info_kohustuse_taitmise_kohta` by name; renaming either breaks the pairing
    ''' silently and the element then is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property info_kohustuse_taitmise_kohtaSpecified() As Boolean
        Get
            Return Me.info_kohustuse_taitmise_kohtaFieldSpecified
        End Get
        Set
            Me.info_kohustuse_taitmise_kohtaFieldSpecified = value
            Me.RaisePropertyChanged("info_kohustuse_taitmise_kohtaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as one wrapper element named after the property, with one `aruanne` child per
    ''' array entry; a Nothing array writes no wrapper at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aruanne", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
    Public Property majandusaasta_aruanded() As rekvisiidid_maj_aruanne()
        Get
            Return Me.majandusaasta_aruandedField
        End Get
        Set
            Me.majandusaasta_aruandedField = value
            Me.RaisePropertyChanged("majandusaasta_aruanded")
        End Set
    End Property
    
    ''' <summary>
    ''' Same Boolean-plus-Specified pattern: `maksuvola_infoSpecified` decides whether this element
    ''' is written and records whether it was read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property maksuvola_info() As Boolean
        Get
            Return Me.maksuvola_infoField
        End Get
        Set
            Me.maksuvola_infoField = value
            Me.RaisePropertyChanged("maksuvola_info")
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored by XML itself; only the serializer's naming convention links it to `maksuvola_info`.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property maksuvola_infoSpecified() As Boolean
        Get
            Return Me.maksuvola_infoFieldSpecified
        End Get
        Set
            Me.maksuvola_infoFieldSpecified = value
            Me.RaisePropertyChanged("maksuvola_infoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Ordinary optional string: Nothing means the element is omitted, because this attribute has
    ''' no `IsNullable`.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property teabesysteemi_link() As String
        Get
            Return Me.teabesysteemi_linkField
        End Get
        Set
            Me.teabesysteemi_linkField = value
            Me.RaisePropertyChanged("teabesysteemi_link")
        End Set
    End Property
    
    ''' <summary>
    ''' VB keeps the handler list in the hidden field `PropertyChangedEvent`, which
    ''' `RaisePropertyChanged` reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all setters in this class; the name passed in must match the property's real name,
    ''' since listeners filter on that string and a mismatch means their update is missed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local first means a handler removed on another thread
        ' between the check and the call cannot leave a null reference to invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Result body of the lookup: the array of matching records plus a count element, serialized in
''' that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_rekvisiidid_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ettevotjadField() As rekvisiidid_ettevote
    
    ''' <summary>
    ''' The count is kept as text even though the XML schema type is integer, so readers must parse
    ''' it themselves; `ettevotja_rekvisiidid_fail_vastus` holds the same-named count as an Integer
    ''' instead.
    ''' </summary>
    Private leitud_ettevotjate_arvField As String
    
    ''' <summary>
    ''' Each record is written as an `item` child inside an `ettevotjad` wrapper element; a Nothing
    ''' array omits the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property ettevotjad() As rekvisiidid_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    ''' <summary>
    ''' `DataType` "integer" declares the schema type only; the setter accepts any string, so a
    ''' non-numeric value is not rejected here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As String
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Response wrapper: `paring` holds an object of the same type the request wrapper sends in its
''' `keha`, and `keha` holds the results, so readers take results from `keha`, not `paring`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shares its type with `ettevotjaRekvisiidid_v1.keha`; changing `ettevotja_rekvisiidid_paring`
    ''' changes both messages at once.
    ''' </summary>
    Private paringField As ettevotja_rekvisiidid_paring
    
    Private kehaField As ettevotja_rekvisiidid_vastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevotja_rekvisiidid_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here means no body element was read or will be written; consumers should check
    ''' before reaching into `ettevotjad`.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As ettevotja_rekvisiidid_vastus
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Parameters for the lookup, sent inside `ettevotjaRekvisiidid_v1.keha` and held again in the
''' response's `paring`; the same instance can be reused across both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_rekvisiidid_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These text fields are held as given and written to XML unchanged, with nothing masking or
    ''' clearing them after use.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private nimiField As String
    
    Private ariregistri_koodField As String
    
    Private ettevotjate_arv_valjundisField As String
    
    ''' <summary>
    ''' Each of the three optional switches below is a `Nullable(Of Boolean)` plus a Specified flag,
    ''' so a caller can leave it out, send nil, or send True or False.
    ''' </summary>
    Private otsida_kehtetud_nimedField As System.Nullable(Of Boolean)
    
    Private otsida_kehtetud_nimedFieldSpecified As Boolean
    
    Private naidata_aruandeidField As System.Nullable(Of Boolean)
    
    Private naidata_aruandeidFieldSpecified As Boolean
    
    Private naidata_kustutatuidField As System.Nullable(Of Boolean)
    
    Private naidata_kustutatuidFieldSpecified As Boolean
    
    Private keelField As String
    
    ''' <summary>
    ''' With `IsNullable`, leaving these strings as Nothing still emits the element, marked nil,
    ''' instead of dropping it; the first three properties behave this way.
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
    ''' Without `IsNullable`, a Nothing `nimi` is simply not written, unlike the three elements
    ''' before it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property nimi() As String
        Get
            Return Me.nimiField
        End Get
        Set
            Me.nimiField = value
            Me.RaisePropertyChanged("nimi")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as String for a schema integer, so a code with leading zeros or a non-numeric value
    ''' passes through untouched; callers must supply digits only.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' Same string-for-integer handling; for example, "10" is written as given, and an empty string
    ''' still produces an empty element that the receiver may reject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property ettevotjate_arv_valjundis() As String
        Get
            Return Me.ettevotjate_arv_valjundisField
        End Get
        Set
            Me.ettevotjate_arv_valjundisField = value
            Me.RaisePropertyChanged("ettevotjate_arv_valjundis")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a value here is not enough to send it: `otsida_kehtetud_nimedSpecified` must also be
    ''' True, otherwise the element is skipped even if the value is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=6)>  _
    Public Property otsida_kehtetud_nimed() As System.Nullable(Of Boolean)
        Get
            Return Me.otsida_kehtetud_nimedField
        End Get
        Set
            Me.otsida_kehtetud_nimedField = value
            Me.RaisePropertyChanged("otsida_kehtetud_nimed")
        End Set
    End Property
    
    ''' <summary>
    ''' Set to True together with assigning Nothing to send an explicit nil; with False the element
    ''' is left out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property otsida_kehtetud_nimedSpecified() As Boolean
        Get
            Return Me.otsida_kehtetud_nimedFieldSpecified
        End Get
        Set
            Me.otsida_kehtetud_nimedFieldSpecified = value
            Me.RaisePropertyChanged("otsida_kehtetud_nimedSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same three-state rule as `otsida_kehtetud_nimed`, controlled by
    ''' `naidata_aruandeidSpecified`.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=7)>  _
    Public Property naidata_aruandeid() As System.Nullable(Of Boolean)
        Get
            Return Me.naidata_aruandeidField
        End Get
        Set
            Me.naidata_aruandeidField = value
            Me.RaisePropertyChanged("naidata_aruandeid")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set by the caller; nothing in this class sets it when `naidata_aruandeid` changes.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property naidata_aruandeidSpecified() As Boolean
        Get
            Return Me.naidata_aruandeidFieldSpecified
        End Get
        Set
            Me.naidata_aruandeidFieldSpecified = value
            Me.RaisePropertyChanged("naidata_aruandeidSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same three-state rule again, controlled by `naidata_kustutatuidSpecified`.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=8)>  _
    Public Property naidata_kustutatuid() As System.Nullable(Of Boolean)
        Get
            Return Me.naidata_kustutatuidField
        End Get
        Set
            Me.naidata_kustutatuidField = value
            Me.RaisePropertyChanged("naidata_kustutatuid")
        End Set
    End Property
    
    ''' <summary>
    ''' Flag and value raise separate change events, so a listener may see one update before the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property naidata_kustutatuidSpecified() As Boolean
        Get
            Return Me.naidata_kustutatuidFieldSpecified
        End Get
        Set
            Me.naidata_kustutatuidFieldSpecified = value
            Me.RaisePropertyChanged("naidata_kustutatuidSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element of the request; Nothing omits it.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request wrapper for the lookup: the serializer writes it as an element holding one `keha` child
''' with the parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiidid_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As ettevotja_rekvisiidid_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevotja_rekvisiidid_paring
        Get
            Return Me.kehaField
        End Get
        Set
            ' Replacing the whole parameter object raises only `keha` here; later edits inside it
            ' raise events on the inner object, not on this wrapper.
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Result body of the file request: creation date, count, name and reference, all written
''' unconditionally because none has a Specified flag or `IsNullable`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_rekvisiidid_fail_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Non-nullable Date without a Specified flag, so it is always written; if never set it goes
    ''' out as `0001-01-01`.
    ''' </summary>
    Private faili_loomise_kuupaevField As Date
    
    Private leitud_ettevotjate_arvField As Integer
    
    Private faili_nimiField As String
    
    Private viide_manuseleField As String
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=0)>  _
    Public Property faili_loomise_kuupaev() As Date
        Get
            Return Me.faili_loomise_kuupaevField
        End Get
        Set
            Me.faili_loomise_kuupaevField = value
            Me.RaisePropertyChanged("faili_loomise_kuupaev")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Integer, so an unset count is written as 0 and a non-numeric value in the input makes
    ''' deserialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property leitud_ettevotjate_arv() As Integer
        Get
            Return Me.leitud_ettevotjate_arvField
        End Get
        Set
            Me.leitud_ettevotjate_arvField = value
            Me.RaisePropertyChanged("leitud_ettevotjate_arv")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing means the element is omitted on write; there is no nil form for this string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property faili_nimi() As String
        Get
            Return Me.faili_nimiField
        End Get
        Set
            Me.faili_nimiField = value
            Me.RaisePropertyChanged("faili_nimi")
        End Set
    End Property
    
    ''' <summary>
    ''' `DataType` "anyURI" marks the schema type only; the string is stored as given without
    ''' checking it is a well-formed URI.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI", Order:=3)>  _
    Public Property viide_manusele() As String
        Get
            Return Me.viide_manuseleField
        End Get
        Set
            Me.viide_manuseleField = value
            Me.RaisePropertyChanged("viide_manusele")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Response wrapper for the file request, same layout as `ettevotjaRekvisiidid_v1Response`:
''' parameters in `paring`, results in `keha`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiididFail_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same type as `ettevotjaRekvisiididFail_v1.keha`, so the two stay in step when that class
    ''' changes.
    ''' </summary>
    Private paringField As ettevotja_rekvisiidid_fail_paring
    
    Private kehaField As ettevotja_rekvisiidid_fail_vastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevotja_rekvisiidid_fail_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing means no result body was read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As ettevotja_rekvisiidid_fail_vastus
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Parameters for the file request: two nillable text values and a format value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_rekvisiidid_fail_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private faili_formaatField As String
    
    ''' <summary>
    ''' Nothing is written as a nil element, not omitted, because of `IsNullable`.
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
    
    ''' <summary>
    ''' No `IsNullable`, so a Nothing format drops the element instead of sending nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property faili_formaat() As String
        Get
            Return Me.faili_formaatField
        End Get
        Set
            Me.faili_formaatField = value
            Me.RaisePropertyChanged("faili_formaat")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request wrapper for the file request, carrying a single `keha` parameter object in the same way
''' as `ettevotjaRekvisiidid_v1`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaRekvisiididFail_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As ettevotja_rekvisiidid_fail_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevotja_rekvisiidid_fail_paring
        Get
            Return Me.kehaField
        End Get
        Set
            ' Raised only when the reference is reassigned; edits inside the held parameter object
            ' notify through that object's own event.
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Handlers run on the setter's thread, synchronously, before the setter returns; an
            ' exception in a handler propagates out of the property assignment.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
