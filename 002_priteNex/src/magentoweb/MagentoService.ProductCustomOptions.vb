' Wraps catalog-attribute and product custom-option operations of a SOAP service in the
' urn:Magento namespace as methods on the MagentoService client proxy, which gets its HTTP
' transport, XML serialization and fault handling from SoapHttpClientProtocol. Each operation has
' a blocking function that packs its arguments into an object array in declared order, calls
' Invoke with its own method name and casts the first slot of the reply back to the declared
' return type. Most operations also have a pair of Async subs. These start the same request
' through InvokeAsync, reuse a completion delegate cached in a per-operation field, and later
' raise a per-operation Completed event with typed event arguments. Every operation takes
' sessionId as its first argument and passes it through unchanged.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal setId As Integer) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogAttributeEntity()
            ' Invoke finds this method's SOAP metadata by the string name, so the literal must
            ' match the function name exactly. The array is mapped by position to the declared
            ' parameters, so the order must stay sessionId, then setId. For example, setId 4 goes
            ' out as an unqualified setId element holding 4 inside a
            ' catalogProductAttributeListRequestParam wrapper. A SOAP fault from the server
            ' surfaces as an exception thrown from here, and nothing is returned.
            Dim results() As Object = Me.Invoke("catalogProductAttributeList", New Object() {sessionId, setId})
            ' The reply's result element is read as an array built from its complexObjectArray
            ' children. results(0) holds the return value because Invoke puts it in the first slot
            ' of the array it returns. If the reply has no result element, the cast yields Nothing
            ' rather than an empty array, so callers should check before looping.
            Return CType(results(0),catalogAttributeEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeListAsync(ByVal sessionId As String, ByVal setId As Integer)
            ' Passing Nothing as userState leaves the completion's UserState empty, so a handler
            ' cannot tell which of several overlapping calls it is answering.
            Me.catalogProductAttributeListAsync(sessionId, setId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeListAsync(ByVal sessionId As String, ByVal setId As Integer, ByVal userState As Object)
            ' The completion delegate is created once and cached in this field, so later calls
            ' hand InvokeAsync the same delegate instead of allocating a new one. The check relies
            ' on the field starting as Nothing.
            If (Me.catalogProductAttributeListOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below to this proxy instance, and the field
                ' keeps that binding for the life of the proxy.
                Me.catalogProductAttributeListOperationCompleted = AddressOf Me.OncatalogProductAttributeListOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the same request as the blocking function in
            ' the background. Its argument array must follow the same order as in
            ' catalogProductAttributeList, because it is mapped by position to that method's
            ' parameters. userState is carried unchanged into the InvokeCompletedEventArgs that
            ' the cached delegate later receives.
            Me.InvokeAsync("catalogProductAttributeList", New Object() {sessionId, setId}, Me.catalogProductAttributeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when InvokeAsync was called. For a Windows
        ''' Forms or WPF caller that is the UI thread, so handlers of the Completed event can touch
        ''' controls directly.
        ''' </summary>
        Private Sub OncatalogProductAttributeListOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing when no handler is attached. In that
            ' case the reply, including any error, is dropped without notice.
            If (Not (Me.catalogProductAttributeListCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes this delegate an InvokeCompletedEventArgs. arg is typed
                ' Object only to fit the SendOrPostCallback signature.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the same object array the blocking call would have read. When Error
                ' is set or Cancelled is true, the result slot cannot be relied on, so handlers
                ' should test those first.
                RaiseEvent catalogProductAttributeListCompleted(Me, New catalogProductAttributeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductAttributeOptionsRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductAttributeOptionsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductAttributeOptions(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal attributeId As Integer, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogAttributeOptionEntity()
            ' Three values go out in the order sessionId, attributeId, store. A Nothing store is
            ' serialized by leaving out its element rather than sending an empty one, since the
            ' element is not marked nullable.
            Dim results() As Object = Me.Invoke("catalogProductAttributeOptions", New Object() {sessionId, attributeId, store})
            ' Each complexObjectArray child of the result element becomes one
            ' catalogAttributeOptionEntity, in document order.
            Return CType(results(0),catalogAttributeOptionEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeOptionsAsync(ByVal sessionId As String, ByVal attributeId As Integer, ByVal store As String)
            ' Delegates to the four-argument overload, so both overloads share one delegate field
            ' and one completion path.
            Me.catalogProductAttributeOptionsAsync(sessionId, attributeId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductAttributeOptionsAsync(ByVal sessionId As String, ByVal attributeId As Integer, ByVal store As String, ByVal userState As Object)
            ' Uses the same lazy pattern as the other operations but with its own field. If two
            ' operations shared a field, the first handler stored would receive the other
            ' operation's replies.
            If (Me.catalogProductAttributeOptionsOperationCompleted Is Nothing) Then
                Me.catalogProductAttributeOptionsOperationCompleted = AddressOf Me.OncatalogProductAttributeOptionsOperationCompleted
            End If
            ' attributeId is boxed as an Integer inside the object array and written as an XML
            ' integer. The string literal selects the metadata that gives the request its
            ' catalogProductAttributeOptionsRequestParam wrapper.
            Me.InvokeAsync("catalogProductAttributeOptions", New Object() {sessionId, attributeId, store}, Me.catalogProductAttributeOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into a catalogProductAttributeOptionsCompleted
        ''' notification; this is the only place in this file that raises that event.
        ''' </summary>
        Private Sub OncatalogProductAttributeOptionsOperationCompleted(ByVal arg As Object)
            ' Checked before the cast and allocation, so a call with no listener costs no extra
            ' work.
            If (Not (Me.catalogProductAttributeOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed in the order Results, Error, Cancelled, UserState,
                ' the same order every completion handler in this file uses for its event-args
                ' constructor.
                RaiseEvent catalogProductAttributeOptionsCompleted(Me, New catalogProductAttributeOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductCustomOptionToAdd, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' data is a single catalogProductCustomOptionToAdd object written as a nested data
            ' element according to its own XML attributes. productId travels as a string, while
            ' the reply is an integer.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionAdd", New Object() {sessionId, productId, data, store})
            ' CType unboxes the integer from the reply. Under VB conversion rules a Nothing slot
            ' becomes 0 instead of throwing, so a 0 here does not prove the server sent 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionAddAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogProductCustomOptionToAdd, ByVal store As String)
            ' Forwards with a Nothing userState, so the completion cannot be matched to this call
            ' by state.
            Me.catalogProductCustomOptionAddAsync(sessionId, productId, data, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionAddAsync(ByVal sessionId As String, ByVal productId As String, ByVal data As catalogProductCustomOptionToAdd, ByVal store As String, ByVal userState As Object)
            ' Fills the add-operation delegate field on first use only; later calls skip straight
            ' to InvokeAsync.
            If (Me.catalogProductCustomOptionAddOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionAddOperationCompleted = AddressOf Me.OncatalogProductCustomOptionAddOperationCompleted
            End If
            ' The data object is captured in the array now but serialized when the request is
            ' sent. Changing its fields before the call completes can therefore alter what goes
            ' over the wire.
            Me.InvokeAsync("catalogProductCustomOptionAdd", New Object() {sessionId, productId, data, store}, Me.catalogProductCustomOptionAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the add operation's completion and forwards it as
        ''' catalogProductCustomOptionAddCompleted.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionAddOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the integer result and any fault are both discarded.
            If (Not (Me.catalogProductCustomOptionAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the untouched Results array, so the integer the blocking
                ' version would return sits in its first slot.
                RaiseEvent catalogProductCustomOptionAddCompleted(Me, New catalogProductCustomOptionAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal optionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductCustomOptionToUpdate, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' optionId names the existing option to change. The order sessionId, optionId, data,
            ' store must match the parameter list and must be kept in step if parameters are added
            ' or reordered.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionUpdate", New Object() {sessionId, optionId, data, store})
            ' The integer result is returned as is; this code gives no meaning to particular
            ' values.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionUpdateAsync(ByVal sessionId As String, ByVal optionId As String, ByVal data As catalogProductCustomOptionToUpdate, ByVal store As String)
            ' Same shape as the other short overloads: it supplies Nothing for userState and
            ' reuses the full overload's logic.
            Me.catalogProductCustomOptionUpdateAsync(sessionId, optionId, data, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionUpdateAsync(ByVal sessionId As String, ByVal optionId As String, ByVal data As catalogProductCustomOptionToUpdate, ByVal store As String, ByVal userState As Object)
            ' Without this guard a new delegate would be created on every call, and the field
            ' would keep changing under pending calls.
            If (Me.catalogProductCustomOptionUpdateOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionUpdateOperationCompleted = AddressOf Me.OncatalogProductCustomOptionUpdateOperationCompleted
            End If
            ' Sends the update in the background with the same four arguments. Completion is
            ' reported through OncatalogProductCustomOptionUpdateOperationCompleted, not through a
            ' return value.
            Me.InvokeAsync("catalogProductCustomOptionUpdate", New Object() {sessionId, optionId, data, store}, Me.catalogProductCustomOptionUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the update operation only; it reads no state other than the event's backing
        ''' field.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductCustomOptionUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any SOAP fault or transport failure; it is not thrown here, only
                ' handed to subscribers.
                RaiseEvent catalogProductCustomOptionUpdateCompleted(Me, New catalogProductCustomOptionUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionTypesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionTypesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionTypes(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductCustomOptionTypesEntity()
            ' Only the session id is sent, so the request wrapper holds a single sessionId
            ' element.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionTypes", New Object() {sessionId})
            ' Returns one catalogProductCustomOptionTypesEntity per complexObjectArray child, or
            ' Nothing when the reply has no result.
            Return CType(results(0),catalogProductCustomOptionTypesEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionTypesAsync(ByVal sessionId As String)
            ' Single-argument convenience overload that passes Nothing as userState.
            Me.catalogProductCustomOptionTypesAsync(sessionId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionTypesAsync(ByVal sessionId As String, ByVal userState As Object)
            ' Lazily sets the types operation's own delegate field.
            If (Me.catalogProductCustomOptionTypesOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionTypesOperationCompleted = AddressOf Me.OncatalogProductCustomOptionTypesOperationCompleted
            End If
            ' A one-element argument array, matching the single parameter of
            ' catalogProductCustomOptionTypes.
            Me.InvokeAsync("catalogProductCustomOptionTypes", New Object() {sessionId}, Me.catalogProductCustomOptionTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the types completion into catalogProductCustomOptionTypesCompleted on the
        ''' caller's synchronization context.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionTypesOperationCompleted(ByVal arg As Object)
            ' Skips raising when nothing is subscribed.
            If (Not (Me.catalogProductCustomOptionTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array result stays boxed inside Results; the typed args own the cast to the
                ' entity array.
                RaiseEvent catalogProductCustomOptionTypesCompleted(Me, New catalogProductCustomOptionTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal productId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductCustomOptionListEntity()
            ' productId and store are both sent as strings, in that order after sessionId, so a
            ' numeric product id must be formatted by the caller.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionList", New Object() {sessionId, productId, store})
            ' Each list entry comes from one complexObjectArray child. An empty result element
            ' yields an empty array, while a missing one yields Nothing.
            Return CType(results(0),catalogProductCustomOptionListEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String)
            ' Forwards to the four-argument overload with Nothing as state.
            Me.catalogProductCustomOptionListAsync(sessionId, productId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionListAsync(ByVal sessionId As String, ByVal productId As String, ByVal store As String, ByVal userState As Object)
            ' The list operation's delegate field is filled once per proxy instance.
            If (Me.catalogProductCustomOptionListOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionListOperationCompleted = AddressOf Me.OncatalogProductCustomOptionListOperationCompleted
            End If
            ' The same three arguments as the blocking list call, in the same order.
            Me.InvokeAsync("catalogProductCustomOptionList", New Object() {sessionId, productId, store}, Me.catalogProductCustomOptionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises catalogProductCustomOptionListCompleted only when a handler exists.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductCustomOptionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are passed through, so a cancelled call still raises the
                ' event and is not silently dropped.
                RaiseEvent catalogProductCustomOptionListCompleted(Me, New catalogProductCustomOptionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal optionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductCustomOptionInfoEntity
            ' Unlike the list calls, this returns a single object: the result element is read
            ' directly as one catalogProductCustomOptionInfoEntity rather than as an array.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionInfo", New Object() {sessionId, optionId, store})
            ' The cast to a class type gives Nothing if the reply's result is empty, and throws if
            ' it holds some other type.
            Return CType(results(0),catalogProductCustomOptionInfoEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionInfoAsync(ByVal sessionId As String, ByVal optionId As String, ByVal store As String)
            ' Passes Nothing as userState to the full overload.
            Me.catalogProductCustomOptionInfoAsync(sessionId, optionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionInfoAsync(ByVal sessionId As String, ByVal optionId As String, ByVal store As String, ByVal userState As Object)
            ' Caches the info operation's completion delegate on first use.
            If (Me.catalogProductCustomOptionInfoOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionInfoOperationCompleted = AddressOf Me.OncatalogProductCustomOptionInfoOperationCompleted
            End If
            ' optionId is sent as a string here as well, matching the blocking call's parameter
            ' type.
            Me.InvokeAsync("catalogProductCustomOptionInfo", New Object() {sessionId, optionId, store}, Me.catalogProductCustomOptionInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for the info operation.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionInfoOperationCompleted(ByVal arg As Object)
            ' The backing field is read once per completion, so handlers added after the reply
            ' arrives miss it.
            If (Not (Me.catalogProductCustomOptionInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single entity sits boxed in the first slot of Results.
                RaiseEvent catalogProductCustomOptionInfoCompleted(Me, New catalogProductCustomOptionInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionRemoveRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionRemoveResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionRemove(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal optionId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Only sessionId and optionId are sent; this operation takes no store argument.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionRemove", New Object() {sessionId, optionId})
            ' The integer reply is unboxed; a Nothing slot becomes 0 under VB conversion rules.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionRemoveAsync(ByVal sessionId As String, ByVal optionId As String)
            ' Convenience overload with a Nothing userState.
            Me.catalogProductCustomOptionRemoveAsync(sessionId, optionId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionRemoveAsync(ByVal sessionId As String, ByVal optionId As String, ByVal userState As Object)
            ' The remove operation keeps its own delegate field, separate from the add and update
            ' ones.
            If (Me.catalogProductCustomOptionRemoveOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionRemoveOperationCompleted = AddressOf Me.OncatalogProductCustomOptionRemoveOperationCompleted
            End If
            ' Starts the removal in the background; the server-side outcome is known only when the
            ' completion handler runs.
            Me.InvokeAsync("catalogProductCustomOptionRemove", New Object() {sessionId, optionId}, Me.catalogProductCustomOptionRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the removal's completion as catalogProductCustomOptionRemoveCompleted.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionRemoveOperationCompleted(ByVal arg As Object)
            ' A removal started with no subscriber still runs on the server, but its outcome is
            ' not reported.
            If (Not (Me.catalogProductCustomOptionRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer outcome stays inside Results for subscribers to read.
                RaiseEvent catalogProductCustomOptionRemoveCompleted(Me, New catalogProductCustomOptionRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionValueListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionValueListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionValueList(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal optionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> catalogProductCustomOptionValueListEntity()
            ' Sends sessionId, optionId and store in that order; the reply is an array of value
            ' entries for that option.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionValueList", New Object() {sessionId, optionId, store})
            ' Gives one catalogProductCustomOptionValueListEntity per complexObjectArray child, in
            ' document order.
            Return CType(results(0),catalogProductCustomOptionValueListEntity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueListAsync(ByVal sessionId As String, ByVal optionId As String, ByVal store As String)
            ' Forwards with Nothing as userState.
            Me.catalogProductCustomOptionValueListAsync(sessionId, optionId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueListAsync(ByVal sessionId As String, ByVal optionId As String, ByVal store As String, ByVal userState As Object)
            ' The value-list operation's delegate is created only when this field is still
            ' Nothing.
            If (Me.catalogProductCustomOptionValueListOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionValueListOperationCompleted = AddressOf Me.OncatalogProductCustomOptionValueListOperationCompleted
            End If
            ' The argument order matches catalogProductCustomOptionValueList.
            Me.InvokeAsync("catalogProductCustomOptionValueList", New Object() {sessionId, optionId, store}, Me.catalogProductCustomOptionValueListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the value-list operation.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionValueListOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductCustomOptionValueListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the boxed entity array along with any error.
                RaiseEvent catalogProductCustomOptionValueListCompleted(Me, New catalogProductCustomOptionValueListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionValueAddRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionValueAddResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionValueAdd(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal optionId As String, <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> ByVal data() As catalogProductCustomOptionValueAddEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' data is an array written through XmlArray: a data element with one
            ' complexObjectArray child per entry, so an array of two entries becomes two children
            ' in the same order. A Nothing array leaves the data element out.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionValueAdd", New Object() {sessionId, optionId, data, store})
            ' Unboxes the integer reply; a Nothing slot reads as 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueAddAsync(ByVal sessionId As String, ByVal optionId As String, ByVal data() As catalogProductCustomOptionValueAddEntity, ByVal store As String)
            ' Forwards the array unchanged with a Nothing userState.
            Me.catalogProductCustomOptionValueAddAsync(sessionId, optionId, data, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueAddAsync(ByVal sessionId As String, ByVal optionId As String, ByVal data() As catalogProductCustomOptionValueAddEntity, ByVal store As String, ByVal userState As Object)
            ' Lazily sets the value-add operation's own delegate field.
            If (Me.catalogProductCustomOptionValueAddOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionValueAddOperationCompleted = AddressOf Me.OncatalogProductCustomOptionValueAddOperationCompleted
            End If
            ' The array is passed by reference inside the object array, so editing its entries
            ' before the request is sent changes what is serialized.
            Me.InvokeAsync("catalogProductCustomOptionValueAdd", New Object() {sessionId, optionId, data, store}, Me.catalogProductCustomOptionValueAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the value-add completion into catalogProductCustomOptionValueAddCompleted.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionValueAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductCustomOptionValueAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer outcome is carried in Results without conversion.
                RaiseEvent catalogProductCustomOptionValueAddCompleted(Me, New catalogProductCustomOptionValueAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionValueInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionValueInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionValueInfo(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal valueId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> catalogProductCustomOptionValueInfoEntity
            ' valueId, not optionId, picks the record here; the reply is a single entity, not an
            ' array.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionValueInfo", New Object() {sessionId, valueId, store})
            ' The cast returns Nothing when the result is empty and throws on a mismatched type.
            Return CType(results(0),catalogProductCustomOptionValueInfoEntity)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueInfoAsync(ByVal sessionId As String, ByVal valueId As String, ByVal store As String)
            ' Convenience overload passing Nothing as userState.
            Me.catalogProductCustomOptionValueInfoAsync(sessionId, valueId, store, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catalogProductCustomOptionValueInfoAsync(ByVal sessionId As String, ByVal valueId As String, ByVal store As String, ByVal userState As Object)
            ' The value-info operation's delegate is created once and reused.
            If (Me.catalogProductCustomOptionValueInfoOperationCompleted Is Nothing) Then
                Me.catalogProductCustomOptionValueInfoOperationCompleted = AddressOf Me.OncatalogProductCustomOptionValueInfoOperationCompleted
            End If
            ' Three arguments in the same order as the blocking value-info call.
            Me.InvokeAsync("catalogProductCustomOptionValueInfo", New Object() {sessionId, valueId, store}, Me.catalogProductCustomOptionValueInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the value-info operation.
        ''' </summary>
        Private Sub OncatalogProductCustomOptionValueInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catalogProductCustomOptionValueInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single entity stays boxed in Results for the typed args.
                RaiseEvent catalogProductCustomOptionValueInfoCompleted(Me, New catalogProductCustomOptionValueInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="catalogProductCustomOptionValueUpdateRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="catalogProductCustomOptionValueUpdateResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catalogProductCustomOptionValueUpdate(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal valueId As String, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal data As catalogProductCustomOptionValueUpdateEntity, <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal store As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Integer
            ' Sends sessionId, valueId, a single catalogProductCustomOptionValueUpdateEntity and
            ' store, in that order. The data object is written as a nested element, and a Nothing
            ' store omits its element.
            Dim results() As Object = Me.Invoke("catalogProductCustomOptionValueUpdate", New Object() {sessionId, valueId, data, store})
            ' Returns the unboxed integer reply, or 0 when the reply slot is Nothing; a SOAP fault
            ' throws before this line is reached.
            Return CType(results(0),Integer)
        End Function
        
    End Class
    
End Namespace
