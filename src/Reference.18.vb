' Holds four serializable record classes that XmlSerializer reads from and writes to XML elements
' in one shared namespace. detailandmed_x6v3_kommertspant is the outer record; it carries arrays
' of detailandmed_x6v3_kp_jarjekoht, detailandmed_x6v3_kp_pandisumma,
' detailandmed_x6v3_kp_pandipidaja and detailandmed_x6v3_kp_markus entries. Each class keeps its
' values in private backing fields and exposes them through properties whose attributes fix the
' element name, XML data type and position. Every setter raises PropertyChanged so bound views can
' refresh. Dates and the Decimal amount are paired with a Boolean ...Specified property that
' decides whether the element is written and is set when the element is read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One entry of the pandipidajad array in detailandmed_x6v3_kommertspant. The XmlType namespace
''' qualifies its elements, so changing that namespace stops incoming XML from matching these
''' properties. Serializable also allows runtime binary serialization of the object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kp_pandipidaja
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This value is kept as String even though its element is typed xs:integer. That lets numbers
    ''' of any length pass through without Int32 or Int64 overflow. It also means nothing parses it,
    ''' so callers compare it as text.
    ''' </summary>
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
    
    Private pidaja_murdosaField As String
    
    ''' <summary>
    ''' Date is a value type, so an unset date holds the default Date value rather than Nothing.
    ''' algus_kpvFieldSpecified is what tells a real value apart from that default.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Starts False, so a new object writes no algus_kpv element until this flag is set.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            ' Like the other getters, this returns the stored value unchanged; no conversion or
            ' check happens on read.
            Return Me.kirje_idField
        End Get
        Set
            ' The value is stored first and the event raised second, so a handler that reads
            ' kirje_id sees the new value. The event fires on every assignment, even when the
            ' value is unchanged, and also while XmlSerializer fills the object from XML.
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
            ' Without a DataType, this maps to xs:string, so any text is accepted and written as
            ' is. The other four key fields are marked as integer.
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
            ' Plain text with no code list or check here. Any value, including Nothing, is stored
            ' and raised as a change.
            Return Me.pidaja_isikuliikField
        End Get
        Set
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
            ' Kept as text; nothing here ties it to pidaja_asukoht_ehak_tekstina. Callers must set
            ' both themselves if they are meant to agree.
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
            ' Stored as text, so no numeric parsing or range check happens on this value in either
            ' direction.
            Return Me.pidaja_murdosaField
        End Get
        Set
            Me.pidaja_murdosaField = value
            Me.RaisePropertyChanged("pidaja_murdosa")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=13)>  _
    Public Property algus_kpv() As Date
        Get
            ' DataType date makes XmlSerializer write only the calendar part in yyyy-MM-dd form,
            ' dropping any time of day; a value read back has a midnight time.
            Return Me.algus_kpvField
        End Get
        Set
            ' Setting the date does not set algus_kpvSpecified. For example, assigning a date and
            ' serializing with the flag still False writes no algus_kpv element, so callers must
            ' set both.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' XmlSerializer finds this flag by the name pattern member plus Specified and consults
            ' it before writing algus_kpv. After reading, it is True only if the element was
            ' present. XmlIgnore keeps the flag itself from becoming an element, and renaming
            ' either property breaks the pairing.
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
            ' Same mapping as algus_kpv: date-only output, governed by lopp_kpvSpecified. Nothing
            ' checks that it falls after algus_kpv.
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            ' Raises its own change notice separately from lopp_kpv, so setting both a date and
            ' its flag produces two events in the order of assignment.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners receive the property name exactly as written in each setter's string. A renamed
    ''' property needs that string changed too, or listeners get a stale name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a subclass can raise notices for its own members. RaiseEvent does nothing when
    ''' no handler is attached, so setters work on objects nobody listens to.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this instance and a new argument object is built per call, so handlers can
        ' tell apart which entry of an array changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kp_pandisumma
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The five fields from kirje_id to kande_nr repeat, with the same types, element names and
    ''' Order 0 to 4, across all four classes in this file.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, so a zero amount and a missing amount look the same in this field.
    ''' summaFieldSpecified is what tells them apart.
    ''' </summary>
    Private summaField As Decimal
    
    Private summaFieldSpecified As Boolean
    
    Private valuutaField As String
    
    Private valuuta_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            ' Order values run 0 to 9 in this class and set the element sequence for both writing
            ' and reading. Any property added to the mapping needs its own Order value, since
            ' XmlSerializer rejects a type that mixes ordered and unordered members.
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
            ' With no DataType, the amount maps to xs:decimal and is parsed on reading. Text that
            ' is not a valid decimal makes deserialization fail rather than leaving 0.
            Return Me.summaField
        End Get
        Set
            ' To send an amount of 0, set summaSpecified to True as well; with the flag False the
            ' element is left out. After reading XML without summa, this stays 0 and the flag
            ' stays False.
            Me.summaField = value
            Me.RaisePropertyChanged("summa")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property summaSpecified() As Boolean
        Get
            ' Consulted by XmlSerializer before it writes summa, like the date flags, and ignored
            ' as an element itself.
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
            ' Kept as free text; nothing here checks it against summa or valuuta_tekstina.
            Return Me.valuutaField
        End Get
        Set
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
            ' Assigning a date here does not touch algus_kpvSpecified. Both must be set for the
            ' element to appear in the output.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            ' Changing only the flag raises its own event and leaves lopp_kpv as it was. A stale
            ' date can therefore reappear in the XML if the flag is later set True again.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged so binding code can watch each entry of pandisummad
    ''' separately.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called from every setter in this class with the literal property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kp_jarjekoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Keys kirje_id to kande_nr follow the same Order 0 to 4 and integer typing as the other
    ''' classes. This class adds one text field and the two optional dates.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Free text with no DataType or length limit here. A Nothing value leaves the sisu element out
    ''' of the XML.
    ''' </summary>
    Private sisuField As String
    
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
    Public Property sisu() As String
        Get
            ' Returns the stored string as is, which may be Nothing after reading XML that lacks
            ' sisu.
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' The value is written as a date only, and only when algus_kpvSpecified is True.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' Reports whether algus_kpv was present in the XML that was read, or whether the
            ' caller chose to write it.
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    ''' Each jarjekohad entry raises its own events; the owning detailandmed_x6v3_kommertspant is
    ''' not notified when an entry's property changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected helper shared by all setters of this class; it passes the name through unchanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_kommertspant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts the outer record, which maps element positions 0 to 19. The five key fields come
    ''' first, then the pandi_ text fields, the two optional dates, and finally the four nested
    ''' arrays.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Unlike kirje_id, this one has no integer DataType, so it is written and read as plain
    ''' xs:string.
    ''' </summary>
    Private pandi_idField As String
    
    Private pandi_numberField As String
    
    Private pandi_olekField As String
    
    Private pandi_olek_tekstinaField As String
    
    Private pandi_jarjekohtField As String
    
    Private pandi_jarjekoht_tekstinaField As String
    
    ''' <summary>
    ''' This amount is text, not Decimal like summa in detailandmed_x6v3_kp_pandisumma, and it has
    ''' no Specified flag. A Nothing value leaves the element out, and no format or range check
    ''' applies to it.
    ''' </summary>
    Private pandi_summaField As String
    
    Private pandi_valuutaField As String
    
    Private pandi_valuuta_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing until set or read from XML. XmlSerializer leaves out the whole jarjekohad wrapper
    ''' when this is Nothing and writes an empty wrapper for a zero-length array, so loops over it
    ''' should check for Nothing first.
    ''' </summary>
    Private jarjekohadField() As detailandmed_x6v3_kp_jarjekoht
    
    Private pandisummadField() As detailandmed_x6v3_kp_pandisumma
    
    Private pandipidajadField() As detailandmed_x6v3_kp_pandipidaja
    
    ''' <summary>
    ''' Holds detailandmed_x6v3_kp_markus entries under the same wrapper-and-item mapping as the
    ''' other three arrays.
    ''' </summary>
    Private markusedField() As detailandmed_x6v3_kp_markus
    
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
    Public Property pandi_id() As String
        Get
            ' Mapped as a string element without DataType, so values with leading zeros or
            ' non-digits round-trip unchanged.
            Return Me.pandi_idField
        End Get
        Set
            Me.pandi_idField = value
            Me.RaisePropertyChanged("pandi_id")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property pandi_summa() As String
        Get
            ' No parsing happens here; converting this text to a number is left to callers, with
            ' whatever culture they choose.
            Return Me.pandi_summaField
        End Get
        Set
            Me.pandi_summaField = value
            Me.RaisePropertyChanged("pandi_summa")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' Sets only the date. algus_kpvSpecified must also be True for the element to be
            ' written at Order 14.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=16),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property jarjekohad() As detailandmed_x6v3_kp_jarjekoht()
        Get
            ' Returns the stored array itself, so changing an element in place raises no
            ' PropertyChanged on this record. Only replacing the array through the setter does.
            Return Me.jarjekohadField
        End Get
        Set
            ' Stores the caller's array reference without copying it, so later changes made
            ' through that reference show up here and in the XML.
            Me.jarjekohadField = value
            Me.RaisePropertyChanged("jarjekohad")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=17),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pandisummad() As detailandmed_x6v3_kp_pandisumma()
        Get
            ' Each entry is written as an item element inside a pandisummad wrapper. The entries'
            ' own summaSpecified flags still decide whether each amount appears.
            Return Me.pandisummadField
        End Get
        Set
            Me.pandisummadField = value
            Me.RaisePropertyChanged("pandisummad")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=18),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pandipidajad() As detailandmed_x6v3_kp_pandipidaja()
        Get
            ' The wrapper is named pandipidajad and each entry is an item element, per
            ' XmlArrayItem. With IsNullable False, no entry is written as an xsi:nil element.
            Return Me.pandipidajadField
        End Get
        Set
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=19),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property markused() As detailandmed_x6v3_kp_markus()
        Get
            ' Last element at Order 19; anything added after it needs Order 20 or higher to keep
            ' the sequence.
            Return Me.markusedField
        End Get
        Set
            ' Replacing markused raises one event for the whole array, however many entries
            ' change.
            Me.markusedField = value
            Me.RaisePropertyChanged("markused")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every setter of this record, including the four array setters, with the property's
    ''' name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the entry classes. Each class has its own copy because the event belongs
    ''' to each instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously inside the setter, so an exception in a handler propagates
        ' out of the property assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
