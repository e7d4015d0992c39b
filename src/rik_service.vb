' Defines five XML record classes in one namespace that XmlSerializer fills from, and writes to,
' service messages, each a flat record of string and date elements. Every property setter stores
' its value in a private backing field and then calls the class's RaisePropertyChanged, which
' raises PropertyChanged with the property name, so an instance can be bound or observed while it
' is edited. Each class fixes its element sequence with explicit Order values, and each of its two
' dates has a Specified flag that decides whether the element is written. The classes share no
' state and need no call order, except that a date is emitted only once its flag is set to True.
' Option Compare Text makes any string comparison written in this file case-insensitive.
Option Compare Text

Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' Record with twenty XML elements, Order 0 through 19: eighteen strings followed by two dates, the
''' most of any class here. The first five elements, kirje_id to kande_nr, appear with the same
''' names, types and Order values in all five classes, so code handling those keys can treat each
''' class alike, though the classes share no base type or interface beyond INotifyPropertyChanged.
''' DebuggerStepThrough makes the debugger step over these members, so set a breakpoint inside a
''' setter explicitly when tracing a change.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_aadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for kirje_id; it stays Nothing until set or read from XML, and XmlSerializer
    ''' leaves a Nothing string out of the output rather than writing an empty element.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private riikField As String
    
    Private riik_tekstinaField As String
    
    Private ehakField As String
    
    Private ehak_nimetusField As String
    
    Private tanav_maja_korterField As String
    
    ''' <summary>
    ''' The seven aadress_ads__ fields are independent strings; nothing here ties one to another or
    ''' requires them to be filled together.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    Private postiindeksField As String
    
    ''' <summary>
    ''' Date is a value type, so this can never be Nothing; before any assignment it holds the
    ''' default Date, and only algus_kpvFieldSpecified tells a real value from that default.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType integer on a String property maps the element to the XML Schema integer type while
    ''' the value stays text, so numbers beyond the range of Long survive a round trip; the class
    ''' itself never checks that the text is numeric.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads kirje_id
            ' already sees the new value.
            Me.kirje_idField = value
            ' Raised on every assignment, even when the new value equals the old one, so handlers
            ' must tolerate repeated notifications.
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
    ''' No DataType here, so kaardi_tyyp maps to a plain string element; unlike its integer-typed
    ''' neighbours it is not tied to a numeric schema type.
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
    ''' Once any element in a class has an Order, XmlSerializer requires every serialized element in
    ''' that class to have one; swapping two Order values changes the sequence in which the elements
    ''' are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property riik() As String
        Get
            Return Me.riikField
        End Get
        Set
            Me.riikField = value
            Me.RaisePropertyChanged("riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property riik_tekstina() As String
        Get
            Return Me.riik_tekstinaField
        End Get
        Set
            Me.riik_tekstinaField = value
            Me.RaisePropertyChanged("riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ehak() As String
        Get
            Return Me.ehakField
        End Get
        Set
            Me.ehakField = value
            Me.RaisePropertyChanged("ehak")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property ehak_nimetus() As String
        Get
            Return Me.ehak_nimetusField
        End Get
        Set
            Me.ehak_nimetusField = value
            Me.RaisePropertyChanged("ehak_nimetus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property tanav_maja_korter() As String
        Get
            Return Me.tanav_maja_korterField
        End Get
        Set
            Me.tanav_maja_korterField = value
            Me.RaisePropertyChanged("tanav_maja_korter")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as a plain string, so leading zeros or spaces in the text are kept exactly as sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property postiindeks() As String
        Get
            Return Me.postiindeksField
        End Get
        Set
            Me.postiindeksField = value
            Me.RaisePropertyChanged("postiindeks")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the calendar part of the value; any time of day set here is
    ''' dropped on serialization, and a deserialized value comes back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=18)>  _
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
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with algus_kpv by name,
    ''' writing that element only while the flag is True and setting the flag to True when the
    ''' element is read. For example, assigning algus_kpv without setting this flag produces XML
    ''' with no algus_kpv element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            Me.algus_kpvFieldSpecified = value
            ' Setting both the date and this flag in code therefore raises two notifications, one
            ' for algus_kpv and one for algus_kpvSpecified.
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' lopp_kpv follows the same pattern with lopp_kpvSpecified; as the last element, Order 19, it
    ''' is written after algus_kpv when both flags are True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=19)>  _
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
    ''' Declared in each class because the classes have no shared base; with no subscribers
    ''' attached, raising it does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce its own changes. The names passed in are string
    ''' literals, so renaming a property without changing its literal leaves listeners watching a
    ''' name that is never raised.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built for each call, and the sender is always this
        ' instance.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record of eight elements, Order 0 through 7: the five shared key strings, sisu, then the two
''' dates. Its members match detailandmed_x6v3_va_arinimi exactly, yet the two are separate types
''' with separate XML type names, so an instance of one cannot be passed where the other is
''' expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_arinimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' sisu carries no DataType, so its text passes through the serializer as an ordinary string.
    ''' </summary>
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order numbering restarts at zero in each class; only the relative order within one class
    ''' matters.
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
    
    ''' <summary>
    ''' Same integer-as-text mapping as the other integer elements; the setter stores an empty or
    ''' non-numeric value as given.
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
    ''' The dates sit at Order 6 and 7 here, directly after sisu, rather than at 18 and 19 as in the
    ''' address record.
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
            ' Setting this flag back to False removes algus_kpv from the next serialized output
            ' while leaving algus_kpvField unchanged.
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
    ''' lopp_kpvSpecified is independent of algus_kpvSpecified, so either date can be written
    ''' without the other.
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
    ''' Handlers receive only the property name, not the old value; a listener that needs the
    ''' previous value must keep its own copy.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record of nine elements, Order 0 through 8: the layout of detailandmed_x6v3_arinimi with
''' sisu_tekstina inserted at Order 6, which pushes the dates to 7 and 8.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_va_sisu
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' sisu_tekstina is a separate field from sisu; setting one never changes the other.
    ''' </summary>
    Private sisu_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each class keeps its own copies of these key fields; values are not shared between instances
    ''' or types.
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
    ''' Because this element sits in the middle of the sequence, adding or removing an element
    ''' before it means renumbering every later Order value to keep the sequence consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property sisu_tekstina() As String
        Get
            Return Me.sisu_tekstinaField
        End Get
        Set
            Me.sisu_tekstinaField = value
            Me.RaisePropertyChanged("sisu_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date gives element text in the XML Schema date form, year-month-day, with no time
    ''' part.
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
            ' Assigning True without ever setting algus_kpv writes the default Date value into the
            ' message.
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
    ''' Every setter in this class, including the two flag setters, funnels through this method, so
    ''' each assignment yields exactly one event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record of eleven elements, Order 0 through 10: the five shared key strings, four further strings
''' from aadress_riik to postiindeks, and the two dates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_va_asukoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' aadress_riik and aadress_riik_tekstina are stored independently; nothing here keeps one
    ''' consistent with the other.
    ''' </summary>
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    ''' <summary>
    ''' aadress is a single string element here, unlike the many separate string elements of
    ''' detailandmed_x6v3_aadress.
    ''' </summary>
    Private aadressField As String
    
    Private postiindeksField As String
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aadress() As String
        Get
            Return Me.aadressField
        End Get
        Set
            Me.aadressField = value
            Me.RaisePropertyChanged("aadress")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property postiindeks() As String
        Get
            Return Me.postiindeksField
        End Get
        Set
            Me.postiindeksField = value
            Me.RaisePropertyChanged("postiindeks")
        End Set
    End Property
    
    ''' <summary>
    ''' With four extra strings before it, algus_kpv lands at Order 9 in this class.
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
            ' The date and its flag are separate properties, so code building a message must
            ' assign both; this setter does not turn lopp_kpvSpecified on.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Member for member the same as detailandmed_x6v3_arinimi, including Order values 0 through 7, but
''' a distinct type; converting between the two means copying each property, and each assignment
''' raises its own PropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_va_arinimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' sisu is the only element in this class outside the shared keys and the dates.
    ''' </summary>
    Private sisuField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' These attributes are per class, so changing an Order or DataType here does not affect the
    ''' identically named property in any other class.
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
    ''' While algus_kpvSpecified is False the serializer skips this element entirely, whatever
    ''' algus_kpvField holds.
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
    ''' Reading XML that lacks lopp_kpv leaves this flag False and lopp_kpv at the default Date, so
    ''' check the flag before using the date.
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
    ''' XmlSerializer constructs a new instance when reading, so no handler is attached yet and the
    ''' events raised by its setter calls during deserialization go unheard.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
