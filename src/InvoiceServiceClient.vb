' Wraps a SOAP invoice service behind a typed client: the interface declares eleven operations,
' each with its own SOAP action and XML serialization settings, and the class sends calls through
' the base class's channel. Each operation appears twice on the class. One method takes the
' request wrapper and passes it straight to the channel; a public method of the operation's own
' name takes only the body object, puts it in a new wrapper, calls the first method through the
' interface, and returns the body of the reply wrapper. The channel belongs to the base class, so
' all calls on one instance go through it.
Option Compare Text
Option Strict On
Option Explicit On



''' <summary>
''' DebuggerStepThrough makes the debugger step over these one-line forwarding methods, so
''' breakpoints belong in calling code or in message inspectors. ClientBase supplies the channel,
''' its open/close lifetime and endpoint handling for the InvoiceService contract declared at the
''' end of this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InvoiceServiceClient
    Inherits System.ServiceModel.ClientBase(Of Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService)
    Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService
    
    ''' <summary>
    ''' Reads the endpoint from application configuration by the contract's ConfigurationName.
    ''' Construction or the first call fails if configuration does not supply a single usable
    ''' endpoint for that contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, for use when configuration holds more
    ''' than one endpoint for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the binding and settings of the named configured endpoint but sends to the given
    ''' address string instead of the configured one. The string must parse as an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address arrives already parsed, so identity or header
    ''' settings on the EndpointAddress go with it.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from code alone, without reading configuration. The binding has to match
    ''' what the service expects, such as SOAP version and transport security, or calls fail when
    ''' sent or when the reply is parsed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the interface member under a prefixed name, so that the public name
    ''' ForwardInvoiceService_v2 stays free for the simpler body-only overload below.
    ''' EditorBrowsable Advanced hides it from default IntelliSense lists but does not restrict
    ''' access to it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_ForwardInvoiceService_v2(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v21) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v2Response1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.ForwardInvoiceService_v2
        ' Reading Channel opens the client on first use, so the first call also pays for setup.
        ' Transport, timeout and SOAP fault errors come out of this call as exceptions. Once the
        ' channel is faulted, this instance cannot make further calls and has to be aborted and
        ' replaced.
        Return MyBase.Channel.ForwardInvoiceService_v2(request)
    End Function
    
    ''' <summary>
    ''' Body-only entry point for callers: the parameter is the bare request element and the return
    ''' value is the bare response element, so callers never deal with the wrapper types.
    ''' </summary>
    Public Function ForwardInvoiceService_v2(ByVal ForwardInvoiceService_v21 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v2) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v2Response
        ' A new wrapper is built on every call, so concurrent calls on one client never share
        ' request state.
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v21 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v21()
        ' The argument goes into the wrapper as is. A Nothing body passes straight through to
        ' serialization without any check here.
        inValue.ForwardInvoiceService_v2 = ForwardInvoiceService_v21
        ' The cast to the interface is needed because the class's own ForwardInvoiceService_v2
        ' name belongs to this overload. Calling through the interface reaches the prefixed
        ' implementation above, and from there the channel.
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v2Response1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).ForwardInvoiceService_v2(inValue)
        ' Returns only the body from the reply wrapper. If the reply carried no such element, the
        ' field is Nothing and the caller receives Nothing instead of an exception.
        Return retVal.ForwardInvoiceService_v2Response
    End Function
    
    ''' <summary>
    ''' Channel pass-through for the contract-termination operation. Its request and response types
    ''' are separate from the other operations, and its SOAP action is set on the matching interface
    ''' member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_TerminateForwardingContractService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.TerminateForwardingContractService
        ' Like every Channel call here, this blocks until the reply arrives or the binding's send
        ' timeout expires.
        Return MyBase.Channel.TerminateForwardingContractService(request)
    End Function
    
    ''' <summary>
    ''' Wrap, dispatch and unwrap, in the same steps as ForwardInvoiceService_v2. Changing the
    ''' wrapper's field name here without changing the wrapper type breaks compilation, not behavior
    ''' at run time.
    ''' </summary>
    Public Function TerminateForwardingContractService(ByVal TerminateForwardingContractService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractService1()
        inValue.TerminateForwardingContractService = TerminateForwardingContractService1
        ' Going through the interface keeps this overload and the prefixed implementation as two
        ' separate members even though they share the operation name.
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).TerminateForwardingContractService(inValue)
        Return retVal.TerminateForwardingContractServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for ReceiveInvoiceService. It takes the full wrapper, so callers that
    ''' need the wrapper's message-level form can call it directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_ReceiveInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.ReceiveInvoiceService
        Return MyBase.Channel.ReceiveInvoiceService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for ReceiveInvoiceService. The reply body is taken from the wrapper's
    ''' ReceiveInvoiceServiceResponse field.
    ''' </summary>
    Public Function ReceiveInvoiceService(ByVal ReceiveInvoiceService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceService1()
        inValue.ReceiveInvoiceService = ReceiveInvoiceService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).ReceiveInvoiceService(inValue)
        Return retVal.ReceiveInvoiceServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for GetInvoiceService. Its argument and result are the
    ''' GetInvoiceService1 and GetInvoiceServiceResponse1 wrappers.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_GetInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.GetInvoiceService
        Return MyBase.Channel.GetInvoiceService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for GetInvoiceService. It returns whatever the service placed in the
    ''' reply's GetInvoiceServiceResponse element, which may be Nothing.
    ''' </summary>
    Public Function GetInvoiceService(ByVal GetInvoiceService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceService1()
        inValue.GetInvoiceService = GetInvoiceService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).GetInvoiceService(inValue)
        Return retVal.GetInvoiceServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for GetClientsFullService. It differs from GetClientsService only in
    ''' its message types and SOAP action; nothing in this class ties the two together.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_GetClientsFullService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.GetClientsFullService
        Return MyBase.Channel.GetClientsFullService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for GetClientsFullService, using the same wrap-and-unwrap sequence as the
    ''' other operations.
    ''' </summary>
    Public Function GetClientsFullService(ByVal GetClientsFullService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullService1()
        inValue.GetClientsFullService = GetClientsFullService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).GetClientsFullService(inValue)
        Return retVal.GetClientsFullServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for GetInvoiceListService.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_GetInvoiceListService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.GetInvoiceListService
        Return MyBase.Channel.GetInvoiceListService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for GetInvoiceListService. However large the reply is, it is fully
    ''' deserialized before this method returns, within the binding's message size limits.
    ''' </summary>
    Public Function GetInvoiceListService(ByVal GetInvoiceListService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListService1()
        inValue.GetInvoiceListService = GetInvoiceListService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).GetInvoiceListService(inValue)
        Return retVal.GetInvoiceListServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for GetInvoiceStatusService.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_GetInvoiceStatusService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.GetInvoiceStatusService
        Return MyBase.Channel.GetInvoiceStatusService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for GetInvoiceStatusService. The wrapper exists only for the length of
    ''' this call.
    ''' </summary>
    Public Function GetInvoiceStatusService(ByVal GetInvoiceStatusService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusService1()
        inValue.GetInvoiceStatusService = GetInvoiceStatusService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).GetInvoiceStatusService(inValue)
        Return retVal.GetInvoiceStatusServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for GetClientsService.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_GetClientsService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.GetClientsService
        Return MyBase.Channel.GetClientsService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for GetClientsService, the lighter sibling of GetClientsFullService as
    ''' far as this class shows, with separate request and response types.
    ''' </summary>
    Public Function GetClientsService(ByVal GetClientsService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsService1()
        inValue.GetClientsService = GetClientsService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).GetClientsService(inValue)
        Return retVal.GetClientsServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for ForwardInvoiceService. This operation and ForwardInvoiceService_v2
    ''' have different wrapper types and different SOAP actions, so a request object of one cannot
    ''' be passed to the other.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_ForwardInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.ForwardInvoiceService
        Return MyBase.Channel.ForwardInvoiceService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for ForwardInvoiceService. It uses the ForwardInvoiceService1 wrapper,
    ''' not the _v21 wrapper used by the v2 operation.
    ''' </summary>
    Public Function ForwardInvoiceService(ByVal ForwardInvoiceService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService1()
        inValue.ForwardInvoiceService = ForwardInvoiceService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).ForwardInvoiceService(inValue)
        Return retVal.ForwardInvoiceServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for CreateForwardingContractService, the counterpart of
    ''' TerminateForwardingContractService in the pairs of operations on this contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_CreateForwardingContractService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractServiceResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.CreateForwardingContractService
        Return MyBase.Channel.CreateForwardingContractService(request)
    End Function
    
    ''' <summary>
    ''' Body-only overload for CreateForwardingContractService, wrapping the argument in
    ''' CreateForwardingContractService1.
    ''' </summary>
    Public Function CreateForwardingContractService(ByVal CreateForwardingContractService1 As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractService) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractServiceResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractService1 = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractService1()
        inValue.CreateForwardingContractService = CreateForwardingContractService1
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractServiceResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).CreateForwardingContractService(inValue)
        Return retVal.CreateForwardingContractServiceResponse
    End Function
    
    ''' <summary>
    ''' Channel pass-through for listMethods. Unlike the other operations, its request wrapper is
    ''' named listMethodsRequest, not the operation name followed by 1.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EArveldajaService_InvoiceService_listMethods(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsRequest) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsResponse1 Implements Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService.listMethods
        Return MyBase.Channel.listMethods(request)
    End Function
    
    ''' <summary>
    ''' The parameter is typed Object, so any value compiles. At run time the XmlSerializer can only
    ''' write values of types it knows, such as simple types or the known types declared on the
    ''' interface, so other types fail when the message is serialized.
    ''' </summary>
    Public Function listMethods(ByVal listMethods1 As Object) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsResponse
        Dim inValue As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsRequest = New Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsRequest()
        ' The Object goes into the wrapper unchanged, and Nothing is allowed here as in the other
        ' overloads.
        inValue.listMethods = listMethods1
        ' Goes through the interface like the other overloads, and unwraps listMethodsResponse
        ' from the listMethodsResponse1 reply wrapper.
        Dim retVal As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsResponse1 = CType(Me,Mellaria.SAF.SAFEArveldaja.EArveldajaService.InvoiceService).listMethods(inValue)
        Return retVal.listMethodsResponse
    End Function
End Class

''' <summary>
''' The ServiceContract namespace sets the XML namespace of the message elements, and
''' ConfigurationName is the key the configuration-based constructors use to find endpoints.
''' Changing either one breaks matching with the service or with configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/", ConfigurationName:="EArveldajaService.InvoiceService")>  _
Public Interface InvoiceService
    
    ''' <summary>
    ''' Action is the SOAP action sent with the request, and the service dispatches on it.
    ''' ReplyAction "*" accepts a reply with any action instead of checking it. XmlSerializerFormat
    ''' with SupportFaults uses XmlSerializer for both messages and fault details. Every operation
    ''' in this contract registers the same seven known types, so values of those types can appear
    ''' where a base or Object type is declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="ForwardInvoiceService_v2", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    Function ForwardInvoiceService_v2(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v21) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService_v2Response1
    
    ''' <summary>
    ''' Same serializer and known-type setup as the other operations. Only the action string and the
    ''' wrapper types tell the operations apart on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="TerminateForwardingContractService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    Function TerminateForwardingContractService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.TerminateForwardingContractServiceResponse1
    
    ''' <summary>
    ''' The ReceiveInvoiceService action string must match the operation name the service expects.
    ''' Renaming the method without keeping the attribute value would change what the client sends.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="ReceiveInvoiceService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    Function ReceiveInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ReceiveInvoiceServiceResponse1
    
    ''' <summary>
    ''' GetInvoiceService registers the same seven known types as every other member, in a different
    ''' order. The order of these attributes has no effect.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="GetInvoiceService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    Function GetInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceServiceResponse1
    
    ''' <summary>
    ''' GetClientsFullService. SupportFaults lets SOAP faults whose details use XmlSerializer types
    ''' be read as typed faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="GetClientsFullService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    Function GetClientsFullService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsFullServiceResponse1
    
    ''' <summary>
    ''' GetInvoiceListService. Because ReplyAction is "*", replies are accepted whatever action
    ''' header they carry.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="GetInvoiceListService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    Function GetInvoiceListService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceListServiceResponse1
    
    ''' <summary>
    ''' GetInvoiceStatusService declares request and response wrappers in the same way as the other
    ''' operations on the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="GetInvoiceStatusService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    Function GetInvoiceStatusService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetInvoiceStatusServiceResponse1
    
    ''' <summary>
    ''' GetClientsService. Adding a known type here affects only this operation, so a new shared
    ''' type has to be added to each member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="GetClientsService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    Function GetClientsService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.GetClientsServiceResponse1
    
    ''' <summary>
    ''' ForwardInvoiceService has its own action, separate from the ForwardInvoiceService_v2 action
    ''' above, so the service handles the two as different operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="ForwardInvoiceService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    Function ForwardInvoiceService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.ForwardInvoiceServiceResponse1
    
    ''' <summary>
    ''' CreateForwardingContractService declares its own wrapper pair, with the same serializer and
    ''' known-type settings as the other members.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="CreateForwardingContractService", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    Function CreateForwardingContractService(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractService1) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.CreateForwardingContractServiceResponse1
    
    ''' <summary>
    ''' listMethods is the only operation whose Action value is not its own name. Its request
    ''' wrapper carries an Object, which the known-type list helps the serializer handle.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresent))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValid))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.hdrstd))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitValidResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.unitRepresentResponse))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.legacy_response))>  _
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(Mellaria.SAF.SAFEArveldaja.EArveldajaService.invalidInput))>  _
    Function listMethods(ByVal request As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsRequest) As Mellaria.SAF.SAFEArveldaja.EArveldajaService.listMethodsResponse1
    
End Interface
