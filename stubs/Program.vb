' Stand-in for the invoice registry server: serves InvoiceRegistryService at the address given
' as the first argument, else at the default address, until the process is stopped.
Module Program
    Sub Main(args As String())
        Dim address As String = If(args.Length > 0, args(0), "http://127.0.0.1:8731/InvoiceService")
        InvoiceRegistryService.Start(address)
        Console.WriteLine("Invoice registry stand-in serving at " & address)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
