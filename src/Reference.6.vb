' Defines XML-serializable data classes for two request and response exchanges, all in the
' namespace named on each XmlType attribute. One exchange is built around
' seotud_isiku_otsing_paring and a result list of fys_jur_isik; the other is built around
' majandusaasta_aruannete_kirjed_paring and a report made of rows and columns. XmlSerializer
' writes an outer class such as seotudIsikuOtsing_v1 by walking into keha and emitting each
' property in its Order value, and it fills a *_v1Response the same way when reading, including
' both its paring and its keha. Every class stores state in private backing fields and raises
' PropertyChanged from each setter through its own RaisePropertyChanged. No class checks or
' derives values, so what reaches the XML is what the caller assigned, filtered only by the
' serializer rules noted below.
Option Compare Text
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Carries one result entry of the seotud_isiku_otsing exchange as eight optional strings
''' serialized in a fixed order. XmlType places the element in the producer namespace, and
''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class fys_jur_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields hold the raw values. Nothing here parses or validates them, so fys_synniaeg
    ''' stays a string in whatever form the XML carried.
    ''' </summary>
    Private fys_eesnimiField As String
    
    Private fys_perenimiField As String
    
    Private fys_synniaegField As String
    
    Private fys_isikukoodField As String
    
    Private jur_arinimiField As String
    
    Private jur_arkField As String
    
    Private jur_fys_valiskoodField As String
    
    Private jur_fys_valiskoodi_riikField As String
    
    ''' <summary>
    ''' Order fixes the element sequence on write and the expected sequence on read. XmlSerializer
    ''' refuses a type where some public serialized members have an Order and others do not, so a
    ''' property added to this class must get its own Order too, and inserting one in the middle
    ''' means renumbering the ones after it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property fys_eesnimi() As String
        Get
            ' The getter returns the field directly, so an unset value reads back as Nothing, and
            ' a Nothing string element is left out of the XML entirely because it is not
            ' IsNullable.
            Return Me.fys_eesnimiField
        End Get
        Set
            Me.fys_eesnimiField = value
            ' The event fires after the field is assigned, so a handler that reads the property
            ' sees the new value. It fires on every set, even when the value is unchanged,
            ' including each set the serializer makes while reading.
            Me.RaisePropertyChanged("fys_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property fys_perenimi() As String
        Get
            Return Me.fys_perenimiField
        End Get
        Set
            Me.fys_perenimiField = value
            Me.RaisePropertyChanged("fys_perenimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property fys_synniaeg() As String
        Get
            Return Me.fys_synniaegField
        End Get
        Set
            Me.fys_synniaegField = value
            Me.RaisePropertyChanged("fys_synniaeg")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property fys_isikukood() As String
        Get
            Return Me.fys_isikukoodField
        End Get
        Set
            Me.fys_isikukoodField = value
            Me.RaisePropertyChanged("fys_isikukood")
        End Set
    End Property
    
    ''' <summary>
    ''' The jur_* elements follow the fys_* elements in Order 4 to 7. A reader expecting that
    ''' sequence depends on these numbers staying as they are.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property jur_arinimi() As String
        Get
            Return Me.jur_arinimiField
        End Get
        Set
            Me.jur_arinimiField = value
            Me.RaisePropertyChanged("jur_arinimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property jur_ark() As String
        Get
            Return Me.jur_arkField
        End Get
        Set
            Me.jur_arkField = value
            Me.RaisePropertyChanged("jur_ark")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property jur_fys_valiskood() As String
        Get
            Return Me.jur_fys_valiskoodField
        End Get
        Set
            Me.jur_fys_valiskoodField = value
            Me.RaisePropertyChanged("jur_fys_valiskood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property jur_fys_valiskoodi_riik() As String
        Get
            Return Me.jur_fys_valiskoodi_riikField
        End Get
        Set
            Me.jur_fys_valiskoodi_riikField = value
            Me.RaisePropertyChanged("jur_fys_valiskoodi_riik")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the single notification channel for all properties. Listeners tell properties apart
    ''' only by the name string in PropertyChangedEventArgs.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The string passed here must match the property name exactly, because binding code matches on
    ''' it. Renaming a property without renaming its literal silently breaks notifications, and
    ''' RaiseEvent does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the result body of the seotud_isiku_otsing exchange: the matched entries plus a count that
''' the serializer may or may not emit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class seotud_isiku_otsing_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until something assigns it. The class never fills, copies or checks this array
    ''' itself.
    ''' </summary>
    Private isikudField() As fys_jur_isik
    
    Private isikute_arvField As Integer
    
    ''' <summary>
    ''' Paired with isikute_arv by the XmlSerializer naming convention (member name plus Specified).
    ''' It controls whether the integer is written at all and is set by the serializer when the
    ''' element is present on read.
    ''' </summary>
    Private isikute_arvFieldSpecified As Boolean
    
    ''' <summary>
    ''' Naming the element on an array property makes the serializer write one isikud element per
    ''' array item directly inside the parent, with no wrapping element. A Nothing array writes no
    ''' isikud elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("isikud", Order:=0)>  _
    Public Property isikud() As fys_jur_isik()
        Get
            Return Me.isikudField
        End Get
        Set
            Me.isikudField = value
            Me.RaisePropertyChanged("isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' The count is independent of isikud: setting the array does not update it, and setting it
    ''' does not resize the array. For example, an array of three entries with isikute_arv left at 0
    ''' and isikute_arvSpecified False writes three isikud elements and no count element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property isikute_arv() As Integer
        Get
            Return Me.isikute_arvField
        End Get
        Set
            Me.isikute_arvField = value
            Me.RaisePropertyChanged("isikute_arv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. Setting isikute_arv = 5 while this stays
    ''' False still omits the count element, so callers that build a response must set both.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property isikute_arvSpecified() As Boolean
        Get
            Return Me.isikute_arvFieldSpecified
        End Get
        Set
            Me.isikute_arvFieldSpecified = value
            Me.RaisePropertyChanged("isikute_arvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the response message of the seotud_isiku_otsing exchange. It carries a paring of the
''' request type at Order 0, followed by the vastus body as keha at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class seotudIsikuOtsing_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Uses the same seotud_isiku_otsing_paring type as the outgoing request. That type's
    ''' IsNullable rules therefore also govern how this element's nulls are read and written.
    ''' </summary>
    Private paringField As seotud_isiku_otsing_paring
    
    ''' <summary>
    ''' Left Nothing if the XML has no keha element. Code reading results has to check this before
    ''' it reaches isikud or isikute_arv.
    ''' </summary>
    Private kehaField As seotud_isiku_otsing_vastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As seotud_isiku_otsing_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As seotud_isiku_otsing_vastus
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
''' Holds the request parameters of the seotud_isiku_otsing exchange. It mixes four nillable
''' ariregister_* strings with seven plain optional search strings, all in one fixed order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class seotud_isiku_otsing_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All eleven fields are strings. Values such as isik_synniaeg and seose_kehtivus are passed
    ''' through unchanged, with no format check.
    ''' </summary>
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private isik_eesnimiField As String
    
    Private isik_perenimiField As String
    
    Private isik_isikukoodField As String
    
    Private isik_synniaegField As String
    
    Private jurisik_nimiField As String
    
    Private jurisik_koodField As String
    
    Private seose_kehtivusField As String
    
    ''' <summary>
    ''' IsNullable True changes how Nothing is written. A Nothing value becomes an element marked
    ''' xsi:nil="true" rather than being left out. Leaving this Nothing therefore still produces an
    ''' ariregister_kasutajanimi element, while leaving isik_eesnimi Nothing produces no element.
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
    ''' Kept in a plain string field and written as element text like every other member. It follows
    ''' the same nillable rule as the other ariregister_* elements.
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
    ''' Also nillable, so each of the first four elements appears in every serialized request,
    ''' either with a value or as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last nillable member. From Order 4 on, Nothing values are simply omitted from
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property ariregister_valjundi_formaat() As String
        Get
            Return Me.ariregister_valjundi_formaatField
        End Get
        Set
            Me.ariregister_valjundi_formaatField = value
            Me.RaisePropertyChanged("ariregister_valjundi_formaat")
        End Set
    End Property
    
    ''' <summary>
    ''' From here on, the search fields have no IsNullable. Any combination of them can be left
    ''' Nothing, and only the assigned ones are written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property isik_eesnimi() As String
        Get
            Return Me.isik_eesnimiField
        End Get
        Set
            Me.isik_eesnimiField = value
            Me.RaisePropertyChanged("isik_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property isik_perenimi() As String
        Get
            Return Me.isik_perenimiField
        End Get
        Set
            Me.isik_perenimiField = value
            Me.RaisePropertyChanged("isik_perenimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property isik_isikukood() As String
        Get
            Return Me.isik_isikukoodField
        End Get
        Set
            Me.isik_isikukoodField = value
            Me.RaisePropertyChanged("isik_isikukood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property isik_synniaeg() As String
        Get
            Return Me.isik_synniaegField
        End Get
        Set
            Me.isik_synniaegField = value
            Me.RaisePropertyChanged("isik_synniaeg")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property jurisik_nimi() As String
        Get
            Return Me.jurisik_nimiField
        End Get
        Set
            Me.jurisik_nimiField = value
            Me.RaisePropertyChanged("jurisik_nimi")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a string rather than a number, so leading zeros or other characters survive as
    ''' assigned. Compare ariregistri_kood in the majandusaasta request, which is an Integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property jurisik_kood() As String
        Get
            Return Me.jurisik_koodField
        End Get
        Set
            Me.jurisik_koodField = value
            Me.RaisePropertyChanged("jurisik_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' Has the highest Order in this class. A new element appended after it should take Order 11 to
    ''' keep the sequence valid.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property seose_kehtivus() As String
        Get
            Return Me.seose_kehtivusField
        End Get
        Set
            Me.seose_kehtivusField = value
            Me.RaisePropertyChanged("seose_kehtivus")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the request parameters for sending. The serializer writes this class, then keha, then the
''' paring fields in their Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class seotudIsikuOtsing_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' If this is left Nothing, the wrapper serializes with no keha element. Nothing in the class
    ''' prevents sending such an empty request.
    ''' </summary>
    Private kehaField As seotud_isiku_otsing_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As seotud_isiku_otsing_paring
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
''' Holds one cell of a report row: a column code, a column name and an integer value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaasta_aruanded_rea_veerg
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private veeru_koodField As String
    
    Private veeru_nimetusField As String
    
    ''' <summary>
    ''' Integer with no Specified companion, so the element is always written and reads back as 0
    ''' when absent. A missing value and a real zero cannot be told apart after reading.
    ''' </summary>
    Private vaartusField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property veeru_kood() As String
        Get
            Return Me.veeru_koodField
        End Get
        Set
            Me.veeru_koodField = value
            Me.RaisePropertyChanged("veeru_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property veeru_nimetus() As String
        Get
            Return Me.veeru_nimetusField
        End Get
        Set
            Me.veeru_nimetusField = value
            Me.RaisePropertyChanged("veeru_nimetus")
        End Set
    End Property
    
    ''' <summary>
    ''' Being Integer, any decimal or out-of-range text in the XML fails to deserialize instead of
    ''' being rounded or clipped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property vaartus() As Integer
        Get
            Return Me.vaartusField
        End Get
        Set
            Me.vaartusField = value
            Me.RaisePropertyChanged("vaartus")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds one report row: a row number, a row name, and the columns that belong to it, in array
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaasta_aruanded_rida
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Always serialized, with 0 as the default. Rows are not sorted or indexed by this number, so
    ''' array position and rea_nr can differ.
    ''' </summary>
    Private rea_nrField As Integer
    
    Private rea_nimetusField As String
    
    Private majandusaasta_aruanded_veerudField() As majandusaasta_aruanded_rea_veerg
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property rea_nr() As Integer
        Get
            Return Me.rea_nrField
        End Get
        Set
            Me.rea_nrField = value
            Me.RaisePropertyChanged("rea_nr")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property rea_nimetus() As String
        Get
            Return Me.rea_nimetusField
        End Get
        Set
            Me.rea_nimetusField = value
            Me.RaisePropertyChanged("rea_nimetus")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as repeated majandusaasta_aruanded_veerud elements directly inside the row, with no
    ''' wrapper. Item order on write follows array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("majandusaasta_aruanded_veerud", Order:=2)>  _
    Public Property majandusaasta_aruanded_veerud() As majandusaasta_aruanded_rea_veerg()
        Get
            Return Me.majandusaasta_aruanded_veerudField
        End Get
        Set
            Me.majandusaasta_aruanded_veerudField = value
            Me.RaisePropertyChanged("majandusaasta_aruanded_veerud")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the body of the majandusaasta_aruannete_kirjed response: report type and name, an optional
''' start and end date, and the list of rows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaasta_aruannete_kirjed_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aruande_liikField As String
    
    Private aruande_nimetusField As String
    
    ''' <summary>
    ''' Date is a value type, so each date needs a companion Specified flag to express absence.
    ''' Without the element it stays at the default Date value.
    ''' </summary>
    Private majandusaasta_algusField As Date
    
    Private majandusaasta_algusFieldSpecified As Boolean
    
    Private majandusaasta_loppField As Date
    
    Private majandusaasta_loppFieldSpecified As Boolean
    
    Private majandusaasta_aruanded_readField() As majandusaasta_aruanded_rida
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aruande_liik() As String
        Get
            Return Me.aruande_liikField
        End Get
        Set
            Me.aruande_liikField = value
            Me.RaisePropertyChanged("aruande_liik")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' DataType "date" serializes only the calendar date. Any time of day on the assigned Date is
    ''' dropped on write and is zero on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property majandusaasta_algus() As Date
        Get
            Return Me.majandusaasta_algusField
        End Get
        Set
            Me.majandusaasta_algusField = value
            Me.RaisePropertyChanged("majandusaasta_algus")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be True for majandusaasta_algus to be written. After reading, it shows whether the
    ''' element was actually present, which is the only way to tell a real date from the default.
    ''' </summary>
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
    
    ''' <summary>
    ''' Follows the same date-only rule as majandusaasta_algus. Nothing relates the two dates or
    ''' checks that the end comes after the start.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property majandusaasta_lopp() As Date
        Get
            Return Me.majandusaasta_loppField
        End Get
        Set
            Me.majandusaasta_loppField = value
            Me.RaisePropertyChanged("majandusaasta_lopp")
        End Set
    End Property
    
    ''' <summary>
    ''' This flag is independent of majandusaasta_algusSpecified, so either date can be present
    ''' without the other.
    ''' </summary>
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
    ''' Rows are written as repeated majandusaasta_aruanded_read elements, each holding its own flat
    ''' list of columns. That gives a two-level nesting with no wrapper elements at either level.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("majandusaasta_aruanded_read", Order:=4)>  _
    Public Property majandusaasta_aruanded_read() As majandusaasta_aruanded_rida()
        Get
            Return Me.majandusaasta_aruanded_readField
        End Get
        Set
            Me.majandusaasta_aruanded_readField = value
            Me.RaisePropertyChanged("majandusaasta_aruanded_read")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the response message of the majandusaasta_aruannete_kirjed exchange. Its layout matches
''' seotudIsikuOtsing_v1Response: the request type as paring at Order 0, then the vastus body as
''' keha at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaastaAruanneteKirjed_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as the request class, so the Integer fields inside it read as 0 when their elements
    ''' are absent.
    ''' </summary>
    Private paringField As majandusaasta_aruannete_kirjed_paring
    
    Private kehaField As majandusaasta_aruannete_kirjed_vastus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As majandusaasta_aruannete_kirjed_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As majandusaasta_aruannete_kirjed_vastus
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
''' Holds the request parameters for the report query: two nillable ariregister_* strings, then the
''' registry code, report type, year and language.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaasta_aruannete_kirjed_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    ''' <summary>
    ''' Integer with no Specified flag, so it is always serialized. A request built without setting
    ''' it sends 0 rather than leaving the element out.
    ''' </summary>
    Private ariregistri_koodField As Integer
    
    Private aruande_liikField As String
    
    ''' <summary>
    ''' Integer with no Specified flag, so it is always sent. Leaving it unset sends 0 instead of
    ''' omitting the element.
    ''' </summary>
    Private aruandeaastaField As Integer
    
    ''' <summary>
    ''' A plain optional string. Left Nothing, it produces no keel element.
    ''' </summary>
    Private keelField As String
    
    ''' <summary>
    ''' Nillable like the matching member in seotud_isiku_otsing_paring, so a Nothing value is
    ''' written as an element marked nil.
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property aruande_liik() As String
        Get
            Return Me.aruande_liikField
        End Get
        Set
            Me.aruande_liikField = value
            Me.RaisePropertyChanged("aruande_liik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property aruandeaasta() As Integer
        Get
            Return Me.aruandeaastaField
        End Get
        Set
            Me.aruandeaastaField = value
            Me.RaisePropertyChanged("aruandeaasta")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps the report request for sending. It is serialized as this element, then keha, then the
''' paring members in their Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class majandusaastaAruanneteKirjed_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only member here. If it is left Nothing, the wrapper serializes with no keha element and
    ''' therefore carries no query parameters.
    ''' </summary>
    Private kehaField As majandusaasta_aruannete_kirjed_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As majandusaasta_aruannete_kirjed_paring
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
