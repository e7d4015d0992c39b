' Holds one registry record as a tree of XML-serializable objects. detailandmed_v6_ettevotja
' carries identifiers, a name and several item lists, and embeds one detailandmed_v6_yldandmed
' through its yldandmed property, which carries dates, codes with text forms, flags and more item
' lists. XmlSerializer reads and writes each public property as a child element in the sequence
' fixed by its Order value, and uses the paired ...Specified properties to decide whether a
' value-type element is present. Every setter stores into its private backing field and then
' raises PropertyChanged with the property's own name. Option Strict On forbids implicit narrowing
' conversions throughout.
Option Compare Text
Option Strict On
Option Explicit On



''' <summary>
''' General-data part of a record. The XmlType namespace must match the namespace of the incoming
''' elements, or XmlSerializer will not map them onto these properties and leaves every property at
''' its default. DebuggerStepThrough makes the debugger pass over these accessors when stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_yldandmed
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the raw values. In the shown code they are written only through the
    ''' property setters, so assigning one directly would change the value without any
    ''' PropertyChanged notification.
    ''' </summary>
    Private ettevotteregistri_nrField As String
    
    Private esmaregistreerimise_kpvField As Date
    
    ''' <summary>
    ''' Partner flag for esmaregistreerimise_kpvField. A Date can never be Nothing, so only this
    ''' flag records whether the element exists: XmlSerializer sets it to True when it reads the
    ''' element, and writes the element only when it is True.
    ''' </summary>
    Private esmaregistreerimise_kpvFieldSpecified As Boolean
    
    Private kustutamise_kpvField As Date
    
    Private kustutamise_kpvFieldSpecified As Boolean
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    Private piirkond_tekstina_pikkField As String
    
    Private tegutsebField As String
    
    Private tegutseb_tekstinaField As String
    
    ''' <summary>
    ''' Array fields stay Nothing until they are assigned or their wrapper element is read. A
    ''' missing wrapper leaves the field Nothing, while an empty wrapper gives an array of length
    ''' zero, so code walking these lists must handle both.
    ''' </summary>
    Private mkr_reg_kpvField() As detailandmed_v6_mkrreg_kuupaev
    
    Private raamatupidamiskohustusedField() As detailandmed_v6_raamatupidamiskohustus
    
    Private ettevotja_tegevuse_aegField() As detailandmed_v6_teg_aeg
    
    Private evks_registreeritudField As Boolean
    
    Private evks_registreeritudFieldSpecified As Boolean
    
    Private evks_registreeritud_kande_kpvField As Date
    
    Private evks_registreeritud_kande_kpvFieldSpecified As Boolean
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_nrField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    Private oigusliku_vormi_alaliikField As String
    
    Private oigusliku_vormi_alaliik_tekstinaField As String
    
    Private sundlopetamineField As detailandmed_v6_sundlopetamine
    
    Private staatusedField() As detailandmed_v6_staatus
    
    Private valismaa_ariyhingField As detailandmed_v6_valismaa_ariyhing
    
    Private arinimedField() As detailandmed_v6_arinimi
    
    Private taiendavad_nimedField() As detailandmed_v6_arinimi
    
    Private aadressidField() As detailandmed_v6_aadress
    
    Private juhatuse_asukoha_aadressidField() As detailandmed_v6_aadress
    
    Private kontaktisiku_aadressidField() As detailandmed_v6_aadress
    
    Private ky_asukoha_aadressidField() As detailandmed_v6_aadress
    
    Private kinnisasjadField() As detailandmed_v6_kinnisasi
    
    Private oiguslikud_vormidField() As detailandmed_v6_oiguslik_vorm
    
    Private oigusliku_vormi_alaliigidField() As detailandmed_v6_oigusliku_vormi_alaliik
    
    Private kapitalidField() As detailandmed_v6_kapital
    
    Private nimivaartuseta_aktsiadField() As detailandmed_v6_nimivaartusetaaktsia
    
    Private oigusjargsusedField() As detailandmed_v6_oigusjargsus
    
    Private seisundi_muutusedField() As detailandmed_v6_seisundi_muutus
    
    Private majandusaastadField() As detailandmed_v6_majandusaasta
    
    Private pohikirjadField() As detailandmed_v6_pohikiri
    
    Private kompromissi_tahtajadField() As detailandmed_v6_kompromissi_tahtaeg
    
    Private asutamise_ajadField() As detailandmed_v6_asutamise_aeg
    
    Private tegutsemise_tahtajadField() As detailandmed_v6_tegutsemise_tahtaeg
    
    Private esmanimetamise_ajadField() As detailandmed_v6_esmanimetamise_aeg
    
    Private valislepingudField() As detailandmed_v6_valisleping
    
    Private markused_kaardilField() As detailandmed_v6_markus_kaardil
    
    Private tegevusalad_kaardilField() As detailandmed_v6_tegevusala_kaardil
    
    Private eesmargid_kaardilField() As detailandmed_v6_eesmark_kaardil
    
    Private sidevahendidField() As detailandmed_v6_sidevahend
    
    Private teatatud_tegevusaladField() As detailandmed_v6_teatatud_tegevusala
    
    Private info_majandusaasta_aruannetestField() As detailandmed_v6_aruande_info
    
    ''' <summary>
    ''' Nullable Boolean without a Specified partner. Because its element is marked IsNullable, a
    ''' Nothing value is written as an element carrying xsi:nil instead of being dropped, so this
    ''' element is always present in the output.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Nullable Boolean that also has a Specified flag. With the flag False the element is left out
    ''' entirely; with it True, either the value is written or, when the value is Nothing, an
    ''' element carrying xsi:nil is written.
    ''' </summary>
    Private on_raamatupidamiskohustuslaneField As System.Nullable(Of Boolean)
    
    Private on_raamatupidamiskohustuslaneFieldSpecified As Boolean
    
    Private esitab_kasusaajadField As Boolean
    
    Private esitab_kasusaajadFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as a String although the schema type is xs:integer, so values larger than any
    ''' fixed-size integer type and leading zeros can be kept as text. The setter performs no
    ''' numeric check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ettevotteregistri_nr() As String
        Get
            Return Me.ettevotteregistri_nrField
        End Get
        Set
            Me.ettevotteregistri_nrField = value
            ' Each setter assigns before it raises, so a handler that reads the property back
            ' already sees the new value. The event also fires when the same value is assigned
            ' again.
            Me.RaisePropertyChanged("ettevotteregistri_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes XmlSerializer write only the calendar date part, so any time of day is
    ''' dropped and a value that is read back has midnight as its time. The element is written only
    ''' when esmaregistreerimise_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esmaregistreerimise_kpv() As Date
        Get
            Return Me.esmaregistreerimise_kpvField
        End Get
        Set
            Me.esmaregistreerimise_kpvField = value
            Me.RaisePropertyChanged("esmaregistreerimise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
    ''' esmaregistreerimise_kpv by the name plus the suffix Specified, so renaming either property
    ''' breaks the pairing silently.
    ''' </summary>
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
    ''' Example: assigning a date here without also setting kustutamise_kpvSpecified to True
    ''' produces XML with no kustutamise_kpv element. Deserializing a record that lacks the element
    ''' leaves this property at Date.MinValue and the flag False, so test the flag before trusting
    ''' the date.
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
    ''' String elements need no Specified flag. A Nothing value is left out when writing, and a
    ''' missing element leaves the property Nothing after reading.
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
    ''' Another xs:integer value kept as text. Its readable forms are the two properties that
    ''' follow, which the class stores independently and never derives from this code.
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
    ''' Only strings are held here. No conversion between tegutseb and its text form takes place in
    ''' this class.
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
    ''' XmlArray together with XmlArrayItem writes a wrapper element named after the property,
    ''' holding one child element called item for each array entry. IsNullable False means no item
    ''' element is written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=10),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property mkr_reg_kpv() As detailandmed_v6_mkrreg_kuupaev()
        Get
            Return Me.mkr_reg_kpvField
        End Get
        Set
            Me.mkr_reg_kpvField = value
            Me.RaisePropertyChanged("mkr_reg_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=11),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property raamatupidamiskohustused() As detailandmed_v6_raamatupidamiskohustus()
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
    Public Property ettevotja_tegevuse_aeg() As detailandmed_v6_teg_aeg()
        Get
            Return Me.ettevotja_tegevuse_aegField
        End Get
        Set
            Me.ettevotja_tegevuse_aegField = value
            Me.RaisePropertyChanged("ettevotja_tegevuse_aeg")
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean defaults to False, so without evks_registreeritudSpecified a stored False and a
    ''' missing element would look the same. Read the flag first, and set it to True when building
    ''' XML that must carry the value.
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
    ''' Date element paired with evks_registreeritud_kande_kpvSpecified under the same rules as the
    ''' other dates: it is omitted unless the flag is True, and its time part is dropped.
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
    ''' Numeric code kept as a String for the same reason as ettevotteregistri_nr. The class keeps
    ''' it alongside oiguslik_vorm and oiguslik_vorm_tekstina without checking that the three agree.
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
    ''' Single nested object rather than a list; a Nothing value leaves the element out. Only
    ''' replacing the reference raises PropertyChanged here, because this class attaches no handler
    ''' to the nested object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property sundlopetamine() As detailandmed_v6_sundlopetamine
        Get
            Return Me.sundlopetamineField
        End Get
        Set
            Me.sundlopetamineField = value
            Me.RaisePropertyChanged("sundlopetamine")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=21),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property staatused() As detailandmed_v6_staatus()
        Get
            Return Me.staatusedField
        End Get
        Set
            Me.staatusedField = value
            Me.RaisePropertyChanged("staatused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property valismaa_ariyhing() As detailandmed_v6_valismaa_ariyhing
        Get
            Return Me.valismaa_ariyhingField
        End Get
        Set
            Me.valismaa_ariyhingField = value
            Me.RaisePropertyChanged("valismaa_ariyhing")
        End Set
    End Property
    
    ''' <summary>
    ''' arinimed and taiendavad_nimed share the item type detailandmed_v6_arinimi. Only their
    ''' wrapper element names and Order positions tell them apart in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=23),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property arinimed() As detailandmed_v6_arinimi()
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
    Public Property taiendavad_nimed() As detailandmed_v6_arinimi()
        Get
            Return Me.taiendavad_nimedField
        End Get
        Set
            Me.taiendavad_nimedField = value
            Me.RaisePropertyChanged("taiendavad_nimed")
        End Set
    End Property
    
    ''' <summary>
    ''' This and the next three lists all hold detailandmed_v6_aadress items. They differ only by
    ''' wrapper element name and by Order, which runs from 25 to 28.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=25),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property aadressid() As detailandmed_v6_aadress()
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
    Public Property juhatuse_asukoha_aadressid() As detailandmed_v6_aadress()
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
    Public Property kontaktisiku_aadressid() As detailandmed_v6_aadress()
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
    Public Property ky_asukoha_aadressid() As detailandmed_v6_aadress()
        Get
            Return Me.ky_asukoha_aadressidField
        End Get
        Set
            Me.ky_asukoha_aadressidField = value
            Me.RaisePropertyChanged("ky_asukoha_aadressid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=29),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kinnisasjad() As detailandmed_v6_kinnisasi()
        Get
            Return Me.kinnisasjadField
        End Get
        Set
            Me.kinnisasjadField = value
            Me.RaisePropertyChanged("kinnisasjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=30),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oiguslikud_vormid() As detailandmed_v6_oiguslik_vorm()
        Get
            Return Me.oiguslikud_vormidField
        End Get
        Set
            Me.oiguslikud_vormidField = value
            Me.RaisePropertyChanged("oiguslikud_vormid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=31),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusliku_vormi_alaliigid() As detailandmed_v6_oigusliku_vormi_alaliik()
        Get
            Return Me.oigusliku_vormi_alaliigidField
        End Get
        Set
            Me.oigusliku_vormi_alaliigidField = value
            Me.RaisePropertyChanged("oigusliku_vormi_alaliigid")
        End Set
    End Property
    
    ''' <summary>
    ''' Item lists from here to info_majandusaasta_aruannetest follow the same wrapper-and-item
    ''' layout. Their Order values run without gaps, and XmlSerializer expects the elements in
    ''' exactly that sequence when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=32),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kapitalid() As detailandmed_v6_kapital()
        Get
            Return Me.kapitalidField
        End Get
        Set
            Me.kapitalidField = value
            Me.RaisePropertyChanged("kapitalid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=33),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property nimivaartuseta_aktsiad() As detailandmed_v6_nimivaartusetaaktsia()
        Get
            Return Me.nimivaartuseta_aktsiadField
        End Get
        Set
            Me.nimivaartuseta_aktsiadField = value
            Me.RaisePropertyChanged("nimivaartuseta_aktsiad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=34),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property oigusjargsused() As detailandmed_v6_oigusjargsus()
        Get
            Return Me.oigusjargsusedField
        End Get
        Set
            Me.oigusjargsusedField = value
            Me.RaisePropertyChanged("oigusjargsused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=35),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property seisundi_muutused() As detailandmed_v6_seisundi_muutus()
        Get
            Return Me.seisundi_muutusedField
        End Get
        Set
            Me.seisundi_muutusedField = value
            Me.RaisePropertyChanged("seisundi_muutused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=36),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property majandusaastad() As detailandmed_v6_majandusaasta()
        Get
            Return Me.majandusaastadField
        End Get
        Set
            Me.majandusaastadField = value
            Me.RaisePropertyChanged("majandusaastad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=37),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pohikirjad() As detailandmed_v6_pohikiri()
        Get
            Return Me.pohikirjadField
        End Get
        Set
            Me.pohikirjadField = value
            Me.RaisePropertyChanged("pohikirjad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=38),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kompromissi_tahtajad() As detailandmed_v6_kompromissi_tahtaeg()
        Get
            Return Me.kompromissi_tahtajadField
        End Get
        Set
            Me.kompromissi_tahtajadField = value
            Me.RaisePropertyChanged("kompromissi_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=39),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property asutamise_ajad() As detailandmed_v6_asutamise_aeg()
        Get
            Return Me.asutamise_ajadField
        End Get
        Set
            Me.asutamise_ajadField = value
            Me.RaisePropertyChanged("asutamise_ajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=40),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegutsemise_tahtajad() As detailandmed_v6_tegutsemise_tahtaeg()
        Get
            Return Me.tegutsemise_tahtajadField
        End Get
        Set
            Me.tegutsemise_tahtajadField = value
            Me.RaisePropertyChanged("tegutsemise_tahtajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=41),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esmanimetamise_ajad() As detailandmed_v6_esmanimetamise_aeg()
        Get
            Return Me.esmanimetamise_ajadField
        End Get
        Set
            Me.esmanimetamise_ajadField = value
            Me.RaisePropertyChanged("esmanimetamise_ajad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=42),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property valislepingud() As detailandmed_v6_valisleping()
        Get
            Return Me.valislepingudField
        End Get
        Set
            Me.valislepingudField = value
            Me.RaisePropertyChanged("valislepingud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=43),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property markused_kaardil() As detailandmed_v6_markus_kaardil()
        Get
            Return Me.markused_kaardilField
        End Get
        Set
            Me.markused_kaardilField = value
            Me.RaisePropertyChanged("markused_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=44),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property tegevusalad_kaardil() As detailandmed_v6_tegevusala_kaardil()
        Get
            Return Me.tegevusalad_kaardilField
        End Get
        Set
            Me.tegevusalad_kaardilField = value
            Me.RaisePropertyChanged("tegevusalad_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=45),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property eesmargid_kaardil() As detailandmed_v6_eesmark_kaardil()
        Get
            Return Me.eesmargid_kaardilField
        End Get
        Set
            Me.eesmargid_kaardilField = value
            Me.RaisePropertyChanged("eesmargid_kaardil")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=46),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property sidevahendid() As detailandmed_v6_sidevahend()
        Get
            Return Me.sidevahendidField
        End Get
        Set
            Me.sidevahendidField = value
            Me.RaisePropertyChanged("sidevahendid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=47),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property teatatud_tegevusalad() As detailandmed_v6_teatatud_tegevusala()
        Get
            Return Me.teatatud_tegevusaladField
        End Get
        Set
            Me.teatatud_tegevusaladField = value
            Me.RaisePropertyChanged("teatatud_tegevusalad")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=48),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property info_majandusaasta_aruannetest() As detailandmed_v6_aruande_info()
        Get
            Return Me.info_majandusaasta_aruannetestField
        End Get
        Set
            Me.info_majandusaasta_aruannetestField = value
            Me.RaisePropertyChanged("info_majandusaasta_aruannetest")
        End Set
    End Property
    
    ''' <summary>
    ''' Written with xsi:nil when Nothing. An element carrying xsi:nil is read back as Nothing,
    ''' while true or false text is read as the matching value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=49)>  _
    Public Property asutatud_sissemakset_tegemata() As System.Nullable(Of Boolean)
        Get
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=50)>  _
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
    ''' Only this Nullable property has a Specified partner. Setting the flag to False removes the
    ''' element completely, which differs from an element carrying xsi:nil.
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
    ''' Last element at Order 51. Once any member uses Order, XmlSerializer requires it on all
    ''' serialized members, so a property added here needs its own Order value, such as 52, or
    ''' building the serializer fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=51)>  _
    Public Property esitab_kasusaajad() As Boolean
        Get
            Return Me.esitab_kasusaajadField
        End Get
        Set
            Me.esitab_kasusaajadField = value
            Me.RaisePropertyChanged("esitab_kasusaajad")
        End Set
    End Property
    
    ''' <summary>
    ''' Partner flag for esitab_kasusaajad, with the same read-the-flag-first rule as
    ''' evks_registreeritudSpecified.
    ''' </summary>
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
    ''' Field-like event. Attached handlers are held by strong delegate references, so a subscriber
    ''' stays reachable for as long as this object does unless it detaches.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. Each setter
    ''' passes its property name as a literal string, so renaming a property means editing that
    ''' string too, or bound listeners will not match the change. Protected lets derived classes
    ''' raise the event for their own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outer record. It holds the identifiers and the name, one general-data object, one person-data
''' object and four item lists, all in the same namespace and serialized under the same rules as
''' detailandmed_v6_yldandmed.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class detailandmed_v6_ettevotja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the values; as in the other class, assigning them directly skips the
    ''' notification.
    ''' </summary>
    Private ariregistri_koodField As String
    
    Private ettevotja_idField As String
    
    Private nimiField As String
    
    Private kmkr_numberField As String
    
    Private yldandmedField As detailandmed_v6_yldandmed
    
    Private isikuandmedField As detailandmed_v6_isikuandmed
    
    Private kommertspandiandmedField() As detailandmed_v6_kommertspant
    
    Private menetluses_avaldusedField() As detailandmed_v6_dokument
    
    Private maarusedField() As detailandmed_v6_maarus
    
    Private registrikaardidField() As detailandmed_v6_registrikaart
    
    ''' <summary>
    ''' Both identifiers use xs:integer on the wire but are held as String, with no numeric check
    ''' made by the setter.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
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
    ''' Plain string element, with no DataType. A Nothing value is omitted when writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kmkr_number() As String
        Get
            Return Me.kmkr_numberField
        End Get
        Set
            Me.kmkr_numberField = value
            Me.RaisePropertyChanged("kmkr_number")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning replaces the whole general-data object and raises yldandmed on this record.
    ''' Property changes inside that object raise only its own PropertyChanged, which this class
    ''' does not forward, so a listener interested in them must also subscribe to the nested object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property yldandmed() As detailandmed_v6_yldandmed
        Get
            Return Me.yldandmedField
        End Get
        Set
            Me.yldandmedField = value
            Me.RaisePropertyChanged("yldandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested object with the same rules as yldandmed. Its absence in the XML leaves this property
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isikuandmed() As detailandmed_v6_isikuandmed
        Get
            Return Me.isikuandmedField
        End Get
        Set
            Me.isikuandmedField = value
            Me.RaisePropertyChanged("isikuandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' The four lists use the wrapper-and-item layout at Order 6 to 9. Each stays Nothing when its
    ''' wrapper element is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property kommertspandiandmed() As detailandmed_v6_kommertspant()
        Get
            Return Me.kommertspandiandmedField
        End Get
        Set
            Me.kommertspandiandmedField = value
            Me.RaisePropertyChanged("kommertspandiandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property menetluses_avaldused() As detailandmed_v6_dokument()
        Get
            Return Me.menetluses_avaldusedField
        End Get
        Set
            Me.menetluses_avaldusedField = value
            Me.RaisePropertyChanged("menetluses_avaldused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maarused() As detailandmed_v6_maarus()
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    ''' <summary>
    ''' Highest Order in this class; a new serialized member must take a later Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=9),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property registrikaardid() As detailandmed_v6_registrikaart()
        Get
            Return Me.registrikaardidField
        End Get
        Set
            Me.registrikaardidField = value
            Me.RaisePropertyChanged("registrikaardid")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helper as in detailandmed_v6_yldandmed. The two classes keep separate
    ''' events, so a listener on one receives nothing from the other.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
