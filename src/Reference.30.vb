''' <summary>
''' Four XML data classes that XmlSerializer maps to and from elements in the producer namespace
''' named by each XmlTypeAttribute; they only store values and have no other logic.
''' detailandmed_v6_kommertspant nests arrays of other record types, among them
''' detailandmed_v6_kp_jarjekoht from this file, and each array is written as a wrapper element of
''' item children. Every property setter first stores the value in its private field and then calls
''' RaisePropertyChanged with the property's own name, so INotifyPropertyChanged listeners see each
''' assignment. Optional dates pair a Date property with an XmlIgnore'd Specified flag that the
''' serializer reads when writing and sets when reading, so callers must set both. Order values fix
''' the element sequence that the serializer writes and expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_kp_jarjekoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields hold exactly what the setters or the serializer last assigned. Nothing here
    ''' trims, validates or defaults them, so a String field stays Nothing when its element is
    ''' absent from the XML.
    ''' </summary>
    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private sisuField As String

    ''' <summary>
    ''' A Date can't be Nothing, so a date that is absent or never set reads back as Date.MinValue.
    ''' Only algus_kpvFieldSpecified tells a real value apart from that default.
    ''' </summary>
    Private algus_kpvField As Date

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' DataType integer maps the schema's xs:integer to a String property. The value travels as
    ''' digit text with no Int32 or Int64 range limit, and this class does no parsing or arithmetic
    ''' on it. Order 0 makes this the first child element. XmlSerializer rejects a type where only
    ''' some serialized members carry Order, so any new member needs its own Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads kirje_id back
            ' sees the new value.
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

    ''' <summary>
    ''' Unlike its integer-typed neighbours, kaardi_tyyp has no DataType, so it is plain xs:string
    ''' text and may hold any characters.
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
    ''' sisu is written as the sixth child element, after kande_nr and before the two dates, as
    ''' plain string text.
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
    ''' DataType date writes only the calendar part, in the yyyy-MM-dd form. Any time of day in
    ''' algus_kpv is lost on a round trip and reads back as midnight. The element is written only
    ''' while algus_kpvSpecified is True.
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
    ''' XmlIgnore stops the flag from becoming an element of its own; XmlSerializer instead pairs it
    ''' with algus_kpv through the Specified suffix. When the flag is False, the date element is
    ''' left out on write even if algus_kpv holds a value. On read, the serializer sets the flag to
    ''' True only when the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Setting the flag raises its own notification, and assigning algus_kpv never changes
            ' the flag. Code that fills in a date must also set algus_kpvSpecified to True, or the
            ' date is silently dropped on write.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' lopp_kpv follows the same date-plus-flag rule as algus_kpv and is written last, at Order 7.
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
    ''' Listeners receive the sender and the name of the changed property. The event carries no old
    ''' or new value, so a handler must read the property itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Runs on every setter call, even when the new value equals the old one, because no setter
    ''' compares values before assigning. With no subscribers, RaiseEvent does nothing. With
    ''' subscribers, the handlers run synchronously on the setter's thread, and an exception from
    ''' one escapes the setter after the field has already changed. Protected lets a derived class
    ''' raise notifications under its own names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' detailandmed_v6_kommertspant starts with the same five leading elements as
''' detailandmed_v6_kp_jarjekoht. These are followed by its own pandi_ fields, two optional dates
''' and four nested arrays, in Order 0 through 19.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_kommertspant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private pandi_idField As String

    Private pandi_numberField As String

    Private pandi_olekField As String

    Private pandi_olek_tekstinaField As String

    ''' <summary>
    ''' pandi_jarjekoht is a single string element, separate from the jarjekohad array below, and
    ''' nothing in this class keeps the two in step.
    ''' </summary>
    Private pandi_jarjekohtField As String

    Private pandi_jarjekoht_tekstinaField As String

    ''' <summary>
    ''' pandi_summa has no DataType, so it is xs:string. The amount is kept as text exactly as
    ''' received, with no decimal parsing or culture-dependent formatting.
    ''' </summary>
    Private pandi_summaField As String

    Private pandi_valuutaField As String

    Private pandi_valuuta_tekstinaField As String

    Private algus_kpvField As Date

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' Array fields start as Nothing and stay Nothing when the wrapper element is missing on read,
    ''' so code that iterates them must check for Nothing first.
    ''' </summary>
    Private jarjekohadField() As detailandmed_v6_kp_jarjekoht

    Private pandisummadField() As detailandmed_v6_kp_pandisumma

    Private pandipidajadField() As detailandmed_v6_kp_pandipidaja

    Private markusedField() As detailandmed_v6_kp_markus

    ''' <summary>
    ''' Orders 0 to 4 repeat the sequence and integer typing of the same five properties in
    ''' detailandmed_v6_kp_jarjekoht, so both records begin with identical element names.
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

    ''' <summary>
    ''' pandi_id has no DataType, so unlike kirje_id it is free string text rather than xs:integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property pandi_id() As String
        Get
            Return Me.pandi_idField
        End Get
        Set
            Me.pandi_idField = value
            Me.RaisePropertyChanged("pandi_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property pandi_number() As String
        Get
            Return Me.pandi_numberField
        End Get
        Set
            Me.pandi_numberField = value
            Me.RaisePropertyChanged("pandi_number")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property pandi_olek() As String
        Get
            Return Me.pandi_olekField
        End Get
        Set
            Me.pandi_olekField = value
            Me.RaisePropertyChanged("pandi_olek")
        End Set
    End Property

    ''' <summary>
    ''' pandi_olek and pandi_olek_tekstina are independent elements, and setting one never updates
    ''' the other. The same holds for the jarjekoht and valuuta pairs below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property pandi_olek_tekstina() As String
        Get
            Return Me.pandi_olek_tekstinaField
        End Get
        Set
            Me.pandi_olek_tekstinaField = value
            Me.RaisePropertyChanged("pandi_olek_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property pandi_jarjekoht() As String
        Get
            Return Me.pandi_jarjekohtField
        End Get
        Set
            Me.pandi_jarjekohtField = value
            Me.RaisePropertyChanged("pandi_jarjekoht")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property pandi_jarjekoht_tekstina() As String
        Get
            Return Me.pandi_jarjekoht_tekstinaField
        End Get
        Set
            Me.pandi_jarjekoht_tekstinaField = value
            Me.RaisePropertyChanged("pandi_jarjekoht_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property pandi_summa() As String
        Get
            Return Me.pandi_summaField
        End Get
        Set
            Me.pandi_summaField = value
            Me.RaisePropertyChanged("pandi_summa")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property pandi_valuuta() As String
        Get
            Return Me.pandi_valuutaField
        End Get
        Set
            Me.pandi_valuutaField = value
            Me.RaisePropertyChanged("pandi_valuuta")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property pandi_valuuta_tekstina() As String
        Get
            Return Me.pandi_valuuta_tekstinaField
        End Get
        Set
            Me.pandi_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("pandi_valuuta_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' Both dates sit between the scalar fields and the arrays, at Orders 14 and 15. Each is gated
    ''' by its Specified flag, as in detailandmed_v6_kp_jarjekoht.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=15)>  _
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
    ''' XmlArray writes a jarjekohad wrapper element, and XmlArrayItem names each entry item. For
    ''' example, an array of two records becomes a jarjekohad element with two item children in
    ''' array order. A Nothing array omits the wrapper, and an empty array writes an empty wrapper.
    ''' IsNullable False means Nothing entries inside the array are skipped rather than written as
    ''' nil items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=16)>  _
    Public Property jarjekohad() As detailandmed_v6_kp_jarjekoht()
        Get
            Return Me.jarjekohadField
        End Get
        Set
            Me.jarjekohadField = value
            Me.RaisePropertyChanged("jarjekohad")
        End Set
    End Property

    ''' <summary>
    ''' pandisummad uses the same wrapper-and-item layout at Order 17 and holds
    ''' detailandmed_v6_kp_pandisumma entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
    Public Property pandisummad() As detailandmed_v6_kp_pandisumma()
        Get
            Return Me.pandisummadField
        End Get
        Set
            Me.pandisummadField = value
            Me.RaisePropertyChanged("pandisummad")
        End Set
    End Property

    ''' <summary>
    ''' The same wrapper-and-item layout is used at Order 18 for detailandmed_v6_kp_pandipidaja
    ''' entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=18)>  _
    Public Property pandipidajad() As detailandmed_v6_kp_pandipidaja()
        Get
            Return Me.pandipidajadField
        End Get
        Set
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property

    ''' <summary>
    ''' markused is the last element, at Order 19. A member added to this class needs Order 20 or
    ''' higher to be written after it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=19)>  _
    Public Property markused() As detailandmed_v6_kp_markus()
        Get
            Return Me.markusedField
        End Get
        Set
            Me.markusedField = value
            Me.RaisePropertyChanged("markused")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The same per-class helper as in detailandmed_v6_kp_jarjekoht: it fires on every assignment,
    ''' with no equality check and no batching.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' detailandmed_v6_kasusaaja holds only scalar elements, at Order 0 to 15. It has three optional
''' dates, each gated by its own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_kasusaaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private eesnimiField As String

    Private nimiField As String

    Private isikukoodField As String

    Private valis_koodField As String

    Private valis_kood_riikField As String

    Private valis_kood_riik_tekstinaField As String

    ''' <summary>
    ''' synniaegField stays Date.MinValue unless it is set or read, so synniaegFieldSpecified, not
    ''' the date value, decides whether a value exists.
    ''' </summary>
    Private synniaegField As Date

    Private synniaegFieldSpecified As Boolean

    Private aadress_riikField As String

    Private aadress_riik_tekstinaField As String

    Private kontrolli_teostamise_viisField As String

    Private kontrolli_teostamise_viis_tekstinaField As String

    Private lopetamise_liikField As String

    Private lopetamise_liik_tekstinaField As String

    Private algus_kpvField As Date

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' kirje_id is the only integer-typed element in this class; the properties that follow are
    ''' plain strings or dates.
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
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    ''' isikukood and valis_kood are separate string elements, and nothing here requires either one,
    ''' or both, to be filled.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property isikukood() As String
        Get
            Return Me.isikukoodField
        End Get
        Set
            Me.isikukoodField = value
            Me.RaisePropertyChanged("isikukood")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property

    ''' <summary>
    ''' valis_kood_riik and valis_kood_riik_tekstina are set independently, as are the aadress_riik,
    ''' kontrolli_teostamise_viis and lopetamise_liik pairs below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property valis_kood_riik_tekstina() As String
        Get
            Return Me.valis_kood_riik_tekstinaField
        End Get
        Set
            Me.valis_kood_riik_tekstinaField = value
            Me.RaisePropertyChanged("valis_kood_riik_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' synniaeg uses DataType date, so only the calendar part is written. It appears in the XML
    ''' only while synniaegSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property synniaeg() As Date
        Get
            Return Me.synniaegField
        End Get
        Set
            Me.synniaegField = value
            Me.RaisePropertyChanged("synniaeg")
        End Set
    End Property

    ''' <summary>
    ''' The serializer links this flag to synniaeg by name. Assigning synniaeg alone leaves the flag
    ''' False, and the date is omitted on write.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property synniaegSpecified() As Boolean
        Get
            Return Me.synniaegFieldSpecified
        End Get
        Set
            Me.synniaegFieldSpecified = value
            Me.RaisePropertyChanged("synniaegSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property kontrolli_teostamise_viis() As String
        Get
            Return Me.kontrolli_teostamise_viisField
        End Get
        Set
            Me.kontrolli_teostamise_viisField = value
            Me.RaisePropertyChanged("kontrolli_teostamise_viis")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property kontrolli_teostamise_viis_tekstina() As String
        Get
            Return Me.kontrolli_teostamise_viis_tekstinaField
        End Get
        Set
            Me.kontrolli_teostamise_viis_tekstinaField = value
            Me.RaisePropertyChanged("kontrolli_teostamise_viis_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property lopetamise_liik() As String
        Get
            Return Me.lopetamise_liikField
        End Get
        Set
            Me.lopetamise_liikField = value
            Me.RaisePropertyChanged("lopetamise_liik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property lopetamise_liik_tekstina() As String
        Get
            Return Me.lopetamise_liik_tekstinaField
        End Get
        Set
            Me.lopetamise_liik_tekstinaField = value
            Me.RaisePropertyChanged("lopetamise_liik_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' Orders 14 and 15 place the record's two dates last, after all the string elements and
    ''' synniaeg.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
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

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=15)>  _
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This helper is identical to the one in the other classes. Each instance raises only its own
    ''' PropertyChanged, so a listener must subscribe to every instance it follows.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' detailandmed_v6_hy_kitsendus is the smallest record here: kirje_id, a tyyp pair, sisu and the
''' two optional dates, in Order 0 to 5.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_hy_kitsendus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private tyypField As String

    Private tyyp_tekstinaField As String

    Private sisuField As String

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

    ''' <summary>
    ''' tyyp and tyyp_tekstina are independent string elements, and neither setter touches the
    ''' other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property tyyp() As String
        Get
            Return Me.tyypField
        End Get
        Set
            Me.tyypField = value
            Me.RaisePropertyChanged("tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property tyyp_tekstina() As String
        Get
            Return Me.tyyp_tekstinaField
        End Get
        Set
            Me.tyyp_tekstinaField = value
            Me.RaisePropertyChanged("tyyp_tekstina")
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
    ''' algus_kpv and lopp_kpv here follow the same date-plus-Specified rule, at Orders 4 and 5.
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
    ''' As with every Specified flag in this document, XmlIgnore keeps this flag out of the XML, and
    ''' the serializer reads it to decide whether lopp_kpv is written.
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Setters here notify on every assignment, including the Specified flags. A single date update
    ''' that sets both the date and its flag therefore produces two notifications.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
