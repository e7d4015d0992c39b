' Maps XML messages to plain classes that XmlSerializer writes and reads.
' ettevotjaMuudatusedTasuline_v1 wraps an ettevotja_muudatused_tasuline_paring as its keha.
' ettevotjaMuudatusedTasuline_v1Response pairs that same paring type with an
' ettevotja_muudatused_tasuline_vastus, which nests arrays of ettevotja_muudatus and, inside each,
' arrays of ettevotja_muudatuse_kanne. ettevotjaDokumentideLoetelu_v1Response follows the same
' paring-then-keha shape with a vastus listing ettevotja_dokument items. Each class has the same
' pattern: a private backing field, a public property whose XmlElement Order fixes element
' sequence, XmlIgnore'd Specified flags beside most optional value-type members, and a setter that
' raises PropertyChanged.
Option Compare Text
Option Strict On
Option Explicit On



''' <summary>
''' One element of ettevotja_muudatus.kanded. XmlType puts the class's elements in the namespace it
''' names, so incoming XML must use that namespace or none of these properties will bind.
''' Serializable also allows the runtime formatters to persist instances.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_muudatuse_kanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An Integer defaults to 0, which cannot be told apart from a missing element; the paired
    ''' Specified flag carries that difference.
    ''' </summary>
    Private registrikaardi_piirkondField As Integer
    
    ''' <summary>
    ''' Starts False, so a fresh instance writes no registrikaardi_piirkond element until this flag
    ''' is set to True.
    ''' </summary>
    Private registrikaardi_piirkondFieldSpecified As Boolean
    
    Private registrikaardi_tyypField As String
    
    Private registrikaardi_nrField As Integer
    
    Private registrikaardi_nrFieldSpecified As Boolean
    
    Private kande_nrField As Integer
    
    Private kande_nrFieldSpecified As Boolean
    
    Private kande_kuupaevField As Date
    
    Private kande_kuupaevFieldSpecified As Boolean
    
    Private kande_liikField As Integer
    
    Private kande_liikFieldSpecified As Boolean
    
    Private kande_liik_tekstField As String
    
    Private isikuandmedField As String
    
    ''' <summary>
    ''' All serialized members here carry an Order, and XmlSerializer requires this for every member
    ''' once any member has one. A new property added without Order makes building the serializer
    ''' for this type fail. Orders 0 to 7 fix the output sequence registrikaardi_piirkond,
    ''' registrikaardi_tyyp, registrikaardi_nr and so on, whatever the declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property registrikaardi_piirkond() As Integer
        Get
            Return Me.registrikaardi_piirkondField
        End Get
        Set
            Me.registrikaardi_piirkondField = value
            ' There is no equality check, so assigning the current value again still raises the
            ' event. The literal must match the property name exactly, because listeners look the
            ' property up by that string; renaming the property without this text breaks binding
            ' silently.
            Me.RaisePropertyChanged("registrikaardi_piirkond")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this with registrikaardi_piirkond by the Specified suffix: on write it
    ''' emits the element only when this is True, and on read it sets this True when the element is
    ''' present. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property registrikaardi_piirkondSpecified() As Boolean
        Get
            Return Me.registrikaardi_piirkondFieldSpecified
        End Get
        Set
            Me.registrikaardi_piirkondFieldSpecified = value
            Me.RaisePropertyChanged("registrikaardi_piirkondSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A String needs no Specified flag: a Nothing value is simply left out on write, and an absent
    ''' element leaves this Nothing on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property registrikaardi_tyyp() As String
        Get
            Return Me.registrikaardi_tyypField
        End Get
        Set
            Me.registrikaardi_tyypField = value
            Me.RaisePropertyChanged("registrikaardi_tyyp")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when registrikaardi_nrSpecified is True, otherwise omitted even if a number was
    ''' assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property registrikaardi_nr() As Integer
        Get
            Return Me.registrikaardi_nrField
        End Get
        Set
            Me.registrikaardi_nrField = value
            Me.RaisePropertyChanged("registrikaardi_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property registrikaardi_nrSpecified() As Boolean
        Get
            Return Me.registrikaardi_nrFieldSpecified
        End Get
        Set
            ' Setting the value property does not touch this flag; callers that fill
            ' registrikaardi_nr must set both for the element to appear.
            Me.registrikaardi_nrFieldSpecified = value
            Me.RaisePropertyChanged("registrikaardi_nrSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: assigning kande_nr = 5 but leaving kande_nrSpecified False sends no kande_nr
    ''' element; reading a message with a kande_nr element of 0 yields 0 with the flag True, while a
    ''' message without it yields 0 with the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kande_nr() As Integer
        Get
            Return Me.kande_nrField
        End Get
        Set
            Me.kande_nrField = value
            Me.RaisePropertyChanged("kande_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kande_nrSpecified() As Boolean
        Get
            Return Me.kande_nrFieldSpecified
        End Get
        Set
            Me.kande_nrFieldSpecified = value
            Me.RaisePropertyChanged("kande_nrSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar day; any time of day on the
    ''' assigned value is dropped, and values read back have a midnight time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property kande_kuupaev() As Date
        Get
            Return Me.kande_kuupaevField
        End Get
        Set
            Me.kande_kuupaevField = value
            Me.RaisePropertyChanged("kande_kuupaev")
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag the default Date value would be indistinguishable from a real day sent by
    ''' the other side.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kande_kuupaevSpecified() As Boolean
        Get
            Return Me.kande_kuupaevFieldSpecified
        End Get
        Set
            Me.kande_kuupaevFieldSpecified = value
            Me.RaisePropertyChanged("kande_kuupaevSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when kande_liikSpecified is True; kande_liik_tekst is a separate string element
    ''' and nothing here keeps the two consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property kande_liik() As Integer
        Get
            Return Me.kande_liikField
        End Get
        Set
            Me.kande_liikField = value
            Me.RaisePropertyChanged("kande_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property kande_liikSpecified() As Boolean
        Get
            Return Me.kande_liikFieldSpecified
        End Get
        Set
            ' Flag changes raise their own notification under the Specified name, separate from
            ' the value's notification.
            Me.kande_liikFieldSpecified = value
            Me.RaisePropertyChanged("kande_liikSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property kande_liik_tekst() As String
        Get
            Return Me.kande_liik_tekstField
        End Get
        Set
            Me.kande_liik_tekstField = value
            Me.RaisePropertyChanged("kande_liik_tekst")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element in sequence (Order 7); being a String, it is omitted whenever it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property isikuandmed() As String
        Get
            Return Me.isikuandmedField
        End Get
        Set
            Me.isikuandmedField = value
            Me.RaisePropertyChanged("isikuandmed")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements binds this event to INotifyPropertyChanged, so binding frameworks that cast to
    ''' that interface receive the notifications raised by every setter.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived classes can raise notifications too. With no subscribers RaiseEvent
    ''' does nothing; with subscribers, handlers run synchronously inside the setter, so an
    ''' exception in a handler reaches the code that assigned the property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One item of ettevotja_muudatused_tasuline_vastus.ettevotja_muudatused, holding scalar details
''' followed by its own kanded array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_muudatus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Paired with ariregistri_koodSpecified; 0 alone does not mean the element was absent.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    Private ariregistri_koodFieldSpecified As Boolean
    
    Private arinimiField As String
    
    Private oiguslik_vormField As String
    
    Private kandevalised_isikudField As String
    
    Private kandevalised_sidevahendidField As String
    
    Private kandes_sidevahendidField As String
    
    Private kandevalised_tegevusaladField As String
    
    ''' <summary>
    ''' Nothing until assigned, so code iterating kanded must handle a Nothing array.
    ''' </summary>
    Private kandedField() As ettevotja_muudatuse_kanne
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ariregistri_kood() As Integer
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ariregistri_koodSpecified() As Boolean
        Get
            Return Me.ariregistri_koodFieldSpecified
        End Get
        Set
            ' Must be set True alongside ariregistri_kood for the element to be written.
            Me.ariregistri_koodFieldSpecified = value
            Me.RaisePropertyChanged("ariregistri_koodSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property arinimi() As String
        Get
            Return Me.arinimiField
        End Get
        Set
            Me.arinimiField = value
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    ''' The four string elements at Orders 3 to 6 are each omitted when Nothing and appear in this
    ''' exact sequence when present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property kandevalised_isikud() As String
        Get
            Return Me.kandevalised_isikudField
        End Get
        Set
            Me.kandevalised_isikudField = value
            Me.RaisePropertyChanged("kandevalised_isikud")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property kandevalised_sidevahendid() As String
        Get
            Return Me.kandevalised_sidevahendidField
        End Get
        Set
            Me.kandevalised_sidevahendidField = value
            Me.RaisePropertyChanged("kandevalised_sidevahendid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property kandes_sidevahendid() As String
        Get
            Return Me.kandes_sidevahendidField
        End Get
        Set
            Me.kandes_sidevahendidField = value
            Me.RaisePropertyChanged("kandes_sidevahendid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property kandevalised_tegevusalad() As String
        Get
            Return Me.kandevalised_tegevusaladField
        End Get
        Set
            Me.kandevalised_tegevusaladField = value
            Me.RaisePropertyChanged("kandevalised_tegevusalad")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array makes the list unwrapped: each item is written as its own kanded
    ''' element directly inside the parent, with no enclosing list element. A Nothing array writes
    ''' no kanded elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("kanded", Order:=7)>  _
    Public Property kanded() As ettevotja_muudatuse_kanne()
        Get
            Return Me.kandedField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged; changing an item inside the
            ' existing array does not notify.
            Me.kandedField = value
            Me.RaisePropertyChanged("kanded")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Body of ettevotjaMuudatusedTasuline_v1Response: the repeated ettevotja_muudatus items followed
''' by tulemuste_arv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_muudatused_tasuline_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned or read, like the other array fields.
    ''' </summary>
    Private ettevotja_muudatusedField() As ettevotja_muudatus
    
    Private tulemuste_arvField As Integer
    
    Private tulemuste_arvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unwrapped like kanded: each ettevotja_muudatus becomes a sibling ettevotja_muudatused
    ''' element ahead of tulemuste_arv, which takes Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ettevotja_muudatused", Order:=0)>  _
    Public Property ettevotja_muudatused() As ettevotja_muudatus()
        Get
            Return Me.ettevotja_muudatusedField
        End Get
        Set
            Me.ettevotja_muudatusedField = value
            Me.RaisePropertyChanged("ettevotja_muudatused")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing ties this to the array's Length; it is carried as its own value and written only
    ''' when tulemuste_arvSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property tulemuste_arv() As Integer
        Get
            Return Me.tulemuste_arvField
        End Get
        Set
            Me.tulemuste_arvField = value
            Me.RaisePropertyChanged("tulemuste_arv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tulemuste_arvSpecified() As Boolean
        Get
            Return Me.tulemuste_arvFieldSpecified
        End Get
        Set
            Me.tulemuste_arvFieldSpecified = value
            Me.RaisePropertyChanged("tulemuste_arvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Response message pairing the paring that was sent with the resulting keha; paring is serialized
''' first by Order 0, keha second.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaMuudatusedTasuline_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As ettevotja_muudatused_tasuline_paring
    
    Private kehaField As ettevotja_muudatused_tasuline_vastus
    
    ''' <summary>
    ''' Uses the same class as ettevotjaMuudatusedTasuline_v1.keha, so one paring instance can be
    ''' assigned to both.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevotja_muudatused_tasuline_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing when the message carries no keha element; callers should check before reading its
    ''' arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As ettevotja_muudatused_tasuline_vastus
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Query parameters used both as the request keha and as the paring echoed inside the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_muudatused_tasuline_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private kuupaevField As Date
    
    Private tulemuste_lkField As Integer
    
    Private tulemuste_lkFieldSpecified As Boolean
    
    ''' <summary>
    ''' IsNullable True changes how Nothing is written: instead of omitting the element, the
    ''' serializer emits it with xsi:nil set to true, and such an element reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil handling as ariregister_kasutajanimi; an empty string and Nothing are written
    ''' differently.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property
    
    ''' <summary>
    ''' Has no Specified flag, so this element is always written; if never assigned, the default
    ''' Date value is sent, reduced to its day by DataType date.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property kuupaev() As Date
        Get
            Return Me.kuupaevField
        End Get
        Set
            Me.kuupaevField = value
            Me.RaisePropertyChanged("kuupaev")
        End Set
    End Property
    
    ''' <summary>
    ''' Optional: written only when tulemuste_lkSpecified is True, so a page number assigned without
    ''' the flag is never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property tulemuste_lk() As Integer
        Get
            Return Me.tulemuste_lkField
        End Get
        Set
            Me.tulemuste_lkField = value
            Me.RaisePropertyChanged("tulemuste_lk")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tulemuste_lkSpecified() As Boolean
        Get
            Return Me.tulemuste_lkFieldSpecified
        End Get
        Set
            Me.tulemuste_lkFieldSpecified = value
            Me.RaisePropertyChanged("tulemuste_lkSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper: its single keha element carries the ettevotja_muudatused_tasuline_paring
''' parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaMuudatusedTasuline_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As ettevotja_muudatused_tasuline_paring
    
    ''' <summary>
    ''' Nothing here means no keha element is written, leaving an empty request element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As ettevotja_muudatused_tasuline_paring
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One item of ettevotja_dokumentide_loetelu_vastus_v2.ettevotja_dokumendid.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_dokument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as String because the element is schema-typed integer (see dokumendi_id), so its digits
    ''' pass through as text.
    ''' </summary>
    Private dokumendi_idField As String
    
    Private ariregistri_koodField As Integer
    
    Private dokumendi_liikField As String
    
    Private dokumendi_nimetusField As String
    
    Private dokumendi_suurusField As Integer
    
    Private dokumendi_suurusFieldSpecified As Boolean
    
    Private dokumendi_seisu_kuupaevField As Date
    
    Private dokumendi_seisu_kuupaevFieldSpecified As Boolean
    
    Private dokumendi_kehtivusField As String
    
    Private aruande_liikField As String
    
    Private aruandeaastaField As Integer
    
    Private aruandeaastaFieldSpecified As Boolean
    
    Private dokumendi_urlField As String
    
    ''' <summary>
    ''' DataType integer on a String property keeps the value as text instead of a fixed-width
    ''' number, so it is never bounded by Integer's range; code needing arithmetic must parse it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property dokumendi_id() As String
        Get
            Return Me.dokumendi_idField
        End Get
        Set
            Me.dokumendi_idField = value
            Me.RaisePropertyChanged("dokumendi_id")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike ettevotja_muudatus.ariregistri_kood, this has no Specified flag, so it is always
    ''' written and 0 goes out when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ariregistri_kood() As Integer
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property dokumendi_liik() As String
        Get
            Return Me.dokumendi_liikField
        End Get
        Set
            Me.dokumendi_liikField = value
            Me.RaisePropertyChanged("dokumendi_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property dokumendi_nimetus() As String
        Get
            Return Me.dokumendi_nimetusField
        End Get
        Set
            Me.dokumendi_nimetusField = value
            Me.RaisePropertyChanged("dokumendi_nimetus")
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when dokumendi_suurusSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property dokumendi_suurus() As Integer
        Get
            Return Me.dokumendi_suurusField
        End Get
        Set
            Me.dokumendi_suurusField = value
            Me.RaisePropertyChanged("dokumendi_suurus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dokumendi_suurusSpecified() As Boolean
        Get
            Return Me.dokumendi_suurusFieldSpecified
        End Get
        Set
            Me.dokumendi_suurusFieldSpecified = value
            Me.RaisePropertyChanged("dokumendi_suurusSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Date-only like kande_kuupaev, and optional through dokumendi_seisu_kuupaevSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=5)>  _
    Public Property dokumendi_seisu_kuupaev() As Date
        Get
            Return Me.dokumendi_seisu_kuupaevField
        End Get
        Set
            Me.dokumendi_seisu_kuupaevField = value
            Me.RaisePropertyChanged("dokumendi_seisu_kuupaev")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dokumendi_seisu_kuupaevSpecified() As Boolean
        Get
            Return Me.dokumendi_seisu_kuupaevFieldSpecified
        End Get
        Set
            Me.dokumendi_seisu_kuupaevFieldSpecified = value
            Me.RaisePropertyChanged("dokumendi_seisu_kuupaevSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property dokumendi_kehtivus() As String
        Get
            Return Me.dokumendi_kehtivusField
        End Get
        Set
            Me.dokumendi_kehtivusField = value
            Me.RaisePropertyChanged("dokumendi_kehtivus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aruande_liik() As String
        Get
            Return Me.aruande_liikField
        End Get
        Set
            Me.aruande_liikField = value
            Me.RaisePropertyChanged("aruande_liik")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Integer year; written only when aruandeaastaSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aruandeaasta() As Integer
        Get
            Return Me.aruandeaastaField
        End Get
        Set
            Me.aruandeaastaField = value
            Me.RaisePropertyChanged("aruandeaasta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aruandeaastaSpecified() As Boolean
        Get
            Return Me.aruandeaastaFieldSpecified
        End Get
        Set
            Me.aruandeaastaFieldSpecified = value
            Me.RaisePropertyChanged("aruandeaastaSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a plain String with no format check; the last element (Order 9), omitted when
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property dokumendi_url() As String
        Get
            Return Me.dokumendi_urlField
        End Get
        Set
            Me.dokumendi_urlField = value
            Me.RaisePropertyChanged("dokumendi_url")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Body of ettevotjaDokumentideLoetelu_v1Response: the repeated documents followed by
''' lehekylgede_arv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotja_dokumentide_loetelu_vastus_v2
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ettevotja_dokumendidField() As ettevotja_dokument
    
    Private lehekylgede_arvField As String
    
    ''' <summary>
    ''' Unwrapped: each ettevotja_dokument is a sibling ettevotja_dokumendid element, and a Nothing
    ''' array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ettevotja_dokumendid", Order:=0)>  _
    Public Property ettevotja_dokumendid() As ettevotja_dokument()
        Get
            Return Me.ettevotja_dokumendidField
        End Get
        Set
            Me.ettevotja_dokumendidField = value
            Me.RaisePropertyChanged("ettevotja_dokumendid")
        End Set
    End Property
    
    ''' <summary>
    ''' Integer-typed element held as String, like dokumendi_id, and written whenever not Nothing;
    ''' its value is not derived from the array's length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property lehekylgede_arv() As String
        Get
            Return Me.lehekylgede_arvField
        End Get
        Set
            Me.lehekylgede_arvField = value
            Me.RaisePropertyChanged("lehekylgede_arv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Response message with the same paring-then-keha layout as
''' ettevotjaMuudatusedTasuline_v1Response, using the version-2 paring and vastus types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Class ettevotjaDokumentideLoetelu_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As ettevotja_dokumentide_loetelu_paring_v2
    
    Private kehaField As ettevotja_dokumentide_loetelu_vastus_v2
    
    ''' <summary>
    ''' Element sequence is paring (Order 0) then keha (Order 1).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As ettevotja_dokumentide_loetelu_paring_v2
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As ettevotja_dokumentide_loetelu_vastus_v2
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter in this class calls this after storing its value, so handlers always see the new
    ''' value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
