Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Unwrapped message contract: the single body member becomes the direct child of the SOAP
''' Body, with no extra element named after this class. The class only carries that member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ForwardInvoiceService_v21
    
    ''' <summary>
    ''' The element name comes from this member's name, and the namespace must be the producer
    ''' namespace. Renaming the field or changing the namespace changes the XML element, and the
    ''' service will no longer recognise the request.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ForwardInvoiceService_v2 As ForwardInvoiceService_v2
    
    ''' <summary>
    ''' Lets callers write New ForwardInvoiceService_v21 With {.ForwardInvoiceService_v2 = payload};
    ''' until that member is assigned it stays Nothing.
    ''' </summary>
    Public Sub New()
        ' When MyBase.New is written, it must be the first statement of a constructor. Here it
        ' only runs the Object constructor, which is the same call VB would insert if the line
        ' were left out.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body member as given. Nothing is checked, so passing Nothing sends a message
    ''' with no payload element.
    ''' </summary>
    Public Sub New(ByVal ForwardInvoiceService_v2 As ForwardInvoiceService_v2)
        MyBase.New
        ' Me is required because the parameter has the same name as the field and hides it inside
        ' this constructor. Without Me, the parameter would be assigned to itself and the field
        ' would stay Nothing.
        Me.ForwardInvoiceService_v2 = ForwardInvoiceService_v2
    End Sub
End Class

''' <summary>
''' Reply counterpart to ForwardInvoiceService_v21. The "1" suffix keeps this class apart from
''' the data type of the same base name that it carries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ForwardInvoiceService_v2Response1
    
    ''' <summary>
    ''' Must match the element name and namespace the service replies with. Otherwise the member
    ''' stays Nothing after the reply is read.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ForwardInvoiceService_v2Response As ForwardInvoiceService_v2Response
    
    ''' <summary>
    ''' The body member starts as Nothing, so code that builds a reply envelope with this
    ''' constructor has to assign ForwardInvoiceService_v2Response before anything reads it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given object reference, not a copy, because ForwardInvoiceService_v2Response is a
    ''' class; later changes to that payload show through this envelope.
    ''' </summary>
    Public Sub New(ByVal ForwardInvoiceService_v2Response As ForwardInvoiceService_v2Response)
        MyBase.New
        ' This uses the same self-named parameter pattern as the request envelope above; the Me
        ' qualifier is what makes the stored value reach the field.
        Me.ForwardInvoiceService_v2Response = ForwardInvoiceService_v2Response
    End Sub
End Class

''' <summary>
''' Request envelope for creating a forwarding contract. It follows the same single-member,
''' unwrapped layout as the classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CreateForwardingContractService1
    
    ''' <summary>
    ''' No Name is given, so the body element is called CreateForwardingContractService after the
    ''' field, and the 1 on the class name never reaches the XML.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public CreateForwardingContractService As CreateForwardingContractService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter's As clause names the type while its identifier names the field. VB reads the
    ''' As clause in a type context, so the shared name compiles without qualification.
    ''' </summary>
    Public Sub New(ByVal CreateForwardingContractService As CreateForwardingContractService)
        MyBase.New
        Me.CreateForwardingContractService = CreateForwardingContractService
    End Sub
End Class

''' <summary>
''' Reply envelope for creating a forwarding contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CreateForwardingContractServiceResponse1
    
    ''' <summary>
    ''' This is a public field rather than a property. Message contracts accept fields as body
    ''' members, so reading or setting it runs no accessor code and raises no change event.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public CreateForwardingContractServiceResponse As CreateForwardingContractServiceResponse
    
    Public Sub New()
        ' Parameterless constructor for the reply envelope; the reply member stays Nothing until
        ' it is assigned.
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Takes the reply payload as it is; Nothing is accepted and leaves the envelope empty, the
    ''' same as the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal CreateForwardingContractServiceResponse As CreateForwardingContractServiceResponse)
        MyBase.New
        Me.CreateForwardingContractServiceResponse = CreateForwardingContractServiceResponse
    End Sub
End Class

''' <summary>
''' Request envelope for terminating a forwarding contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TerminateForwardingContractService1
    
    ''' <summary>
    ''' Shares the producer namespace and Order 0 with every other producer envelope in this file,
    ''' so only the element name, taken from this field, tells the bodies apart.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public TerminateForwardingContractService As TerminateForwardingContractService
    
    Public Sub New()
        ' A public parameterless constructor lets the envelope be built with an object initialiser
        ' and filled member by member.
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TerminateForwardingContractService As TerminateForwardingContractService)
        MyBase.New
        Me.TerminateForwardingContractService = TerminateForwardingContractService
    End Sub
End Class

''' <summary>
''' Reply side of the terminate call, paired with TerminateForwardingContractService1; each class of
''' the pair holds only the payload for its own direction.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class TerminateForwardingContractServiceResponse1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public TerminateForwardingContractServiceResponse As TerminateForwardingContractServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal TerminateForwardingContractServiceResponse As TerminateForwardingContractServiceResponse)
        MyBase.New
        ' After this assignment, the envelope refers to the same reply object the caller passed,
        ' including Nothing.
        Me.TerminateForwardingContractServiceResponse = TerminateForwardingContractServiceResponse
    End Sub
End Class

''' <summary>
''' Request envelope whose member type, ForwardInvoiceService, is the type Example.vb builds with a
''' ForwardInvoiceQuery request; the _v2 payload travels in ForwardInvoiceService_v21 instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ForwardInvoiceService1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ForwardInvoiceService As ForwardInvoiceService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ForwardInvoiceService As ForwardInvoiceService)
        MyBase.New
        ' The envelope keeps the caller's reference, so setting the payload's request after
        ' construction still changes what this envelope carries.
        Me.ForwardInvoiceService = ForwardInvoiceService
    End Sub
End Class

''' <summary>
''' Reply envelope for the forwarding call without the _v2 suffix. It is kept separate from the
''' _v2 reply because the two payload types differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ForwardInvoiceServiceResponse1
    
    ''' <summary>
    ''' The field type has no 1 suffix. The suffix belongs only to the envelope class, and the field
    ''' keeps the plain name because that name is the reply element's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ForwardInvoiceServiceResponse As ForwardInvoiceServiceResponse
    
    ''' <summary>
    ''' Leaves the reply member unset; an envelope built here represents an empty reply until
    ''' ForwardInvoiceServiceResponse is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ForwardInvoiceServiceResponse As ForwardInvoiceServiceResponse)
        MyBase.New
        Me.ForwardInvoiceServiceResponse = ForwardInvoiceServiceResponse
    End Sub
End Class

''' <summary>
''' Request and reply envelopes for invoices, invoice lists, statuses and clients follow below.
''' Each holds exactly one body member at Order 0. A second member would need its own Order so
''' that element order stays fixed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceService1
    
    ''' <summary>
    ''' Paired with GetInvoiceServiceResponse1. The payload object is referenced, not copied, so one
    ''' GetInvoiceService placed in several envelopes makes them share state.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceService As GetInvoiceService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceService As GetInvoiceService)
        MyBase.New
        Me.GetInvoiceService = GetInvoiceService
    End Sub
End Class

''' <summary>
''' Reply envelope for GetInvoiceService1; DebuggerStepThrough makes Step Into pass over its
''' constructors, as it does for every class in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceServiceResponse1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceServiceResponse As GetInvoiceServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceServiceResponse As GetInvoiceServiceResponse)
        MyBase.New
        Me.GetInvoiceServiceResponse = GetInvoiceServiceResponse
    End Sub
End Class

''' <summary>
''' EditorBrowsable Advanced hides this envelope from completion lists unless advanced members are
''' shown; it can still be referenced and built in code as usual.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReceiveInvoiceService1
    
    ''' <summary>
    ''' Holds the receive request payload. Like every body member here, it can be left Nothing, and
    ''' nothing in the class checks it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ReceiveInvoiceService As ReceiveInvoiceService
    
    ''' <summary>
    ''' Builds an empty request envelope; assign ReceiveInvoiceService before the envelope is used.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReceiveInvoiceService As ReceiveInvoiceService)
        MyBase.New
        Me.ReceiveInvoiceService = ReceiveInvoiceService
    End Sub
End Class

''' <summary>
''' Reply envelope paired with ReceiveInvoiceService1; its member name and type both end in
''' Response, matching the reply element it maps.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReceiveInvoiceServiceResponse1
    
    ''' <summary>
    ''' Public field of the reply type; as elsewhere, the envelope neither validates nor copies the
    ''' object it holds.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public ReceiveInvoiceServiceResponse As ReceiveInvoiceServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReceiveInvoiceServiceResponse As ReceiveInvoiceServiceResponse)
        MyBase.New
        Me.ReceiveInvoiceServiceResponse = ReceiveInvoiceServiceResponse
    End Sub
End Class

''' <summary>
''' Its member type, GetInvoiceListService, is the type Example.vb fills with a request holding
''' provider_code and transfer_datetime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceListService1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceListService As GetInvoiceListService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceListService As GetInvoiceListService)
        MyBase.New
        Me.GetInvoiceListService = GetInvoiceListService
    End Sub
End Class

''' <summary>
''' Reply envelope for GetInvoiceListService1 with the same one-field layout; it adds no behaviour
''' of its own beyond the two constructors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceListServiceResponse1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceListServiceResponse As GetInvoiceListServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceListServiceResponse As GetInvoiceListServiceResponse)
        MyBase.New
        Me.GetInvoiceListServiceResponse = GetInvoiceListServiceResponse
    End Sub
End Class

''' <summary>
''' Request envelope for the invoice status call. Nothing ties it to
''' GetInvoiceStatusServiceResponse1 except their names and member types, so keep the two in step
''' when either changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceStatusService1
    
    ''' <summary>
    ''' Body member for the status request; its name and namespace together form the element the
    ''' service must recognise, so both are part of the wire contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceStatusService As GetInvoiceStatusService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceStatusService As GetInvoiceStatusService)
        MyBase.New
        Me.GetInvoiceStatusService = GetInvoiceStatusService
    End Sub
End Class

''' <summary>
''' Reply envelope for GetInvoiceStatusService1. The constructor with a parameter builds a reply in
''' one expression, and the parameterless one allows object initialisers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetInvoiceStatusServiceResponse1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetInvoiceStatusServiceResponse As GetInvoiceStatusServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetInvoiceStatusServiceResponse As GetInvoiceStatusServiceResponse)
        MyBase.New
        Me.GetInvoiceStatusServiceResponse = GetInvoiceStatusServiceResponse
    End Sub
End Class

''' <summary>
''' The "Full" client query has its own envelope pair, separate from GetClientsService, so the
''' two payload types are never interchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetClientsFullService1
    
    ''' <summary>
    ''' The element GetClientsFullService takes its name from this field, so both the field and the
    ''' payload type carry the Full word; GetClientsService1 pairs the plain name with the plain
    ''' type.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetClientsFullService As GetClientsFullService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetClientsFullService As GetClientsFullService)
        MyBase.New
        Me.GetClientsFullService = GetClientsFullService
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetClientsFullServiceResponse1
    
    ''' <summary>
    ''' Reply member for the Full query, at Order 0 like every body member in this file, since each
    ''' envelope holds just one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetClientsFullServiceResponse As GetClientsFullServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetClientsFullServiceResponse As GetClientsFullServiceResponse)
        MyBase.New
        Me.GetClientsFullServiceResponse = GetClientsFullServiceResponse
    End Sub
End Class

''' <summary>
''' EditorBrowsable and DebuggerStepThrough affect only tooling and debugging; the MessageContract
''' attribute alone decides how this class maps onto the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetClientsService1
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetClientsService As GetClientsService
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetClientsService As GetClientsService)
        MyBase.New
        Me.GetClientsService = GetClientsService
    End Sub
End Class

''' <summary>
''' Reply envelope for GetClientsService1, the last of the producer envelopes; the two listMethods
''' classes after it switch to the x-road namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetClientsServiceResponse1
    
    ''' <summary>
    ''' Reply member for the plain client query; the class holding it adds two constructors and
    ''' nothing else.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://arireg-rmp.x-road.ee/producer/", Order:=0)>  _
    Public GetClientsServiceResponse As GetClientsServiceResponse
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetClientsServiceResponse As GetClientsServiceResponse)
        MyBase.New
        Me.GetClientsServiceResponse = GetClientsServiceResponse
    End Sub
End Class

''' <summary>
''' This request uses the x-road namespace rather than the producer namespace, unlike every
''' envelope above. Moving it to the producer namespace would send an element the service does
''' not expect for this method.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class listMethodsRequest
    
    ''' <summary>
    ''' IsNullable:=true makes a Nothing value go out as an empty element marked xsi:nil instead
    ''' of being left out. The listMethods element is therefore always present in the request
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://x-road.ee/xsd/x-road.xsd", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public listMethods As Object
    
    ''' <summary>
    ''' A request built here needs nothing more before sending, because a Nothing listMethods is
    ''' still written and the body is never empty.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The member is typed Object, so XmlSerializer writes a non-Nothing value with an xsi:type
    ''' attribute and can only write types it knows about; other values make serialisation throw.
    ''' </summary>
    Public Sub New(ByVal listMethods As Object)
        MyBase.New
        ' Stores the object as given; a value type such as an Integer is boxed into the Object
        ' field.
        Me.listMethods = listMethods
    End Sub
End Class

''' <summary>
''' Reply envelope for listMethods. Like its request, it is in the x-road namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class listMethodsResponse1
    
    ''' <summary>
    ''' Carries the listMethodsResponse class defined below, whose response property holds the
    ''' reply's strings; unlike the request's member, this one has no IsNullable setting.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://x-road.ee/xsd/x-road.xsd", Order:=0)>  _
    Public listMethodsResponse As listMethodsResponse
    
    ''' <summary>
    ''' Leaves listMethodsResponse as Nothing until a reply or a caller supplies it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal listMethodsResponse As listMethodsResponse)
        MyBase.New
        Me.listMethodsResponse = listMethodsResponse
    End Sub
End Class

''' <summary>
''' AnonymousType:=true means the schema declares this type inline under its element, so no
''' named XML type is involved. Serializable allows binary and remoting copies in addition to
''' XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class listMethodsResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until a reply fills it or a caller sets it.
    ''' </summary>
    Private responseField() As String
    
    ''' <summary>
    ''' Serialised as a "response" element that contains one unqualified "item" element per
    ''' string. IsNullable:=false means no entry is written as xsi:nil. Unqualified form means
    ''' the child elements carry no namespace. An empty array and Nothing produce different XML,
    ''' so callers should check for Nothing before counting entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property response() As String()
        Get
            ' Returns the stored array itself, so a caller that changes its elements changes this
            ' object without any PropertyChanged event.
            Return Me.responseField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers read the new
            ' value. The event fires on every set, even when the value is unchanged.
            Me.responseField = value
            ' The literal must equal the property name; renaming the property without changing
            ' this string leaves handlers watching for a name that no longer occurs.
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance keeps its own handler list, and this instance holds a reference to each
    ''' subscribed handler's object for as long as it stays subscribed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can report its own property names through the same event
    ''' without declaring a second one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters are harmless on
        ' instances that nobody observes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no serialisable members, so XmlSerializer writes an instance as an empty element. When
''' reading, it skips any child elements and reports them through its UnknownElement event rather
''' than failing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class hdrstd
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' XmlType gives no TypeName, so the XML type takes the class name, unitRepresent, in the x-road
''' namespace; renaming the class renames the schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class unitRepresent
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' No property exists to report, so nothing in this class calls RaisePropertyChanged; its handlers
''' run only if a derived class calls it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class legacy_response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same empty shape as hdrstd: instances carry no data, so any two serialise to identical XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class invalidInput
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A field of this type defaults to Nothing. Whether the serialiser then omits it or writes xsi:nil
''' depends on the IsNullable of the member that holds it, not on this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class unitValid
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' DesignerCategory("code") makes design tools open the file as code instead of a designer surface
''' and changes nothing at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class unitValidResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no constructor, so VB supplies the public parameterless one that XmlSerializer needs to
''' create instances while reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x-road.ee/xsd/x-road.xsd")>  _
Public Class unitRepresentResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Data type carried by ForwardInvoiceService_v2Response1. It holds both the query and the
''' result of a v2 forward in one object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceService_v2Response
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Either field may be Nothing after a reply is read. A missing element and an xsi:nil
    ''' element both leave the field as Nothing.
    ''' </summary>
    Private requestField As ForwardInvoiceQuery_v2
    
    ''' <summary>
    ''' Typed ForwardInvoiceResponse_v2, which adds no members to ForwardInvoiceResponse, so its
    ''' elements are those of the base type.
    ''' </summary>
    Private responseField As ForwardInvoiceResponse_v2
    
    ''' <summary>
    ''' Order:=0 fixes request before response in the XML. Once one member declares an Order,
    ''' XmlSerializer requires every serialised member of the type to declare one. Any new
    ''' member needs an Order, or serialisation fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ForwardInvoiceQuery_v2
        Get
            ' No default is substituted, so callers must test for Nothing before reading members
            ' of the request.
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            ' Each property raises the event with its own name only, so setting request tells
            ' handlers nothing about response, and the reverse.
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 must stay after request to match the element sequence the service sends. If the
    ''' order is swapped, the elements no longer match the sequence the service sends.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As ForwardInvoiceResponse_v2
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    ''' <summary>
    ''' Serves both request and response; a handler tells them apart only by PropertyName in the
    ''' event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by both setters after the field is stored; the name passed in is the only information
    ''' handlers get about which value changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request payload for the v2 forward. It holds one request of ForwardInvoiceQuery_v2, the same
''' member type that ForwardInvoiceService_v2Response carries alongside its response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceService_v2
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the only data the payload holds; the class has no response member, unlike
    ''' ForwardInvoiceService_v2Response.
    ''' </summary>
    Private requestField As ForwardInvoiceQuery_v2
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing request as an element with xsi:nil="true" rather than
    ''' leaving it out, so the request element is present even when empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ForwardInvoiceQuery_v2
        Get
            ' Returns Nothing until a query is assigned or read from XML.
            Return Me.requestField
        End Get
        Set
            ' Any ForwardInvoiceQuery_v2 or Nothing is accepted; no member of the query is checked
            ' here.
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event with the name passed in; the request setter passes "request", the only name
    ''' this class ever reports.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds no members, so a v2 query is filled through the inherited members Example.vb sets on
''' ForwardInvoiceQuery, such as provider_code and invoice_xml_file. A plain ForwardInvoiceQuery
''' instance fails the cast when assigned where this type is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceQuery_v2
    Inherits ForwardInvoiceQuery
End Class

''' <summary>
''' Adds no members to ForwardInvoiceResponse, so a v2 reply has the base type's content under its
''' own XML type name, ForwardInvoiceResponse_v2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceResponse_v2
    Inherits ForwardInvoiceResponse
End Class
