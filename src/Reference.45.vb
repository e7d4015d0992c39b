' Declares plain data classes that XmlSerializer maps to and from XML elements in one namespace,
' with one class per record type. One class also nests an array of another type. Every public
' property stores its value in a private backing field and then calls RaisePropertyChanged, so any
' INotifyPropertyChanged listener, such as a data-bound view, sees each assignment. The Order
' values set the element sequence on the wire; the order in which fields are declared does not.
' Optional Date and Decimal elements each have a paired XmlIgnore Boolean ending in Specified. The
' serializer checks that flag before writing and sets it after reading, and callers must keep each
' pair in step themselves.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Record type for one detailandmed_v5_osa_pant entry. XmlType puts its elements in the producer
''' namespace, so an input element binds only when it carries that namespace. Every serialized
''' member has an Order value, and XmlSerializer rejects a type where only some members have one.
''' Any element added here therefore needs its own Order, and renumbering changes the sequence that
''' other parties must follow. DebuggerStepThrough makes the debugger step over all of these
''' accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_osa_pant
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as String even though the XML type is integer. xs:integer has no fixed size, so text
    ''' longer than any .NET numeric type can hold still round-trips. Nothing here checks that the
    ''' text is made of digits.
    ''' </summary>
    Private kirje_idField As String
    
    ''' <summary>
    ''' Plain string element. When it is Nothing the serializer writes no element, so
    ''' reference-typed members need no Specified flag, unlike the Date and Decimal members below.
    ''' </summary>
    Private osapant_voi_tingimuslik_voorandamineField As String
    
    Private osa_omaniku_liikField As String
    
    Private osa_omaniku_isikukood_registrikoodField As String
    
    Private osa_omaniku_valis_koodField As String
    
    ''' <summary>
    ''' Value-type field whose default is the minimum Date. It reaches the XML only when
    ''' osa_omaniku_synniaegFieldSpecified is True, which keeps that default from being sent as if
    ''' it were a real value.
    ''' </summary>
    Private osa_omaniku_synniaegField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            ' The value is assigned before the event is raised, so a handler that reads kirje_id
            ' back gets the new value. The event fires on every assignment, even when the value is
            ' unchanged. It also fires while XmlSerializer fills a newly created object, though no
            ' handler can be attached to that object yet.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property osapant_voi_tingimuslik_voorandamine() As String
        Get
            Return Me.osapant_voi_tingimuslik_voorandamineField
        End Get
        Set
            Me.osapant_voi_tingimuslik_voorandamineField = value
            Me.RaisePropertyChanged("osapant_voi_tingimuslik_voorandamine")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property osa_omaniku_liik() As String
        Get
            Return Me.osa_omaniku_liikField
        End Get
        Set
            Me.osa_omaniku_liikField = value
            Me.RaisePropertyChanged("osa_omaniku_liik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property osa_omaniku_isikukood_registrikood() As String
        Get
            Return Me.osa_omaniku_isikukood_registrikoodField
        End Get
        Set
            Me.osa_omaniku_isikukood_registrikoodField = value
            Me.RaisePropertyChanged("osa_omaniku_isikukood_registrikood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property osa_omaniku_valis_kood() As String
        Get
            Return Me.osa_omaniku_valis_koodField
        End Get
        Set
            Me.osa_omaniku_valis_koodField = value
            Me.RaisePropertyChanged("osa_omaniku_valis_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property osa_omaniku_synniaeg() As Date
        Get
            ' DataType date makes the serializer write only the calendar day, so any time of day
            ' stored here is dropped on output. A value read back has its time at midnight. For
            ' example, a value holding a given day at 14:30 comes back as that same day at 00:00.
            Return Me.osa_omaniku_synniaegField
        End Get
        Set
            ' Setting the date does not change osa_omaniku_synniaegSpecified. If that flag is
            ' still False the element is not written at all, so a caller filling this object for
            ' output must set both members.
            Me.osa_omaniku_synniaegField = value
            Me.RaisePropertyChanged("osa_omaniku_synniaeg")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osa_omaniku_synniaegSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer reads it before
            ' writing osa_omaniku_synniaeg and sets it to True after reading that element. After
            ' deserialization, False therefore means the element was absent and the date holds its
            ' default.
            Return Me.osa_omaniku_synniaegFieldSpecified
        End Get
        Set
            Me.osa_omaniku_synniaegFieldSpecified = value
            Me.RaisePropertyChanged("osa_omaniku_synniaegSpecified")
        End Set
    End Property
    ''' <summary>
    ''' Starts False, so a new object omits the date element until a caller sets the flag.
    ''' </summary>
    Private osa_omaniku_synniaegFieldSpecified As Boolean
    
    Private osa_omaniku_nimiField As String
    
    Private osa_omaniku_eesnimiField As String
    
    ''' <summary>
    ''' Decimal, so it can never be Nothing. Whether it is written depends on
    ''' osa_suurusFieldSpecified, not on its value.
    ''' </summary>
    Private osa_suurusField As Decimal
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property osa_omaniku_nimi() As String
        Get
            Return Me.osa_omaniku_nimiField
        End Get
        Set
            Me.osa_omaniku_nimiField = value
            Me.RaisePropertyChanged("osa_omaniku_nimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property osa_omaniku_eesnimi() As String
        Get
            Return Me.osa_omaniku_eesnimiField
        End Get
        Set
            Me.osa_omaniku_eesnimiField = value
            Me.RaisePropertyChanged("osa_omaniku_eesnimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property osa_suurus() As Decimal
        Get
            Return Me.osa_suurusField
        End Get
        Set
            ' In this field a value of 0 and a missing value look the same. Only
            ' osa_suurusSpecified tells them apart, both when writing and after reading.
            Me.osa_suurusField = value
            Me.RaisePropertyChanged("osa_suurus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osa_suurusSpecified() As Boolean
        Get
            ' Works like the date flags. True writes osa_suurus even when it is 0, and False
            ' leaves it out. After reading, True marks that the element was in the input.
            Return Me.osa_suurusFieldSpecified
        End Get
        Set
            Me.osa_suurusFieldSpecified = value
            Me.RaisePropertyChanged("osa_suurusSpecified")
        End Set
    End Property
    Private osa_suurusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Another integer-typed element held as String, for the same reason as kirje_id and with the
    ''' same lack of checks.
    ''' </summary>
    Private osapandi_jarjekohtField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
    Public Property osapandi_jarjekoht() As String
        Get
            Return Me.osapandi_jarjekohtField
        End Get
        Set
            Me.osapandi_jarjekohtField = value
            Me.RaisePropertyChanged("osapandi_jarjekoht")
        End Set
    End Property
    
    Private osapandi_kirjeldusField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property osapandi_kirjeldus() As String
        Get
            Return Me.osapandi_kirjeldusField
        End Get
        Set
            Me.osapandi_kirjeldusField = value
            Me.RaisePropertyChanged("osapandi_kirjeldus")
        End Set
    End Property
    
    ''' <summary>
    ''' Date paired with osapandi_algus_kpvFieldSpecified. It follows the same write and read rules
    ''' as osa_omaniku_synniaeg, including the loss of any time of day.
    ''' </summary>
    Private osapandi_algus_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
    Public Property osapandi_algus_kpv() As Date
        Get
            Return Me.osapandi_algus_kpvField
        End Get
        Set
            ' The start date is stored on its own. Nothing here relates it to osapandi_lopp_kpv,
            ' so any ordering between the two is left to callers.
            Me.osapandi_algus_kpvField = value
            Me.RaisePropertyChanged("osapandi_algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osapandi_algus_kpvSpecified() As Boolean
        Get
            Return Me.osapandi_algus_kpvFieldSpecified
        End Get
        Set
            Me.osapandi_algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("osapandi_algus_kpvSpecified")
        End Set
    End Property
    Private osapandi_algus_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' End date of the same kind. Its Specified flag is independent, so a start can be written
    ''' without an end, and an end without a start.
    ''' </summary>
    Private osapandi_lopp_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=12)>  _
    Public Property osapandi_lopp_kpv() As Date
        Get
            Return Me.osapandi_lopp_kpvField
        End Get
        Set
            Me.osapandi_lopp_kpvField = value
            Me.RaisePropertyChanged("osapandi_lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osapandi_lopp_kpvSpecified() As Boolean
        Get
            Return Me.osapandi_lopp_kpvFieldSpecified
        End Get
        Set
            Me.osapandi_lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("osapandi_lopp_kpvSpecified")
        End Set
    End Property
    Private osapandi_lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Array of detailandmed_v5_pandipidaja entries. It stays Nothing until a caller assigns it or
    ''' the serializer reads the element.
    ''' </summary>
    Private pandipidajadField() As detailandmed_v5_pandipidaja
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=13),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property pandipidajad() As detailandmed_v5_pandipidaja()
        Get
            ' Returns the stored array itself, so changing an entry in place raises no
            ' PropertyChanged. Only assigning an array through the setter raises it.
            Return Me.pandipidajadField
        End Get
        Set
            ' XmlArray wraps the entries in one pandipidajad element at Order 13, with an item
            ' child for each entry. Because IsNullable is False, Nothing entries produce no item
            ' element, and a Nothing array leaves out the wrapper element as well.
            Me.pandipidajadField = value
            Me.RaisePropertyChanged("pandipidajad")
        End Set
    End Property
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so the setters work on objects that
    ''' nobody listens to.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived type can raise the event for its own members. Each setter passes its
    ''' own property name as a literal, and binding code matches on that exact text. Renaming a
    ''' property therefore means changing its literal too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the thread doing the assignment and finish before the
        ' setter returns. Me is passed as sender, with a new PropertyChangedEventArgs on each
        ' call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_esindusoiguse_eritingimus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First field of detailandmed_v5_esindusoiguse_eritingimus, whose Order values run from 0 to
    ''' 9. kirje_id, kaardi_piirkond, kaardi_nr and kande_nr are all typed integer in XML but held
    ''' as String. Their text passes through with no range or digit checks.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    ''' <summary>
    ''' kaardi_tyyp is a plain string even though its neighbours are integer-typed. Its element is
    ''' left out when it is Nothing.
    ''' </summary>
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private esinduse_tyypField As String
    
    ''' <summary>
    ''' Stored next to esinduse_tyyp but not derived from it. The two are set and serialized
    ''' independently, so nothing keeps them in agreement.
    ''' </summary>
    Private esinduse_tyyp_tekstinaField As String
    
    Private esinduse_sisuField As String
    
    ''' <summary>
    ''' algus_kpv and lopp_kpv are the only value-type members in this class, which is why they are
    ''' the only ones with Specified flags.
    ''' </summary>
    Private algus_kpvField As Date
    
    Private lopp_kpvField As Date
    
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
    Public Property esinduse_tyyp() As String
        Get
            Return Me.esinduse_tyypField
        End Get
        Set
            Me.esinduse_tyypField = value
            Me.RaisePropertyChanged("esinduse_tyyp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property esinduse_tyyp_tekstina() As String
        Get
            Return Me.esinduse_tyyp_tekstinaField
        End Get
        Set
            Me.esinduse_tyyp_tekstinaField = value
            Me.RaisePropertyChanged("esinduse_tyyp_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property esinduse_sisu() As String
        Get
            Return Me.esinduse_sisuField
        End Get
        Set
            Me.esinduse_sisuField = value
            Me.RaisePropertyChanged("esinduse_sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=8)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' Assigning the date does not mark it for output. algus_kpvSpecified must also be
            ' True, or the element is skipped.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' After reading, True means the algus_kpv element was present. False means it was
            ' absent and algus_kpv holds the Date default.
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    Private algus_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
    Public Property lopp_kpv() As Date
        Get
            Return Me.lopp_kpvField
        End Get
        Set
            ' No rule ties lopp_kpv to algus_kpv. Each is written only under its own flag, so
            ' either one can appear alone.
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
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each class declares its own event and raiser, and they share no base type beyond Object. A
    ''' handler must therefore subscribe to each object separately.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Behaves as in detailandmed_v5_osa_pant: handlers run synchronously, sender is Me, and
        ' each call creates one new argument object.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_esindusoiguse_normaalregulatsioon
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' detailandmed_v5_esindusoiguse_normaalregulatsioon carries just two string elements, roll at
    ''' Order 0 and sisu at Order 1. With no value-type members it needs no Specified flags, and a
    ''' Nothing value simply leaves its element out.
    ''' </summary>
    Private rollField As String
    
    Private sisuField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property roll() As String
        Get
            Return Me.rollField
        End Get
        Set
            Me.rollField = value
            ' Raised even when roll is set to the value it already holds. Listeners that refresh
            ' on change may therefore run when nothing has actually changed.
            Me.RaisePropertyChanged("roll")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' Implements the interface event, so binding code that looks for INotifyPropertyChanged finds
    ''' it on this type.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class detailandmed_v5_kaardile_kantud_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First field of detailandmed_v5_kaardile_kantud_isik, the largest class, with elements at
    ''' Order 0 to 33. The same four integer-typed identifiers as in
    ''' detailandmed_v5_esindusoiguse_eritingimus are held as String here as well.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private isiku_tyypField As String
    
    Private isiku_rollField As String
    
    ''' <summary>
    ''' The _tekstina members sit beside the member they accompany, as isiku_roll_tekstina does
    ''' beside isiku_roll. Each is its own element, and nothing here fills one from the other.
    ''' </summary>
    Private isiku_roll_tekstinaField As String
    
    Private eesnimiField As String
    
    Private nimi_arinimiField As String
    
    Private isikukood_registrikoodField As String
    
    Private valis_koodField As String
    
    Private valis_kood_riikField As String
    
    ''' <summary>
    ''' Fields up to Order 13 are grouped here, and the rest are declared beside their properties
    ''' further down. Where a field is declared has no effect on the XML, because Order alone sets
    ''' the element sequence.
    ''' </summary>
    Private valis_kood_riik_tekstinaField As String
    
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
    Public Property isiku_tyyp() As String
        Get
            Return Me.isiku_tyypField
        End Get
        Set
            Me.isiku_tyypField = value
            Me.RaisePropertyChanged("isiku_tyyp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property isiku_roll() As String
        Get
            Return Me.isiku_rollField
        End Get
        Set
            Me.isiku_rollField = value
            Me.RaisePropertyChanged("isiku_roll")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property isiku_roll_tekstina() As String
        Get
            Return Me.isiku_roll_tekstinaField
        End Get
        Set
            Me.isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("isiku_roll_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property eesnimi() As String
        Get
            Return Me.eesnimiField
        End Get
        Set
            Me.eesnimiField = value
            Me.RaisePropertyChanged("eesnimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property nimi_arinimi() As String
        Get
            Return Me.nimi_arinimiField
        End Get
        Set
            Me.nimi_arinimiField = value
            Me.RaisePropertyChanged("nimi_arinimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property isikukood_registrikood() As String
        Get
            Return Me.isikukood_registrikoodField
        End Get
        Set
            Me.isikukood_registrikoodField = value
            Me.RaisePropertyChanged("isikukood_registrikood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property valis_kood() As String
        Get
            Return Me.valis_koodField
        End Get
        Set
            Me.valis_koodField = value
            Me.RaisePropertyChanged("valis_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property valis_kood_riik() As String
        Get
            Return Me.valis_kood_riikField
        End Get
        Set
            Me.valis_kood_riikField = value
            Me.RaisePropertyChanged("valis_kood_riik")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    ''' Date with a Specified flag. It is written only when synniaegSpecified is True and is reduced
    ''' to the calendar day by DataType date.
    ''' </summary>
    Private synniaegField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=14)>  _
    Public Property synniaeg() As Date
        Get
            Return Me.synniaegField
        End Get
        Set
            ' Assigning synniaeg leaves synniaegSpecified unchanged, so both must be set to send
            ' the date.
            Me.synniaegField = value
            Me.RaisePropertyChanged("synniaeg")
        End Set
    End Property
    
    '''<remarks/>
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
    Private synniaegFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal with a Specified flag. A value of 0 with the flag False writes nothing, while 0 with
    ''' the flag True writes the element with a zero value.
    ''' </summary>
    Private osamaksField As Decimal
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property osamaks() As Decimal
        Get
            Return Me.osamaksField
        End Get
        Set
            ' osamaks and osamaksu_valuuta are set independently. Nothing ties the currency text
            ' to whether an amount is marked for output, so a currency can be written without an
            ' amount.
            Me.osamaksField = value
            Me.RaisePropertyChanged("osamaks")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property osamaksSpecified() As Boolean
        Get
            Return Me.osamaksFieldSpecified
        End Get
        Set
            Me.osamaksFieldSpecified = value
            Me.RaisePropertyChanged("osamaksSpecified")
        End Set
    End Property
    ''' <summary>
    ''' Starts False, like every Specified field, so a new object writes no osamaks element.
    ''' </summary>
    Private osamaksFieldSpecified As Boolean
    
    Private osamaksu_valuutaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property osamaksu_valuuta() As String
        Get
            Return Me.osamaksu_valuutaField
        End Get
        Set
            Me.osamaksu_valuutaField = value
            Me.RaisePropertyChanged("osamaksu_valuuta")
        End Set
    End Property
    
    Private osamaksu_valuuta_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property osamaksu_valuuta_tekstina() As String
        Get
            Return Me.osamaksu_valuuta_tekstinaField
        End Get
        Set
            Me.osamaksu_valuuta_tekstinaField = value
            Me.RaisePropertyChanged("osamaksu_valuuta_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Third optional Date in this class. It follows the same flag rules as synniaeg, algus_kpv and
    ''' lopp_kpv.
    ''' </summary>
    Private volituste_loppemise_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=18)>  _
    Public Property volituste_loppemise_kpv() As Date
        Get
            Return Me.volituste_loppemise_kpvField
        End Get
        Set
            Me.volituste_loppemise_kpvField = value
            Me.RaisePropertyChanged("volituste_loppemise_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property volituste_loppemise_kpvSpecified() As Boolean
        Get
            Return Me.volituste_loppemise_kpvFieldSpecified
        End Get
        Set
            Me.volituste_loppemise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("volituste_loppemise_kpvSpecified")
        End Set
    End Property
    Private volituste_loppemise_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Address data starts here at Order 19, as a run of separate strings. None of them is computed
    ''' from another.
    ''' </summary>
    Private aadress_riikField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    Private aadress_riik_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property aadress_riik_tekstina() As String
        Get
            Return Me.aadress_riik_tekstinaField
        End Get
        Set
            Me.aadress_riik_tekstinaField = value
            Me.RaisePropertyChanged("aadress_riik_tekstina")
        End Set
    End Property
    
    Private aadress_ehakField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property aadress_ehak() As String
        Get
            Return Me.aadress_ehakField
        End Get
        Set
            Me.aadress_ehakField = value
            Me.RaisePropertyChanged("aadress_ehak")
        End Set
    End Property
    
    Private aadress_ehak_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property aadress_ehak_tekstina() As String
        Get
            Return Me.aadress_ehak_tekstinaField
        End Get
        Set
            Me.aadress_ehak_tekstinaField = value
            Me.RaisePropertyChanged("aadress_ehak_tekstina")
        End Set
    End Property
    
    Private aadress_tanav_maja_korterField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property aadress_tanav_maja_korter() As String
        Get
            Return Me.aadress_tanav_maja_korterField
        End Get
        Set
            Me.aadress_tanav_maja_korterField = value
            Me.RaisePropertyChanged("aadress_tanav_maja_korter")
        End Set
    End Property
    
    ''' <summary>
    ''' The aadress_ads__ members at Order 24 to 30 are each a plain string element, and none is
    ''' parsed. An identifier-like value such as aadress_ads__adr_id is kept as text rather than as
    ''' a number, so no DataType check applies to it.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    Private aadress_ads__adr_idField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    ''' <summary>
    ''' aadress_ads__ads_normaliseeritud_taisaadress and its _tapsustus companion at Order 29 are
    ''' stored separately. Setting one leaves the other untouched.
    ''' </summary>
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    Private aadress_ads__adob_idField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    Private aadress_ads__koodaadressField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    Private aadress_ads__tyypField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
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
    ''' Order 31 and 32 hold the last value-type members, algus_kpv and lopp_kpv. Each is gated by
    ''' its own Specified flag, exactly as in detailandmed_v5_esindusoiguse_eritingimus.
    ''' </summary>
    Private algus_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=31)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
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
            ' The serializer sets this to True when algus_kpv was read from the input. Callers
            ' building output must set it themselves.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=32)>  _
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
    Private lopp_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Final element, at Order 33. It is a plain string with no format check and is left out of the
    ''' XML when Nothing.
    ''' </summary>
    Private emailField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("email")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared per class, like the others, so handlers must be attached to each
    ''' detailandmed_v5_kaardile_kantud_isik object separately.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Every setter above calls this with its own property name. As a result, each public
        ' property of the class notifies on assignment, including the Specified flags.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
