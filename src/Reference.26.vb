' Declares XML-serializable data classes for one XML namespace: one class holds nine arrays of
' nested entries, and four hold flat records of codes, texts, dates and one flag. XmlSerializer
' works in both directions through the public properties, writing and reading elements in the
' sequence each property's Order gives. Because it assigns through the setters, PropertyChanged
' also fires during deserialization, not only on edits from code. Date and Boolean members that
' may be absent are paired with a Specified flag: the serializer checks the flag before writing
' and sets it after reading, so code that fills these objects must set both the value and its
' flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' XmlType binds this class's elements to the namespace shown, so a document whose elements carry a
''' different namespace will not fill these properties. DebuggerStepThrough makes the debugger step
''' over these one-line accessors. DesignerCategory("code") opens the class in the code editor
''' instead of a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_valismaa_ariyhing
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for arinimi. It stays Nothing until code assigns it or the serializer reads an
    ''' arinimi wrapper element.
    ''' </summary>
    Private arinimiField() As detailandmed_x6v3_va_arinimi
    
    ''' <summary>
    ''' Holds the entries read from or written to the asukoht wrapper element. It is Nothing when
    ''' that wrapper is absent.
    ''' </summary>
    Private asukohtField() As detailandmed_x6v3_va_asukoht
    
    ''' <summary>
    ''' This field and the six after it share one element type. Their arrays can move between
    ''' properties without conversion, and only the XML name and Order of each differ.
    ''' </summary>
    Private sarnane_eesti_oiguslik_vormField() As detailandmed_x6v3_va_sisu
    
    Private sarnane_eesti_oiguslik_vorm_markusField() As detailandmed_x6v3_va_sisu
    
    Private maa_mille_seaduse_alusel_tegutsebField() As detailandmed_x6v3_va_sisu
    
    Private maa_mille_seaduse_alusel_tegutseb_markusField() As detailandmed_x6v3_va_sisu
    
    Private registerField() As detailandmed_x6v3_va_sisu
    
    Private registreerimisnumberField() As detailandmed_x6v3_va_sisu
    
    Private majandusaasta_aruande_avalikustamise_kohustusField() As detailandmed_x6v3_va_sisu
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=0)>  _
    Public Property arinimi() As detailandmed_x6v3_va_arinimi()
        Get
            ' Returns the stored array reference, not a copy. Replacing one of its elements
            ' changes this object's state without any PropertyChanged notification.
            Return Me.arinimiField
        End Get
        Set
            ' The value is stored before the notification, so a handler that reads arinimi inside
            ' PropertyChanged already sees the new array.
            Me.arinimiField = value
            ' Raised even when the same array is assigned again, because there is no equality
            ' check. Handlers must tolerate repeated notifications.
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=1)>  _
    Public Property asukoht() As detailandmed_x6v3_va_asukoht()
        Get
            ' Order 1 places asukoht directly after arinimi. Once any member has an Order,
            ' XmlSerializer requires one on every serialized member, and no two may share a value.
            Return Me.asukohtField
        End Get
        Set
            Me.asukohtField = value
            Me.RaisePropertyChanged("asukoht")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=2)>  _
    Public Property sarnane_eesti_oiguslik_vorm() As detailandmed_x6v3_va_sisu()
        Get
            ' With item name "item" and IsNullable false, an array of three entries is written as
            ' one sarnane_eesti_oiguslik_vorm element with three item children. A zero-length
            ' array gives an empty wrapper element, and Nothing leaves the wrapper out.
            Return Me.sarnane_eesti_oiguslik_vormField
        End Get
        Set
            Me.sarnane_eesti_oiguslik_vormField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=3)>  _
    Public Property sarnane_eesti_oiguslik_vorm_markus() As detailandmed_x6v3_va_sisu()
        Get
            ' On reading, a missing wrapper leaves this property Nothing, while an empty wrapper
            ' gives a zero-length array. Callers should check for both before indexing.
            Return Me.sarnane_eesti_oiguslik_vorm_markusField
        End Get
        Set
            Me.sarnane_eesti_oiguslik_vorm_markusField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm_markus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=4)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb() As detailandmed_x6v3_va_sisu()
        Get
            ' Same element type as the neighbouring arrays. Only the element name and its Order of
            ' 4 set it apart.
            Return Me.maa_mille_seaduse_alusel_tegutsebField
        End Get
        Set
            Me.maa_mille_seaduse_alusel_tegutsebField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=5)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb_markus() As detailandmed_x6v3_va_sisu()
        Get
            ' Order 5 keeps this array directly after maa_mille_seaduse_alusel_tegutseb in the
            ' output.
            Return Me.maa_mille_seaduse_alusel_tegutseb_markusField
        End Get
        Set
            Me.maa_mille_seaduse_alusel_tegutseb_markusField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb_markus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=6)>  _
    Public Property register() As detailandmed_x6v3_va_sisu()
        Get
            ' Once Order is set, declaration position no longer controls the XML sequence. To move
            ' register elsewhere, change the Order values rather than moving the property in the
            ' class.
            Return Me.registerField
        End Get
        Set
            Me.registerField = value
            Me.RaisePropertyChanged("register")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=7)>  _
    Public Property registreerimisnumber() As detailandmed_x6v3_va_sisu()
        Get
            Return Me.registreerimisnumberField
        End Get
        Set
            ' Replacing the array is the only change that notifies. Editing its items in place
            ' does not.
            Me.registreerimisnumberField = value
            Me.RaisePropertyChanged("registreerimisnumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute([Order]:=8)>  _
    Public Property majandusaasta_aruande_avalikustamise_kohustus() As detailandmed_x6v3_va_sisu()
        Get
            ' Order 8 is the highest here, so this wrapper is the last child written for the
            ' object.
            Return Me.majandusaasta_aruande_avalikustamise_kohustusField
        End Get
        Set
            Me.majandusaasta_aruande_avalikustamise_kohustusField = value
            ' The string must match the property name exactly. Otherwise a binding on this
            ' property would never see the change.
            Me.RaisePropertyChanged("majandusaasta_aruande_avalikustamise_kohustus")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously inside the setter that raised the event, on the caller's thread.
    ''' A slow handler therefore slows every assignment, including those made during
    ''' deserialization.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so the setters work before any
        ' binding exists. The Sub is Protected so a subclass can notify for its own properties.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_x6v3_staatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' kirje_id and the other integer-typed members are held as String. DataType "integer" declares
    ''' the schema type xs:integer, but the value stays text in this class, so numbers of any length
    ''' pass through without numeric overflow.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    ''' <summary>
    ''' Unlike the members around it, kaardi_tyyp has no DataType, so it is plain string content.
    ''' </summary>
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' staatus and staatus_tekstina are separate elements at Order 5 and 6. Neither is derived from
    ''' the other here, so a caller building a record must set both.
    ''' </summary>
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so absence is tracked by algus_kpvFieldSpecified. Until it is
    ''' assigned, this field holds Date's default value, Date.MinValue.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' False by default, so a new instance writes no algus_kpv element even though the date field
    ''' always holds some value.
    ''' </summary>
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=0)>  _
    Public Property kirje_id() As String
        Get
            Return Me.kirje_idField
        End Get
        Set
            Me.kirje_idField = value
            ' Fires once per assignment. This includes the single assignment the serializer makes
            ' when it reads a kirje_id element.
            Me.RaisePropertyChanged("kirje_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=5)>  _
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=6)>  _
    Public Property staatus_tekstina() As String
        Get
            Return Me.staatus_tekstinaField
        End Get
        Set
            Me.staatus_tekstinaField = value
            Me.RaisePropertyChanged("staatus_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=7)>  _
    Public Property algus_kpv() As Date
        Get
            ' DataType "date" makes the serializer write only the calendar date, in yyyy-MM-dd
            ' form. Any time of day stored here is lost on a write and read round trip.
            Return Me.algus_kpvField
        End Get
        Set
            ' Assigning a date does not touch algus_kpvSpecified. Unless the caller also sets that
            ' to True, algus_kpv is left out when writing.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' The serializer reads this flag before writing algus_kpv, and False skips the
            ' element. XmlIgnore stops the flag itself from becoming an element.
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' The serializer sets this to True when it reads an algus_kpv element. After
            ' deserialization, False means the element was absent and algus_kpv holds only the
            ' default.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=8)>  _
    Public Property lopp_kpv() As Date
        Get
            ' Same pairing as algus_kpv, but the two flags are independent. A record may carry a
            ' start date without an end date, or the reverse.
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
    ''' Each class declares its own event and raiser instead of inheriting them, so subscriptions
    ''' are made per instance and per class.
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
Public Class detailandmed_x6v3_sundlopetamine
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' alus at Order 0 is integer-typed text, and alus_tekstina at Order 1 is plain text. The same
    ''' code-and-text pairing repeats for alajaotus, teate_avaldaja_registriosakond and
    ''' asukohajargne_kohus.
    ''' </summary>
    Private alusField As String
    
    Private alus_tekstinaField As String
    
    Private alajaotusField As String
    
    Private alajaotus_tekstinaField As String
    
    ''' <summary>
    ''' Paired with alajaotuse_kpvFieldSpecified, following the same rule as the other optional
    ''' dates.
    ''' </summary>
    Private alajaotuse_kpvField As Date
    
    Private alajaotuse_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' teade is a reference type, so Nothing alone marks it absent. The serializer skips a Nothing
    ''' string, so no Specified flag is needed here.
    ''' </summary>
    Private teadeField As String
    
    Private teate_kpvField As Date
    
    Private teate_kpvFieldSpecified As Boolean
    
    Private teate_avaldaja_registriosakondField As String
    
    Private teate_avaldaja_registriosakond_tekstinaField As String
    
    Private asukohajargne_kohusField As String
    
    Private asukohajargne_kohus_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=0)>  _
    Public Property alus() As String
        Get
            Return Me.alusField
        End Get
        Set
            Me.alusField = value
            Me.RaisePropertyChanged("alus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
    Public Property alus_tekstina() As String
        Get
            Return Me.alus_tekstinaField
        End Get
        Set
            Me.alus_tekstinaField = value
            Me.RaisePropertyChanged("alus_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=2)>  _
    Public Property alajaotus() As String
        Get
            Return Me.alajaotusField
        End Get
        Set
            Me.alajaotusField = value
            Me.RaisePropertyChanged("alajaotus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
    Public Property alajaotus_tekstina() As String
        Get
            Return Me.alajaotus_tekstinaField
        End Get
        Set
            Me.alajaotus_tekstinaField = value
            Me.RaisePropertyChanged("alajaotus_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=4)>  _
    Public Property alajaotuse_kpv() As Date
        Get
            ' Order 4 places this date between alajaotus_tekstina and teade. When
            ' alajaotuse_kpvSpecified is False, the output goes straight from Order 3 to Order 5.
            Return Me.alajaotuse_kpvField
        End Get
        Set
            Me.alajaotuse_kpvField = value
            Me.RaisePropertyChanged("alajaotuse_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property alajaotuse_kpvSpecified() As Boolean
        Get
            Return Me.alajaotuse_kpvFieldSpecified
        End Get
        Set
            Me.alajaotuse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("alajaotuse_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=5)>  _
    Public Property teade() As String
        Get
            Return Me.teadeField
        End Get
        Set
            Me.teadeField = value
            Me.RaisePropertyChanged("teade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=6)>  _
    Public Property teate_kpv() As Date
        Get
            ' Only the date part is written, because DataType is "date".
            Return Me.teate_kpvField
        End Get
        Set
            Me.teate_kpvField = value
            Me.RaisePropertyChanged("teate_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property teate_kpvSpecified() As Boolean
        Get
            ' True after a teate_kpv element has been read. It must be set to True by hand before
            ' writing a date assigned from code.
            Return Me.teate_kpvFieldSpecified
        End Get
        Set
            Me.teate_kpvFieldSpecified = value
            Me.RaisePropertyChanged("teate_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=7)>  _
    Public Property teate_avaldaja_registriosakond() As String
        Get
            Return Me.teate_avaldaja_registriosakondField
        End Get
        Set
            Me.teate_avaldaja_registriosakondField = value
            Me.RaisePropertyChanged("teate_avaldaja_registriosakond")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=8)>  _
    Public Property teate_avaldaja_registriosakond_tekstina() As String
        Get
            Return Me.teate_avaldaja_registriosakond_tekstinaField
        End Get
        Set
            Me.teate_avaldaja_registriosakond_tekstinaField = value
            Me.RaisePropertyChanged("teate_avaldaja_registriosakond_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=9)>  _
    Public Property asukohajargne_kohus() As String
        Get
            ' Integer-typed text at Order 9. Its readable counterpart follows at Order 10.
            Return Me.asukohajargne_kohusField
        End Get
        Set
            Me.asukohajargne_kohusField = value
            Me.RaisePropertyChanged("asukohajargne_kohus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=10)>  _
    Public Property asukohajargne_kohus_tekstina() As String
        Get
            Return Me.asukohajargne_kohus_tekstinaField
        End Get
        Set
            Me.asukohajargne_kohus_tekstinaField = value
            Me.RaisePropertyChanged("asukohajargne_kohus_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here see every setter in this class, including both date flags.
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
Public Class detailandmed_x6v3_teg_aeg
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class repeats the first five identifier members of the status record, with the same
    ''' names, types and Orders 0 to 4.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private tyypField As String
    
    Private tyyp_tekstinaField As String
    
    Private sisuField As String
    
    ''' <summary>
    ''' Unlike algus_kpv below, periood_algus_kpv and periood_lopp_kpv are untyped strings. Their
    ''' text is kept as sent and never parsed as a date, and Nothing leaves the element out.
    ''' </summary>
    Private periood_algus_kpvField As String
    
    Private periood_lopp_kpvField As String
    
    ''' <summary>
    ''' periood and periood_tekstina at Orders 10 and 11 form another code-and-text pair, both held
    ''' as plain strings.
    ''' </summary>
    Private perioodField As String
    
    Private periood_tekstinaField As String
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=0)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=5)>  _
    Public Property tyyp() As String
        Get
            Return Me.tyypField
        End Get
        Set
            Me.tyypField = value
            Me.RaisePropertyChanged("tyyp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=6)>  _
    Public Property tyyp_tekstina() As String
        Get
            Return Me.tyyp_tekstinaField
        End Get
        Set
            Me.tyyp_tekstinaField = value
            Me.RaisePropertyChanged("tyyp_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=7)>  _
    Public Property sisu() As String
        Get
            ' Free text at Order 7. Nothing omits the element.
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=8)>  _
    Public Property periood_algus_kpv() As String
        Get
            Return Me.periood_algus_kpvField
        End Get
        Set
            Me.periood_algus_kpvField = value
            Me.RaisePropertyChanged("periood_algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=9)>  _
    Public Property periood_lopp_kpv() As String
        Get
            Return Me.periood_lopp_kpvField
        End Get
        Set
            Me.periood_lopp_kpvField = value
            Me.RaisePropertyChanged("periood_lopp_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=10)>  _
    Public Property periood() As String
        Get
            Return Me.perioodField
        End Get
        Set
            Me.perioodField = value
            Me.RaisePropertyChanged("periood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=11)>  _
    Public Property periood_tekstina() As String
        Get
            Return Me.periood_tekstinaField
        End Get
        Set
            Me.periood_tekstinaField = value
            Me.RaisePropertyChanged("periood_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=12)>  _
    Public Property algus_kpv() As Date
        Get
            ' Orders 12 and 13 put the two typed dates last. Each is written only when its
            ' Specified flag is True.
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
            ' Setting the flag alone, without a date, writes Date.MinValue as the element's
            ' content.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=13)>  _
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
    ''' Also fires for the Specified flags, so a handler can tell a date becoming present apart from
    ''' a change in its value.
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
Public Class detailandmed_x6v3_raamatupidamiskohustus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Here sisu is a Boolean rather than text, so it gets sisuFieldSpecified. With the flag False,
    ''' sisu is omitted. With the flag True, a False value is written as "false".
    ''' </summary>
    Private sisuField As Boolean
    
    ''' <summary>
    ''' Lets "not stated" differ from false, which a bare Boolean cannot express.
    ''' </summary>
    Private sisuFieldSpecified As Boolean
    
    Private algus_kpvField As Date
    
    Private algus_kpvFieldSpecified As Boolean
    
    Private lopp_kpvField As Date
    
    Private lopp_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=0)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", [Order]:=4)>  _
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
    <System.Xml.Serialization.XmlElementAttribute([Order]:=5)>  _
    Public Property sisu() As Boolean
        Get
            ' The serializer writes xs:boolean as "true" or "false", and on reading it also
            ' accepts "1" and "0".
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sisuSpecified() As Boolean
        Get
            Return Me.sisuFieldSpecified
        End Get
        Set
            ' The serializer sets this to True when it reads a sisu element, whether that
            ' element's value is true or false.
            Me.sisuFieldSpecified = value
            Me.RaisePropertyChanged("sisuSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=6)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' Only the date part survives serialization. The value is written only when
            ' algus_kpvSpecified is True.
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", [Order]:=7)>  _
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
            ' Independent of algus_kpvSpecified, so an open-ended record leaves this False while
            ' its start date is written.
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is Me, so one handler attached to several records can tell which record changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
