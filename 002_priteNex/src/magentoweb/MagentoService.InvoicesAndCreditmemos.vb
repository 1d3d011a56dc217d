' Exposes the invoice and credit-memo operations of a SOAP service in the urn:Magento namespace as
' client calls on the MagentoService proxy. Each operation has a blocking function that sends its
' arguments through Invoke and casts the first returned object. It also has two asynchronous
' overloads: the short one forwards with no user state, and the long one builds a completion
' callback once and hands the same argument array to InvokeAsync. When the reply arrives, a
' private handler repacks the InvokeCompletedEventArgs into typed event arguments and raises the
' matching Completed event, but only when a handler is attached. Argument arrays must list values
' in the method's parameter order, because the serializer pairs them by position.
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
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> salesOrderInvoiceEntity()
            ' Invoke looks up the SOAP metadata by the method name string, so
            ' "salesOrderInvoiceList" must match this function's own name. The two values are
            ' written, in parameter order, as unqualified sessionId and filters elements inside
            ' the wrapped salesOrderInvoiceListRequestParam element. A SOAP fault from the server
            ' comes back here as a thrown exception, not as a return value.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceList", New Object() {sessionId, filters})
            ' Index 0 of results holds the return value. The wrapped result element is read as a
            ' sequence of complexObjectArray items, so the serializer builds a
            ' salesOrderInvoiceEntity array, which is why this cast holds.
            Return CType(results(0),salesOrderInvoiceEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceListAsync(ByVal sessionId As String, ByVal filters As filters)
            ' Passes Nothing as the user state. Completions of overlapping calls started through
            ' this overload therefore can't be told apart by UserState in the event handler.
            Me.salesOrderInvoiceListAsync(sessionId, filters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and then reused by
            ' every later call on the same proxy instance.
            If (Me.salesOrderInvoiceListOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceListOperationCompleted = AddressOf Me.OnsalesOrderInvoiceListOperationCompleted
            End If
            ' Returns at once. The callback runs later with an InvokeCompletedEventArgs, posted to
            ' the synchronization context captured when the call began (for example, the UI thread
            ' of a forms application).
            Me.InvokeAsync("salesOrderInvoiceList", New Object() {sessionId, filters}, Me.salesOrderInvoiceListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the boxed completion data from InvokeAsync and turns it into the public
        ''' salesOrderInvoiceListCompleted event.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceListOperationCompleted(ByVal arg As Object)
            ' salesOrderInvoiceListCompletedEvent is the hidden delegate field that Visual Basic
            ' creates for the event. With no handler attached, the reply, including any error, is
            ' dropped without notice.
            If (Not (Me.salesOrderInvoiceListCompletedEvent) Is Nothing) Then
                ' The cast holds for callbacks started by this proxy, because InvokeAsync passes
                ' an InvokeCompletedEventArgs as the callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
                ' cancelled call still raises the event, so a handler must check Error and
                ' Cancelled before it reads the result.
                RaiseEvent salesOrderInvoiceListCompleted(Me, New salesOrderInvoiceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> salesOrderInvoiceEntity
            ' Fetches one invoice by its increment id, sent as a string element alongside the
            ' session id.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceInfo", New Object() {sessionId, invoiceIncrementId})
            ' Unlike the list call, the result element here maps to a single
            ' salesOrderInvoiceEntity, so results(0) is cast to the entity and not to an array.
            Return CType(results(0),salesOrderInvoiceEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceInfoAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String)
            ' Same forwarding as the list overload: the user state becomes Nothing.
            Me.salesOrderInvoiceInfoAsync(sessionId, invoiceIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceInfoAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal userState As Object)
            ' Lazy set-up of the info callback. It is only ever assigned this one handler, so the
            ' check just avoids allocating a new delegate on every call.
            If (Me.salesOrderInvoiceInfoOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceInfoOperationCompleted = AddressOf Me.OnsalesOrderInvoiceInfoOperationCompleted
            End If
            ' The argument array matches the synchronous call, so both paths send an identical
            ' request body.
            Me.InvokeAsync("salesOrderInvoiceInfo", New Object() {sessionId, invoiceIncrementId}, Me.salesOrderInvoiceInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the info call. It has the same shape as the list handler but
        ''' builds salesOrderInvoiceInfoCompletedEventArgs.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceInfoOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody listens on salesOrderInvoiceInfoCompleted.
            If (Not (Me.salesOrderInvoiceInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments receive the raw Results array. Index 0 there is the
                ' entity, as in the synchronous path.
                RaiseEvent salesOrderInvoiceInfoCompleted(Me, New salesOrderInvoiceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal itemsQty() As orderItemIdQty, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal email As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeComment As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends six values, including the itemsQty array, which is written as
            ' complexObjectArray items. comment, email and includeComment are all strings, so
            ' swapping them in this array would still compile but would send the wrong fields.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceCreate", New Object() {sessionId, invoiceIncrementId, itemsQty, comment, email, includeComment})
            ' The server's reply to creating an invoice is read as a plain string from the result
            ' element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCreateAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal itemsQty() As orderItemIdQty, ByVal comment As String, ByVal email As String, ByVal includeComment As String)
            ' Supplies Nothing as the trailing user state and keeps the other six arguments in
            ' place.
            Me.salesOrderInvoiceCreateAsync(sessionId, invoiceIncrementId, itemsQty, comment, email, includeComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCreateAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal itemsQty() As orderItemIdQty, ByVal comment As String, ByVal email As String, ByVal includeComment As String, ByVal userState As Object)
            ' Creates the creation callback on first use. Later asynchronous calls reuse the same
            ' delegate.
            If (Me.salesOrderInvoiceCreateOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceCreateOperationCompleted = AddressOf Me.OnsalesOrderInvoiceCreateOperationCompleted
            End If
            Me.InvokeAsync("salesOrderInvoiceCreate", New Object() {sessionId, invoiceIncrementId, itemsQty, comment, email, includeComment}, Me.salesOrderInvoiceCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the generic completion data onto salesOrderInvoiceCreateCompletedEventArgs.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceCreateOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.salesOrderInvoiceCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is forwarded rather than thrown, so a server fault during asynchronous
                ' creation appears only through the event arguments.
                RaiseEvent salesOrderInvoiceCreateCompleted(Me, New salesOrderInvoiceCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceAddCommentRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceAddCommentResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceAddComment(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal email As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeComment As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Has the same shape as invoice creation without the item quantities. All five values
            ' are strings, so a positional mistake here is not caught by the compiler.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceAddComment", New Object() {sessionId, invoiceIncrementId, comment, email, includeComment})
            ' The add-comment reply is read as a string, like the creation reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceAddCommentAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeComment As String)
            ' Forwards with no user state.
            Me.salesOrderInvoiceAddCommentAsync(sessionId, invoiceIncrementId, comment, email, includeComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceAddCommentAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal comment As String, ByVal email As String, ByVal includeComment As String, ByVal userState As Object)
            ' Builds the add-comment callback once per proxy instance.
            If (Me.salesOrderInvoiceAddCommentOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceAddCommentOperationCompleted = AddressOf Me.OnsalesOrderInvoiceAddCommentOperationCompleted
            End If
            ' Passes the same five values as the blocking call, in the same order.
            Me.InvokeAsync("salesOrderInvoiceAddComment", New Object() {sessionId, invoiceIncrementId, comment, email, includeComment}, Me.salesOrderInvoiceAddCommentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for adding an invoice comment.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceAddCommentOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result and any error are discarded.
            If (Not (Me.salesOrderInvoiceAddCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back as it was given, so a caller can use it to match this
                ' completion to its request.
                RaiseEvent salesOrderInvoiceAddCommentCompleted(Me, New salesOrderInvoiceAddCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceCaptureRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceCaptureResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceCapture(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Takes only the session and invoice increment id. The three invoice state calls below
            ' share this two-argument request shape.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceCapture", New Object() {sessionId, invoiceIncrementId})
            ' The capture reply is read as a string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCaptureAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String)
            ' Forwards with a Nothing user state.
            Me.salesOrderInvoiceCaptureAsync(sessionId, invoiceIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCaptureAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal userState As Object)
            ' Lazy creation of the capture callback.
            If (Me.salesOrderInvoiceCaptureOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceCaptureOperationCompleted = AddressOf Me.OnsalesOrderInvoiceCaptureOperationCompleted
            End If
            ' Starts the capture call without blocking. The outcome arrives through
            ' salesOrderInvoiceCaptureCompleted.
            Me.InvokeAsync("salesOrderInvoiceCapture", New Object() {sessionId, invoiceIncrementId}, Me.salesOrderInvoiceCaptureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion data for the capture call into its typed event arguments.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceCaptureOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is present.
            If (Not (Me.salesOrderInvoiceCaptureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed on as well, so a handler can tell a cancelled capture from a
                ' failed one.
                RaiseEvent salesOrderInvoiceCaptureCompleted(Me, New salesOrderInvoiceCaptureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceVoidRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceVoidResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceVoid(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Void request: the session id and invoice increment id, in that order.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceVoid", New Object() {sessionId, invoiceIncrementId})
            ' The void reply is read as a string from the result element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceVoidAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String)
            ' Forwards to the overload that takes a user state, passing Nothing.
            Me.salesOrderInvoiceVoidAsync(sessionId, invoiceIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceVoidAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal userState As Object)
            ' The void callback is set once and then shared by all void calls on this instance.
            If (Me.salesOrderInvoiceVoidOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceVoidOperationCompleted = AddressOf Me.OnsalesOrderInvoiceVoidOperationCompleted
            End If
            ' Issues the void call asynchronously with the same two values as the blocking
            ' version.
            Me.InvokeAsync("salesOrderInvoiceVoid", New Object() {sessionId, invoiceIncrementId}, Me.salesOrderInvoiceVoidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the void call.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceVoidOperationCompleted(ByVal arg As Object)
            ' Without listeners, the completion is ignored.
            If (Not (Me.salesOrderInvoiceVoidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the generic result fields through to
                ' salesOrderInvoiceVoidCompletedEventArgs unchanged.
                RaiseEvent salesOrderInvoiceVoidCompleted(Me, New salesOrderInvoiceVoidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInvoiceCancelRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInvoiceCancelResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInvoiceCancel(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal invoiceIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Cancel request for one invoice. It uses the same two-argument layout as capture and
            ' void, so only the method name string tells the three apart on the wire.
            Dim results() As Object = Me.Invoke("salesOrderInvoiceCancel", New Object() {sessionId, invoiceIncrementId})
            ' The cancel reply is read as a string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCancelAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String)
            ' Forwards with no user state.
            Me.salesOrderInvoiceCancelAsync(sessionId, invoiceIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInvoiceCancelAsync(ByVal sessionId As String, ByVal invoiceIncrementId As String, ByVal userState As Object)
            ' Lazy creation of the cancel callback.
            If (Me.salesOrderInvoiceCancelOperationCompleted Is Nothing) Then
                Me.salesOrderInvoiceCancelOperationCompleted = AddressOf Me.OnsalesOrderInvoiceCancelOperationCompleted
            End If
            ' Sends the cancel request asynchronously.
            Me.InvokeAsync("salesOrderInvoiceCancel", New Object() {sessionId, invoiceIncrementId}, Me.salesOrderInvoiceCancelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for cancelling an invoice.
        ''' </summary>
        Private Sub OnsalesOrderInvoiceCancelOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached.
            If (Not (Me.salesOrderInvoiceCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel inside the event arguments rather than being thrown.
                RaiseEvent salesOrderInvoiceCancelCompleted(Me, New salesOrderInvoiceCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCreditmemoListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCreditmemoListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCreditmemoList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> salesOrderCreditmemoEntity()
            ' Credit-memo listing uses the same filters type as the invoice listing, sent as one
            ' unqualified filters element.
            Dim results() As Object = Me.Invoke("salesOrderCreditmemoList", New Object() {sessionId, filters})
            ' The result is read as complexObjectArray items into a salesOrderCreditmemoEntity
            ' array. The element names are shared with the invoice list, but the item type
            ' differs.
            Return CType(results(0),salesOrderCreditmemoEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoListAsync(ByVal sessionId As String, ByVal filters As filters)
            ' Forwards with no user state.
            Me.salesOrderCreditmemoListAsync(sessionId, filters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal userState As Object)
            ' The credit-memo list callback is created once per proxy.
            If (Me.salesOrderCreditmemoListOperationCompleted Is Nothing) Then
                Me.salesOrderCreditmemoListOperationCompleted = AddressOf Me.OnsalesOrderCreditmemoListOperationCompleted
            End If
            ' Starts the list request without blocking the caller.
            Me.InvokeAsync("salesOrderCreditmemoList", New Object() {sessionId, filters}, Me.salesOrderCreditmemoListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the credit-memo list.
        ''' </summary>
        Private Sub OnsalesOrderCreditmemoListOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler listens.
            If (Not (Me.salesOrderCreditmemoListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so index 0 holds the entity array built by the
                ' serializer.
                RaiseEvent salesOrderCreditmemoListCompleted(Me, New salesOrderCreditmemoListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCreditmemoInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCreditmemoInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCreditmemoInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal creditmemoIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> salesOrderCreditmemoEntity
            ' Looks up one credit memo by its creditmemoIncrementId.
            Dim results() As Object = Me.Invoke("salesOrderCreditmemoInfo", New Object() {sessionId, creditmemoIncrementId})
            ' A single entity is returned here, not an array, mirroring the invoice info call.
            Return CType(results(0),salesOrderCreditmemoEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoInfoAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String)
            ' Forwards with Nothing as the user state.
            Me.salesOrderCreditmemoInfoAsync(sessionId, creditmemoIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoInfoAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String, ByVal userState As Object)
            ' Lazy creation of the credit-memo info callback.
            If (Me.salesOrderCreditmemoInfoOperationCompleted Is Nothing) Then
                Me.salesOrderCreditmemoInfoOperationCompleted = AddressOf Me.OnsalesOrderCreditmemoInfoOperationCompleted
            End If
            ' Uses the same two values as the blocking info call.
            Me.InvokeAsync("salesOrderCreditmemoInfo", New Object() {sessionId, creditmemoIncrementId}, Me.salesOrderCreditmemoInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for credit-memo info.
        ''' </summary>
        Private Sub OnsalesOrderCreditmemoInfoOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no error report.
            If (Not (Me.salesOrderCreditmemoInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion fields in salesOrderCreditmemoInfoCompletedEventArgs.
                RaiseEvent salesOrderCreditmemoInfoCompleted(Me, New salesOrderCreditmemoInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCreditmemoCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCreditmemoCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCreditmemoCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal creditmemoData As salesOrderCreditmemoData, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal notifyCustomer As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal notifyCustomerSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeComment As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal includeCommentSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal refundToStoreCreditAmount As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Builds an array of nine values, but the two Boolean Specified flags carry XmlIgnore
            ' and are not sent as elements. Under the XmlSerializer Specified convention, each
            ' flag decides whether the Integer before it is written at all. For example,
            ' notifyCustomer = 1 with notifyCustomerSpecified = False omits the notifyCustomer
            ' element, so the server receives no value instead of 1. Keep each flag right after
            ' its value in this array.
            Dim results() As Object = Me.Invoke("salesOrderCreditmemoCreate", New Object() {sessionId, orderIncrementId, creditmemoData, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified, refundToStoreCreditAmount})
            ' The credit-memo creation reply is read as a string from the result element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoCreateAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal creditmemoData As salesOrderCreditmemoData, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal notifyCustomerSpecified As Boolean, ByVal includeComment As Integer, ByVal includeCommentSpecified As Boolean, ByVal refundToStoreCreditAmount As String)
            ' Forwards all nine values unchanged and adds Nothing as the user state.
            Me.salesOrderCreditmemoCreateAsync(sessionId, orderIncrementId, creditmemoData, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified, refundToStoreCreditAmount, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoCreateAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal creditmemoData As salesOrderCreditmemoData, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal notifyCustomerSpecified As Boolean, ByVal includeComment As Integer, ByVal includeCommentSpecified As Boolean, ByVal refundToStoreCreditAmount As String, ByVal userState As Object)
            ' The credit-memo creation callback is created on first use.
            If (Me.salesOrderCreditmemoCreateOperationCompleted Is Nothing) Then
                Me.salesOrderCreditmemoCreateOperationCompleted = AddressOf Me.OnsalesOrderCreditmemoCreateOperationCompleted
            End If
            Me.InvokeAsync("salesOrderCreditmemoCreate", New Object() {sessionId, orderIncrementId, creditmemoData, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified, refundToStoreCreditAmount}, Me.salesOrderCreditmemoCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for credit-memo creation.
        ''' </summary>
        Private Sub OnsalesOrderCreditmemoCreateOperationCompleted(ByVal arg As Object)
            ' Without a handler, the outcome of the creation is not reported anywhere.
            If (Not (Me.salesOrderCreditmemoCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures arrive in the Error field of the event arguments, not as exceptions at
                ' the call site.
                RaiseEvent salesOrderCreditmemoCreateCompleted(Me, New salesOrderCreditmemoCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCreditmemoAddCommentRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCreditmemoAddCommentResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCreditmemoAddComment(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal creditmemoIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal notifyCustomer As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal notifyCustomerSpecified As Boolean, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal includeComment As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal includeCommentSpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Uses the same Specified pairing as credit-memo creation: notifyCustomer and
            ' includeComment are written only when the Boolean that follows each one is True.
            Dim results() As Object = Me.Invoke("salesOrderCreditmemoAddComment", New Object() {sessionId, creditmemoIncrementId, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified})
            ' Unlike the other add-comment call, this result element is read as an Integer.
            ' Callers of the two comment methods therefore receive different types.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoAddCommentAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal notifyCustomerSpecified As Boolean, ByVal includeComment As Integer, ByVal includeCommentSpecified As Boolean)
            ' Forwards with a trailing user state of Nothing. The Specified flags keep their
            ' places right after the values they control.
            Me.salesOrderCreditmemoAddCommentAsync(sessionId, creditmemoIncrementId, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified, Nothing)
        End Sub
        
    End Class
    
End Namespace
