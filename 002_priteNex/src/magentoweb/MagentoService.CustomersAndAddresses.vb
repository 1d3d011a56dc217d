' Client-side SOAP proxy calls for customer, customer-group, customer-address and catalog-category
' operations of a remote web service, all sent through the inherited SoapHttpClientProtocol. Each
' operation has a blocking method that serializes its arguments with Invoke and casts the first
' returned value. It also has Async overloads that start the same request with InvokeAsync and
' return at once. The Async overload taking userState builds its completion delegate on first use
' and keeps it in a per-operation field; that delegate later wraps the raw
' InvokeCompletedEventArgs in a typed argument and raises the matching Completed event. A call
' that finishes while no handler is attached to that event has its result discarded, so subscribe
' before starting the call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts customerCustomerList without blocking. userState comes back unchanged in the
        ''' completed event and is also the key CancelAsync uses, so overlapping calls need distinct
        ''' non-null state objects. The outcome is reported only through
        ''' customerCustomerListCompleted, never as a return value or a thrown exception.
        ''' </summary>
        Public Overloads Sub customerCustomerListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in this field, so
            ' every later call reuses the same delegate instead of allocating a new one.
            If (Me.customerCustomerListOperationCompleted Is Nothing) Then
                Me.customerCustomerListOperationCompleted = AddressOf Me.OncustomerCustomerListOperationCompleted
            End If
            ' The operation name must match a proxy method on this class that carries
            ' SoapDocumentMethodAttribute, because the base class looks up the serialization
            ' metadata by that name. The values in the array are bound to that method's parameters
            ' by position, so sessionId must come before filters.
            Me.InvokeAsync("customerCustomerList", New Object() {sessionId, filters}, Me.customerCustomerListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes, on the synchronization context
        ''' captured when InvokeAsync began, such as the UI thread of a forms application. arg
        ''' carries the results, error, cancel flag and userState.
        ''' </summary>
        Private Sub OncustomerCustomerListOperationCompleted(ByVal arg As Object)
            ' customerCustomerListCompletedEvent is the hidden delegate field VB generates for the
            ' event. Testing it first avoids building event arguments that no one would receive.
            If (Not (Me.customerCustomerListCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs typed as Object, so it must be
                ' narrowed here; any other argument type would make CType throw
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are passed through untouched. A SOAP fault or
                ' transport failure lands in Error instead of being thrown, so handlers must check
                ' Error and Cancelled before using the result.
                RaiseEvent customerCustomerListCompleted(Me, New customerCustomerListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides any member of the same name further up the inheritance chain. Handlers
        ''' attached here receive the typed outcome of every customerCustomerListAsync call on this
        ''' instance.
        ''' </summary>
        Public Shadows Event customerCustomerListCompleted As customerCustomerListCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped binding: the parameters travel as children of one
        ''' customerCustomerCreateRequestParam element in the given urn namespace, and the reply is
        ''' read from customerCustomerCreateResponseParam. Unqualified form means those child
        ''' elements, including result, carry no namespace prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerCustomerCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerCustomerCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerCustomerCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerData As customerCustomerEntityToCreate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Blocks the calling thread for the whole HTTP round trip. A SOAP fault comes back as
            ' SoapException and a network failure as WebException, both thrown straight to the
            ' caller.
            Dim results() As Object = Me.Invoke("customerCustomerCreate", New Object() {sessionId, customerData})
            ' results(0) holds the deserialized result element. Should it be Nothing, CType to
            ' Integer yields 0 rather than throwing, so a 0 here does not by itself prove the
            ' server returned a real id.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Overload without state: it forwards Nothing as userState, so the completed event still
        ''' fires but its UserState is Nothing and the call cannot be singled out later.
        ''' </summary>
        Public Overloads Sub customerCustomerCreateAsync(ByVal sessionId As String, ByVal customerData As customerCustomerEntityToCreate)
            Me.customerCustomerCreateAsync(sessionId, customerData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as the other Async starters: the data object is serialized on a background
        ''' request, and the new id arrives later through customerCustomerCreateCompleted.
        ''' </summary>
        Public Overloads Sub customerCustomerCreateAsync(ByVal sessionId As String, ByVal customerData As customerCustomerEntityToCreate, ByVal userState As Object)
            ' Lazy set-up of the shared completion delegate for this operation. Its behaviour is
            ' identical whichever call happens to create it first.
            If (Me.customerCustomerCreateOperationCompleted Is Nothing) Then
                Me.customerCustomerCreateOperationCompleted = AddressOf Me.OncustomerCustomerCreateOperationCompleted
            End If
            ' customerData is captured by reference in the argument array. Changing the object
            ' before the background serialization runs may change what is sent.
            Me.InvokeAsync("customerCustomerCreate", New Object() {sessionId, customerData}, Me.customerCustomerCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the untyped completion callback into the typed customerCustomerCreateCompleted
        ''' event, carrying the server-assigned id in Results.
        ''' </summary>
        Private Sub OncustomerCustomerCreateOperationCompleted(ByVal arg As Object)
            ' No subscriber means nothing is built or raised, so a create that succeeds while no
            ' handler is attached leaves no trace on the client.
            If (Not (Me.customerCustomerCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array goes to the typed args unchanged; its first element
                ' corresponds to what customerCustomerCreate would have returned.
                RaiseEvent customerCustomerCreateCompleted(Me, New customerCustomerCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Subscribe before calling customerCustomerCreateAsync; a completion that arrives earlier
        ''' than the subscription is not replayed.
        ''' </summary>
        Public Shadows Event customerCustomerCreateCompleted As customerCustomerCreateCompletedEventHandler
        
        ''' <summary>
        ''' attributes is written as an element named attributes holding one complexObjectArray
        ''' child per string. IsNullable false means Nothing entries are not written as nil
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerCustomerInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerCustomerInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerCustomerInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal attributes() As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> customerCustomerEntity
            ' customerId is a value type, so it is always sent, even as 0. attributes is passed as
            ' given and its contents shape which fields the server fills in.
            Dim results() As Object = Me.Invoke("customerCustomerInfo", New Object() {sessionId, customerId, attributes})
            ' For a reference-type result, a missing result element leaves results(0) as Nothing
            ' and CType returns Nothing, so callers should test the entity before reading its
            ' fields.
            Return CType(results(0),customerCustomerEntity)
        End Function
        
        ''' <summary>
        ''' Forwards to the stateful overload with userState Nothing. The result then arrives only
        ''' through customerCustomerInfoCompleted.
        ''' </summary>
        Public Overloads Sub customerCustomerInfoAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal attributes() As String)
            Me.customerCustomerInfoAsync(sessionId, customerId, attributes, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order sessionId, customerId, attributes must match the parameter order of
        ''' customerCustomerInfo, since InvokeAsync binds the values by position.
        ''' </summary>
        Public Overloads Sub customerCustomerInfoAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal attributes() As String, ByVal userState As Object)
            If (Me.customerCustomerInfoOperationCompleted Is Nothing) Then
                Me.customerCustomerInfoOperationCompleted = AddressOf Me.OncustomerCustomerInfoOperationCompleted
            End If
            ' Returns as soon as the request is queued; the customer entity is delivered later
            ' inside the event args' Results.
            Me.InvokeAsync("customerCustomerInfo", New Object() {sessionId, customerId, attributes}, Me.customerCustomerInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished customerCustomerInfoAsync call, successful or not, and raises
        ''' customerCustomerInfoCompleted only when a handler exists.
        ''' </summary>
        Private Sub OncustomerCustomerInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerCustomerInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerCustomerInfoCompleted(Me, New customerCustomerInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerCustomerInfoCompleted As customerCustomerInfoCompletedEventHandler
        
        ''' <summary>
        ''' customerData reuses the customerCustomerEntityToCreate type from the create call;
        ''' customerId selects the record to change.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerCustomerUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerCustomerUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerCustomerUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerData As customerCustomerEntityToCreate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' customerId goes before customerData in the array because Invoke maps the values onto
            ' customerCustomerUpdate's parameters in order.
            Dim results() As Object = Me.Invoke("customerCustomerUpdate", New Object() {sessionId, customerId, customerData})
            ' The Boolean reply is the server's success flag. A Nothing result converts to False
            ' through CType, which looks the same as an explicit failure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub customerCustomerUpdateAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal customerData As customerCustomerEntityToCreate)
            Me.customerCustomerUpdateAsync(sessionId, customerId, customerData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update in the background. Errors surface only as Error on
        ''' customerCustomerUpdateCompletedEventArgs, never as an exception from this method.
        ''' </summary>
        Public Overloads Sub customerCustomerUpdateAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal customerData As customerCustomerEntityToCreate, ByVal userState As Object)
            If (Me.customerCustomerUpdateOperationCompleted Is Nothing) Then
                Me.customerCustomerUpdateOperationCompleted = AddressOf Me.OncustomerCustomerUpdateOperationCompleted
            End If
            Me.InvokeAsync("customerCustomerUpdate", New Object() {sessionId, customerId, customerData}, Me.customerCustomerUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base-class completion data for the update call; the success flag travels
        ''' inside Results.
        ''' </summary>
        Private Sub OncustomerCustomerUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerCustomerUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerCustomerUpdateCompleted(Me, New customerCustomerUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerCustomerUpdateCompleted As customerCustomerUpdateCompletedEventHandler
        
        ''' <summary>
        ''' Wrapped request named customerCustomerDeleteRequestParam whose only payload besides the
        ''' session is the customer id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerCustomerDeleteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerCustomerDeleteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerCustomerDelete(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerId As Integer) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            Dim results() As Object = Me.Invoke("customerCustomerDelete", New Object() {sessionId, customerId})
            ' Returns the server's Boolean. Treat False as "not deleted" only after ruling out the
            ' Nothing-to-False conversion CType performs.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub customerCustomerDeleteAsync(ByVal sessionId As String, ByVal customerId As Integer)
            Me.customerCustomerDeleteAsync(sessionId, customerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState also lets a caller tell apart several deletes running at once when their
        ''' completions arrive through the single customerCustomerDeleteCompleted event.
        ''' </summary>
        Public Overloads Sub customerCustomerDeleteAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal userState As Object)
            If (Me.customerCustomerDeleteOperationCompleted Is Nothing) Then
                Me.customerCustomerDeleteOperationCompleted = AddressOf Me.OncustomerCustomerDeleteOperationCompleted
            End If
            Me.InvokeAsync("customerCustomerDelete", New Object() {sessionId, customerId}, Me.customerCustomerDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for delete calls; without a subscriber the outcome, including any fault
        ''' in Error, is dropped.
        ''' </summary>
        Private Sub OncustomerCustomerDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerCustomerDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerCustomerDeleteCompleted(Me, New customerCustomerDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerCustomerDeleteCompleted As customerCustomerDeleteCompletedEventHandler
        
        ''' <summary>
        ''' The return type is serialized as a result element wrapping one complexObjectArray child
        ''' per group entity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerGroupListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerGroupListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerGroupList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> customerGroupEntity()
            ' Only the session id is sent; the group list is not filtered or scoped any further on
            ' the client side.
            Dim results() As Object = Me.Invoke("customerGroupList", New Object() {sessionId})
            ' If results(0) is Nothing the cast yields Nothing instead of an empty array, so check
            ' for Nothing before looping.
            Return CType(results(0),customerGroupEntity())
        End Function
        
        Public Overloads Sub customerGroupListAsync(ByVal sessionId As String)
            Me.customerGroupListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of customerGroupList; the array is delivered through
        ''' customerGroupListCompleted.
        ''' </summary>
        Public Overloads Sub customerGroupListAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.customerGroupListOperationCompleted Is Nothing) Then
                Me.customerGroupListOperationCompleted = AddressOf Me.OncustomerGroupListOperationCompleted
            End If
            Me.InvokeAsync("customerGroupList", New Object() {sessionId}, Me.customerGroupListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises customerGroupListCompleted with the group array still boxed inside Results.
        ''' </summary>
        Private Sub OncustomerGroupListOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerGroupListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerGroupListCompleted(Me, New customerGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerGroupListCompleted As customerGroupListCompletedEventHandler
        
        ''' <summary>
        ''' Lists addresses by customer id. The info, update and delete calls further on take an
        ''' address id instead, so the two kinds of id must not be swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerAddressListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerAddressListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerAddressList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerId As Integer) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> customerAddressEntityItem()
            Dim results() As Object = Me.Invoke("customerAddressList", New Object() {sessionId, customerId})
            ' Same Nothing-versus-empty rule as the other array results: a customer with no
            ' addresses may produce Nothing here.
            Return CType(results(0),customerAddressEntityItem())
        End Function
        
        Public Overloads Sub customerAddressListAsync(ByVal sessionId As String, ByVal customerId As Integer)
            Me.customerAddressListAsync(sessionId, customerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The customerId in the array must be the owning customer's id, not an address id.
        ''' </summary>
        Public Overloads Sub customerAddressListAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal userState As Object)
            If (Me.customerAddressListOperationCompleted Is Nothing) Then
                Me.customerAddressListOperationCompleted = AddressOf Me.OncustomerAddressListOperationCompleted
            End If
            Me.InvokeAsync("customerAddressList", New Object() {sessionId, customerId}, Me.customerAddressListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed completion for address listing; the array sits in Results in the same position
        ''' customerAddressList would return it.
        ''' </summary>
        Private Sub OncustomerAddressListOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerAddressListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerAddressListCompleted(Me, New customerAddressListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerAddressListCompleted As customerAddressListCompletedEventHandler
        
        ''' <summary>
        ''' Creates an address under customerId from addressData and returns the new address id,
        ''' which later serves as the addressId argument of info, update and delete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerAddressCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerAddressCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerAddressCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal addressData As customerAddressEntityCreate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            Dim results() As Object = Me.Invoke("customerAddressCreate", New Object() {sessionId, customerId, addressData})
            ' A Nothing reply becomes 0 through CType, so a zero id should be treated as
            ' suspicious.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub customerAddressCreateAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal addressData As customerAddressEntityCreate)
            Me.customerAddressCreateAsync(sessionId, customerId, addressData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both ids are Integer and positional, so passing them in the wrong order would still
        ''' compile.
        ''' </summary>
        Public Overloads Sub customerAddressCreateAsync(ByVal sessionId As String, ByVal customerId As Integer, ByVal addressData As customerAddressEntityCreate, ByVal userState As Object)
            If (Me.customerAddressCreateOperationCompleted Is Nothing) Then
                Me.customerAddressCreateOperationCompleted = AddressOf Me.OncustomerAddressCreateOperationCompleted
            End If
            Me.InvokeAsync("customerAddressCreate", New Object() {sessionId, customerId, addressData}, Me.customerAddressCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for address creation; the new id is inside Results.
        ''' </summary>
        Private Sub OncustomerAddressCreateOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerAddressCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerAddressCreateCompleted(Me, New customerAddressCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerAddressCreateCompleted As customerAddressCreateCompletedEventHandler
        
        ''' <summary>
        ''' Looks up one address by its own id, independent of which customer owns it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerAddressInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerAddressInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerAddressInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal addressId As Integer) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> customerAddressEntityItem
            Dim results() As Object = Me.Invoke("customerAddressInfo", New Object() {sessionId, addressId})
            ' Returns Nothing when the response carries no result element; callers must check
            ' before using the entity.
            Return CType(results(0),customerAddressEntityItem)
        End Function
        
        Public Overloads Sub customerAddressInfoAsync(ByVal sessionId As String, ByVal addressId As Integer)
            Me.customerAddressInfoAsync(sessionId, addressId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async lookup of one address; userState lets the handler match a reply to the address it
        ''' asked for.
        ''' </summary>
        Public Overloads Sub customerAddressInfoAsync(ByVal sessionId As String, ByVal addressId As Integer, ByVal userState As Object)
            If (Me.customerAddressInfoOperationCompleted Is Nothing) Then
                Me.customerAddressInfoOperationCompleted = AddressOf Me.OncustomerAddressInfoOperationCompleted
            End If
            Me.InvokeAsync("customerAddressInfo", New Object() {sessionId, addressId}, Me.customerAddressInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises customerAddressInfoCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OncustomerAddressInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerAddressInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerAddressInfoCompleted(Me, New customerAddressInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerAddressInfoCompleted As customerAddressInfoCompletedEventHandler
        
        ''' <summary>
        ''' Update takes addressData of the same customerAddressEntityCreate type used for creation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerAddressUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerAddressUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerAddressUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal addressId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal addressData As customerAddressEntityCreate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The order sessionId, addressId, addressData is required by the positional binding in
            ' Invoke.
            Dim results() As Object = Me.Invoke("customerAddressUpdate", New Object() {sessionId, addressId, addressData})
            ' Success is reported as a Boolean; Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub customerAddressUpdateAsync(ByVal sessionId As String, ByVal addressId As Integer, ByVal addressData As customerAddressEntityCreate)
            Me.customerAddressUpdateAsync(sessionId, addressId, addressData, Nothing)
        End Sub
        
        ''' <summary>
        ''' Background update; the outcome is delivered only through customerAddressUpdateCompleted.
        ''' </summary>
        Public Overloads Sub customerAddressUpdateAsync(ByVal sessionId As String, ByVal addressId As Integer, ByVal addressData As customerAddressEntityCreate, ByVal userState As Object)
            If (Me.customerAddressUpdateOperationCompleted Is Nothing) Then
                Me.customerAddressUpdateOperationCompleted = AddressOf Me.OncustomerAddressUpdateOperationCompleted
            End If
            Me.InvokeAsync("customerAddressUpdate", New Object() {sessionId, addressId, addressData}, Me.customerAddressUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for address updates, passing the Boolean result through in Results.
        ''' </summary>
        Private Sub OncustomerAddressUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerAddressUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerAddressUpdateCompleted(Me, New customerAddressUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerAddressUpdateCompleted As customerAddressUpdateCompletedEventHandler
        
        ''' <summary>
        ''' Deletes by address id alone; no customer id is needed or sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerAddressDeleteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerAddressDeleteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerAddressDelete(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal addressId As Integer) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            Dim results() As Object = Me.Invoke("customerAddressDelete", New Object() {sessionId, addressId})
            ' Boolean reply, with the same Nothing-to-False conversion as the other Boolean calls.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub customerAddressDeleteAsync(ByVal sessionId As String, ByVal addressId As Integer)
            Me.customerAddressDeleteAsync(sessionId, addressId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async delete; give distinct userState values when several deletes may overlap.
        ''' </summary>
        Public Overloads Sub customerAddressDeleteAsync(ByVal sessionId As String, ByVal addressId As Integer, ByVal userState As Object)
            If (Me.customerAddressDeleteOperationCompleted Is Nothing) Then
                Me.customerAddressDeleteOperationCompleted = AddressOf Me.OncustomerAddressDeleteOperationCompleted
            End If
            Me.InvokeAsync("customerAddressDelete", New Object() {sessionId, addressId}, Me.customerAddressDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished delete, with any fault in Error, to customerAddressDeleteCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OncustomerAddressDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.customerAddressDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent customerAddressDeleteCompleted(Me, New customerAddressDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event customerAddressDeleteCompleted As customerAddressDeleteCompletedEventHandler
        
        ''' <summary>
        ''' store is sent as a String, so an id or a code can both be passed; the server's Integer
        ''' reply is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryCurrentStoreRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryCurrentStoreResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryCurrentStore(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            Dim results() As Object = Me.Invoke("catalogCategoryCurrentStore", New Object() {sessionId, store})
            ' The Integer result follows the same CType rule, so Nothing comes back as 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub catalogCategoryCurrentStoreAsync(ByVal sessionId As String, ByVal store As String)
            Me.catalogCategoryCurrentStoreAsync(sessionId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of catalogCategoryCurrentStore; the Integer reply arrives in Results of the
        ''' completed event.
        ''' </summary>
        Public Overloads Sub catalogCategoryCurrentStoreAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            If (Me.catalogCategoryCurrentStoreOperationCompleted Is Nothing) Then
                Me.catalogCategoryCurrentStoreOperationCompleted = AddressOf Me.OncatalogCategoryCurrentStoreOperationCompleted
            End If
            Me.InvokeAsync("catalogCategoryCurrentStore", New Object() {sessionId, store}, Me.catalogCategoryCurrentStoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the current-store call.
        ''' </summary>
        Private Sub OncatalogCategoryCurrentStoreOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogCategoryCurrentStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryCurrentStoreCompleted(Me, New catalogCategoryCurrentStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event catalogCategoryCurrentStoreCompleted As catalogCategoryCurrentStoreCompletedEventHandler
        
        ''' <summary>
        ''' parentId and store are both Strings, so swapping them still compiles yet sends a
        ''' different request. The reply is one tree object, not an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryTreeRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryTreeResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryTree(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parentId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogCategoryTree
            Dim results() As Object = Me.Invoke("catalogCategoryTree", New Object() {sessionId, parentId, store})
            ' Nothing is returned unchanged if the response carries no tree.
            Return CType(results(0),catalogCategoryTree)
        End Function
        
        Public Overloads Sub catalogCategoryTreeAsync(ByVal sessionId As String, ByVal parentId As String, ByVal store As String)
            Me.catalogCategoryTreeAsync(sessionId, parentId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keep the order sessionId, parentId, store; InvokeAsync binds the values by position onto
        ''' catalogCategoryTree's parameters.
        ''' </summary>
        Public Overloads Sub catalogCategoryTreeAsync(ByVal sessionId As String, ByVal parentId As String, ByVal store As String, ByVal userState As Object)
            If (Me.catalogCategoryTreeOperationCompleted Is Nothing) Then
                Me.catalogCategoryTreeOperationCompleted = AddressOf Me.OncatalogCategoryTreeOperationCompleted
            End If
            Me.InvokeAsync("catalogCategoryTree", New Object() {sessionId, parentId, store}, Me.catalogCategoryTreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryTreeCompleted with the tree boxed in Results.
        ''' </summary>
        Private Sub OncatalogCategoryTreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogCategoryTreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryTreeCompleted(Me, New catalogCategoryTreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Event catalogCategoryTreeCompleted As catalogCategoryTreeCompletedEventHandler
        
        ''' <summary>
        ''' All four arguments are Strings in the order sessionId, website, store, categoryId, so an
        ''' ordering mistake is not caught at compile time. The result is an array of
        ''' complexObjectArray items inside the result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryLevelRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryLevelResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryLevel(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal website As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogCategoryEntityNoChildren()
            Dim results() As Object = Me.Invoke("catalogCategoryLevel", New Object() {sessionId, website, store, categoryId})
            ' A missing result element gives Nothing rather than an empty array.
            Return CType(results(0),catalogCategoryEntityNoChildren())
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing, so the level list can only be picked up through the
        ''' event for this operation without per-call state.
        ''' </summary>
        Public Overloads Sub catalogCategoryLevelAsync(ByVal sessionId As String, ByVal website As String, ByVal store As String, ByVal categoryId As String)
            Me.catalogCategoryLevelAsync(sessionId, website, store, categoryId, Nothing)
        End Sub
        
    End Class
    
End Namespace
