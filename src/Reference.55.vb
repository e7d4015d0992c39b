' Defines SOAP message wrappers for several registry operations, three reply status enums, the
' service contract listing every operation, and a client class that implements that contract by
' forwarding each call to a WCF channel. To call an operation, a caller builds the body object,
' wraps it in the matching wrapper class, and passes that to the client method. The method returns
' a reply wrapper whose single field holds the reply body. Every client method uses the one
' channel owned by its ClientBase, so a call that faults it affects all later calls on that
' instance. Option Compare Text makes string comparisons in this file ignore case, and Option
' Strict Off allows implicit narrowing and late binding.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class kandedMaarused_v1Response1
    
    ''' <summary>
    ''' With IsWrapped set to false, this field's element is written as the direct child of the SOAP
    ''' body, with no wrapper element around it. The element is named after the field and placed in
    ''' the producer namespace. Order 0 puts it first, and it is the only body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public kandedMaarused_v1Response As kandedMaarused_v1Response
    
    ''' <summary>
    ''' The message layer needs a parameterless constructor to create the instance before filling
    ''' the field from the reply. Until something assigns the field, it stays Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a test or a service implementation build a complete reply in one step instead of
    ''' assigning the field afterwards.
    ''' </summary>
    Public Sub New(ByVal kandedMaarused_v1Response As kandedMaarused_v1Response)
        MyBase.New
        Me.kandedMaarused_v1Response = kandedMaarused_v1Response
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveLisaKlient_v11
    
    ''' <summary>
    ''' Request side of the earveLisaKlient_v1 operation. The trailing 1 in the class name keeps the
    ''' wrapper apart from the body type it carries: earveLisaKlient_v11 holds an
    ''' earveLisaKlient_v1.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveLisaKlient_v1 As earveLisaKlient_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Usual way for a caller to build the request. The result is the same message as using the
    ''' parameterless constructor and then setting the field.
    ''' </summary>
    Public Sub New(ByVal earveLisaKlient_v1 As earveLisaKlient_v1)
        MyBase.New
        Me.earveLisaKlient_v1 = earveLisaKlient_v1
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveLisaKlient_v1Response1
    
    ''' <summary>
    ''' Reply body of earveLisaKlient_v1. The caller reads it from this field after the client
    ''' method returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveLisaKlient_v1Response As earveLisaKlient_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal earveLisaKlient_v1Response As earveLisaKlient_v1Response)
        MyBase.New
        Me.earveLisaKlient_v1Response = earveLisaKlient_v1Response
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveEemaldaKlient_v11
    
    ''' <summary>
    ''' Request wrapper for earveEemaldaKlient_v1. It follows the same unwrapped single-member
    ''' layout, so the body element sits directly under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveEemaldaKlient_v1 As earveEemaldaKlient_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal earveEemaldaKlient_v1 As earveEemaldaKlient_v1)
        MyBase.New
        Me.earveEemaldaKlient_v1 = earveEemaldaKlient_v1
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveEemaldaKlient_v1Response1
    
    ''' <summary>
    ''' If the reply carries no element of this name in the producer namespace, this field is left
    ''' Nothing. Check it before use.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveEemaldaKlient_v1Response As earveEemaldaKlient_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal earveEemaldaKlient_v1Response As earveEemaldaKlient_v1Response)
        MyBase.New
        Me.earveEemaldaKlient_v1Response = earveEemaldaKlient_v1Response
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveRegistriParing_v11
    
    ''' <summary>
    ''' Request wrapper for earveRegistriParing_v1. It is passed unchanged to the matching client
    ''' method and contract operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveRegistriParing_v1 As earveRegistriParing_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal earveRegistriParing_v1 As earveRegistriParing_v1)
        MyBase.New
        Me.earveRegistriParing_v1 = earveRegistriParing_v1
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class earveRegistriParing_v1Response1
    
    ''' <summary>
    ''' Holds the reply body of earveRegistriParing_v1. It is the only member the caller needs to
    ''' read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public earveRegistriParing_v1Response As earveRegistriParing_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal earveRegistriParing_v1Response As earveRegistriParing_v1Response)
        MyBase.New
        Me.earveRegistriParing_v1Response = earveRegistriParing_v1Response
    End Sub
End Class

''' <summary>
''' XmlSerializer writes and reads these values as their member names in the producer namespace, not
''' as numbers. Reply text that matches no member makes deserialization fail with an
''' InvalidOperationException.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Enum enum_earveEemaldaKlient_v1Response_Klient_Staatus
    
    ''' <summary>
    ''' With implicit numbering, OK is 0. It is also the value any field of this enum type holds
    ''' before it is assigned.
    ''' </summary>
    OK
    
    SE
    
    ''' <summary>
    ''' MR is 2 in this enum.
    ''' </summary>
    MR
End Enum

''' <summary>
''' Has the same three names and numbers as the earveEemaldaKlient enum, but it is a separate type.
''' A value must be converted by name or number before it can be used as the other type.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Enum enum_earveLisaKlient_v1Response_Klient_Staatus
    
    OK
    
    SE
    
    MR
End Enum

''' <summary>
''' Has only two members, so numbers do not line up with the other two status enums. Converting by
''' name avoids mislabelling.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://arireg.x-road.eu/producer/")>  _
Public Enum enum_earveRegistriParing_v1Response_Klient_Staatus
    
    OK
    
    ''' <summary>
    ''' MR is 1 here. Casting this MR to the earveLisaKlient enum by number gives SE. Casting MR (2)
    ''' from that enum into this one gives a value with no name, which the serializer rejects on
    ''' write.
    ''' </summary>
    MR
End Enum

''' <summary>
''' Client configuration finds this contract through the ConfigurationName given here. An endpoint
''' element must name it in its contract attribute to be picked up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://arireg.x-road.eu/producer/", ConfigurationName:="RikService.AriregXtee")>  _
Public Interface AriregXtee
    
    ''' <summary>
    ''' The empty Action sends requests with an empty SOAP action. ReplyAction "*" accepts a reply
    ''' whatever action it carries. With SupportFaults, SOAP faults are also read through
    ''' XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function debugAdapter_v1(ByVal request As debugAdapter_v11) As debugAdapter_v1Response1
    
    ''' <summary>
    ''' detailandmed_v1, _v2 and _v3 are separate operations, each with its own request and reply
    ''' wrapper types. Switching versions means switching both types, not just the method name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function detailandmed_v1(ByVal request As detailandmed_v11) As detailandmed_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function detailandmed_v2(ByVal request As detailandmed_v21) As detailandmed_v2Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function detailandmed_v3(ByVal request As detailandmed_v31) As detailandmed_v3Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevotjaDokumentideLoetelu_v1(ByVal request As ettevotjaDokumentideLoetelu_v11) As ettevotjaDokumentideLoetelu_v1Response1
    
    ''' <summary>
    ''' Every operation takes one request wrapper and returns one reply wrapper. The body object
    ''' travels inside that wrapper instead of as a separate parameter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevotjaMuudatusedTasuline_v1(ByVal request As ettevotjaMuudatusedTasuline_v11) As ettevotjaMuudatusedTasuline_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevotjaRekvisiididFail_v1(ByVal request As ettevotjaRekvisiididFail_v11) As ettevotjaRekvisiididFail_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevotjaRekvisiidid_v1(ByVal request As ettevotjaRekvisiidid_v11) As ettevotjaRekvisiidid_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevotjaRekvisiidid_v2(ByVal request As ettevotjaRekvisiidid_v21) As ettevotjaRekvisiidid_v2Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ettevottegaSeotudIsikud_v1(ByVal request As ettevottegaSeotudIsikud_v11) As ettevottegaSeotudIsikud_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function esindus_v1(ByVal request As esindus_v11) As esindus_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function esindus_v2(ByVal request As esindus_v21) As esindus_v2Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function klassifikaatorid_v1(ByVal request As klassifikaatorid_v11) As klassifikaatorid_v1Response1
    
    ''' <summary>
    ''' lihtandmedTasuta_v1 and the lihtandmed versions are distinct operations with unrelated
    ''' wrapper types, so a request built for one cannot be passed to another.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function lihtandmedTasuta_v1(ByVal request As lihtandmedTasuta_v11) As lihtandmedTasuta_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function lihtandmed_v1(ByVal request As lihtandmed_v11) As lihtandmed_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function lihtandmed_v2(ByVal request As lihtandmed_v21) As lihtandmed_v2Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function lihtandmed_v3(ByVal request As lihtandmed_v31) As lihtandmed_v3Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function majandusaastaAruanneteLoetelu_v1(ByVal request As majandusaastaAruanneteLoetelu_v11) As majandusaastaAruanneteLoetelu_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function majandusaastaAruanneteKirjed_v1(ByVal request As majandusaastaAruanneteKirjed_v11) As majandusaastaAruanneteKirjed_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function seotudIsikuOtsing_v1(ByVal request As seotudIsikuOtsing_v11) As seotudIsikuOtsing_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function aruandeAuditeerimiseAndmed_v1(ByVal request As aruandeAuditeerimiseAndmed_v11) As aruandeAuditeerimiseAndmed_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function aruandeMyygituluEMTAKjargi_v1(ByVal request As aruandeMyygituluEMTAKjargi_v11) As aruandeMyygituluEMTAKjargi_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function toimikuDokument_v1(ByVal request As toimikuDokument_v11) As toimikuDokument_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function tegelikudKasusaajad_v1(ByVal request As tegelikudKasusaajad_v11) As tegelikudKasusaajad_v1Response1
    
    ''' <summary>
    ''' The reply wrapper for this operation is kandedMaarused_v1Response1, and its body is in its
    ''' kandedMaarused_v1Response field.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function kandedMaarused_v1(ByVal request As kandedMaarused_v11) As kandedMaarused_v1Response1
    
    ''' <summary>
    ''' This operation and the two below use the wrapper classes at the start of the file for both
    ''' request and reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function earveLisaKlient_v1(ByVal request As earveLisaKlient_v11) As earveLisaKlient_v1Response1
    
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function earveEemaldaKlient_v1(ByVal request As earveEemaldaKlient_v11) As earveEemaldaKlient_v1Response1
    
    ''' <summary>
    ''' Its reply body can carry a status from the two-member enum, which, unlike the other two
    ''' status enums, has no SE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function earveRegistriParing_v1(ByVal request As earveRegistriParing_v11) As earveRegistriParing_v1Response1
End Interface

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class AriregXteeClient
    Inherits System.ServiceModel.ClientBase(Of AriregXtee)
    Implements AriregXtee
    
    ''' <summary>
    ''' No endpoint is given here. On .NET Framework, ClientBase then takes the single configured
    ''' endpoint for this contract and throws if there is none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
#If NETFRAMEWORK Then
    ' These three read the named endpoint from configuration, which only .NET Framework's WCF does.
    ''' <summary>
    ''' The name selects one endpoint element from configuration. The binding and address both
    ''' come from that element.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The binding still comes from the named configuration element, but this string replaces its
    ''' address. A malformed URI string fails when the EndpointAddress is built.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but the EndpointAddress object can also carry identity and headers
    ''' that a plain string cannot.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
#End If
    
    ''' <summary>
    ''' Needs no configuration file, and it is not inside the NETFRAMEWORK block. Outside .NET
    ''' Framework, this and the parameterless constructor are the constructors the class provides,
    ''' so binding and address are normally set in code here.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Channel is the contract proxy that ClientBase creates and opens on first use. Each method
    ''' here passes the request through and returns the reply unchanged, so transport errors and
    ''' SOAP faults surface as exceptions from this call.
    ''' </summary>
    Public Function debugAdapter_v1(ByVal request As debugAdapter_v11) As debugAdapter_v1Response1 Implements AriregXtee.debugAdapter_v1
        Return MyBase.Channel.debugAdapter_v1(request)
    End Function
    
    ''' <summary>
    ''' Calls the v1 operation only. The v2 and v3 methods below call separate operations with their
    ''' own wrapper types.
    ''' </summary>
    Public Function detailandmed_v1(ByVal request As detailandmed_v11) As detailandmed_v1Response1 Implements AriregXtee.detailandmed_v1
        Return MyBase.Channel.detailandmed_v1(request)
    End Function
    
    Public Function detailandmed_v2(ByVal request As detailandmed_v21) As detailandmed_v2Response1 Implements AriregXtee.detailandmed_v2
        Return MyBase.Channel.detailandmed_v2(request)
    End Function
    
    Public Function detailandmed_v3(ByVal request As detailandmed_v31) As detailandmed_v3Response1 Implements AriregXtee.detailandmed_v3
        Return MyBase.Channel.detailandmed_v3(request)
    End Function
    
    Public Function ettevotjaDokumentideLoetelu_v1(ByVal request As ettevotjaDokumentideLoetelu_v11) As ettevotjaDokumentideLoetelu_v1Response1 Implements AriregXtee.ettevotjaDokumentideLoetelu_v1
        Return MyBase.Channel.ettevotjaDokumentideLoetelu_v1(request)
    End Function
    
    ''' <summary>
    ''' Like every method here, it holds no state of its own. Any per-call data, such as headers,
    ''' must be set on the channel or an OperationContext before calling.
    ''' </summary>
    Public Function ettevotjaMuudatusedTasuline_v1(ByVal request As ettevotjaMuudatusedTasuline_v11) As ettevotjaMuudatusedTasuline_v1Response1 Implements AriregXtee.ettevotjaMuudatusedTasuline_v1
        Return MyBase.Channel.ettevotjaMuudatusedTasuline_v1(request)
    End Function
    
    Public Function ettevotjaRekvisiididFail_v1(ByVal request As ettevotjaRekvisiididFail_v11) As ettevotjaRekvisiididFail_v1Response1 Implements AriregXtee.ettevotjaRekvisiididFail_v1
        Return MyBase.Channel.ettevotjaRekvisiididFail_v1(request)
    End Function
    
    Public Function ettevotjaRekvisiidid_v1(ByVal request As ettevotjaRekvisiidid_v11) As ettevotjaRekvisiidid_v1Response1 Implements AriregXtee.ettevotjaRekvisiidid_v1
        Return MyBase.Channel.ettevotjaRekvisiidid_v1(request)
    End Function
    
    Public Function ettevotjaRekvisiidid_v2(ByVal request As ettevotjaRekvisiidid_v21) As ettevotjaRekvisiidid_v2Response1 Implements AriregXtee.ettevotjaRekvisiidid_v2
        Return MyBase.Channel.ettevotjaRekvisiidid_v2(request)
    End Function
    
    Public Function ettevottegaSeotudIsikud_v1(ByVal request As ettevottegaSeotudIsikud_v11) As ettevottegaSeotudIsikud_v1Response1 Implements AriregXtee.ettevottegaSeotudIsikud_v1
        Return MyBase.Channel.ettevottegaSeotudIsikud_v1(request)
    End Function
    
    ''' <summary>
    ''' esindus_v1 and esindus_v2 reach different contract operations through the same channel, one
    ''' after the other if both are called.
    ''' </summary>
    Public Function esindus_v1(ByVal request As esindus_v11) As esindus_v1Response1 Implements AriregXtee.esindus_v1
        Return MyBase.Channel.esindus_v1(request)
    End Function
    
    Public Function esindus_v2(ByVal request As esindus_v21) As esindus_v2Response1 Implements AriregXtee.esindus_v2
        Return MyBase.Channel.esindus_v2(request)
    End Function
    
    Public Function klassifikaatorid_v1(ByVal request As klassifikaatorid_v11) As klassifikaatorid_v1Response1 Implements AriregXtee.klassifikaatorid_v1
        Return MyBase.Channel.klassifikaatorid_v1(request)
    End Function
    
    ''' <summary>
    ''' If the channel has faulted on an earlier call, this call fails too. The client must be
    ''' aborted and a new instance created.
    ''' </summary>
    Public Function lihtandmedTasuta_v1(ByVal request As lihtandmedTasuta_v11) As lihtandmedTasuta_v1Response1 Implements AriregXtee.lihtandmedTasuta_v1
        Return MyBase.Channel.lihtandmedTasuta_v1(request)
    End Function
    
    Public Function lihtandmed_v1(ByVal request As lihtandmed_v11) As lihtandmed_v1Response1 Implements AriregXtee.lihtandmed_v1
        Return MyBase.Channel.lihtandmed_v1(request)
    End Function
    
    Public Function lihtandmed_v2(ByVal request As lihtandmed_v21) As lihtandmed_v2Response1 Implements AriregXtee.lihtandmed_v2
        Return MyBase.Channel.lihtandmed_v2(request)
    End Function
    
    Public Function lihtandmed_v3(ByVal request As lihtandmed_v31) As lihtandmed_v3Response1 Implements AriregXtee.lihtandmed_v3
        Return MyBase.Channel.lihtandmed_v3(request)
    End Function
    
    ''' <summary>
    ''' A synchronous call: the calling thread waits here until the reply arrives or the binding's
    ''' send timeout expires.
    ''' </summary>
    Public Function majandusaastaAruanneteLoetelu_v1(ByVal request As majandusaastaAruanneteLoetelu_v11) As majandusaastaAruanneteLoetelu_v1Response1 Implements AriregXtee.majandusaastaAruanneteLoetelu_v1
        Return MyBase.Channel.majandusaastaAruanneteLoetelu_v1(request)
    End Function
    
    Public Function majandusaastaAruanneteKirjed_v1(ByVal request As majandusaastaAruanneteKirjed_v11) As majandusaastaAruanneteKirjed_v1Response1 Implements AriregXtee.majandusaastaAruanneteKirjed_v1
        Return MyBase.Channel.majandusaastaAruanneteKirjed_v1(request)
    End Function
    
    Public Function seotudIsikuOtsing_v1(ByVal request As seotudIsikuOtsing_v11) As seotudIsikuOtsing_v1Response1 Implements AriregXtee.seotudIsikuOtsing_v1
        Return MyBase.Channel.seotudIsikuOtsing_v1(request)
    End Function
    
    Public Function aruandeAuditeerimiseAndmed_v1(ByVal request As aruandeAuditeerimiseAndmed_v11) As aruandeAuditeerimiseAndmed_v1Response1 Implements AriregXtee.aruandeAuditeerimiseAndmed_v1
        Return MyBase.Channel.aruandeAuditeerimiseAndmed_v1(request)
    End Function
    
    Public Function aruandeMyygituluEMTAKjargi_v1(ByVal request As aruandeMyygituluEMTAKjargi_v11) As aruandeMyygituluEMTAKjargi_v1Response1 Implements AriregXtee.aruandeMyygituluEMTAKjargi_v1
        Return MyBase.Channel.aruandeMyygituluEMTAKjargi_v1(request)
    End Function
    
    ''' <summary>
    ''' The whole reply is read into the returned wrapper before this method returns.
    ''' </summary>
    Public Function toimikuDokument_v1(ByVal request As toimikuDokument_v11) As toimikuDokument_v1Response1 Implements AriregXtee.toimikuDokument_v1
        Return MyBase.Channel.toimikuDokument_v1(request)
    End Function
    
    Public Function tegelikudKasusaajad_v1(ByVal request As tegelikudKasusaajad_v11) As tegelikudKasusaajad_v1Response1 Implements AriregXtee.tegelikudKasusaajad_v1
        Return MyBase.Channel.tegelikudKasusaajad_v1(request)
    End Function
    
    ''' <summary>
    ''' Returns the wrapper whose kandedMaarused_v1Response field holds the reply body.
    ''' </summary>
    Public Function kandedMaarused_v1(ByVal request As kandedMaarused_v11) As kandedMaarused_v1Response1 Implements AriregXtee.kandedMaarused_v1
        Return MyBase.Channel.kandedMaarused_v1(request)
    End Function
    
    ''' <summary>
    ''' Pass an earveLisaKlient_v11 built around the body. The body comes back in the
    ''' earveLisaKlient_v1Response field of the result.
    ''' </summary>
    Public Function earveLisaKlient_v1(ByVal request As earveLisaKlient_v11) As earveLisaKlient_v1Response1 Implements AriregXtee.earveLisaKlient_v1
        Return MyBase.Channel.earveLisaKlient_v1(request)
    End Function
    
    ''' <summary>
    ''' The reply status is read by its member name, so status text the enum does not define makes
    ''' this call throw rather than return.
    ''' </summary>
    Public Function earveEemaldaKlient_v1(ByVal request As earveEemaldaKlient_v11) As earveEemaldaKlient_v1Response1 Implements AriregXtee.earveEemaldaKlient_v1
        Return MyBase.Channel.earveEemaldaKlient_v1(request)
    End Function
    
    ''' <summary>
    ''' Last operation in the contract. A new operation needs a matching method here with its
    ''' Implements clause, or the class no longer satisfies the interface.
    ''' </summary>
    Public Function earveRegistriParing_v1(ByVal request As earveRegistriParing_v11) As earveRegistriParing_v1Response1 Implements AriregXtee.earveRegistriParing_v1
        Return MyBase.Channel.earveRegistriParing_v1(request)
    End Function
End Class
