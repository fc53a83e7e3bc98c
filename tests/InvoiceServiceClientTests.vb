''' <summary>
''' Runs the generated InvoiceServiceClient against the stub registry that RegistryFixture hosts.
''' One host is shared by every test in the class, so contracts and forwarded invoices pile up from
''' test to test. xUnit builds a new instance for each test: its constructor opens a client and its
''' Dispose closes it. Each test creates a forwarding contract for a fresh registry code from
''' NewCode. It then forwards, lists, fetches, receives or asks status through the private helpers,
''' which all act as provider PROV and sender 70000001. Sender invoice ids differ per test because
''' the registry refuses a second forward of the same sender and id.
''' </summary>
Public Class InvoiceServiceClientTests
    Implements IClassFixture(Of RegistryFixture), IDisposable

    ''' <summary>
    ''' Used both as the contract's provider_code and as each forwarded invoice's
    ''' destination_provider_code, so the list, get and receive calls made as this provider find
    ''' those invoices.
    ''' </summary>
    Private Const Provider As String = "PROV"
    ''' <summary>
    ''' Shared, so codes stay distinct across all test instances of the class run; the first NewCode
    ''' call returns "10000001".
    ''' </summary>
    Private Shared lastCode As Integer = 10000000
    Private ReadOnly fixture As RegistryFixture
    Private ReadOnly client As InvoiceServiceClient

    Public Sub New(fixture As RegistryFixture)
        Me.fixture = fixture
        client = New InvoiceServiceClient(New BasicHttpBinding(), New EndpointAddress(fixture.Address))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        client.Close()
    End Sub

    Private Shared Function NewCode() As String
        lastCode += 1
        Return lastCode.ToString()
    End Function

    ''' <summary>
    ''' only_send_einvoiceSpecified is always True, while only_send_einvoice stays Nothing unless
    ''' given. The stub reads Nothing as False, so a plain Contract call makes a receiver that
    ''' accepts e-invoices.
    ''' </summary>
    Private Function Contract(regcode As String, Optional onlySendEinvoice As Boolean? = Nothing) As CreateForwardingContractResponse
        Return client.CreateForwardingContractService(New CreateForwardingContractService With {.request = New CreateForwardingContractQuery With {
            .provider_code = Provider, .forwarder_regcode = regcode, .only_send_einvoice = onlySendEinvoice, .only_send_einvoiceSpecified = True}}).response
    End Function

    ''' <summary>
    ''' Generic so the same fields fill either a ForwardInvoiceQuery or a ForwardInvoiceQuery_v2.
    ''' The fixed sender_regcode matches the one Status asks about, and receiver_name varies with
    ''' the receiver.
    ''' </summary>
    Private Shared Function Query(Of T As {ForwardInvoiceQuery, New})(receiver As String, senderInvoiceId As String) As T
        Return New T With {.provider_code = "SENDPROV", .destination_provider_code = Provider, .sender_regcode = "70000001", .sender_name = "Seller",
            .receiver_regcode = receiver, .receiver_name = "Buyer " & receiver, .sender_invoice_id = senderInvoiceId, .invoice_xml_file = "<x/>", .invoice_pdf_file = "pdf"}
    End Function

    Private Function Forward(receiver As String, senderInvoiceId As String) As ForwardInvoiceResponse
        Return client.ForwardInvoiceService(New ForwardInvoiceService With {.request = Query(Of ForwardInvoiceQuery)(receiver, senderInvoiceId)}).response
    End Function

    ''' <summary>
    ''' The sender invoice id is built from the new code, for example "INV-10000005", so repeated
    ''' calls never hit the registry's duplicate check.
    ''' </summary>
    Private Function ContractAndForward() As ForwardInvoiceResponse
        Dim receiver = NewCode()
        Contract(receiver)
        Return Forward(receiver, "INV-" & receiver)
    End Function

    ''' <summary>
    ''' to_datetimeSpecified follows whether [to] was given; when it is False the stub applies no
    ''' upper bound to the list.
    ''' </summary>
    Private Function List(from As Date, Optional [to] As Date? = Nothing) As InvoiceListInvoice()
        Return client.GetInvoiceListService(New GetInvoiceListService With {.request = New GetInvoiceListQuery With {
            .provider_code = Provider, .from_datetime = from, .to_datetime = [to], .to_datetimeSpecified = [to].HasValue}}).response.invoices
    End Function

    Private Function GetInvoice(invoiceId As String) As GetInvoiceResponse
        Return client.GetInvoiceService(New GetInvoiceService With {.request = New GetInvoiceQuery With {.provider_code = Provider, .invoice_id = invoiceId}}).response
    End Function

    Private Function Receive(invoiceId As String) As ReceiveInvoiceResponse
        Return client.ReceiveInvoiceService(New ReceiveInvoiceService With {.request = New ReceiveInvoiceQuery With {.provider_code = Provider, .invoice_id = invoiceId}}).response
    End Function

    ''' <summary>
    ''' Looks the invoice up from the sender side, with the same sender_regcode that Query sets, not
    ''' by the registry's own invoice id.
    ''' </summary>
    Private Function Status(senderInvoiceId As String) As GetInvoiceStatusResponse
        Return client.GetInvoiceStatusService(New GetInvoiceStatusService With {.request = New GetInvoiceStatusQuery With {
            .provider_code = "SENDPROV", .sender_regcode = "70000001", .sender_invoice_id = senderInvoiceId}}).response
    End Function

    Private Function Terminate(regcode As String) As TerminateForwardingContractResponse
        Return client.TerminateForwardingContractService(New TerminateForwardingContractService With {.request = New TerminateForwardingContractQuery With {
            .provider_code = Provider, .forwarder_regcode = regcode}}).response
    End Function

    Private Function Clients() As Client()
        Return client.GetClientsService(New GetClientsService With {.request = New GetClientsQuery()}).response.clients
    End Function

    <Fact>
    Public Sub ForwardInvoiceServiceForwardsTheInvoice()
        Dim receiver = NewCode()
        Contract(receiver)
        Dim reply = Forward(receiver, "A-1")
        Assert.Equal("OK", reply.status)
        Assert.Equal("A-1", reply.sender_invoice_id)
        Assert.False(String.IsNullOrEmpty(reply.receiver_invoice_id))
    End Sub

    <Fact>
    Public Sub ForwardInvoiceService_v2ForwardsTheInvoice()
        Dim receiver = NewCode()
        Contract(receiver)
        Dim reply = client.ForwardInvoiceService_v2(New ForwardInvoiceService_v2 With {.request = Query(Of ForwardInvoiceQuery_v2)(receiver, "V2-1")}).response
        Assert.Equal("OK", reply.status)
        Assert.Equal("V2-1", reply.sender_invoice_id)
        Assert.Equal("FORWARDED", Status("V2-1").status_code)
    End Sub

    <Fact>
    Public Sub CreatedContractShowsItsCompanyAmongClients()
        Dim receiver = NewCode()
        Assert.Equal("OK", Contract(receiver).status)
        ' accepts_e_invoice is "true" because the contract was made without only_send_einvoice.
        Dim company = Assert.Single(Clients(), Function(c) c.registry_code = receiver)
        Assert.Equal("true", company.accepts_e_invoice)
    End Sub

    <Fact>
    Public Sub TerminatedContractRemovesItsCompany()
        Dim receiver = NewCode()
        Contract(receiver)
        Assert.Equal("OK", Terminate(receiver).status)
        Assert.DoesNotContain(Clients(), Function(c) c.registry_code = receiver)
    End Sub

    <Fact>
    Public Sub GetClientsFullServiceGivesTheContractsProvider()
        Dim receiver = NewCode()
        Contract(receiver)
        Dim reply = client.GetClientsFullService(New GetClientsFullService With {.request = New GetClientsFullQuery With {.provider_code = Provider}}).response
        Assert.Equal("OK", reply.status)
        Assert.Equal(Provider, Assert.Single(reply.clients, Function(c) c.registry_code = receiver).destination_provider_code)
    End Sub

    <Fact>
    Public Sub GetInvoiceListServiceListsForwardedInvoices()
        ' Two separate receivers give two invoices. Starting one hour back covers both, since the
        ' stub stamps each with Date.UtcNow when it is forwarded.
        Dim first = ContractAndForward().receiver_invoice_id, second = ContractAndForward().receiver_invoice_id
        Dim ids = List(Date.UtcNow.AddHours(-1)).Select(Function(i) i.invoice_id)
        Assert.Contains(first, ids)
        Assert.Contains(second, ids)
    End Sub

    <Fact>
    Public Sub GetInvoiceServiceReturnsTheForwardedInvoice()
        Dim receiver = NewCode()
        Contract(receiver)
        Dim id = Forward(receiver, "G-1").receiver_invoice_id
        Dim reply = GetInvoice(id)
        Assert.Equal("OK", reply.status)
        Assert.Equal(id, reply.invoice.invoice_id)
        Assert.Equal("SENDPROV", reply.invoice.sender_provider_code)
        Assert.Equal("70000001", reply.invoice.sender_regcode)
        Assert.Equal(receiver, reply.invoice.receiver_regcode)
        Assert.Equal("<x/>", reply.invoice.invoice_xml_file)
        Assert.Equal("pdf", reply.invoice.invoice_pdf_file)
    End Sub

    <Fact>
    Public Sub ReceiveInvoiceServiceMarksTheInvoiceReceived()
        Dim forwarded = ContractAndForward()
        Assert.Equal("OK", Receive(forwarded.receiver_invoice_id).status)
        ' Receive takes the registry id while Status is keyed by the sender id, so this checks
        ' that both routes reach the same stored invoice.
        Assert.Equal("RECEIVED", Status(forwarded.sender_invoice_id).status_code)
    End Sub

    <Fact>
    Public Sub GetInvoiceStatusServiceGivesTheForwardedStatus()
        Dim forwarded = ContractAndForward()
        Dim reply = Status(forwarded.sender_invoice_id)
        Assert.Equal("FORWARDED", reply.status_code)
        Assert.Equal(forwarded.receiver_invoice_id, reply.receiver_invoice_id)
    End Sub

    <Fact>
    Public Sub ListMethodsListsTheContractsOperations()
        Dim names = client.listMethods(Nothing).response
        ' Eleven matches the number of operations the stub implements, listMethods included.
        Assert.Equal(11, names.Length)
        Assert.Contains("ForwardInvoiceService_v2", names)
        Assert.Contains("listMethods", names)
    End Sub

    <Fact>
    Public Sub ClientFromConfigurationReachesTheRegistry()
        ' Builds the client from the endpoint configuration named "InvoiceService", with the
        ' fixture's address in place of the configured one. This test therefore fails if that
        ' configuration is absent or does not suit the service.
        Using configured As New InvoiceServiceClient("InvoiceService", fixture.Address)
            Assert.Equal(11, configured.listMethods(Nothing).response.Length)
        End Using
    End Sub

    <Fact>
    Public Sub ForwardRefusesWhatTheReceiverCannotTake()
        ' Three refusals in turn: a code with no contract, a contract made with only_send_einvoice
        ' True, and a second forward of the same sender and id after a first one that succeeds.
        Assert.Equal("ERROR", Forward(NewCode(), "NO-CONTRACT").status)
        Dim sendsOnly = NewCode()
        Contract(sendsOnly, True)
        Assert.Equal("ERROR", Forward(sendsOnly, "SENDS-ONLY").status)
        Dim receiver = NewCode()
        Contract(receiver)
        Assert.Equal("OK", Forward(receiver, "TWICE").status)
        Assert.Equal("ERROR", Forward(receiver, "TWICE").status)
    End Sub

    <Fact>
    Public Sub InvoiceListHonoursToDatetimeOnlyWhenSpecified()
        Dim id = ContractAndForward().receiver_invoice_id
        Dim before = Date.UtcNow.AddMinutes(-30)
        ' A start one hour ahead lies after the invoice's receipt time, so the invoice must be
        ' left out.
        Assert.DoesNotContain(List(Date.UtcNow.AddHours(1)), Function(i) i.invoice_id = id)
        ' The upper bound half an hour back lies before receipt, so with to_datetimeSpecified set
        ' it excludes the invoice.
        Assert.DoesNotContain(List(Date.UtcNow.AddHours(-1), before), Function(i) i.invoice_id = id)
        ' to_datetime is set but to_datetimeSpecified is not, so the stub drops the upper bound
        ' and the invoice shows up.
        Dim unbounded = client.GetInvoiceListService(New GetInvoiceListService With {.request = New GetInvoiceListQuery With {
            .provider_code = Provider, .from_datetime = Date.UtcNow.AddHours(-1), .to_datetime = before}}).response.invoices
        Assert.Contains(unbounded, Function(i) i.invoice_id = id)
    End Sub

    <Fact>
    Public Sub UnknownInvoiceIdIsAnError()
        ' Registry ids count up from 1 for each forwarded invoice, so "999999" stays unknown as
        ' long as fewer invoices have been forwarded in the process.
        Dim reply = GetInvoice("999999")
        Assert.Equal("ERROR", reply.status)
        Assert.Null(reply.invoice)
        Assert.Equal("ERROR", Receive("999999").status)
    End Sub

    <Fact>
    Public Sub TerminatingAMissingContractIsAnError()
        ' A fresh code has never had a contract, so there is nothing to terminate.
        Assert.Equal("ERROR", Terminate(NewCode()).status)
    End Sub
End Class
