' Defines SOAP message contracts for a WCF client, each class holding one body part so that a
' single request or reply object fills the message body. Every contract is unwrapped, so the
' field's own element is the top-level child of the SOAP body. That element takes its name from
' the field and its namespace from the producer namespace that all members share. Request-shaped
' classes are each followed by a reply-shaped class whose member type ends in Response. Every
' class has an empty constructor, which the framework uses when it reads a message, and a
' one-argument constructor for building one to send.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Carries the reply payload for the ettevotjaMuudatusedTasuline_v1 exchange. IsWrapped false means
''' WCF writes no element named after this class, so renaming the class leaves the wire format
''' unchanged, while renaming the field changes it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaMuudatusedTasuline_v1Response1
    
    ''' <summary>
    ''' No Name is given, so the element name is the field name. Body members are sorted by Order,
    ''' so 0 puts this one first; with a single member the ordering has no visible effect.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaMuudatusedTasuline_v1Response As ettevotjaMuudatusedTasuline_v1Response
    
    ''' <summary>
    ''' WCF needs this to create an instance while reading an incoming message. The field stays
    ''' Nothing until deserialization fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter has the field's name and shadows it, so only Me. makes this assign the field.
    ''' Without it, the parameter would be assigned to itself and the field would stay Nothing.
    ''' Nothing is accepted and stored as is.
    ''' </summary>
    Public Sub New(ByVal ettevotjaMuudatusedTasuline_v1Response As ettevotjaMuudatusedTasuline_v1Response)
        MyBase.New
        Me.ettevotjaMuudatusedTasuline_v1Response = ettevotjaMuudatusedTasuline_v1Response
    End Sub
End Class

''' <summary>
''' Request-side contract whose only body part is an ettevotjaRekvisiididFail_v1 object. The
''' trailing 1 in the class name keeps it distinct from the payload type of the same stem, which it
''' wraps rather than extends.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiididFail_v11
    
    ''' <summary>
    ''' This is a public field rather than a property, so the message contract serializer reads and
    ''' writes it directly. With IsWrapped false, its element sits straight under the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiididFail_v1 As ettevotjaRekvisiididFail_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload in the single body field without any check, so Nothing is accepted
    ''' here as well.
    ''' </summary>
    Public Sub New(ByVal ettevotjaRekvisiididFail_v1 As ettevotjaRekvisiididFail_v1)
        MyBase.New
        Me.ettevotjaRekvisiididFail_v1 = ettevotjaRekvisiididFail_v1
    End Sub
End Class

''' <summary>
''' Reply counterpart of the contract above. It has the same single-member, unwrapped shape, with
''' the member typed as the Response payload so that an incoming body binds to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiididFail_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiididFail_v1Response As ettevotjaRekvisiididFail_v1Response
    
    ''' <summary>
    ''' Parameterless so the runtime can create the instance first and then fill the field from the
    ''' received body.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevotjaRekvisiididFail_v1Response As ettevotjaRekvisiididFail_v1Response)
        MyBase.New
        Me.ettevotjaRekvisiididFail_v1Response = ettevotjaRekvisiididFail_v1Response
    End Sub
End Class

''' <summary>
''' Same one-part request shape for the ettevotjaRekvisiidid_v1 payload. DebuggerStepThrough makes
''' the debugger step over these constructors instead of stopping inside them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiidid_v11
    
    ''' <summary>
    ''' On the wire the element is named ettevotjaRekvisiidid_v1, after the field and not the class.
    ''' For example, renaming this field to X would make the body element X, in the same namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiidid_v1 As ettevotjaRekvisiidid_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevotjaRekvisiidid_v1 As ettevotjaRekvisiidid_v1)
        MyBase.New
        Me.ettevotjaRekvisiidid_v1 = ettevotjaRekvisiidid_v1
    End Sub
End Class

''' <summary>
''' Holds the reply payload for the v1 ettevotjaRekvisiidid exchange. The v2 pair that follows
''' repeats the pattern with separate types, so each version's payload is serialized on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiidid_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiidid_v1Response As ettevotjaRekvisiidid_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me. is required here because the parameter hides the field of the same name.
    ''' </summary>
    Public Sub New(ByVal ettevotjaRekvisiidid_v1Response As ettevotjaRekvisiidid_v1Response)
        MyBase.New
        Me.ettevotjaRekvisiidid_v1Response = ettevotjaRekvisiidid_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for the v2 payload. Keeping v1 and v2 as separate contract classes gives each
''' its own element name, with no shared base type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiidid_v21
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiidid_v2 As ettevotjaRekvisiidid_v2
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Only the field is assigned, because the class has no other state to initialize.
    ''' </summary>
    Public Sub New(ByVal ettevotjaRekvisiidid_v2 As ettevotjaRekvisiidid_v2)
        MyBase.New
        Me.ettevotjaRekvisiidid_v2 = ettevotjaRekvisiidid_v2
    End Sub
End Class

''' <summary>
''' Reply contract for the v2 ettevotjaRekvisiidid payload, mirroring the request class above member
''' for member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevotjaRekvisiidid_v2Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevotjaRekvisiidid_v2Response As ettevotjaRekvisiidid_v2Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevotjaRekvisiidid_v2Response As ettevotjaRekvisiidid_v2Response)
        MyBase.New
        Me.ettevotjaRekvisiidid_v2Response = ettevotjaRekvisiidid_v2Response
    End Sub
End Class

''' <summary>
''' Wraps an ettevottegaSeotudIsikud_v1 object as the whole body of a message. Because the contract
''' is unwrapped, the serialized body holds just that element and no enclosing operation element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevottegaSeotudIsikud_v11
    
    ''' <summary>
    ''' Only MessageBodyMember is used and there is no MessageHeader member, so this contract puts
    ''' nothing into the SOAP headers. The payload travels entirely in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevottegaSeotudIsikud_v1 As ettevottegaSeotudIsikud_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevottegaSeotudIsikud_v1 As ettevottegaSeotudIsikud_v1)
        MyBase.New
        Me.ettevottegaSeotudIsikud_v1 = ettevottegaSeotudIsikud_v1
    End Sub
End Class

''' <summary>
''' Receives the ettevottegaSeotudIsikud_v1Response payload. The element must arrive with this
''' field's name and in the namespace given on it, or it will not bind to this member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ettevottegaSeotudIsikud_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public ettevottegaSeotudIsikud_v1Response As ettevottegaSeotudIsikud_v1Response
    
    ''' <summary>
    ''' Used when a received message is turned into an instance of this class.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ettevottegaSeotudIsikud_v1Response As ettevottegaSeotudIsikud_v1Response)
        MyBase.New
        Me.ettevottegaSeotudIsikud_v1Response = ettevottegaSeotudIsikud_v1Response
    End Sub
End Class

''' <summary>
''' One-part request contract for esindus_v1, built the same way as the other pairs in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class esindus_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public esindus_v1 As esindus_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Equivalent to calling the empty constructor and then setting esindus_v1 by hand.
    ''' </summary>
    Public Sub New(ByVal esindus_v1 As esindus_v1)
        MyBase.New
        Me.esindus_v1 = esindus_v1
    End Sub
End Class

''' <summary>
''' Reply contract for esindus_v1. The field is Nothing until a message is read into it or the
''' one-argument constructor sets it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class esindus_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public esindus_v1Response As esindus_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal esindus_v1Response As esindus_v1Response)
        MyBase.New
        Me.esindus_v1Response = esindus_v1Response
    End Sub
End Class

''' <summary>
''' Second-version request contract for esindus. The v1 and v2 payload types are distinct, so code
''' that switches versions must change both the contract class and the payload it builds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class esindus_v21
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public esindus_v2 As esindus_v2
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal esindus_v2 As esindus_v2)
        MyBase.New
        Me.esindus_v2 = esindus_v2
    End Sub
End Class

''' <summary>
''' Reply side of the v2 esindus pair. The payload is exposed only through the public field; no
''' property or method wraps it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class esindus_v2Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public esindus_v2Response As esindus_v2Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reply payload as given, which lets a reply object be built directly without going
    ''' through deserialization.
    ''' </summary>
    Public Sub New(ByVal esindus_v2Response As esindus_v2Response)
        MyBase.New
        Me.esindus_v2Response = esindus_v2Response
    End Sub
End Class

''' <summary>
''' Request contract carrying a klassifikaatorid_v1 payload as the only body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class klassifikaatorid_v11
    
    ''' <summary>
    ''' This namespace must match the one the peer expects. Every body member in this file uses the
    ''' same producer namespace, so a change would have to be made on all of them together.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public klassifikaatorid_v1 As klassifikaatorid_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal klassifikaatorid_v1 As klassifikaatorid_v1)
        MyBase.New
        Me.klassifikaatorid_v1 = klassifikaatorid_v1
    End Sub
End Class

''' <summary>
''' Reply contract for klassifikaatorid_v1, with the same unwrapped, single-member layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class klassifikaatorid_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public klassifikaatorid_v1Response As klassifikaatorid_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With Option Strict Off, passing an Object-typed value here compiles, and the conversion is
    ''' checked only at run time. An object of another type fails there with InvalidCastException.
    ''' </summary>
    Public Sub New(ByVal klassifikaatorid_v1Response As klassifikaatorid_v1Response)
        MyBase.New
        Me.klassifikaatorid_v1Response = klassifikaatorid_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for lihtandmedTasuta_v1. This payload type is separate from the lihtandmed_v1
''' to v3 types below, and each has its own contract pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmedTasuta_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmedTasuta_v1 As lihtandmedTasuta_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmedTasuta_v1 As lihtandmedTasuta_v1)
        MyBase.New
        Me.lihtandmedTasuta_v1 = lihtandmedTasuta_v1
    End Sub
End Class

''' <summary>
''' Holds the lihtandmedTasuta_v1Response reply as the only element of the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmedTasuta_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmedTasuta_v1Response As lihtandmedTasuta_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmedTasuta_v1Response As lihtandmedTasuta_v1Response)
        MyBase.New
        Me.lihtandmedTasuta_v1Response = lihtandmedTasuta_v1Response
    End Sub
End Class

''' <summary>
''' First of three versioned request contracts for lihtandmed. Each version wraps its own payload
''' type and element name, so a message meant for one version does not bind to another version's
''' field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v1 As lihtandmed_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v1 As lihtandmed_v1)
        MyBase.New
        Me.lihtandmed_v1 = lihtandmed_v1
    End Sub
End Class

''' <summary>
''' Reply contract matching lihtandmed_v11, with the element named lihtandmed_v1Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v1Response As lihtandmed_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v1Response As lihtandmed_v1Response)
        MyBase.New
        Me.lihtandmed_v1Response = lihtandmed_v1Response
    End Sub
End Class

''' <summary>
''' Version-two request contract. A body element named lihtandmed_v2 binds here, while one named
''' lihtandmed_v1 binds only to lihtandmed_v11.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v21
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v2 As lihtandmed_v2
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v2 As lihtandmed_v2)
        MyBase.New
        Me.lihtandmed_v2 = lihtandmed_v2
    End Sub
End Class

''' <summary>
''' Reply contract for lihtandmed_v2, following the same field-name-as-element rule.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v2Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v2Response As lihtandmed_v2Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v2Response As lihtandmed_v2Response)
        MyBase.New
        Me.lihtandmed_v2Response = lihtandmed_v2Response
    End Sub
End Class

''' <summary>
''' Version-three request contract, with the same single-field shape as v1 and v2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v31
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v3 As lihtandmed_v3
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v3 As lihtandmed_v3)
        MyBase.New
        Me.lihtandmed_v3 = lihtandmed_v3
    End Sub
End Class

''' <summary>
''' Reply contract for lihtandmed_v3. Its empty constructor leaves the payload Nothing until
''' deserialization runs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class lihtandmed_v3Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public lihtandmed_v3Response As lihtandmed_v3Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal lihtandmed_v3Response As lihtandmed_v3Response)
        MyBase.New
        Me.lihtandmed_v3Response = lihtandmed_v3Response
    End Sub
End Class

''' <summary>
''' Request contract for majandusaastaAruanneteLoetelu_v1. It is paired with the Response1 class
''' after it, which uses the same field-naming rule for the reply element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class majandusaastaAruanneteLoetelu_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public majandusaastaAruanneteLoetelu_v1 As majandusaastaAruanneteLoetelu_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal majandusaastaAruanneteLoetelu_v1 As majandusaastaAruanneteLoetelu_v1)
        MyBase.New
        Me.majandusaastaAruanneteLoetelu_v1 = majandusaastaAruanneteLoetelu_v1
    End Sub
End Class

''' <summary>
''' Reply contract for majandusaastaAruanneteLoetelu_v1. Its payload element is matched by field
''' name and producer namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class majandusaastaAruanneteLoetelu_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public majandusaastaAruanneteLoetelu_v1Response As majandusaastaAruanneteLoetelu_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal majandusaastaAruanneteLoetelu_v1Response As majandusaastaAruanneteLoetelu_v1Response)
        MyBase.New
        Me.majandusaastaAruanneteLoetelu_v1Response = majandusaastaAruanneteLoetelu_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for majandusaastaAruanneteKirjed_v1. It is distinct from the Loetelu contract
''' above despite the shared prefix, and its element name differs, so neither binds to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class majandusaastaAruanneteKirjed_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public majandusaastaAruanneteKirjed_v1 As majandusaastaAruanneteKirjed_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal majandusaastaAruanneteKirjed_v1 As majandusaastaAruanneteKirjed_v1)
        MyBase.New
        Me.majandusaastaAruanneteKirjed_v1 = majandusaastaAruanneteKirjed_v1
    End Sub
End Class

''' <summary>
''' Reply contract for majandusaastaAruanneteKirjed_v1, holding a single unwrapped body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class majandusaastaAruanneteKirjed_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public majandusaastaAruanneteKirjed_v1Response As majandusaastaAruanneteKirjed_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal majandusaastaAruanneteKirjed_v1Response As majandusaastaAruanneteKirjed_v1Response)
        MyBase.New
        Me.majandusaastaAruanneteKirjed_v1Response = majandusaastaAruanneteKirjed_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for seotudIsikuOtsing_v1, carrying that object as the whole SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class seotudIsikuOtsing_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public seotudIsikuOtsing_v1 As seotudIsikuOtsing_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the payload reference unchanged. Later changes made to the payload through another
    ''' reference are seen when the message is serialized, provided the payload is a reference type.
    ''' </summary>
    Public Sub New(ByVal seotudIsikuOtsing_v1 As seotudIsikuOtsing_v1)
        MyBase.New
        Me.seotudIsikuOtsing_v1 = seotudIsikuOtsing_v1
    End Sub
End Class

''' <summary>
''' Reply contract for seotudIsikuOtsing_v1. Its field is named for the Response type, and that name
''' is the reply element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class seotudIsikuOtsing_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public seotudIsikuOtsing_v1Response As seotudIsikuOtsing_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal seotudIsikuOtsing_v1Response As seotudIsikuOtsing_v1Response)
        MyBase.New
        Me.seotudIsikuOtsing_v1Response = seotudIsikuOtsing_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for aruandeAuditeerimiseAndmed_v1, with the same one-member, unwrapped layout
''' as the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class aruandeAuditeerimiseAndmed_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public aruandeAuditeerimiseAndmed_v1 As aruandeAuditeerimiseAndmed_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aruandeAuditeerimiseAndmed_v1 As aruandeAuditeerimiseAndmed_v1)
        MyBase.New
        Me.aruandeAuditeerimiseAndmed_v1 = aruandeAuditeerimiseAndmed_v1
    End Sub
End Class

''' <summary>
''' Reply contract for aruandeAuditeerimiseAndmed_v1. After a message is read, the field holds the
''' deserialized reply, or Nothing if no element matched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class aruandeAuditeerimiseAndmed_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public aruandeAuditeerimiseAndmed_v1Response As aruandeAuditeerimiseAndmed_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aruandeAuditeerimiseAndmed_v1Response As aruandeAuditeerimiseAndmed_v1Response)
        MyBase.New
        Me.aruandeAuditeerimiseAndmed_v1Response = aruandeAuditeerimiseAndmed_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for aruandeMyygituluEMTAKjargi_v1. The field name is used verbatim as the
''' element name, including its mixed case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class aruandeMyygituluEMTAKjargi_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public aruandeMyygituluEMTAKjargi_v1 As aruandeMyygituluEMTAKjargi_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aruandeMyygituluEMTAKjargi_v1 As aruandeMyygituluEMTAKjargi_v1)
        MyBase.New
        Me.aruandeMyygituluEMTAKjargi_v1 = aruandeMyygituluEMTAKjargi_v1
    End Sub
End Class

''' <summary>
''' Reply contract for aruandeMyygituluEMTAKjargi_v1, with the same namespace and Order 0 as its
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class aruandeMyygituluEMTAKjargi_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public aruandeMyygituluEMTAKjargi_v1Response As aruandeMyygituluEMTAKjargi_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aruandeMyygituluEMTAKjargi_v1Response As aruandeMyygituluEMTAKjargi_v1Response)
        MyBase.New
        Me.aruandeMyygituluEMTAKjargi_v1Response = aruandeMyygituluEMTAKjargi_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for toimikuDokument_v1, one body element, unwrapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class toimikuDokument_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public toimikuDokument_v1 As toimikuDokument_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal toimikuDokument_v1 As toimikuDokument_v1)
        MyBase.New
        Me.toimikuDokument_v1 = toimikuDokument_v1
    End Sub
End Class

''' <summary>
''' Reply contract for toimikuDokument_v1. The empty constructor serves the framework, and the other
''' one serves code that builds a reply itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class toimikuDokument_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public toimikuDokument_v1Response As toimikuDokument_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal toimikuDokument_v1Response As toimikuDokument_v1Response)
        MyBase.New
        Me.toimikuDokument_v1Response = toimikuDokument_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for tegelikudKasusaajad_v1, built like the others so that the payload becomes
''' the only child of the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class tegelikudKasusaajad_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public tegelikudKasusaajad_v1 As tegelikudKasusaajad_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal tegelikudKasusaajad_v1 As tegelikudKasusaajad_v1)
        MyBase.New
        Me.tegelikudKasusaajad_v1 = tegelikudKasusaajad_v1
    End Sub
End Class

''' <summary>
''' Reply contract for tegelikudKasusaajad_v1. Its element must carry the producer namespace set on
''' the field for the reply to bind.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class tegelikudKasusaajad_v1Response1
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public tegelikudKasusaajad_v1Response As tegelikudKasusaajad_v1Response
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal tegelikudKasusaajad_v1Response As tegelikudKasusaajad_v1Response)
        MyBase.New
        Me.tegelikudKasusaajad_v1Response = tegelikudKasusaajad_v1Response
    End Sub
End Class

''' <summary>
''' Request contract for kandedMaarused_v1, following the same unwrapped one-member layout as every
''' class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class kandedMaarused_v11
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://arireg.x-road.eu/producer/", Order:=0)>  _
    Public kandedMaarused_v1 As kandedMaarused_v1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field through Me. because the parameter shares its name. The value is
    ''' stored without validation.
    ''' </summary>
    Public Sub New(ByVal kandedMaarused_v1 As kandedMaarused_v1)
        MyBase.New
        Me.kandedMaarused_v1 = kandedMaarused_v1
    End Sub
End Class
