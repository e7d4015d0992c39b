' Declares serializable data classes that XmlSerializer maps to and from elements of one XML
' namespace. Each public property becomes one child element, written and read in the sequence set
' by its Order value, while the private ...Field members only hold the state. Optional Date and
' Boolean elements are paired with a ...Specified flag that the serializer checks before writing
' and sets after reading, because a value type cannot be Nothing to mark absence. Elements typed
' as xs:integer are held as String, and the first class nests arrays of other element types, each
' written as a wrapper element with one child per entry. Every setter stores its value first and
' then raises PropertyChanged with the property's own name, so any handler that reads the property
' sees the new value.
Option Compare Text

''' <summary>
''' Container whose whole content is seven arrays, each serialized as a wrapper element named after
''' its property. A Nothing array writes no element at all, while an empty array writes an empty
''' wrapper, so the two cases read back differently: Nothing stays Nothing, and the empty wrapper
''' becomes an empty array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_isikuandmed
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for kaardile_kantud_isikud; the serializer ignores private fields and reaches
    ''' this array only through the public property.
    ''' </summary>
    Private kaardile_kantud_isikudField() As detailandmed_v6_kaardile_kantud_isik

    Private esindusoiguse_normaalregulatsioonidField() As detailandmed_v6_esindusoiguse_normaalregulatsioon

    Private esindusoiguse_eritingimusedField() As detailandmed_v6_esindusoiguse_eritingimus

    Private osapandid_tingimuslikud_voorandamisedField() As detailandmed_v6_osa_pant

    Private kaardivalised_isikudField() As detailandmed_v6_kaardivaline_isik

    Private hooneyhistu_liikmedField() As detailandmed_v6_hooneyhistu_liige

    Private kasusaajadField() As detailandmed_v6_kasusaaja

    ''' <summary>
    ''' Order:=0 puts this wrapper first among its siblings. Every serialized member here carries an
    ''' Order, and XmlSerializer rejects a class where only some members do, so a new property needs
    ''' one too; the next free value is 7.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property kaardile_kantud_isikud() As detailandmed_v6_kaardile_kantud_isik()
        Get
            ' Returns the stored array itself, so writing into its elements changes this object
            ' without passing through the setter and without raising PropertyChanged.
            Return Me.kaardile_kantud_isikudField
        End Get
        Set(ByVal value As detailandmed_v6_kaardile_kantud_isik())
            Me.kaardile_kantud_isikudField = value
            ' Raised only after the field is assigned, and there is no equality check, so
            ' assigning the same array again still notifies.
            Me.RaisePropertyChanged("kaardile_kantud_isikud")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 to 5 keep these wrappers in the fixed sequence after kaardile_kantud_isikud;
    ''' reordering the values changes the element order on output and the order the reader expects.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property esindusoiguse_normaalregulatsioonid() As detailandmed_v6_esindusoiguse_normaalregulatsioon()
        Get
            Return Me.esindusoiguse_normaalregulatsioonidField
        End Get
        Set(ByVal value As detailandmed_v6_esindusoiguse_normaalregulatsioon())
            Me.esindusoiguse_normaalregulatsioonidField = value
            Me.RaisePropertyChanged("esindusoiguse_normaalregulatsioonid")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=2), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property esindusoiguse_eritingimused() As detailandmed_v6_esindusoiguse_eritingimus()
        Get
            Return Me.esindusoiguse_eritingimusedField
        End Get
        Set(ByVal value As detailandmed_v6_esindusoiguse_eritingimus())
            Me.esindusoiguse_eritingimusedField = value
            Me.RaisePropertyChanged("esindusoiguse_eritingimused")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=3), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property osapandid_tingimuslikud_voorandamised() As detailandmed_v6_osa_pant()
        Get
            Return Me.osapandid_tingimuslikud_voorandamisedField
        End Get
        Set(ByVal value As detailandmed_v6_osa_pant())
            Me.osapandid_tingimuslikud_voorandamisedField = value
            Me.RaisePropertyChanged("osapandid_tingimuslikud_voorandamised")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=4), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property kaardivalised_isikud() As detailandmed_v6_kaardivaline_isik()
        Get
            Return Me.kaardivalised_isikudField
        End Get
        Set(ByVal value As detailandmed_v6_kaardivaline_isik())
            Me.kaardivalised_isikudField = value
            Me.RaisePropertyChanged("kaardivalised_isikud")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=5), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> _
    Public Property hooneyhistu_liikmed() As detailandmed_v6_hooneyhistu_liige()
        Get
            Return Me.hooneyhistu_liikmedField
        End Get
        Set(ByVal value As detailandmed_v6_hooneyhistu_liige())
            Me.hooneyhistu_liikmedField = value
            Me.RaisePropertyChanged("hooneyhistu_liikmed")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=6), _
     System.Xml.Serialization.XmlArrayItemAttribute("kasusaaja", IsNullable:=false)> _
    Public Property kasusaajad() As detailandmed_v6_kasusaaja()
        Get
            Return Me.kasusaajadField
        End Get
        Set(ByVal value As detailandmed_v6_kasusaaja())
            Me.kasusaajadField = value
            Me.RaisePropertyChanged("kasusaajad")
        End Set
    End Property

    ''' <summary>
    ''' Handlers receive this instance as sender and the property name as a string; when no handler
    ''' is attached, RaiseEvent does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so a subclass can notify for its own properties. The name is passed as a plain
    ''' string and is not checked against real members, so renaming a property means editing its
    ''' literal as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat record of scalar values. The two Date members are optional through their Specified flags,
''' while each String member is simply left out of the XML when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_aruande_info
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Kept as String although serialized with DataType integer (see kirje_id), so the text passes
    ''' through without being parsed into a numeric type.
    ''' </summary>
    Private kirje_idField As String

    Private majandusaasta_perioodi_algus_kpvField As Date

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, yet XmlSerializer still finds it by the name
    ''' pattern propertyNameSpecified and uses it to decide whether majandusaasta_perioodi_algus_kpv
    ''' is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property majandusaasta_perioodi_algus_kpvSpecified() As Boolean
        Get
            Return Me.majandusaasta_perioodi_algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting the date property does not touch this flag, so a caller that fills in the
            ' date must also set this to True, or the element is left out on output.
            Me.majandusaasta_perioodi_algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_algus_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so a fresh instance writes no start-date element; after deserialization
    ''' it is True only if that element was present.
    ''' </summary>
    Private majandusaasta_perioodi_algus_kpvFieldSpecified As Boolean

    Private majandusaasta_perioodi_lopp_kpvField As Date

    ''' <summary>
    ''' Same pairing as above, for majandusaasta_perioodi_lopp_kpv; the two flags are independent,
    ''' so either date can be present without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property majandusaasta_perioodi_lopp_kpvSpecified() As Boolean
        Get
            Return Me.majandusaasta_perioodi_lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.majandusaasta_perioodi_lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_lopp_kpvSpecified")
        End Set
    End Property

    Private majandusaasta_perioodi_lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' Held as String for the same xs:integer reason as kirje_id.
    ''' </summary>
    Private tootajate_arvField As String

    Private ettevotja_aadress_aruandesField As String

    Private tegevusala_emtak_koodField As String

    Private tegevusala_emtak_tekstinaField As String

    Private tegevusala_emtak_versioonField As String

    Private tegevusala_emtak_versioon_tekstinaField As String

    Private tegevusala_nace_koodField As String

    ''' <summary>
    ''' DataType integer on a String property makes the serializer treat the text as xs:integer. A
    ''' value such as 12345678901234567890 exceeds Long but survives unchanged as text, and this
    ''' class does no range or format check of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar day, in yyyy-MM-dd form, so any time of day in the
    ''' Date value is dropped and reads back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)> _
    Public Property majandusaasta_perioodi_algus_kpv() As Date
        Get
            ' When the element was absent, this returns the Date default value, so check
            ' majandusaasta_perioodi_algus_kpvSpecified before treating the result as a real date.
            Return Me.majandusaasta_perioodi_algus_kpvField
        End Get
        Set(ByVal value As Date)
            Me.majandusaasta_perioodi_algus_kpvField = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_algus_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)> _
    Public Property majandusaasta_perioodi_lopp_kpv() As Date
        Get
            Return Me.majandusaasta_perioodi_lopp_kpvField
        End Get
        Set(ByVal value As Date)
            ' No check relates this value to the start date, so an end earlier than the start is
            ' stored and written as given.
            Me.majandusaasta_perioodi_lopp_kpvField = value
            Me.RaisePropertyChanged("majandusaasta_perioodi_lopp_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)> _
    Public Property tootajate_arv() As String
        Get
            Return Me.tootajate_arvField
        End Get
        Set(ByVal value As String)
            Me.tootajate_arvField = value
            Me.RaisePropertyChanged("tootajate_arv")
        End Set
    End Property

    ''' <summary>
    ''' Plain String elements like this one need no Specified flag: a Nothing value is omitted on
    ''' output, and an absent element leaves the property Nothing after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property ettevotja_aadress_aruandes() As String
        Get
            Return Me.ettevotja_aadress_aruandesField
        End Get
        Set(ByVal value As String)
            Me.ettevotja_aadress_aruandesField = value
            Me.RaisePropertyChanged("ettevotja_aadress_aruandes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property tegevusala_emtak_kood() As String
        Get
            Return Me.tegevusala_emtak_koodField
        End Get
        Set(ByVal value As String)
            Me.tegevusala_emtak_koodField = value
            Me.RaisePropertyChanged("tegevusala_emtak_kood")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property tegevusala_emtak_tekstina() As String
        Get
            Return Me.tegevusala_emtak_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.tegevusala_emtak_tekstinaField = value
            Me.RaisePropertyChanged("tegevusala_emtak_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' Another xs:integer carried as String, unlike the neighbouring code and text members, which
    ''' have no DataType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)> _
    Public Property tegevusala_emtak_versioon() As String
        Get
            Return Me.tegevusala_emtak_versioonField
        End Get
        Set(ByVal value As String)
            Me.tegevusala_emtak_versioonField = value
            Me.RaisePropertyChanged("tegevusala_emtak_versioon")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property tegevusala_emtak_versioon_tekstina() As String
        Get
            Return Me.tegevusala_emtak_versioon_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.tegevusala_emtak_versioon_tekstinaField = value
            Me.RaisePropertyChanged("tegevusala_emtak_versioon_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' Order:=9 is the last slot, so this element ends the sequence; a new member would take 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
    Public Property tegevusala_nace_kood() As String
        Get
            Return Me.tegevusala_nace_koodField
        End Get
        Set(ByVal value As String)
            Me.tegevusala_nace_koodField = value
            Me.RaisePropertyChanged("tegevusala_nace_kood")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same notification helper as in the other classes; each class declares its own event and
    ''' helper.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record with three optional value-type members, one Boolean and two Dates, each paired with its
''' own Specified flag; the String members need none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_teatatud_tegevusala
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private emtak_koodField As String

    Private emtak_tekstinaField As String

    Private emtak_versioonField As String

    Private emtak_versioon_tekstinaField As String

    Private nace_koodField As String

    ''' <summary>
    ''' A Boolean defaults to False, so only on_pohitegevusalaSpecified separates an explicit False
    ''' from a missing element.
    ''' </summary>
    Private on_pohitegevusalaField As Boolean

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property on_pohitegevusalaSpecified() As Boolean
        Get
            Return Me.on_pohitegevusalaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' For example, setting on_pohitegevusala to True without also setting this flag to
            ' True writes no element, and a reader then sees False.
            Me.on_pohitegevusalaFieldSpecified = value
            Me.RaisePropertyChanged("on_pohitegevusalaSpecified")
        End Set
    End Property

    Private on_pohitegevusalaFieldSpecified As Boolean

    Private algus_kpvField As Date

    ''' <summary>
    ''' Controls whether algus_kpv is written, and is set after reading when that element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    ''' <summary>
    ''' Controls whether lopp_kpv is written, and reports after reading whether it was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' Order 0 makes kirje_id the first element, which holds in every class below as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property emtak_kood() As String
        Get
            Return Me.emtak_koodField
        End Get
        Set(ByVal value As String)
            Me.emtak_koodField = value
            Me.RaisePropertyChanged("emtak_kood")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property emtak_tekstina() As String
        Get
            Return Me.emtak_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.emtak_tekstinaField = value
            Me.RaisePropertyChanged("emtak_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' The version number is xs:integer held as String, while emtak_kood at Order 1 has no DataType
    ''' and keeps any text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)> _
    Public Property emtak_versioon() As String
        Get
            Return Me.emtak_versioonField
        End Get
        Set(ByVal value As String)
            Me.emtak_versioonField = value
            Me.RaisePropertyChanged("emtak_versioon")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
    Public Property emtak_versioon_tekstina() As String
        Get
            Return Me.emtak_versioon_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.emtak_versioon_tekstinaField = value
            Me.RaisePropertyChanged("emtak_versioon_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property nace_kood() As String
        Get
            Return Me.nace_koodField
        End Get
        Set(ByVal value As String)
            Me.nace_koodField = value
            Me.RaisePropertyChanged("nace_kood")
        End Set
    End Property

    ''' <summary>
    ''' Order 6 places the Boolean between the text members and the two dates; when the flag is
    ''' False, the element is skipped and the dates follow directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
    Public Property on_pohitegevusala() As Boolean
        Get
            Return Me.on_pohitegevusalaField
        End Get
        Set(ByVal value As Boolean)
            Me.on_pohitegevusalaField = value
            Me.RaisePropertyChanged("on_pohitegevusala")
        End Set
    End Property

    ''' <summary>
    ''' Date-only on output, so any time part is lost; check algus_kpvSpecified before using the
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)> _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set(ByVal value As Date)
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)> _
    Public Property lopp_kpv() As Date
        Get
            ' Returns the Date default value when lopp_kpv was absent from the input.
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged after the change, with the caller's literal property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record with text members, two optional dates and four reference values, three of which are
''' serialized as xs:integer text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_sidevahend
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private liikField As String

    Private liik_tekstinaField As String

    Private sisuField As String

    ''' <summary>
    ''' The default Date value stays here until a date is assigned or read; whether it is written
    ''' depends only on algus_kpvSpecified.
    ''' </summary>
    Private algus_kpvField As Date

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    ''' <summary>
    ''' Controls whether lopp_kpv is written, and is set to True on reading when the element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' kaardi_piirkond, kaardi_nr and kande_nr are declared as xs:integer, whereas kaardi_tyyp has
    ''' no DataType and is written as plain text.
    ''' </summary>
    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property liik() As String
        Get
            Return Me.liikField
        End Get
        Set(ByVal value As String)
            Me.liikField = value
            Me.RaisePropertyChanged("liik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
    Public Property liik_tekstina() As String
        Get
            Return Me.liik_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.liik_tekstinaField = value
            Me.RaisePropertyChanged("liik_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set(ByVal value As String)
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property

    ''' <summary>
    ''' Here the dates follow the text members at Order 4 and 5, but the two classes below put them
    ''' last at 6 and 7, so element sequences differ between these otherwise similar classes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)> _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set(ByVal value As Date)
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)> _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    ''' <summary>
    ''' From Order 6 on come the reference values, which the two classes below place directly after
    ''' kirje_id instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)> _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)> _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    ''' <summary>
    ''' Order:=9 ends this class's sequence; kande_nr is xs:integer text like kaardi_piirkond and
    ''' kaardi_nr.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)> _
    Public Property kande_nr() As String
        Get
            Return Me.kande_nrField
        End Get
        Set(ByVal value As String)
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is this record; the name string must match the property that changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same members, types and element order as detailandmed_v6_tegevusala_kaardil below, but
''' is a separate class, so a change to one is not carried over to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_eesmark_kaardil
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private sisuField As String

    ''' <summary>
    ''' Optional date, written only while algus_kpvFieldSpecified is True.
    ''' </summary>
    Private algus_kpvField As Date

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' A caller must set this flag to True after assigning algus_kpv, or the date is
            ' dropped on output.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    ''' <summary>
    ''' Paired with lopp_kpv; it defaults to False, so a new instance writes no end date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Private lopp_kpvFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    ''' <summary>
    ''' Orders 1 to 4 hold the reference values directly after kirje_id, ahead of the text in sisu.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)> _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)> _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)> _
    Public Property kande_nr() As String
        Get
            Return Me.kande_nrField
        End Get
        Set(ByVal value As String)
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property

    ''' <summary>
    ''' Plain text element; when it is Nothing, it is omitted rather than written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set(ByVal value As String)
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property

    ''' <summary>
    ''' Date-only serialization, so any time of day is dropped; the element appears only when
    ''' algus_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)> _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set(ByVal value As Date)
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)> _
    Public Property lopp_kpv() As Date
        Get
            ' Holds the Date default value when the element was missing; check lopp_kpvSpecified
            ' first.
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifies after the field has been updated, so handlers read the new value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same member layout as detailandmed_v6_eesmark_kaardil above; any change to the element sequence
''' must be made in each class separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")> _
Public Class detailandmed_v6_tegevusala_kaardil
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private sisuField As String

    ''' <summary>
    ''' Optional date whose presence in the XML is tracked by algus_kpvFieldSpecified, not by its
    ''' own value.
    ''' </summary>
    Private algus_kpvField As Date

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Not set by assigning algus_kpv, so both must be set for the date to be written.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML while the serializer still reads it to decide
    ''' whether lopp_kpv is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' kirje_id is xs:integer text with no length limit here, and is written first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)> _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)> _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)> _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)> _
    Public Property kande_nr() As String
        Get
            Return Me.kande_nrField
        End Get
        Set(ByVal value As String)
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set(ByVal value As String)
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property

    ''' <summary>
    ''' Order 6 and 7 place both dates at the end of this record's element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)> _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set(ByVal value As Date)
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property

    ''' <summary>
    ''' Written as a date only, and only while lopp_kpvSpecified is True; an earlier end than start
    ''' is not rejected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)> _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged after each setter stores its value, including when the new value
    ''' equals the old one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
