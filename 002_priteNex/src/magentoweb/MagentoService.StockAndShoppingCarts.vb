' Wraps remote SOAP operations for credit memos, inventory stock items and shopping carts as
' members of the MagentoService client proxy. Each operation has up to three parts. A blocking
' function calls Invoke with the operation name and an argument array, then casts the first
' result. A short Async sub forwards with a Nothing user state. A long Async sub stores a
' completion callback in a per-operation field and calls InvokeAsync. When the call ends, the base
' class runs that callback, which unpacks InvokeCompletedEventArgs and raises the operation's
' Completed event if a handler is attached. The name string and the argument order must match the
' declared method, because the base class finds serialization details by that name.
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
        Public Overloads Sub salesOrderCreditmemoAddCommentAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String, ByVal comment As String, ByVal notifyCustomer As Integer, ByVal notifyCustomerSpecified As Boolean, ByVal includeComment As Integer, ByVal includeCommentSpecified As Boolean, ByVal userState As Object)
            ' The callback field is Nothing until the first asynchronous call of this operation.
            ' After that, every later call on this instance reuses the same delegate instead of
            ' building a new one.
            If (Me.salesOrderCreditmemoAddCommentOperationCompleted Is Nothing) Then
                Me.salesOrderCreditmemoAddCommentOperationCompleted = AddressOf Me.OnsalesOrderCreditmemoAddCommentOperationCompleted
            End If
            ' The seven values go out in declared parameter order, and the base class serializes
            ' them using the method it finds under this exact name. Reordering the array or
            ' misspelling the string therefore breaks the request. Each ...Specified flag travels
            ' next to its integer. Under the XmlSerializer naming convention, a False flag leaves
            ' that integer element out of the message. The sub returns at once, and userState
            ' comes back untouched in the completed event.
            Me.InvokeAsync("salesOrderCreditmemoAddComment", New Object() {sessionId, creditmemoIncrementId, comment, notifyCustomer, notifyCustomerSpecified, includeComment, includeCommentSpecified}, Me.salesOrderCreditmemoAddCommentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once the asynchronous call has finished. InvokeAsync posts it through the
        ''' synchronization context captured when the call began, so in a UI application the event
        ''' is raised on the thread that started the call.
        ''' </summary>
        Private Sub OnsalesOrderCreditmemoAddCommentOperationCompleted(ByVal arg As Object)
            ' Not binds looser than Is, so this reads as Not (field Is Nothing). The event's
            ' hidden backing field stays Nothing until a handler is added, so no event-args object
            ' is built when nobody is listening.
            If (Not (Me.salesOrderCreditmemoAddCommentCompletedEvent) Is Nothing) Then
                ' The base class hands over its completion state as Object. Casting it back
                ' exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed through unchanged. A handler should look at Error and
                ' Cancelled before using the result, since a failed or cancelled call has no reply
                ' to read.
                RaiseEvent salesOrderCreditmemoAddCommentCompleted(Me, New salesOrderCreditmemoAddCommentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderCreditmemoCancelRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderCreditmemoCancelResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderCreditmemoCancel(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal creditmemoIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Invoke blocks until the reply arrives or the request fails. It serializes both
            ' arguments as unqualified elements inside the wrapped request element, and it returns
            ' the response values with the return value first. A SOAP fault from the service
            ' surfaces here as a thrown SoapException.
            Dim results() As Object = Me.Invoke("salesOrderCreditmemoCancel", New Object() {sessionId, creditmemoIncrementId})
            ' With no out parameters the results array holds a single item. If the result element
            ' were absent it would be Nothing, and CType to String simply yields Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoCancelAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String)
            ' The completed event will report a UserState of Nothing. A caller running several
            ' cancels at once therefore cannot tell their completions apart by state.
            Me.salesOrderCreditmemoCancelAsync(sessionId, creditmemoIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderCreditmemoCancelAsync(ByVal sessionId As String, ByVal creditmemoIncrementId As String, ByVal userState As Object)
            ' Same one-time setup as the other operations, but in this operation's own field, so
            ' each operation keeps its own callback.
            If (Me.salesOrderCreditmemoCancelOperationCompleted Is Nothing) Then
                Me.salesOrderCreditmemoCancelOperationCompleted = AddressOf Me.OnsalesOrderCreditmemoCancelOperationCompleted
            End If
            ' Only the session ID and credit memo increment ID are sent, in that order. The sub
            ' returns before the service answers.
            Me.InvokeAsync("salesOrderCreditmemoCancel", New Object() {sessionId, creditmemoIncrementId}, Me.salesOrderCreditmemoCancelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class's completion data into
        ''' salesOrderCreditmemoCancelCompletedEventArgs and raises the matching event. The string
        ''' result or the failure reaches handlers through it.
        ''' </summary>
        Private Sub OnsalesOrderCreditmemoCancelOperationCompleted(ByVal arg As Object)
            If (Not (Me.salesOrderCreditmemoCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent salesOrderCreditmemoCancelCompleted(Me, New salesOrderCreditmemoCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogInventoryStockItemListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogInventoryStockItemListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogInventoryStockItemList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productIds() As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogInventoryStockItemEntity()
            ' productIds is sent as one element whose items are each wrapped in
            ' complexObjectArray. With IsNullable False, a Nothing entry is skipped rather than
            ' sent as nil. For example, {"12", Nothing, "14"} reaches the service as two IDs.
            Dim results() As Object = Me.Invoke("catalogInventoryStockItemList", New Object() {sessionId, productIds})
            ' The result array is read back from the same complexObjectArray wrapping. Callers
            ' should allow for Nothing as well as zero items before indexing it.
            Return CType(results(0),catalogInventoryStockItemEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemListAsync(ByVal sessionId As String, ByVal productIds() As String)
            ' Forwards with a Nothing user state, so completions of concurrent stock list calls
            ' cannot be matched to their requests by state.
            Me.catalogInventoryStockItemListAsync(sessionId, productIds, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemListAsync(ByVal sessionId As String, ByVal productIds() As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous stock list call and kept for the
            ' life of this instance.
            If (Me.catalogInventoryStockItemListOperationCompleted Is Nothing) Then
                Me.catalogInventoryStockItemListOperationCompleted = AddressOf Me.OncatalogInventoryStockItemListOperationCompleted
            End If
            ' The array reference goes into the argument array without being copied here. Changing
            ' productIds before the request is serialized can therefore change what gets sent.
            Me.InvokeAsync("catalogInventoryStockItemList", New Object() {sessionId, productIds}, Me.catalogInventoryStockItemListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogInventoryStockItemListCompleted with the entity array or the error, but
        ''' only when a handler is subscribed.
        ''' </summary>
        Private Sub OncatalogInventoryStockItemListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogInventoryStockItemListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogInventoryStockItemListCompleted(Me, New catalogInventoryStockItemListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogInventoryStockItemUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogInventoryStockItemUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogInventoryStockItemUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogInventoryStockItemUpdateEntity) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Sends the session ID, one product ID and a single update entity, in that order. Only
            ' the Integer result is read from the reply.
            Dim results() As Object = Me.Invoke("catalogInventoryStockItemUpdate", New Object() {sessionId, productId, data})
            ' CType unboxes the Integer. If results(0) were Nothing, VB converts it to 0, which a
            ' caller cannot tell apart from a real zero reply.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogInventoryStockItemUpdateEntity)
            ' Convenience overload that passes Nothing as userState to the full asynchronous
            ' overload below.
            Me.catalogInventoryStockItemUpdateAsync(sessionId, productId, data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogInventoryStockItemUpdateEntity, ByVal userState As Object)
            ' Lazily binds OncatalogInventoryStockItemUpdateOperationCompleted into this
            ' operation's callback field so InvokeAsync has a delegate to call back.
            If (Me.catalogInventoryStockItemUpdateOperationCompleted Is Nothing) Then
                Me.catalogInventoryStockItemUpdateOperationCompleted = AddressOf Me.OncatalogInventoryStockItemUpdateOperationCompleted
            End If
            ' The argument array must follow the same order as the synchronous call: session,
            ' product ID, then data.
            Me.InvokeAsync("catalogInventoryStockItemUpdate", New Object() {sessionId, productId, data}, Me.catalogInventoryStockItemUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unpacks the completion data for the single-item stock update and raises its Completed
        ''' event when someone is listening.
        ''' </summary>
        Private Sub OncatalogInventoryStockItemUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogInventoryStockItemUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogInventoryStockItemUpdateCompleted(Me, New catalogInventoryStockItemUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogInventoryStockItemMultiUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogInventoryStockItemMultiUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogInventoryStockItemMultiUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productIds() As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productData() As catalogInventoryStockItemUpdateEntity) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' productIds and productData are two parallel arrays, and nothing here compares their
            ' lengths, so matching an ID to its entity depends on callers keeping equal indexes.
            ' Because Nothing items are dropped, IDs {"5","6","7"} with data {a, Nothing, c} send
            ' three IDs but only two entities. That shifts c to the second position.
            Dim results() As Object = Me.Invoke("catalogInventoryStockItemMultiUpdate", New Object() {sessionId, productIds, productData})
            ' A missing result would convert from Nothing to False, which reads the same as a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemMultiUpdateAsync(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As catalogInventoryStockItemUpdateEntity)
            ' Passes Nothing as the user state and otherwise forwards both arrays unchanged.
            Me.catalogInventoryStockItemMultiUpdateAsync(sessionId, productIds, productData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogInventoryStockItemMultiUpdateAsync(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As catalogInventoryStockItemUpdateEntity, ByVal userState As Object)
            ' One delegate per instance serves every outstanding multi-update call. Completions
            ' are told apart only by userState.
            If (Me.catalogInventoryStockItemMultiUpdateOperationCompleted Is Nothing) Then
                Me.catalogInventoryStockItemMultiUpdateOperationCompleted = AddressOf Me.OncatalogInventoryStockItemMultiUpdateOperationCompleted
            End If
            ' The three values keep the declared order. Swapping the two arrays would send IDs
            ' where entities are expected and fail serialization.
            Me.InvokeAsync("catalogInventoryStockItemMultiUpdate", New Object() {sessionId, productIds, productData}, Me.catalogInventoryStockItemMultiUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogInventoryStockItemMultiUpdateCompleted once the batch call ends, carrying
        ''' the Boolean result or the error.
        ''' </summary>
        Private Sub OncatalogInventoryStockItemMultiUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogInventoryStockItemMultiUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogInventoryStockItemMultiUpdateCompleted(Me, New catalogInventoryStockItemMultiUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Sends only the session ID and store. When store is Nothing, XmlSerializer omits that
            ' element instead of sending an empty one.
            Dim results() As Object = Me.Invoke("shoppingCartCreate", New Object() {sessionId, store})
            ' The Integer reply is unboxed directly. A Nothing result would become 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCreateAsync(ByVal sessionId As String, ByVal store As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.shoppingCartCreateAsync(sessionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartCreateAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            ' Stores the completion delegate for shoppingCartCreate on first use so repeated calls
            ' share it.
            If (Me.shoppingCartCreateOperationCompleted Is Nothing) Then
                Me.shoppingCartCreateOperationCompleted = AddressOf Me.OnshoppingCartCreateOperationCompleted
            End If
            ' The session ID and store go out in declared order, and the new Integer arrives later
            ' through shoppingCartCreateCompleted.
            Me.InvokeAsync("shoppingCartCreate", New Object() {sessionId, store}, Me.shoppingCartCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps Results, Error, Cancelled and UserState into shoppingCartCreateCompletedEventArgs
        ''' and raises the event only if it has subscribers.
        ''' </summary>
        Private Sub OnshoppingCartCreateOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartCreateCompleted(Me, New shoppingCartCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> shoppingCartInfoEntity
            ' quoteId is a value type, so it is always serialized, even when it is 0. Only the
            ' store string can be left out, by passing Nothing.
            Dim results() As Object = Me.Invoke("shoppingCartInfo", New Object() {sessionId, quoteId, store})
            ' Returns a single shoppingCartInfoEntity rather than an array. An absent result
            ' element gives Nothing.
            Return CType(results(0),shoppingCartInfoEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartInfoAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Passes Nothing as userState to the four-argument overload.
            Me.shoppingCartInfoAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartInfoAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' First asynchronous info call creates the delegate; later ones reuse it from this
            ' field.
            If (Me.shoppingCartInfoOperationCompleted Is Nothing) Then
                Me.shoppingCartInfoOperationCompleted = AddressOf Me.OnshoppingCartInfoOperationCompleted
            End If
            ' Arguments follow the order session, quoteId, store, matching the synchronous
            ' shoppingCartInfo.
            Me.InvokeAsync("shoppingCartInfo", New Object() {sessionId, quoteId, store}, Me.shoppingCartInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises shoppingCartInfoCompleted with the cart entity or the error when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnshoppingCartInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartInfoCompleted(Me, New shoppingCartInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartOrderRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartOrderResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartOrder(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal agreements() As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' agreements is serialized with each item wrapped in complexObjectArray. Nothing items
            ' are skipped, and a Nothing array leaves the agreements element out entirely.
            Dim results() As Object = Me.Invoke("shoppingCartOrder", New Object() {sessionId, quoteId, store, agreements})
            ' The String result is cast directly, and an absent element yields Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartOrderAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal agreements() As String)
            ' Forwards all four values and a Nothing user state.
            Me.shoppingCartOrderAsync(sessionId, quoteId, store, agreements, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartOrderAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal agreements() As String, ByVal userState As Object)
            ' Binds the order completion callback once and keeps it in this operation's field.
            If (Me.shoppingCartOrderOperationCompleted Is Nothing) Then
                Me.shoppingCartOrderOperationCompleted = AddressOf Me.OnshoppingCartOrderOperationCompleted
            End If
            ' Unlike the other cart calls, four values are sent here, with agreements last to
            ' match the declared parameters.
            Me.InvokeAsync("shoppingCartOrder", New Object() {sessionId, quoteId, store, agreements}, Me.shoppingCartOrderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unpacks the completion of an order call and raises shoppingCartOrderCompleted, but only
        ''' when a handler exists.
        ''' </summary>
        Private Sub OnshoppingCartOrderOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartOrderCompleted(Me, New shoppingCartOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartTotalsRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartTotalsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartTotals(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> shoppingCartTotalsEntity()
            ' Same three arguments as shoppingCartInfo, but the reply is an array of totals
            ' entities unwrapped from complexObjectArray items.
            Dim results() As Object = Me.Invoke("shoppingCartTotals", New Object() {sessionId, quoteId, store})
            ' Callers should handle a Nothing array as well as an empty one before looping over
            ' the totals.
            Return CType(results(0),shoppingCartTotalsEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartTotalsAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Forwards with userState set to Nothing.
            Me.shoppingCartTotalsAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartTotalsAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' Creates the totals callback delegate only once per proxy instance.
            If (Me.shoppingCartTotalsOperationCompleted Is Nothing) Then
                Me.shoppingCartTotalsOperationCompleted = AddressOf Me.OnshoppingCartTotalsOperationCompleted
            End If
            ' Argument order is session, quoteId, store. The call returns before the totals
            ' arrive.
            Me.InvokeAsync("shoppingCartTotals", New Object() {sessionId, quoteId, store}, Me.shoppingCartTotalsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises shoppingCartTotalsCompleted with the totals array or the failure, if subscribed.
        ''' </summary>
        Private Sub OnshoppingCartTotalsOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartTotalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartTotalsCompleted(Me, New shoppingCartTotalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartLicenseRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartLicenseResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartLicense(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> shoppingCartLicenseEntity()
            ' Sends the same session, quoteId and store triple and reads back an array of license
            ' entities from complexObjectArray items.
            Dim results() As Object = Me.Invoke("shoppingCartLicense", New Object() {sessionId, quoteId, store})
            ' The cast expects shoppingCartLicenseEntity(). An absent result element gives Nothing
            ' rather than an empty array.
            Return CType(results(0),shoppingCartLicenseEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartLicenseAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String)
            ' Passes Nothing as userState to the full license overload.
            Me.shoppingCartLicenseAsync(sessionId, quoteId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartLicenseAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal store As String, ByVal userState As Object)
            ' Lazily assigns the license completion handler to its own field, separate from the
            ' other cart operations.
            If (Me.shoppingCartLicenseOperationCompleted Is Nothing) Then
                Me.shoppingCartLicenseOperationCompleted = AddressOf Me.OnshoppingCartLicenseOperationCompleted
            End If
            ' Values go in declared order; completion is reported through
            ' shoppingCartLicenseCompleted.
            Me.InvokeAsync("shoppingCartLicense", New Object() {sessionId, quoteId, store}, Me.shoppingCartLicenseOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class completion data into shoppingCartLicenseCompletedEventArgs and
        ''' raises the event when someone listens.
        ''' </summary>
        Private Sub OnshoppingCartLicenseOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartLicenseCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartLicenseCompleted(Me, New shoppingCartLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartProductAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartProductAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartProductAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productsData() As shoppingCartProductEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Here store comes after productsData, both in the parameter list and in the argument
            ' array. It does not follow quoteId as in the other cart calls, so copying another
            ' call's array order would misplace values. Nothing entries in productsData are
            ' dropped before sending.
            Dim results() As Object = Me.Invoke("shoppingCartProductAdd", New Object() {sessionId, quoteId, productsData, store})
            ' The Boolean reply is unboxed directly. A Nothing result would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductAddAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String)
            ' Forwards the four values with a Nothing user state.
            Me.shoppingCartProductAddAsync(sessionId, quoteId, productsData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductAddAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String, ByVal userState As Object)
            ' First asynchronous product add creates the callback delegate, and later calls reuse
            ' it.
            If (Me.shoppingCartProductAddOperationCompleted Is Nothing) Then
                Me.shoppingCartProductAddOperationCompleted = AddressOf Me.OnshoppingCartProductAddOperationCompleted
            End If
            ' Keeps store in fourth position to match the declared parameters of
            ' shoppingCartProductAdd.
            Me.InvokeAsync("shoppingCartProductAdd", New Object() {sessionId, quoteId, productsData, store}, Me.shoppingCartProductAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises shoppingCartProductAddCompleted with the Boolean result or the error, only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnshoppingCartProductAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.shoppingCartProductAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shoppingCartProductAddCompleted(Me, New shoppingCartProductAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="shoppingCartProductUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="shoppingCartProductUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shoppingCartProductUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As Integer, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productsData() As shoppingCartProductEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Takes the same arguments in the same order as shoppingCartProductAdd, with store
            ' last. Nothing items in productsData are skipped during serialization.
            Dim results() As Object = Me.Invoke("shoppingCartProductUpdate", New Object() {sessionId, quoteId, productsData, store})
            ' As with the add call, a missing result converts to False under CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductUpdateAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String)
            ' Forwards to the five-argument overload with userState set to Nothing.
            Me.shoppingCartProductUpdateAsync(sessionId, quoteId, productsData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub shoppingCartProductUpdateAsync(ByVal sessionId As String, ByVal quoteId As Integer, ByVal productsData() As shoppingCartProductEntity, ByVal store As String, ByVal userState As Object)
            ' Stores the product update completion delegate in its own field on first use.
            If (Me.shoppingCartProductUpdateOperationCompleted Is Nothing) Then
                Me.shoppingCartProductUpdateOperationCompleted = AddressOf Me.OnshoppingCartProductUpdateOperationCompleted
            End If
            ' Sends session, quoteId, productsData and store in declared order. The outcome
            ' arrives later through the callback stored just above.
            Me.InvokeAsync("shoppingCartProductUpdate", New Object() {sessionId, quoteId, productsData, store}, Me.shoppingCartProductUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
