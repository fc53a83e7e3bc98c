''' <summary>Hosts the stand-in registry in-process on a free loopback port.</summary>
Public Class RegistryFixture
    Implements IDisposable

    Public ReadOnly Address As String
    Private ReadOnly host As ServiceHost

    Public Sub New()
        ' Binding port 0 lets the operating system pick a free loopback port. The probe is stopped
        ' before the registry opens, so that ServiceHost can bind the port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Address = "http://127.0.0.1:" & port & "/InvoiceService"
        host = InvoiceRegistry.InvoiceRegistryService.Start(Address)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Close()
    End Sub
End Class
