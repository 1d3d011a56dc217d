' Wraps remote SOAP operations for product links, product attributes and sales orders as methods
' of the web service client class. Most operations come in a blocking form and an event-based
' non-blocking form; the order-comment operation's completion handler is bound here but not
' defined in this part of the class. The blocking function hands its arguments, in declared order,
' to the base class Invoke. Invoke serializes them into a wrapped literal request in the
' urn:Magento namespace and returns the response values; element 0 is cast to the declared return
' type. Each non-blocking pair forwards to an overload taking userState, which lazily caches one
' callback delegate per operation and starts InvokeAsync. That callback unpacks the completion
' arguments and raises the operation's Completed event only when a handler is attached.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkAssignRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkAssignResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkAssign(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal linkedProductId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductLinkEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Invoke finds this method by the name in the string to read its SOAP attributes, so
            ' the string must match the function name exactly. The object array must list the
            ' parameters in their declared order, because they are serialized by position into the
            ' catalogProductLinkAssignRequestParam wrapper. A SOAP fault returned by the server
            ' surfaces as an exception thrown from this call, not as a return value.
            Dim results() As Object = Me.Invoke("catalogProductLinkAssign", New Object() {sessionId, type, productId, linkedProductId, data, identifierType})
            ' Element 0 of the returned array is the unwrapped result element. If the response
            ' carries no result, CType of Nothing to String yields Nothing rather than an empty
            ' string, so callers should allow for a null value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkAssignAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal data As catalogProductLinkEntity, ByVal identifierType As String)
            ' Passes Nothing as userState, so a Completed handler cannot tell apart several
            ' overlapping calls started through this overload.
            Me.catalogProductLinkAssignAsync(sessionId, type, productId, linkedProductId, data, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkAssignAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal data As catalogProductLinkEntity, ByVal identifierType As String, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in a field, so later calls
            ' reuse the same delegate instead of allocating a new one each time.
            If (Me.catalogProductLinkAssignOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below. InvokeAsync takes a
                ' SendOrPostCallback, so the bound method must accept a single Object argument.
                Me.catalogProductLinkAssignOperationCompleted = AddressOf Me.OncatalogProductLinkAssignOperationCompleted
            End If
            ' InvokeAsync returns at once and runs the request in the background. The callback is
            ' posted back through the synchronization context captured at this call, so in a UI
            ' application the Completed event fires on the thread that started the call.
            Me.InvokeAsync("catalogProductLinkAssign", New Object() {sessionId, type, productId, linkedProductId, data, identifierType}, Me.catalogProductLinkAssignOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous assign finishes, whether it succeeded, failed or was
        ''' cancelled. Its argument is the InvokeCompletedEventArgs supplied by the base class.
        ''' </summary>
        Private Sub OncatalogProductLinkAssignOperationCompleted(ByVal arg As Object)
            ' VB generates catalogProductLinkAssignCompletedEvent as the hidden backing field of
            ' the catalogProductLinkAssignCompleted event. When no handler is attached, the field
            ' is Nothing and the whole outcome, including any error, is discarded.
            If (Not (Me.catalogProductLinkAssignCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback receives its argument typed as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed unchanged into the
                ' operation-specific arguments type, which the handler reads instead of the raw
                ' completion object.
                RaiseEvent catalogProductLinkAssignCompleted(Me, New catalogProductLinkAssignCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal linkedProductId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductLinkEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends the same six values in the same order as the assign call, but inside the
            ' catalogProductLinkUpdateRequestParam wrapper. The string must stay equal to the
            ' method name so that Invoke's lookup succeeds.
            Dim results() As Object = Me.Invoke("catalogProductLinkUpdate", New Object() {sessionId, type, productId, linkedProductId, data, identifierType})
            ' A missing result element converts to Nothing, not to an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkUpdateAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal data As catalogProductLinkEntity, ByVal identifierType As String)
            ' Forwards to the full overload with a Nothing userState.
            Me.catalogProductLinkUpdateAsync(sessionId, type, productId, linkedProductId, data, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkUpdateAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal data As catalogProductLinkEntity, ByVal identifierType As String, ByVal userState As Object)
            ' Lazily creates and caches the update callback so that repeated asynchronous updates
            ' share one delegate.
            If (Me.catalogProductLinkUpdateOperationCompleted Is Nothing) Then
                ' Binds the update completion handler defined just below.
                Me.catalogProductLinkUpdateOperationCompleted = AddressOf Me.OncatalogProductLinkUpdateOperationCompleted
            End If
            ' Starts the update without blocking. The argument order matches the synchronous
            ' version, so both calls produce the same request body.
            Me.InvokeAsync("catalogProductLinkUpdate", New Object() {sessionId, type, productId, linkedProductId, data, identifierType}, Me.catalogProductLinkUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the update call; it follows the same flow as the assign
        ''' callback.
        ''' </summary>
        Private Sub OncatalogProductLinkUpdateOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached; otherwise the result and any
            ' exception are dropped silently.
            If (Not (Me.catalogProductLinkUpdateCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw results array, the error, the cancel flag and the caller's
                ' userState into the update-specific event arguments.
                RaiseEvent catalogProductLinkUpdateCompleted(Me, New catalogProductLinkUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal linkedProductId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal identifierType As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Remove sends five values and no data entity, so the array has five elements. Adding
            ' or reordering a parameter needs the same change both here and in the asynchronous
            ' overload.
            Dim results() As Object = Me.Invoke("catalogProductLinkRemove", New Object() {sessionId, type, productId, linkedProductId, identifierType})
            ' A result that is absent from the response comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkRemoveAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal identifierType As String)
            ' Supplies Nothing as the state object and delegates to the full overload.
            Me.catalogProductLinkRemoveAsync(sessionId, type, productId, linkedProductId, identifierType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkRemoveAsync(ByVal sessionId As String, ByVal type As String, ByVal productId As String, ByVal linkedProductId As String, ByVal identifierType As String, ByVal userState As Object)
            ' The remove callback is created only once per client instance and then reused.
            If (Me.catalogProductLinkRemoveOperationCompleted Is Nothing) Then
                ' Links the cached delegate to the remove completion handler.
                Me.catalogProductLinkRemoveOperationCompleted = AddressOf Me.OncatalogProductLinkRemoveOperationCompleted
            End If
            ' The five-element array must mirror the synchronous call exactly, or the background
            ' request would be serialized differently.
            Me.InvokeAsync("catalogProductLinkRemove", New Object() {sessionId, type, productId, linkedProductId, identifierType}, Me.catalogProductLinkRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class once the background remove completes or fails.
        ''' </summary>
        Private Sub OncatalogProductLinkRemoveOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, nothing is raised and an error from the remove goes
            ' unreported.
            If (Not (Me.catalogProductLinkRemoveCompletedEvent) Is Nothing) Then
                ' Narrows the Object argument to the completion arguments the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the remove-specific argument type and raises the event with
                ' this client as the sender.
                RaiseEvent catalogProductLinkRemoveCompleted(Me, New catalogProductLinkRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkTypesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkTypesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkTypes(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
            System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> String()
            ' Only the session identifier is sent, as the single element of the parameter array.
            Dim results() As Object = Me.Invoke("catalogProductLinkTypes", New Object() {sessionId})
            ' The result arrives as repeated complexObjectArray items inside a result element.
            ' IsNullable false means null entries are omitted rather than written as nil. If the
            ' response has no result element, the cast yields Nothing rather than a zero-length
            ' array, so check for Nothing before reading Length.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkTypesAsync(ByVal sessionId As String)
            ' Starts the call with no userState.
            Me.catalogProductLinkTypesAsync(sessionId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkTypesAsync(ByVal sessionId As String, ByVal userState As Object)
            ' Lazily creates the link-types callback and stores it for reuse.
            If (Me.catalogProductLinkTypesOperationCompleted Is Nothing) Then
                ' Binds the link-types completion handler.
                Me.catalogProductLinkTypesOperationCompleted = AddressOf Me.OncatalogProductLinkTypesOperationCompleted
            End If
            ' Non-blocking variant; its one-element array matches the synchronous request.
            Me.InvokeAsync("catalogProductLinkTypes", New Object() {sessionId}, Me.catalogProductLinkTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished link-types call from the base class.
        ''' </summary>
        Private Sub OncatalogProductLinkTypesOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when no handler is subscribed to catalogProductLinkTypesCompleted.
            If (Not (Me.catalogProductLinkTypesCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the completion arguments type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw results array through; the event-argument type is what exposes it
                ' to the handler.
                RaiseEvent catalogProductLinkTypesCompleted(Me, New catalogProductLinkTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductLinkAttributesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductLinkAttributesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductLinkAttributes(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal type As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
            System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductLinkAttributeEntity()
            ' Sends two values: the session and the type string, in that order.
            Dim results() As Object = Me.Invoke("catalogProductLinkAttributes", New Object() {sessionId, type})
            ' Converts element 0 to an array of catalogProductLinkAttributeEntity. The array is
            ' built from complexObjectArray items, and an absent result element gives Nothing
            ' rather than an empty array.
            Return CType(results(0),catalogProductLinkAttributeEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkAttributesAsync(ByVal sessionId As String, ByVal type As String)
            ' Forwards with no userState to the full overload.
            Me.catalogProductLinkAttributesAsync(sessionId, type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductLinkAttributesAsync(ByVal sessionId As String, ByVal type As String, ByVal userState As Object)
            ' The attributes callback is allocated once and then cached in its field.
            If (Me.catalogProductLinkAttributesOperationCompleted Is Nothing) Then
                ' Points the cached delegate at the attributes completion handler.
                Me.catalogProductLinkAttributesOperationCompleted = AddressOf Me.OncatalogProductLinkAttributesOperationCompleted
            End If
            ' Both the name string and the two-element array must match the synchronous call.
            Me.InvokeAsync("catalogProductLinkAttributes", New Object() {sessionId, type}, Me.catalogProductLinkAttributesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous attributes call.
        ''' </summary>
        Private Sub OncatalogProductLinkAttributesOperationCompleted(ByVal arg As Object)
            ' Does nothing when catalogProductLinkAttributesCompleted has no subscribers.
            If (Not (Me.catalogProductLinkAttributesCompletedEvent) Is Nothing) Then
                ' The base class passes its completion arguments as Object, so they are cast back
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the results, error, cancel flag and userState carried over
                ' unchanged.
                RaiseEvent catalogProductLinkAttributesCompleted(Me, New catalogProductLinkAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductAttributeEntityToCreate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends the session and a catalogProductAttributeEntityToCreate object. The serializer
            ' writes the object's members as child elements of the unqualified data element.
            Dim results() As Object = Me.Invoke("catalogProductAttributeCreate", New Object() {sessionId, data})
            ' The created attribute's identifier comes back as a string. A missing result converts
            ' to Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeCreateAsync(ByVal sessionId As String, ByVal data As catalogProductAttributeEntityToCreate)
            ' Convenience overload that passes Nothing as the state object.
            Me.catalogProductAttributeCreateAsync(sessionId, data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeCreateAsync(ByVal sessionId As String, ByVal data As catalogProductAttributeEntityToCreate, ByVal userState As Object)
            ' Ensures the create callback exists before the first asynchronous create.
            If (Me.catalogProductAttributeCreateOperationCompleted Is Nothing) Then
                ' Binds the create completion handler.
                Me.catalogProductAttributeCreateOperationCompleted = AddressOf Me.OncatalogProductAttributeCreateOperationCompleted
            End If
            ' Starts the create in the background, with the same two-value array as the blocking
            ' call.
            Me.InvokeAsync("catalogProductAttributeCreate", New Object() {sessionId, data}, Me.catalogProductAttributeCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Base-class callback for the finished create operation.
        ''' </summary>
        Private Sub OncatalogProductAttributeCreateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to catalogProductAttributeCreateCompleted, the outcome is
            ' discarded.
            If (Not (Me.catalogProductAttributeCreateCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion details into the create-specific arguments and raises the
                ' event.
                RaiseEvent catalogProductAttributeCreateCompleted(Me, New catalogProductAttributeCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attribute As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductAttributeEntityToUpdate) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Sends three values: session, attribute string, and the update entity, in that order.
            Dim results() As Object = Me.Invoke("catalogProductAttributeUpdate", New Object() {sessionId, attribute, data})
            ' Converts to Boolean. CType of Nothing to Boolean yields False, so a response without
            ' a result reads the same as an explicit false.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeUpdateAsync(ByVal sessionId As String, ByVal attribute As String, ByVal data As catalogProductAttributeEntityToUpdate)
            ' Delegates with a Nothing userState.
            Me.catalogProductAttributeUpdateAsync(sessionId, attribute, data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeUpdateAsync(ByVal sessionId As String, ByVal attribute As String, ByVal data As catalogProductAttributeEntityToUpdate, ByVal userState As Object)
            ' The update callback is created lazily and kept for later calls.
            If (Me.catalogProductAttributeUpdateOperationCompleted Is Nothing) Then
                ' Associates the cached delegate with the attribute-update completion handler.
                Me.catalogProductAttributeUpdateOperationCompleted = AddressOf Me.OncatalogProductAttributeUpdateOperationCompleted
            End If
            ' Non-blocking form of the attribute update, with an array identical to the
            ' synchronous one.
            Me.InvokeAsync("catalogProductAttributeUpdate", New Object() {sessionId, attribute, data}, Me.catalogProductAttributeUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the attribute update finishes in the background.
        ''' </summary>
        Private Sub OncatalogProductAttributeUpdateOperationCompleted(ByVal arg As Object)
            ' No event is raised, and any error is lost, if nothing is subscribed.
            If (Not (Me.catalogProductAttributeUpdateCompletedEvent) Is Nothing) Then
                ' Narrows the Object argument to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises catalogProductAttributeUpdateCompleted, carrying the raw results array
                ' and the caller's userState.
                RaiseEvent catalogProductAttributeUpdateCompleted(Me, New catalogProductAttributeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attribute As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Sends the session and the attribute string as a two-element array.
            Dim results() As Object = Me.Invoke("catalogProductAttributeRemove", New Object() {sessionId, attribute})
            ' As with update, an absent result converts to False because CType of Nothing to
            ' Boolean gives the default value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeRemoveAsync(ByVal sessionId As String, ByVal attribute As String)
            ' Short overload that supplies Nothing for userState.
            Me.catalogProductAttributeRemoveAsync(sessionId, attribute, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeRemoveAsync(ByVal sessionId As String, ByVal attribute As String, ByVal userState As Object)
            ' Creates the remove-attribute callback once and reuses it afterwards.
            If (Me.catalogProductAttributeRemoveOperationCompleted Is Nothing) Then
                ' Binds the attribute-removal completion handler.
                Me.catalogProductAttributeRemoveOperationCompleted = AddressOf Me.OncatalogProductAttributeRemoveOperationCompleted
            End If
            ' Starts removal in the background, using the same arguments as the blocking version.
            Me.InvokeAsync("catalogProductAttributeRemove", New Object() {sessionId, attribute}, Me.catalogProductAttributeRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of the asynchronous attribute removal.
        ''' </summary>
        Private Sub OncatalogProductAttributeRemoveOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.catalogProductAttributeRemoveCompletedEvent) Is Nothing) Then
                ' Casts the callback argument back to the base completion type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in the removal-specific arguments and raises the event.
                RaiseEvent catalogProductAttributeRemoveCompleted(Me, New catalogProductAttributeRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attribute As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductAttributeEntity
            ' Sends session and attribute; the response's result element is deserialized into a
            ' catalogProductAttributeEntity.
            Dim results() As Object = Me.Invoke("catalogProductAttributeInfo", New Object() {sessionId, attribute})
            ' A response without a result yields Nothing here, not an empty entity.
            Return CType(results(0),catalogProductAttributeEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeInfoAsync(ByVal sessionId As String, ByVal attribute As String)
            ' Starts the info call with a Nothing userState.
            Me.catalogProductAttributeInfoAsync(sessionId, attribute, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeInfoAsync(ByVal sessionId As String, ByVal attribute As String, ByVal userState As Object)
            ' The info callback is built on the first asynchronous request only.
            If (Me.catalogProductAttributeInfoOperationCompleted Is Nothing) Then
                ' Connects the cached delegate to the info completion handler.
                Me.catalogProductAttributeInfoOperationCompleted = AddressOf Me.OncatalogProductAttributeInfoOperationCompleted
            End If
            ' Background form of the info request, with arguments in the same order.
            Me.InvokeAsync("catalogProductAttributeInfo", New Object() {sessionId, attribute}, Me.catalogProductAttributeInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completed info request from the base class.
        ''' </summary>
        Private Sub OncatalogProductAttributeInfoOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when no one handles catalogProductAttributeInfoCompleted.
            If (Not (Me.catalogProductAttributeInfoCompletedEvent) Is Nothing) Then
                ' Recovers the completion arguments from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the info event, carrying over results, error, cancel flag and userState.
                RaiseEvent catalogProductAttributeInfoCompleted(Me, New catalogProductAttributeInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
            System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> salesOrderListEntity()
            ' The parameter shares its name with its type, filters; VB reads the As clause as the
            ' type, so the declaration is valid. The filters object is serialized as a child
            ' element after the session identifier.
            Dim results() As Object = Me.Invoke("salesOrderList", New Object() {sessionId, filters})
            ' Converts to an array of salesOrderListEntity built from complexObjectArray items. If
            ' the result element is missing, the array is Nothing, so a caller looping over it
            ' should check for Nothing first.
            Return CType(results(0),salesOrderListEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderListAsync(ByVal sessionId As String, ByVal filters As filters)
            ' Passes Nothing as the state object to the full overload.
            Me.salesOrderListAsync(sessionId, filters, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderListAsync(ByVal sessionId As String, ByVal filters As filters, ByVal userState As Object)
            ' The order-list callback is allocated lazily and cached.
            If (Me.salesOrderListOperationCompleted Is Nothing) Then
                ' Binds the order-list completion handler.
                Me.salesOrderListOperationCompleted = AddressOf Me.OnsalesOrderListOperationCompleted
            End If
            ' Starts the order listing without blocking; the filters object is serialized when the
            ' request is sent.
            Me.InvokeAsync("salesOrderList", New Object() {sessionId, filters}, Me.salesOrderListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called when the background order listing completes.
        ''' </summary>
        Private Sub OnsalesOrderListOperationCompleted(ByVal arg As Object)
            ' Nothing happens when salesOrderListCompleted has no subscribers.
            If (Not (Me.salesOrderListCompletedEvent) Is Nothing) Then
                ' Casts the callback argument to the base completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the order-list event with the unmodified results array.
                RaiseEvent salesOrderListCompleted(Me, New salesOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> salesOrderEntity
            ' Sends the session and the order identifier string as the two request values.
            Dim results() As Object = Me.Invoke("salesOrderInfo", New Object() {sessionId, orderIncrementId})
            ' Casts element 0 to salesOrderEntity; an absent result gives Nothing.
            Return CType(results(0),salesOrderEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderInfoAsync(ByVal sessionId As String, ByVal orderIncrementId As String)
            ' Supplies Nothing as userState.
            Me.salesOrderInfoAsync(sessionId, orderIncrementId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderInfoAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal userState As Object)
            ' Creates the order-info callback only if it has not been created before.
            If (Me.salesOrderInfoOperationCompleted Is Nothing) Then
                ' Links the cached delegate to the order-info completion handler.
                Me.salesOrderInfoOperationCompleted = AddressOf Me.OnsalesOrderInfoOperationCompleted
            End If
            ' Asynchronous counterpart with the same two arguments in the same order.
            Me.InvokeAsync("salesOrderInfo", New Object() {sessionId, orderIncrementId}, Me.salesOrderInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous order-info call.
        ''' </summary>
        Private Sub OnsalesOrderInfoOperationCompleted(ByVal arg As Object)
            ' Skips raising when salesOrderInfoCompleted has no handler, which discards any error.
            If (Not (Me.salesOrderInfoCompletedEvent) Is Nothing) Then
                ' Narrows the argument to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises salesOrderInfoCompleted, carrying the outcome and the caller's state.
                RaiseEvent salesOrderInfoCompleted(Me, New salesOrderInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="salesOrderAddCommentRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="salesOrderAddCommentResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function salesOrderAddComment(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal orderIncrementId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal status As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal comment As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal notify As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlIgnoreAttribute()> ByVal notifySpecified As Boolean) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' notifySpecified is marked XmlIgnore, so it is never sent as an element of its own.
            ' Instead, it tells the serializer whether to write notify at all. For example, with
            ' notify = 1 and notifySpecified = False, the request carries no notify element.
            Dim results() As Object = Me.Invoke("salesOrderAddComment", New Object() {sessionId, orderIncrementId, status, comment, notify, notifySpecified})
            ' Converts the result to Integer. CType of Nothing to Integer yields 0, so a missing
            ' result is indistinguishable from a returned zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub salesOrderAddCommentAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal status As String, ByVal comment As String, ByVal notify As Integer, ByVal notifySpecified As Boolean)
            ' Forwards all six values plus a Nothing userState.
            Me.salesOrderAddCommentAsync(sessionId, orderIncrementId, status, comment, notify, notifySpecified, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub salesOrderAddCommentAsync(ByVal sessionId As String, ByVal orderIncrementId As String, ByVal status As String, ByVal comment As String, ByVal notify As Integer, ByVal notifySpecified As Boolean, ByVal userState As Object)
            ' The comment callback is created lazily and then reused by later calls.
            If (Me.salesOrderAddCommentOperationCompleted Is Nothing) Then
                ' Binds the completion handler for this operation. InvokeAsync needs a delegate
                ' that takes a single Object.
                Me.salesOrderAddCommentOperationCompleted = AddressOf Me.OnsalesOrderAddCommentOperationCompleted
            End If
            ' notifySpecified stays in the same array position as in the synchronous call, so the
            ' flag governs notify identically in both paths.
            Me.InvokeAsync("salesOrderAddComment", New Object() {sessionId, orderIncrementId, status, comment, notify, notifySpecified}, Me.salesOrderAddCommentOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
