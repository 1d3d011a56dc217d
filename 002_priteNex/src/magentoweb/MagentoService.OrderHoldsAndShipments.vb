' Exposes the remote service's order hold, unhold and cancel operations, plus shipment listing,
' lookup, creation, comments, tracking numbers, notification and carrier lookup, as methods on the
' SOAP proxy class. Each operation has three parts: a blocking function that passes its arguments
' to Invoke and casts the first returned object, and two Async overloads that go through
' InvokeAsync. The async path builds a completion delegate on first use and keeps it in a
' per-operation field. That delegate unwraps the framework's InvokeCompletedEventArgs into the
' operation's own event args and raises the matching Completed event. Every operation sends a
' sessionId as its first argument.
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
        ''' Completion callback for the asynchronous salesOrderAddComment call. InvokeAsync hands
        ''' the outcome over as a plain Object, so it is cast back to InvokeCompletedEventArgs
        ''' before being repackaged.
        ''' </summary>
        Private Sub OnsalesOrderAddCommentOperationCompleted(ByVal arg As Object)
            ' salesOrderAddCommentCompletedEvent is the backing field Visual Basic creates for the
            ' salesOrderAddCommentCompleted event, and it is Nothing while no handler is attached.
            ' In that case the result, any error and the cancelled flag are dropped and nobody
            ' sees them.
            If (Not (Me.salesOrderAddCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed along unchanged, so a failed
                ' or cancelled call still raises the event. Handlers receive the error and the
                ' flag next to the result and match the call by its UserState.
                RaiseEvent salesOrderAddCommentCompleted(Me, New salesOrderAddCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking hold request. The attribute makes this a document/literal wrapped message: the
        ''' two parameters become unqualified child elements of salesOrderHoldRequestParam in
        ''' urn:Magento, and the reply is read from the result element inside
        ''' salesOrderHoldResponseParam. The calling thread waits until the reply arrives or the
        ''' call fails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderHoldRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderHoldResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderHold(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Invoke finds this method by the name string to read its SOAP attributes, so the
            ' string must stay equal to the method name. The array must list the arguments in the
            ' same order as the parameters. A SOAP fault or a transport failure surfaces here as
            ' an exception, not as a return value.
            Dim results() As Object = Me.Invoke("salesOrderHold", New Object() {sessionId, orderIncrementId})
            ' The reply's values come back in an array with the return value at index 0. Under
            ' CType, a Nothing in that slot converts to 0 rather than failing, so a reply missing
            ' its result reads as 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Overload without state. It forwards Nothing as userState, so the Completed event cannot
        ''' tell this call apart from other pending calls by their state.
        ''' </summary>
        Public Overloads Sub salesOrderHoldAsync(ByVal sessionId As String, ByVal orderIncrementId As String)
            Me.salesOrderHoldAsync(sessionId, orderIncrementId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the hold request and returns without waiting. The outcome arrives only through
        ''' the salesOrderHoldCompleted event, together with the userState given here.
        ''' </summary>
        Public Overloads Sub salesOrderHoldAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal userState As Object)
            ' The callback delegate is created on first use and stored in the field, and later
            ' calls reuse that same instance. The Nothing check runs on every call, so the first
            ' caller does not need to do any setup.
            If (Me.salesOrderHoldOperationCompleted Is Nothing) Then
                Me.salesOrderHoldOperationCompleted = AddressOf Me.OnsalesOrderHoldOperationCompleted
            End If
            ' The same operation name and the same argument order as the blocking version are
            ' required here. When the reply arrives, the framework posts the cached callback
            ' through the synchronization context captured at this call. Under a UI context, the
            ' Completed event therefore fires on that UI thread.
            Me.InvokeAsync("salesOrderHold", New Object() {sessionId, orderIncrementId}, Me.salesOrderHoldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous hold finishes. Without a handler on salesOrderHoldCompleted,
        ''' the outcome, including any error, is discarded silently.
        ''' </summary>
        Private Sub OnsalesOrderHoldOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderHoldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event args receive the raw results array and the status flags. Reading
                ' the Integer out of the array is left to those args and their handlers.
                RaiseEvent salesOrderHoldCompleted(Me, New salesOrderHoldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking unhold request. It is built like salesOrderHold, but its wrapper elements are
        ''' salesOrderUnholdRequestParam and salesOrderUnholdResponseParam, so the two operations
        ''' cannot share serialization settings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderUnholdRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderUnholdResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderUnhold(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The name string decides which method's attributes Invoke uses. If it were copied
            ' from the hold method, the request would be sent as a hold.
            Dim results() As Object = Me.Invoke("salesOrderUnhold", New Object() {sessionId, orderIncrementId})
            ' As with hold, a missing result becomes 0 through the CType conversion rather than
            ' raising an error.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with a state of Nothing to the full overload.
        ''' </summary>
        Public Overloads Sub salesOrderUnholdAsync(ByVal sessionId As String, ByVal orderIncrementId As String)
            Me.salesOrderUnholdAsync(sessionId, orderIncrementId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous unhold. Its delegate field is separate from the one for hold, so
        ''' completions of the two operations raise separate events even when both are pending at
        ''' once.
        ''' </summary>
        Public Overloads Sub salesOrderUnholdAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal userState As Object)
            If (Me.salesOrderUnholdOperationCompleted Is Nothing) Then
                Me.salesOrderUnholdOperationCompleted = AddressOf Me.OnsalesOrderUnholdOperationCompleted
            End If
            ' Returns right away. The arguments array is captured now, so changing the string
            ' variables after this call has no effect on the request.
            Me.InvokeAsync("salesOrderUnhold", New Object() {sessionId, orderIncrementId}, Me.salesOrderUnholdOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's completion data into salesOrderUnholdCompletedEventArgs. It only
        ''' raises the event when at least one handler is subscribed.
        ''' </summary>
        Private Sub OnsalesOrderUnholdOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderUnholdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderUnholdCompleted(Me, New salesOrderUnholdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking cancel request for one order, identified by orderIncrementId. The wrapper
        ''' elements are salesOrderCancelRequestParam and salesOrderCancelResponseParam in
        ''' urn:Magento. Failures come back as exceptions from Invoke, not as a special return
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCancelRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCancelResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCancel(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The argument order {sessionId, orderIncrementId} must follow the parameter list,
            ' because the serializer matches array slots to parameters by position.
            Dim results() As Object = Me.Invoke("salesOrderCancel", New Object() {sessionId, orderIncrementId})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that passes Nothing as the userState.
        ''' </summary>
        Public Overloads Sub salesOrderCancelAsync(ByVal sessionId As String, ByVal orderIncrementId As String)
            Me.salesOrderCancelAsync(sessionId, orderIncrementId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous cancel. The completion delegate is built once and then reused for every
        ''' later cancel call on this proxy instance.
        ''' </summary>
        Public Overloads Sub salesOrderCancelAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal userState As Object)
            If (Me.salesOrderCancelOperationCompleted Is Nothing) Then
                Me.salesOrderCancelOperationCompleted = AddressOf Me.OnsalesOrderCancelOperationCompleted
            End If
            Me.InvokeAsync("salesOrderCancel", New Object() {sessionId, orderIncrementId}, Me.salesOrderCancelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for cancel. It forwards the error and the cancelled flag unchanged,
        ''' so a cancelled call is still reported to handlers.
        ''' </summary>
        Private Sub OnsalesOrderCancelOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderCancelCompleted(Me, New salesOrderCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking shipment query. The filters object is serialized as an unqualified element. The
        ''' reply's result element is read as an array: each complexObjectArray child becomes one
        ''' salesOrderShipmentEntity, and IsNullable false means null entries are not written with
        ''' xsi:nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> salesOrderShipmentEntity()
            ' The filters object goes into the message as it is given. Whatever its fields hold
            ' when this line runs is what the request carries.
            Dim results() As Object = Me.Invoke("salesOrderShipmentList", New Object() {sessionId, filters})
            ' This cast expects an array in slot 0. If the reply has no result element, the cast
            ' of Nothing gives back Nothing rather than an empty array, so callers should check
            ' before looping.
            Return CType(results(0),salesOrderShipmentEntity())
        End Function
        
        ''' <summary>
        ''' Overload without state. It delegates with Nothing as userState.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentListAsync(ByVal sessionId As String, ByVal filters As filters)
            Me.salesOrderShipmentListAsync(sessionId, filters, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous shipment query. The same filters object is captured into the arguments
        ''' array, so changing it before the request is serialized could affect what gets sent.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal userState As Object)
            If (Me.salesOrderShipmentListOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentListOperationCompleted = AddressOf Me.OnsalesOrderShipmentListOperationCompleted
            End If
            ' The list result reaches handlers only as the raw object inside the results array of
            ' salesOrderShipmentListCompletedEventArgs.
            Me.InvokeAsync("salesOrderShipmentList", New Object() {sessionId, filters}, Me.salesOrderShipmentListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises salesOrderShipmentListCompleted only when a handler is attached. Otherwise the
        ''' fetched shipment array is discarded.
        ''' </summary>
        Private Sub OnsalesOrderShipmentListOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentListCompleted(Me, New salesOrderShipmentListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking lookup of a single shipment by shipmentIncrementId. Unlike the list call, the
        ''' result is read as a single salesOrderShipmentEntity element, not as an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shipmentIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> salesOrderShipmentEntity
            ' The second argument is a shipment identifier, not an order identifier. The server
            ' receives whatever string is passed here without any checking on this side.
            Dim results() As Object = Me.Invoke("salesOrderShipmentInfo", New Object() {sessionId, shipmentIncrementId})
            ' A reply without a result element gives Nothing, so callers should check for it
            ' before reading fields of the entity.
            Return CType(results(0),salesOrderShipmentEntity)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentInfoAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String)
            Me.salesOrderShipmentInfoAsync(sessionId, shipmentIncrementId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous shipment lookup, using its own cached completion delegate.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentInfoAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal userState As Object)
            If (Me.salesOrderShipmentInfoOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentInfoOperationCompleted = AddressOf Me.OnsalesOrderShipmentInfoOperationCompleted
            End If
            Me.InvokeAsync("salesOrderShipmentInfo", New Object() {sessionId, shipmentIncrementId}, Me.salesOrderShipmentInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the lookup outcome into salesOrderShipmentInfoCompletedEventArgs and raises
        ''' the event when a handler exists.
        ''' </summary>
        Private Sub OnsalesOrderShipmentInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentInfoCompleted(Me, New salesOrderShipmentInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking shipment creation. itemsQty is written as an array wrapper whose items are
        ''' complexObjectArray elements, and null entries are not written with xsi:nil. email and
        ''' includeComment are sent as integer elements here, and the reply's result is read as a
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal itemsQty() As orderItemIdQty, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal email As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeComment As Integer) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' The six values must stay in this exact order to line up with the parameters.
            ' Swapping email and includeComment would still compile, since both are Integer, but
            ' would send each value in the other's element.
            Dim results() As Object = Me.Invoke("salesOrderShipmentCreate", New Object() {sessionId, orderIncrementId, itemsQty, comment, email, includeComment})
            ' The result is cast to String and returned as it is. A missing result gives Nothing
            ' rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without state. It forwards all six arguments plus Nothing as the state.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentCreateAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal itemsQty() As orderItemIdQty, ByVal comment As String, ByVal email As Integer, ByVal includeComment As Integer)
            Me.salesOrderShipmentCreateAsync(sessionId, orderIncrementId, itemsQty, comment, email, includeComment, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous shipment creation. The itemsQty array is captured by reference, so changing
        ''' its entries before the request is serialized could change what gets sent.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentCreateAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal itemsQty() As orderItemIdQty, ByVal comment As String, ByVal email As Integer, ByVal includeComment As Integer, ByVal userState As Object)
            If (Me.salesOrderShipmentCreateOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentCreateOperationCompleted = AddressOf Me.OnsalesOrderShipmentCreateOperationCompleted
            End If
            ' Same operation name and argument order as the blocking call. The string returned by
            ' the server reaches handlers through the event args.
            Me.InvokeAsync("salesOrderShipmentCreate", New Object() {sessionId, orderIncrementId, itemsQty, comment, email, includeComment}, Me.salesOrderShipmentCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises salesOrderShipmentCreateCompleted with the outcome of the creation call. Without
        ''' a handler, errors from this call go unnoticed.
        ''' </summary>
        Private Sub OnsalesOrderShipmentCreateOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentCreateCompleted(Me, New salesOrderShipmentCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that adds a comment to a shipment. Unlike shipment creation, email and
        ''' includeInEmail are typed as String here, so the caller decides the exact text written
        ''' into those elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentAddCommentRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentAddCommentResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentAddComment(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shipmentIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal email As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeInEmail As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The five arguments are sent in parameter order, keyed by shipmentIncrementId rather
            ' than by order identifier.
            Dim results() As Object = Me.Invoke("salesOrderShipmentAddComment", New Object() {sessionId, shipmentIncrementId, comment, email, includeInEmail})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that forwards Nothing as the userState.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentAddCommentAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeInEmail As String)
            Me.salesOrderShipmentAddCommentAsync(sessionId, shipmentIncrementId, comment, email, includeInEmail, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous comment call. It caches its own completion delegate before the first use.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentAddCommentAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeInEmail As String, ByVal userState As Object)
            If (Me.salesOrderShipmentAddCommentOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentAddCommentOperationCompleted = AddressOf Me.OnsalesOrderShipmentAddCommentOperationCompleted
            End If
            ' Returns right away. The Integer result is available later through
            ' salesOrderShipmentAddCommentCompleted.
            Me.InvokeAsync("salesOrderShipmentAddComment", New Object() {sessionId, shipmentIncrementId, comment, email, includeInEmail}, Me.salesOrderShipmentAddCommentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the comment call's outcome to subscribers, or drops it when there are none.
        ''' </summary>
        Private Sub OnsalesOrderShipmentAddCommentOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentAddCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentAddCommentCompleted(Me, New salesOrderShipmentAddCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that attaches a tracking entry to a shipment. carrier, title and
        ''' trackNumber are sent as three separate unqualified string elements, and the reply is
        ''' read as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentAddTrackRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentAddTrackResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentAddTrack(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shipmentIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal carrier As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal title As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal trackNumber As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The three strings share one type, so their order in this array is the only thing
            ' that decides which element each value fills.
            Dim results() As Object = Me.Invoke("salesOrderShipmentAddTrack", New Object() {sessionId, shipmentIncrementId, carrier, title, trackNumber})
            ' A missing result converts to 0 through CType.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentAddTrackAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal carrier As String, ByVal title As String, ByVal trackNumber As String)
            Me.salesOrderShipmentAddTrackAsync(sessionId, shipmentIncrementId, carrier, title, trackNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous tracking call. The event for this operation is separate from the comment
        ''' and shipment-creation events.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentAddTrackAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal carrier As String, ByVal title As String, ByVal trackNumber As String, ByVal userState As Object)
            If (Me.salesOrderShipmentAddTrackOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentAddTrackOperationCompleted = AddressOf Me.OnsalesOrderShipmentAddTrackOperationCompleted
            End If
            ' The server's reply reaches handlers through the salesOrderShipmentAddTrackCompleted
            ' event args.
            Me.InvokeAsync("salesOrderShipmentAddTrack", New Object() {sessionId, shipmentIncrementId, carrier, title, trackNumber}, Me.salesOrderShipmentAddTrackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the tracking completion event only when someone is subscribed.
        ''' </summary>
        Private Sub OnsalesOrderShipmentAddTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentAddTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentAddTrackCompleted(Me, New salesOrderShipmentAddTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that removes one tracking entry from a shipment, identified by trackId.
        ''' trackId is sent as a string even though it is an identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentRemoveTrackRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentRemoveTrackResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentRemoveTrack(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shipmentIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal trackId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Sends shipmentIncrementId and trackId together, in that order.
            Dim results() As Object = Me.Invoke("salesOrderShipmentRemoveTrack", New Object() {sessionId, shipmentIncrementId, trackId})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Overload without state.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentRemoveTrackAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal trackId As String)
            Me.salesOrderShipmentRemoveTrackAsync(sessionId, shipmentIncrementId, trackId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous tracking removal. Its delegate is cached on first use.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentRemoveTrackAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal trackId As String, ByVal userState As Object)
            If (Me.salesOrderShipmentRemoveTrackOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentRemoveTrackOperationCompleted = AddressOf Me.OnsalesOrderShipmentRemoveTrackOperationCompleted
            End If
            ' Returns right away. The outcome, including any server fault, arrives only through
            ' salesOrderShipmentRemoveTrackCompleted.
            Me.InvokeAsync("salesOrderShipmentRemoveTrack", New Object() {sessionId, shipmentIncrementId, trackId}, Me.salesOrderShipmentRemoveTrackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the tracking-removal outcome and raises the event when a handler is attached.
        ''' </summary>
        Private Sub OnsalesOrderShipmentRemoveTrackOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentRemoveTrackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentRemoveTrackCompleted(Me, New salesOrderShipmentRemoveTrackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends shipment information, with an optional comment string, for one
        ''' shipment. The reply is read as an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentSendInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentSendInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentSendInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal shipmentIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The comment is passed through as given, and Nothing is handed to the serializer
            ' unchanged.
            Dim results() As Object = Me.Invoke("salesOrderShipmentSendInfo", New Object() {sessionId, shipmentIncrementId, comment})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the userState.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentSendInfoAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String)
            Me.salesOrderShipmentSendInfoAsync(sessionId, shipmentIncrementId, comment, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous version of the send-info call.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentSendInfoAsync(ByVal sessionId As String, ByVal shipmentIncrementId As String, ByVal comment As String, ByVal userState As Object)
            If (Me.salesOrderShipmentSendInfoOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentSendInfoOperationCompleted = AddressOf Me.OnsalesOrderShipmentSendInfoOperationCompleted
            End If
            Me.InvokeAsync("salesOrderShipmentSendInfo", New Object() {sessionId, shipmentIncrementId, comment}, Me.salesOrderShipmentSendInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises salesOrderShipmentSendInfoCompleted when a handler exists. Otherwise the outcome
        ''' is discarded.
        ''' </summary>
        Private Sub OnsalesOrderShipmentSendInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentSendInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentSendInfoCompleted(Me, New salesOrderShipmentSendInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking carrier lookup for an order. The result is read as an array of
        ''' associativeEntity, with each complexObjectArray child becoming one entry, and null
        ''' entries are not written with xsi:nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderShipmentGetCarriersRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderShipmentGetCarriersResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderShipmentGetCarriers(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> associativeEntity()
            ' Keyed by orderIncrementId, unlike the shipment calls above that take a shipment
            ' identifier.
            Dim results() As Object = Me.Invoke("salesOrderShipmentGetCarriers", New Object() {sessionId, orderIncrementId})
            ' A reply without a result element gives Nothing rather than an empty array.
            Return CType(results(0),associativeEntity())
        End Function
        
        ''' <summary>
        ''' Overload without state. It passes Nothing on.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentGetCarriersAsync(ByVal sessionId As String, ByVal orderIncrementId As String)
            Me.salesOrderShipmentGetCarriersAsync(sessionId, orderIncrementId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous carrier lookup. Like every operation in this class, it builds its
        ''' completion delegate once and then reuses it.
        ''' </summary>
        Public Overloads Sub salesOrderShipmentGetCarriersAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal userState As Object)
            If (Me.salesOrderShipmentGetCarriersOperationCompleted Is Nothing) Then
                Me.salesOrderShipmentGetCarriersOperationCompleted = AddressOf Me.OnsalesOrderShipmentGetCarriersOperationCompleted
            End If
            Me.InvokeAsync("salesOrderShipmentGetCarriers", New Object() {sessionId, orderIncrementId}, Me.salesOrderShipmentGetCarriersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Final completion callback in this part of the class. It turns the carrier lookup outcome
        ''' into salesOrderShipmentGetCarriersCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnsalesOrderShipmentGetCarriersOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderShipmentGetCarriersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderShipmentGetCarriersCompleted(Me, New salesOrderShipmentGetCarriersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
