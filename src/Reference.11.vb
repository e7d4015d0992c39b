' Plain data classes that XmlSerializer turns into and out of XML elements, all in one XML
' namespace set by XmlType. Each class keeps one private backing field per property and exposes it
' through a property whose attributes fix the element name, the element order and how Nothing is
' written. Every setter stores the value and then calls the class's own RaisePropertyChanged,
' which raises INotifyPropertyChanged.PropertyChanged with the property's name, so bound views
' refresh after any assignment. The classes nest: klassifikaatorid_v1 and
' klassifikaatorid_v1Response carry klassifikaatorid_paring, and the response adds klassifikaator
' entries that hold klassifikaatori_vaartus items. paringesindus_v6_vastus holds
' paringesindus_v6_ettevote entries, which in turn hold persons, conditions and groups.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Wrapper whose only serialized content is one keha element of type paringliht_tasuta_paring.
''' SerializableAttribute allows runtime serialization of its fields, and DebuggerStepThrough makes
''' the debugger step over its members.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class lihtandmedTasuta_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field that stays Nothing until assigned. Because the attribute below does not set
    ''' IsNullable, XmlSerializer leaves the keha element out entirely while it is Nothing.
    ''' </summary>
    Private kehaField As paringliht_tasuta_paring
    
    ''' <summary>
    ''' Order:=0 puts keha first. Once any member of a class uses Order, XmlSerializer requires an
    ''' Order on every serialized member, so a property added to any class here needs its own Order
    ''' value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As paringliht_tasuta_paring
        Get
            Return Me.kehaField
        End Get
        Set
            Me.kehaField = value
            ' The event fires after the field is written, so handlers that read keha see the new
            ' value. It fires on every assignment, including one that repeats the current value,
            ' and also while XmlSerializer fills the object during deserialization.
            Me.RaisePropertyChanged("keha")
        End Set
    End Property
    
    ''' <summary>
    ''' Event required by INotifyPropertyChanged; handlers receive the sender and the changed
    ''' property's name as a string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
        ' name comes from a string literal in each setter, so renaming a property without changing
        ' its literal leaves listeners watching the old name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One entry of a klassifikaator, with code and name strings plus optional start and end dates. The
''' dates are value types that can never be Nothing, so each is paired with a Specified flag that
''' XmlSerializer reads to decide whether the element exists at all.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class klassifikaatori_vaartus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private klassifikaatori_vaartuse_koodField As String
    
    Private klassifikaatori_vaartuse_nimetusField As String
    
    ''' <summary>
    ''' An unassigned Date holds Date.MinValue; that is the value written if the matching Specified
    ''' flag is True but no date was ever set.
    ''' </summary>
    Private klassifikaatori_vaartuse_algus_kpvField As Date
    
    ''' <summary>
    ''' XmlSerializer matches this flag to klassifikaatori_vaartuse_algus_kpv by the memberSpecified
    ''' name pattern. It starts False, so a new object writes no start date element.
    ''' </summary>
    Private klassifikaatori_vaartuse_algus_kpvFieldSpecified As Boolean
    
    Private klassifikaatori_vaartuse_lopp_kpvField As Date
    
    Private klassifikaatori_vaartuse_lopp_kpvFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property klassifikaatori_vaartuse_kood() As String
        Get
            Return Me.klassifikaatori_vaartuse_koodField
        End Get
        Set
            Me.klassifikaatori_vaartuse_koodField = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property klassifikaatori_vaartuse_nimetus() As String
        Get
            Return Me.klassifikaatori_vaartuse_nimetusField
        End Get
        Set
            Me.klassifikaatori_vaartuse_nimetusField = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_nimetus")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" makes XmlSerializer write only the calendar part, so a value holding a time
    ''' of 14:30 reads back at midnight and the time of day is lost on a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=2)>  _
    Public Property klassifikaatori_vaartuse_algus_kpv() As Date
        Get
            Return Me.klassifikaatori_vaartuse_algus_kpvField
        End Get
        Set
            ' Assigning a date does not touch klassifikaatori_vaartuse_algus_kpvSpecified; a
            ' caller must set both for the element to be written.
            Me.klassifikaatori_vaartuse_algus_kpvField = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_algus_kpv")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. During deserialization XmlSerializer sets it
    ''' to True when the start date element is present. When that element is absent, the flag stays
    ''' False and the date stays at Date.MinValue.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property klassifikaatori_vaartuse_algus_kpvSpecified() As Boolean
        Get
            Return Me.klassifikaatori_vaartuse_algus_kpvFieldSpecified
        End Get
        Set
            Me.klassifikaatori_vaartuse_algus_kpvFieldSpecified = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_algus_kpvSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pairing as the start date: while klassifikaatori_vaartuse_lopp_kpvSpecified is False,
    ''' no end date element is written, whatever Date this property holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date", Order:=3)>  _
    Public Property klassifikaatori_vaartuse_lopp_kpv() As Date
        Get
            Return Me.klassifikaatori_vaartuse_lopp_kpvField
        End Get
        Set
            Me.klassifikaatori_vaartuse_lopp_kpvField = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_lopp_kpv")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property klassifikaatori_vaartuse_lopp_kpvSpecified() As Boolean
        Get
            Return Me.klassifikaatori_vaartuse_lopp_kpvFieldSpecified
        End Get
        Set
            Me.klassifikaatori_vaartuse_lopp_kpvFieldSpecified = value
            Me.RaisePropertyChanged("klassifikaatori_vaartuse_lopp_kpvSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A group identified by klassifikaatori_kood and klassifikaatori_nimetus that carries its
''' klassifikaatori_vaartus entries in a wrapped array.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class klassifikaator
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private klassifikaatori_koodField As String
    
    Private klassifikaatori_nimetusField As String
    
    ''' <summary>
    ''' Nothing and an empty array serialize differently. Nothing writes no
    ''' klassifikaatori_vaartused element; an empty array writes the wrapper with no children.
    ''' </summary>
    Private klassifikaatori_vaartusedField() As klassifikaatori_vaartus
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property klassifikaatori_kood() As String
        Get
            Return Me.klassifikaatori_koodField
        End Get
        Set
            Me.klassifikaatori_koodField = value
            Me.RaisePropertyChanged("klassifikaatori_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property klassifikaatori_nimetus() As String
        Get
            Return Me.klassifikaatori_nimetusField
        End Get
        Set
            Me.klassifikaatori_nimetusField = value
            Me.RaisePropertyChanged("klassifikaatori_nimetus")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a klassifikaatori_vaartused wrapper element. XmlArrayItem gives no name, so
    ''' each child is named after its type, klassifikaatori_vaartus. IsNullable:=false makes a
    ''' Nothing entry in the array be skipped rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property klassifikaatori_vaartused() As klassifikaatori_vaartus()
        Get
            Return Me.klassifikaatori_vaartusedField
        End Get
        Set
            Me.klassifikaatori_vaartusedField = value
            ' Only replacing the whole array raises the event; changing an element of the array in
            ' place goes unreported, because only this setter raises it.
            Me.RaisePropertyChanged("klassifikaatori_vaartused")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Response shape with a klassifikaatorid_paring under paring followed by the klassifikaator list
''' under keha. Order 0 and 1 fix that sequence in the XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class klassifikaatorid_v1Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private paringField As klassifikaatorid_paring
    
    Private kehaField() As klassifikaator
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property paring() As klassifikaatorid_paring
        Get
            Return Me.paringField
        End Get
        Set
            Me.paringField = value
            Me.RaisePropertyChanged("paring")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike lihtandmedTasuta_v1.keha, this keha is a wrapped array: the XML has one keha element
    ''' whose children are klassifikaator elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property keha() As klassifikaator()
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
''' Four string elements in fixed order. The first two are nillable, while the last two are left out
''' when Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class klassifikaatorid_paring
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private ariregister_kasutajanimiField As String
    
    Private ariregister_paroolField As String
    
    Private klassifikaatorField As String
    
    Private keelField As String
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write Nothing as an empty ariregister_kasutajanimi
    ''' element marked xsi:nil="true" instead of dropping it, so the element is present in every
    ''' serialized instance. An empty string is written as an empty element without that marker.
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
    ''' Same nil handling as ariregister_kasutajanimi: Nothing still produces an element, marked as
    ''' nil.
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
    ''' Without IsNullable, a Nothing klassifikaator leaves the element out entirely, while an empty
    ''' string writes an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property klassifikaator() As String
        Get
            Return Me.klassifikaatorField
        End Get
        Set
            Me.klassifikaatorField = value
            Me.RaisePropertyChanged("klassifikaator")
        End Set
    End Property
    
    ''' <summary>
    ''' keel is carried as plain text, and nothing here checks its value, so any string serializes
    ''' as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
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
''' Wrapper holding a single klassifikaatorid_paring under keha; the same paring type also appears
''' inside klassifikaatorid_v1Response.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class klassifikaatorid_v1
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private kehaField As klassifikaatorid_paring
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property keha() As klassifikaatorid_paring
        Get
            Return Me.kehaField
        End Get
        Set
            ' Only the reference is stored, so later edits to the klassifikaatorid_paring object
            ' raise that object's own PropertyChanged, not this class's.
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
''' Numbered group of persons whose entries sit directly under the group element, with no wrapper
''' around them.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_grupp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Integer has no Specified flag here, so grupi_nr is always written, as 0 when never set, and
    ''' a missing element on read also leaves 0.
    ''' </summary>
    Private grupi_nrField As Integer
    
    Private itemField() As paringesindus_v6_isik
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property grupi_nr() As Integer
        Get
            Return Me.grupi_nrField
        End Get
        Set
            Me.grupi_nrField = value
            Me.RaisePropertyChanged("grupi_nr")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array flattens it. Each paringesindus_v6_isik becomes a sibling item
    ''' element after grupi_nr, and when reading, XmlSerializer gathers every item element back into
    ''' this array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("item", Order:=1)>  _
    Public Property item() As paringesindus_v6_isik()
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One person record of nine string elements in Order 0 to 8. Every value, including
''' fyysilise_isiku_synniaeg and ainuesindusoigus_olemas, is kept as text with no parsing, so
''' callers receive exactly the text the XML carries.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_isik
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private fyysilise_isiku_eesnimiField As String
    
    Private fyysilise_isiku_perenimiField As String
    
    Private fyysilise_isiku_koodField As String
    
    ''' <summary>
    ''' isikukood_riik and isikukoodi_riik_tekstina are independent elements. The class neither
    ''' derives one from the other nor keeps them consistent, and the same holds for
    ''' fyysilise_isiku_roll and fyysilise_isiku_roll_tekstina.
    ''' </summary>
    Private isikukood_riikField As String
    
    Private isikukoodi_riik_tekstinaField As String
    
    Private fyysilise_isiku_synniaegField As String
    
    Private fyysilise_isiku_rollField As String
    
    Private fyysilise_isiku_roll_tekstinaField As String
    
    Private ainuesindusoigus_olemasField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property fyysilise_isiku_eesnimi() As String
        Get
            Return Me.fyysilise_isiku_eesnimiField
        End Get
        Set
            Me.fyysilise_isiku_eesnimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_eesnimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property fyysilise_isiku_perenimi() As String
        Get
            Return Me.fyysilise_isiku_perenimiField
        End Get
        Set
            Me.fyysilise_isiku_perenimiField = value
            Me.RaisePropertyChanged("fyysilise_isiku_perenimi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property fyysilise_isiku_kood() As String
        Get
            Return Me.fyysilise_isiku_koodField
        End Get
        Set
            Me.fyysilise_isiku_koodField = value
            Me.RaisePropertyChanged("fyysilise_isiku_kood")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property isikukood_riik() As String
        Get
            Return Me.isikukood_riikField
        End Get
        Set
            Me.isikukood_riikField = value
            Me.RaisePropertyChanged("isikukood_riik")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property isikukoodi_riik_tekstina() As String
        Get
            Return Me.isikukoodi_riik_tekstinaField
        End Get
        Set
            Me.isikukoodi_riik_tekstinaField = value
            Me.RaisePropertyChanged("isikukoodi_riik_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as String, not Date, so no format is enforced on read or write and no DataType
    ''' conversion applies, unlike the klassifikaatori_vaartus dates.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property fyysilise_isiku_synniaeg() As String
        Get
            Return Me.fyysilise_isiku_synniaegField
        End Get
        Set
            Me.fyysilise_isiku_synniaegField = value
            Me.RaisePropertyChanged("fyysilise_isiku_synniaeg")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property fyysilise_isiku_roll() As String
        Get
            Return Me.fyysilise_isiku_rollField
        End Get
        Set
            Me.fyysilise_isiku_rollField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property fyysilise_isiku_roll_tekstina() As String
        Get
            Return Me.fyysilise_isiku_roll_tekstinaField
        End Get
        Set
            Me.fyysilise_isiku_roll_tekstinaField = value
            Me.RaisePropertyChanged("fyysilise_isiku_roll_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer does no Boolean conversion for this String, so any code that tests it must
    ''' compare against the exact text received.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property ainuesindusoigus_olemas() As String
        Get
            Return Me.ainuesindusoigus_olemasField
        End Get
        Set
            Me.ainuesindusoigus_olemasField = value
            Me.RaisePropertyChanged("ainuesindusoigus_olemas")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a single string in an item element. Used as the entry type of esindusoiguse_eritingimused,
''' where each instance is itself written as an item element, so one condition reads
''' esindusoiguse_eritingimused &gt; item &gt; item &gt; text.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_eritingimus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private itemField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property item() As String
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("item")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One company entry. Its scalar fields surround three wrapped arrays (isikud,
''' esindusoiguse_eritingimused, esindusoiguse_grupid), whose Order 4 to 6 places them between
''' staatus_tekstina and oiguslik_vorm.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_ettevote
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nullable(Of Integer) lets the code be absent. With IsNullable:=true, Nothing is written as
    ''' an ariregistri_kood element carrying xsi:nil="true" and reads back as Nothing, while 12345
    ''' round-trips as the text 12345.
    ''' </summary>
    Private ariregistri_koodField As System.Nullable(Of Integer)
    
    Private arinimiField As String
    
    Private staatusField As String
    
    Private staatus_tekstinaField As String
    
    Private isikudField() As paringesindus_v6_isik
    
    Private esindusoiguse_eritingimusedField() As paringesindus_v6_eritingimus
    
    Private esindusoiguse_grupidField() As paringesindus_v6_grupp
    
    Private oiguslik_vormField As String
    
    Private oiguslik_vorm_tekstinaField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property ariregistri_kood() As System.Nullable(Of Integer)
        Get
            Return Me.ariregistri_koodField
        End Get
        Set
            Me.ariregistri_koodField = value
            Me.RaisePropertyChanged("ariregistri_kood")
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
    Public Property staatus() As String
        Get
            Return Me.staatusField
        End Get
        Set
            Me.staatusField = value
            Me.RaisePropertyChanged("staatus")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property staatus_tekstina() As String
        Get
            Return Me.staatus_tekstinaField
        End Get
        Set
            Me.staatus_tekstinaField = value
            Me.RaisePropertyChanged("staatus_tekstina")
        End Set
    End Property
    
    ''' <summary>
    ''' The children here are named item, not paringesindus_v6_isik, because XmlArrayItem supplies
    ''' the name. The same person type appears flattened in paringesindus_v6_grupp, so one class
    ''' serves both layouts.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=4),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property isikud() As paringesindus_v6_isik()
        Get
            Return Me.isikudField
        End Get
        Set
            Me.isikudField = value
            Me.RaisePropertyChanged("isikud")
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=false on the items means Nothing entries are dropped when writing, so the
    ''' written count can be smaller than the array length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property esindusoiguse_eritingimused() As paringesindus_v6_eritingimus()
        Get
            Return Me.esindusoiguse_eritingimusedField
        End Get
        Set
            Me.esindusoiguse_eritingimusedField = value
            Me.RaisePropertyChanged("esindusoiguse_eritingimused")
        End Set
    End Property
    
    ''' <summary>
    ''' The children are named grupp. Each holds grupi_nr followed by its flat item elements, giving
    ''' esindusoiguse_grupid &gt; grupp &gt; grupi_nr, item, item.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6),  _
     System.Xml.Serialization.XmlArrayItemAttribute("grupp", IsNullable:=false)>  _
    Public Property esindusoiguse_grupid() As paringesindus_v6_grupp()
        Get
            Return Me.esindusoiguse_grupidField
        End Get
        Set
            Me.esindusoiguse_grupidField = value
            Me.RaisePropertyChanged("esindusoiguse_grupid")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7 places oiguslik_vorm after esindusoiguse_grupid in the output, even though it holds
    ''' a single string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property oiguslik_vorm() As String
        Get
            Return Me.oiguslik_vormField
        End Get
        Set
            Me.oiguslik_vormField = value
            Me.RaisePropertyChanged("oiguslik_vorm")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property oiguslik_vorm_tekstina() As String
        Get
            Return Me.oiguslik_vorm_tekstinaField
        End Get
        Set
            Me.oiguslik_vorm_tekstinaField = value
            Me.RaisePropertyChanged("oiguslik_vorm_tekstina")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Top-level container whose single member is the wrapped list of paringesindus_v6_ettevote
''' entries, each written as an item element inside ettevotjad.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg.x-road.eu/producer/")>  _
Public Class paringesindus_v6_vastus
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing writes no ettevotjad element, while an empty array writes an empty ettevotjad
    ''' element; a reader that sees an empty wrapper gets a zero-length array.
    ''' </summary>
    Private ettevotjadField() As paringesindus_v6_ettevote
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
    Public Property ettevotjad() As paringesindus_v6_ettevote()
        Get
            Return Me.ettevotjadField
        End Get
        Set
            Me.ettevotjadField = value
            Me.RaisePropertyChanged("ettevotjad")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class declares its own Protected RaisePropertyChanged instead of sharing a base class,
    ''' so a subclass of any one of them can raise the event for its own properties through this
    ''' method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
