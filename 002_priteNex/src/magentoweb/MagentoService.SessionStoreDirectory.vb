' Client-side proxy methods for a SOAP service in the urn:Magento namespace, with each operation
' offered both as a blocking function and as an event-based asynchronous call. A blocking function
' packs its arguments, in declared order, into an object array and passes it with the operation
' name to the inherited Invoke; it then casts element 0 of the returned array to the declared
' result type. Each pair of async overloads funnels into the userState overload, which creates a
' completion delegate on first use, caches it in a per-operation field and hands it to
' InvokeAsync. That delegate later rewraps the framework's InvokeCompletedEventArgs into an
' operation-specific event args object and raises the matching event. Every operation here except
' login and startSession takes a sessionId string as its first argument, so callers need one
' before they can use the rest.
Namespace magentoweb
    
    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The empty first argument leaves the SOAPAction empty. Wrapped style with literal use
        ''' serializes the three parameters as child elements of a callParam element in urn:Magento.
        ''' The Unqualified form on each parameter and on the result keeps those children out of
        ''' that namespace. The reply is read from callResponseParam, and its result child becomes
        ''' the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="callParam", RequestNamespace:="urn:Magento", ResponseElementName:="callResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [call](<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal apiPath As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal args As Object) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Object
            ' Invoke matches array entries to the method's parameters by position, so the order
            ' sessionId, apiPath, args must follow the signature. It blocks until the response
            ' arrives and raises a SOAP fault as an exception rather than returning it.
            Dim results() As Object = Me.Invoke("call", New Object() {sessionId, apiPath, args})
            ' Element 0 of the results array holds the return value. The cast to Object changes
            ' nothing, so whatever the serializer built for the untyped result is returned
            ' unconverted.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Supplying Nothing as userState means the completion event carries no state that could
        ''' tell this request apart from other pending call requests.
        ''' </summary>
        Public Overloads Sub callAsync(ByVal sessionId As String, ByVal apiPath As String, ByVal args As Object)
            Me.callAsync(sessionId, apiPath, args, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created only on the first async call and stored, so later
        ''' calls reuse the same instance instead of allocating a new one per request.
        ''' </summary>
        Public Overloads Sub callAsync(ByVal sessionId As String, ByVal apiPath As String, ByVal args As Object, ByVal userState As Object)
            If (Me.callOperationCompleted Is Nothing) Then
                Me.callOperationCompleted = AddressOf Me.OncallOperationCompleted
            End If
            ' Returns at once, and a server fault arrives through OncallOperationCompleted rather
            ' than being thrown here. The argument array must keep the same order as in the
            ' blocking form.
            Me.InvokeAsync("call", New Object() {sessionId, apiPath, args}, Me.callOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. If nothing is subscribed to callCompleted, the result
        ''' and any error are discarded without notice.
        ''' </summary>
        Private Sub OncallOperationCompleted(ByVal arg As Object)
            If (Not (Me.callCompletedEvent) Is Nothing) Then
                ' The framework delivers its InvokeCompletedEventArgs typed as Object, so it must
                ' be cast back before Results, Error, Cancelled and UserState can be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are passed through unchanged, so a handler should check Error
                ' and Cancelled first and can use UserState to match the completion to the
                ' callAsync request that started it.
                RaiseEvent callCompleted(Me, New callCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding as call, around multiCallParam and
        ''' multiCallResponseParam. Because calls and options are typed Object, their XML shape
        ''' depends on how the serializer handles whatever runtime values are passed in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="multiCallParam", RequestNamespace:="urn:Magento", ResponseElementName:="multiCallResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function multiCall(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal calls As Object, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal options As Object) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Object
            ' The values are sent in the order sessionId, calls, options, matching the parameter
            ' list the serializer reads positionally.
            Dim results() As Object = Me.Invoke("multiCall", New Object() {sessionId, calls, options})
            ' As with call, the untyped result is returned without conversion, and the caller must
            ' inspect its runtime type.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Shorthand that forwards to the four-argument overload with no state object.
        ''' </summary>
        Public Overloads Sub multiCallAsync(ByVal sessionId As String, ByVal calls As Object, ByVal options As Object)
            Me.multiCallAsync(sessionId, calls, options, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own cached delegate, separate from call's, so completions of the two
        ''' operations raise different events.
        ''' </summary>
        Public Overloads Sub multiCallAsync(ByVal sessionId As String, ByVal calls As Object, ByVal options As Object, ByVal userState As Object)
            If (Me.multiCallOperationCompleted Is Nothing) Then
                Me.multiCallOperationCompleted = AddressOf Me.OnmultiCallOperationCompleted
            End If
            ' Non-blocking counterpart of multiCall that sends the same three-element argument
            ' array.
            Me.InvokeAsync("multiCall", New Object() {sessionId, calls, options}, Me.multiCallOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The outcome is dropped when multiCallCompleted has no handler.
        ''' </summary>
        Private Sub OnmultiCallOperationCompleted(ByVal arg As Object)
            If (Not (Me.multiCallCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the framework's result, error, cancellation flag and user state into the
                ' operation-specific args without altering them.
                RaiseEvent multiCallCompleted(Me, New multiCallCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped binding around endSessionParam. Unlike call, the result element is declared
        ''' Boolean, so the serializer converts the response text to a Boolean before it reaches
        ''' this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="endSessionParam", RequestNamespace:="urn:Magento", ResponseElementName:="endSessionResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function endSession(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> Boolean
            ' Sends only the session id, as a one-element array.
            Dim results() As Object = Me.Invoke("endSession", New Object() {sessionId})
            ' CType unboxes the serializer's Boolean. By Visual Basic rules, a Nothing in
            ' results(0) would convert to False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state, so concurrent endSession requests cannot be told apart
        ''' in the completion event.
        ''' </summary>
        Public Overloads Sub endSessionAsync(ByVal sessionId As String)
            Me.endSessionAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its delegate on first use, following the same pattern as the other async
        ''' operations.
        ''' </summary>
        Public Overloads Sub endSessionAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.endSessionOperationCompleted Is Nothing) Then
                Me.endSessionOperationCompleted = AddressOf Me.OnendSessionOperationCompleted
            End If
            Me.InvokeAsync("endSession", New Object() {sessionId}, Me.endSessionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Discards the completion when endSessionCompleted has no subscriber.
        ''' </summary>
        Private Sub OnendSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.endSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler reads the Boolean outcome through endSessionCompletedEventArgs, built
                ' from the raw Results array.
                RaiseEvent endSessionCompleted(Me, New endSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped binding around loginParam with two string parameters. This is one of only two
        ''' operations here that take no sessionId, and its result element is deserialized as a
        ''' plain String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="loginParam", RequestNamespace:="urn:Magento", ResponseElementName:="loginResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function login(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal username As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal apiKey As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' username goes first and apiKey second. Swapping them in the array would send each
            ' value under the other's element name.
            Dim results() As Object = Me.Invoke("login", New Object() {username, apiKey})
            ' The serializer has already produced a String for the result, so the cast only
            ' restores the static type.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub loginAsync(ByVal username As String, ByVal apiKey As String)
            Me.loginAsync(username, apiKey, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two credentials travel in the same order as in the blocking login.
        ''' </summary>
        Public Overloads Sub loginAsync(ByVal username As String, ByVal apiKey As String, ByVal userState As Object)
            If (Me.loginOperationCompleted Is Nothing) Then
                Me.loginOperationCompleted = AddressOf Me.OnloginOperationCompleted
            End If
            Me.InvokeAsync("login", New Object() {username, apiKey}, Me.loginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Nothing is raised, and the returned string is lost, unless a handler is attached to
        ''' loginCompleted.
        ''' </summary>
        Private Sub OnloginOperationCompleted(ByVal arg As Object)
            If (Not (Me.loginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result remains inside the Results array that is passed to
                ' loginCompletedEventArgs.
                RaiseEvent loginCompleted(Me, New loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation here, this one uses Bare style with no request element
        ''' name, so no wrapper element is sent. The response element startSessionResponseParam in
        ''' urn:Magento is mapped directly to the return type rather than to a result child.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function [startSession]() As <System.Xml.Serialization.XmlElementAttribute("startSessionResponseParam", [Namespace]:="urn:Magento")> startSessionResponseParam
            ' New Object(-1) {} has an upper bound of -1, which gives a zero-length array,
            ' matching a method that takes no parameters.
            Dim results() As Object = Me.Invoke("startSession", New Object(-1) {})
            ' In Bare style the whole response element is the return value, so element 0 is
            ' already a startSessionResponseParam instance.
            Return CType(results(0),startSessionResponseParam)
        End Function
        
        ''' <summary>
        ''' Forwards with no state object.
        ''' </summary>
        Public Overloads Sub startSessionAsync()
            Me.startSessionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same zero-length argument array as the blocking form, through its own cached
        ''' delegate.
        ''' </summary>
        Public Overloads Sub startSessionAsync(ByVal userState As Object)
            If (Me.startSessionOperationCompleted Is Nothing) Then
                Me.startSessionOperationCompleted = AddressOf Me.OnstartSessionOperationCompleted
            End If
            Me.InvokeAsync("startSession", New Object(-1) {}, Me.startSessionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Drops the completion when startSessionCompleted has no handler.
        ''' </summary>
        Private Sub OnstartSessionOperationCompleted(ByVal arg As Object)
            If (Not (Me.startSessionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler gets the startSessionResponseParam object from the wrapped Results
                ' array, together with the error and cancellation flags.
                RaiseEvent startSessionCompleted(Me, New startSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Array result: XmlArray maps the result element to the array, and XmlArrayItem expects
        ''' each entry as a complexObjectArray element. IsNullable false means entries are not
        ''' written as xsi:nil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="resourcesRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="resourcesResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function resources(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> apiEntity()
            ' Sends only the session id.
            Dim results() As Object = Me.Invoke("resources", New Object() {sessionId})
            ' The serializer has already built an apiEntity array, so the cast only narrows the
            ' static type from Object.
            Return CType(results(0),apiEntity())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub resourcesAsync(ByVal sessionId As String)
            Me.resourcesAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnresourcesOperationCompleted on first use, then starts the request without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub resourcesAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.resourcesOperationCompleted Is Nothing) Then
                Me.resourcesOperationCompleted = AddressOf Me.OnresourcesOperationCompleted
            End If
            Me.InvokeAsync("resources", New Object() {sessionId}, Me.resourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a resourcesCompleted subscriber, the array and any error are discarded.
        ''' </summary>
        Private Sub OnresourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.resourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent resourcesCompleted(Me, New resourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same array mapping as resources, with result entries named complexObjectArray,
        ''' but each entry is deserialized as existsFaltureEntity.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="globalFaultsParam", RequestNamespace:="urn:Magento", ResponseElementName:="globalFaultsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function globalFaults(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> existsFaltureEntity()
            ' A single-element argument array holding the session id.
            Dim results() As Object = Me.Invoke("globalFaults", New Object() {sessionId})
            ' The cast yields the typed existsFaltureEntity array that the serializer produced
            ' from the result element.
            Return CType(results(0),existsFaltureEntity())
        End Function
        
        Public Overloads Sub globalFaultsAsync(ByVal sessionId As String)
            Me.globalFaultsAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the lazy delegate pattern, using a field separate from resourceFaults even
        ''' though both return the same entity type.
        ''' </summary>
        Public Overloads Sub globalFaultsAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.globalFaultsOperationCompleted Is Nothing) Then
                Me.globalFaultsOperationCompleted = AddressOf Me.OnglobalFaultsOperationCompleted
            End If
            Me.InvokeAsync("globalFaults", New Object() {sessionId}, Me.globalFaultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a globalFaultsCompleted handler, the completion is ignored.
        ''' </summary>
        Private Sub OnglobalFaultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.globalFaultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent globalFaultsCompleted(Me, New globalFaultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like globalFaults, but adds a resourceName string sent as a second unqualified child of
        ''' resourceFaultsParam. Both operations return existsFaltureEntity arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="resourceFaultsParam", RequestNamespace:="urn:Magento", ResponseElementName:="resourceFaultsResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function resourceFaults(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal resourceName As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> existsFaltureEntity()
            ' sessionId comes first and resourceName second, matching the signature order.
            Dim results() As Object = Me.Invoke("resourceFaults", New Object() {sessionId, resourceName})
            Return CType(results(0),existsFaltureEntity())
        End Function
        
        ''' <summary>
        ''' Forwards both strings with Nothing as state.
        ''' </summary>
        Public Overloads Sub resourceFaultsAsync(ByVal sessionId As String, ByVal resourceName As String)
            Me.resourceFaultsAsync(sessionId, resourceName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same two-element array as the blocking call and completes through its own
        ''' cached delegate.
        ''' </summary>
        Public Overloads Sub resourceFaultsAsync(ByVal sessionId As String, ByVal resourceName As String, ByVal userState As Object)
            If (Me.resourceFaultsOperationCompleted Is Nothing) Then
                Me.resourceFaultsOperationCompleted = AddressOf Me.OnresourceFaultsOperationCompleted
            End If
            Me.InvokeAsync("resourceFaults", New Object() {sessionId, resourceName}, Me.resourceFaultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The result is discarded when resourceFaultsCompleted has no subscriber.
        ''' </summary>
        Private Sub OnresourceFaultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.resourceFaultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent resourceFaultsCompleted(Me, New resourceFaultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a storeEntity array, read from the result element's complexObjectArray items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="storeListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="storeListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function storeList(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> storeEntity()
            ' Only the session id is sent.
            Dim results() As Object = Me.Invoke("storeList", New Object() {sessionId})
            Return CType(results(0),storeEntity())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub storeListAsync(ByVal sessionId As String)
            Me.storeListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate for storeList completions on first use.
        ''' </summary>
        Public Overloads Sub storeListAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.storeListOperationCompleted Is Nothing) Then
                Me.storeListOperationCompleted = AddressOf Me.OnstoreListOperationCompleted
            End If
            Me.InvokeAsync("storeList", New Object() {sessionId}, Me.storeListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises storeListCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnstoreListOperationCompleted(ByVal arg As Object)
            If (Not (Me.storeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent storeListCompleted(Me, New storeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single storeEntity taken from a plain result element, not an array, even
        ''' though it shares its entity type with storeList.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="storeInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="storeInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function storeInfo(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal storeId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> storeEntity
            ' storeId is passed as a String, second in the array after the session id.
            Dim results() As Object = Me.Invoke("storeInfo", New Object() {sessionId, storeId})
            Return CType(results(0),storeEntity)
        End Function
        
        ''' <summary>
        ''' Forwards both arguments with Nothing as state.
        ''' </summary>
        Public Overloads Sub storeInfoAsync(ByVal sessionId As String, ByVal storeId As String)
            Me.storeInfoAsync(sessionId, storeId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same two-element argument array as storeInfo.
        ''' </summary>
        Public Overloads Sub storeInfoAsync(ByVal sessionId As String, ByVal storeId As String, ByVal userState As Object)
            If (Me.storeInfoOperationCompleted Is Nothing) Then
                Me.storeInfoOperationCompleted = AddressOf Me.OnstoreInfoOperationCompleted
            End If
            Me.InvokeAsync("storeInfo", New Object() {sessionId, storeId}, Me.storeInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a storeInfoCompleted subscriber, the returned entity is lost.
        ''' </summary>
        Private Sub OnstoreInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.storeInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent storeInfoCompleted(Me, New storeInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single magentoInfoEntity from the result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="magentoInfoRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="magentoInfoResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function magentoInfo(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlElementAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> magentoInfoEntity
            ' Sends the session id alone.
            Dim results() As Object = Me.Invoke("magentoInfo", New Object() {sessionId})
            Return CType(results(0),magentoInfoEntity)
        End Function
        
        ''' <summary>
        ''' Forwards with no state object.
        ''' </summary>
        Public Overloads Sub magentoInfoAsync(ByVal sessionId As String)
            Me.magentoInfoAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created once and reused for every later magentoInfo request.
        ''' </summary>
        Public Overloads Sub magentoInfoAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.magentoInfoOperationCompleted Is Nothing) Then
                Me.magentoInfoOperationCompleted = AddressOf Me.OnmagentoInfoOperationCompleted
            End If
            Me.InvokeAsync("magentoInfo", New Object() {sessionId}, Me.magentoInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion is dropped when no handler is attached to magentoInfoCompleted.
        ''' </summary>
        Private Sub OnmagentoInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.magentoInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent magentoInfoCompleted(Me, New magentoInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a directoryCountryEntity array, read from complexObjectArray items under the
        ''' result element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="directoryCountryListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="directoryCountryListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function directoryCountryList(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> directoryCountryEntity()
            ' The session id is the only argument.
            Dim results() As Object = Me.Invoke("directoryCountryList", New Object() {sessionId})
            Return CType(results(0),directoryCountryEntity())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as state.
        ''' </summary>
        Public Overloads Sub directoryCountryListAsync(ByVal sessionId As String)
            Me.directoryCountryListAsync(sessionId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches OndirectoryCountryListOperationCompleted before starting the request.
        ''' </summary>
        Public Overloads Sub directoryCountryListAsync(ByVal sessionId As String, ByVal userState As Object)
            If (Me.directoryCountryListOperationCompleted Is Nothing) Then
                Me.directoryCountryListOperationCompleted = AddressOf Me.OndirectoryCountryListOperationCompleted
            End If
            Me.InvokeAsync("directoryCountryList", New Object() {sessionId}, Me.directoryCountryListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Without a directoryCountryListCompleted handler, the country array is discarded.
        ''' </summary>
        Private Sub OndirectoryCountryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.directoryCountryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent directoryCountryListCompleted(Me, New directoryCountryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a country string after the session id and returns a directoryRegionEntity array in
        ''' the same complexObjectArray item form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="directoryRegionListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="directoryRegionListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function directoryRegionList(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal country As String) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> directoryRegionEntity()
            ' The argument order sessionId, country must match the signature for positional
            ' serialization.
            Dim results() As Object = Me.Invoke("directoryRegionList", New Object() {sessionId, country})
            Return CType(results(0),directoryRegionEntity())
        End Function
        
        ''' <summary>
        ''' Forwards both values with Nothing as state.
        ''' </summary>
        Public Overloads Sub directoryRegionListAsync(ByVal sessionId As String, ByVal country As String)
            Me.directoryRegionListAsync(sessionId, country, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same two-element array through its own cached completion delegate.
        ''' </summary>
        Public Overloads Sub directoryRegionListAsync(ByVal sessionId As String, ByVal country As String, ByVal userState As Object)
            If (Me.directoryRegionListOperationCompleted Is Nothing) Then
                Me.directoryRegionListOperationCompleted = AddressOf Me.OndirectoryRegionListOperationCompleted
            End If
            Me.InvokeAsync("directoryRegionList", New Object() {sessionId, country}, Me.directoryRegionListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion is ignored unless directoryRegionListCompleted has a subscriber.
        ''' </summary>
        Private Sub OndirectoryRegionListOperationCompleted(ByVal arg As Object)
            If (Not (Me.directoryRegionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent directoryRegionListCompleted(Me, New directoryRegionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The filters parameter is typed by the filters class, so it is serialized as a structured
        ''' element according to that type's XML mapping. The result is a customerCustomerEntity
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="customerCustomerListRequestParam", RequestNamespace:="urn:Magento", ResponseElementName:="customerCustomerListResponseParam", ResponseNamespace:="urn:Magento", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function customerCustomerList(<System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal sessionId As String, <System.Xml.Serialization.XmlElementAttribute([Form]:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal filters As filters) As <System.Xml.Serialization.XmlArrayAttribute("result", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)> customerCustomerEntity()
            ' sessionId comes first and filters second. Passing Nothing as filters hands the
            ' serializer a null element value.
            Dim results() As Object = Me.Invoke("customerCustomerList", New Object() {sessionId, filters})
            ' The cast restores the customerCustomerEntity array type that the serializer already
            ' produced.
            Return CType(results(0),customerCustomerEntity())
        End Function
        
        Public Overloads Sub customerCustomerListAsync(ByVal sessionId As String, ByVal filters As filters)
            ' Forwards to the userState overload with Nothing, keeping the same argument order.
            Me.customerCustomerListAsync(sessionId, filters, Nothing)
        End Sub
        
    End Class
    
End Namespace
