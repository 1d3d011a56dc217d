' Wraps SOAP operations in the urn:Magento namespace for product tags, gift messages on quotes and
' downloadable product links, as methods on a SoapHttpClientProtocol proxy. Each operation has a
' blocking function that calls Invoke and casts the first returned value. It also has two async
' overloads that start the call through InvokeAsync and report back through a Completed event. The
' async path for each operation shares one callback delegate per instance, created on first use
' and kept in a field. That callback unwraps InvokeCompletedEventArgs and raises the event only
' when a handler is attached. The string given to Invoke or InvokeAsync must equal the name of the
' .NET method that carries the SoapDocumentMethod attribute, and each argument array must follow
' that method's parameter order.
Option Strict On
Option Explicit On


Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the coupon-removal async call. The base class hands it an
        ''' InvokeCompletedEventArgs boxed as Object, which is why the parameter is untyped and cast
        ''' inside.
        ''' </summary>
        Private Sub OnshoppingCartCouponRemoveOperationCompleted(ByVal arg As Object)
            ' The event backing field is Nothing when no handler is subscribed. In that case
            ' nothing is raised, and the outcome of the call, including any error it carried, goes
            ' nowhere.
            If (Not (Me.shoppingCartCouponRemoveCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is anything other than
                ' InvokeCompletedEventArgs, which is the type the base class passes to callbacks
                ' registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed or
                ' cancelled call therefore still raises the event, with Error or Cancelled set,
                ' and the handler must check them before reading a result.
                RaiseEvent shoppingCartCouponRemoveCompleted(Me, New shoppingCartCouponRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call for the tag list of one product in one store view. The attribute sends an
        ''' empty SOAPAction and wraps the parameters in a catalogProductTagListRequestParam element
        ''' in urn:Magento. The reply is read from catalogProductTagListResponseParam, and
        ''' Unqualified form means the child elements carry no namespace. The return comes from a
        ''' result element whose complexObjectArray children each become a
        ''' catalogProductTagListEntity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTagListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTagListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTagList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductTagListEntity()
            ' Invoke finds this method's SOAP metadata by the name in the string, so renaming the
            ' method means changing the string too. The array must keep the signature order
            ' sessionId, productId, store. SOAP faults and transport errors surface as exceptions
            ' thrown from this line.
            Dim results() As Object = Me.Invoke("catalogProductTagList", New Object() {sessionId, productId, store})
            ' results(0) is the only return value. If the reply has no result element, the cast
            ' yields Nothing rather than an empty array, so callers should check before iterating.
            Return CType(results(0),catalogProductTagListEntity())
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState. Calls started this way cannot be told
        ''' apart in the completion event, and CancelAsync can reach them only when given Nothing.
        ''' </summary>
        Public Overloads Sub catalogProductTagListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String)
            Me.catalogProductTagListAsync(sessionId, productId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the tag-list request without blocking; the outcome arrives through the
        ''' catalogProductTagListCompleted event rather than a return value. userState is stored
        ''' with the pending call, comes back in the event args, and is what CancelAsync matches
        ''' against.
        ''' </summary>
        Public Overloads Sub catalogProductTagListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal userState As Object)
            ' The delegate is built on the first async call and kept in the field, so every later
            ' call on this instance reuses the same callback instead of allocating a new one.
            If (Me.catalogProductTagListOperationCompleted Is Nothing) Then
                Me.catalogProductTagListOperationCompleted = AddressOf Me.OncatalogProductTagListOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply arrives it calls the delegate through
            ' the synchronization context captured when the call started, so handlers subscribed
            ' from a UI thread run on that thread.
            Me.InvokeAsync("catalogProductTagList", New Object() {sessionId, productId, store}, Me.catalogProductTagListOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductTagListOperationCompleted(ByVal arg As Object)
            ' Raises catalogProductTagListCompleted only if it has subscribers. The typed args
            ' built below wrap the Results array, so the entity array is read from them rather
            ' than from this method.
            If (Not (Me.catalogProductTagListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductTagListCompleted(Me, New catalogProductTagListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one tag by tagId within a store view. Unlike the list call, the return is a
        ''' single result element mapped straight to catalogProductTagInfoEntity, with no
        ''' complexObjectArray wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTagInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTagInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTagInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal tagId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductTagInfoEntity
            ' The argument order is sessionId, tagId, store, matching the signature; the async
            ' overload at the next method builds the same array.
            Dim results() As Object = Me.Invoke("catalogProductTagInfo", New Object() {sessionId, tagId, store})
            ' Casts results(0) to the entity type. A missing result element gives Nothing, and a
            ' value of another type throws InvalidCastException.
            Return CType(results(0),catalogProductTagInfoEntity)
        End Function
        
        Public Overloads Sub catalogProductTagInfoAsync(ByVal sessionId As String, ByVal tagId As String, ByVal store As String)
            Me.catalogProductTagInfoAsync(sessionId, tagId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of catalogProductTagInfo. It puts the arguments in the same order as the
        ''' blocking call and creates its callback field lazily, as the other operations do.
        ''' </summary>
        Public Overloads Sub catalogProductTagInfoAsync(ByVal sessionId As String, ByVal tagId As String, ByVal store As String, ByVal userState As Object)
            If (Me.catalogProductTagInfoOperationCompleted Is Nothing) Then
                Me.catalogProductTagInfoOperationCompleted = AddressOf Me.OncatalogProductTagInfoOperationCompleted
            End If
            Me.InvokeAsync("catalogProductTagInfo", New Object() {sessionId, tagId, store}, Me.catalogProductTagInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductTagInfoOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless catalogProductTagInfoCompleted has a handler. The typed
            ' args carry the deserialized entity along with any error.
            If (Not (Me.catalogProductTagInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductTagInfoCompleted(Me, New catalogProductTagInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds tags using a single catalogProductTagAddEntity request object, so only two
        ''' parameters go on the wire. The reply is an array of associativeEntity items read from
        ''' result/complexObjectArray.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTagAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTagAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTagAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductTagAddEntity) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> associativeEntity()
            ' data is serialized by XmlSerializer into its own child element. Because the element
            ' is not marked nullable, a Nothing value leaves the element out of the request rather
            ' than sending it empty.
            Dim results() As Object = Me.Invoke("catalogProductTagAdd", New Object() {sessionId, data})
            ' The cast gives an associativeEntity array, or Nothing when the response has no
            ' result element.
            Return CType(results(0),associativeEntity())
        End Function
        
        Public Overloads Sub catalogProductTagAddAsync(ByVal sessionId As String, ByVal data As catalogProductTagAddEntity)
            Me.catalogProductTagAddAsync(sessionId, data, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState belongs to this call only. The same object comes back as UserState in the
        ''' catalogProductTagAddCompleted args, which lets one handler match replies to the requests
        ''' that caused them.
        ''' </summary>
        Public Overloads Sub catalogProductTagAddAsync(ByVal sessionId As String, ByVal data As catalogProductTagAddEntity, ByVal userState As Object)
            If (Me.catalogProductTagAddOperationCompleted Is Nothing) Then
                Me.catalogProductTagAddOperationCompleted = AddressOf Me.OncatalogProductTagAddOperationCompleted
            End If
            Me.InvokeAsync("catalogProductTagAdd", New Object() {sessionId, data}, Me.catalogProductTagAddOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductTagAddOperationCompleted(ByVal arg As Object)
            ' The check and cast follow the same pattern as the other completion callbacks.
            ' Reading the typed result is left to catalogProductTagAddCompletedEventArgs.
            If (Not (Me.catalogProductTagAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductTagAddCompleted(Me, New catalogProductTagAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates a tag's data for a store view. The service answers with a plain integer result
        ''' rather than an entity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTagUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTagUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTagUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal tagId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductTagUpdateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The order is sessionId, tagId, data, store. Note that data comes before store here,
            ' while the info call sends tagId directly followed by store.
            Dim results() As Object = Me.Invoke("catalogProductTagUpdate", New Object() {sessionId, tagId, data, store})
            ' Under Option Strict, CType from Object to Integer is a runtime conversion. A boxed
            ' Integer such as 1 comes back as 1, but if results(0) is Nothing the value becomes 0,
            ' so an absent result cannot be told apart from a reply of 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub catalogProductTagUpdateAsync(ByVal sessionId As String, ByVal tagId As String, ByVal data As catalogProductTagUpdateEntity, ByVal store As String)
            Me.catalogProductTagUpdateAsync(sessionId, tagId, data, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload. The object array below must follow this signature exactly, or the
        ''' serializer will pair values with the wrong parameter elements.
        ''' </summary>
        Public Overloads Sub catalogProductTagUpdateAsync(ByVal sessionId As String, ByVal tagId As String, ByVal data As catalogProductTagUpdateEntity, ByVal store As String, ByVal userState As Object)
            If (Me.catalogProductTagUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductTagUpdateOperationCompleted = AddressOf Me.OncatalogProductTagUpdateOperationCompleted
            End If
            Me.InvokeAsync("catalogProductTagUpdate", New Object() {sessionId, tagId, data, store}, Me.catalogProductTagUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductTagUpdateOperationCompleted(ByVal arg As Object)
            ' Fires catalogProductTagUpdateCompleted when subscribed. The integer result is
            ' carried inside the Results array of the args.
            If (Not (Me.catalogProductTagUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductTagUpdateCompleted(Me, New catalogProductTagUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a tag by tagId. Only the session and the id are sent, with no store argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTagRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTagRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTagRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal tagId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            Dim results() As Object = Me.Invoke("catalogProductTagRemove", New Object() {sessionId, tagId})
            ' Same Integer conversion as the update call: a missing result reads as 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub catalogProductTagRemoveAsync(ByVal sessionId As String, ByVal tagId As String)
            Me.catalogProductTagRemoveAsync(sessionId, tagId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the removal asynchronously. The callback delegate is shared by every removal
        ''' started on this instance.
        ''' </summary>
        Public Overloads Sub catalogProductTagRemoveAsync(ByVal sessionId As String, ByVal tagId As String, ByVal userState As Object)
            If (Me.catalogProductTagRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductTagRemoveOperationCompleted = AddressOf Me.OncatalogProductTagRemoveOperationCompleted
            End If
            Me.InvokeAsync("catalogProductTagRemove", New Object() {sessionId, tagId}, Me.catalogProductTagRemoveOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductTagRemoveOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductTagRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductTagRemoveCompleted(Me, New catalogProductTagRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets a gift message on a whole quote. The request element is named
        ''' giftMessageForQuoteRequestParam, which differs from the method name, because wire names
        ''' come only from this attribute. The string passed to Invoke below must still be the .NET
        ''' method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="giftMessageForQuoteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="giftMessageForQuoteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function giftMessageSetForQuote(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal giftMessage As giftMessageEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> giftMessageResponse
            ' Four arguments in signature order: sessionId, quoteId, giftMessage, store.
            ' giftMessage is serialized as a nested element built from giftMessageEntity.
            Dim results() As Object = Me.Invoke("giftMessageSetForQuote", New Object() {sessionId, quoteId, giftMessage, store})
            ' Returns a single giftMessageResponse, or Nothing when the reply lacks a result
            ' element.
            Return CType(results(0),giftMessageResponse)
        End Function
        
        Public Overloads Sub giftMessageSetForQuoteAsync(ByVal sessionId As String, ByVal quoteId As String, ByVal giftMessage As giftMessageEntity, ByVal store As String)
            Me.giftMessageSetForQuoteAsync(sessionId, quoteId, giftMessage, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of the quote-level gift message. Its completion goes to
        ''' giftMessageSetForQuoteCompleted with the userState given here.
        ''' </summary>
        Public Overloads Sub giftMessageSetForQuoteAsync(ByVal sessionId As String, ByVal quoteId As String, ByVal giftMessage As giftMessageEntity, ByVal store As String, ByVal userState As Object)
            If (Me.giftMessageSetForQuoteOperationCompleted Is Nothing) Then
                Me.giftMessageSetForQuoteOperationCompleted = AddressOf Me.OngiftMessageSetForQuoteOperationCompleted
            End If
            Me.InvokeAsync("giftMessageSetForQuote", New Object() {sessionId, quoteId, giftMessage, store}, Me.giftMessageSetForQuoteOperationCompleted, userState)
        End Sub
        
        Private Sub OngiftMessageSetForQuoteOperationCompleted(ByVal arg As Object)
            If (Not (Me.giftMessageSetForQuoteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent giftMessageSetForQuoteCompleted(Me, New giftMessageSetForQuoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same contract as giftMessageSetForQuote but targets one quote item by quoteItemId. Its
        ''' request and response elements use the giftMessageForQuoteItem names, again differing
        ''' from the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="giftMessageForQuoteItemRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="giftMessageForQuoteItemResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function giftMessageSetForQuoteItem(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteItemId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal giftMessage As giftMessageEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> giftMessageResponse
            ' The second argument is quoteItemId, not quoteId, and the array otherwise mirrors the
            ' quote-level call.
            Dim results() As Object = Me.Invoke("giftMessageSetForQuoteItem", New Object() {sessionId, quoteItemId, giftMessage, store})
            Return CType(results(0),giftMessageResponse)
        End Function
        
        Public Overloads Sub giftMessageSetForQuoteItemAsync(ByVal sessionId As String, ByVal quoteItemId As String, ByVal giftMessage As giftMessageEntity, ByVal store As String)
            Me.giftMessageSetForQuoteItemAsync(sessionId, quoteItemId, giftMessage, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload for the item-level message. The callback field is separate from the
        ''' quote-level one, so each operation raises only its own event.
        ''' </summary>
        Public Overloads Sub giftMessageSetForQuoteItemAsync(ByVal sessionId As String, ByVal quoteItemId As String, ByVal giftMessage As giftMessageEntity, ByVal store As String, ByVal userState As Object)
            If (Me.giftMessageSetForQuoteItemOperationCompleted Is Nothing) Then
                Me.giftMessageSetForQuoteItemOperationCompleted = AddressOf Me.OngiftMessageSetForQuoteItemOperationCompleted
            End If
            Me.InvokeAsync("giftMessageSetForQuoteItem", New Object() {sessionId, quoteItemId, giftMessage, store}, Me.giftMessageSetForQuoteItemOperationCompleted, userState)
        End Sub
        
        Private Sub OngiftMessageSetForQuoteItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.giftMessageSetForQuoteItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent giftMessageSetForQuoteItemCompleted(Me, New giftMessageSetForQuoteItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets messages for several products of a quote in one call. productsAndMessages is
        ''' written as an array element whose entries are complexObjectArray items; with IsNullable
        ''' false, Nothing entries are left out rather than sent as nil. The reply is an array of
        ''' giftMessageResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="giftMessageForQuoteProductRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="giftMessageForQuoteProductResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function giftMessageSetForQuoteProduct(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal quoteId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productsAndMessages() As giftMessageAssociativeProductsEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> giftMessageResponse()
            ' The whole array travels as one argument, so the argument list still has four
            ' entries. Spreading its items into the list would break the positional match with the
            ' parameters.
            Dim results() As Object = Me.Invoke("giftMessageSetForQuoteProduct", New Object() {sessionId, quoteId, productsAndMessages, store})
            ' The cast yields Nothing when the result element is absent, and InvalidCastException
            ' if the value is not a giftMessageResponse array.
            Return CType(results(0),giftMessageResponse())
        End Function
        
        Public Overloads Sub giftMessageSetForQuoteProductAsync(ByVal sessionId As String, ByVal quoteId As String, ByVal productsAndMessages() As giftMessageAssociativeProductsEntity, ByVal store As String)
            Me.giftMessageSetForQuoteProductAsync(sessionId, quoteId, productsAndMessages, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array is passed by reference into the pending call. Changing its items before the
        ''' call completes may change what gets serialized, depending on when the request is
        ''' written.
        ''' </summary>
        Public Overloads Sub giftMessageSetForQuoteProductAsync(ByVal sessionId As String, ByVal quoteId As String, ByVal productsAndMessages() As giftMessageAssociativeProductsEntity, ByVal store As String, ByVal userState As Object)
            If (Me.giftMessageSetForQuoteProductOperationCompleted Is Nothing) Then
                Me.giftMessageSetForQuoteProductOperationCompleted = AddressOf Me.OngiftMessageSetForQuoteProductOperationCompleted
            End If
            ' Started with the same four-entry argument list as the blocking call.
            Me.InvokeAsync("giftMessageSetForQuoteProduct", New Object() {sessionId, quoteId, productsAndMessages, store}, Me.giftMessageSetForQuoteProductOperationCompleted, userState)
        End Sub
        
        Private Sub OngiftMessageSetForQuoteProductOperationCompleted(ByVal arg As Object)
            If (Not (Me.giftMessageSetForQuoteProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent giftMessageSetForQuoteProductCompleted(Me, New giftMessageSetForQuoteProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a downloadable resource to a product. The content is given as a
        ''' catalogProductDownloadableLinkAddEntity, while resourceType, store and identifierType
        ''' are plain strings. The reply is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductDownloadableLinkAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductDownloadableLinkAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductDownloadableLinkAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal resource As catalogProductDownloadableLinkAddEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal resourceType As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Six arguments in this exact order, with identifierType last after store. The async
            ' overload builds the identical array.
            Dim results() As Object = Me.Invoke("catalogProductDownloadableLinkAdd", New Object() {sessionId, productId, resource, resourceType, store, identifierType})
            ' Integer conversion as before: an absent result reads as 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub catalogProductDownloadableLinkAddAsync(ByVal sessionId As String, ByVal productId As String, ByVal resource As catalogProductDownloadableLinkAddEntity, ByVal resourceType As String, ByVal store As String, ByVal identifierType As String)
            Me.catalogProductDownloadableLinkAddAsync(sessionId, productId, resource, resourceType, store, identifierType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Seven-parameter overload; the six-parameter one forwards here with Nothing as userState.
        ''' </summary>
        Public Overloads Sub catalogProductDownloadableLinkAddAsync(ByVal sessionId As String, ByVal productId As String, ByVal resource As catalogProductDownloadableLinkAddEntity, ByVal resourceType As String, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            If (Me.catalogProductDownloadableLinkAddOperationCompleted Is Nothing) Then
                Me.catalogProductDownloadableLinkAddOperationCompleted = AddressOf Me.OncatalogProductDownloadableLinkAddOperationCompleted
            End If
            ' The callback field for this operation is set on its first async use and reused
            ' afterwards.
            Me.InvokeAsync("catalogProductDownloadableLinkAdd", New Object() {sessionId, productId, resource, resourceType, store, identifierType}, Me.catalogProductDownloadableLinkAddOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductDownloadableLinkAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductDownloadableLinkAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductDownloadableLinkAddCompleted(Me, New catalogProductDownloadableLinkAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists a product's downloadable items. Unlike the tag list, it returns one
        ''' catalogProductDownloadableLinkListEntity element rather than an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductDownloadableLinkListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductDownloadableLinkListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductDownloadableLinkList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductDownloadableLinkListEntity
            ' The order is sessionId, productId, store, identifierType, the same trailing pair as
            ' the add call minus resource and resourceType.
            Dim results() As Object = Me.Invoke("catalogProductDownloadableLinkList", New Object() {sessionId, productId, store, identifierType})
            ' Gives Nothing if the response carries no result element.
            Return CType(results(0),catalogProductDownloadableLinkListEntity)
        End Function
        
        Public Overloads Sub catalogProductDownloadableLinkListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal identifierType As String)
            Me.catalogProductDownloadableLinkListAsync(sessionId, productId, store, identifierType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload. Results arrive through catalogProductDownloadableLinkListCompleted.
        ''' </summary>
        Public Overloads Sub catalogProductDownloadableLinkListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            If (Me.catalogProductDownloadableLinkListOperationCompleted Is Nothing) Then
                Me.catalogProductDownloadableLinkListOperationCompleted = AddressOf Me.OncatalogProductDownloadableLinkListOperationCompleted
            End If
            Me.InvokeAsync("catalogProductDownloadableLinkList", New Object() {sessionId, productId, store, identifierType}, Me.catalogProductDownloadableLinkListOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductDownloadableLinkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductDownloadableLinkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductDownloadableLinkListCompleted(Me, New catalogProductDownloadableLinkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes one downloadable item by linkId, sending resourceType along with it. No store is
        ''' sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductDownloadableLinkRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductDownloadableLinkRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductDownloadableLinkRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal linkId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal resourceType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            Dim results() As Object = Me.Invoke("catalogProductDownloadableLinkRemove", New Object() {sessionId, linkId, resourceType})
            ' A missing result converts to 0, the same as an explicit 0 reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub catalogProductDownloadableLinkRemoveAsync(ByVal sessionId As String, ByVal linkId As String, ByVal resourceType As String)
            Me.catalogProductDownloadableLinkRemoveAsync(sessionId, linkId, resourceType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload for removal. The callback field is created lazily like the others.
        ''' </summary>
        Public Overloads Sub catalogProductDownloadableLinkRemoveAsync(ByVal sessionId As String, ByVal linkId As String, ByVal resourceType As String, ByVal userState As Object)
            If (Me.catalogProductDownloadableLinkRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductDownloadableLinkRemoveOperationCompleted = AddressOf Me.OncatalogProductDownloadableLinkRemoveOperationCompleted
            End If
            Me.InvokeAsync("catalogProductDownloadableLinkRemove", New Object() {sessionId, linkId, resourceType}, Me.catalogProductDownloadableLinkRemoveOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductDownloadableLinkRemoveOperationCompleted(ByVal arg As Object)
            ' Raises catalogProductDownloadableLinkRemoveCompleted only when subscribed. The
            ' integer result travels inside the args' Results.
            If (Not (Me.catalogProductDownloadableLinkRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductDownloadableLinkRemoveCompleted(Me, New catalogProductDownloadableLinkRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base CancelAsync for callers that hold this type, and simply forwards
        ''' to it. The base class matches userState against the states of pending calls, so a call
        ''' started through a short overload is reached only by passing Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' A cancelled call still completes through its callback, so its Completed event fires
            ' with Cancelled set to True as long as a handler is attached.
            MyBase.CancelAsync(userState)
        End Sub
    End Class
    
End Namespace
