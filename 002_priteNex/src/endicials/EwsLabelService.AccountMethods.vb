' Gives the label web service client its account, postage rate, manifest, status and sign-up
' operations, each reachable as a blocking call or through a pair of Async overloads. Every
' blocking method hands its one argument to the inherited Invoke. Invoke reads the SOAP settings
' from the attribute on the method whose name it is given, posts the request and returns the
' deserialized reply in slot zero. Each background path runs from the Async overload through
' InvokeAsync and the private On...OperationCompleted callback to a RaiseEvent of the matching
' Completed event, building the callback delegate once and caching it in a field. All operations
' but GetUserSignUp come twice, once with a typed request object and once with an XML variant that
' takes the request as a plain string, and both forms decode into the same response type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute fixes the wire format for this call. The first argument becomes the
        ''' SOAPAction header, and Literal with Wrapped places the serialized request inside an
        ''' element named after the method in the request namespace. The XmlElement on the return
        ''' type tells the serializer to read the reply from a child element named
        ''' ChangePassPhraseRequestResponse, so that name must match what the service sends or the
        ''' result comes back as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ChangePassPhrase", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassPhrase(ByVal ChangePassPhraseRequest As ChangePassPhraseRequest) As <System.Xml.Serialization.XmlElementAttribute("ChangePassPhraseRequestResponse")> ChangePassPhraseRequestResponse
            ' Invoke finds the attribute by looking up a method named by this string, so the
            ' string must equal this method's own name; a mismatch fails only at run time. The
            ' call blocks until the reply arrives or the inherited Timeout expires, a SOAP fault
            ' surfaces as SoapException and a transport failure as WebException.
            Dim results() As Object = Me.Invoke("ChangePassPhrase", New Object() {ChangePassPhraseRequest})
            ' Slot zero of the array holds the return value; with no out parameters it is the only
            ' slot, and it is Nothing when the reply carries no matching element.
            Return CType(results(0),ChangePassPhraseRequestResponse)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as the user state, so a handler cannot tell apart several calls started
        ''' through this overload.
        ''' </summary>
        Public Overloads Sub ChangePassPhraseAsync(ByVal ChangePassPhraseRequest As ChangePassPhraseRequest)
            Me.ChangePassPhraseAsync(ChangePassPhraseRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state is handed back untouched in the event arguments and is the only way to
        ''' match a completion to the call that started it.
        ''' </summary>
        Public Overloads Sub ChangePassPhraseAsync(ByVal ChangePassPhraseRequest As ChangePassPhraseRequest, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused
            ' afterwards, so repeated calls share one delegate instead of allocating a new one
            ' each time.
            If (Me.ChangePassPhraseOperationCompleted Is Nothing) Then
                Me.ChangePassPhraseOperationCompleted = AddressOf Me.OnChangePassPhraseOperationCompleted
            End If
            ' InvokeAsync returns at once. Completion is reported through the cached delegate,
            ' which InvokeAsync posts to the synchronization context captured when the call was
            ' made, so in a window application the event fires on the thread that started the
            ' call.
            Me.InvokeAsync("ChangePassPhrase", New Object() {ChangePassPhraseRequest}, Me.ChangePassPhraseOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangePassPhraseOperationCompleted(ByVal arg As Object)
            ' ChangePassPhraseCompletedEvent is the hidden backing field Visual Basic creates for
            ' the event, and it is Nothing while no handler is attached. In that case the results,
            ' including any Error, are discarded without notice, so handlers must be attached
            ' before the Async call is made.
            If (Not (Me.ChangePassPhraseCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands its callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged; when Error is
                ' set or Cancelled is true, Results carries no usable response.
                RaiseEvent ChangePassPhraseCompleted(Me, New ChangePassPhraseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XML form sends the request as one string parameter. The serializer writes it as
        ''' escaped text inside the ChangePassPhraseRequestXML element, not as nested markup, so the
        ''' service must parse the string itself, and the caller gets no schema check before
        ''' sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ChangePassPhraseXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangePassPhraseXML(ByVal ChangePassPhraseRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("ChangePassPhraseRequestResponse")> ChangePassPhraseRequestResponse
            ' As with the typed call, this string must equal the method name so that Invoke picks
            ' up the XML attribute and its own SOAPAction.
            Dim results() As Object = Me.Invoke("ChangePassPhraseXML", New Object() {ChangePassPhraseRequestXML})
            Return CType(results(0),ChangePassPhraseRequestResponse)
        End Function
        
        Public Overloads Sub ChangePassPhraseXMLAsync(ByVal ChangePassPhraseRequestXML As String)
            Me.ChangePassPhraseXMLAsync(ChangePassPhraseRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' The XML form keeps its own callback field and Completed event, separate from the typed
        ''' form, so handlers for one never see completions from the other.
        ''' </summary>
        Public Overloads Sub ChangePassPhraseXMLAsync(ByVal ChangePassPhraseRequestXML As String, ByVal userState As Object)
            If (Me.ChangePassPhraseXMLOperationCompleted Is Nothing) Then
                Me.ChangePassPhraseXMLOperationCompleted = AddressOf Me.OnChangePassPhraseXMLOperationCompleted
            End If
            Me.InvokeAsync("ChangePassPhraseXML", New Object() {ChangePassPhraseRequestXML}, Me.ChangePassPhraseXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnChangePassPhraseXMLOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion and any error are dropped, exactly as in
            ' the typed callback.
            If (Not (Me.ChangePassPhraseXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ChangePassPhraseXMLCompleted(Me, New ChangePassPhraseXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requests postage rates. The reply is read from a PostageRatesResponse element in the
        ''' response namespace and decoded into the PostageRatesResponse type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRates", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRates(ByVal PostageRatesRequest As PostageRatesRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRatesResponse")> PostageRatesResponse
            ' Blocks until the service answers; Invoke wraps the single request object in a
            ' one-element array because it expects every parameter in declaration order.
            Dim results() As Object = Me.Invoke("CalculatePostageRates", New Object() {PostageRatesRequest})
            ' The result is Nothing when the reply holds no PostageRatesResponse element, so
            ' callers should check for it before reading fields.
            Return CType(results(0),PostageRatesResponse)
        End Function
        
        Public Overloads Sub CalculatePostageRatesAsync(ByVal PostageRatesRequest As PostageRatesRequest)
            Me.CalculatePostageRatesAsync(PostageRatesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Results can only be matched to separate concurrent rate requests through userState,
        ''' since every completion goes through the same cached callback.
        ''' </summary>
        Public Overloads Sub CalculatePostageRatesAsync(ByVal PostageRatesRequest As PostageRatesRequest, ByVal userState As Object)
            If (Me.CalculatePostageRatesOperationCompleted Is Nothing) Then
                Me.CalculatePostageRatesOperationCompleted = AddressOf Me.OnCalculatePostageRatesOperationCompleted
            End If
            ' The operation name passed here selects the attribute on CalculatePostageRates, so
            ' renaming that method without changing this string breaks the asynchronous path as
            ' well.
            Me.InvokeAsync("CalculatePostageRates", New Object() {PostageRatesRequest}, Me.CalculatePostageRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculatePostageRatesOperationCompleted(ByVal arg As Object)
            ' The Completed event is raised only when at least one handler is attached; otherwise
            ' the finished request, with any error it carries, is lost.
            If (Not (Me.CalculatePostageRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculatePostageRatesCompleted(Me, New CalculatePostageRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the rate request as a raw string that travels as escaped text; the reply is
        ''' decoded into the same PostageRatesResponse type as the typed call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRatesXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRatesXML(ByVal PostageRatesRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRatesResponse")> PostageRatesResponse
            ' The operation name must match this method's own name so that Invoke uses the XML
            ' SOAPAction, not that of the typed call.
            Dim results() As Object = Me.Invoke("CalculatePostageRatesXML", New Object() {PostageRatesRequestXML})
            Return CType(results(0),PostageRatesResponse)
        End Function
        
        Public Overloads Sub CalculatePostageRatesXMLAsync(ByVal PostageRatesRequestXML As String)
            Me.CalculatePostageRatesXMLAsync(PostageRatesRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own callback delegate the first time it runs, separate from the typed rate
        ''' call's delegate.
        ''' </summary>
        Public Overloads Sub CalculatePostageRatesXMLAsync(ByVal PostageRatesRequestXML As String, ByVal userState As Object)
            If (Me.CalculatePostageRatesXMLOperationCompleted Is Nothing) Then
                Me.CalculatePostageRatesXMLOperationCompleted = AddressOf Me.OnCalculatePostageRatesXMLOperationCompleted
            End If
            Me.InvokeAsync("CalculatePostageRatesXML", New Object() {PostageRatesRequestXML}, Me.CalculatePostageRatesXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculatePostageRatesXMLOperationCompleted(ByVal arg As Object)
            ' CalculatePostageRatesXMLCompletedEvent is the backing field of the XML form's event,
            ' and it stays Nothing until a handler is added.
            If (Not (Me.CalculatePostageRatesXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculatePostageRatesXMLCompleted(Me, New CalculatePostageRatesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply element is named CloseAccountResponse but is decoded into the
        ''' SetPendingCloseAccountResponse type, so the XmlElement name, not the type name, must
        ''' match what the service sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CloseAccount", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseAccount(ByVal CloseAccountRequest As CloseAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("CloseAccountResponse")> SetPendingCloseAccountResponse
            ' Blocks until the service replies; faults reported by the service surface as
            ' SoapException, not as a response object.
            Dim results() As Object = Me.Invoke("CloseAccount", New Object() {CloseAccountRequest})
            ' The cast target must stay SetPendingCloseAccountResponse, matching the declared
            ' return type, or the conversion fails at run time.
            Return CType(results(0),SetPendingCloseAccountResponse)
        End Function
        
        Public Overloads Sub CloseAccountAsync(ByVal CloseAccountRequest As CloseAccountRequest)
            Me.CloseAccountAsync(CloseAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state is returned in the CloseAccountCompleted arguments, letting a handler
        ''' tell which account request finished.
        ''' </summary>
        Public Overloads Sub CloseAccountAsync(ByVal CloseAccountRequest As CloseAccountRequest, ByVal userState As Object)
            If (Me.CloseAccountOperationCompleted Is Nothing) Then
                Me.CloseAccountOperationCompleted = AddressOf Me.OnCloseAccountOperationCompleted
            End If
            Me.InvokeAsync("CloseAccount", New Object() {CloseAccountRequest}, Me.CloseAccountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseAccountOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion and any error it carries are not reported
            ' anywhere.
            If (Not (Me.CloseAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloseAccountCompleted(Me, New CloseAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same reply element and type as the typed close call, but the request travels as an
        ''' escaped string in the CloseAccountRequestXML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CloseAccountXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloseAccountXML(ByVal CloseAccountRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("CloseAccountResponse")> SetPendingCloseAccountResponse
            ' This string must name this method so that Invoke selects the CloseAccountXML action.
            Dim results() As Object = Me.Invoke("CloseAccountXML", New Object() {CloseAccountRequestXML})
            Return CType(results(0),SetPendingCloseAccountResponse)
        End Function
        
        Public Overloads Sub CloseAccountXMLAsync(ByVal CloseAccountRequestXML As String)
            Me.CloseAccountXMLAsync(CloseAccountRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds its callback delegate on the first call and keeps it in its own field for later
        ''' calls.
        ''' </summary>
        Public Overloads Sub CloseAccountXMLAsync(ByVal CloseAccountRequestXML As String, ByVal userState As Object)
            If (Me.CloseAccountXMLOperationCompleted Is Nothing) Then
                Me.CloseAccountXMLOperationCompleted = AddressOf Me.OnCloseAccountXMLOperationCompleted
            End If
            Me.InvokeAsync("CloseAccountXML", New Object() {CloseAccountRequestXML}, Me.CloseAccountXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseAccountXMLOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached; otherwise the completion is
            ' dropped.
            If (Not (Me.CloseAccountXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloseAccountXMLCompleted(Me, New CloseAccountXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a manifest request; the reply is read from a CreateDhlgmManifestResponse element
        ''' into the DhlgmManifestResponse type, so the element name and the type name differ by
        ''' design.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CreateDhlgmManifest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateDhlgmManifest(ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest) As <System.Xml.Serialization.XmlElementAttribute("CreateDhlgmManifestResponse")> DhlgmManifestResponse
            ' Invoke blocks until the reply is decoded, with the request object as the only
            ' parameter.
            Dim results() As Object = Me.Invoke("CreateDhlgmManifest", New Object() {CreateDhlgmManifestRequest})
            Return CType(results(0),DhlgmManifestResponse)
        End Function
        
        Public Overloads Sub CreateDhlgmManifestAsync(ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest)
            Me.CreateDhlgmManifestAsync(CreateDhlgmManifestRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the manifest request in the background; the result arrives through
        ''' CreateDhlgmManifestCompleted.
        ''' </summary>
        Public Overloads Sub CreateDhlgmManifestAsync(ByVal CreateDhlgmManifestRequest As CreateDhlgmManifestRequest, ByVal userState As Object)
            If (Me.CreateDhlgmManifestOperationCompleted Is Nothing) Then
                Me.CreateDhlgmManifestOperationCompleted = AddressOf Me.OnCreateDhlgmManifestOperationCompleted
            End If
            Me.InvokeAsync("CreateDhlgmManifest", New Object() {CreateDhlgmManifestRequest}, Me.CreateDhlgmManifestOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateDhlgmManifestOperationCompleted(ByVal arg As Object)
            ' Without a handler on CreateDhlgmManifestCompleted, the finished request and its
            ' error are dropped.
            If (Not (Me.CreateDhlgmManifestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateDhlgmManifestCompleted(Me, New CreateDhlgmManifestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request travels as an escaped string; the reply element and type are the same as in
        ''' the typed manifest call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CreateDhlgmManifestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateDhlgmManifestXML(ByVal CreateDhlgmManifestRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("CreateDhlgmManifestResponse")> DhlgmManifestResponse
            ' The operation name must match this method so that the XML action and the string
            ' parameter name are used.
            Dim results() As Object = Me.Invoke("CreateDhlgmManifestXML", New Object() {CreateDhlgmManifestRequestXML})
            Return CType(results(0),DhlgmManifestResponse)
        End Function
        
        Public Overloads Sub CreateDhlgmManifestXMLAsync(ByVal CreateDhlgmManifestRequestXML As String)
            Me.CreateDhlgmManifestXMLAsync(CreateDhlgmManifestRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches a callback separate from the typed manifest call's, so the two forms complete
        ''' independently.
        ''' </summary>
        Public Overloads Sub CreateDhlgmManifestXMLAsync(ByVal CreateDhlgmManifestRequestXML As String, ByVal userState As Object)
            If (Me.CreateDhlgmManifestXMLOperationCompleted Is Nothing) Then
                Me.CreateDhlgmManifestXMLOperationCompleted = AddressOf Me.OnCreateDhlgmManifestXMLOperationCompleted
            End If
            Me.InvokeAsync("CreateDhlgmManifestXML", New Object() {CreateDhlgmManifestRequestXML}, Me.CreateDhlgmManifestXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateDhlgmManifestXMLOperationCompleted(ByVal arg As Object)
            ' Checks the XML form's own event backing field, not the one for the typed form.
            If (Not (Me.CreateDhlgmManifestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateDhlgmManifestXMLCompleted(Me, New CreateDhlgmManifestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the request element is DHLeCManifestRequest and the reply is read from a
        ''' DHLeCManifestResponse element into the type of the same name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/HandleDHLeCManifest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandleDHLeCManifest(ByVal DHLeCManifestRequest As DHLeCManifestRequest) As <System.Xml.Serialization.XmlElementAttribute("DHLeCManifestResponse")> DHLeCManifestResponse
            ' Blocks until the reply arrives; the string must equal the method name for Invoke to
            ' find this attribute.
            Dim results() As Object = Me.Invoke("HandleDHLeCManifest", New Object() {DHLeCManifestRequest})
            Return CType(results(0),DHLeCManifestResponse)
        End Function
        
        Public Overloads Sub HandleDHLeCManifestAsync(ByVal DHLeCManifestRequest As DHLeCManifestRequest)
            Me.HandleDHLeCManifestAsync(DHLeCManifestRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is created once and reused by every later asynchronous call of
        ''' this operation.
        ''' </summary>
        Public Overloads Sub HandleDHLeCManifestAsync(ByVal DHLeCManifestRequest As DHLeCManifestRequest, ByVal userState As Object)
            If (Me.HandleDHLeCManifestOperationCompleted Is Nothing) Then
                Me.HandleDHLeCManifestOperationCompleted = AddressOf Me.OnHandleDHLeCManifestOperationCompleted
            End If
            Me.InvokeAsync("HandleDHLeCManifest", New Object() {DHLeCManifestRequest}, Me.HandleDHLeCManifestOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandleDHLeCManifestOperationCompleted(ByVal arg As Object)
            ' No handler attached means the completion, including any Error, is discarded.
            If (Not (Me.HandleDHLeCManifestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandleDHLeCManifestCompleted(Me, New HandleDHLeCManifestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same reply element and type as the typed form, with the request sent as escaped text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/HandleDHLeCManifestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HandleDHLeCManifestXML(ByVal DHLeCManifestRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("DHLeCManifestResponse")> DHLeCManifestResponse
            ' The name passed to Invoke selects the XML action for this operation.
            Dim results() As Object = Me.Invoke("HandleDHLeCManifestXML", New Object() {DHLeCManifestRequestXML})
            Return CType(results(0),DHLeCManifestResponse)
        End Function
        
        Public Overloads Sub HandleDHLeCManifestXMLAsync(ByVal DHLeCManifestRequestXML As String)
            Me.HandleDHLeCManifestXMLAsync(DHLeCManifestRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own cached callback delegate, apart from the typed form's.
        ''' </summary>
        Public Overloads Sub HandleDHLeCManifestXMLAsync(ByVal DHLeCManifestRequestXML As String, ByVal userState As Object)
            If (Me.HandleDHLeCManifestXMLOperationCompleted Is Nothing) Then
                Me.HandleDHLeCManifestXMLOperationCompleted = AddressOf Me.OnHandleDHLeCManifestXMLOperationCompleted
            End If
            Me.InvokeAsync("HandleDHLeCManifestXML", New Object() {DHLeCManifestRequestXML}, Me.HandleDHLeCManifestXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnHandleDHLeCManifestXMLOperationCompleted(ByVal arg As Object)
            ' Raises the XML form's own event, so handlers on the typed form's event are not
            ' called.
            If (Not (Me.HandleDHLeCManifestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HandleDHLeCManifestXMLCompleted(Me, New HandleDHLeCManifestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The method is named StatusRequest while its parameter type is PackageStatusRequest; the
        ''' reply is read from a PackageStatusResponse element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/StatusRequest", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StatusRequest(ByVal PackageStatusRequest As PackageStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("PackageStatusResponse")> PackageStatusResponse
            ' Invoke must receive "StatusRequest" here, matching this method's name and not the
            ' parameter type's.
            Dim results() As Object = Me.Invoke("StatusRequest", New Object() {PackageStatusRequest})
            ' The result is Nothing when the reply has no PackageStatusResponse element.
            Return CType(results(0),PackageStatusResponse)
        End Function
        
        Public Overloads Sub StatusRequestAsync(ByVal PackageStatusRequest As PackageStatusRequest)
            Me.StatusRequestAsync(PackageStatusRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' A handler can match each status result to its request by the userState passed here.
        ''' </summary>
        Public Overloads Sub StatusRequestAsync(ByVal PackageStatusRequest As PackageStatusRequest, ByVal userState As Object)
            If (Me.StatusRequestOperationCompleted Is Nothing) Then
                Me.StatusRequestOperationCompleted = AddressOf Me.OnStatusRequestOperationCompleted
            End If
            Me.InvokeAsync("StatusRequest", New Object() {PackageStatusRequest}, Me.StatusRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnStatusRequestOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to StatusRequestCompleted, the result is discarded.
            If (Not (Me.StatusRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StatusRequestCompleted(Me, New StatusRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The status request is sent as an escaped string and decoded into the same
        ''' PackageStatusResponse type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/StatusRequestXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StatusRequestXML(ByVal PackageStatusRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackageStatusResponse")> PackageStatusResponse
            ' The string must equal this method's name so that Invoke uses the StatusRequestXML
            ' action.
            Dim results() As Object = Me.Invoke("StatusRequestXML", New Object() {PackageStatusRequestXML})
            Return CType(results(0),PackageStatusResponse)
        End Function
        
        Public Overloads Sub StatusRequestXMLAsync(ByVal PackageStatusRequestXML As String)
            Me.StatusRequestXMLAsync(PackageStatusRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates its callback delegate on first use and stores it for later calls.
        ''' </summary>
        Public Overloads Sub StatusRequestXMLAsync(ByVal PackageStatusRequestXML As String, ByVal userState As Object)
            If (Me.StatusRequestXMLOperationCompleted Is Nothing) Then
                Me.StatusRequestXMLOperationCompleted = AddressOf Me.OnStatusRequestXMLOperationCompleted
            End If
            Me.InvokeAsync("StatusRequestXML", New Object() {PackageStatusRequestXML}, Me.StatusRequestXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnStatusRequestXMLOperationCompleted(ByVal arg As Object)
            ' Checks the XML form's backing field; completions are dropped when it is Nothing.
            If (Not (Me.StatusRequestXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StatusRequestXMLCompleted(Me, New StatusRequestXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retail accounts are requested with a typed object, and the reply is read from a
        ''' RetailAccountsResponse element into the type of the same name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRetailAccounts", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRetailAccounts(ByVal RetailAccountsRequest As RetailAccountsRequest) As <System.Xml.Serialization.XmlElementAttribute("RetailAccountsResponse")> RetailAccountsResponse
            ' Blocks until the service answers, with a SoapException on a fault.
            Dim results() As Object = Me.Invoke("GetRetailAccounts", New Object() {RetailAccountsRequest})
            Return CType(results(0),RetailAccountsResponse)
        End Function
        
        Public Overloads Sub GetRetailAccountsAsync(ByVal RetailAccountsRequest As RetailAccountsRequest)
            Me.GetRetailAccountsAsync(RetailAccountsRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the same request without blocking; the result comes back through
        ''' GetRetailAccountsCompleted.
        ''' </summary>
        Public Overloads Sub GetRetailAccountsAsync(ByVal RetailAccountsRequest As RetailAccountsRequest, ByVal userState As Object)
            If (Me.GetRetailAccountsOperationCompleted Is Nothing) Then
                Me.GetRetailAccountsOperationCompleted = AddressOf Me.OnGetRetailAccountsOperationCompleted
            End If
            Me.InvokeAsync("GetRetailAccounts", New Object() {RetailAccountsRequest}, Me.GetRetailAccountsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRetailAccountsOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the completion and any error are lost.
            If (Not (Me.GetRetailAccountsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRetailAccountsCompleted(Me, New GetRetailAccountsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request is passed as a raw string that the serializer escapes, and the reply type is
        ''' the same as the typed form's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRetailAccountsXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRetailAccountsXML(ByVal RetailAccountsRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RetailAccountsResponse")> RetailAccountsResponse
            ' The name must match this method so that Invoke reads the XML attribute.
            Dim results() As Object = Me.Invoke("GetRetailAccountsXML", New Object() {RetailAccountsRequestXML})
            Return CType(results(0),RetailAccountsResponse)
        End Function
        
        Public Overloads Sub GetRetailAccountsXMLAsync(ByVal RetailAccountsRequestXML As String)
            Me.GetRetailAccountsXMLAsync(RetailAccountsRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own cached delegate, independent of the typed form's.
        ''' </summary>
        Public Overloads Sub GetRetailAccountsXMLAsync(ByVal RetailAccountsRequestXML As String, ByVal userState As Object)
            If (Me.GetRetailAccountsXMLOperationCompleted Is Nothing) Then
                Me.GetRetailAccountsXMLOperationCompleted = AddressOf Me.OnGetRetailAccountsXMLOperationCompleted
            End If
            Me.InvokeAsync("GetRetailAccountsXML", New Object() {RetailAccountsRequestXML}, Me.GetRetailAccountsXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRetailAccountsXMLOperationCompleted(ByVal arg As Object)
            ' Raises only the XML form's event, and only when a handler is attached.
            If (Not (Me.GetRetailAccountsXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRetailAccountsXMLCompleted(Me, New GetRetailAccountsXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, sign-up has no XML string variant and is reached only
        ''' through the typed request, with the reply read from a UserSignUpResponse element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetUserSignUp", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSignUp(ByVal UserSignUpRequest As UserSignUpRequest) As <System.Xml.Serialization.XmlElementAttribute("UserSignUpResponse")> UserSignUpResponse
            ' Blocks until the sign-up reply is decoded, and the string must equal this method's
            ' name.
            Dim results() As Object = Me.Invoke("GetUserSignUp", New Object() {UserSignUpRequest})
            Return CType(results(0),UserSignUpResponse)
        End Function
        
        Public Overloads Sub GetUserSignUpAsync(ByVal UserSignUpRequest As UserSignUpRequest)
            Me.GetUserSignUpAsync(UserSignUpRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is built on the first call and reused for later sign-up requests.
        ''' </summary>
        Public Overloads Sub GetUserSignUpAsync(ByVal UserSignUpRequest As UserSignUpRequest, ByVal userState As Object)
            If (Me.GetUserSignUpOperationCompleted Is Nothing) Then
                Me.GetUserSignUpOperationCompleted = AddressOf Me.OnGetUserSignUpOperationCompleted
            End If
            Me.InvokeAsync("GetUserSignUp", New Object() {UserSignUpRequest}, Me.GetUserSignUpOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserSignUpOperationCompleted(ByVal arg As Object)
            ' With no subscriber on GetUserSignUpCompleted, the sign-up result and any error are
            ' not reported.
            If (Not (Me.GetUserSignUpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSignUpCompleted(Me, New GetUserSignUpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
