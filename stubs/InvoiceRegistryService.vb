' Stand-in for the invoice registry server. It keeps contracts and invoices in memory for the life
' of the process; signature and transfer_datetime are taken and not verified, as the registry's
' sign-in is not rebuilt.
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class InvoiceRegistryService
    Implements InvoiceService

    Private Class Contract
        Public ProviderCode As String
        Public OnlySendEinvoice As Boolean
    End Class

    Private Class StoredInvoice
        Public Id As String
        Public Query As ForwardInvoiceQuery
        Public Received As Date
        Public Status As String
    End Class

    Private ReadOnly contracts As New Dictionary(Of String, Contract)
    Private ReadOnly names As New Dictionary(Of String, String)
    Private ReadOnly invoices As New List(Of StoredInvoice)

    ''' <summary>Hosts a new registry with a BasicHttpBinding endpoint at address.</summary>
    Public Shared Function Start(address As String) As ServiceHost
        Dim host As New ServiceHost(New InvoiceRegistryService(), New Uri(address))
        host.AddServiceEndpoint(GetType(InvoiceService), New BasicHttpBinding(), "")
        host.Open()
        Return host
    End Function

    Private Shared Function Fill(Of T As {New})(status As String, message As String) As T
        Dim reply As Object = New T()
        reply.status = status
        reply.message = message
        Return reply
    End Function

    Public Function CreateForwardingContractService(request As CreateForwardingContractService1) As CreateForwardingContractServiceResponse1 Implements InvoiceService.CreateForwardingContractService
        Dim q = request.CreateForwardingContractService.request
        Dim reply As CreateForwardingContractResponse
        If String.IsNullOrEmpty(q.forwarder_regcode) Then
            reply = Fill(Of CreateForwardingContractResponse)("ERROR", "forwarder_regcode is required")
        Else
            contracts(q.forwarder_regcode) = New Contract With {.ProviderCode = q.provider_code, .OnlySendEinvoice = q.only_send_einvoice.GetValueOrDefault()}
            reply = Fill(Of CreateForwardingContractResponse)("OK", Nothing)
        End If
        Return New CreateForwardingContractServiceResponse1(New CreateForwardingContractServiceResponse With {.request = q, .response = reply})
    End Function

    Public Function TerminateForwardingContractService(request As TerminateForwardingContractService1) As TerminateForwardingContractServiceResponse1 Implements InvoiceService.TerminateForwardingContractService
        Dim q = request.TerminateForwardingContractService.request
        Dim held As Contract = Nothing
        Dim reply As TerminateForwardingContractResponse
        If q.forwarder_regcode IsNot Nothing AndAlso contracts.TryGetValue(q.forwarder_regcode, held) AndAlso held.ProviderCode = q.provider_code Then
            contracts.Remove(q.forwarder_regcode)
            reply = Fill(Of TerminateForwardingContractResponse)("OK", Nothing)
        Else
            reply = Fill(Of TerminateForwardingContractResponse)("ERROR", "no forwarding contract of " & q.forwarder_regcode & " is held by " & q.provider_code)
        End If
        Return New TerminateForwardingContractServiceResponse1(New TerminateForwardingContractServiceResponse With {.request = q, .response = reply})
    End Function

    Public Function GetClientsService(request As GetClientsService1) As GetClientsServiceResponse1 Implements InvoiceService.GetClientsService
        Dim clients = contracts.Select(Function(c) New Client With {
            .registry_code = c.Key,
            .name = If(names.ContainsKey(c.Key), names(c.Key), Nothing),
            .accepts_e_invoice = If(c.Value.OnlySendEinvoice, "false", "true")}).ToArray()
        Return New GetClientsServiceResponse1(New GetClientsServiceResponse With {
            .request = request.GetClientsService.request, .response = New GetClientsResponse With {.clients = clients}})
    End Function

    Public Function GetClientsFullService(request As GetClientsFullService1) As GetClientsFullServiceResponse1 Implements InvoiceService.GetClientsFullService
        Dim reply = Fill(Of GetClientsFullResponse)("OK", Nothing)
        reply.clients = contracts.Select(Function(c) New ClientFull With {.registry_code = c.Key, .destination_provider_code = c.Value.ProviderCode}).ToArray()
        Return New GetClientsFullServiceResponse1(New GetClientsFullServiceResponse With {.request = request.GetClientsFullService.request, .response = reply})
    End Function

    ''' <summary>The one rule of ForwardInvoiceService and ForwardInvoiceService_v2.</summary>
    Private Function Forward(Of T As {ForwardInvoiceResponse, New})(q As ForwardInvoiceQuery) As T
        Dim receiver As Contract = Nothing
        If String.IsNullOrEmpty(q.sender_invoice_id) OrElse String.IsNullOrEmpty(q.receiver_regcode) Then
            Return Fill(Of T)("ERROR", "sender_invoice_id and receiver_regcode are required")
        ElseIf Not contracts.TryGetValue(q.receiver_regcode, receiver) OrElse receiver.OnlySendEinvoice Then
            Return Fill(Of T)("ERROR", "receiver " & q.receiver_regcode & " has no forwarding contract that accepts e-invoices")
        ElseIf invoices.Any(Function(i) i.Query.sender_regcode = q.sender_regcode AndAlso i.Query.sender_invoice_id = q.sender_invoice_id) Then
            Return Fill(Of T)("ERROR", "invoice " & q.sender_invoice_id & " has already been forwarded")
        End If
        Dim stored As New StoredInvoice With {.Id = (invoices.Count + 1).ToString(), .Query = q, .Received = Date.UtcNow, .Status = "FORWARDED"}
        invoices.Add(stored)
        If q.sender_regcode IsNot Nothing AndAlso q.sender_name IsNot Nothing Then names(q.sender_regcode) = q.sender_name
        If q.receiver_name IsNot Nothing Then names(q.receiver_regcode) = q.receiver_name
        Dim reply = Fill(Of T)("OK", Nothing)
        reply.sender_invoice_id = q.sender_invoice_id
        reply.receiver_invoice_id = stored.Id
        Return reply
    End Function

    Public Function ForwardInvoiceService(request As ForwardInvoiceService1) As ForwardInvoiceServiceResponse1 Implements InvoiceService.ForwardInvoiceService
        Dim q = request.ForwardInvoiceService.request
        Return New ForwardInvoiceServiceResponse1(New ForwardInvoiceServiceResponse With {.request = q, .response = Forward(Of ForwardInvoiceResponse)(q)})
    End Function

    Public Function ForwardInvoiceService_v2(request As ForwardInvoiceService_v21) As ForwardInvoiceService_v2Response1 Implements InvoiceService.ForwardInvoiceService_v2
        Dim q = request.ForwardInvoiceService_v2.request
        Return New ForwardInvoiceService_v2Response1(New ForwardInvoiceService_v2Response With {.request = q, .response = Forward(Of ForwardInvoiceResponse_v2)(q)})
    End Function

    Public Function GetInvoiceListService(request As GetInvoiceListService1) As GetInvoiceListServiceResponse1 Implements InvoiceService.GetInvoiceListService
        Dim q = request.GetInvoiceListService.request
        Dim reply = Fill(Of GetInvoiceListResponse)("OK", Nothing)
        reply.invoices = invoices.Where(Function(i) i.Query.destination_provider_code = q.provider_code AndAlso
                                            i.Received >= q.from_datetime.ToUniversalTime() AndAlso
                                            Not (q.to_datetimeSpecified AndAlso q.to_datetime.HasValue AndAlso i.Received > q.to_datetime.Value.ToUniversalTime())).
            Select(Function(i) New InvoiceListInvoice With {.invoice_id = i.Id, .received_datetime = i.Received}).ToArray()
        Return New GetInvoiceListServiceResponse1(New GetInvoiceListServiceResponse With {.request = q, .response = reply})
    End Function

    Private Function Find(providerCode As String, invoiceId As String) As StoredInvoice
        Return invoices.FirstOrDefault(Function(i) i.Id = invoiceId AndAlso i.Query.destination_provider_code = providerCode)
    End Function

    Public Function GetInvoiceService(request As GetInvoiceService1) As GetInvoiceServiceResponse1 Implements InvoiceService.GetInvoiceService
        Dim q = request.GetInvoiceService.request
        Dim found = Find(q.provider_code, q.invoice_id)
        Dim reply As GetInvoiceResponse
        If found Is Nothing Then
            reply = Fill(Of GetInvoiceResponse)("ERROR", "no invoice " & q.invoice_id & " for provider " & q.provider_code)
        Else
            Dim f = found.Query
            reply = Fill(Of GetInvoiceResponse)("OK", Nothing)
            reply.invoice = New Invoice With {.invoice_id = found.Id, .sender_provider_code = f.provider_code,
                .sender_regcode = f.sender_regcode, .sender_name = f.sender_name, .receiver_regcode = f.receiver_regcode,
                .receiver_name = f.receiver_name, .invoice_xml_file = f.invoice_xml_file, .invoice_pdf_file = f.invoice_pdf_file,
                .received_datetime = found.Received}
        End If
        Return New GetInvoiceServiceResponse1(New GetInvoiceServiceResponse With {.request = q, .response = reply})
    End Function

    Public Function ReceiveInvoiceService(request As ReceiveInvoiceService1) As ReceiveInvoiceServiceResponse1 Implements InvoiceService.ReceiveInvoiceService
        Dim q = request.ReceiveInvoiceService.request
        Dim found = Find(q.provider_code, q.invoice_id)
        Dim reply As ReceiveInvoiceResponse
        If found Is Nothing Then
            reply = Fill(Of ReceiveInvoiceResponse)("ERROR", "no invoice " & q.invoice_id & " for provider " & q.provider_code)
        Else
            found.Status = "RECEIVED"
            reply = Fill(Of ReceiveInvoiceResponse)("OK", Nothing)
        End If
        Return New ReceiveInvoiceServiceResponse1(New ReceiveInvoiceServiceResponse With {.request = q, .response = reply})
    End Function

    Public Function GetInvoiceStatusService(request As GetInvoiceStatusService1) As GetInvoiceStatusServiceResponse1 Implements InvoiceService.GetInvoiceStatusService
        Dim q = request.GetInvoiceStatusService.request
        Dim found = invoices.FirstOrDefault(Function(i) i.Query.sender_regcode = q.sender_regcode AndAlso i.Query.sender_invoice_id = q.sender_invoice_id)
        Dim reply As New GetInvoiceStatusResponse With {.sender_invoice_id = q.sender_invoice_id}
        If found Is Nothing Then
            reply.status_code = "ERROR"
            reply.status_text = "no invoice " & q.sender_invoice_id & " has been forwarded for sender " & q.sender_regcode
        Else
            reply.receiver_invoice_id = found.Id
            reply.status_code = found.Status
            reply.status_text = If(found.Status = "RECEIVED", "received by ", "forwarded to ") & found.Query.destination_provider_code
        End If
        Return New GetInvoiceStatusServiceResponse1(New GetInvoiceStatusServiceResponse With {.request = q, .response = reply})
    End Function

    Public Function listMethods(request As listMethodsRequest) As listMethodsResponse1 Implements InvoiceService.listMethods
        Dim operations = GetType(InvoiceService).GetMethods().
            Where(Function(m) m.IsDefined(GetType(OperationContractAttribute), False)).Select(Function(m) m.Name).ToArray()
        Return New listMethodsResponse1(New listMethodsResponse With {.response = operations})
    End Function
End Class
