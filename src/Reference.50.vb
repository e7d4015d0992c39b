' Defines data classes that XmlSerializer maps to and from elements in one XML namespace. Four
' record classes (detailandmed_v5_va_sisu, detailandmed_v5_va_asukoht, detailandmed_v5_va_arinimi,
' detailandmed_v5_staatus) start with the same five elements: kirje_id, kaardi_piirkond,
' kaardi_nr, kaardi_tyyp and kande_nr. Each of them ends with two optional dates.
' detailandmed_v5_valismaa_ariyhing holds arrays of the first three, and
' detailandmed_v5_sundlopetamine stands alone. Every setter stores the value in a private backing
' field and then raises PropertyChanged with the property's own name. No setter validates or
' converts anything, so all format rules come from the serializer attributes when XML is written
' or read.
Option Compare Text
Option Strict On
Option Explicit On


''' <summary>
''' XmlType puts this record's child elements in the class's namespace. Serializable also allows
''' formatter serialization of the private fields. DebuggerStepThrough makes the debugger step over
''' these accessors instead of into them. The Order values 0 to 8 fix the element sequence. Once any
''' member has an Order, XmlSerializer requires one on every serialized member, so a new property
''' here needs its own Order or serialization fails with InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_va_sisu
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing fields are read and written only through the matching properties in this class.
    ''' Writing one directly would skip the PropertyChanged notification.
    ''' </summary>
    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private sisuField As String

    Private sisu_tekstinaField As String

    ''' <summary>
    ''' Holds the Date default until set. XmlSerializer does not use this value to decide whether to
    ''' write the element; it checks algus_kpvFieldSpecified through algus_kpvSpecified.
    ''' </summary>
    Private algus_kpvField As Date

    ''' <summary>
    ''' Flag paired with algus_kpvField. A date value alone cannot express "absent", so absence is
    ''' kept here.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' Mapped as xs:integer but typed String, so the value is carried as text with no Int32 or
    ''' Int64 range limit and is not parsed in this class. Callers that need a number must parse it
    ''' themselves and handle Nothing when the element was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    ''' <summary>
    ''' kaardi_tyyp has no DataType, so it is an ordinary xs:string element, unlike its
    ''' integer-mapped neighbours at Order 0, 1, 2 and 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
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
    ''' sisu and sisu_tekstina are independent strings, and setting one never updates the other. A
    ''' String left as Nothing is omitted from the XML rather than written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set(ByVal value As String)
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property sisu_tekstina() As String
        Get
            Return Me.sisu_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.sisu_tekstinaField = value
            Me.RaisePropertyChanged("sisu_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' DataType date writes only the calendar date, in yyyy-MM-dd form. Any time-of-day part of the
    ''' assigned Date is dropped on serialization and comes back as midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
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
    ''' XmlSerializer pairs this flag with algus_kpv by the memberSpecified name pattern. When the
    ''' flag is False the algus_kpv element is left out, and on reading it becomes True only if the
    ''' element was present. XmlIgnore keeps the flag itself out of the XML. Assigning algus_kpv
    ''' does not touch this flag, so a caller must set both (for example a date and
    ''' algus_kpvSpecified = True), or the date is silently not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' lopp_kpv follows the same Specified rule with its own flag. Nothing here checks that it is
    ''' on or after algus_kpv, or that either date is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged. Handlers run synchronously on the thread that
    ''' calls a setter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the event on every set, even when the new value equals the old one; with no handler
    ''' attached, RaiseEvent does nothing. The name literals passed in must match the property names
    ''' exactly for bindings to refresh, so renaming a property means changing its string too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same five leading elements as detailandmed_v5_va_sisu, followed by four text elements
''' (aadress_riik, aadress_riik_tekstina, aadress, postiindeks). These push the two optional dates
''' to Order 9 and 10.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_va_asukoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    ''' <summary>
    ''' All four of these fields are plain strings with no DataType, so each may be Nothing and is
    ''' then omitted when serialized.
    ''' </summary>
    Private aadress_riikField As String

    Private aadress_riik_tekstinaField As String

    Private aadressField As String

    Private postiindeksField As String

    Private algus_kpvField As Date

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    ''' <summary>
    ''' Uses the same integer-as-text mapping as detailandmed_v5_va_sisu. The classes share no code,
    ''' so a change to this element's mapping must be made in each class separately.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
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
    ''' aadress_riik and aadress_riik_tekstina are stored separately, and nothing keeps the text
    ''' form in step with the code form.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set(ByVal value As String)
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aadress() As String
        Get
            Return Me.aadressField
        End Get
        Set(ByVal value As String)
            Me.aadressField = value
            Me.RaisePropertyChanged("aadress")
        End Set
    End Property

    ''' <summary>
    ''' postiindeks is a String without DataType, so a value such as 01234 keeps its leading zero
    ''' through a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property postiindeks() As String
        Get
            Return Me.postiindeksField
        End Get
        Set(ByVal value As String)
            Me.postiindeksField = value
            Me.RaisePropertyChanged("postiindeks")
        End Set
    End Property

    ''' <summary>
    ''' Order 9 places algus_kpv after postiindeks at Order 8; changing these numbers changes the
    ''' element sequence written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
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
    ''' Same pairing as algus_kpvSpecified in detailandmed_v5_va_sisu: set it True along with
    ''' algus_kpv, or the date is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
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
    ''' When False, lopp_kpv is omitted even if a date was assigned. After reading a document
    ''' without lopp_kpv, the flag stays False and lopp_kpv keeps the Date default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Each class declares its own event and helper because these classes share no base type beyond
    ''' Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has a single sisu text after the five leading elements and no sisu_tekstina, so its dates sit at
''' Order 6 and 7 instead of 7 and 8 as in detailandmed_v5_va_sisu. For XmlSerializer the two
''' classes are not interchangeable, even where members match by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_va_arinimi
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
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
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
    ''' sisu is this record's only content element. It is a plain string and is omitted when
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property sisu() As String
        Get
            Return Me.sisuField
        End Get
        Set(ByVal value As String)
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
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
    ''' Controls whether algus_kpv (Order 6) is written, so set it True together with the date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each call creates a new PropertyChangedEventArgs holding only the name; handlers must read
    ''' the new value back from the property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Each of the nine members holds an array of records, and they are serialized in Order 0 to 8.
''' arinimi and asukoht use their own record types. The other seven all reuse
''' detailandmed_v5_va_sisu, so in the XML those seven differ only by their wrapper element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_valismaa_ariyhing
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private arinimiField() As detailandmed_v5_va_arinimi

    Private asukohtField() As detailandmed_v5_va_asukoht

    ''' <summary>
    ''' From here down, seven fields share the element type detailandmed_v5_va_sisu; the only thing
    ''' that tells their entries apart is which property holds the array.
    ''' </summary>
    Private sarnane_eesti_oiguslik_vormField() As detailandmed_v5_va_sisu

    Private sarnane_eesti_oiguslik_vorm_markusField() As detailandmed_v5_va_sisu

    Private maa_mille_seaduse_alusel_tegutsebField() As detailandmed_v5_va_sisu

    Private maa_mille_seaduse_alusel_tegutseb_markusField() As detailandmed_v5_va_sisu

    Private registerField() As detailandmed_v5_va_sisu

    Private registreerimisnumberField() As detailandmed_v5_va_sisu

    Private majandusaasta_aruande_avalikustamise_kohustusField() As detailandmed_v5_va_sisu

    ''' <summary>
    ''' XmlArray writes a wrapper element named after the property, and XmlArrayItem writes each
    ''' entry as an item element. When the array is Nothing the wrapper is omitted. On reading, an
    ''' absent wrapper leaves the property Nothing while an empty wrapper yields a zero-length
    ''' array, so callers must check for both.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property arinimi() As detailandmed_v5_va_arinimi()
        Get
            Return Me.arinimiField
        End Get
        Set(ByVal value As detailandmed_v5_va_arinimi())
            ' Stores the caller's array reference, not a copy. Changing an entry inside that array
            ' later alters this object's data without raising PropertyChanged, which fires only
            ' when the whole array is assigned.
            Me.arinimiField = value
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property asukoht() As detailandmed_v5_va_asukoht()
        Get
            Return Me.asukohtField
        End Get
        Set(ByVal value As detailandmed_v5_va_asukoht())
            Me.asukohtField = value
            Me.RaisePropertyChanged("asukoht")
        End Set
    End Property

    ''' <summary>
    ''' The Order numbers set the written sequence of the wrapper elements. A new member needs its
    ''' own Order placed where its element belongs.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property sarnane_eesti_oiguslik_vorm() As detailandmed_v5_va_sisu()
        Get
            Return Me.sarnane_eesti_oiguslik_vormField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.sarnane_eesti_oiguslik_vormField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=3),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property sarnane_eesti_oiguslik_vorm_markus() As detailandmed_v5_va_sisu()
        Get
            Return Me.sarnane_eesti_oiguslik_vorm_markusField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.sarnane_eesti_oiguslik_vorm_markusField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm_markus")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb() As detailandmed_v5_va_sisu()
        Get
            Return Me.maa_mille_seaduse_alusel_tegutsebField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.maa_mille_seaduse_alusel_tegutsebField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb_markus() As detailandmed_v5_va_sisu()
        Get
            Return Me.maa_mille_seaduse_alusel_tegutseb_markusField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.maa_mille_seaduse_alusel_tegutseb_markusField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb_markus")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property register() As detailandmed_v5_va_sisu()
        Get
            Return Me.registerField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.registerField = value
            Me.RaisePropertyChanged("register")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property registreerimisnumber() As detailandmed_v5_va_sisu()
        Get
            Return Me.registreerimisnumberField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.registreerimisnumberField = value
            Me.RaisePropertyChanged("registreerimisnumber")
        End Set
    End Property

    ''' <summary>
    ''' Last member, at Order 8. As with the other va_sisu arrays, each item carries its own
    ''' kirje_id, kande_nr and optional algus_kpv and lopp_kpv, so one array can hold several dated
    ''' entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=8),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property majandusaasta_aruande_avalikustamise_kohustus() As detailandmed_v5_va_sisu()
        Get
            Return Me.majandusaasta_aruande_avalikustamise_kohustusField
        End Get
        Set(ByVal value As detailandmed_v5_va_sisu())
            Me.majandusaasta_aruande_avalikustamise_kohustusField = value
            Me.RaisePropertyChanged("majandusaasta_aruande_avalikustamise_kohustus")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same notification helper as in the record classes; for these array properties, only
    ''' reassigning an array is reported.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Structured exactly like detailandmed_v5_va_sisu: the same five leading elements, two content
''' strings at Order 5 and 6, and optional dates at 7 and 8.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_staatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private kirje_idField As String

    Private kaardi_piirkondField As String

    Private kaardi_nrField As String

    Private kaardi_tyypField As String

    Private kande_nrField As String

    Private staatusField As String

    Private staatus_tekstinaField As String

    Private algus_kpvField As Date

    Private algus_kpvFieldSpecified As Boolean

    Private lopp_kpvField As Date

    Private lopp_kpvFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set(ByVal value As String)
            Me.kirje_idField = value
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property kaardi_piirkond() As String
        Get
            Return Me.kaardi_piirkondField
        End Get
        Set(ByVal value As String)
            Me.kaardi_piirkondField = value
            Me.RaisePropertyChanged("kaardi_piirkond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property kaardi_nr() As String
        Get
            Return Me.kaardi_nrField
        End Get
        Set(ByVal value As String)
            Me.kaardi_nrField = value
            Me.RaisePropertyChanged("kaardi_nr")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kaardi_tyyp() As String
        Get
            Return Me.kaardi_tyypField
        End Get
        Set(ByVal value As String)
            Me.kaardi_tyypField = value
            Me.RaisePropertyChanged("kaardi_tyyp")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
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
    ''' staatus is a plain string, not integer-mapped, so any code text is kept as is.
    ''' staatus_tekstina is set separately and is not derived from it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set(ByVal value As String)
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property staatus_tekstina() As String
        Get
            Return Me.staatus_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.staatus_tekstinaField = value
            Me.RaisePropertyChanged("staatus_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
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
    ''' Unless this is set True, algus_kpv is skipped when writing, whatever date it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set(ByVal value As Date)
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Lacks the five leading elements of the other classes. It holds four code-and-text pairs (alus,
''' alajaotus, teate_avaldaja_registriosakond, asukohajargne_kohus, each with a _tekstina partner),
''' the string teade, and two optional dates placed between the pairs at Order 4 and 6 rather than
''' at the end.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_sundlopetamine
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each integer-mapped code field here has a matching _tekstina string field, and the two are
    ''' assigned independently.
    ''' </summary>
    Private alusField As String

    Private alus_tekstinaField As String

    Private alajaotusField As String

    Private alajaotus_tekstinaField As String

    Private alajaotuse_kpvField As Date

    ''' <summary>
    ''' Specified flag for alajaotuse_kpvField. The date and the flag are separate fields, so each
    ''' must be assigned.
    ''' </summary>
    Private alajaotuse_kpvFieldSpecified As Boolean

    Private teadeField As String

    Private teate_kpvField As Date

    Private teate_kpvFieldSpecified As Boolean

    Private teate_avaldaja_registriosakondField As String

    Private teate_avaldaja_registriosakond_tekstinaField As String

    Private asukohajargne_kohusField As String

    Private asukohajargne_kohus_tekstinaField As String

    ''' <summary>
    ''' alus is integer-mapped text, so an assigned value of 12 is written as the element text 12
    ''' with no numeric conversion in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property alus() As String
        Get
            Return Me.alusField
        End Get
        Set(ByVal value As String)
            Me.alusField = value
            Me.RaisePropertyChanged("alus")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property alus_tekstina() As String
        Get
            Return Me.alus_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.alus_tekstinaField = value
            Me.RaisePropertyChanged("alus_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property alajaotus() As String
        Get
            Return Me.alajaotusField
        End Get
        Set(ByVal value As String)
            Me.alajaotusField = value
            Me.RaisePropertyChanged("alajaotus")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property alajaotus_tekstina() As String
        Get
            Return Me.alajaotus_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.alajaotus_tekstinaField = value
            Me.RaisePropertyChanged("alajaotus_tekstina")
        End Set
    End Property

    ''' <summary>
    ''' alajaotuse_kpv at Order 4 falls between alajaotus_tekstina and teade. The date-only mapping
    ''' drops any time part.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property alajaotuse_kpv() As Date
        Get
            Return Me.alajaotuse_kpvField
        End Get
        Set(ByVal value As Date)
            Me.alajaotuse_kpvField = value
            Me.RaisePropertyChanged("alajaotuse_kpv")
        End Set
    End Property

    ''' <summary>
    ''' When False, alajaotuse_kpv is not written; after a read it is True only if that element was
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alajaotuse_kpvSpecified() As Boolean
        Get
            Return Me.alajaotuse_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.alajaotuse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("alajaotuse_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' teade has no DataType and no Specified flag, so leaving it Nothing is what omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property teade() As String
        Get
            Return Me.teadeField
        End Get
        Set(ByVal value As String)
            Me.teadeField = value
            Me.RaisePropertyChanged("teade")
        End Set
    End Property

    ''' <summary>
    ''' teate_kpv at Order 6 follows teade and is written only when teate_kpvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property teate_kpv() As Date
        Get
            Return Me.teate_kpvField
        End Get
        Set(ByVal value As Date)
            Me.teate_kpvField = value
            Me.RaisePropertyChanged("teate_kpv")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property teate_kpvSpecified() As Boolean
        Get
            Return Me.teate_kpvFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.teate_kpvFieldSpecified = value
            Me.RaisePropertyChanged("teate_kpvSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Integer-mapped code at Order 7 with its text form at Order 8; asukohajargne_kohus repeats
    ''' this pairing at Order 9 and 10.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property teate_avaldaja_registriosakond() As String
        Get
            Return Me.teate_avaldaja_registriosakondField
        End Get
        Set(ByVal value As String)
            Me.teate_avaldaja_registriosakondField = value
            Me.RaisePropertyChanged("teate_avaldaja_registriosakond")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property teate_avaldaja_registriosakond_tekstina() As String
        Get
            Return Me.teate_avaldaja_registriosakond_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.teate_avaldaja_registriosakond_tekstinaField = value
            Me.RaisePropertyChanged("teate_avaldaja_registriosakond_tekstina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
    Public Property asukohajargne_kohus() As String
        Get
            Return Me.asukohajargne_kohusField
        End Get
        Set(ByVal value As String)
            Me.asukohajargne_kohusField = value
            Me.RaisePropertyChanged("asukohajargne_kohus")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property asukohajargne_kohus_tekstina() As String
        Get
            Return Me.asukohajargne_kohus_tekstinaField
        End Get
        Set(ByVal value As String)
            Me.asukohajargne_kohus_tekstinaField = value
            Me.RaisePropertyChanged("asukohajargne_kohus_tekstina")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every set, including setting a Specified flag, raises one event, so assigning a date and its
    ''' flag raises two.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
