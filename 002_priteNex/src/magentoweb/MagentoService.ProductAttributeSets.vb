' Exposes Magento SOAP operations on custom option values, attribute sets, attribute set groups,
' attribute options and product types as client methods of MagentoService. Most operations come in
' three parts: a blocking function that calls the base class Invoke and casts the first result
' element, a pair of Async subs that pass the same positional argument array to InvokeAsync, and a
' private handler that wraps the base class completion data in a typed event args and raises the
' matching Completed event. The blocking and async paths share only the operation name string,
' which the base class uses to find the attributed method and its serialization rules. Each async
' operation caches its own callback delegate in a field.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Passes Nothing as the user state, so completions started through this overload cannot be
        ''' told apart by a token of the caller's own.
        ''' </summary>
        Public Overloads Sub catalogProductCustomOptionValueUpdateAsync(ByVal sessionId As String, ByVal valueId As String, ByVal data As catalogProductCustomOptionValueUpdateEntity, ByVal store As String)
            Me.catalogProductCustomOptionValueUpdateAsync(sessionId, valueId, data, store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the value update without blocking. Control returns at once, and the outcome
        ''' arrives later through the private completion handler below, which raises the Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub catalogProductCustomOptionValueUpdateAsync(ByVal sessionId As String, ByVal valueId As String, ByVal data As catalogProductCustomOptionValueUpdateEntity, ByVal store As String, ByVal userState As Object)
            ' Creates the callback delegate on the first async call only and keeps it in the
            ' field, so every later call reuses the same delegate instead of building a new one.
            If (Me.catalogProductCustomOptionValueUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionValueUpdateOperationCompleted = AddressOf Me.OncatalogProductCustomOptionValueUpdateOperationCompleted
            End If
            ' The string must name the synchronous method on this class, because the base class
            ' uses reflection to read that method's SOAP attributes. The array is matched to its
            ' parameters by position, so the order sessionId, valueId, data, store must not
            ' change.
            Me.InvokeAsync("catalogProductCustomOptionValueUpdate", New Object() {sessionId, valueId, data, store}, Me.catalogProductCustomOptionValueUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the update call. Under the event-based async pattern
        ''' it is posted through the operation's synchronization context rather than called on an
        ''' arbitrary worker thread.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionValueUpdateOperationCompleted(ByVal arg As Object)
            ' In Visual Basic the hidden backing field of an event is its name plus "Event". When
            ' no handler is attached, the field is Nothing and the result is dropped without
            ' building event args.
            If (Not (Me.catalogProductCustomOptionValueUpdateCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as an Object, so it is cast back to
                ' InvokeCompletedEventArgs to reach the results, error, cancel flag and state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four pieces unchanged. When Error is set or Cancelled is true, the
                ' handler sees that through the args, and no exception is thrown here.
                RaiseEvent catalogProductCustomOptionValueUpdateCompleted(Me, New catalogProductCustomOptionValueUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses an empty SOAPAction and the document/literal wrapped style: the arguments go inside
        ''' a request element in the urn:Magento namespace, and the reply is read from the named
        ''' response element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionValueRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionValueRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionValueRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal valueId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Blocks until the server replies. A SOAP fault or transport failure surfaces as an
            ' exception from Invoke, so no result is returned in those cases.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionValueRemove", New Object() {sessionId, valueId})
            ' The first element holds the deserialized "result" element. With Option Strict Off,
            ' CType turns a missing value (Nothing) into 0, so a reply without a result reads the
            ' same as an explicit 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Two-argument form that supplies Nothing as the user state, for callers that need no
        ''' token to match the completion.
        ''' </summary>
        Public Overloads Sub catalogProductCustomOptionValueRemoveAsync(ByVal sessionId As String, ByVal valueId As String)
            Me.catalogProductCustomOptionValueRemoveAsync(sessionId, valueId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's userState is handed to the base class and returned in the completion args.
        ''' This lets one handler match several outstanding remove calls to their requests.
        ''' </summary>
        Public Overloads Sub catalogProductCustomOptionValueRemoveAsync(ByVal sessionId As String, ByVal valueId As String, ByVal userState As Object)
            ' The delegate for value removal is set up once and then reused. It is kept separate
            ' from the update delegate, so each operation's completion goes to its own handler.
            If (Me.catalogProductCustomOptionValueRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionValueRemoveOperationCompleted = AddressOf Me.OncatalogProductCustomOptionValueRemoveOperationCompleted
            End If
            ' Sends the same two-element array as the blocking call, in the same order, because
            ' both resolve to the catalogProductCustomOptionValueRemove method signature.
            Me.InvokeAsync("catalogProductCustomOptionValueRemove", New Object() {sessionId, valueId}, Me.catalogProductCustomOptionValueRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class completion into the typed remove event. The typed args receive the
        ''' raw Results array, not an unpacked integer.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionValueRemoveOperationCompleted(ByVal arg As Object)
            ' Raising the event with no subscribers would do nothing, so this check only skips
            ' building the args in that case.
            If (Not (Me.catalogProductCustomOptionValueRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the sender as Me, so a handler attached to several service instances can
                ' tell which client finished.
                RaiseEvent catalogProductCustomOptionValueRemoveCompleted(Me, New catalogProductCustomOptionValueRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maps to the attribute set create request. The new set's identifier comes back as a
        ''' string result element in the urn:Magento namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetCreateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetCreateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetCreate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeSetName As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal skeletonSetId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Arguments are sent as the server expects them, in the order session, name, skeleton
            ' set id. The skeleton set id is a string here, so any numeric form is the caller's
            ' responsibility.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetCreate", New Object() {sessionId, attributeSetName, skeletonSetId})
            ' A String cast keeps a missing result as Nothing rather than an empty string, so
            ' callers checking for success should test for Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the four-argument overload with no user state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetCreateAsync(ByVal sessionId As String, ByVal attributeSetName As String, ByVal skeletonSetId As String)
            Me.catalogProductAttributeSetCreateAsync(sessionId, attributeSetName, skeletonSetId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts attribute set creation asynchronously. The created id reaches subscribers of
        ''' catalogProductAttributeSetCreateCompleted through the typed args.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetCreateAsync(ByVal sessionId As String, ByVal attributeSetName As String, ByVal skeletonSetId As String, ByVal userState As Object)
            ' The create callback field starts out Nothing and is filled on the first async
            ' request.
            If (Me.catalogProductAttributeSetCreateOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetCreateOperationCompleted = AddressOf Me.OncatalogProductAttributeSetCreateOperationCompleted
            End If
            ' The name string must match the blocking method name exactly. A typo would make the
            ' base class fail to find the method metadata instead of sending a wrong request.
            Me.InvokeAsync("catalogProductAttributeSetCreate", New Object() {sessionId, attributeSetName, skeletonSetId}, Me.catalogProductAttributeSetCreateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for attribute set creation, run once per InvokeAsync call that used the
        ''' create delegate.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetCreateOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when nothing is listening for
            ' catalogProductAttributeSetCreateCompleted.
            If (Not (Me.catalogProductAttributeSetCreateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the same object the caller passed in, or Nothing when the short
                ' overload was used.
                RaiseEvent catalogProductAttributeSetCreateCompleted(Me, New catalogProductAttributeSetCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes an attribute set. The forceProductsRemove flag is declared as a string, so it
        ''' travels as element text exactly as supplied, not as an XML boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeSetId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal forceProductsRemove As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Three positional arguments: session, set id, force flag. Swapping the two string ids
            ' would still serialize and be sent, since both have the same type.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetRemove", New Object() {sessionId, attributeSetId, forceProductsRemove})
            ' An integer status is read from the reply. A reply with no result element is cast to
            ' 0, as for the other integer-returning calls.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Four-argument overload. It forwards to the full form with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetRemoveAsync(ByVal sessionId As String, ByVal attributeSetId As String, ByVal forceProductsRemove As String)
            Me.catalogProductAttributeSetRemoveAsync(sessionId, attributeSetId, forceProductsRemove, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking set removal. Errors such as a server fault do not throw here; they appear
        ''' later in the completion args.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetRemoveAsync(ByVal sessionId As String, ByVal attributeSetId As String, ByVal forceProductsRemove As String, ByVal userState As Object)
            ' Caches the removal callback on first use.
            If (Me.catalogProductAttributeSetRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetRemoveOperationCompleted = AddressOf Me.OncatalogProductAttributeSetRemoveOperationCompleted
            End If
            ' The argument array mirrors the synchronous removal call, so both paths send
            ' identical requests for the same inputs.
            Me.InvokeAsync("catalogProductAttributeSetRemove", New Object() {sessionId, attributeSetId, forceProductsRemove}, Me.catalogProductAttributeSetRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the asynchronous attribute set removal.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetRemoveOperationCompleted(ByVal arg As Object)
            ' Attribute set removal is reported only when a subscriber exists.
            If (Not (Me.catalogProductAttributeSetRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class completion fields are copied into the removal-specific args type,
                ' whose shape matches the other completion args in this class.
                RaiseEvent catalogProductAttributeSetRemoveCompleted(Me, New catalogProductAttributeSetRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The list reply is read as an array wrapped in a "result" element. Each entry is a
        ''' "complexObjectArray" item, and IsNullable false means items are not written as explicit
        ''' nil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductAttributeSetEntity()
            ' Only the session id is needed. The array is built fresh on each call, so concurrent
            ' calls do not share argument storage.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetList", New Object() {sessionId})
            ' The deserialized value is already a catalogProductAttributeSetEntity array, so the
            ' cast only changes the static type. A missing result element yields Nothing, which
            ' differs from a zero-length array.
            Return CType(results(0),catalogProductAttributeSetEntity())
        End Function
        
        ''' <summary>
        ''' Forwards to the two-argument overload without a user state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetListAsync(ByVal sessionId As String)
            Me.catalogProductAttributeSetListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous listing of attribute sets. The array arrives in the Results of the
        ''' completion args.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetListAsync(ByVal sessionId As String, ByVal userState As Object)
            ' The list callback field is filled on demand the first time this overload runs.
            If (Me.catalogProductAttributeSetListOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetListOperationCompleted = AddressOf Me.OncatalogProductAttributeSetListOperationCompleted
            End If
            ' Uses the same one-element argument array as the blocking list call.
            Me.InvokeAsync("catalogProductAttributeSetList", New Object() {sessionId}, Me.catalogProductAttributeSetListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the attribute set list request.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetListOperationCompleted(ByVal arg As Object)
            ' Builds and raises the list event only when at least one handler is attached.
            If (Not (Me.catalogProductAttributeSetListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results, whose element 0 holds the entity array when
                ' the call succeeded.
                RaiseEvent catalogProductAttributeSetListCompleted(Me, New catalogProductAttributeSetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an attribute to an attribute set. All five request values, including the sort
        ''' order, go out as unqualified string elements inside the wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetAttributeAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetAttributeAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetAttributeAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeSetId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeGroupId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sortOrder As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Order is session, attribute, set, group, sort order. For example, the inputs "s",
            ' "10", "4", "7", "2" fill positions 0 to 4 in that sequence, matching the declared
            ' parameters one for one.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetAttributeAdd", New Object() {sessionId, attributeId, attributeSetId, attributeGroupId, sortOrder})
            ' The returned number is taken from the first result slot. An empty reply casts to 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Short overload that adds no user state to the five request values.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetAttributeAddAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String, ByVal attributeGroupId As String, ByVal sortOrder As String)
            Me.catalogProductAttributeSetAttributeAddAsync(sessionId, attributeId, attributeSetId, attributeGroupId, sortOrder, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the attribute add without blocking. The sixth argument is only for matching the
        ''' completion and is never sent to the server.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetAttributeAddAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String, ByVal attributeGroupId As String, ByVal sortOrder As String, ByVal userState As Object)
            ' The attribute-add callback is built once for this client instance.
            If (Me.catalogProductAttributeSetAttributeAddOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetAttributeAddOperationCompleted = AddressOf Me.OncatalogProductAttributeSetAttributeAddOperationCompleted
            End If
            ' userState is passed separately from the five-element array, which is why it never
            ' appears in the SOAP request.
            Me.InvokeAsync("catalogProductAttributeSetAttributeAdd", New Object() {sessionId, attributeId, attributeSetId, attributeGroupId, sortOrder}, Me.catalogProductAttributeSetAttributeAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports completion of the attribute-to-set add.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetAttributeAddOperationCompleted(ByVal arg As Object)
            ' Does nothing unless catalogProductAttributeSetAttributeAddCompleted has subscribers.
            If (Not (Me.catalogProductAttributeSetAttributeAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancellation flag and state pass through unchanged for the subscriber
                ' to inspect.
                RaiseEvent catalogProductAttributeSetAttributeAddCompleted(Me, New catalogProductAttributeSetAttributeAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds an option to an attribute. The data entity is serialized as an unqualified child
        ''' element, and a Boolean result is expected back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeAddOptionRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeAddOptionResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeAddOption(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attribute As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductAttributeOptionEntityToAdd) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' The attribute is given as a string, followed by the option entity. The entity object
            ' is serialized as it stands when Invoke runs.
            Dim results() As Object = Me.Invoke("catalogProductAttributeAddOption", New Object() {sessionId, attribute, data})
            ' Casting a missing result to Boolean gives False, so an absent result cannot be told
            ' apart from a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Calls the full async overload with no user state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeAddOptionAsync(ByVal sessionId As String, ByVal attribute As String, ByVal data As catalogProductAttributeOptionEntityToAdd)
            Me.catalogProductAttributeAddOptionAsync(sessionId, attribute, data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous option add. The same data entity reference goes into the argument array, so
        ''' changing it before the request is written may change what is sent.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeAddOptionAsync(ByVal sessionId As String, ByVal attribute As String, ByVal data As catalogProductAttributeOptionEntityToAdd, ByVal userState As Object)
            ' Initializes the add-option callback the first time it is needed.
            If (Me.catalogProductAttributeAddOptionOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeAddOptionOperationCompleted = AddressOf Me.OncatalogProductAttributeAddOptionOperationCompleted
            End If
            ' Positional array of session, attribute and data, in the same order as the blocking
            ' call.
            Me.InvokeAsync("catalogProductAttributeAddOption", New Object() {sessionId, attribute, data}, Me.catalogProductAttributeAddOptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that surfaces the add-option completion as a typed event.
        ''' </summary>
        Private Sub OncatalogProductAttributeAddOptionOperationCompleted(ByVal arg As Object)
            ' Without listeners, the add-option completion is ignored.
            If (Not (Me.catalogProductAttributeAddOptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the base class completion fields into the add-option event args.
                RaiseEvent catalogProductAttributeAddOptionCompleted(Me, New catalogProductAttributeAddOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes an attribute from an attribute set. The request carries the attribute id before
        ''' the set id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetAttributeRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetAttributeRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetAttributeRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeSetId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' The attribute id comes before the set id here, while the attribute add call puts
            ' them in the same order but adds group and sort order after.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetAttributeRemove", New Object() {sessionId, attributeId, attributeSetId})
            ' Reads the integer outcome from the first slot. A missing value casts to 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetAttributeRemoveAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String)
            Me.catalogProductAttributeSetAttributeRemoveAsync(sessionId, attributeId, attributeSetId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts attribute removal from a set in the background. Success or failure is reported
        ''' only through the Completed event.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetAttributeRemoveAsync(ByVal sessionId As String, ByVal attributeId As String, ByVal attributeSetId As String, ByVal userState As Object)
            ' Sets the removal callback once, on first use.
            If (Me.catalogProductAttributeSetAttributeRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetAttributeRemoveOperationCompleted = AddressOf Me.OncatalogProductAttributeSetAttributeRemoveOperationCompleted
            End If
            ' Array order follows the synchronous method's parameters: session, attribute id, set
            ' id.
            Me.InvokeAsync("catalogProductAttributeSetAttributeRemove", New Object() {sessionId, attributeId, attributeSetId}, Me.catalogProductAttributeSetAttributeRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion routine for removing an attribute from a set.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetAttributeRemoveOperationCompleted(ByVal arg As Object)
            ' The check against the event backing field avoids allocating args when no one
            ' subscribes.
            If (Not (Me.catalogProductAttributeSetAttributeRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed removal event with the four base class completion fields.
                RaiseEvent catalogProductAttributeSetAttributeRemoveCompleted(Me, New catalogProductAttributeSetAttributeRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a group inside an attribute set. The group identifier comes back as a string
        ''' result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetGroupAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetGroupAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetGroupAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeSetId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal groupName As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' Sends the set id and the new group name after the session id.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetGroupAdd", New Object() {sessionId, attributeSetId, groupName})
            ' Returns the group id text. Nothing means the reply carried no result element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Overload without a user state token.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupAddAsync(ByVal sessionId As String, ByVal attributeSetId As String, ByVal groupName As String)
            Me.catalogProductAttributeSetGroupAddAsync(sessionId, attributeSetId, groupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking group creation. userState comes back unchanged in the completion args.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupAddAsync(ByVal sessionId As String, ByVal attributeSetId As String, ByVal groupName As String, ByVal userState As Object)
            ' The group-add callback field is assigned only when still Nothing.
            If (Me.catalogProductAttributeSetGroupAddOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetGroupAddOperationCompleted = AddressOf Me.OncatalogProductAttributeSetGroupAddOperationCompleted
            End If
            ' The same three-element payload as the blocking group add.
            Me.InvokeAsync("catalogProductAttributeSetGroupAdd", New Object() {sessionId, attributeSetId, groupName}, Me.catalogProductAttributeSetGroupAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the group-add event when the base class signals completion.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetGroupAddOperationCompleted(ByVal arg As Object)
            ' Skips event raising when no handler is attached.
            If (Not (Me.catalogProductAttributeSetGroupAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results, error, cancellation flag and state for group-add subscribers.
                RaiseEvent catalogProductAttributeSetGroupAddCompleted(Me, New catalogProductAttributeSetGroupAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Renames an existing group. It is identified by the group id, not by the set id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetGroupRenameRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetGroupRenameResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetGroupRename(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal groupId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal groupName As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Positional order is session, group id, new name.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetGroupRename", New Object() {sessionId, groupId, groupName})
            ' The integer reply is cast from the first result slot. An absent result gives 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards the rename with Nothing as the state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupRenameAsync(ByVal sessionId As String, ByVal groupId As String, ByVal groupName As String)
            Me.catalogProductAttributeSetGroupRenameAsync(sessionId, groupId, groupName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a group rename asynchronously. The outcome arrives through the rename Completed
        ''' event.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupRenameAsync(ByVal sessionId As String, ByVal groupId As String, ByVal groupName As String, ByVal userState As Object)
            ' The rename callback is created lazily and kept in its own field.
            If (Me.catalogProductAttributeSetGroupRenameOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetGroupRenameOperationCompleted = AddressOf Me.OncatalogProductAttributeSetGroupRenameOperationCompleted
            End If
            ' Matches the blocking rename call's argument order, so both paths produce the same
            ' request body.
            Me.InvokeAsync("catalogProductAttributeSetGroupRename", New Object() {sessionId, groupId, groupName}, Me.catalogProductAttributeSetGroupRenameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous group rename.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetGroupRenameOperationCompleted(ByVal arg As Object)
            ' Only builds event args when the rename event has a listener.
            If (Not (Me.catalogProductAttributeSetGroupRenameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the rename outcome with the caller's original user state.
                RaiseEvent catalogProductAttributeSetGroupRenameCompleted(Me, New catalogProductAttributeSetGroupRenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes an attribute group. Only the group id follows the session id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeSetGroupRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeSetGroupRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeSetGroupRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeGroupId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Two-element argument array: session and group id.
            Dim results() As Object = Me.Invoke("catalogProductAttributeSetGroupRemove", New Object() {sessionId, attributeGroupId})
            ' Casts the integer status. A reply without a result element yields 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Overload that omits the user state.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupRemoveAsync(ByVal sessionId As String, ByVal attributeGroupId As String)
            Me.catalogProductAttributeSetGroupRemoveAsync(sessionId, attributeGroupId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous group removal. The userState is kept apart from the sent arguments.
        ''' </summary>
        Public Overloads Sub catalogProductAttributeSetGroupRemoveAsync(ByVal sessionId As String, ByVal attributeGroupId As String, ByVal userState As Object)
            ' Caches the group-removal callback after the first use.
            If (Me.catalogProductAttributeSetGroupRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeSetGroupRemoveOperationCompleted = AddressOf Me.OncatalogProductAttributeSetGroupRemoveOperationCompleted
            End If
            ' Sends the same two values as the blocking group removal.
            Me.InvokeAsync("catalogProductAttributeSetGroupRemove", New Object() {sessionId, attributeGroupId}, Me.catalogProductAttributeSetGroupRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler that turns the base class completion into the group-removal event.
        ''' </summary>
        Private Sub OncatalogProductAttributeSetGroupRemoveOperationCompleted(ByVal arg As Object)
            ' Returns without work when no one has subscribed to group-removal completion.
            If (Not (Me.catalogProductAttributeSetGroupRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw Results array, with the removal status in element 0
                ' on success.
                RaiseEvent catalogProductAttributeSetGroupRemoveCompleted(Me, New catalogProductAttributeSetGroupRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists product types. Like the attribute set list, the reply is a "result" array of
        ''' "complexObjectArray" items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductTypeListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductTypeListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductTypeList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductTypeEntity()
            ' Only the session id is sent.
            Dim results() As Object = Me.Invoke("catalogProductTypeList", New Object() {sessionId})
            ' Yields the deserialized type entity array, or Nothing when the reply carries no
            ' result element.
            Return CType(results(0),catalogProductTypeEntity())
        End Function
        
        ''' <summary>
        ''' Forwards to the state-taking overload with Nothing.
        ''' </summary>
        Public Overloads Sub catalogProductTypeListAsync(ByVal sessionId As String)
            Me.catalogProductTypeListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the product type listing without blocking, using its own cached completion
        ''' delegate.
        ''' </summary>
        Public Overloads Sub catalogProductTypeListAsync(ByVal sessionId As String, ByVal userState As Object)
            ' The type-list callback field is assigned on the first async call and reused
            ' afterwards.
            If (Me.catalogProductTypeListOperationCompleted Is Nothing) Then
                Me.catalogProductTypeListOperationCompleted = AddressOf Me.OncatalogProductTypeListOperationCompleted
            End If
            ' One-element array matching the blocking catalogProductTypeList signature. The
            ' callback and userState are handed to the base class for the completion.
            Me.InvokeAsync("catalogProductTypeList", New Object() {sessionId}, Me.catalogProductTypeListOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
