' Defines XmlSerializer data classes in a single XML namespace; they mirror one nested response
' structure. detailandmed_v6_valismaa_ariyhing is the root shown here. It holds arrays of the
' three *_va_* item classes, and the XML reader fills them from wrapper elements.
' detailandmed_v6_staatus and detailandmed_v6_sundlopetamine are standalone records of the same
' style. Every class stores each value in a private backing field and raises PropertyChanged from
' every setter. Optional dates use the serializer's paired *Specified flags, so callers must set a
' date and its flag together.
Option Compare Text
Option Strict On
Option Explicit On



''' <summary>
''' Item type for one content entry. Its elements are read and written in Order 0 to 8: five
''' numbering elements, the content pair, then two optional dates. XmlSerializer requires every
''' serialized member of a type to carry an Order once any member does, so a new property here also
''' needs a unique Order value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_va_sisu
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as String even though the element is declared xs:integer. A 25-digit value is longer
    ''' than Long's 19-digit maximum of 9223372036854775807, yet it still round-trips unchanged as
    ''' text.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    Private sisuField As String
    
    Private sisu_tekstinaField As String
    
    ''' <summary>
    ''' A Date cannot be Nothing, so an absent element leaves this at Date.MinValue. The companion
    ''' flag below is what distinguishes absent from present.
    ''' </summary>
    Private algus_kpvField As Date
    
    ''' <summary>
    ''' Backs algus_kpvSpecified. XmlSerializer sets it to True when the element is read. When it is
    ''' False, the element is left out on write whatever algus_kpvField holds.
    ''' </summary>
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
            ' The value is stored before the notification, so a handler that reads kirje_id back
            ' sees the new value. No equality check is made, so assigning the same value twice
            ' raises two events.
            Me.kirje_idField = value
            ' The name is a string literal, not tied to the property by the compiler. Renaming the
            ' property without editing this text leaves listeners bound to the old name.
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
            Return Me.sisuField
        End Get
        Set
            Me.sisuField = value
            Me.RaisePropertyChanged("sisu")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=7)>  _
    Public Property algus_kpv() As Date
        Get
            ' DataType "date" makes the serializer write only the calendar day. A value holding
            ' 14:30 on some day is written as that day and reads back at midnight.
            Return Me.algus_kpvField
        End Get
        Set
            ' Setting the date does not touch algus_kpvSpecified. A caller who assigns a date but
            ' leaves the flag False gets no algus_kpv element in the output.
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. The serializer finds it by the
            ' "Specified" name suffix and uses it only to decide whether algus_kpv is emitted.
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Raises its own notification under the flag's name, separate from the one raised for
            ' algus_kpv. Listeners watching both must handle two events when a caller sets both.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' Handlers receive the instance as sender and the property name in the event arguments. The
    ''' same pattern repeats in every class here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a subclass can raise notifications for members it adds, using the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent with no subscribed handlers does nothing, so setters are
        ' safe to call before anyone listens. A new PropertyChangedEventArgs is allocated on every
        ' set.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_va_asukoht
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Item type for one address entry. It shares the first five numbering elements and the two
    ''' trailing optional dates with detailandmed_v6_va_sisu. Between them, four plain string
    ''' elements occupy Order 5 to 8, which pushes the dates to Order 9 and 10.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Written as a plain string element with no DataType. Whatever text is stored is emitted as
    ''' is.
    ''' </summary>
    Private aadress_riikField As String
    
    ''' <summary>
    ''' Filled independently of aadress_riikField. Setting one never updates the other.
    ''' </summary>
    Private aadress_riik_tekstinaField As String
    
    Private aadressField As String
    
    ''' <summary>
    ''' Plain String, so leading zeros or letters in the value are preserved exactly as supplied.
    ''' </summary>
    Private postiindeksField As String
    
    ''' <summary>
    ''' Same absent-versus-default rule as in the other classes. The value only reaches the XML when
    ''' algus_kpvFieldSpecified is True.
    ''' </summary>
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
    Public Property aadress_riik() As String
        Get
            Return Me.aadress_riikField
        End Get
        Set
            Me.aadress_riikField = value
            Me.RaisePropertyChanged("aadress_riik")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=9)>  _
    Public Property algus_kpv() As Date
        Get
            Return Me.algus_kpvField
        End Get
        Set
            ' Assigning the date raises only "algus_kpv". The Specified flag keeps its previous
            ' value and must be set separately.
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
            ' Deserialization sets this to True whenever the algus_kpv element is present. An
            ' instance read from XML without the element keeps False and a Date.MinValue date.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=10)>  _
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
    ''' Each class declares its own event and raiser rather than sharing a base class, so these
    ''' members repeat per type.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is always Me, so a handler subscribed to several items can tell which one
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_va_arinimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Item type for a name entry. It carries a single sisu string with no companion text element,
    ''' so its dates sit at Order 6 and 7 instead of 7 and 8 as in detailandmed_v6_va_sisu.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' Plain string element at Order 5. With no DataType it is written as text without any numeric
    ''' check.
    ''' </summary>
    Private sisuField As String
    
    ''' <summary>
    ''' The element is declared as DataType "date", so only the day part survives a round trip.
    ''' </summary>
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
            Return Me.sisuField
        End Get
        Set
            ' The field is replaced before the event fires, so handlers always observe the
            ' post-assignment value.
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
            Me.algus_kpvField = value
            Me.RaisePropertyChanged("algus_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            ' Read by XmlSerializer during writing to decide whether the algus_kpv element
            ' appears.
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
            ' The flag is stored without reference to lopp_kpvField. Setting it True with no date
            ' assigned writes Date.MinValue as the element's day.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers attached here are not notified when an object that holds this item replaces the
    ''' whole array.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_valismaa_ariyhing
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The root shown here holds nine wrapped lists in Order 0 to 8. Each list is written as an
    ''' element named after its property, containing one "item" child per array entry. A Nothing
    ''' array writes no wrapper at all, while an empty array writes an empty wrapper.
    ''' </summary>
    Private arinimiField() As detailandmed_v6_va_arinimi
    
    ''' <summary>
    ''' Holds detailandmed_v6_va_asukoht entries. Array length is not limited here; the serializer
    ''' writes every entry in index order.
    ''' </summary>
    Private asukohtField() As detailandmed_v6_va_asukoht
    
    ''' <summary>
    ''' This and the six arrays after it all use detailandmed_v6_va_sisu. Their entries differ only
    ''' by which wrapper element they were read from.
    ''' </summary>
    Private sarnane_eesti_oiguslik_vormField() As detailandmed_v6_va_sisu
    
    Private sarnane_eesti_oiguslik_vorm_markusField() As detailandmed_v6_va_sisu
    
    Private maa_mille_seaduse_alusel_tegutsebField() As detailandmed_v6_va_sisu
    
    Private maa_mille_seaduse_alusel_tegutseb_markusField() As detailandmed_v6_va_sisu
    
    Private registerField() As detailandmed_v6_va_sisu
    
    Private registreerimisnumberField() As detailandmed_v6_va_sisu
    
    Private majandusaasta_aruande_avalikustamise_kohustusField() As detailandmed_v6_va_sisu
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property arinimi() As detailandmed_v6_va_arinimi()
        Get
            ' Returns the stored array itself. Changing an element in place, or a property of an
            ' item, raises no event on this object; only assigning a new array does.
            Return Me.arinimiField
        End Get
        Set
            ' Replaces the reference. The array passed in is stored as given, so later changes the
            ' caller makes to it show through this property.
            Me.arinimiField = value
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property asukoht() As detailandmed_v6_va_asukoht()
        Get
            ' After deserialization this stays Nothing if the asukoht wrapper was absent from the
            ' XML. Callers must check for Nothing before indexing.
            Return Me.asukohtField
        End Get
        Set
            Me.asukohtField = value
            Me.RaisePropertyChanged("asukoht")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property sarnane_eesti_oiguslik_vorm() As detailandmed_v6_va_sisu()
        Get
            ' If the XML had the wrapper with no "item" children, this is non-Nothing with zero
            ' length. Both this and Nothing mean there are no entries.
            Return Me.sarnane_eesti_oiguslik_vormField
        End Get
        Set
            Me.sarnane_eesti_oiguslik_vormField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property sarnane_eesti_oiguslik_vorm_markus() As detailandmed_v6_va_sisu()
        Get
            Return Me.sarnane_eesti_oiguslik_vorm_markusField
        End Get
        Set
            Me.sarnane_eesti_oiguslik_vorm_markusField = value
            Me.RaisePropertyChanged("sarnane_eesti_oiguslik_vorm_markus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb() As detailandmed_v6_va_sisu()
        Get
            ' The attribute order on this property differs from its neighbours but has no effect.
            ' Output position comes only from the Order value, 4.
            Return Me.maa_mille_seaduse_alusel_tegutsebField
        End Get
        Set
            Me.maa_mille_seaduse_alusel_tegutsebField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
    Public Property maa_mille_seaduse_alusel_tegutseb_markus() As detailandmed_v6_va_sisu()
        Get
            Return Me.maa_mille_seaduse_alusel_tegutseb_markusField
        End Get
        Set
            Me.maa_mille_seaduse_alusel_tegutseb_markusField = value
            Me.RaisePropertyChanged("maa_mille_seaduse_alusel_tegutseb_markus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property register() As detailandmed_v6_va_sisu()
        Get
            ' The name is a keyword in some languages but is a valid identifier in Visual Basic.
            ' The element it maps to is written as "register".
            Return Me.registerField
        End Get
        Set
            Me.registerField = value
            Me.RaisePropertyChanged("register")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
    Public Property registreerimisnumber() As detailandmed_v6_va_sisu()
        Get
            Return Me.registreerimisnumberField
        End Get
        Set
            ' Assigning Nothing is allowed and raises the event. The next serialization then omits
            ' the registreerimisnumber wrapper.
            Me.registreerimisnumberField = value
            Me.RaisePropertyChanged("registreerimisnumber")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=8)>  _
    Public Property majandusaasta_aruande_avalikustamise_kohustus() As detailandmed_v6_va_sisu()
        Get
            Return Me.majandusaasta_aruande_avalikustamise_kohustusField
        End Get
        Set
            ' Last list in Order, 8, so its wrapper element closes the serialized content of this
            ' type.
            Me.majandusaasta_aruande_avalikustamise_kohustusField = value
            Me.RaisePropertyChanged("majandusaasta_aruande_avalikustamise_kohustus")
        End Set
    End Property
    
    ''' <summary>
    ''' Only whole-array assignments reach this event. Nothing here forwards PropertyChanged events
    ''' raised by the contained items.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passes through whatever name the setter supplied. Each setter here passes its own
        ' property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_staatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Status record with the same five leading numbering elements and two trailing optional dates
    ''' as detailandmed_v6_va_sisu. Its Order 5 and 6 slots hold staatus and staatus_tekstina
    ''' instead of the content pair.
    ''' </summary>
    Private kirje_idField As String
    
    Private kaardi_piirkondField As String
    
    Private kaardi_nrField As String
    
    Private kaardi_tyypField As String
    
    Private kande_nrField As String
    
    ''' <summary>
    ''' A plain string element. No list of allowed values is enforced by this class.
    ''' </summary>
    Private staatusField As String
    
    ''' <summary>
    ''' Independent of staatusField. The class keeps no rule tying the two together, so they can
    ''' disagree after separate assignments.
    ''' </summary>
    Private staatus_tekstinaField As String
    
    ''' <summary>
    ''' Same rule as elsewhere: Date.MinValue until set, and written only when
    ''' algus_kpvFieldSpecified is True.
    ''' </summary>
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
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            ' The new status is stored unconditionally and the event fires even if the text is
            ' unchanged.
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property algus_kpvSpecified() As Boolean
        Get
            Return Me.algus_kpvFieldSpecified
        End Get
        Set
            ' Must be set True along with algus_kpv for the date to be written. Clearing it drops
            ' the element without erasing the stored date.
            Me.algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("algus_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property lopp_kpvSpecified() As Boolean
        Get
            Return Me.lopp_kpvFieldSpecified
        End Get
        Set
            ' Setting this False omits lopp_kpv on the next write. The date stays stored and
            ' reappears if the flag is set again.
            Me.lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("lopp_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds a fresh PropertyChangedEventArgs for every call, naming the changed property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute,  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v6_sundlopetamine
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the other classes, this record has no numbering elements. It holds four integer-typed
    ''' codes, each followed by a free-text element, plus a message string and two optional dates,
    ''' in Order 0 to 10.
    ''' </summary>
    Private alusField As String
    
    Private alus_tekstinaField As String
    
    Private alajaotusField As String
    
    Private alajaotus_tekstinaField As String
    
    ''' <summary>
    ''' One of two optional dates in this class. Each has its own Specified flag, so either can be
    ''' present while the other is absent.
    ''' </summary>
    Private alajaotuse_kpvField As Date
    
    ''' <summary>
    ''' Backs alajaotuse_kpvSpecified. When this is False, the serializer skips the Order 4 element
    ''' on write.
    ''' </summary>
    Private alajaotuse_kpvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string at Order 5. It sits between the two dates in the output order.
    ''' </summary>
    Private teadeField As String
    
    ''' <summary>
    ''' Second optional date. It is written only when teate_kpvFieldSpecified is True, and only its
    ''' day part survives.
    ''' </summary>
    Private teate_kpvField As Date
    
    Private teate_kpvFieldSpecified As Boolean
    
    Private teate_avaldaja_registriosakondField As String
    
    Private teate_avaldaja_registriosakond_tekstinaField As String
    
    Private asukohajargne_kohusField As String
    
    Private asukohajargne_kohus_tekstinaField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property alus() As String
        Get
            ' Typed as String for an xs:integer element, so no numeric range applies. A value
            ' beyond Long's 19 digits is kept as written.
            Return Me.alusField
        End Get
        Set
            Me.alusField = value
            Me.RaisePropertyChanged("alus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property alajaotuse_kpv() As Date
        Get
            Return Me.alajaotuse_kpvField
        End Get
        Set
            ' The new date alone does not cause output. alajaotuse_kpvSpecified must also be True
            ' for the element to appear.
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
            ' Raised as "alajaotuse_kpvSpecified", separately from the date's own notification.
            Me.alajaotuse_kpvFieldSpecified = value
            Me.RaisePropertyChanged("alajaotuse_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=6)>  _
    Public Property teate_kpv() As Date
        Get
            Return Me.teate_kpvField
        End Get
        Set
            ' Stores the full Date including time of day. Only the calendar day is written when
            ' serialized.
            Me.teate_kpvField = value
            Me.RaisePropertyChanged("teate_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property teate_kpvSpecified() As Boolean
        Get
            Return Me.teate_kpvFieldSpecified
        End Get
        Set
            Me.teate_kpvFieldSpecified = value
            Me.RaisePropertyChanged("teate_kpvSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property teate_avaldaja_registriosakond() As String
        Get
            Return Me.teate_avaldaja_registriosakondField
        End Get
        Set
            ' Stored as text, so a value with a leading zero keeps it. A numeric type would drop
            ' it.
            Me.teate_avaldaja_registriosakondField = value
            Me.RaisePropertyChanged("teate_avaldaja_registriosakond")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=9)>  _
    Public Property asukohajargne_kohus() As String
        Get
            Return Me.asukohajargne_kohusField
        End Get
        Set
            ' Neither this nor the text element at Order 10 is derived from the other. Callers set
            ' both when both are wanted.
            Me.asukohajargne_kohusField = value
            Me.RaisePropertyChanged("asukohajargne_kohus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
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
    ''' Notifications cover only direct assignments to this record's properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A handler that throws will propagate the exception out of the setter that triggered it,
        ' after the field has already been updated.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
