' Declares XML-serializable data classes for another operation of the same register service.
' debugAdapter_v1 wraps a body of type debugAdapter_v1_IN, which holds one member for each of many
' XML Schema types, and debugAdapterObjMultiHolderItem is the item type of that body's object
' list. XmlSerializer maps each property to an element in the producer namespace, in the sequence
' set by its Order value. Every setter stores the value and then raises PropertyChanged with the
' property's name, even when the new value equals the old one.
Option Strict On
Option Explicit On


Imports System


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class debugAdapter_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When this is Nothing, the keha element is left out of the serialized XML.
    ''' </summary>
    Private kehaField As debugAdapter_v1_IN
    
    ''' <summary>
    ''' Once any member has an Order value, XmlSerializer requires one on every serialized member of
    ''' the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As debugAdapter_v1_IN
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            ' The event is raised after the field is stored, so handlers read the new value.
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local before the test, so a handler removed on another
        ' thread between the check and the call cannot cause a call on Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread before the setter returns.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class debugAdapter_v1_IN
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The value-type members (Boolean, Single, Double, Decimal and Date) have no Specified
    ''' companions here, so they are always written, using False, 0 or the minimum date when never
    ''' set.
    ''' </summary>
    Private dt_stringField As String
    
    Private dt_booleanField As Boolean
    
    ''' <summary>
    ''' The bytes are written as Base64 text; for example, {1, 255} becomes "Af8=".
    ''' </summary>
    Private dt_base64BinaryField() As Byte
    
    ''' <summary>
    ''' The same kind of byte array is written as hex instead; {1, 255} becomes "01FF".
    ''' </summary>
    Private dt_hexBinaryField() As Byte
    
    Private dt_floatField As Single
    
    Private dt_doubleField As Double
    
    Private dt_decimalField As Decimal
    
    ''' <summary>
    ''' xs:integer has no size limit, so it is held as text and values beyond the range of Long can
    ''' pass through unchanged.
    ''' </summary>
    Private dt_integerField As String
    
    ''' <summary>
    ''' Held as text in ISO 8601 duration form, such as "PT1H30M", with no conversion to TimeSpan.
    ''' </summary>
    Private dt_durationField As String
    
    Private dt_dateTimeField As Date
    
    ''' <summary>
    ''' With DataType "time", only the time of day is written and the date part is ignored.
    ''' </summary>
    Private dt_timeField As Date
    
    ''' <summary>
    ''' With DataType "date", only the date is written and the time part is dropped.
    ''' </summary>
    Private dt_dateField As Date
    
    Private dt_string_multiField() As String
    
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
    ''' With XmlElement on an array there is no wrapper: {"a","b"} becomes two sibling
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
    ''' XmlArray writes one dt_string_multiholder wrapper element, with each entry as an item child.
    ''' Because IsNullable is False, Nothing entries are skipped rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=13), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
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
    ''' Uses the same wrapper-and-item layout, but each item element holds a name child taken from
    ''' debugAdapterObjMultiHolderItem.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=14), _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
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
        ' Uses the same copy-then-invoke pattern, so removing a handler concurrently cannot cause
        ' a call on Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Partial Public Class debugAdapterObjMultiHolderItem
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The item's only serialized value; when it is Nothing, the item is written with no name
    ''' child.
    ''' </summary>
    Private nameField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy again guards against a handler being removed between the check and the
        ' call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
