' Defines XML-serialized data classes and SOAP message contracts for request and response payloads
' in one producer namespace. Each data class keeps a private backing field per XML element and
' exposes it through a property whose setter raises PropertyChanged. XmlSerializer attributes on
' those properties fix element names, element order, XML Schema types and how optional elements
' are handled. The response classes pair a paring member with a keha member, while detailandmed_v1
' carries only a keha of the query type. The MessageContract classes at the end each hold one body
' member and come in request/response pairs such as debugAdapter_v11 and debugAdapter_v1Response1.
' Option Strict Off lets implicit narrowing conversions compile anywhere in the file.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Response payload that carries a detailandmed_v5_Query in paring and a detailandmed_v5_Vastus in
''' keha. The serializer writes or reads it as two child elements in that order, inside the producer
''' namespace given by XmlTypeAttribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for paring. It stays Nothing until a setter or the deserializer assigns it,
    ''' and a Nothing value makes the serializer omit the paring element.
    ''' </summary>
    Private paringField As detailandmed_v5_Query
    
    Private kehaField As detailandmed_v5_Vastus
    
    ''' <summary>
    ''' XmlSerializer requires Order on every serialized member once any member uses it, or it
    ''' throws InvalidOperationException. A new property added here needs the next Order value, 2,
    ''' or serialization fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As detailandmed_v5_Query
        Get
            Return Me.paringField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers that read paring see
            ' the new value. There is no equality check: assigning the same reference still raises
            ' PropertyChanged.
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As detailandmed_v5_Vastus
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by every property setter, including the setters the XmlSerializer calls while it
    ''' deserializes. Handlers attached before deserialization therefore receive one notification
    ''' per element read.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters need no null check before
    ''' calling this. Protected so a derived class can raise notifications for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Query payload with 26 serialized elements at Order 0 to 25, plus two XmlIgnore flags that
''' control whether the two optional value-type elements are written. The reference-typed members
''' are omitted when Nothing, except the four at Order 0 to 3, which are written as nil. The Boolean
''' members yandmed through maarused are always written, so their False default goes out explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v5_Query
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private ariregister_sessioonField As String
    
    Private ariregister_valjundi_formaatField As String
    
    Private arinimiField As String
    
    Private ariregistri_koodField As String
    
    Private ettevotja_idField As String
    
    Private asukoht_ettevotja_aadressisField As String
    
    Private haldyksus_ettevotja_aadressisField As String
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perekonnanimiField As String
    
    ''' <summary>
    ''' Date is a value type and can never be Nothing. Whether this element appears in the XML is
    ''' therefore decided by fyysilise_isiku_synniaegFieldSpecified, not by the field's own value.
    ''' </summary>
    Private fyysilise_isiku_synniaegField As Date
    
    ''' <summary>
    ''' Stays False by default, so an untouched query sends no birth-date element even though the
    ''' Date field holds its default value.
    ''' </summary>
    Private fyysilise_isiku_synniaegFieldSpecified As Boolean
    
    Private fyysilise_isiku_koodField As String
    
    ''' <summary>
    ''' Array backing field. Nothing and a zero-length array both produce no elements; each non-null
    ''' entry produces one element.
    ''' </summary>
    Private fyysilise_isiku_roll_jadaField() As String
    
    Private jurisik_nimetusField As String
    
    Private jurisik_arkField As String
    
    Private jurisik_roll_jadaField() As String
    
    ''' <summary>
    ''' These Boolean flags have no Specified companions. The serializer always writes them, as
    ''' "true" or "false", and a query built without touching them sends all of them as false.
    ''' </summary>
    Private yandmedField As Boolean
    
    Private iandmedField As Boolean
    
    Private kandmedField As Boolean
    
    Private dandmedField As Boolean
    
    Private maarusedField As Boolean
    
    Private ainult_kehtivadField As Boolean
    
    Private ainult_kehtivadFieldSpecified As Boolean
    
    Private staatusedField() As String
    
    Private keelField As String
    
    Private evarvField As String
    
    ''' <summary>
    ''' IsNullable:=True makes a Nothing value serialize as an empty element marked xsi:nil="true"
    ''' instead of being omitted. The same applies at Order 1 to 3; later string members without
    ''' this setting are simply left out when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=0)>  _
    Public Property ariregister_kasutajanimi() As String
        Get
            Return Me.ariregister_kasutajanimiField
        End Get
        Set
            Me.ariregister_kasutajanimiField = value
            Me.RaisePropertyChanged("ariregister_kasutajanimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=1)>  _
    Public Property ariregister_parool() As String
        Get
            Return Me.ariregister_paroolField
        End Get
        Set
            Me.ariregister_paroolField = value
            Me.RaisePropertyChanged("ariregister_parool")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=2)>  _
    Public Property ariregister_sessioon() As String
        Get
            Return Me.ariregister_sessioonField
        End Get
        Set
            Me.ariregister_sessioonField = value
            Me.RaisePropertyChanged("ariregister_sessioon")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=3)>  _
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
    ''' Without IsNullable, a Nothing arinimi writes no element at all. An empty string still writes
    ''' an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property arinimi() As String
        Get
            Return Me.arinimiField
        End Get
        Set
            Me.arinimiField = value
            Me.RaisePropertyChanged("arinimi")
        End Set
    End Property
    
    ''' <summary>
    ''' The xs:integer schema type is mapped onto String here. The value has no fixed numeric range
    ''' and travels as text, so digit strings longer than Long can hold pass through unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property ariregistri_kood() As String
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=6)>  _
    Public Property ettevotja_id() As String
        Get
            Return Me.ettevotja_idField
        End Get
        Set
            Me.ettevotja_idField = value
            Me.RaisePropertyChanged("ettevotja_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property asukoht_ettevotja_aadressis() As String
        Get
            Return Me.asukoht_ettevotja_aadressisField
        End Get
        Set
            Me.asukoht_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("asukoht_ettevotja_aadressis")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property haldyksus_ettevotja_aadressis() As String
        Get
            Return Me.haldyksus_ettevotja_aadressisField
        End Get
        Set
            Me.haldyksus_ettevotja_aadressisField = value
            Me.RaisePropertyChanged("haldyksus_ettevotja_aadressis")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property fyysilise_isiku_perekonnanimi() As String
        Get
            Return Me.fyysilise_isiku_perekonnanimiField
        End Get
        Set
            Me.fyysilise_isiku_perekonnanimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perekonnanimi")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the calendar part, e.g. a value of 1980-03-15 14:20 goes out as
    ''' 1980-03-15. The element is written only when fyysilise_isiku_synniaegSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
    Public Property fyysilise_isiku_synniaeg() As Date
        Get
            Return Me.fyysilise_isiku_synniaegField
        End Get
        Set
            Me.fyysilise_isiku_synniaegField = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaeg")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer recognises a Boolean named &lt;member&gt;Specified as the presence flag for
    ''' that member. On write it emits fyysilise_isiku_synniaeg only when this is True; on read it
    ''' sets this to True when the element is present. XmlIgnore keeps the flag itself out of the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fyysilise_isiku_synniaegSpecified() As Boolean
        Get
            Return Me.fyysilise_isiku_synniaegFieldSpecified
        End Get
        Set
            Me.fyysilise_isiku_synniaegFieldSpecified = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaegSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array with no wrapper produces repeated sibling elements. For example
    ''' {"A","B"} becomes two fyysilise_isiku_roll_jada elements in a row, with no enclosing
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fyysilise_isiku_roll_jada", Order:=13)>  _
    Public Property fyysilise_isiku_roll_jada() As String()
        Get
            Return Me.fyysilise_isiku_roll_jadaField
        End Get
        Set
            Me.fyysilise_isiku_roll_jadaField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll_jada")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property jurisik_nimetus() As String
        Get
            Return Me.jurisik_nimetusField
        End Get
        Set
            Me.jurisik_nimetusField = value
            Me.RaisePropertyChanged("jurisik_nimetus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property jurisik_ark() As String
        Get
            Return Me.jurisik_arkField
        End Get
        Set
            Me.jurisik_arkField = value
            Me.RaisePropertyChanged("jurisik_ark")
        End Set
    End Property
    
    ''' <summary>
    ''' Same repeated-element layout as fyysilise_isiku_roll_jada. The two arrays sit at Order 13
    ''' and 16, with jurisik_nimetus and jurisik_ark between them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("jurisik_roll_jada", Order:=16)>  _
    Public Property jurisik_roll_jada() As String()
        Get
            Return Me.jurisik_roll_jadaField
        End Get
        Set
            Me.jurisik_roll_jadaField = value
            Me.RaisePropertyChanged("jurisik_roll_jada")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
    Public Property yandmed() As Boolean
        Get
            Return Me.yandmedField
        End Get
        Set
            Me.yandmedField = value
            Me.RaisePropertyChanged("yandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property iandmed() As Boolean
        Get
            Return Me.iandmedField
        End Get
        Set
            Me.iandmedField = value
            Me.RaisePropertyChanged("iandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
    Public Property kandmed() As Boolean
        Get
            Return Me.kandmedField
        End Get
        Set
            Me.kandmedField = value
            Me.RaisePropertyChanged("kandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property dandmed() As Boolean
        Get
            Return Me.dandmedField
        End Get
        Set
            Me.dandmedField = value
            Me.RaisePropertyChanged("dandmed")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
    Public Property maarused() As Boolean
        Get
            Return Me.maarusedField
        End Get
        Set
            Me.maarusedField = value
            Me.RaisePropertyChanged("maarused")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike yandmed through maarused, this Boolean is optional. Setting it to True sends nothing
    ''' unless ainult_kehtivadSpecified is also True, and a False value is sent only under the same
    ''' condition.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
    Public Property ainult_kehtivad() As Boolean
        Get
            Return Me.ainult_kehtivadField
        End Get
        Set
            Me.ainult_kehtivadField = value
            Me.RaisePropertyChanged("ainult_kehtivad")
        End Set
    End Property
    
    ''' <summary>
    ''' Presence flag for ainult_kehtivad, following the same Specified rule as
    ''' fyysilise_isiku_synniaegSpecified. It must be set explicitly because it does not follow
    ''' assignments to ainult_kehtivad.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ainult_kehtivadSpecified() As Boolean
        Get
            Return Me.ainult_kehtivadFieldSpecified
        End Get
        Set
            Me.ainult_kehtivadFieldSpecified = value
            Me.RaisePropertyChanged("ainult_kehtivadSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated staatused elements, one per array entry, written directly after ainult_kehtivad.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("staatused", Order:=23)>  _
    Public Property staatused() As String()
        Get
            Return Me.staatusedField
        End Get
        Set
            Me.staatusedField = value
            Me.RaisePropertyChanged("staatused")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property keel() As String
        Get
            Return Me.keelField
        End Get
        Set
            Me.keelField = value
            Me.RaisePropertyChanged("keel")
        End Set
    End Property
    
    ''' <summary>
    ''' Another xs:integer carried as text. It is the last element, at Order 25, so any element
    ''' appended to this type needs Order 26.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=25)>  _
    Public Property evarv() As String
        Get
            Return Me.evarvField
        End Get
        Set
            Me.evarvField = value
            Me.RaisePropertyChanged("evarv")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request payload whose only element, keha, holds the same detailandmed_v5_Query type that
''' detailandmed_v1Response echoes in its paring member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class detailandmed_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As detailandmed_v5_Query
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As detailandmed_v5_Query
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
''' Output payload with one property per XML Schema type: string, boolean, binary encodings,
''' numbers, integer, duration, date/time forms and three kinds of lists. Each property's attributes
''' choose how its CLR value is written as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class debugAdapter_v1_OUT
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private dt_stringField As String
    
    Private dt_booleanField As Boolean
    
    ''' <summary>
    ''' Both byte-array fields hold raw bytes. Only the DataType on their properties decides whether
    ''' they travel as base64 or as hex text.
    ''' </summary>
    Private dt_base64BinaryField() As Byte
    
    Private dt_hexBinaryField() As Byte
    
    Private dt_floatField As Single
    
    Private dt_doubleField As Double
    
    Private dt_decimalField As Decimal
    
    ''' <summary>
    ''' Carried as String because its property maps it to xs:integer, which has no size limit.
    ''' </summary>
    Private dt_integerField As String
    
    Private dt_durationField As String
    
    ''' <summary>
    ''' Three Date fields that differ only in the DataType on their properties. That DataType
    ''' controls which part of the value is serialized.
    ''' </summary>
    Private dt_dateTimeField As Date
    
    Private dt_timeField As Date
    
    Private dt_dateField As Date
    
    Private dt_string_multiField() As String
    
    ''' <summary>
    ''' Unlike dt_string_multi, this array is serialized inside a wrapper element whose child
    ''' elements are named item.
    ''' </summary>
    Private dt_string_multiholderField() As String
    
    Private dt_obj_multiholderField() As debugAdapterObjMultiHolderItem
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property dt_string() As String
        Get
            Return Me.dt_stringField
        End Get
        Set
            Me.dt_stringField = value
            Me.RaisePropertyChanged("dt_string")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property dt_boolean() As Boolean
        Get
            Return Me.dt_booleanField
        End Get
        Set
            Me.dt_booleanField = value
            Me.RaisePropertyChanged("dt_boolean")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as base64 text, so the bytes {&amp;H0F, &amp;HA0} are written as "D6A=". Nothing
    ''' omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", Order:=2)>  _
    Public Property dt_base64Binary() As Byte()
        Get
            Return Me.dt_base64BinaryField
        End Get
        Set
            Me.dt_base64BinaryField = value
            Me.RaisePropertyChanged("dt_base64Binary")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as hex text, two characters per byte, so {&amp;H0F, &amp;HA0} is written as
    ''' "0FA0".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="hexBinary", Order:=3)>  _
    Public Property dt_hexBinary() As Byte()
        Get
            Return Me.dt_hexBinaryField
        End Get
        Set
            Me.dt_hexBinaryField = value
            Me.RaisePropertyChanged("dt_hexBinary")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property dt_float() As Single
        Get
            Return Me.dt_floatField
        End Get
        Set
            Me.dt_floatField = value
            Me.RaisePropertyChanged("dt_float")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property dt_double() As Double
        Get
            Return Me.dt_doubleField
        End Get
        Set
            Me.dt_doubleField = value
            Me.RaisePropertyChanged("dt_double")
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, unlike dt_float and dt_double, which are binary
    ''' floating-point values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property dt_decimal() As Decimal
        Get
            Return Me.dt_decimalField
        End Get
        Set
            Me.dt_decimalField = value
            Me.RaisePropertyChanged("dt_decimal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=7)>  _
    Public Property dt_integer() As String
        Get
            Return Me.dt_integerField
        End Get
        Set
            Me.dt_integerField = value
            Me.RaisePropertyChanged("dt_integer")
        End Set
    End Property
    
    ''' <summary>
    ''' An xs:duration kept as its literal text. The serializer passes the string through without
    ''' converting it to a TimeSpan.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="duration", Order:=8)>  _
    Public Property dt_duration() As String
        Get
            Return Me.dt_durationField
        End Get
        Set
            Me.dt_durationField = value
            Me.RaisePropertyChanged("dt_duration")
        End Set
    End Property
    
    ''' <summary>
    ''' With no DataType, a Date is written as a full xs:dateTime including the time of day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property dt_dateTime() As Date
        Get
            Return Me.dt_dateTimeField
        End Get
        Set
            Me.dt_dateTimeField = value
            Me.RaisePropertyChanged("dt_dateTime")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "time" writes only the time of day; the date part of the Date value is dropped on
    ''' write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="time", Order:=10)>  _
    Public Property dt_time() As Date
        Get
            Return Me.dt_timeField
        End Get
        Set
            Me.dt_timeField = value
            Me.RaisePropertyChanged("dt_time")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the date; any time-of-day part is dropped on write.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=11)>  _
    Public Property dt_date() As Date
        Get
            Return Me.dt_dateField
        End Get
        Set
            Me.dt_dateField = value
            Me.RaisePropertyChanged("dt_date")
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated dt_string_multi siblings with no wrapper, e.g. {"x","y"} becomes two
    ''' dt_string_multi elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dt_string_multi", Order:=12)>  _
    Public Property dt_string_multi() As String()
        Get
            Return Me.dt_string_multiField
        End Get
        Set
            Me.dt_string_multiField = value
            Me.RaisePropertyChanged("dt_string_multi")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the list in a dt_string_multiholder element holding one item child per entry.
    ''' IsNullable:=False means Nothing entries are skipped rather than written as nil items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=13),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property dt_string_multiholder() As String()
        Get
            Return Me.dt_string_multiholderField
        End Get
        Set
            Me.dt_string_multiholderField = value
            Me.RaisePropertyChanged("dt_string_multiholder")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-and-item layout as dt_string_multiholder, but each item is a
    ''' debugAdapterObjMultiHolderItem serialized as a complex element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=14),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=False)>  _
    Public Property dt_obj_multiholder() As debugAdapterObjMultiHolderItem()
        Get
            Return Me.dt_obj_multiholderField
        End Get
        Set
            Me.dt_obj_multiholderField = value
            Me.RaisePropertyChanged("dt_obj_multiholder")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Response payload that pairs a debugAdapter_v1_IN in paring with the debugAdapter_v1_OUT body in
''' keha, in that element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class debugAdapter_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As debugAdapter_v1_IN
    
    Private kehaField As debugAdapter_v1_OUT
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As debugAdapter_v1_IN
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property keha() As debugAdapter_v1_OUT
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
''' SOAP message contract for the debugAdapter_v1 request. IsWrapped:=False puts the debugAdapter_v1
''' member straight into the SOAP body, with no extra operation-named wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class debugAdapter_v11
    
    ''' <summary>
    ''' The body member's namespace is set here, separately from the XmlTypeAttribute on the payload
    ''' classes; both name the same producer namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public debugAdapter_v1 As debugAdapter_v1
    
    ''' <summary>
    ''' The parameterless constructor lets the message infrastructure create an empty contract and
    ''' then fill its body member.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the given payload reference as the body member; it does
    ''' not copy the payload.
    ''' </summary>
    Public Sub New(ByVal debugAdapter_v1 As debugAdapter_v1)
        MyBase.New
        Me.debugAdapter_v1 = debugAdapter_v1
    End Sub
End Class

''' <summary>
''' Response message contract: the SOAP body holds the debugAdapter_v1Response element directly,
''' which callers read to reach paring and keha.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class debugAdapter_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public debugAdapter_v1Response As debugAdapter_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal debugAdapter_v1Response As debugAdapter_v1Response)
        MyBase.New
        Me.debugAdapter_v1Response = debugAdapter_v1Response
    End Sub
End Class

''' <summary>
''' Unwrapped request contract around detailandmed_v1, whose keha carries the detailandmed_v5_Query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v1 As detailandmed_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v1 As detailandmed_v1)
        MyBase.New
        Me.detailandmed_v1 = detailandmed_v1
    End Sub
End Class

''' <summary>
''' Unwrapped response contract whose body member is detailandmed_v1Response, giving access to both
''' the query and its detailandmed_v5_Vastus.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v1Response As detailandmed_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v1Response As detailandmed_v1Response)
        MyBase.New
        Me.detailandmed_v1Response = detailandmed_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for detailandmed_v2, with the same single-member, unwrapped layout as the other
''' contract classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v21
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v2 As detailandmed_v2
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v2 As detailandmed_v2)
        MyBase.New
        Me.detailandmed_v2 = detailandmed_v2
    End Sub
End Class

''' <summary>
''' Response counterpart of detailandmed_v21, with the same single unwrapped body member layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v2Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v2Response As detailandmed_v2Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v2Response As detailandmed_v2Response)
        MyBase.New
        Me.detailandmed_v2Response = detailandmed_v2Response
    End Sub
End Class

''' <summary>
''' Request contract for detailandmed_v3, with one unwrapped body member at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v31
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v3 As detailandmed_v3
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v3 As detailandmed_v3)
        MyBase.New
        Me.detailandmed_v3 = detailandmed_v3
    End Sub
End Class

''' <summary>
''' Response counterpart of detailandmed_v31.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class detailandmed_v3Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public detailandmed_v3Response As detailandmed_v3Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal detailandmed_v3Response As detailandmed_v3Response)
        MyBase.New
        Me.detailandmed_v3Response = detailandmed_v3Response
    End Sub
End Class

''' <summary>
''' Request contract for ettevotjaDokumentideLoetelu_v1, which places that payload directly in the
''' SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class ettevotjaDokumentideLoetelu_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public ettevotjaDokumentideLoetelu_v1 As ettevotjaDokumentideLoetelu_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevotjaDokumentideLoetelu_v1 As ettevotjaDokumentideLoetelu_v1)
        MyBase.New
        Me.ettevotjaDokumentideLoetelu_v1 = ettevotjaDokumentideLoetelu_v1
    End Sub
End Class

''' <summary>
''' Response counterpart of ettevotjaDokumentideLoetelu_v11; its single body member holds
''' ettevotjaDokumentideLoetelu_v1Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class ettevotjaDokumentideLoetelu_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public ettevotjaDokumentideLoetelu_v1Response As ettevotjaDokumentideLoetelu_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevotjaDokumentideLoetelu_v1Response As ettevotjaDokumentideLoetelu_v1Response)
        MyBase.New
        Me.ettevotjaDokumentideLoetelu_v1Response = ettevotjaDokumentideLoetelu_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for ettevotjaMuudatusedTasuline_v1, with the same unwrapped single-member
''' layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class ettevotjaMuudatusedTasuline_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)> _
    Public ettevotjaMuudatusedTasuline_v1 As ettevotjaMuudatusedTasuline_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload object as the SOAP body member. Passing Nothing leaves the
    ''' member empty.
    ''' </summary>
    Public Sub New(ByVal ettevotjaMuudatusedTasuline_v1 As ettevotjaMuudatusedTasuline_v1)
        MyBase.New
        Me.ettevotjaMuudatusedTasuline_v1 = ettevotjaMuudatusedTasuline_v1
    End Sub
End Class
