' Client-side SOAP calls for a shopping-cart service, covering cart products, the customer and
' their addresses, shipping, payment and coupons, each addressed by a session id, a quote id and a
' store that the caller passes on every call. Each operation has the same three parts: a blocking
' function that hands its arguments to the base Invoke and casts the first result, two Async
' overloads that start the same request through InvokeAsync, and a private completion handler that
' turns the base class's InvokeCompletedEventArgs into a typed event. The only state the
' operations keep is a per-operation callback delegate, built on the first async call and reused
' after that, and the per-operation event whose handlers decide whether a completion is reported
' at all. No cart data is held between calls, so the caller carries sessionId, quoteId and store
' from one request to the next.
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
        ''' Runs when an asynchronous shoppingCartProductUpdate request finishes. The base class
        ''' calls it through the delegate given to InvokeAsync and passes the completion data boxed
        ''' as Object, which is why the parameter is typed Object and cast below.
        ''' </summary>
        Private Sub OnshoppingCartProductUpdateOperationCompleted(ByVal arg As Object)
            ' shoppingCartProductUpdateCompletedEvent is the hidden backing field Visual Basic
            ' creates for the shoppingCartProductUpdateCompleted event. It is Nothing when no
            ' handler is attached, and then the reply, including any error, is dropped without
            ' building event args.
            If (Not (Me.shoppingCartProductUpdateCompletedEvent) Is Nothing) Then
                ' The base class delivers an InvokeCompletedEventArgs here. A CType to any other
                ' type would throw InvalidCastException on the completion path instead of raising
                ' the event.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. A failed or
                ' cancelled call therefore still raises the event, and handlers must check Error
                ' and Cancelled before trusting any result.
                RaiseEvent shoppingCartProductUpdateCompleted(Me, New shoppingCartProductUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartProductRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartProductRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartProductRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productsData() As shoppingCartProductEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Invoke finds the method named by this string on the class, reads its SOAP and XML
            ' attributes, and serializes the array by position. The string must match the function
            ' name, and the array order must match the parameter list. For example, sessionId
            ' "s1", quoteId 42, two entities and store "default" become four child elements of
            ' shoppingCartProductRemoveRequestParam. A SOAP fault or transport error surfaces here
            ' as an exception.
            Dim results() As Object = Me.Invoke("shoppingCartProductRemove", New Object() {sessionId, quoteId, productsData, store})
            ' results(0) holds the deserialized result element. If it is Nothing, CType to Boolean
            ' yields False, which the caller sees the same as a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductRemoveAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String)
            ' Passes Nothing as userState, so completions of concurrent calls made through this
            ' overload cannot be told apart by UserState in the event args.
            Me.shoppingCartProductRemoveAsync(sessionId, quoteId, productsData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductRemoveAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' async calls for this operation pass the same delegate instance instead of building a
            ' new one.
            If (Me.shoppingCartProductRemoveOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below. The base class calls it when the
                ' response or error arrives, on the synchronization context captured when the
                ' request started, such as a Windows Forms UI thread.
                Me.shoppingCartProductRemoveOperationCompleted = AddressOf Me.OnshoppingCartProductRemoveOperationCompleted
            End If
            ' Starts the request and returns at once. The argument array must match the
            ' synchronous shoppingCartProductRemove in order, because the base class serializes it
            ' with that method's metadata. userState travels with the request and comes back
            ' unchanged in the completed event.
            Me.InvokeAsync("shoppingCartProductRemove", New Object() {sessionId, quoteId, productsData, store}, Me.shoppingCartProductRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base completion data into shoppingCartProductRemoveCompletedEventArgs. If
        ''' this method is renamed, the AddressOf in the Async overload must be renamed with it.
        ''' </summary>
        Private Sub OnshoppingCartProductRemoveOperationCompleted(ByVal arg As Object)
            ' With no handler on shoppingCartProductRemoveCompleted, a finished removal, failed or
            ' not, leaves no trace.
            If (Not (Me.shoppingCartProductRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, so one handler can serve several proxies and
                ' tell them apart by sender.
                RaiseEvent shoppingCartProductRemoveCompleted(Me, New shoppingCartProductRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartProductListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartProductListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartProductList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductEntity()
            ' Only sessionId, quoteId and store are sent. The reply's result element is read as an
            ' array whose items are named complexObjectArray, and each item is deserialized as a
            ' catalogProductEntity.
            Dim results() As Object = Me.Invoke("shoppingCartProductList", New Object() {sessionId, quoteId, store})
            ' If the reply carries no array, results(0) is Nothing and the cast passes Nothing
            ' through, so test for Nothing before looping over the result.
            Return CType(results(0),catalogProductEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' For example, shoppingCartProductListAsync("s1", 42, "default") forwards to the
            ' four-argument overload with userState Nothing.
            Me.shoppingCartProductListAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' The callback is cached on first use, so repeated list requests reuse one delegate.
            If (Me.shoppingCartProductListOperationCompleted Is Nothing) Then
                Me.shoppingCartProductListOperationCompleted = AddressOf Me.OnshoppingCartProductListOperationCompleted
            End If
            ' The three arguments match the synchronous list call. The array result reaches
            ' handlers through the completed event rather than as a return value.
            Me.InvokeAsync("shoppingCartProductList", New Object() {sessionId, quoteId, store}, Me.shoppingCartProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OnshoppingCartProductListOperationCompleted(ByVal arg As Object)
            ' This check runs when the reply arrives, not when the request is sent. A handler
            ' attached after the call starts but before the reply still receives it.
            If (Not (Me.shoppingCartProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array a synchronous Invoke would return, so its
                ' element 0 is the product array, or Nothing when the reply had none.
                RaiseEvent shoppingCartProductListCompleted(Me, New shoppingCartProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartProductMoveToCustomerQuoteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartProductMoveToCustomerQuoteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartProductMoveToCustomerQuote(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productsData() As shoppingCartProductEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' productsData is written as an array of complexObjectArray items with IsNullable
            ' false. A Nothing entry inside the array is left out of the XML rather than written
            ' as a nil element, and a Nothing array omits the productsData element altogether.
            Dim results() As Object = Me.Invoke("shoppingCartProductMoveToCustomerQuote", New Object() {sessionId, quoteId, productsData, store})
            ' True or False comes straight from the service's result element. Errors arrive as
            ' exceptions from Invoke, not as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductMoveToCustomerQuoteAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String)
            ' Forwards with userState Nothing. Use the five-argument overload to tag the call for
            ' matching in the completed event.
            Me.shoppingCartProductMoveToCustomerQuoteAsync(sessionId, quoteId, productsData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductMoveToCustomerQuoteAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String, ByVal userState As Object)
            ' The check keeps the delegate from being rebuilt on every call.
            If (Me.shoppingCartProductMoveToCustomerQuoteOperationCompleted Is Nothing) Then
                Me.shoppingCartProductMoveToCustomerQuoteOperationCompleted = AddressOf Me.OnshoppingCartProductMoveToCustomerQuoteOperationCompleted
            End If
            ' The operation name string selects the method metadata used for serialization, so it
            ' must stay in step with the synchronous function name above.
            Me.InvokeAsync("shoppingCartProductMoveToCustomerQuote", New Object() {sessionId, quoteId, productsData, store}, Me.shoppingCartProductMoveToCustomerQuoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base completion callback to the public
        ''' shoppingCartProductMoveToCustomerQuoteCompleted event.
        ''' </summary>
        Private Sub OnshoppingCartProductMoveToCustomerQuoteOperationCompleted(ByVal arg As Object)
            ' No subscribers means no event args are built and the outcome is discarded.
            If (Not (Me.shoppingCartProductMoveToCustomerQuoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An error in invokeArgs.Error is not thrown here. It reaches handlers only as a
                ' property of the event args.
                RaiseEvent shoppingCartProductMoveToCustomerQuoteCompleted(Me, New shoppingCartProductMoveToCustomerQuoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartCustomerSetRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartCustomerSetResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartCustomerSet(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal customerData As shoppingCartCustomerEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' customerData is a single entity element. Because its XmlElementAttribute leaves
            ' IsNullable false, passing Nothing omits the element rather than sending an empty
            ' one.
            Dim results() As Object = Me.Invoke("shoppingCartCustomerSet", New Object() {sessionId, quoteId, customerData, store})
            ' As with the other Boolean operations, a Nothing result becomes False under CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCustomerSetAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customerData As shoppingCartCustomerEntity, ByVal store As String)
            ' Same forwarding pattern, with userState set to Nothing.
            Me.shoppingCartCustomerSetAsync(sessionId, quoteId, customerData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCustomerSetAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customerData As shoppingCartCustomerEntity, ByVal store As String, ByVal userState As Object)
            ' The first async customer-set call creates the delegate, and every later one reuses
            ' it.
            If (Me.shoppingCartCustomerSetOperationCompleted Is Nothing) Then
                Me.shoppingCartCustomerSetOperationCompleted = AddressOf Me.OnshoppingCartCustomerSetOperationCompleted
            End If
            ' The four values here must stay in the same order as the synchronous
            ' shoppingCartCustomerSet parameters. Swapping customerData and store would change
            ' what the serializer writes.
            Me.InvokeAsync("shoppingCartCustomerSet", New Object() {sessionId, quoteId, customerData, store}, Me.shoppingCartCustomerSetOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for shoppingCartCustomerSetAsync. It runs once for each request started.
        ''' </summary>
        Private Sub OnshoppingCartCustomerSetOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field so that no args object is allocated when nothing
            ' listens.
            If (Not (Me.shoppingCartCustomerSetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed on from the base args, so a request stopped through the base
                ' class's CancelAsync with the same userState still raises this event, with
                ' Cancelled set.
                RaiseEvent shoppingCartCustomerSetCompleted(Me, New shoppingCartCustomerSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartCustomerAddressesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartCustomerAddressesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartCustomerAddresses(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal customerAddressData() As shoppingCartCustomerAddressEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' customerAddressData is sent as a complexObjectArray list like productsData. An empty
            ' array still writes the wrapping element with no items, while Nothing omits it.
            Dim results() As Object = Me.Invoke("shoppingCartCustomerAddresses", New Object() {sessionId, quoteId, customerAddressData, store})
            ' The service reports the outcome for the whole address list as one Boolean, not one
            ' per address.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCustomerAddressesAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customerAddressData() As shoppingCartCustomerAddressEntity, ByVal store As String)
            ' Forwards with Nothing as userState.
            Me.shoppingCartCustomerAddressesAsync(sessionId, quoteId, customerAddressData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCustomerAddressesAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal customerAddressData() As shoppingCartCustomerAddressEntity, ByVal store As String, ByVal userState As Object)
            ' Lazily creates the callback for address completions.
            If (Me.shoppingCartCustomerAddressesOperationCompleted Is Nothing) Then
                Me.shoppingCartCustomerAddressesOperationCompleted = AddressOf Me.OnshoppingCartCustomerAddressesOperationCompleted
            End If
            ' Starts the address request asynchronously. The array is serialized with the
            ' synchronous method's attributes, so its item element name stays complexObjectArray.
            Me.InvokeAsync("shoppingCartCustomerAddresses", New Object() {sessionId, quoteId, customerAddressData, store}, Me.shoppingCartCustomerAddressesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises shoppingCartCustomerAddressesCompleted from the base completion data.
        ''' </summary>
        Private Sub OnshoppingCartCustomerAddressesOperationCompleted(ByVal arg As Object)
            ' Skips the work when the event has no handlers.
            If (Not (Me.shoppingCartCustomerAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState returns exactly the object passed to the five-argument overload, or
                ' Nothing from the four-argument one.
                RaiseEvent shoppingCartCustomerAddressesCompleted(Me, New shoppingCartCustomerAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartShippingMethodRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartShippingMethodResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartShippingMethod(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shippingMethod As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' shippingMethod is sent as a plain string element. If it is Nothing, the element is
            ' omitted from the request.
            Dim results() As Object = Me.Invoke("shoppingCartShippingMethod", New Object() {sessionId, quoteId, shippingMethod, store})
            ' Casts the single result element to Boolean, so Nothing maps to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartShippingMethodAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal shippingMethod As String, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartShippingMethodAsync(sessionId, quoteId, shippingMethod, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartShippingMethodAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal shippingMethod As String, ByVal store As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field for later shipping-method calls.
            If (Me.shoppingCartShippingMethodOperationCompleted Is Nothing) Then
                Me.shoppingCartShippingMethodOperationCompleted = AddressOf Me.OnshoppingCartShippingMethodOperationCompleted
            End If
            ' Returns before the service answers. The outcome arrives only through
            ' shoppingCartShippingMethodCompleted.
            Me.InvokeAsync("shoppingCartShippingMethod", New Object() {sessionId, quoteId, shippingMethod, store}, Me.shoppingCartShippingMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous shipping-method call.
        ''' </summary>
        Private Sub OnshoppingCartShippingMethodOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the shipping-method outcome is discarded.
            If (Not (Me.shoppingCartShippingMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four base values into the operation's own args type before raising the
                ' event.
                RaiseEvent shoppingCartShippingMethodCompleted(Me, New shoppingCartShippingMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartShippingListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartShippingListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartShippingList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> shoppingCartShippingMethodEntity()
            ' The reply's result is an array of shoppingCartShippingMethodEntity, read from
            ' complexObjectArray items as with the product list.
            Dim results() As Object = Me.Invoke("shoppingCartShippingList", New Object() {sessionId, quoteId, store})
            ' An absent array comes back as Nothing rather than an empty array, so callers should
            ' check for Nothing.
            Return CType(results(0),shoppingCartShippingMethodEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartShippingListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartShippingListAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartShippingListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' The cached delegate is reused across shipping-list calls.
            If (Me.shoppingCartShippingListOperationCompleted Is Nothing) Then
                Me.shoppingCartShippingListOperationCompleted = AddressOf Me.OnshoppingCartShippingListOperationCompleted
            End If
            ' Uses the same three arguments as the synchronous shoppingCartShippingList, in the
            ' same order.
            Me.InvokeAsync("shoppingCartShippingList", New Object() {sessionId, quoteId, store}, Me.shoppingCartShippingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for asynchronous shipping-list requests.
        ''' </summary>
        Private Sub OnshoppingCartShippingListOperationCompleted(ByVal arg As Object)
            ' Reports nothing unless a handler is attached.
            If (Not (Me.shoppingCartShippingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Element 0 of Results is the shipping method array, or Nothing if the reply had
                ' none.
                RaiseEvent shoppingCartShippingListCompleted(Me, New shoppingCartShippingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartPaymentMethodRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartPaymentMethodResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartPaymentMethod(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal paymentData As shoppingCartPaymentMethodEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' paymentData is a single shoppingCartPaymentMethodEntity element. It is the
            ' request-side type, while the payment list below returns a different response-side
            ' entity type.
            Dim results() As Object = Me.Invoke("shoppingCartPaymentMethod", New Object() {sessionId, quoteId, paymentData, store})
            ' A Nothing result casts to False here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartPaymentMethodAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal paymentData As shoppingCartPaymentMethodEntity, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartPaymentMethodAsync(sessionId, quoteId, paymentData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartPaymentMethodAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal paymentData As shoppingCartPaymentMethodEntity, ByVal store As String, ByVal userState As Object)
            ' Creates the payment-method callback on first use.
            If (Me.shoppingCartPaymentMethodOperationCompleted Is Nothing) Then
                Me.shoppingCartPaymentMethodOperationCompleted = AddressOf Me.OnshoppingCartPaymentMethodOperationCompleted
            End If
            ' The argument array mirrors the synchronous shoppingCartPaymentMethod signature,
            ' which supplies its serialization metadata.
            Me.InvokeAsync("shoppingCartPaymentMethod", New Object() {sessionId, quoteId, paymentData, store}, Me.shoppingCartPaymentMethodOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous payment-method call.
        ''' </summary>
        Private Sub OnshoppingCartPaymentMethodOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing until a handler is attached, and then this
            ' handler does nothing.
            If (Not (Me.shoppingCartPaymentMethodCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors reach handlers only through the Error property of the args, not as a
                ' thrown exception.
                RaiseEvent shoppingCartPaymentMethodCompleted(Me, New shoppingCartPaymentMethodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartPaymentListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartPaymentListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartPaymentList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> shoppingCartPaymentMethodResponseEntity()
            ' Returns the payment methods as shoppingCartPaymentMethodResponseEntity items, a
            ' different type from the shoppingCartPaymentMethodEntity sent by
            ' shoppingCartPaymentMethod.
            Dim results() As Object = Me.Invoke("shoppingCartPaymentList", New Object() {sessionId, quoteId, store})
            ' If the service returns no list, the cast yields Nothing.
            Return CType(results(0),shoppingCartPaymentMethodResponseEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartPaymentListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartPaymentListAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartPaymentListAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' Caches the payment-list callback so one delegate serves every call.
            If (Me.shoppingCartPaymentListOperationCompleted Is Nothing) Then
                Me.shoppingCartPaymentListOperationCompleted = AddressOf Me.OnshoppingCartPaymentListOperationCompleted
            End If
            ' Starts the payment-list request with the same three arguments as the synchronous
            ' call.
            Me.InvokeAsync("shoppingCartPaymentList", New Object() {sessionId, quoteId, store}, Me.shoppingCartPaymentListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous payment-list request.
        ''' </summary>
        Private Sub OnshoppingCartPaymentListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.shoppingCartPaymentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the payment array at element 0, or Nothing when it is absent.
                RaiseEvent shoppingCartPaymentListCompleted(Me, New shoppingCartPaymentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartCouponAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartCouponAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartCouponAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal couponCode As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' For example, couponCode "SAVE10" with quoteId 42 and store "default" becomes the
            ' couponCode child of shoppingCartCouponAddRequestParam, between quoteId and store.
            Dim results() As Object = Me.Invoke("shoppingCartCouponAdd", New Object() {sessionId, quoteId, couponCode, store})
            ' The Boolean comes from the result element. A rejected code shows as False only if
            ' the service answers normally rather than with a fault, which would throw from
            ' Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCouponAddAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal couponCode As String, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartCouponAddAsync(sessionId, quoteId, couponCode, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCouponAddAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal couponCode As String, ByVal store As String, ByVal userState As Object)
            ' Builds the coupon-add callback once.
            If (Me.shoppingCartCouponAddOperationCompleted Is Nothing) Then
                Me.shoppingCartCouponAddOperationCompleted = AddressOf Me.OnshoppingCartCouponAddOperationCompleted
            End If
            ' The order sessionId, quoteId, couponCode, store must match the synchronous
            ' shoppingCartCouponAdd parameters.
            Me.InvokeAsync("shoppingCartCouponAdd", New Object() {sessionId, quoteId, couponCode, store}, Me.shoppingCartCouponAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous coupon-add request.
        ''' </summary>
        Private Sub OnshoppingCartCouponAddOperationCompleted(ByVal arg As Object)
            ' A completion with no subscriber is dropped here.
            If (Not (Me.shoppingCartCouponAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState passed back lets a caller match this completion to the request
                ' that started it.
                RaiseEvent shoppingCartCouponAddCompleted(Me, New shoppingCartCouponAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartCouponRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartCouponRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartCouponRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' No coupon code is sent, only sessionId, quoteId and store, so the request names the
            ' cart and not a particular coupon.
            Dim results() As Object = Me.Invoke("shoppingCartCouponRemove", New Object() {sessionId, quoteId, store})
            ' A Nothing result casts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCouponRemoveAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Forwards with userState Nothing.
            Me.shoppingCartCouponRemoveAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCouponRemoveAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' Creates the coupon-remove callback on first use and reuses it afterward.
            If (Me.shoppingCartCouponRemoveOperationCompleted Is Nothing) Then
                Me.shoppingCartCouponRemoveOperationCompleted = AddressOf Me.OnshoppingCartCouponRemoveOperationCompleted
            End If
            ' Starts the coupon-remove request with the same three arguments as the synchronous
            ' call. The outcome is reported through the callback cached above.
            Me.InvokeAsync("shoppingCartCouponRemove", New Object() {sessionId, quoteId, store}, Me.shoppingCartCouponRemoveOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
