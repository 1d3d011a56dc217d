' Wraps the product and category-attribute operations of a Magento SOAP endpoint in the
' urn:Magento namespace as methods on the MagentoService client proxy, each in a blocking form and
' an event-based form. A blocking call packs its arguments into an object array in parameter
' order, hands it to SoapHttpClientProtocol.Invoke, and casts element 0 of the returned array to
' the declared result type. An async call creates its completion delegate on first use, stores it
' in a per-operation field, and starts InvokeAsync under the same operation name. The matching
' private On…OperationCompleted method later turns the base class's InvokeCompletedEventArgs into
' the operation's own …CompletedEventArgs and raises the …Completed event. Every call passes
' sessionId through unchanged; this code neither creates nor checks it.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryAttributeOptionsRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryAttributeOptionsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryAttributeOptions(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogAttributeOptionEntity()
            ' Invoke writes the array positionally into a wrapped, literal
            ' catalogCategoryAttributeOptionsRequestParam element, so the element order must match
            ' this function's parameter order. Invoke finds the serialization metadata by looking
            ' up the method named by the string, so the string must stay equal to this function's
            ' name. A SOAP fault comes back as an exception thrown here, not as a return value.
            Dim results() As Object = Me.Invoke("catalogCategoryAttributeOptions", New Object() {sessionId, attributeId, store})
            ' Element 0 holds the result array, whose items were read from complexObjectArray
            ' elements under result. When the reply carries no result, the cast passes Nothing
            ' through, so callers should be ready for Nothing as well as for an empty array.
            Return CType(results(0), catalogAttributeOptionEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogCategoryAttributeOptionsAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal store As String)
            ' Passes Nothing as userState, so a completed handler cannot use UserState to tell
            ' this call apart from other calls made without a state object.
            Me.catalogCategoryAttributeOptionsAsync(sessionId, attributeId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogCategoryAttributeOptionsAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal store As String, ByVal userState As Object)
            ' The delegate is built only on the first async call and then reused, so later calls
            ' hand InvokeAsync the same callback instance.
            If (Me.catalogCategoryAttributeOptionsOperationCompleted Is Nothing) Then
                ' Points at the private completion method below, which converts the generic
                ' base-class result into this operation's public event.
                Me.catalogCategoryAttributeOptionsOperationCompleted = AddressOf Me.OncatalogCategoryAttributeOptionsOperationCompleted
            End If
            ' The operation name must match the synchronous function above, because InvokeAsync
            ' reads that function's SOAP attributes to serialize the request. The call returns at
            ' once, and the reply reaches the delegate later together with userState.
            Me.InvokeAsync("catalogCategoryAttributeOptions", New Object() {sessionId, attributeId, store}, Me.catalogCategoryAttributeOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback given to InvokeAsync. It runs through the async operation that InvokeAsync
        ''' created, which posts to the caller's synchronization context when one exists, for
        ''' example a UI thread.
        ''' </summary>
        Private Sub OncatalogCategoryAttributeOptionsOperationCompleted(ByVal arg As Object)
            ' Tests the compiler-generated backing field of the Completed event, so no event args
            ' are built when no handler is attached. A reply that arrives with no subscriber,
            ' including a failed one, is dropped without notice.
            If (Not (Me.catalogCategoryAttributeOptionsCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to callbacks registered through
                ' InvokeAsync, so this cast matches the delegate set up above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true there is no usable result, so handlers should check
                ' those two before reading the result.
                RaiseEvent catalogCategoryAttributeOptionsCompleted(Me, New catalogCategoryAttributeOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCurrentStoreRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCurrentStoreResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCurrentStore(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Sends only the session and the store value; no product is named. The request goes
            ' out as the wrapped catalogProductCurrentStoreRequestParam element.
            Dim results() As Object = Me.Invoke("catalogProductCurrentStore", New Object() {sessionId, store})
            ' The reply's integer sits at element 0. Under Visual Basic conversion rules, CType of
            ' Nothing to Integer gives 0, so a missing value and a real 0 look the same here.
            Return CType(results(0), Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCurrentStoreAsync(ByVal sessionId As String, ByVal store As String)
            ' Shorthand overload that starts the call with Nothing as userState.
            Me.catalogProductCurrentStoreAsync(sessionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCurrentStoreAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            ' Creates the completion delegate on first use; each later call for this operation
            ' reuses the same instance.
            If (Me.catalogProductCurrentStoreOperationCompleted Is Nothing) Then
                Me.catalogProductCurrentStoreOperationCompleted = AddressOf Me.OncatalogProductCurrentStoreOperationCompleted
            End If
            ' Uses the same operation name as the blocking call, so both forms share the SOAP
            ' metadata declared on catalogProductCurrentStore.
            Me.InvokeAsync("catalogProductCurrentStore", New Object() {sessionId, store}, Me.catalogProductCurrentStoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the catalogProductCurrentStore request started above finishes, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OncatalogProductCurrentStoreOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the integer result is discarded and no event args are created.
            If (Not (Me.catalogProductCurrentStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer result stays inside invokeArgs.Results; this method hands over the
                ' whole array without unpacking it.
                RaiseEvent catalogProductCurrentStoreCompleted(Me, New catalogProductCurrentStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductEntity()
            ' filters is written as one element using the filters type's own XML mapping. A
            ' Nothing value is left out of the request, because the parameter's element mapping
            ' does not allow nil.
            Dim results() As Object = Me.Invoke("catalogProductList", New Object() {sessionId, filters, store})
            ' Each product arrives as a complexObjectArray item inside result, and the cast
            ' expects exactly catalogProductEntity(), matching the XmlArrayItem mapping on the
            ' function's return.
            Return CType(results(0), catalogProductEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal store As String)
            ' Starts the list request with no userState, so the Completed event reports UserState
            ' as Nothing.
            Me.catalogProductListAsync(sessionId, filters, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal store As String, ByVal userState As Object)
            ' Creates the completion delegate lazily and keeps it, so repeated list requests share
            ' one callback.
            If (Me.catalogProductListOperationCompleted Is Nothing) Then
                Me.catalogProductListOperationCompleted = AddressOf Me.OncatalogProductListOperationCompleted
            End If
            ' Argument order here must match the blocking call's parameter order, because
            ' InvokeAsync serializes the array by position.
            Me.InvokeAsync("catalogProductList", New Object() {sessionId, filters, store}, Me.catalogProductListOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductListOperationCompleted(ByVal arg As Object)
            ' Skips the work when nobody listens to catalogProductListCompleted.
            If (Not (Me.catalogProductListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The product array stays unconverted inside invokeArgs.Results and is handed to
                ' the typed event args as it stands.
                RaiseEvent catalogProductListCompleted(Me, New catalogProductListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributes As catalogProductRequestAttributes, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductReturnEntity
            ' productId and identifierType are both sent as plain strings; this code does not
            ' check identifierType, so any value the caller passes reaches the request. attributes
            ' is serialized with the catalogProductRequestAttributes mapping, and Nothing leaves
            ' it out.
            Dim results() As Object = Me.Invoke("catalogProductInfo", New Object() {sessionId, productId, store, attributes, identifierType})
            ' The single returned object is cast to catalogProductReturnEntity. A reply without a
            ' result gives Nothing rather than an exception.
            Return CType(results(0), catalogProductReturnEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal attributes As catalogProductRequestAttributes, ByVal identifierType As String)
            ' Forwards all five request values and adds Nothing as userState.
            Me.catalogProductInfoAsync(sessionId, productId, store, attributes, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal attributes As catalogProductRequestAttributes, ByVal identifierType As String, ByVal userState As Object)
            ' Creates the completion delegate on the first async info request only.
            If (Me.catalogProductInfoOperationCompleted Is Nothing) Then
                Me.catalogProductInfoOperationCompleted = AddressOf Me.OncatalogProductInfoOperationCompleted
            End If
            ' Keeps the same five-value order as the blocking catalogProductInfo, which
            ' InvokeAsync relies on when it writes the request.
            Me.InvokeAsync("catalogProductInfo", New Object() {sessionId, productId, store, attributes, identifierType}, Me.catalogProductInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductInfoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned product entity is never surfaced.
            If (Not (Me.catalogProductInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results together with the error and cancel flags; a handler
                ' reading the entity should first confirm Error is Nothing.
                RaiseEvent catalogProductInfoCompleted(Me, New catalogProductInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal [set] As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sku As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productData As catalogProductCreateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' [set] is bracketed only because Set is a Visual Basic keyword; its XML element name
            ' is still set. type, set and sku are all strings, so swapping any two of them here
            ' would compile but send the wrong values.
            Dim results() As Object = Me.Invoke("catalogProductCreate", New Object() {sessionId, type, [set], sku, productData, store})
            ' The created item's integer comes back at element 0, and a missing value turns into 0
            ' under CType.
            Return CType(results(0), Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCreateAsync(ByVal sessionId As String, ByVal type As String, ByVal [set] As String, ByVal sku As String, ByVal productData As catalogProductCreateEntity, ByVal store As String)
            ' Same argument order as the blocking catalogProductCreate, with Nothing added as
            ' userState.
            Me.catalogProductCreateAsync(sessionId, type, [set], sku, productData, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCreateAsync(ByVal sessionId As String, ByVal type As String, ByVal [set] As String, ByVal sku As String, ByVal productData As catalogProductCreateEntity, ByVal store As String, ByVal userState As Object)
            ' The delegate field is filled on first use and shared by every later create request.
            If (Me.catalogProductCreateOperationCompleted Is Nothing) Then
                Me.catalogProductCreateOperationCompleted = AddressOf Me.OncatalogProductCreateOperationCompleted
            End If
            ' The six values must stay in the blocking function's order, because InvokeAsync
            ' serializes them by position.
            Me.InvokeAsync("catalogProductCreate", New Object() {sessionId, type, [set], sku, productData, store}, Me.catalogProductCreateOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductCreateOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the create result, or its failure, goes unreported.
            If (Not (Me.catalogProductCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer result travels inside invokeArgs.Results untouched, next to Error
                ' and Cancelled.
                RaiseEvent catalogProductCreateCompleted(Me, New catalogProductCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productData As catalogProductCreateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' productData reuses the catalogProductCreateEntity type that catalogProductCreate
            ' sends. Note that productData comes before store here, an order different from
            ' catalogProductInfo.
            Dim results() As Object = Me.Invoke("catalogProductUpdate", New Object() {sessionId, productId, productData, store, identifierType})
            ' The Boolean result is read from element 0, and CType turns a missing value into
            ' False, which cannot be told apart from a real False.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal productData As catalogProductCreateEntity, ByVal store As String, ByVal identifierType As String)
            ' Adds Nothing as userState and keeps the update argument order.
            Me.catalogProductUpdateAsync(sessionId, productId, productData, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal productData As catalogProductCreateEntity, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' Creates the update completion delegate once and reuses it afterwards.
            If (Me.catalogProductUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductUpdateOperationCompleted = AddressOf Me.OncatalogProductUpdateOperationCompleted
            End If
            ' Sends the same five values in the same order as catalogProductUpdate.
            Me.InvokeAsync("catalogProductUpdate", New Object() {sessionId, productId, productData, store, identifierType}, Me.catalogProductUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductUpdateOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Boolean outcome of the update is discarded.
            If (Not (Me.catalogProductUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the base-class results in the update-specific event args and raises
                ' catalogProductUpdateCompleted on this client instance.
                RaiseEvent catalogProductUpdateCompleted(Me, New catalogProductUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductMultiUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductMultiUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductMultiUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productIds() As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal productData() As catalogProductCreateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Both arrays are written as wrapped lists of complexObjectArray items. Because
            ' IsNullable is false, Nothing entries are left out rather than sent as nil, so every
            ' later item moves up one position in the list that is sent.
            Dim results() As Object = Me.Invoke("catalogProductMultiUpdate", New Object() {sessionId, productIds, productData, store, identifierType})
            ' A single Boolean covers the whole batch; this code gets no result for each item
            ' separately.
            Return CType(results(0), Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductMultiUpdateAsync(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As catalogProductCreateEntity, ByVal store As String, ByVal identifierType As String)
            ' Passes both arrays by reference as they are, plus Nothing as userState.
            Me.catalogProductMultiUpdateAsync(sessionId, productIds, productData, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductMultiUpdateAsync(ByVal sessionId As String, ByVal productIds() As String, ByVal productData() As catalogProductCreateEntity, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' The batch-update delegate is created on first use only.
            If (Me.catalogProductMultiUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductMultiUpdateOperationCompleted = AddressOf Me.OncatalogProductMultiUpdateOperationCompleted
            End If
            ' The array order must match catalogProductMultiUpdate, because the request is
            ' serialized by position.
            Me.InvokeAsync("catalogProductMultiUpdate", New Object() {sessionId, productIds, productData, store, identifierType}, Me.catalogProductMultiUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductMultiUpdateOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the batch outcome is dropped.
            If (Not (Me.catalogProductMultiUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancel flag and userState unchanged to
                ' catalogProductMultiUpdateCompleted.
                RaiseEvent catalogProductMultiUpdateCompleted(Me, New catalogProductMultiUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductSetSpecialPriceRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductSetSpecialPriceResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductSetSpecialPrice(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal specialPrice As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal fromDate As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal toDate As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' specialPrice, fromDate and toDate go out as strings exactly as the caller formats
            ' them; nothing is parsed, converted or validated here.
            Dim results() As Object = Me.Invoke("catalogProductSetSpecialPrice", New Object() {sessionId, productId, specialPrice, fromDate, toDate, store})
            ' The integer result comes from element 0, and a missing value becomes 0.
            Return CType(results(0), Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductSetSpecialPriceAsync(ByVal sessionId As String, ByVal productId As String, ByVal specialPrice As String, ByVal fromDate As String, ByVal toDate As String, ByVal store As String)
            ' Keeps the six-value order and adds Nothing as userState.
            Me.catalogProductSetSpecialPriceAsync(sessionId, productId, specialPrice, fromDate, toDate, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductSetSpecialPriceAsync(ByVal sessionId As String, ByVal productId As String, ByVal specialPrice As String, ByVal fromDate As String, ByVal toDate As String, ByVal store As String, ByVal userState As Object)
            ' Creates the set-special-price delegate lazily, once per client instance.
            If (Me.catalogProductSetSpecialPriceOperationCompleted Is Nothing) Then
                Me.catalogProductSetSpecialPriceOperationCompleted = AddressOf Me.OncatalogProductSetSpecialPriceOperationCompleted
            End If
            ' Uses the same operation name and order as the blocking
            ' catalogProductSetSpecialPrice.
            Me.InvokeAsync("catalogProductSetSpecialPrice", New Object() {sessionId, productId, specialPrice, fromDate, toDate, store}, Me.catalogProductSetSpecialPriceOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductSetSpecialPriceOperationCompleted(ByVal arg As Object)
            ' No handler means the integer result is never delivered.
            If (Not (Me.catalogProductSetSpecialPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results to catalogProductSetSpecialPriceCompletedEventArgs along
                ' with the error and cancel state.
                RaiseEvent catalogProductSetSpecialPriceCompleted(Me, New catalogProductSetSpecialPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductGetSpecialPriceRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductGetSpecialPriceResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductGetSpecialPrice(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductSpecialPriceReturnEntity
            ' Reads back the special price for one product in one store scope; only these three
            ' strings are sent.
            Dim results() As Object = Me.Invoke("catalogProductGetSpecialPrice", New Object() {sessionId, productId, store})
            ' The result is cast to catalogProductSpecialPriceReturnEntity, which can be Nothing
            ' if the reply has no result element.
            Return CType(results(0), catalogProductSpecialPriceReturnEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductGetSpecialPriceAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String)
            ' Starts the get-special-price request with Nothing as userState.
            Me.catalogProductGetSpecialPriceAsync(sessionId, productId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductGetSpecialPriceAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal userState As Object)
            ' The delegate is created on the first async call and kept for later ones.
            If (Me.catalogProductGetSpecialPriceOperationCompleted Is Nothing) Then
                Me.catalogProductGetSpecialPriceOperationCompleted = AddressOf Me.OncatalogProductGetSpecialPriceOperationCompleted
            End If
            ' Argument order matches catalogProductGetSpecialPrice, as InvokeAsync requires.
            Me.InvokeAsync("catalogProductGetSpecialPrice", New Object() {sessionId, productId, store}, Me.catalogProductGetSpecialPriceOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductGetSpecialPriceOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned price entity is discarded.
            If (Not (Me.catalogProductGetSpecialPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the unconverted results array.
                RaiseEvent catalogProductGetSpecialPriceCompleted(Me, New catalogProductGetSpecialPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductDeleteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductDeleteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductDelete(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' This call sends no store value; only sessionId, productId and identifierType are
            ' written.
            Dim results() As Object = Me.Invoke("catalogProductDelete", New Object() {sessionId, productId, identifierType})
            ' The integer result comes from element 0, and a missing value turns into 0 under
            ' CType.
            Return CType(results(0), Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductDeleteAsync(ByVal sessionId As String, ByVal productId As String, ByVal identifierType As String)
            ' Adds Nothing as userState to the three delete arguments.
            Me.catalogProductDeleteAsync(sessionId, productId, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductDeleteAsync(ByVal sessionId As String, ByVal productId As String, ByVal identifierType As String, ByVal userState As Object)
            ' Creates the delete completion delegate only once.
            If (Me.catalogProductDeleteOperationCompleted Is Nothing) Then
                Me.catalogProductDeleteOperationCompleted = AddressOf Me.OncatalogProductDeleteOperationCompleted
            End If
            ' Uses the delete operation name, which must stay equal to catalogProductDelete.
            Me.InvokeAsync("catalogProductDelete", New Object() {sessionId, productId, identifierType}, Me.catalogProductDeleteOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductDeleteOperationCompleted(ByVal arg As Object)
            ' No subscriber means the delete result, or its failure, is never reported.
            If (Not (Me.catalogProductDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results and state to catalogProductDeleteCompleted.
                RaiseEvent catalogProductDeleteCompleted(Me, New catalogProductDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeCurrentStoreRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeCurrentStoreResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeCurrentStore(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Like catalogProductCurrentStore, this call sends only session and store, but under
            ' the separate operation catalogProductAttributeCurrentStore.
            Dim results() As Object = Me.Invoke("catalogProductAttributeCurrentStore", New Object() {sessionId, store})
            ' The integer at element 0 is returned, and a missing value becomes 0.
            Return CType(results(0), Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeCurrentStoreAsync(ByVal sessionId As String, ByVal store As String)
            ' Starts the request with Nothing as userState.
            Me.catalogProductAttributeCurrentStoreAsync(sessionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeCurrentStoreAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            ' Creates the completion delegate lazily and reuses it for later calls.
            If (Me.catalogProductAttributeCurrentStoreOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeCurrentStoreOperationCompleted = AddressOf Me.OncatalogProductAttributeCurrentStoreOperationCompleted
            End If
            ' Operation name and the two-value order must match the blocking
            ' catalogProductAttributeCurrentStore.
            Me.InvokeAsync("catalogProductAttributeCurrentStore", New Object() {sessionId, store}, Me.catalogProductAttributeCurrentStoreOperationCompleted, userState)
        End Sub
        
        Private Sub OncatalogProductAttributeCurrentStoreOperationCompleted(ByVal arg As Object)
            ' Skips building event args when catalogProductAttributeCurrentStoreCompleted has no
            ' handlers.
            If (Not (Me.catalogProductAttributeCurrentStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's event with results, error, cancel flag and userState
                ' forwarded unchanged.
                RaiseEvent catalogProductAttributeCurrentStoreCompleted(Me, New catalogProductAttributeCurrentStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
