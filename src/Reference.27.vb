' Defines two XmlSerializer data classes. The first is a dated entry record. The second is a large
' general-data record that holds arrays of that record and of many other record types. Each
' property wraps a private field: its setter stores the value and then calls RaisePropertyChanged,
' so listeners hear of every change, including each property the serializer assigns while reading
' a document. Optional value-type elements have a companion Boolean Specified property. The
' serializer checks that flag when writing and sets it when reading, so a value and its flag must
' be set together. The Order values fix element sequence in the XML.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Holds one dated entry: five text fields that identify it, then three optional dates. Elements
''' are written in Order 0 to 7. Because every serialized member carries an Order, any new element
''' must get one as well, or the serializer rejects the type. Each date has its own Specified flag.
''' A string that is Nothing is simply left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class detailandmed_x6v3_mkrreg_kuupaev
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as text rather than a numeric type, so a value of any digit count survives a round trip
    ''' without overflow.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' Like kirje_idField, this holds integer text and is written at the next Order position.
    ''' </summary>
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    ''' <summary>
    ''' Last of the identifying text fields; the Date fields that follow need Specified flags, while
    ''' these strings do not.
    ''' </summary>
    Private kande_nrField As String
    
    ''' <summary>
    ''' Holds Date.MinValue when the element is absent, so read it only when sisuFieldSpecified is
    ''' True.
    ''' </summary>
    Private sisuField As Date
    
    ''' <summary>
    ''' Starts False, so a new instance writes no sisu element until the flag is set.
    ''' </summary>
    Private sisuFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same value-and-flag pairing as sisuField, at Order 6.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same pairing again, at Order 7, the last element of the record.
    ''' </summary>
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType integer maps this String to xs:integer in the schema; the text is stored and
    ''' written as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            ' Raised after the store, so a handler that reads kirje_id sees the new value.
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
    ''' With no DataType, this is written as an ordinary string element.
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
    ''' DataType date writes only the calendar day. Any time of day set here is dropped on output,
    ''' and a value read back comes in at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property sisu() As Date
        Get
            Return Me.sisuField
        End Get
        Set
            ' Setting the date does not touch sisuSpecified. Set that flag to True as well, or the
            ' value is left out when serializing.
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. The serializer pairs it with sisu by the Specified
    ''' name suffix, and after reading it is True only if the element was present.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' A new start date is stored and announced, but it stays unwritten until
            ' algus_kpvSpecified is True.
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
    ''' Optional end date at Order 7; nothing here compares it with algus_kpv.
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
    ''' Shared by every setter in the class. With no subscribers, RaiseEvent does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by each setter with a literal property name. It fires even when the new value equals
    ''' the old one. Nothing checks the name string, so it must be kept in step if a property is
    ''' renamed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' General data for one registry record. It holds scalar identifiers and codes, optional dates and
''' flags, one nested object each for sundlopetamine and valismaa_ariyhing, and many arrays of
''' detail records, one of which holds detailandmed_x6v3_mkrreg_kuupaev. Elements are written in
''' Order 0 to 53. The XmlIgnore Specified flags carry no Order. An array property that is Nothing
''' is left out of the XML, wrapper and all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class detailandmed_x6v3_yldandmed
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer text, like the identifiers in detailandmed_x6v3_mkrreg_kuupaev.
    ''' </summary>
    Private ettevotteregistri_nrField As String
    
    Private esmaregistreerimise_kpvField As Date
    
    ''' <summary>
    ''' Pairs with esmaregistreerimise_kpvField. False means the date element is absent and the Date
    ''' holds its default.
    ''' </summary>
    Private esmaregistreerimise_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional date gated by kustutamise_kpvFieldSpecified.
    ''' </summary>
    Private kustutamise_kpvField As Date
    
    Private kustutamise_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain text; staatus_tekstinaField next to it is a separate element with no link enforced
    ''' between the two.
    ''' </summary>
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    ''' <summary>
    ''' Third text field after piirkondField, written at Order 7.
    ''' </summary>
    Private piirkond_tekstina_pikkField As String
    
    Private tegutsebField As String
    
    Private tegutseb_tekstinaField As String
    
    ''' <summary>
    ''' Array fields stay Nothing until set. On read, an absent wrapper element leaves Nothing, and
    ''' an empty wrapper gives a zero-length array.
    ''' </summary>
    Private mkr_reg_kpvField() As detailandmed_x6v3_mkrreg_kuupaev
    
    Private raamatupidamiskohustusedField() As detailandmed_x6v3_raamatupidamiskohustus
    
    Private ettevotja_tegevuse_aegField() As detailandmed_x6v3_teg_aeg
    
    ''' <summary>
    ''' A plain Boolean cannot express absence, so evks_registreeritudFieldSpecified tells a written
    ''' False apart from a missing element.
    ''' </summary>
    Private evks_registreeritudField As Boolean
    
    Private evks_registreeritudFieldSpecified As Boolean
    
    Private evks_registreeritud_kande_kpvField As Date
    
    Private evks_registreeritud_kande_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Text form of the element, while oiguslik_vorm_nrField holds integer text at the next Order.
    ''' </summary>
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_nrField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    ''' <summary>
    ''' A single nested object rather than an array; Nothing leaves the element out.
    ''' </summary>
    Private sundlopetamineField As detailandmed_x6v3_sundlopetamine
    
    Private staatusedField() As detailandmed_x6v3_staatus
    
    ''' <summary>
    ''' Another single nested object, at Order 22 between two arrays.
    ''' </summary>
    Private valismaa_ariyhingField As detailandmed_x6v3_valismaa_ariyhing
    
    Private arinimedField() As detailandmed_x6v3_arinimi
    
    ''' <summary>
    ''' Uses the same entry type as arinimedField but is written under its own wrapper element.
    ''' </summary>
    Private taiendavad_nimedField() As detailandmed_x6v3_arinimi
    
    ''' <summary>
    ''' Four address arrays share detailandmed_x6v3_aadress and differ only in wrapper name and
    ''' position.
    ''' </summary>
    Private aadressidField() As detailandmed_x6v3_aadress
    
    Private juhatuse_asukoha_aadressidField() As detailandmed_x6v3_aadress
    
    Private kontaktisiku_aadressidField() As detailandmed_x6v3_aadress
    
    Private ky_asukoha_aadressidField() As detailandmed_x6v3_aadress
    
    ''' <summary>
    ''' Holds detailandmed_x6v3_ky_kinnaadress entries, not the address type used by the four arrays
    ''' above.
    ''' </summary>
    Private ky_kinnistu_aadressidField() As detailandmed_x6v3_ky_kinnaadress
    
    Private kinnisasjadField() As detailandmed_x6v3_kinnisasi
    
    Private oiguslikud_vormidField() As detailandmed_x6v3_oiguslik_vorm
    
    Private oigusliku_vormi_alaliigidField() As detailandmed_x6v3_oigusliku_vormi_alaliik
    
    ''' <summary>
    ''' Array field whose entries are detailandmed_x6v3_kapital; written at Order 33.
    ''' </summary>
    Private kapitalidField() As detailandmed_x6v3_kapital
    
    Private nimivaartuseta_aktsiadField() As detailandmed_x6v3_nimivaartusetaaktsia
    
    Private oigusjargsusedField() As detailandmed_x6v3_oigusjargsus
    
    Private seisundi_muutusedField() As detailandmed_x6v3_seisundi_muutus
    
    ''' <summary>
    ''' Array field written at Order 37, between seisundi_muutusedField and pohikirjadField.
    ''' </summary>
    Private majandusaastadField() As detailandmed_x6v3_majandusaasta
    
    Private pohikirjadField() As detailandmed_x6v3_pohikiri
    
    Private kompromissi_tahtajadField() As detailandmed_x6v3_kompromissi_tahtaeg
    
    Private asutamise_ajadField() As detailandmed_x6v3_asutamise_aeg
    
    Private tegutsemise_tahtajadField() As detailandmed_x6v3_tegutsemise_tahtaeg
    
    Private esmanimetamise_ajadField() As detailandmed_x6v3_esmanimetamise_aeg
    
    Private valislepingudField() As detailandmed_x6v3_valisleping
    
    Private markused_kaardilField() As detailandmed_x6v3_markus_kaardil
    
    Private tegevusalad_kaardilField() As detailandmed_x6v3_tegevusala_kaardil
    
    Private eesmargid_kaardilField() As detailandmed_x6v3_eesmark_kaardil
    
    Private sidevahendidField() As detailandmed_x6v3_sidevahend
    
    Private teatatud_tegevusaladField() As detailandmed_x6v3_teatatud_tegevusala
    
    Private info_majandusaasta_aruannetestField() As detailandmed_x6v3_aruande_info
    
    ''' <summary>
    ''' A Nullable with IsNullable on the element and no Specified flag. Nothing is written as an
    ''' element marked xsi:nil and is never omitted.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A Nullable that is also gated by a Specified flag, so it has three written states: omitted,
    ''' nil, or a value.
    ''' </summary>
    Private on_raamatupidamiskohustuslaneField As System.Nullable(Of Boolean)
    
    Private on_raamatupidamiskohustuslaneFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain Boolean again, so its Specified flag is the only way to leave it out.
    ''' </summary>
    Private esitab_kasusaajadField As Boolean
    
    Private esitab_kasusaajadFieldSpecified As Boolean
    
    ''' <summary>
    ''' The last array field; its entries use a different item name from all the others.
    ''' </summary>
    Private mps_koodidField() As detailandmed_x6v3_mps_kood
    
    ''' <summary>
    ''' Order 0, the first element of the record, written as integer text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ettevotteregistri_nr() As String
        Get
            Return Me.ettevotteregistri_nrField
        End Get
        Set
            Me.ettevotteregistri_nrField = value
            Me.RaisePropertyChanged("ettevotteregistri_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' A date-only element at Order 1. The time of day is lost on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esmaregistreerimise_kpv() As Date
        Get
            Return Me.esmaregistreerimise_kpvField
        End Get
        Set
            Me.esmaregistreerimise_kpvField = value
            ' As in every setter here, the matching Specified flag is left unchanged, so a caller
            ' that assigns a date must also set esmaregistreerimise_kpvSpecified.
            Me.RaisePropertyChanged("esmaregistreerimise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esmaregistreerimise_kpvSpecified() As Boolean
        Get
            Return Me.esmaregistreerimise_kpvFieldSpecified
        End Get
        Set
            Me.esmaregistreerimise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("esmaregistreerimise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' An optional date at Order 2, gated by kustutamise_kpvSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property kustutamise_kpv() As Date
        Get
            Return Me.kustutamise_kpvField
        End Get
        Set
            Me.kustutamise_kpvField = value
            Me.RaisePropertyChanged("kustutamise_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kustutamise_kpvSpecified() As Boolean
        Get
            Return Me.kustutamise_kpvFieldSpecified
        End Get
        Set
            Me.kustutamise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("kustutamise_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text with no DataType; staatus_tekstina follows it at Order 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property staatus_tekstina() As String
        Get
            Return Me.staatus_tekstinaField
        End Get
        Set
            Me.staatus_tekstinaField = value
            Me.RaisePropertyChanged("staatus_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer text at Order 5, followed by two plain text fields at Orders 6 and 7.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property piirkond() As String
        Get
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property piirkond_tekstina() As String
        Get
            Return Me.piirkond_tekstinaField
        End Get
        Set
            Me.piirkond_tekstinaField = value
            Me.RaisePropertyChanged("piirkond_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property piirkond_tekstina_pikk() As String
        Get
            Return Me.piirkond_tekstina_pikkField
        End Get
        Set
            Me.piirkond_tekstina_pikkField = value
            Me.RaisePropertyChanged("piirkond_tekstina_pikk")
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string element at Order 8; no DataType restricts its content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property tegutseb() As String
        Get
            Return Me.tegutsebField
        End Get
        Set
            Me.tegutsebField = value
            Me.RaisePropertyChanged("tegutseb")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property tegutseb_tekstina() As String
        Get
            Return Me.tegutseb_tekstinaField
        End Get
        Set
            Me.tegutseb_tekstinaField = value
            Me.RaisePropertyChanged("tegutseb_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a wrapper element named after the property, with one item child per entry.
    ''' Because the items have IsNullable false, no entry is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property mkr_reg_kpv() As detailandmed_x6v3_mkrreg_kuupaev()
        Get
            Return Me.mkr_reg_kpvField
        End Get
        Set
            ' The array is held by reference. Changing one of its elements raises nothing here;
            ' only assigning a new array does.
            Me.mkr_reg_kpvField = value
            Me.RaisePropertyChanged("mkr_reg_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property raamatupidamiskohustused() As detailandmed_x6v3_raamatupidamiskohustus()
        Get
            Return Me.raamatupidamiskohustusedField
        End Get
        Set
            Me.raamatupidamiskohustusedField = value
            Me.RaisePropertyChanged("raamatupidamiskohustused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=12),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotja_tegevuse_aeg() As detailandmed_x6v3_teg_aeg()
        Get
            Return Me.ettevotja_tegevuse_aegField
        End Get
        Set
            Me.ettevotja_tegevuse_aegField = value
            Me.RaisePropertyChanged("ettevotja_tegevuse_aeg")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean element, written only when evks_registreeritudSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property evks_registreeritud() As Boolean
        Get
            Return Me.evks_registreeritudField
        End Get
        Set
            Me.evks_registreeritudField = value
            Me.RaisePropertyChanged("evks_registreeritud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property evks_registreeritudSpecified() As Boolean
        Get
            Return Me.evks_registreeritudFieldSpecified
        End Get
        Set
            Me.evks_registreeritudFieldSpecified = value
            Me.RaisePropertyChanged("evks_registreeritudSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A date-only element. Its flag is independent of evks_registreeritudSpecified, so either
    ''' element can appear without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property evks_registreeritud_kande_kpv() As Date
        Get
            Return Me.evks_registreeritud_kande_kpvField
        End Get
        Set
            Me.evks_registreeritud_kande_kpvField = value
            Me.RaisePropertyChanged("evks_registreeritud_kande_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property evks_registreeritud_kande_kpvSpecified() As Boolean
        Get
            Return Me.evks_registreeritud_kande_kpvFieldSpecified
        End Get
        Set
            Me.evks_registreeritud_kande_kpvFieldSpecified = value
            Me.RaisePropertyChanged("evks_registreeritud_kande_kpvSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer text at Order 16, between oiguslik_vorm and its text form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=16)>  _
    Public Property oiguslik_vorm_nr() As String
        Get
            Return Me.oiguslik_vorm_nrField
        End Get
        Set
            Me.oiguslik_vorm_nrField = value
            Me.RaisePropertyChanged("oiguslik_vorm_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain text at Order 18; its text companion follows at Order 19.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property oigusliku_vormi_alaliik() As String
        Get
            Return Me.oigusliku_vormi_alaliikField
        End Get
        Set
            Me.oigusliku_vormi_alaliikField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property oigusliku_vormi_alaliik_tekstina() As String
        Get
            Return Me.oigusliku_vormi_alaliik_tekstinaField
        End Get
        Set
            Me.oigusliku_vormi_alaliik_tekstinaField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' A single nested element at Order 20; assigning Nothing removes it from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property sundlopetamine() As detailandmed_x6v3_sundlopetamine
        Get
            Return Me.sundlopetamineField
        End Get
        Set
            Me.sundlopetamineField = value
            Me.RaisePropertyChanged("sundlopetamine")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 21, placed between two single nested elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=21),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property staatused() As detailandmed_x6v3_staatus()
        Get
            Return Me.staatusedField
        End Get
        Set
            Me.staatusedField = value
            Me.RaisePropertyChanged("staatused")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as one element of the nested type, not wrapped in an item element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property valismaa_ariyhing() As detailandmed_x6v3_valismaa_ariyhing
        Get
            Return Me.valismaa_ariyhingField
        End Get
        Set
            Me.valismaa_ariyhingField = value
            Me.RaisePropertyChanged("valismaa_ariyhing")
        End Set
    End Property
    
    ''' <summary>
    ''' Entry elements use the fixed name item, not the type name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=23),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property arinimed() As detailandmed_x6v3_arinimi()
        Get
            Return Me.arinimedField
        End Get
        Set
            Me.arinimedField = value
            Me.RaisePropertyChanged("arinimed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=24),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property taiendavad_nimed() As detailandmed_x6v3_arinimi()
        Get
            Return Me.taiendavad_nimedField
        End Get
        Set
            Me.taiendavad_nimedField = value
            Me.RaisePropertyChanged("taiendavad_nimed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=25),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property aadressid() As detailandmed_x6v3_aadress()
        Get
            Return Me.aadressidField
        End Get
        Set
            Me.aadressidField = value
            Me.RaisePropertyChanged("aadressid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=26),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property juhatuse_asukoha_aadressid() As detailandmed_x6v3_aadress()
        Get
            Return Me.juhatuse_asukoha_aadressidField
        End Get
        Set
            Me.juhatuse_asukoha_aadressidField = value
            Me.RaisePropertyChanged("juhatuse_asukoha_aadressid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=27),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kontaktisiku_aadressid() As detailandmed_x6v3_aadress()
        Get
            Return Me.kontaktisiku_aadressidField
        End Get
        Set
            Me.kontaktisiku_aadressidField = value
            Me.RaisePropertyChanged("kontaktisiku_aadressid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=28),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ky_asukoha_aadressid() As detailandmed_x6v3_aadress()
        Get
            Return Me.ky_asukoha_aadressidField
        End Get
        Set
            Me.ky_asukoha_aadressidField = value
            Me.RaisePropertyChanged("ky_asukoha_aadressid")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds detailandmed_x6v3_ky_kinnaadress entries, not the address type of the four arrays
    ''' before it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=29),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ky_kinnistu_aadressid() As detailandmed_x6v3_ky_kinnaadress()
        Get
            Return Me.ky_kinnistu_aadressidField
        End Get
        Set
            Me.ky_kinnistu_aadressidField = value
            Me.RaisePropertyChanged("ky_kinnistu_aadressid")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 30, after all the address arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=30),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kinnisasjad() As detailandmed_x6v3_kinnisasi()
        Get
            Return Me.kinnisasjadField
        End Get
        Set
            Me.kinnisasjadField = value
            Me.RaisePropertyChanged("kinnisasjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=31),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oiguslikud_vormid() As detailandmed_x6v3_oiguslik_vorm()
        Get
            Return Me.oiguslikud_vormidField
        End Get
        Set
            Me.oiguslikud_vormidField = value
            Me.RaisePropertyChanged("oiguslikud_vormid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=32),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusliku_vormi_alaliigid() As detailandmed_x6v3_oigusliku_vormi_alaliik()
        Get
            Return Me.oigusliku_vormi_alaliigidField
        End Get
        Set
            Me.oigusliku_vormi_alaliigidField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliigid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=33),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kapitalid() As detailandmed_x6v3_kapital()
        Get
            Return Me.kapitalidField
        End Get
        Set
            Me.kapitalidField = value
            Me.RaisePropertyChanged("kapitalid")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 34; entries are detailandmed_x6v3_nimivaartusetaaktsia.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=34),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property nimivaartuseta_aktsiad() As detailandmed_x6v3_nimivaartusetaaktsia()
        Get
            Return Me.nimivaartuseta_aktsiadField
        End Get
        Set
            Me.nimivaartuseta_aktsiadField = value
            Me.RaisePropertyChanged("nimivaartuseta_aktsiad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=35),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusjargsused() As detailandmed_x6v3_oigusjargsus()
        Get
            Return Me.oigusjargsusedField
        End Get
        Set
            Me.oigusjargsusedField = value
            Me.RaisePropertyChanged("oigusjargsused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=36),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property seisundi_muutused() As detailandmed_x6v3_seisundi_muutus()
        Get
            Return Me.seisundi_muutusedField
        End Get
        Set
            Me.seisundi_muutusedField = value
            Me.RaisePropertyChanged("seisundi_muutused")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 37. Replacing the whole array raises one notification for the property,
    ''' whatever the length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=37),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property majandusaastad() As detailandmed_x6v3_majandusaasta()
        Get
            Return Me.majandusaastadField
        End Get
        Set
            Me.majandusaastadField = value
            Me.RaisePropertyChanged("majandusaastad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=38),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pohikirjad() As detailandmed_x6v3_pohikiri()
        Get
            Return Me.pohikirjadField
        End Get
        Set
            Me.pohikirjadField = value
            Me.RaisePropertyChanged("pohikirjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=39),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kompromissi_tahtajad() As detailandmed_x6v3_kompromissi_tahtaeg()
        Get
            Return Me.kompromissi_tahtajadField
        End Get
        Set
            Me.kompromissi_tahtajadField = value
            Me.RaisePropertyChanged("kompromissi_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=40),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property asutamise_ajad() As detailandmed_x6v3_asutamise_aeg()
        Get
            Return Me.asutamise_ajadField
        End Get
        Set
            Me.asutamise_ajadField = value
            Me.RaisePropertyChanged("asutamise_ajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=41),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegutsemise_tahtajad() As detailandmed_x6v3_tegutsemise_tahtaeg()
        Get
            Return Me.tegutsemise_tahtajadField
        End Get
        Set
            Me.tegutsemise_tahtajadField = value
            Me.RaisePropertyChanged("tegutsemise_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=42),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esmanimetamise_ajad() As detailandmed_x6v3_esmanimetamise_aeg()
        Get
            Return Me.esmanimetamise_ajadField
        End Get
        Set
            Me.esmanimetamise_ajadField = value
            Me.RaisePropertyChanged("esmanimetamise_ajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=43),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property valislepingud() As detailandmed_x6v3_valisleping()
        Get
            Return Me.valislepingudField
        End Get
        Set
            Me.valislepingudField = value
            Me.RaisePropertyChanged("valislepingud")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 44; entries use the wrapper-and-item layout shared by most arrays here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=44),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property markused_kaardil() As detailandmed_x6v3_markus_kaardil()
        Get
            Return Me.markused_kaardilField
        End Get
        Set
            Me.markused_kaardilField = value
            Me.RaisePropertyChanged("markused_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=45),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegevusalad_kaardil() As detailandmed_x6v3_tegevusala_kaardil()
        Get
            Return Me.tegevusalad_kaardilField
        End Get
        Set
            Me.tegevusalad_kaardilField = value
            Me.RaisePropertyChanged("tegevusalad_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=46),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property eesmargid_kaardil() As detailandmed_x6v3_eesmark_kaardil()
        Get
            Return Me.eesmargid_kaardilField
        End Get
        Set
            Me.eesmargid_kaardilField = value
            Me.RaisePropertyChanged("eesmargid_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=47),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property sidevahendid() As detailandmed_x6v3_sidevahend()
        Get
            Return Me.sidevahendidField
        End Get
        Set
            Me.sidevahendidField = value
            Me.RaisePropertyChanged("sidevahendid")
        End Set
    End Property
    
    ''' <summary>
    ''' An array at Order 48, one of the last before the nullable flags.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=48),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property teatatud_tegevusalad() As detailandmed_x6v3_teatatud_tegevusala()
        Get
            Return Me.teatatud_tegevusaladField
        End Get
        Set
            Me.teatatud_tegevusaladField = value
            Me.RaisePropertyChanged("teatatud_tegevusalad")
        End Set
    End Property
    
    ''' <summary>
    ''' The last array with item-named entries, at Order 49, just before the nullable flags.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=49),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property info_majandusaasta_aruannetest() As detailandmed_x6v3_aruande_info()
        Get
            Return Me.info_majandusaasta_aruannetestField
        End Get
        Set
            Me.info_majandusaasta_aruannetestField = value
            Me.RaisePropertyChanged("info_majandusaasta_aruannetest")
        End Set
    End Property
    
    ''' <summary>
    ''' When the value is Nothing, the serializer writes an empty element with xsi:nil set to true.
    ''' On read, that marker yields Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
    Public Property asutatud_sissemakset_tegemata() As System.Nullable(Of Boolean)
        Get
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nullable with a Specified flag. With the flag False, the element is skipped whatever the
    ''' value. With it True, Nothing becomes a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=51)>  _
    Public Property on_raamatupidamiskohustuslane() As System.Nullable(Of Boolean)
        Get
            Return Me.on_raamatupidamiskohustuslaneField
        End Get
        Set
            Me.on_raamatupidamiskohustuslaneField = value
            Me.RaisePropertyChanged("on_raamatupidamiskohustuslane")
        End Set
    End Property
    
    ''' <summary>
    ''' The only Specified flag in this class whose partner is Nullable rather than a plain value
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property on_raamatupidamiskohustuslaneSpecified() As Boolean
        Get
            Return Me.on_raamatupidamiskohustuslaneFieldSpecified
        End Get
        Set
            Me.on_raamatupidamiskohustuslaneFieldSpecified = value
            Me.RaisePropertyChanged("on_raamatupidamiskohustuslaneSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean element at Order 52, gated by esitab_kasusaajadSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=52)>  _
    Public Property esitab_kasusaajad() As Boolean
        Get
            Return Me.esitab_kasusaajadField
        End Get
        Set
            Me.esitab_kasusaajadField = value
            Me.RaisePropertyChanged("esitab_kasusaajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property esitab_kasusaajadSpecified() As Boolean
        Get
            Return Me.esitab_kasusaajadFieldSpecified
        End Get
        Set
            Me.esitab_kasusaajadFieldSpecified = value
            Me.RaisePropertyChanged("esitab_kasusaajadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike every other array in the class, its entries are named mps_kood instead of item.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=53),  _
     System.Xml.Serialization.XmlArrayItemAttribute("mps_kood", IsNullable:=false)>  _
    Public Property mps_koodid() As detailandmed_x6v3_mps_kood()
        Get
            Return Me.mps_koodidField
        End Get
        Set
            ' Assigning Nothing here drops the mps_koodid wrapper from the next serialized output.
            Me.mps_koodidField = value
            Me.RaisePropertyChanged("mps_koodid")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here receive the property name passed by each setter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise the event for its own properties. Events also fire
    ''' during deserialization as the serializer assigns each property, though a freshly created
    ''' instance has no handlers attached yet.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
