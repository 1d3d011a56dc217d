' Client proxy methods that call the urn:Magento SOAP service to read and update a product's tier
' prices, list and change its media gallery images, and list its links. The file also holds the
' completion handler for the product type list call. Each operation comes as a blocking function,
' a pair of Async overloads and a private completion handler. The blocking function sends the call
' through Invoke and casts the first returned value. The Async overloads start the same call on
' InvokeAsync with a callback delegate that is cached in a per-operation field. The handler turns
' the library's completion arguments into that operation's own Completed event. Every request
' carries sessionId as its first element.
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
        ''' Runs when the asynchronous product type list call finishes. InvokeAsync hands the
        ''' callback its InvokeCompletedEventArgs typed as a plain Object, so the value is cast back
        ''' before its results, error, cancel flag and user state are copied into the
        ''' operation-specific event arguments.
        ''' </summary>
        Private Sub OncatalogProductTypeListOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is tested first so that no event-args object is
            ' built when nobody has subscribed. RaiseEvent would skip a Nothing field on its own,
            ' so this test only saves building the arguments.
            If (Not (Me.catalogProductTypeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is filled instead of Results when the call faulted or failed on the wire,
                ' and Cancelled is set after a cancel. Handlers should therefore check both before
                ' reading a result from the event arguments.
                RaiseEvent catalogProductTypeListCompleted(Me, New catalogProductTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeTierPriceInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeTierPriceInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeTierPriceInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductTierPriceEntity()
            ' Invoke serializes the three arguments by position into the
            ' catalogProductAttributeTierPriceInfoRequestParam wrapper and blocks until the reply
            ' arrives. It returns the unwrapped response parts as an object array. A SOAP fault
            ' surfaces as a thrown SoapException rather than as a returned value.
            Dim results() As Object = Me.Invoke("catalogProductAttributeTierPriceInfo", New Object() {sessionId, productId, identifierType})
            ' Element zero is the deserialized result array, with one
            ' catalogProductTierPriceEntity per complexObjectArray item. A missing result element
            ' gives Nothing and an empty one gives a zero-length array, so callers should handle
            ' both.
            Return CType(results(0),catalogProductTierPriceEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeTierPriceInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal identifierType As String)
            ' Convenience overload that forwards Nothing as the user state. The completed event
            ' then reports Nothing in UserState, so a shared handler cannot tell this call apart
            ' from other untagged ones.
            Me.catalogProductAttributeTierPriceInfoAsync(sessionId, productId, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeTierPriceInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal identifierType As String, ByVal userState As Object)
            ' The completion delegate is created lazily on the first asynchronous call and kept in
            ' this field. Every later call of this operation reuses the same delegate instead of
            ' allocating a new one.
            If (Me.catalogProductAttributeTierPriceInfoOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeTierPriceInfoOperationCompleted = AddressOf Me.OncatalogProductAttributeTierPriceInfoOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or a failure arrives, the cached
            ' delegate receives an InvokeCompletedEventArgs, so errors reach the Completed event
            ' rather than being thrown from this method. The argument array must keep the same
            ' order as the synchronous call, because both send the same operation name.
            Me.InvokeAsync("catalogProductAttributeTierPriceInfo", New Object() {sessionId, productId, identifierType}, Me.catalogProductAttributeTierPriceInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished tier price lookup as
        ''' catalogProductAttributeTierPriceInfoCompleted. The user state given to the Async
        ''' overload comes back unchanged, which lets one handler match replies to overlapping
        ''' requests.
        ''' </summary>
        Private Sub OncatalogProductAttributeTierPriceInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeTierPriceInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeTierPriceInfoCompleted(Me, New catalogProductAttributeTierPriceInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeTierPriceUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeTierPriceUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeTierPriceUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal tierPrices() As catalogProductTierPriceEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' tierPrices is sent as an unqualified array whose items are each wrapped in a
            ' complexObjectArray element. Because IsNullable is false on the items, Nothing
            ' entries in the array are left out of the request rather than written as nil
            ' elements.
            Dim results() As Object = Me.Invoke("catalogProductAttributeTierPriceUpdate", New Object() {sessionId, productId, tierPrices, identifierType})
            ' The single result element is read back as a boxed Integer and unboxed here. What a
            ' particular number means is left to the caller, since this method does not inspect
            ' it.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeTierPriceUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal tierPrices() As catalogProductTierPriceEntity, ByVal identifierType As String)
            ' Forwards to the five-argument overload with Nothing as user state, so the same
            ' delegate and handler serve both entry points.
            Me.catalogProductAttributeTierPriceUpdateAsync(sessionId, productId, tierPrices, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeTierPriceUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal tierPrices() As catalogProductTierPriceEntity, ByVal identifierType As String, ByVal userState As Object)
            ' Same lazy setup as the other operations: the delegate bound to the update handler is
            ' built only once per proxy instance.
            If (Me.catalogProductAttributeTierPriceUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeTierPriceUpdateOperationCompleted = AddressOf Me.OncatalogProductAttributeTierPriceUpdateOperationCompleted
            End If
            ' The argument order sessionId, productId, tierPrices, identifierType mirrors the
            ' synchronous update. Arguments are matched to request elements by position, not by
            ' name.
            Me.InvokeAsync("catalogProductAttributeTierPriceUpdate", New Object() {sessionId, productId, tierPrices, identifierType}, Me.catalogProductAttributeTierPriceUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the update's Integer result, or its error, to subscribers of
        ''' catalogProductAttributeTierPriceUpdateCompleted. When no handler is attached, the
        ''' outcome of the asynchronous update is dropped without notice.
        ''' </summary>
        Private Sub OncatalogProductAttributeTierPriceUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeTierPriceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeTierPriceUpdateCompleted(Me, New catalogProductAttributeTierPriceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaCurrentStoreRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaCurrentStoreResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaCurrentStore(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Only the session and the store string go out in the request. The Integer that comes
            ' back is returned exactly as deserialized, with no check in this method.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaCurrentStore", New Object() {sessionId, store})
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaCurrentStoreAsync(ByVal sessionId As String, ByVal store As String)
            ' Shorter overload for callers that do not need to tag the request; the user state
            ' passed on is Nothing.
            Me.catalogProductAttributeMediaCurrentStoreAsync(sessionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaCurrentStoreAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            ' Creates the store call's completion delegate on first use so that later asynchronous
            ' calls share it.
            If (Me.catalogProductAttributeMediaCurrentStoreOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaCurrentStoreOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaCurrentStoreOperationCompleted
            End If
            ' Starts the non-blocking store call with the same two-element argument array that the
            ' synchronous version builds.
            Me.InvokeAsync("catalogProductAttributeMediaCurrentStore", New Object() {sessionId, store}, Me.catalogProductAttributeMediaCurrentStoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the library's completion data for the store call into
        ''' catalogProductAttributeMediaCurrentStoreCompletedEventArgs before raising the event.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaCurrentStoreOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaCurrentStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaCurrentStoreCompleted(Me, New catalogProductAttributeMediaCurrentStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductImageEntity()
            ' productId, store and identifierType follow sessionId as plain unqualified string
            ' elements. A Nothing string is omitted from the request rather than sent as an empty
            ' element.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaList", New Object() {sessionId, productId, store, identifierType})
            ' Each image in the reply arrives as one complexObjectArray item and becomes one
            ' catalogProductImageEntity in the returned array. Nothing is returned when the reply
            ' has no result element.
            Return CType(results(0),catalogProductImageEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal identifierType As String)
            ' Forwards with a Nothing user state to the full overload.
            Me.catalogProductAttributeMediaListAsync(sessionId, productId, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' The media list's callback field stays Nothing until the first asynchronous list
            ' request, then holds the delegate for reuse.
            If (Me.catalogProductAttributeMediaListOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaListOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaListOperationCompleted
            End If
            ' The four request values are passed in the same positional order as the synchronous
            ' media list, so both paths produce the same request body.
            Me.InvokeAsync("catalogProductAttributeMediaList", New Object() {sessionId, productId, store, identifierType}, Me.catalogProductAttributeMediaListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on completion of the asynchronous media list. It raises
        ''' catalogProductAttributeMediaListCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaListCompleted(Me, New catalogProductAttributeMediaListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal file As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductImageEntity
            ' file names the single image to describe and sits between productId and store in the
            ' request. The five values are mapped to request elements by their position in this
            ' array.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaInfo", New Object() {sessionId, productId, file, store, identifierType})
            ' The reply declares a plain result element rather than an array, so element zero is
            ' cast to a single catalogProductImageEntity.
            Return CType(results(0),catalogProductImageEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal store As String, ByVal identifierType As String)
            ' Overload without user state; it passes Nothing so the completed event carries no
            ' caller tag.
            Me.catalogProductAttributeMediaInfoAsync(sessionId, productId, file, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaInfoAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' Lazily binds the media info completion handler to its field on the first
            ' asynchronous request.
            If (Me.catalogProductAttributeMediaInfoOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaInfoOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaInfoOperationCompleted
            End If
            ' Non-blocking counterpart of the media info call, carrying the same five arguments in
            ' the same order.
            Me.InvokeAsync("catalogProductAttributeMediaInfo", New Object() {sessionId, productId, file, store, identifierType}, Me.catalogProductAttributeMediaInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the finished media info call's outcome into
        ''' catalogProductAttributeMediaInfoCompletedEventArgs and raises the matching event.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaInfoCompleted(Me, New catalogProductAttributeMediaInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaTypesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaTypesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaTypes(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal setId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductAttributeMediaTypeEntity()
            ' setId is the only argument besides the session. Each complexObjectArray item in the
            ' reply becomes one catalogProductAttributeMediaTypeEntity in the returned array.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaTypes", New Object() {sessionId, setId})
            Return CType(results(0),catalogProductAttributeMediaTypeEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaTypesAsync(ByVal sessionId As String, ByVal setId As String)
            ' Delegates to the three-argument overload with Nothing as the user state.
            Me.catalogProductAttributeMediaTypesAsync(sessionId, setId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaTypesAsync(ByVal sessionId As String, ByVal setId As String, ByVal userState As Object)
            ' The delegate for the media types handler is created once and reused by all later
            ' asynchronous media type requests on this proxy.
            If (Me.catalogProductAttributeMediaTypesOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaTypesOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaTypesOperationCompleted
            End If
            ' Sends the same two values as the blocking media types call, but without waiting for
            ' the reply.
            Me.InvokeAsync("catalogProductAttributeMediaTypes", New Object() {sessionId, setId}, Me.catalogProductAttributeMediaTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogProductAttributeMediaTypesCompleted with the reply, error, cancel flag and
        ''' user state taken from the library's completion arguments.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaTypesOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaTypesCompleted(Me, New catalogProductAttributeMediaTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductAttributeMediaCreateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' data carries the new image's details as a catalogProductAttributeMediaCreateEntity
            ' serialized under an unqualified data element. The String in element zero of the
            ' reply is returned unchanged.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaCreate", New Object() {sessionId, productId, data, store, identifierType})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaCreateAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogProductAttributeMediaCreateEntity, ByVal store As String, ByVal identifierType As String)
            ' Shorter create overload that passes Nothing for the user state.
            Me.catalogProductAttributeMediaCreateAsync(sessionId, productId, data, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaCreateAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogProductAttributeMediaCreateEntity, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' Binds the create handler on the first asynchronous create and keeps it for later
            ' calls.
            If (Me.catalogProductAttributeMediaCreateOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaCreateOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaCreateOperationCompleted
            End If
            ' The create request is started without blocking. The argument order sessionId,
            ' productId, data, store, identifierType must match the synchronous create.
            Me.InvokeAsync("catalogProductAttributeMediaCreate", New Object() {sessionId, productId, data, store, identifierType}, Me.catalogProductAttributeMediaCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Hands the String result or the failure of an asynchronous create to
        ''' catalogProductAttributeMediaCreateCompleted subscribers.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaCreateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaCreateCompleted(Me, New catalogProductAttributeMediaCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal file As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductAttributeMediaCreateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Update reuses catalogProductAttributeMediaCreateEntity for its data. It adds file,
            ' which names the image to change, between productId and data in the request.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaUpdate", New Object() {sessionId, productId, file, data, store, identifierType})
            ' The Integer in element zero is unboxed and returned; this method attaches no meaning
            ' to its value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal data As catalogProductAttributeMediaCreateEntity, ByVal store As String, ByVal identifierType As String)
            ' Forwards the six update arguments plus a Nothing user state.
            Me.catalogProductAttributeMediaUpdateAsync(sessionId, productId, file, data, store, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaUpdateAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal data As catalogProductAttributeMediaCreateEntity, ByVal store As String, ByVal identifierType As String, ByVal userState As Object)
            ' Lazily creates the media update's completion delegate, as for the other operations.
            If (Me.catalogProductAttributeMediaUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaUpdateOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaUpdateOperationCompleted
            End If
            ' Six-element argument array in the same order as the blocking media update, sent
            ' without waiting.
            Me.InvokeAsync("catalogProductAttributeMediaUpdate", New Object() {sessionId, productId, file, data, store, identifierType}, Me.catalogProductAttributeMediaUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogProductAttributeMediaUpdateCompleted once the asynchronous media update
        ''' ends, with any failure in Error instead of a thrown exception.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaUpdateCompleted(Me, New catalogProductAttributeMediaUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeMediaRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeMediaRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeMediaRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal file As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The remove request carries no store element. Its four values are session, product,
            ' file and identifierType, in that order.
            Dim results() As Object = Me.Invoke("catalogProductAttributeMediaRemove", New Object() {sessionId, productId, file, identifierType})
            ' Returns the unboxed Integer from the reply; a fault would already have been thrown
            ' by Invoke before this line.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaRemoveAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal identifierType As String)
            ' Overload without a user state; the full overload receives Nothing.
            Me.catalogProductAttributeMediaRemoveAsync(sessionId, productId, file, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeMediaRemoveAsync(ByVal sessionId As String, ByVal productId As String, ByVal file As String, ByVal identifierType As String, ByVal userState As Object)
            ' The remove handler's delegate is built on the first asynchronous remove and kept in
            ' its field.
            If (Me.catalogProductAttributeMediaRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeMediaRemoveOperationCompleted = AddressOf Me.OncatalogProductAttributeMediaRemoveOperationCompleted
            End If
            ' Asynchronous remove with the same four positional arguments as the blocking call.
            Me.InvokeAsync("catalogProductAttributeMediaRemove", New Object() {sessionId, productId, file, identifierType}, Me.catalogProductAttributeMediaRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the outcome of an asynchronous remove to
        ''' catalogProductAttributeMediaRemoveCompleted subscribers.
        ''' </summary>
        Private Sub OncatalogProductAttributeMediaRemoveOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductAttributeMediaRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductAttributeMediaRemoveCompleted(Me, New catalogProductAttributeMediaRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductLinkEntity()
            ' Here type comes before productId, unlike the other product calls where productId
            ' directly follows sessionId. Swapping the two in this array would put each value into
            ' the wrong request element.
            Dim results() As Object = Me.Invoke("catalogProductLinkList", New Object() {sessionId, type, productId, identifierType})
            ' Each complexObjectArray item in the reply becomes one catalogProductLinkEntity. A
            ' reply without a result element yields Nothing.
            Return CType(results(0),catalogProductLinkEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkListAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal identifierType As String)
            ' Forwards the link list request with Nothing as its user state.
            Me.catalogProductLinkListAsync(sessionId, type, productId, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkListAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal identifierType As String, ByVal userState As Object)
            ' Creates the link list completion delegate once, on the first asynchronous link list
            ' request.
            If (Me.catalogProductLinkListOperationCompleted Is Nothing) Then
                Me.catalogProductLinkListOperationCompleted = AddressOf Me.OncatalogProductLinkListOperationCompleted
            End If
            ' The non-blocking link list keeps the same type-before-productId order as the
            ' synchronous version.
            Me.InvokeAsync("catalogProductLinkList", New Object() {sessionId, type, productId, identifierType}, Me.catalogProductLinkListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished link list call into catalogProductLinkListCompleted, carrying its
        ''' results, error, cancel flag and user state to subscribers.
        ''' </summary>
        Private Sub OncatalogProductLinkListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductLinkListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogProductLinkListCompleted(Me, New catalogProductLinkListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
