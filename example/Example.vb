' Usage: Example.exe PROVIDER RECEIVER_REGCODE FILE
' Creates a forwarding contract for RECEIVER_REGCODE with PROVIDER, forwards FILE to that receiver
' through PROVIDER, then prints PROVIDER's invoice list and every reply status that is not OK.
Module Example
    Sub Main(args As String())
        ' Fewer than three arguments make this indexing throw IndexOutOfRangeException before any
        ' service call is made.
        Dim provider = args(0), receiver = args(1), file = args(2)
        ' End Using disposes the client even when a call or the file read throws.
        Using client As New InvoiceServiceClient()
            Dim contract = client.CreateForwardingContractService(New CreateForwardingContractService With {
                .request = New CreateForwardingContractQuery With {.provider_code = provider, .forwarder_regcode = receiver, .transfer_datetime = Date.UtcNow}}).response
            Report(contract.status, contract.message)
            ' This runs whatever status the contract reply had. The destination equals the
            ' provider, and the id is the bare file name, so C:\in\a.xml is sent as a.xml.
            Dim forward = client.ForwardInvoiceService(New ForwardInvoiceService With {
                .request = New ForwardInvoiceQuery With {.provider_code = provider, .destination_provider_code = provider, .transfer_datetime = Date.UtcNow,
                    .receiver_regcode = receiver, .sender_invoice_id = IO.Path.GetFileName(file), .invoice_xml_file = IO.File.ReadAllText(file)}}).response
            Report(forward.status, forward.message)
            Dim list = client.GetInvoiceListService(New GetInvoiceListService With {
                .request = New GetInvoiceListQuery With {.provider_code = provider, .transfer_datetime = Date.UtcNow}}).response
            Report(list.status, list.message)
            ' A reply with no invoice list leaves invoices as Nothing, and the loop is skipped.
            If list.invoices IsNot Nothing Then
                For Each invoice In list.invoices
                    Console.WriteLine(invoice.invoice_id & " " & invoice.received_datetime.ToString("o"))
                Next
            End If
        End Using
    End Sub

    Private Sub Report(status As String, message As String)
        ' VB compares a Nothing status as an empty string, so a missing status is printed too;
        ' status ERR with message x prints ERR: x.
        If status <> "OK" Then Console.WriteLine(status & ": " & message)
    End Sub
End Module
