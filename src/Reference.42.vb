' Defines five plain data classes that XmlSerializer maps to and from elements in one shared XML
' namespace, so a caller can build or read these records without handling XML directly. Each class
' stores its values in private fields and exposes them through properties. The attributes on those
' properties set the element order and the XML Schema type, and every setter raises
' PropertyChanged so bound views can refresh. Each optional date, and the single optional amount,
' comes with a Boolean companion ending in Specified: the serializer reads it when writing and
' sets it when reading, so a caller who assigns such a value must also set its flag or the element
' is left out. The classes hold no other logic and share no state; the four kp_ classes all begin
' with the same five elements in the same order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime formatters copy every private field, including the Specified flags
''' that XmlSerializer itself ignores. XmlType places the type in the shared namespace, and because
''' no property names a namespace of its own, its elements follow it. DebuggerStepThrough makes the
''' debugger step over these trivial accessors instead of into them.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_dokument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private numberField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so when the element is absent this keeps its default,
    ''' Date.MinValue (midnight, first day of year 1); the value alone cannot tell absent from set,
    ''' which is why the flag below exists.
    ''' </summary>
    Private esitamise_kpvField As Date
    
    ''' <summary>
    ''' False on a new instance, so no esitamise_kpv element is written until this becomes True,
    ''' even if a date has been assigned.
    ''' </summary>
    Private esitamise_kpvFieldSpecified As Boolean
    
    Private dok_liikField As String
    
    Private dok_liik_tekstinaField As String
    
    Private aastaField As String
    
    Private notar_idField As String
    
    Private notar_nrField As String
    
    Private piirkondField As String
    
    Private piirkond_tekstinaField As String
    
    Private olekField As String
    
    Private olek_tekstinaField As String
    
    ''' <summary>
    ''' Order values 0 to 10 fix the sequence in which elements are written and the sequence
    ''' expected when reading. Once any member has Order, XmlSerializer requires it on every element
    ''' member, so any property added here needs its own distinct Order. DataType integer with a
    ''' String holder keeps the schema integer as text without a .NET numeric range: a 30-digit
    ''' value round-trips, where a Long would overflow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
            Me.RaisePropertyChanged("number")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar part in yyyy-MM-dd form and drops the time of day; a
    ''' value set to an afternoon time is written as just that day and reads back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
    Public Property esitamise_kpv() As Date
        Get
            Return Me.esitamise_kpvField
        End Get
        Set
            ' Storing the date leaves esitamise_kpvSpecified unchanged; the element only appears
            ' in output once that flag is also True.
            Me.esitamise_kpvField = value
            Me.RaisePropertyChanged("esitamise_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML itself; the serializer pairs it with esitamise_kpv
    ''' purely by the name pattern member name plus Specified, so renaming either property silently
    ''' breaks the pairing.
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
    
    ''' <summary>
    ''' Order 2 and 3 form a pair, a value followed by its _tekstina counterpart; the same adjacent
    ''' pairing recurs for piirkond and olek below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dok_liik() As String
        Get
            Return Me.dok_liikField
        End Get
        Set
            Me.dok_liikField = value
            Me.RaisePropertyChanged("dok_liik")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property aasta() As String
        Get
            Return Me.aastaField
        End Get
        Set
            Me.aastaField = value
            Me.RaisePropertyChanged("aasta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property notar_id() As String
        Get
            Return Me.notar_idField
        End Get
        Set
            Me.notar_idField = value
            Me.RaisePropertyChanged("notar_id")
        End Set
    End Property
    
    ''' <summary>
    ''' Also integer-typed text; a caller should assign only digits, because the String type itself
    ''' accepts anything.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property notar_nr() As String
        Get
            Return Me.notar_nrField
        End Get
        Set
            Me.notar_nrField = value
            Me.RaisePropertyChanged("notar_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property piirkond() As String
        Get
            Return Me.piirkondField
        End Get
        Set
            Me.piirkondField = value
            Me.RaisePropertyChanged("piirkond")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property olek() As String
        Get
            Return Me.olekField
        End Get
        Set
            Me.olekField = value
            Me.RaisePropertyChanged("olek")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property olek_tekstina() As String
        Get
            Return Me.olek_tekstinaField
        End Get
        Set
            Me.olek_tekstinaField = value
            Me.RaisePropertyChanged("olek_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged; handlers receive this instance and the property name as
    ''' plain text, spelled exactly like the property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter calls this after storing the field, so a handler that reads the property back
    ''' sees the new value. It fires on every assignment, even when the value is unchanged, and also
    ''' while XmlSerializer fills the object during reading. RaiseEvent does nothing when no handler
    ''' is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Starts with the five leading elements it shares with the other kp_ classes, then carries text
''' elements and an optional start and end date, each date with its own Specified flag; elements run
''' from Order 0 to 10.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kp_markus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private veeru_nrField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue when the element is missing; check algus_kpvSpecified before
    ''' trusting it.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other kp_ classes, the first five elements here are kirje_id, kaardi_piirkond,
    ''' kaardi_nr, kaardi_tyyp and kande_nr at Order 0 to 4; of these, only kaardi_tyyp is plain
    ''' string, and the rest are integer-typed text.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property veeru_nr() As String
        Get
            Return Me.veeru_nrField
        End Get
        Set
            Me.veeru_nrField = value
            Me.RaisePropertyChanged("veeru_nr")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' No DataType, so this is written as xs:string exactly as given; Nothing leaves the element
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    ''' Written as a date only; any time of day is lost on the way out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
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
    ''' After reading, this is True only if algus_kpv was present in the XML; before writing, the
    ''' caller sets it to choose whether the date is emitted.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            ' Setting the end date has no effect on output until lopp_kpvSpecified is True as
            ' well; e.g. lopp_kpv assigned with the flag still False produces XML with only the
            ' elements up to Order 9.
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs with lopp_kpv by name and never appears in the XML itself.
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
    ''' Raised after every assignment through the setters above, including assignments to the
    ''' Specified flags.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The widest class: the five shared leading elements, eight pidaja_ string elements, and the two
''' optional dates, for 15 elements at Order 0 to 14.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kp_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private pidaja_isikuliikField As String
    
    Private pidaja_nimiField As String
    
    Private pidaja_koodField As String
    
    Private pidaja_riikField As String
    
    Private pidaja_riik_tekstinaField As String
    
    Private pidaja_asukoht_ehakField As String
    
    Private pidaja_asukoht_ehak_tekstinaField As String
    
    ''' <summary>
    ''' Kept as free string with no DataType, so the serializer writes whatever text it holds
    ''' without checking its form.
    ''' </summary>
    Private pidaja_murdosaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order numbering restarts at 0 in each class because it ranks elements only within this type.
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
    ''' Order 5 to 12 are all plain strings; _tekstina elements each follow their partner at the
    ''' next Order, as with pidaja_riik and pidaja_asukoht_ehak.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property pidaja_isikuliik() As String
        Get
            Return Me.pidaja_isikuliikField
        End Get
        Set
            Me.pidaja_isikuliikField = value
            Me.RaisePropertyChanged("pidaja_isikuliik")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property pidaja_kood() As String
        Get
            Return Me.pidaja_koodField
        End Get
        Set
            Me.pidaja_koodField = value
            Me.RaisePropertyChanged("pidaja_kood")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property pidaja_murdosa() As String
        Get
            Return Me.pidaja_murdosaField
        End Get
        Set
            Me.pidaja_murdosaField = value
            Me.RaisePropertyChanged("pidaja_murdosa")
        End Set
    End Property
    
    ''' <summary>
    ''' The dates sit last, at Order 13 and 14, so on reading they must come after pidaja_murdosa.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=13)>  _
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
    ''' False by default; Deserialize sets it True only when it meets an algus_kpv element.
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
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
    ''' Controls whether lopp_kpv is written; its own value is never serialized.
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
    ''' Same notification helper as in each class; the classes share no base type, so each keeps its
    ''' own copy.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the five shared leading elements, an optional Decimal amount with a currency pair, and
''' optional start and end dates, ordered 0 to 9.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kp_pandisumma
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, so without summaFieldSpecified an absent amount and an amount of zero
    ''' look identical.
    ''' </summary>
    Private summaField As Decimal
    
    Private summaFieldSpecified As Boolean
    
    Private valuutaField As String
    
    Private valuuta_tekstinaField As String
    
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
    ''' With no DataType, the Decimal maps to xs:decimal and is written in invariant form with a
    ''' period as separator, whatever the thread culture.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property summa() As Decimal
        Get
            Return Me.summaField
        End Get
        Set
            Me.summaField = value
            Me.RaisePropertyChanged("summa")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked case: summa = 0 with summaSpecified False writes no summa element, while the same 0
    ''' with summaSpecified True writes the element with 0; on reading, a missing element leaves 0
    ''' and this flag False.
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
    
    ''' <summary>
    ''' Plain string elements at Order 6 and 7; they are written whether or not summa is, provided
    ''' they are not Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property valuuta() As String
        Get
            Return Me.valuutaField
        End Get
        Set
            Me.valuutaField = value
            Me.RaisePropertyChanged("valuuta")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Order 8; dropped from output while algus_kpvSpecified is False, even when a date is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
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
    ''' The last optional flag here; as with the others, XmlIgnore keeps it out of the XML.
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
    ''' Raised for each setter above in turn; a handler must compare the name text to tell which
    ''' property changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The smallest kp_ class: the five shared leading elements, one text element and the two optional
''' dates, ordered 0 to 7.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_kp_jarjekoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
    ''' Free text at Order 5, between the leading block and the dates.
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
    ''' Written as date only; reading a missing element leaves Date.MinValue and algus_kpvSpecified
    ''' False.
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
    ''' Set lopp_kpvSpecified to True as well, or this value is silently left out of the XML.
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
    ''' Found by the serializer through its name pairing with lopp_kpv; renaming either property
    ''' breaks the link.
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
    ''' Fires after the field is stored, on every assignment, whether or not any handler is
    ''' listening.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
