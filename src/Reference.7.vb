' Defines data classes that XmlSerializer maps to and from XML elements in one shared namespace. A
' query object, majandusaasta_aruannete_loetelu_paring, goes into a request through
' majandusaastaAruanneteLoetelu_v1.keha. The response type carries that same query back in paring,
' together with an array of majandusaasta_aruanne entries. Four further record types stand on
' their own. Every class follows one pattern: a private field behind each public property, a
' setter that stores the value and then raises PropertyChanged, and XmlElement Order values that
' fix the element sequence. Optional Integer and Date elements are paired with Boolean Specified
' flags that decide whether they are written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaasta_aruanne
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' majandusaasta_aruanne holds one entry of the list in
    ''' majandusaastaAruanneteLoetelu_v1Response.keha. Each private field backs exactly one public
    ''' property. XmlSerializer reads and writes through the properties, not these fields, so any
    ''' change to the XML shape belongs on the property attributes.
    ''' </summary>
    Private aruande_koodField As String
    
    Private aruande_nimetusField As String
    
    ''' <summary>
    ''' Integer cannot hold Nothing, so an absent element and a value of 0 look the same in this
    ''' field; aruande_aastaFieldSpecified is what tells them apart.
    ''' </summary>
    Private aruande_aastaField As Integer
    
    ''' <summary>
    ''' Backs aruande_aastaSpecified. It starts False, so a freshly created object writes no
    ''' aruande_aasta element until a caller sets the flag to True.
    ''' </summary>
    Private aruande_aastaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date defaults to DateTime.MinValue (0001-01-01). With its Specified flag left False, the
    ''' element is skipped instead of sending that placeholder date.
    ''' </summary>
    Private majandusaasta_algusField As Date
    
    Private majandusaasta_algusFieldSpecified As Boolean
    
    Private majandusaasta_loppField As Date
    
    Private majandusaasta_loppFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aruande_kood() As String
        Get
            ' Order values 0 to 4 fix the element sequence in the XML. Once any member uses Order,
            ' XmlSerializer requires every serialized member of the class to use it too, so a new
            ' property here needs its own distinct Order.
            Return Me.aruande_koodField
        End Get
        Set
            ' Each setter stores the value first and then raises PropertyChanged, so a handler
            ' reading the property sees the new value. The event fires even when the assigned
            ' value equals the old one.
            Me.aruande_koodField = value
            Me.RaisePropertyChanged("aruande_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property aruande_nimetus() As String
        Get
            Return Me.aruande_nimetusField
        End Get
        Set
            Me.aruande_nimetusField = value
            Me.RaisePropertyChanged("aruande_nimetus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property aruande_aasta() As Integer
        Get
            Return Me.aruande_aastaField
        End Get
        Set
            ' Assigning a year here does not set aruande_aastaSpecified, so a caller building a
            ' message must set both or the year is dropped on output. When reading, XmlSerializer
            ' sets the flag to True itself if the element was present.
            Me.aruande_aastaField = value
            Me.RaisePropertyChanged("aruande_aasta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aruande_aastaSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag from appearing as an element of its own. XmlSerializer
            ' still finds it by the name pattern member plus Specified and uses it as the include
            ' switch for aruande_aasta.
            Return Me.aruande_aastaFieldSpecified
        End Get
        Set
            Me.aruande_aastaFieldSpecified = value
            Me.RaisePropertyChanged("aruande_aastaSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property majandusaasta_algus() As Date
        Get
            ' DataType date writes only the calendar part in yyyy-MM-dd form. A value of
            ' 2020-12-31 15:30 goes out as 2020-12-31 and reads back with a midnight time.
            Return Me.majandusaasta_algusField
        End Get
        Set
            Me.majandusaasta_algusField = value
            Me.RaisePropertyChanged("majandusaasta_algus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_algusSpecified() As Boolean
        Get
            Return Me.majandusaasta_algusFieldSpecified
        End Get
        Set
            Me.majandusaasta_algusFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_algusSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property majandusaasta_lopp() As Date
        Get
            Return Me.majandusaasta_loppField
        End Get
        Set
            ' Nothing checks that majandusaasta_lopp falls after majandusaasta_algus; both dates
            ' are kept exactly as assigned or as read.
            Me.majandusaasta_loppField = value
            Me.RaisePropertyChanged("majandusaasta_lopp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property majandusaasta_loppSpecified() As Boolean
        Get
            Return Me.majandusaasta_loppFieldSpecified
        End Get
        Set
            Me.majandusaasta_loppFieldSpecified = value
            Me.RaisePropertyChanged("majandusaasta_loppSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here run synchronously inside each setter, before the assignment statement
    ''' returns.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters can call this
        ' unconditionally. Protected access lets a derived class raise the event for its own
        ' properties. The sender is always Me, and the name passed matches the property's own
        ' name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaastaAruanneteLoetelu_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The query returned with the response; it is the same type that
    ''' majandusaastaAruanneteLoetelu_v1 sends as its body.
    ''' </summary>
    Private paringField As majandusaasta_aruannete_loetelu_paring
    
    ''' <summary>
    ''' On output, a Nothing array writes no keha element at all, while an empty array writes an
    ''' empty keha wrapper.
    ''' </summary>
    Private kehaField() As majandusaasta_aruanne
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As majandusaasta_aruannete_loetelu_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("majandusaasta_aruanded", IsNullable:=false)>  _
    Public Property keha() As majandusaasta_aruanne()
        Get
            ' XmlArray makes keha a wrapper element, and XmlArrayItem names each child
            ' majandusaasta_aruanded. Two reports therefore serialize as one keha element holding
            ' two majandusaasta_aruanded elements, each with the members of majandusaasta_aruanne.
            ' IsNullable false means no item is written with an xsi:nil marker.
            Return Me.kehaField
        End Get
        Set
            ' Only assigning a new array raises PropertyChanged; changing elements of the stored
            ' array afterwards raises nothing.
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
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
Public Class majandusaasta_aruannete_loetelu_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Query parameters: two strings and an Integer. The request wrapper sends an instance of this
    ''' type, and the response type carries one back in its paring property.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    ''' <summary>
    ''' Stored and serialized as plain element text, with no transformation in this class.
    ''' </summary>
    Private ariregister_paroolField As String
    
    ''' <summary>
    ''' Integer with no Specified flag, so ariregistri_kood is always written; an unset value goes
    ''' out as 0.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            ' IsNullable true means a Nothing value is written as an empty element marked
            ' xsi:nil="true" instead of being left out, so this element appears in every message.
            ' ariregistri_kood has no such setting and, as a value type, is never Nothing.
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ariregistri_kood() As Integer
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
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
Public Class majandusaastaAruanneteLoetelu_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Request envelope whose single keha element carries the query object. If keha is Nothing, no
    ''' keha element is written, because the property is not marked nullable.
    ''' </summary>
    Private kehaField As majandusaasta_aruannete_loetelu_paring
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As majandusaasta_aruannete_loetelu_paring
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringliht_x6v3_ky_kinnaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Four string identifiers and a load date. None of the strings is marked nullable, so each is
    ''' omitted from output when Nothing.
    ''' </summary>
    Private ads_oidField As String
    
    Private adr_idField As String
    
    Private ads_normaliseeritud_taisaadressField As String
    
    Private ads_koodaadressField As String
    
    ''' <summary>
    ''' laadimise_kpv uses the same Date plus Specified pairing as the report dates: the element is
    ''' written only when laadimise_kpvFieldSpecified is True.
    ''' </summary>
    Private laadimise_kpvField As Date
    
    Private laadimise_kpvFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ads_oid() As String
        Get
            Return Me.ads_oidField
        End Get
        Set
            Me.ads_oidField = value
            Me.RaisePropertyChanged("ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property adr_id() As String
        Get
            Return Me.adr_idField
        End Get
        Set
            Me.adr_idField = value
            Me.RaisePropertyChanged("adr_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ads_koodaadress() As String
        Get
            Return Me.ads_koodaadressField
        End Get
        Set
            Me.ads_koodaadressField = value
            Me.RaisePropertyChanged("ads_koodaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=4)>  _
    Public Property laadimise_kpv() As Date
        Get
            ' DataType date keeps only the day, so a load time of 2022-05-01 08:00 is sent as
            ' 2022-05-01.
            Return Me.laadimise_kpvField
        End Get
        Set
            Me.laadimise_kpvField = value
            Me.RaisePropertyChanged("laadimise_kpv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property laadimise_kpvSpecified() As Boolean
        Get
            Return Me.laadimise_kpvFieldSpecified
        End Get
        Set
            Me.laadimise_kpvFieldSpecified = value
            Me.RaisePropertyChanged("laadimise_kpvSpecified")
        End Set
    End Property
    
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
Public Class paringliht_x6v3_evaadress
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Thirteen string fields, Order 0 through 12. The four marked IsNullable (Order 0, 3, 4 and 5)
    ''' always appear, written as xsi:nil when Nothing. The other nine are left out when Nothing.
    ''' </summary>
    Private asukoht_ettevotja_aadressisField As String
    
    Private aadress_riikField As String
    
    Private aadress_riik_tekstinaField As String
    
    Private asukoha_ehak_koodField As String
    
    Private asukoha_ehak_tekstinaField As String
    
    Private indeks_ettevotja_aadressisField As String
    
    ''' <summary>
    ''' With no ElementName given, each XML element name is taken from the property name, including
    ''' the double underscore. Renaming a property changes the element it maps to and breaks reading
    ''' of existing messages.
    ''' </summary>
    Private aadress_ads__ads_oidField As String
    
    Private aadress_ads__adr_idField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadressField As String
    
    Private aadress_ads__adob_idField As String
    
    Private aadress_ads__koodaadressField As String
    
    Private aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField As String
    
    Private aadress_ads__tyypField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property asukoht_ettevotja_aadressis() As String
        Get
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            Me.asukoht_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property asukoha_ehak_kood() As String
        Get
            Return Me.asukoha_ehak_koodField
        End Get
        Set
            Me.asukoha_ehak_koodField = value
            Me.RaisePropertyChanged("asukoha_ehak_kood")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property asukoha_ehak_tekstina() As String
        Get
            Return Me.asukoha_ehak_tekstinaField
        End Get
        Set
            Me.asukoha_ehak_tekstinaField = value
            Me.RaisePropertyChanged("asukoha_ehak_tekstina")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property indeks_ettevotja_aadressis() As String
        Get
            Return Me.indeks_ettevotja_aadressisField
        End Get
        Set
            Me.indeks_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("indeks_ettevotja_aadressis")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property aadress_ads__ads_oid() As String
        Get
            Return Me.aadress_ads__ads_oidField
        End Get
        Set
            Me.aadress_ads__ads_oidField = value
            Me.RaisePropertyChanged("aadress_ads__ads_oid")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property aadress_ads__adr_id() As String
        Get
            Return Me.aadress_ads__adr_idField
        End Get
        Set
            Me.aadress_ads__adr_idField = value
            Me.RaisePropertyChanged("aadress_ads__adr_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadressField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadressField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property aadress_ads__adob_id() As String
        Get
            Return Me.aadress_ads__adob_idField
        End Get
        Set
            Me.aadress_ads__adob_idField = value
            Me.RaisePropertyChanged("aadress_ads__adob_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property aadress_ads__koodaadress() As String
        Get
            Return Me.aadress_ads__koodaadressField
        End Get
        Set
            Me.aadress_ads__koodaadressField = value
            Me.RaisePropertyChanged("aadress_ads__koodaadress")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property aadress_ads__ads_normaliseeritud_taisaadress_tapsustus() As String
        Get
            Return Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField
        End Get
        Set
            Me.aadress_ads__ads_normaliseeritud_taisaadress_tapsustusField = value
            Me.RaisePropertyChanged("aadress_ads__ads_normaliseeritud_taisaadress_tapsustus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property aadress_ads__tyyp() As String
        Get
            Return Me.aadress_ads__tyypField
        End Get
        Set
            Me.aadress_ads__tyypField = value
            Me.RaisePropertyChanged("aadress_ads__tyyp")
        End Set
    End Property
    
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
Public Class paringliht_x6v3_evkapital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' kapitali_suurus is kept as a String, so the amount travels as text exactly as received; any
    ''' numeric parsing is left to callers.
    ''' </summary>
    Private kapitali_suurusField As String
    
    Private kapitali_valuutaField As String
    
    ''' <summary>
    ''' Nullable(Of Boolean) gives three states: True, False or Nothing. With IsNullable true,
    ''' Nothing is written as an element marked xsi:nil instead of being dropped, and such an
    ''' element reads back as Nothing.
    ''' </summary>
    Private asutatud_sissemakset_tegemataField As System.Nullable(Of Boolean)
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property kapitali_suurus() As String
        Get
            Return Me.kapitali_suurusField
        End Get
        Set
            Me.kapitali_suurusField = value
            Me.RaisePropertyChanged("kapitali_suurus")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property kapitali_valuuta() As String
        Get
            Return Me.kapitali_valuutaField
        End Get
        Set
            Me.kapitali_valuutaField = value
            Me.RaisePropertyChanged("kapitali_valuuta")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property asutatud_sissemakset_tegemata() As System.Nullable(Of Boolean)
        Get
            Return Me.asutatud_sissemakset_tegemataField
        End Get
        Set
            Me.asutatud_sissemakset_tegemataField = value
            Me.RaisePropertyChanged("asutatud_sissemakset_tegemata")
        End Set
    End Property
    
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
Public Class paringliht_x6v3_kehtetunimi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' algus_kpv and lopp_kpv have no Specified flags, unlike the other Date members in this file,
    ''' so both are always serialized. A Date that was never assigned goes out as 0001-01-01.
    ''' </summary>
    Private evnimiField As String
    
    Private algus_kpvField As Date
    
    Private lopp_kpvField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property evnimi() As String
        Get
            ' evnimi is not marked nullable, so it is omitted from output when Nothing.
            Return Me.evnimiField
        End Get
        Set
            Me.evnimiField = value
            Me.RaisePropertyChanged("evnimi")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=1)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property lopp_kpv() As Date
        Get
            ' As with the report dates, nothing orders lopp_kpv against algus_kpv; the values are
            ' stored as given.
            Return Me.lopp_kpvField
        End Get
        Set
            Me.lopp_kpvField = value
            Me.RaisePropertyChanged("lopp_kpv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
