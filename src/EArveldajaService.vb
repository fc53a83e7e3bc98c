' Defines data classes that XmlSerializer maps to and from the XML messages of an
' invoice-forwarding service: listing clients, reading an invoice's status, forwarding an invoice,
' and creating or terminating a forwarding contract. Most operations use four classes. A Query
' holds the input fields, and a Service wraps that query as its single request element. A Response
' holds the result fields, and a ServiceResponse carries the request that was sent together with
' its response. The classes only store values: every setter saves the value and then raises
' PropertyChanged with the property's name, including when the serializer fills an object while
' reading XML. Element order on the wire follows the Order values, and every type shares one XML
' namespace.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Result body of the client listing, holding only an array of Client records. The array is written
''' as a clients wrapper element with one client child per item. A Nothing array leaves the wrapper
''' out, while an empty array gives an empty wrapper. IsNullable False on the items means no item is
''' written with an xsi:nil marker.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetClientsResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing array shared by the getter and setter. Only replacing the whole array through the
    ''' clients setter raises PropertyChanged; changing an element in place notifies nobody.
    ''' </summary>
    Private clientsField() As Client
    
    ''' <summary>
    ''' XmlSerializer requires every serialized member of a class to carry an Order once any member
    ''' does, so a member added here also needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("client", IsNullable:=false)>  _
    Public Property clients() As Client()
        Get
            Return Me.clientsField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads clients back
            ' sees the new array. No comparison is made, so assigning the same array again still
            ' raises the event.
            Me.clientsField = value
            Me.RaisePropertyChanged("clients")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive the property name as a literal string that matches the public property.
    ''' Renaming a property without changing its string would silently break listeners that filter
    ''' by name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Sends PropertyChanged with this instance as sender. RaiseEvent does nothing when no handler
    ''' is attached, so setters need no null check before calling it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One client record with three text elements in a fixed order. registry_code is dropped from the
''' XML when Nothing. name and accepts_e_invoice are IsNullable, so a Nothing value is written as an
''' element marked xsi:nil instead of being omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class Client
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as a String, so the code's digits and any leading zeros pass through unchanged with no
    ''' numeric parsing.
    ''' </summary>
    Private registry_codeField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' Kept as raw text rather than Boolean, so whatever the message holds is stored without
    ''' conversion, and interpreting it is left to the caller.
    ''' </summary>
    Private accepts_e_invoiceField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property registry_code() As String
        Get
            Return Me.registry_codeField
        End Get
        Set
            Me.registry_codeField = value
            Me.RaisePropertyChanged("registry_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property accepts_e_invoice() As String
        Get
            Return Me.accepts_e_invoiceField
        End Get
        Set
            Me.accepts_e_invoiceField = value
            Me.RaisePropertyChanged("accepts_e_invoice")
        End Set
    End Property
    
    ''' <summary>
    ''' Same notification pattern as the other types: each setter of this class raises this event
    ''' after storing its value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Full reply envelope for the client listing. It holds the request that was sent (Order 0) and the
''' response body (Order 1). Both are nillable, so a missing part appears as an xsi:nil element
''' rather than being dropped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetClientsServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' GetClientsQuery has no data members, so this element carries only its presence, or a nil
    ''' marker when Nothing.
    ''' </summary>
    Private requestField As GetClientsQuery
    
    ''' <summary>
    ''' Holds the clients array. Reading response.clients needs a Nothing check on response first,
    ''' since the nillable element may be absent or nil.
    ''' </summary>
    Private responseField As GetClientsResponse
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetClientsQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As GetClientsResponse
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Input of the client listing. It has no fields, so a serialized request is an empty element. Its
''' own code never raises PropertyChanged because it has no setters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetClientsQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing wrapper holding a GetClientsQuery as its only element. Leaving request as Nothing still
''' produces the element, marked xsi:nil, because the attribute sets IsNullable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetClientsService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As GetClientsQuery
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetClientsQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Status of one forwarded invoice, written in this order: sender invoice id, receiver invoice id,
''' status code, status text. All four are plain strings and are omitted from the XML when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetInvoiceStatusResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The sender's and receiver's invoice identifiers are stored separately, so the reply can be
    ''' matched to the invoice by either side's number. ForwardInvoiceResponse carries the same
    ''' pair.
    ''' </summary>
    Private sender_invoice_idField As String
    
    Private receiver_invoice_idField As String
    
    ''' <summary>
    ''' The status code is held as text, and this class checks it against no list of allowed values.
    ''' Any mapping to meaning belongs in calling code.
    ''' </summary>
    Private status_codeField As String
    
    Private status_textField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property sender_invoice_id() As String
        Get
            Return Me.sender_invoice_idField
        End Get
        Set
            Me.sender_invoice_idField = value
            Me.RaisePropertyChanged("sender_invoice_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property receiver_invoice_id() As String
        Get
            Return Me.receiver_invoice_idField
        End Get
        Set
            Me.receiver_invoice_idField = value
            Me.RaisePropertyChanged("receiver_invoice_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property status_code() As String
        Get
            Return Me.status_codeField
        End Get
        Set
            Me.status_codeField = value
            Me.RaisePropertyChanged("status_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property status_text() As String
        Get
            Return Me.status_textField
        End Get
        Set
            Me.status_textField = value
            Me.RaisePropertyChanged("status_text")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply envelope for the status lookup. It pairs the GetInvoiceStatusQuery that was sent with its
''' GetInvoiceStatusResponse, in that order, and both may be nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class GetInvoiceStatusServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As GetInvoiceStatusQuery
    
    ''' <summary>
    ''' May be Nothing when the reply holds no result or the element is nil. Check it before reading
    ''' status_code or status_text.
    ''' </summary>
    Private responseField As GetInvoiceStatusResponse
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceStatusQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As GetInvoiceStatusResponse
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing wrapper holding a CreateForwardingContractQuery as its single nillable request element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class CreateForwardingContractService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As CreateForwardingContractQuery
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As CreateForwardingContractQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Result of forwarding one invoice. The status and message come first (Order 0 and 1), then the
''' sender's and receiver's invoice identifiers (Order 2 and 3). None of them is nillable, so a
''' Nothing value is left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Status and message are free text. This class does not decide success or failure from them.
    ''' </summary>
    Private statusField As String
    
    Private messageField As String
    
    Private sender_invoice_idField As String
    
    Private receiver_invoice_idField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property sender_invoice_id() As String
        Get
            Return Me.sender_invoice_idField
        End Get
        Set
            Me.sender_invoice_idField = value
            Me.RaisePropertyChanged("sender_invoice_id")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property receiver_invoice_id() As String
        Get
            Return Me.receiver_invoice_idField
        End Get
        Set
            Me.receiver_invoice_idField = value
            Me.RaisePropertyChanged("receiver_invoice_id")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply envelope for invoice forwarding. It holds the ForwardInvoiceQuery that was sent and the
''' ForwardInvoiceResponse, each nillable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The echoed request includes the full invoice content fields, so this object can be as large
    ''' as the query it repeats.
    ''' </summary>
    Private requestField As ForwardInvoiceQuery
    
    Private responseField As ForwardInvoiceResponse
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ForwardInvoiceQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As ForwardInvoiceResponse
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Everything needed to forward one invoice: two provider codes, a transfer time, sender and
''' receiver registry codes and names, the sender's invoice id, the invoice as XML and PDF text, and
''' a signature. The eleven elements are written in Order 0 through 10. String members set to
''' Nothing are left out, but transfer_datetime, being a Date, is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Sending provider's code, followed at Order 1 by the code of the provider the invoice goes
    ''' to. Both are plain strings with no format check here.
    ''' </summary>
    Private provider_codeField As String
    
    Private destination_provider_codeField As String
    
    ''' <summary>
    ''' Date is a value type, so an unset transfer time is Date.MinValue (0001-01-01 00:00:00) and
    ''' is still sent. XmlSerializer writes it as xs:dateTime, and the value's Kind decides the zone
    ''' part: Utc adds Z, Local adds an offset, Unspecified adds nothing.
    ''' </summary>
    Private transfer_datetimeField As Date
    
    Private sender_regcodeField As String
    
    Private sender_nameField As String
    
    Private receiver_regcodeField As String
    
    Private receiver_nameField As String
    
    Private sender_invoice_idField As String
    
    Private invoice_xml_fileField As String
    
    Private invoice_pdf_fileField As String
    
    Private invoice_signatureField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property provider_code() As String
        Get
            Return Me.provider_codeField
        End Get
        Set
            Me.provider_codeField = value
            Me.RaisePropertyChanged("provider_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property destination_provider_code() As String
        Get
            Return Me.destination_provider_codeField
        End Get
        Set
            Me.destination_provider_codeField = value
            Me.RaisePropertyChanged("destination_provider_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property transfer_datetime() As Date
        Get
            Return Me.transfer_datetimeField
        End Get
        Set
            Me.transfer_datetimeField = value
            Me.RaisePropertyChanged("transfer_datetime")
        End Set
    End Property
    
    ''' <summary>
    ''' DataType integer maps this String to the xs:integer schema type. Holding it as a String
    ''' means a registry code longer than any .NET integer range still fits, but the text must
    ''' itself be a valid integer for the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)>  _
    Public Property sender_regcode() As String
        Get
            Return Me.sender_regcodeField
        End Get
        Set
            Me.sender_regcodeField = value
            Me.RaisePropertyChanged("sender_regcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property sender_name() As String
        Get
            Return Me.sender_nameField
        End Get
        Set
            Me.sender_nameField = value
            Me.RaisePropertyChanged("sender_name")
        End Set
    End Property
    
    ''' <summary>
    ''' Same integer-as-String mapping as sender_regcode, at Order 5 between the sender's name and
    ''' the receiver's name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=5)>  _
    Public Property receiver_regcode() As String
        Get
            Return Me.receiver_regcodeField
        End Get
        Set
            Me.receiver_regcodeField = value
            Me.RaisePropertyChanged("receiver_regcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property receiver_name() As String
        Get
            Return Me.receiver_nameField
        End Get
        Set
            Me.receiver_nameField = value
            Me.RaisePropertyChanged("receiver_name")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property sender_invoice_id() As String
        Get
            Return Me.sender_invoice_idField
        End Get
        Set
            Me.sender_invoice_idField = value
            Me.RaisePropertyChanged("sender_invoice_id")
        End Set
    End Property
    
    ''' <summary>
    ''' The invoice's XML content travels as a string. This class applies no encoding, escaping
    ''' beyond normal XML text handling, or size check, so the form the service expects must be
    ''' produced before assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property invoice_xml_file() As String
        Get
            Return Me.invoice_xml_fileField
        End Get
        Set
            Me.invoice_xml_fileField = value
            Me.RaisePropertyChanged("invoice_xml_file")
        End Set
    End Property
    
    ''' <summary>
    ''' The PDF content is also a string, so binary data has to be turned into text before it is
    ''' assigned. This class does no such conversion.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property invoice_pdf_file() As String
        Get
            Return Me.invoice_pdf_fileField
        End Get
        Set
            Me.invoice_pdf_fileField = value
            Me.RaisePropertyChanged("invoice_pdf_file")
        End Set
    End Property
    
    ''' <summary>
    ''' Last element (Order 10). This class neither computes nor checks the signature, so editing
    ''' other fields after signing goes unnoticed here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property invoice_signature() As String
        Get
            Return Me.invoice_signatureField
        End Get
        Set
            Me.invoice_signatureField = value
            Me.RaisePropertyChanged("invoice_signature")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing wrapper holding a ForwardInvoiceQuery as its single nillable request element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class ForwardInvoiceService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As ForwardInvoiceQuery
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ForwardInvoiceQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Input for setting up a forwarding contract: provider code, forwarder registry code, transfer
''' time and signature. It also has an optional only_send_einvoice flag whose presence in the XML is
''' controlled by a separate Specified switch.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class CreateForwardingContractQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private provider_codeField As String
    
    ''' <summary>
    ''' Integer-typed in the schema but held as a String, like the registry codes in
    ''' ForwardInvoiceQuery.
    ''' </summary>
    Private forwarder_regcodeField As String
    
    Private transfer_datetimeField As Date
    
    Private signatureField As String
    
    ''' <summary>
    ''' A nullable Boolean, so the flag can be true, false or Nothing. Whether it reaches the XML at
    ''' all depends on only_send_einvoiceFieldSpecified.
    ''' </summary>
    Private only_send_einvoiceField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' Serializer switch. only_send_einvoice is written only while this is True, and reading XML
    ''' sets it to True when the element is present. The only_send_einvoice setter does not touch
    ''' it, so a caller who sets the flag must also set this.
    ''' </summary>
    Private only_send_einvoiceFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property provider_code() As String
        Get
            Return Me.provider_codeField
        End Get
        Set
            Me.provider_codeField = value
            Me.RaisePropertyChanged("provider_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property forwarder_regcode() As String
        Get
            Return Me.forwarder_regcodeField
        End Get
        Set
            Me.forwarder_regcodeField = value
            Me.RaisePropertyChanged("forwarder_regcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property transfer_datetime() As Date
        Get
            Return Me.transfer_datetimeField
        End Get
        Set
            Me.transfer_datetimeField = value
            Me.RaisePropertyChanged("transfer_datetime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property signature() As String
        Get
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
            Me.RaisePropertyChanged("signature")
        End Set
    End Property
    
    ''' <summary>
    ''' Works together with the Specified switch. With Specified False, no element is written at
    ''' all. With Specified True and a value of False, the element is written with false. With
    ''' Specified True and Nothing, the element is written and marked xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=4)>  _
    Public Property only_send_einvoice() As System.Nullable(Of Boolean)
        Get
            Return Me.only_send_einvoiceField
        End Get
        Set
            Me.only_send_einvoiceField = value
            Me.RaisePropertyChanged("only_send_einvoice")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the switch itself out of the XML. The serializer finds it by the member name
    ''' followed by Specified, so renaming either property breaks that link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property only_send_einvoiceSpecified() As Boolean
        Get
            Return Me.only_send_einvoiceFieldSpecified
        End Get
        Set
            Me.only_send_einvoiceFieldSpecified = value
            Me.RaisePropertyChanged("only_send_einvoiceSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply envelope for contract creation. It holds the CreateForwardingContractQuery that was sent
''' and the CreateForwardingContractResponse, each nillable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class CreateForwardingContractServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As CreateForwardingContractQuery
    
    Private responseField As CreateForwardingContractResponse
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As CreateForwardingContractQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As CreateForwardingContractResponse
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outcome of a contract request as status and message text, written in that order and omitted when
''' Nothing. This class does not interpret the status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class CreateForwardingContractResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private statusField As String
    
    Private messageField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing wrapper holding a TerminateForwardingContractQuery as its single nillable request
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class TerminateForwardingContractService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As TerminateForwardingContractQuery
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As TerminateForwardingContractQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Reply envelope for contract termination. It pairs the TerminateForwardingContractQuery that was
''' sent with the TerminateForwardingContractResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class TerminateForwardingContractServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private requestField As TerminateForwardingContractQuery
    
    Private responseField As TerminateForwardingContractResponse
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As TerminateForwardingContractQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As TerminateForwardingContractResponse
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
            Me.RaisePropertyChanged("response")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Input for ending a forwarding contract. It has the same four members, types and Order values as
''' CreateForwardingContractQuery but no optional flag, so both requests can be filled from the same
''' data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class TerminateForwardingContractQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private provider_codeField As String
    
    Private forwarder_regcodeField As String
    
    ''' <summary>
    ''' As in the other queries, an unassigned Date is still serialized as Date.MinValue, so the
    ''' transfer time has to be set explicitly.
    ''' </summary>
    Private transfer_datetimeField As Date
    
    ''' <summary>
    ''' Signature text at Order 3. Nothing here ties it to the other three values or verifies it.
    ''' </summary>
    Private signatureField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property provider_code() As String
        Get
            Return Me.provider_codeField
        End Get
        Set
            Me.provider_codeField = value
            Me.RaisePropertyChanged("provider_code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property forwarder_regcode() As String
        Get
            Return Me.forwarder_regcodeField
        End Get
        Set
            Me.forwarder_regcodeField = value
            Me.RaisePropertyChanged("forwarder_regcode")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property transfer_datetime() As Date
        Get
            Return Me.transfer_datetimeField
        End Get
        Set
            Me.transfer_datetimeField = value
            Me.RaisePropertyChanged("transfer_datetime")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property signature() As String
        Get
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
            Me.RaisePropertyChanged("signature")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outcome of a termination request. It has the same status-then-message shape as
''' CreateForwardingContractResponse, so code that reads one can read the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Public Class TerminateForwardingContractResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private statusField As String
    
    Private messageField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property status() As String
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
