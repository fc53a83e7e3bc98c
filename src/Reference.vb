' Plain data classes that XmlSerializer maps to and from XML in one shared namespace, grouped by
' operation: a query class holds the request fields, a Service class wraps one query under a
' request element, and a ServiceResponse class, where one exists, pairs that query with a response
' class carrying status, message and any payload. Each property stores into a private field and
' then calls its class's own RaisePropertyChanged, so every assignment fires PropertyChanged with
' that property's name, including assignments the serializer makes while reading. Order values fix
' the element sequence inside each class. IsNullable, DataType and the to_datetimeSpecified flag
' decide whether a value is left out, written as a nil element or tagged with a schema type. None
' of the classes validates, compares or converts its values, so any checks belong to the code that
' fills or reads them.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceStatusQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned. Because its element has no IsNullable, a Nothing value is left
    ''' out of the XML entirely rather than written as a nil element.
    ''' </summary>
    Private provider_codeField As String
    
    ''' <summary>
    ''' Held as a String even though the element is typed as xs:integer. The class never parses it,
    ''' so leading zeros and digit counts pass through exactly as assigned, and no Long or Integer
    ''' range limit applies here.
    ''' </summary>
    Private sender_regcodeField As String
    
    ''' <summary>
    ''' A plain string with no DataType, written third because of Order:=2. Any text, including an
    ''' empty string, is stored as given.
    ''' </summary>
    Private sender_invoice_idField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property provider_code() As String
        Get
            Return Me.provider_codeField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads
            ' provider_code back already sees the new value.
            Me.provider_codeField = value
            ' There is no equality check: assigning the same value twice raises PropertyChanged
            ' twice. Listeners that must react only to real changes have to compare values
            ' themselves.
            Me.RaisePropertyChanged("provider_code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property sender_regcode() As String
        Get
            Return Me.sender_regcodeField
        End Get
        Set
            Me.sender_regcodeField = value
            ' This literal must match the property name exactly. If the property is renamed and
            ' this string is not, binding listeners keep watching the old name and never see
            ' updates.
            Me.RaisePropertyChanged("sender_regcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property sender_invoice_id() As String
        Get
            Return Me.sender_invoice_idField
        End Get
        Set
            Me.sender_invoice_idField = value
            ' Order matters for serialization: every element in this class carries an Order.
            ' XmlSerializer rejects a type in which only some serialized members set Order, so any
            ' new member here needs one too.
            Me.RaisePropertyChanged("sender_invoice_id")
        End Set
    End Property
    
    ''' <summary>
    ''' In Visual Basic this declaration also creates the hidden backing field PropertyChangedEvent,
    ''' which RaisePropertyChanged reads directly. It holds Nothing until the first handler is
    ''' added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived classes can raise the event for names of their own. Callers pass the
    ''' exact property name; an empty string is passed through unchanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first, so the Nothing test and the call both use the
        ' same delegate even if another thread removes the last handler between them.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the method does nothing beyond this one read and test, so setters
        ' stay cheap when nothing is bound.
        If (Not (handler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call, and Me is passed as the sender
            ' so shared handlers can tell which instance changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceStatusService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The single wrapped query. IsNullable makes a Nothing value appear as a request element
    ''' marked xsi:nil="true" instead of vanishing, and reading such an element back yields Nothing.
    ''' </summary>
    Private requestField As GetInvoiceStatusQuery
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceStatusQuery
        Get
            Return Me.requestField
        End Get
        Set
            ' Replacing the whole query raises "request", but later edits to the query's own
            ' properties raise events only on that query object, not on this wrapper.
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and backing field, so subscribing to this wrapper does not
    ''' subscribe to the GetInvoiceStatusQuery it holds.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The same local-copy pattern as in every class here: the delegate read once is the one
        ' tested and invoked.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class InvoiceListInvoice
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as text but typed xs:integer in the XML, so an id longer than any .NET integer type can
    ''' hold still round-trips unchanged.
    ''' </summary>
    Private invoice_idField As String
    
    ''' <summary>
    ''' A non-nullable Date, so this element is always written. If the property was never assigned,
    ''' the default Date value goes out. The Kind of the assigned value decides whether a zone
    ''' suffix is written.
    ''' </summary>
    Private received_datetimeField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property invoice_id() As String
        Get
            Return Me.invoice_idField
        End Get
        Set
            Me.invoice_idField = value
            ' Raised with the literal "invoice_id". Binding code that watches this name depends on
            ' the literal staying in step with the property.
            Me.RaisePropertyChanged("invoice_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property received_datetime() As Date
        Get
            Return Me.received_datetimeField
        End Get
        Set
            Me.received_datetimeField = value
            ' Date is a value type, so a handler receives a copy. Changing that copy does not
            ' alter this object and raises nothing.
            Me.RaisePropertyChanged("received_datetime")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' When no handler is attached, setters behave as plain field stores.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceListResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no IsNullable, so a Nothing status is left out of the XML. Reading a document that lacks
    ''' it leaves the property Nothing.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' Nullable, unlike status. A Nothing message is written as a nil element, so readers see an
    ''' explicit empty value rather than a missing one.
    ''' </summary>
    Private messageField As String
    
    ''' <summary>
    ''' Serialized as an invoices wrapper holding one invoice element per array entry. With two
    ''' entries that gives one wrapper with two children; an empty array gives an empty wrapper;
    ''' Nothing gives a wrapper marked nil.
    ''' </summary>
    Private invoicesField() As InvoiceListInvoice
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true, Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("invoice", IsNullable:=false)>  _
    Public Property invoices() As InvoiceListInvoice()
        Get
            ' The getter returns the array itself. Replacing one element through it changes this
            ' object's contents without raising PropertyChanged, because only the setter raises.
            Return Me.invoicesField
        End Get
        Set
            ' Only assigning a new array, or the same array again, raises "invoices". Code that
            ' edits entries in place must notify listeners another way.
            Me.invoicesField = value
            ' Nothing entries inside the array are not written as nil invoice elements, because
            ' the item attribute sets IsNullable to false.
            Me.RaisePropertyChanged("invoices")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The handler copy taken just above is the one tested here, so a concurrent unsubscribe
        ' cannot turn this call into a Nothing call.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceListServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The query that produced this response, as the first element. IsNullable means a missing
    ''' query still shows as a nil element, keeping the response element second in every document.
    ''' </summary>
    Private requestField As GetInvoiceListQuery
    
    ''' <summary>
    ''' The result part, written after request because of Order:=1. It may be Nothing, and then it
    ''' appears as a nil element.
    ''' </summary>
    Private responseField As GetInvoiceListResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceListQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            ' Setting request and response are separate events, so a listener waiting for both
            ' gets two notifications in the order the caller assigns them.
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As GetInvoiceListResponse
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Same subscriber test as every class here; the event is raised synchronously on the
        ' thread doing the assignment.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceListQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first element of the list query. It is left out when Nothing because it lacks
    ''' IsNullable.
    ''' </summary>
    Private provider_codeField As String
    
    ''' <summary>
    ''' Always written, since Date cannot be Nothing. An unassigned value goes out as the default
    ''' Date rather than being skipped.
    ''' </summary>
    Private from_datetimeField As Date
    
    ''' <summary>
    ''' The optional end of the range. It is stored as Nullable(Of Date), but whether it is written
    ''' at all is decided by to_datetimeSpecified, not by whether it holds a value.
    ''' </summary>
    Private to_datetimeField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' The serializer checks this flag before writing to_datetime and sets it to True when it reads
    ''' that element. Assigning to_datetime never changes the flag.
    ''' </summary>
    Private to_datetimeFieldSpecified As Boolean
    
    Private transfer_datetimeField As Date
    
    Private signatureField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property from_datetime() As Date
        Get
            Return Me.from_datetimeField
        End Get
        Set
            Me.from_datetimeField = value
            Me.RaisePropertyChanged("from_datetime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property to_datetime() As System.Nullable(Of Date)
        Get
            ' On read, a nil to_datetime element gives Nothing here while to_datetimeSpecified
            ' still becomes True, which separates an explicit empty end from a missing one.
            Return Me.to_datetimeField
        End Get
        Set
            ' Setting a value alone does not send it. For example, with to_datetime assigned and
            ' to_datetimeSpecified left False, the element is omitted. With the flag True, the
            ' value is written. With the flag True and the value Nothing, a nil element is
            ' written.
            Me.to_datetimeField = value
            Me.RaisePropertyChanged("to_datetime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property to_datetimeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself, but the serializer still uses it to
            ' decide whether to_datetime is present.
            Return Me.to_datetimeFieldSpecified
        End Get
        Set
            Me.to_datetimeFieldSpecified = value
            ' The flag raises its own event, separate from "to_datetime", so a caller that sets
            ' both produces two notifications.
            Me.RaisePropertyChanged("to_datetimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property transfer_datetime() As Date
        Get
            ' Order 3 places this after the optional to_datetime. Because this Date is not
            ' nullable, it is always present.
            Return Me.transfer_datetimeField
        End Get
        Set
            Me.transfer_datetimeField = value
            ' Same trailing pair as in the other query classes: transfer_datetime, then signature
            ' as the last element.
            Me.RaisePropertyChanged("transfer_datetime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property signature() As String
        Get
            ' Plain text with no DataType. The class neither produces nor checks its content, so
            ' whatever string is assigned is sent as is.
            Return Me.signatureField
        End Get
        Set
            Me.signatureField = value
            ' Assigning signature raises its event like any other property; nothing here
            ' recomputes or clears it when the other fields change.
            Me.RaisePropertyChanged("signature")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The same raise-if-subscribed step shared by every class in this file.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceListService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the list query in the same way GetInvoiceListServiceResponse does, but without a
    ''' response element. A Nothing query is written as nil.
    ''' </summary>
    Private requestField As GetInvoiceListQuery
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceListQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            ' The wrapper's event reports only that the query reference was replaced, not changes
            ' made inside it.
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscriber, assigning request is only a field store.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class ClientFull
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Left out of the XML when Nothing, because its element lacks IsNullable; it is written first.
    ''' </summary>
    Private registry_codeField As String
    
    ''' <summary>
    ''' Also omitted when Nothing. Only real_provider_code below is written as nil when empty.
    ''' </summary>
    Private destination_provider_codeField As String
    
    ''' <summary>
    ''' The only member of this class marked IsNullable, so a client without it still carries an
    ''' explicit nil element in third position.
    ''' </summary>
    Private real_provider_codeField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property real_provider_code() As String
        Get
            Return Me.real_provider_codeField
        End Get
        Set
            Me.real_provider_codeField = value
            ' As with every setter here, the event follows the store, and repeated equal values
            ' are not filtered out.
            Me.RaisePropertyChanged("real_provider_code")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The local copy taken above is tested, not the live event field.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetClientsFullResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Omitted when Nothing, as in the other response classes.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' Nullable, so Nothing becomes a nil message element.
    ''' </summary>
    Private messageField As String
    
    ''' <summary>
    ''' Unlike invoices, this array has no IsNullable, so Nothing drops the clients wrapper
    ''' entirely. Reading a document without it leaves Nothing, while an empty wrapper yields an
    ''' empty array; readers must handle both cases.
    ''' </summary>
    Private clientsField() As ClientFull
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2),  _
     System.Xml.Serialization.XmlArrayItemAttribute("client", IsNullable:=false)>  _
    Public Property clients() As ClientFull()
        Get
            ' Returns the stored array itself, so changes made through it to individual clients
            ' raise nothing on this object.
            Return Me.clientsField
        End Get
        Set
            Me.clientsField = value
            ' Raised only when the whole array is assigned.
            Me.RaisePropertyChanged("clients")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The same subscriber check used throughout.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetClientsFullServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The echoed query, first in order and written as nil when Nothing.
    ''' </summary>
    Private requestField As GetClientsFullQuery
    
    ''' <summary>
    ''' The result, second in order. It is also nil when Nothing, so both elements are always
    ''' present in the XML.
    ''' </summary>
    Private responseField As GetClientsFullResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetClientsFullQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            ' Each of the two setters raises its own name, so listeners can tell which half
            ' changed.
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As GetClientsFullResponse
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Only subscribed handlers run; they run synchronously before the setter returns.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetClientsFullQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first of three elements; it is omitted when Nothing.
    ''' </summary>
    Private provider_codeField As String
    
    ''' <summary>
    ''' Always written. With no assignment the default Date value is sent, since nothing here checks
    ''' that it was set.
    ''' </summary>
    Private transfer_datetimeField As Date
    
    ''' <summary>
    ''' The last element. The stored text is passed through untouched.
    ''' </summary>
    Private signatureField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property provider_code() As String
        Get
            Return Me.provider_codeField
        End Get
        Set
            Me.provider_codeField = value
            ' Fires after the store, as all setters do.
            Me.RaisePropertyChanged("provider_code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property transfer_datetime() As Date
        Get
            Return Me.transfer_datetimeField
        End Get
        Set
            Me.transfer_datetimeField = value
            Me.RaisePropertyChanged("transfer_datetime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        ' The handler is read once into a local, then tested and called.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetClientsFullService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This query wrapper has the same shape as the other Service classes, with a single nullable
    ''' request element.
    ''' </summary>
    Private requestField As GetClientsFullQuery
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetClientsFullQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            ' Replacing the query raises "request"; edits inside the query raise only on the
            ' query.
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' No subscribers means no allocation of event arguments.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class Invoice
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored as text and typed xs:integer in the XML, so its length is not limited by any .NET
    ''' numeric type.
    ''' </summary>
    Private invoice_idField As String
    
    ''' <summary>
    ''' A plain string, second in order, and omitted when Nothing.
    ''' </summary>
    Private sender_provider_codeField As String
    
    ''' <summary>
    ''' The second xs:integer-typed string in this class. It is not checked for digits here.
    ''' </summary>
    Private sender_regcodeField As String
    
    ''' <summary>
    ''' Omitted when Nothing, since it is not marked IsNullable.
    ''' </summary>
    Private sender_nameField As String
    
    ''' <summary>
    ''' The only xs:integer field here that is also nullable, so a missing receiver code shows as a
    ''' nil element rather than being dropped.
    ''' </summary>
    Private receiver_regcodeField As String
    
    ''' <summary>
    ''' Nullable like receiver_regcode, so the two receiver fields appear even when empty.
    ''' </summary>
    Private receiver_nameField As String
    
    ''' <summary>
    ''' Held as an ordinary string with no DataType. The serializer writes its text as is, escaping
    ''' XML special characters, and nothing here decodes or encodes the content.
    ''' </summary>
    Private invoice_xml_fileField As String
    
    ''' <summary>
    ''' Same treatment as invoice_xml_file; it is left out of the XML when Nothing.
    ''' </summary>
    Private invoice_pdf_fileField As String
    
    ''' <summary>
    ''' The last element and always written. An unassigned value goes out as the default Date.
    ''' </summary>
    Private received_datetimeField As Date
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=0)>  _
    Public Property invoice_id() As String
        Get
            Return Me.invoice_idField
        End Get
        Set
            Me.invoice_idField = value
            Me.RaisePropertyChanged("invoice_id")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property sender_provider_code() As String
        Get
            Return Me.sender_provider_codeField
        End Get
        Set
            Me.sender_provider_codeField = value
            Me.RaisePropertyChanged("sender_provider_code")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=2)>  _
    Public Property sender_regcode() As String
        Get
            Return Me.sender_regcodeField
        End Get
        Set
            Me.sender_regcodeField = value
            Me.RaisePropertyChanged("sender_regcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property sender_name() As String
        Get
            Return Me.sender_nameField
        End Get
        Set
            Me.sender_nameField = value
            Me.RaisePropertyChanged("sender_name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", IsNullable:=true, Order:=4)>  _
    Public Property receiver_regcode() As String
        Get
            Return Me.receiver_regcodeField
        End Get
        Set
            Me.receiver_regcodeField = value
            ' The name literal ties this event to receiver_regcode; renaming one without the other
            ' breaks bindings.
            Me.RaisePropertyChanged("receiver_regcode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=5)>  _
    Public Property receiver_name() As String
        Get
            Return Me.receiver_nameField
        End Get
        Set
            Me.receiver_nameField = value
            Me.RaisePropertyChanged("receiver_name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property invoice_xml_file() As String
        Get
            Return Me.invoice_xml_fileField
        End Get
        Set
            Me.invoice_xml_fileField = value
            Me.RaisePropertyChanged("invoice_xml_file")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property invoice_pdf_file() As String
        Get
            Return Me.invoice_pdf_fileField
        End Get
        Set
            Me.invoice_pdf_fileField = value
            Me.RaisePropertyChanged("invoice_pdf_file")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property received_datetime() As Date
        Get
            Return Me.received_datetimeField
        End Get
        Set
            Me.received_datetimeField = value
            ' Raising follows the store, so a handler reading received_datetime sees the new
            ' value.
            Me.RaisePropertyChanged("received_datetime")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Setters run at deserialization too, but no handler can be attached yet at that point, so
        ' this test is normally False then.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the single-invoice query and writes a nil element when it is Nothing.
    ''' </summary>
    Private requestField As GetInvoiceQuery
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceQuery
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The same check-then-invoke on a local copy.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The echoed GetInvoiceQuery. It is nullable, so it is always present as an element.
    ''' </summary>
    Private requestField As GetInvoiceQuery
    
    ''' <summary>
    ''' The response half, written second. Its invoice member may itself be nil.
    ''' </summary>
    Private responseField As GetInvoiceResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As GetInvoiceQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As GetInvoiceResponse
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Handlers are called on the thread doing the assignment.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first element of the single-invoice query; it is omitted when Nothing.
    ''' </summary>
    Private provider_codeField As String
    
    ''' <summary>
    ''' xs:integer-typed text that the class does not check, placed between provider_code and
    ''' transfer_datetime.
    ''' </summary>
    Private invoice_idField As String
    
    ''' <summary>
    ''' A non-nullable Date, so it is always sent, even when never assigned.
    ''' </summary>
    Private transfer_datetimeField As Date
    
    ''' <summary>
    ''' The last element, carried as plain text with no checks.
    ''' </summary>
    Private signatureField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property invoice_id() As String
        Get
            Return Me.invoice_idField
        End Get
        Set
            Me.invoice_idField = value
            Me.RaisePropertyChanged("invoice_id")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Raising is skipped when nothing is subscribed.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class GetInvoiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' Written as nil when Nothing.
    ''' </summary>
    Private messageField As String
    
    ''' <summary>
    ''' One invoice rather than an array, and nullable. A response without an invoice still contains
    ''' an invoice element marked nil, and reading it gives Nothing.
    ''' </summary>
    Private invoiceField As Invoice
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property invoice() As Invoice
        Get
            Return Me.invoiceField
        End Get
        Set
            Me.invoiceField = value
            ' Replacing the invoice raises "invoice"; changes inside the Invoice object raise only
            ' on that object.
            Me.RaisePropertyChanged("invoice")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The usual subscriber test on the copied delegate.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class ReceiveInvoiceService
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The request wrapper for receiving an invoice, nullable like the other wrappers.
    ''' </summary>
    Private requestField As ReceiveInvoiceQuery
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ReceiveInvoiceQuery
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Nothing runs when no handler is attached.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class ReceiveInvoiceServiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The echoed ReceiveInvoiceQuery, written as nil when Nothing.
    ''' </summary>
    Private requestField As ReceiveInvoiceQuery
    
    ''' <summary>
    ''' Holds only status and message, with no payload, unlike the other response classes.
    ''' </summary>
    Private responseField As ReceiveInvoiceResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=0)>  _
    Public Property request() As ReceiveInvoiceQuery
        Get
            Return Me.requestField
        End Get
        Set
            Me.requestField = value
            Me.RaisePropertyChanged("request")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property response() As ReceiveInvoiceResponse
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Same pattern as in the other classes.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class ReceiveInvoiceQuery
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first and omitted when Nothing.
    ''' </summary>
    Private provider_codeField As String
    
    ''' <summary>
    ''' Not checked for digits despite its xs:integer typing.
    ''' </summary>
    Private invoice_idField As String
    
    ''' <summary>
    ''' Always written, even at the default Date.
    ''' </summary>
    Private transfer_datetimeField As Date
    
    ''' <summary>
    ''' The last element, passed through as assigned.
    ''' </summary>
    Private signatureField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=1)>  _
    Public Property invoice_id() As String
        Get
            Return Me.invoice_idField
        End Get
        Set
            Me.invoice_idField = value
            Me.RaisePropertyChanged("invoice_id")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Skipped when nobody listens.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3761.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://arireg-rmp.x-road.ee/producer/")>  _
Partial Public Class ReceiveInvoiceResponse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Omitted when Nothing.
    ''' </summary>
    Private statusField As String
    
    ''' <summary>
    ''' This message has no IsNullable, unlike the other response classes, so a Nothing message is
    ''' left out instead of being written as nil.
    ''' </summary>
    Private messageField As String
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
            ' After the store, "message" is raised even if the value did not change.
            Me.RaisePropertyChanged("message")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The final class uses the same local-copy check before invoking handlers.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
