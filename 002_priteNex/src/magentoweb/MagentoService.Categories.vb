' Wraps the category operations of a SOAP service in the urn:Magento namespace as methods on a
' SoapHttpClientProtocol proxy, each with a blocking form and an event-based asynchronous form. A
' blocking call packs its arguments into an object array and hands it to Invoke, which serializes
' a wrapped literal request, sends it, and decodes the reply; the method then casts element 0 of
' the returned array to its declared result type. An asynchronous call caches a per-operation
' completion callback in a field the first time it is needed, and passes that callback to
' InvokeAsync together with an optional userState. When the reply arrives, the callback raises the
' operation's Completed event with the results, the error, the cancellation flag and the
' userState. Every operation takes sessionId as its first argument and passes it through
' unchanged.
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
        ''' Starts the category-level request without blocking and returns at once. The four request
        ''' values are sent in the order website, store, categoryId, and that order must match the
        ''' parameter order of the blocking operation with the same name, because the serializer
        ''' maps array positions to parameters. None of the values is checked here, so a Nothing is
        ''' passed on as it is.
        ''' </summary>
        Public Overloads Sub catalogCategoryLevelAsync(ByVal sessionId As String, ByVal website As String, ByVal store As String, ByVal categoryId As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous call of this operation. Later
            ' calls on the same proxy instance reuse the cached delegate, so every call shares one
            ' completion handler.
            If (Me.catalogCategoryLevelOperationCompleted Is Nothing) Then
                Me.catalogCategoryLevelOperationCompleted = AddressOf Me.OncatalogCategoryLevelOperationCompleted
            End If
            ' The callback is posted through the synchronization context that was current when
            ' this call was made. When the call comes from a UI thread, the Completed event is
            ' therefore raised on that thread. The same userState object is the key that
            ' CancelAsync uses to cancel this call, and a non-Nothing userState must be unique
            ' among calls that are still pending.
            Me.InvokeAsync("catalogCategoryLevel", New Object() {sessionId, website, store, categoryId}, Me.catalogCategoryLevelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion notification into the typed category-level event. It runs
        ''' once for each finished asynchronous call, whether that call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OncatalogCategoryLevelOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when no handler is attached. In that case no
            ' event args are built, and the outcome of the call, including any error, is dropped
            ' without notice.
            If (Not (Me.catalogCategoryLevelCompletedEvent) Is Nothing) Then
                ' The parameter is typed Object because all callbacks share one signature.
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the transport failed or the server returned a SOAP fault. A
                ' handler should check Error and Cancelled before it reads a result from the args.
                RaiseEvent catalogCategoryLevelCompleted(Me, New catalogCategoryLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute tells the serializer how to build the message: the parameters are wrapped
        ''' in a catalogCategoryInfoRequestParam element, and the reply is read from
        ''' catalogCategoryInfoResponseParam, both in urn:Magento. The parameters are sent as
        ''' unqualified literal child elements, and the SOAPAction header is empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal attributes() As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogCategoryInfo
            ' Invoke blocks until the reply is parsed, and it throws on a fault or a transport
            ' error instead of returning. The string must equal this method's own name, because
            ' Invoke uses it to look up the method's SOAP attributes on the proxy; if one is
            ' renamed without the other, the call fails. The attributes array is written as a
            ' wrapper element with one complexObjectArray child for each entry.
            Dim results() As Object = Me.Invoke("catalogCategoryInfo", New Object() {sessionId, categoryId, store, attributes})
            ' Element 0 of the results holds the decoded result element. If the reply carried no
            ' result, the cast yields Nothing rather than throwing.
            Return CType(results(0),catalogCategoryInfo)
        End Function
        
        ''' <summary>
        ''' This is a convenience overload that forwards with userState Nothing. A call like
        ''' catalogCategoryInfoAsync(sid, 12, "default", attrs) behaves exactly like the
        ''' five-argument form with Nothing as its last argument.
        ''' </summary>
        Public Overloads Sub catalogCategoryInfoAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal store As String, ByVal attributes() As String)
            Me.catalogCategoryInfoAsync(sessionId, categoryId, store, attributes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the info request and returns at once. The Integer categoryId is boxed into the
        ''' argument array, and it is serialized as an integer element, just as in the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub catalogCategoryInfoAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal store As String, ByVal attributes() As String, ByVal userState As Object)
            ' Lazy creation means the callback field stays Nothing until the first asynchronous
            ' info call on this instance.
            If (Me.catalogCategoryInfoOperationCompleted Is Nothing) Then
                Me.catalogCategoryInfoOperationCompleted = AddressOf Me.OncatalogCategoryInfoOperationCompleted
            End If
            ' The argument order sessionId, categoryId, store, attributes must stay the same as in
            ' the blocking method. Reordering the array would send values under the wrong element
            ' names.
            Me.InvokeAsync("catalogCategoryInfo", New Object() {sessionId, categoryId, store, attributes}, Me.catalogCategoryInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryInfoCompleted with the raw results array. The typed args object
        ''' turns that array into the decoded category info.
        ''' </summary>
        Private Sub OncatalogCategoryInfoOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the info reply is discarded.
            If (Not (Me.catalogCategoryInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryInfoCompleted(Me, New catalogCategoryInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a category under parentId from the fields in categoryData. The store value is
        ''' sent last, and the method returns the integer the service places in its result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parentId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryData As catalogCategoryEntityCreate, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' parentId comes before categoryData in the array, mirroring the declared parameters.
            ' For example, (sid, 3, data, "default") produces the parentId element 3 followed by
            ' the serialized categoryData element.
            Dim results() As Object = Me.Invoke("catalogCategoryCreate", New Object() {sessionId, parentId, categoryData, store})
            ' CType of a missing result to Integer gives 0, so a reply without a result value
            ' shows up as 0 rather than as an exception.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with no userState. Such calls cannot be told apart by
        ''' userState in the Completed handler.
        ''' </summary>
        Public Overloads Sub catalogCategoryCreateAsync(ByVal sessionId As String, ByVal parentId As Integer, ByVal categoryData As catalogCategoryEntityCreate, ByVal store As String)
            Me.catalogCategoryCreateAsync(sessionId, parentId, categoryData, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the create request asynchronously. The categoryData object is placed in the
        ''' argument array by reference, so changes made to it before serialization runs may be
        ''' sent.
        ''' </summary>
        Public Overloads Sub catalogCategoryCreateAsync(ByVal sessionId As String, ByVal parentId As Integer, ByVal categoryData As catalogCategoryEntityCreate, ByVal store As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so creating the create callback does
            ' not touch the callbacks of the other operations.
            If (Me.catalogCategoryCreateOperationCompleted Is Nothing) Then
                Me.catalogCategoryCreateOperationCompleted = AddressOf Me.OncatalogCategoryCreateOperationCompleted
            End If
            ' Completion is reported through catalogCategoryCreateCompleted, not through a return
            ' value. The new result is available only from the event args.
            Me.InvokeAsync("catalogCategoryCreate", New Object() {sessionId, parentId, categoryData, store}, Me.catalogCategoryCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished create call in catalogCategoryCreateCompletedEventArgs, carrying the
        ''' error and cancellation state alongside the results.
        ''' </summary>
        Private Sub OncatalogCategoryCreateOperationCompleted(ByVal arg As Object)
            ' The event args are built only when at least one handler is attached.
            If (Not (Me.catalogCategoryCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryCreateCompleted(Me, New catalogCategoryCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Updates an existing category. It reuses the catalogCategoryEntityCreate type for the new
        ''' field values, and it returns the Boolean result of the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryData As catalogCategoryEntityCreate, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The categoryId is sent in the same position that parentId takes in the create call.
            ' The two arrays have the same shape but carry different element names.
            Dim results() As Object = Me.Invoke("catalogCategoryUpdate", New Object() {sessionId, categoryId, categoryData, store})
            ' When the result is missing, the cast yields False. A reply without a value therefore
            ' looks the same as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This is a shorthand for the five-argument update overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryUpdateAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal categoryData As catalogCategoryEntityCreate, ByVal store As String)
            Me.catalogCategoryUpdateAsync(sessionId, categoryId, categoryData, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update asynchronously and returns before the request is sent.
        ''' </summary>
        Public Overloads Sub catalogCategoryUpdateAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal categoryData As catalogCategoryEntityCreate, ByVal store As String, ByVal userState As Object)
            ' The update callback is created once and reused by every later asynchronous update on
            ' this proxy.
            If (Me.catalogCategoryUpdateOperationCompleted Is Nothing) Then
                Me.catalogCategoryUpdateOperationCompleted = AddressOf Me.OncatalogCategoryUpdateOperationCompleted
            End If
            ' The element order sessionId, categoryId, categoryData, store must stay the same as
            ' in catalogCategoryUpdate.
            Me.InvokeAsync("catalogCategoryUpdate", New Object() {sessionId, categoryId, categoryData, store}, Me.catalogCategoryUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the finished update into catalogCategoryUpdateCompleted.
        ''' </summary>
        Private Sub OncatalogCategoryUpdateOperationCompleted(ByVal arg As Object)
            ' When there are no subscribers, the finished update is ignored, including any fault.
            If (Not (Me.catalogCategoryUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryUpdateCompleted(Me, New catalogCategoryUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Moves a category under a new parent. Unlike the two ids, afterId is typed as String, so
        ''' it is written exactly as given, and Nothing is passed on unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryMoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryMoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryMove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal parentId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal afterId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' For example, catalogCategoryMove(sid, 7, 3, "5") builds {sid, 7, 3, "5"}. That array
            ' is sent as categoryId 7, parentId 3 and afterId 5 inside
            ' catalogCategoryMoveRequestParam.
            Dim results() As Object = Me.Invoke("catalogCategoryMove", New Object() {sessionId, categoryId, parentId, afterId})
            ' The Boolean result is taken from element 0, and a missing value gives False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload, passing Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryMoveAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal parentId As Integer, ByVal afterId As String)
            Me.catalogCategoryMoveAsync(sessionId, categoryId, parentId, afterId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the move asynchronously. Cancelling it through CancelAsync requires a distinct
        ''' userState here.
        ''' </summary>
        Public Overloads Sub catalogCategoryMoveAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal parentId As Integer, ByVal afterId As String, ByVal userState As Object)
            ' The move callback is created only on the first asynchronous move.
            If (Me.catalogCategoryMoveOperationCompleted Is Nothing) Then
                Me.catalogCategoryMoveOperationCompleted = AddressOf Me.OncatalogCategoryMoveOperationCompleted
            End If
            ' The argument array must list categoryId before parentId, as in the blocking move.
            Me.InvokeAsync("catalogCategoryMove", New Object() {sessionId, categoryId, parentId, afterId}, Me.catalogCategoryMoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryMoveCompleted once the move request finishes or fails.
        ''' </summary>
        Private Sub OncatalogCategoryMoveOperationCompleted(ByVal arg As Object)
            ' The check on the backing field skips all work when nobody listens.
            If (Not (Me.catalogCategoryMoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryMoveCompleted(Me, New catalogCategoryMoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a category by its id. Only the session and the id are sent, and the method
        ''' returns the Boolean result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryDeleteRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryDeleteResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryDelete(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' A two-element array maps to the sessionId and categoryId child elements of
            ' catalogCategoryDeleteRequestParam.
            Dim results() As Object = Me.Invoke("catalogCategoryDelete", New Object() {sessionId, categoryId})
            ' A missing result casts to False, as in the other Boolean operations here.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A userState-free shorthand for the asynchronous delete.
        ''' </summary>
        Public Overloads Sub catalogCategoryDeleteAsync(ByVal sessionId As String, ByVal categoryId As Integer)
            Me.catalogCategoryDeleteAsync(sessionId, categoryId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete request. userState is stored with the pending call and returned
        ''' unchanged in the event args.
        ''' </summary>
        Public Overloads Sub catalogCategoryDeleteAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal userState As Object)
            ' The callback is created once per proxy instance.
            If (Me.catalogCategoryDeleteOperationCompleted Is Nothing) Then
                Me.catalogCategoryDeleteOperationCompleted = AddressOf Me.OncatalogCategoryDeleteOperationCompleted
            End If
            ' The delete call goes out with just two values, in the same order as in the blocking
            ' form.
            Me.InvokeAsync("catalogCategoryDelete", New Object() {sessionId, categoryId}, Me.catalogCategoryDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished delete call and raises catalogCategoryDeleteCompleted.
        ''' </summary>
        Private Sub OncatalogCategoryDeleteOperationCompleted(ByVal arg As Object)
            ' With no handlers attached, the completion is dropped.
            If (Not (Me.catalogCategoryDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryDeleteCompleted(Me, New catalogCategoryDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists the products assigned to a category in a store. The reply's result element is read
        ''' as an array whose complexObjectArray children each become one catalogAssignedProduct.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryAssignedProductsRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryAssignedProductsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryAssignedProducts(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogAssignedProduct()
            ' The three values are sent as the sessionId, categoryId and store elements, in that
            ' order.
            Dim results() As Object = Me.Invoke("catalogCategoryAssignedProducts", New Object() {sessionId, categoryId, store})
            ' If the reply holds no array, the cast returns Nothing rather than an empty array, so
            ' callers should test for Nothing before reading Length.
            Return CType(results(0),catalogAssignedProduct())
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryAssignedProductsAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal store As String)
            Me.catalogCategoryAssignedProductsAsync(sessionId, categoryId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the assigned-products query. The array reaches the caller only through the
        ''' Completed event args.
        ''' </summary>
        Public Overloads Sub catalogCategoryAssignedProductsAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal store As String, ByVal userState As Object)
            ' This is lazy, one-time creation of the assigned-products callback.
            If (Me.catalogCategoryAssignedProductsOperationCompleted Is Nothing) Then
                Me.catalogCategoryAssignedProductsOperationCompleted = AddressOf Me.OncatalogCategoryAssignedProductsOperationCompleted
            End If
            ' The operation name string must match the blocking method's name so that InvokeAsync
            ' can find the SOAP metadata for it.
            Me.InvokeAsync("catalogCategoryAssignedProducts", New Object() {sessionId, categoryId, store}, Me.catalogCategoryAssignedProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryAssignedProductsCompleted with the raw results. The typed args
        ''' class interprets the product array.
        ''' </summary>
        Private Sub OncatalogCategoryAssignedProductsOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached.
            If (Not (Me.catalogCategoryAssignedProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryAssignedProductsCompleted(Me, New catalogCategoryAssignedProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Assigns a product to a category. productId, position and identifierType are all strings
        ''' and are sent verbatim, so the service, not this proxy, interprets identifierType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryAssignProductRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryAssignProductResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryAssignProduct(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal position As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Five values are sent in declaration order; swapping position and identifierType
            ' would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("catalogCategoryAssignProduct", New Object() {sessionId, categoryId, productId, position, identifierType})
            ' Returns the service's Boolean result, or False when the reply has none.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A shorthand that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub catalogCategoryAssignProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal position As String, ByVal identifierType As String)
            Me.catalogCategoryAssignProductAsync(sessionId, categoryId, productId, position, identifierType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the assign request asynchronously with the same five values as the blocking form.
        ''' </summary>
        Public Overloads Sub catalogCategoryAssignProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal position As String, ByVal identifierType As String, ByVal userState As Object)
            ' The assign callback is shared by all asynchronous assign calls on this instance.
            If (Me.catalogCategoryAssignProductOperationCompleted Is Nothing) Then
                Me.catalogCategoryAssignProductOperationCompleted = AddressOf Me.OncatalogCategoryAssignProductOperationCompleted
            End If
            ' The order of the values in the array is the only link between each argument and its
            ' element name.
            Me.InvokeAsync("catalogCategoryAssignProduct", New Object() {sessionId, categoryId, productId, position, identifierType}, Me.catalogCategoryAssignProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryAssignProductCompleted for a finished assign call.
        ''' </summary>
        Private Sub OncatalogCategoryAssignProductOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the assign outcome is discarded.
            If (Not (Me.catalogCategoryAssignProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryAssignProductCompleted(Me, New catalogCategoryAssignProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list as the assign operation but calls the
        ''' catalogCategoryUpdateProduct operation. Only the method name and the request and
        ''' response element names differ between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryUpdateProductRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryUpdateProductResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryUpdateProduct(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal position As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Because the two operations share a parameter shape, the operation name string is all
            ' that keeps an update from being sent as an assign.
            Dim results() As Object = Me.Invoke("catalogCategoryUpdateProduct", New Object() {sessionId, categoryId, productId, position, identifierType})
            ' A missing result becomes False after the cast.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryUpdateProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal position As String, ByVal identifierType As String)
            Me.catalogCategoryUpdateProductAsync(sessionId, categoryId, productId, position, identifierType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update-product request without waiting for the reply.
        ''' </summary>
        Public Overloads Sub catalogCategoryUpdateProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal position As String, ByVal identifierType As String, ByVal userState As Object)
            ' The callback is created on first use and cached afterwards.
            If (Me.catalogCategoryUpdateProductOperationCompleted Is Nothing) Then
                Me.catalogCategoryUpdateProductOperationCompleted = AddressOf Me.OncatalogCategoryUpdateProductOperationCompleted
            End If
            ' The array order matches catalogCategoryUpdateProduct: sessionId, categoryId,
            ' productId, position, identifierType.
            Me.InvokeAsync("catalogCategoryUpdateProduct", New Object() {sessionId, categoryId, productId, position, identifierType}, Me.catalogCategoryUpdateProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryUpdateProductCompleted once the call ends.
        ''' </summary>
        Private Sub OncatalogCategoryUpdateProductOperationCompleted(ByVal arg As Object)
            ' The event args are skipped when no handler is attached.
            If (Not (Me.catalogCategoryUpdateProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryUpdateProductCompleted(Me, New catalogCategoryUpdateProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes a product from a category. It takes no position, and productId and
        ''' identifierType are sent as strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryRemoveProductRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryRemoveProductResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryRemoveProduct(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal categoryId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The four values map to the child elements of
            ' catalogCategoryRemoveProductRequestParam in the order given.
            Dim results() As Object = Me.Invoke("catalogCategoryRemoveProduct", New Object() {sessionId, categoryId, productId, identifierType})
            ' The Boolean result defaults to False when no value comes back.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A shorthand for the asynchronous remove with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryRemoveProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal identifierType As String)
            Me.catalogCategoryRemoveProductAsync(sessionId, categoryId, productId, identifierType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the remove request asynchronously.
        ''' </summary>
        Public Overloads Sub catalogCategoryRemoveProductAsync(ByVal sessionId As String, ByVal categoryId As Integer, ByVal productId As String, ByVal identifierType As String, ByVal userState As Object)
            ' The remove callback is created once per proxy instance.
            If (Me.catalogCategoryRemoveProductOperationCompleted Is Nothing) Then
                Me.catalogCategoryRemoveProductOperationCompleted = AddressOf Me.OncatalogCategoryRemoveProductOperationCompleted
            End If
            ' The array omits position, unlike the assign and update-product calls.
            Me.InvokeAsync("catalogCategoryRemoveProduct", New Object() {sessionId, categoryId, productId, identifierType}, Me.catalogCategoryRemoveProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryRemoveProductCompleted with the outcome of the call.
        ''' </summary>
        Private Sub OncatalogCategoryRemoveProductOperationCompleted(ByVal arg As Object)
            ' Does nothing when the event has no subscribers.
            If (Not (Me.catalogCategoryRemoveProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryRemoveProductCompleted(Me, New catalogCategoryRemoveProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a store value for the session and returns the integer result of the service. The
        ''' store is passed as a string, so an empty or Nothing value goes to the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryAttributeCurrentStoreRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryAttributeCurrentStoreResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryAttributeCurrentStore(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Only sessionId and store are serialized.
            Dim results() As Object = Me.Invoke("catalogCategoryAttributeCurrentStore", New Object() {sessionId, store})
            ' A reply without a result gives 0 after the Integer cast.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryAttributeCurrentStoreAsync(ByVal sessionId As String, ByVal store As String)
            Me.catalogCategoryAttributeCurrentStoreAsync(sessionId, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the current-store request asynchronously.
        ''' </summary>
        Public Overloads Sub catalogCategoryAttributeCurrentStoreAsync(ByVal sessionId As String, ByVal store As String, ByVal userState As Object)
            ' The callback is created only on the first asynchronous current-store call.
            If (Me.catalogCategoryAttributeCurrentStoreOperationCompleted Is Nothing) Then
                Me.catalogCategoryAttributeCurrentStoreOperationCompleted = AddressOf Me.OncatalogCategoryAttributeCurrentStoreOperationCompleted
            End If
            ' The argument order is sessionId first, then store, as in the blocking method.
            Me.InvokeAsync("catalogCategoryAttributeCurrentStore", New Object() {sessionId, store}, Me.catalogCategoryAttributeCurrentStoreOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryAttributeCurrentStoreCompleted for the finished request.
        ''' </summary>
        Private Sub OncatalogCategoryAttributeCurrentStoreOperationCompleted(ByVal arg As Object)
            ' The event args are built only if a handler exists.
            If (Not (Me.catalogCategoryAttributeCurrentStoreCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryAttributeCurrentStoreCompleted(Me, New catalogCategoryAttributeCurrentStoreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists the category attributes and takes only the session id. The result is read as an
        ''' array of catalogAttributeEntity, one for each complexObjectArray element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogCategoryAttributeListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogCategoryAttributeListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogCategoryAttributeList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogAttributeEntity()
            ' A one-element array is still required, because Invoke always takes the parameters as
            ' an array.
            Dim results() As Object = Me.Invoke("catalogCategoryAttributeList", New Object() {sessionId})
            ' The cast returns Nothing when the reply has no array.
            Return CType(results(0),catalogAttributeEntity())
        End Function
        
        ''' <summary>
        ''' A shorthand with userState Nothing.
        ''' </summary>
        Public Overloads Sub catalogCategoryAttributeListAsync(ByVal sessionId As String)
            Me.catalogCategoryAttributeListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the attribute-list request asynchronously.
        ''' </summary>
        Public Overloads Sub catalogCategoryAttributeListAsync(ByVal sessionId As String, ByVal userState As Object)
            ' The attribute-list callback is created once and reused.
            If (Me.catalogCategoryAttributeListOperationCompleted Is Nothing) Then
                Me.catalogCategoryAttributeListOperationCompleted = AddressOf Me.OncatalogCategoryAttributeListOperationCompleted
            End If
            ' The array holds only the sessionId, wrapped inside
            ' catalogCategoryAttributeListRequestParam.
            Me.InvokeAsync("catalogCategoryAttributeList", New Object() {sessionId}, Me.catalogCategoryAttributeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogCategoryAttributeListCompleted, the last of the completion handlers here.
        ''' It follows the same pattern of checking for subscribers, casting, and raising typed
        ''' args.
        ''' </summary>
        Private Sub OncatalogCategoryAttributeListOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the attribute list is dropped.
            If (Not (Me.catalogCategoryAttributeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catalogCategoryAttributeListCompleted(Me, New catalogCategoryAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
