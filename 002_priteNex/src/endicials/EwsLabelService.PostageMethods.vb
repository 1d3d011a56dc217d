' Wraps each SOAP operation of the label web service in a blocking call, asynchronous starters
' that take an optional user state, and a private callback that turns the framework's completion
' data into a typed event. A blocking call passes the operation name and a one-element argument
' array to the inherited Invoke, which serializes the request as the method's SOAP attribute
' describes, waits for the reply and returns the deserialized values; the first value is cast to
' the response type. Each asynchronous starter creates its completion delegate on first use,
' caches it in a per-operation field, and passes it with the user state to InvokeAsync. When the
' reply arrives, the callback raises the matching Completed event, but only if a handler is
' attached. Apart from the void call, each operation comes as a pair: one form takes a typed
' request object and one takes a single XML string, and both return the same response type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the void-label call without blocking and returns at once. The outcome arrives
        ''' only through the VoideVSLabelXMLCompleted event, carrying the userState given here. A
        ''' userState that is not Nothing also identifies this call to the inherited CancelAsync, so
        ''' callers should keep it distinct for calls that run at the same time.
        ''' </summary>
        Public Overloads Sub VoideVSLabelXMLAsync(ByVal VoidLabelRequestXML As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and kept in the
            ' field. Later calls pass the same delegate instance instead of allocating a new one
            ' each time.
            If (Me.VoideVSLabelXMLOperationCompleted Is Nothing) Then
                Me.VoideVSLabelXMLOperationCompleted = AddressOf Me.OnVoideVSLabelXMLOperationCompleted
            End If
            ' The first argument must match the name of the attributed method, because the
            ' framework looks up that method's SOAP metadata by name. The Object array is
            ' positional and holds just the one request parameter, which is sent as the single
            ' child element of the wrapped request.
            Me.InvokeAsync("VoideVSLabelXML", New Object() {VoidLabelRequestXML}, Me.VoideVSLabelXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the delegate cached above once InvokeAsync finishes, whether the call
        ''' succeeded, failed or was cancelled. The framework posts it back to the synchronization
        ''' context that was current when the call started, so a UI thread that starts the call also
        ''' receives the event.
        ''' </summary>
        Private Sub OnVoideVSLabelXMLOperationCompleted(ByVal arg As Object)
            ' VoideVSLabelXMLCompletedEvent is the hidden backing field that Visual Basic
            ' generates for the VoideVSLabelXMLCompleted event, and it is Nothing while no handler
            ' is attached. In that case nothing is raised, so the result, and any error or
            ' cancellation, is not reported to anyone.
            If (Not (Me.VoideVSLabelXMLCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, which is why
                ' this cast from Object holds. The cast carries the Results array together with
                ' the Error, Cancelled and UserState values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are forwarded unchanged into the operation-specific
                ' event arguments. A server fault therefore reaches the handler in Error instead
                ' of being thrown on this callback thread.
                RaiseEvent VoideVSLabelXMLCompleted(Me, New VoideVSLabelXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with the Wrapped style: the request body is an element named after the
        ''' operation in the given namespace, holding one child element named after the parameter.
        ''' Renaming the RecreditRequest parameter would change that element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/BuyPostage", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuyPostage(ByVal RecreditRequest As RecreditRequest) As <System.Xml.Serialization.XmlElementAttribute("RecreditRequestResponse")> RecreditRequestResponse
            ' Invoke blocks until the HTTP reply arrives. A SOAP fault comes back as a thrown
            ' SoapException and a transport failure as a WebException, so neither reaches the cast
            ' below.
            Dim results() As Object = Me.Invoke("BuyPostage", New Object() {RecreditRequest})
            ' With the Wrapped style, the return value is the only result and sits at index 0. It
            ' is read from the element that the return attribute names RecreditRequestResponse. If
            ' that element is absent, the cast yields Nothing instead of failing.
            Return CType(results(0),RecreditRequestResponse)
        End Function
        
        ''' <summary>
        ''' Shorthand for the overload below with no user state. Because the state is Nothing, these
        ''' calls cannot be told apart in the event handler or cancelled one by one through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub BuyPostageAsync(ByVal RecreditRequest As RecreditRequest)
            Me.BuyPostageAsync(RecreditRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the void-label starter. The result is reported through
        ''' BuyPostageCompleted, and the typed RecreditRequest is serialized by XmlSerializer when
        ''' the request is sent.
        ''' </summary>
        Public Overloads Sub BuyPostageAsync(ByVal RecreditRequest As RecreditRequest, ByVal userState As Object)
            ' Each operation has its own cached delegate field, so the delegates of different
            ' operations never share a callback.
            If (Me.BuyPostageOperationCompleted Is Nothing) Then
                Me.BuyPostageOperationCompleted = AddressOf Me.OnBuyPostageOperationCompleted
            End If
            ' The operation name passed here is the same one the blocking BuyPostage uses, so both
            ' forms rely on the same SOAP attribute and serialization metadata.
            Me.InvokeAsync("BuyPostage", New Object() {RecreditRequest}, Me.BuyPostageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the void-label callback: the BuyPostageCompleted event is raised only if it has
        ''' at least one subscriber.
        ''' </summary>
        Private Sub OnBuyPostageOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuyPostageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuyPostageCompleted(Me, New BuyPostageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same namespaces and style as BuyPostage, but the single parameter is a String.
        ''' XmlSerializer writes it as the text of the RecreditRequestXML element, so any markup
        ''' inside the string is escaped as text, not inserted as child nodes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/BuyPostageXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuyPostageXML(ByVal RecreditRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RecreditRequestResponse")> RecreditRequestResponse
            ' The request goes out as text, yet the reply is still deserialized into the typed
            ' RecreditRequestResponse through the same element name as the object form.
            Dim results() As Object = Me.Invoke("BuyPostageXML", New Object() {RecreditRequestXML})
            Return CType(results(0),RecreditRequestResponse)
        End Function
        
        ''' <summary>
        ''' Shorthand with a Nothing user state. It forwards to the two-argument overload below,
        ''' which owns the caching of the delegate.
        ''' </summary>
        Public Overloads Sub BuyPostageXMLAsync(ByVal RecreditRequestXML As String)
            Me.BuyPostageXMLAsync(RecreditRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' The string request is passed as is. If the text is malformed, the error appears only
        ''' when the service replies, and it then arrives through the event's Error value.
        ''' </summary>
        Public Overloads Sub BuyPostageXMLAsync(ByVal RecreditRequestXML As String, ByVal userState As Object)
            If (Me.BuyPostageXMLOperationCompleted Is Nothing) Then
                Me.BuyPostageXMLOperationCompleted = AddressOf Me.OnBuyPostageXMLOperationCompleted
            End If
            Me.InvokeAsync("BuyPostageXML", New Object() {RecreditRequestXML}, Me.BuyPostageXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports through BuyPostageXMLCompleted, which is a separate event from
        ''' BuyPostageCompleted. A handler on one form does not see calls made through the other.
        ''' </summary>
        Private Sub OnBuyPostageXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuyPostageXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BuyPostageXMLCompleted(Me, New BuyPostageXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps the request in a CalculateDdpRate element and returns the element named
        ''' DdpRateResponse. The parameter name DdpRateRequest becomes the child element name on the
        ''' wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateDdpRate", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateDdpRate(ByVal DdpRateRequest As DdpRateRequest) As <System.Xml.Serialization.XmlElementAttribute("DdpRateResponse")> DdpRateResponse
            Dim results() As Object = Me.Invoke("CalculateDdpRate", New Object() {DdpRateRequest})
            ' Index 0 is the only returned value. It is cast to DdpRateResponse, or is Nothing if
            ' the reply omits that element.
            Return CType(results(0),DdpRateResponse)
        End Function
        
        Public Overloads Sub CalculateDdpRateAsync(ByVal DdpRateRequest As DdpRateRequest)
            Me.CalculateDdpRateAsync(DdpRateRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own completion delegate and reports through CalculateDdpRateCompleted,
        ''' following the same lazy pattern as the other starters.
        ''' </summary>
        Public Overloads Sub CalculateDdpRateAsync(ByVal DdpRateRequest As DdpRateRequest, ByVal userState As Object)
            If (Me.CalculateDdpRateOperationCompleted Is Nothing) Then
                Me.CalculateDdpRateOperationCompleted = AddressOf Me.OnCalculateDdpRateOperationCompleted
            End If
            Me.InvokeAsync("CalculateDdpRate", New Object() {DdpRateRequest}, Me.CalculateDdpRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculateDdpRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateDdpRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateDdpRateCompleted(Me, New CalculateDdpRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The text form of the DDP rate call. The string travels as the escaped content of the
        ''' DdpRateRequestXML element, and the reply is decoded into the same DdpRateResponse type
        ''' as the object form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculateDdpRateXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculateDdpRateXML(ByVal DdpRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("DdpRateResponse")> DdpRateResponse
            Dim results() As Object = Me.Invoke("CalculateDdpRateXML", New Object() {DdpRateRequestXML})
            Return CType(results(0),DdpRateResponse)
        End Function
        
        Public Overloads Sub CalculateDdpRateXMLAsync(ByVal DdpRateRequestXML As String)
            Me.CalculateDdpRateXMLAsync(DdpRateRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' The operation name passed on must stay CalculateDdpRateXML, exactly matching the
        ''' attributed method above, or the framework cannot find its metadata.
        ''' </summary>
        Public Overloads Sub CalculateDdpRateXMLAsync(ByVal DdpRateRequestXML As String, ByVal userState As Object)
            If (Me.CalculateDdpRateXMLOperationCompleted Is Nothing) Then
                Me.CalculateDdpRateXMLOperationCompleted = AddressOf Me.OnCalculateDdpRateXMLOperationCompleted
            End If
            Me.InvokeAsync("CalculateDdpRateXML", New Object() {DdpRateRequestXML}, Me.CalculateDdpRateXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculateDdpRateXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculateDdpRateXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculateDdpRateXMLCompleted(Me, New CalculateDdpRateXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The postage-rate call sends a PostageRateRequest wrapped in a CalculatePostageRate
        ''' element. It expects the reply element PostageRateResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRate", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRate(ByVal PostageRateRequest As PostageRateRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateResponse
            Dim results() As Object = Me.Invoke("CalculatePostageRate", New Object() {PostageRateRequest})
            ' Casts the single wrapped result. When no PostageRateResponse element comes back, the
            ' result is Nothing rather than an exception.
            Return CType(results(0),PostageRateResponse)
        End Function
        
        Public Overloads Sub CalculatePostageRateAsync(ByVal PostageRateRequest As PostageRateRequest)
            Me.CalculatePostageRateAsync(PostageRateRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through CalculatePostageRateCompleted. Giving each concurrent call a distinct
        ''' userState lets the handler match replies to requests.
        ''' </summary>
        Public Overloads Sub CalculatePostageRateAsync(ByVal PostageRateRequest As PostageRateRequest, ByVal userState As Object)
            If (Me.CalculatePostageRateOperationCompleted Is Nothing) Then
                Me.CalculatePostageRateOperationCompleted = AddressOf Me.OnCalculatePostageRateOperationCompleted
            End If
            Me.InvokeAsync("CalculatePostageRate", New Object() {PostageRateRequest}, Me.CalculatePostageRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculatePostageRateOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculatePostageRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculatePostageRateCompleted(Me, New CalculatePostageRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XML form takes the request as one string in the PostageRateRequestXML element and
        ''' shares the PostageRateResponse reply type with the object form.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/CalculatePostageRateXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CalculatePostageRateXML(ByVal PostageRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateResponse
            Dim results() As Object = Me.Invoke("CalculatePostageRateXML", New Object() {PostageRateRequestXML})
            Return CType(results(0),PostageRateResponse)
        End Function
        
        Public Overloads Sub CalculatePostageRateXMLAsync(ByVal PostageRateRequestXML As String)
            Me.CalculatePostageRateXMLAsync(PostageRateRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the other starters, and its delegate field is separate from the one used by
        ''' CalculatePostageRateAsync.
        ''' </summary>
        Public Overloads Sub CalculatePostageRateXMLAsync(ByVal PostageRateRequestXML As String, ByVal userState As Object)
            If (Me.CalculatePostageRateXMLOperationCompleted Is Nothing) Then
                Me.CalculatePostageRateXMLOperationCompleted = AddressOf Me.OnCalculatePostageRateXMLOperationCompleted
            End If
            Me.InvokeAsync("CalculatePostageRateXML", New Object() {PostageRateRequestXML}, Me.CalculatePostageRateXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnCalculatePostageRateXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.CalculatePostageRateXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CalculatePostageRateXMLCompleted(Me, New CalculatePostageRateXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply element is named GetExtraServiceRatesResponse while the return type is
        ''' GetExtraServiceRateResponse. The XmlElement attribute on the return is what maps the
        ''' element to that type, so it has to stay even if the type is renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetExtraServiceRates", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExtraServiceRates(ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest) As <System.Xml.Serialization.XmlElementAttribute("GetExtraServiceRatesResponse")> GetExtraServiceRateResponse
            Dim results() As Object = Me.Invoke("GetExtraServiceRates", New Object() {GetExtraServiceRatesRequest})
            ' Casts to GetExtraServiceRateResponse, which is the singular type name, matching the
            ' declared return type and not the element name.
            Return CType(results(0),GetExtraServiceRateResponse)
        End Function
        
        Public Overloads Sub GetExtraServiceRatesAsync(ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest)
            Me.GetExtraServiceRatesAsync(GetExtraServiceRatesRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through GetExtraServiceRatesCompleted, passing on the untyped Results array for
        ''' the event arguments to interpret.
        ''' </summary>
        Public Overloads Sub GetExtraServiceRatesAsync(ByVal GetExtraServiceRatesRequest As GetExtraServiceRatesRequest, ByVal userState As Object)
            If (Me.GetExtraServiceRatesOperationCompleted Is Nothing) Then
                Me.GetExtraServiceRatesOperationCompleted = AddressOf Me.OnGetExtraServiceRatesOperationCompleted
            End If
            Me.InvokeAsync("GetExtraServiceRates", New Object() {GetExtraServiceRatesRequest}, Me.GetExtraServiceRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExtraServiceRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExtraServiceRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExtraServiceRatesCompleted(Me, New GetExtraServiceRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string form of the extra-service rate call. It uses the same
        ''' GetExtraServiceRatesResponse element and type mapping as the object form above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetExtraServiceRatesXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExtraServiceRatesXML(ByVal GetExtraServiceRatesRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("GetExtraServiceRatesResponse")> GetExtraServiceRateResponse
            Dim results() As Object = Me.Invoke("GetExtraServiceRatesXML", New Object() {GetExtraServiceRatesRequestXML})
            Return CType(results(0),GetExtraServiceRateResponse)
        End Function
        
        Public Overloads Sub GetExtraServiceRatesXMLAsync(ByVal GetExtraServiceRatesRequestXML As String)
            Me.GetExtraServiceRatesXMLAsync(GetExtraServiceRatesRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' The text in GetExtraServiceRatesRequestXML is sent as escaped element content. The reply
        ''' is read into the typed response.
        ''' </summary>
        Public Overloads Sub GetExtraServiceRatesXMLAsync(ByVal GetExtraServiceRatesRequestXML As String, ByVal userState As Object)
            If (Me.GetExtraServiceRatesXMLOperationCompleted Is Nothing) Then
                Me.GetExtraServiceRatesXMLOperationCompleted = AddressOf Me.OnGetExtraServiceRatesXMLOperationCompleted
            End If
            Me.InvokeAsync("GetExtraServiceRatesXML", New Object() {GetExtraServiceRatesRequestXML}, Me.GetExtraServiceRatesXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExtraServiceRatesXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetExtraServiceRatesXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExtraServiceRatesXMLCompleted(Me, New GetExtraServiceRatesXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a PicNumberRequest and reads the reply from the element LabelNumberResponse, so
        ''' the response type name differs from the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPicNumber", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPicNumber(ByVal PicNumberRequest As PicNumberRequest) As <System.Xml.Serialization.XmlElementAttribute("LabelNumberResponse")> LabelNumberResponse
            Dim results() As Object = Me.Invoke("GetPicNumber", New Object() {PicNumberRequest})
            ' The single wrapped result is cast to LabelNumberResponse, or is Nothing if the
            ' element is missing.
            Return CType(results(0),LabelNumberResponse)
        End Function
        
        Public Overloads Sub GetPicNumberAsync(ByVal PicNumberRequest As PicNumberRequest)
            Me.GetPicNumberAsync(PicNumberRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through GetPicNumberCompleted, using its own cached delegate.
        ''' </summary>
        Public Overloads Sub GetPicNumberAsync(ByVal PicNumberRequest As PicNumberRequest, ByVal userState As Object)
            If (Me.GetPicNumberOperationCompleted Is Nothing) Then
                Me.GetPicNumberOperationCompleted = AddressOf Me.OnGetPicNumberOperationCompleted
            End If
            Me.InvokeAsync("GetPicNumber", New Object() {PicNumberRequest}, Me.GetPicNumberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPicNumberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPicNumberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPicNumberCompleted(Me, New GetPicNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This pair spells its suffix Xml, not XML. The SOAP action, the method name and the
        ''' string passed to Invoke all use that spelling, and they must agree for the framework to
        ''' match them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPicNumberXml", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPicNumberXml(ByVal PicNumberRequestXml As String) As <System.Xml.Serialization.XmlElementAttribute("LabelNumberResponse")> LabelNumberResponse
            ' The operation name here must be GetPicNumberXml with the same casing as the method
            ' above, because the framework's lookup is by exact name.
            Dim results() As Object = Me.Invoke("GetPicNumberXml", New Object() {PicNumberRequestXml})
            Return CType(results(0),LabelNumberResponse)
        End Function
        
        Public Overloads Sub GetPicNumberXmlAsync(ByVal PicNumberRequestXml As String)
            Me.GetPicNumberXmlAsync(PicNumberRequestXml, Nothing)
        End Sub
        
        ''' <summary>
        ''' The starter, its delegate field, its callback and its event all keep the Xml spelling,
        ''' so they match one another by name.
        ''' </summary>
        Public Overloads Sub GetPicNumberXmlAsync(ByVal PicNumberRequestXml As String, ByVal userState As Object)
            If (Me.GetPicNumberXmlOperationCompleted Is Nothing) Then
                Me.GetPicNumberXmlOperationCompleted = AddressOf Me.OnGetPicNumberXmlOperationCompleted
            End If
            Me.InvokeAsync("GetPicNumberXml", New Object() {PicNumberRequestXml}, Me.GetPicNumberXmlOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPicNumberXmlOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPicNumberXmlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPicNumberXmlCompleted(Me, New GetPicNumberXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a SetAccountFeatureOptInRequest. The reply element is named
        ''' SetAccountFeatureOptInResponse, but the declared return type is
        ''' SetAccountFeatureOptInResult.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/SetAccountFeatureOptIn", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAccountFeatureOptIn(ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest) As <System.Xml.Serialization.XmlElementAttribute("SetAccountFeatureOptInResponse")> SetAccountFeatureOptInResult
            Dim results() As Object = Me.Invoke("SetAccountFeatureOptIn", New Object() {SetAccountFeatureOptInRequest})
            ' Casts to SetAccountFeatureOptInResult, the type the attribute maps the response
            ' element to.
            Return CType(results(0),SetAccountFeatureOptInResult)
        End Function
        
        Public Overloads Sub SetAccountFeatureOptInAsync(ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest)
            Me.SetAccountFeatureOptInAsync(SetAccountFeatureOptInRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through SetAccountFeatureOptInCompleted, following the same lazy delegate
        ''' caching as the other starters.
        ''' </summary>
        Public Overloads Sub SetAccountFeatureOptInAsync(ByVal SetAccountFeatureOptInRequest As SetAccountFeatureOptInRequest, ByVal userState As Object)
            If (Me.SetAccountFeatureOptInOperationCompleted Is Nothing) Then
                Me.SetAccountFeatureOptInOperationCompleted = AddressOf Me.OnSetAccountFeatureOptInOperationCompleted
            End If
            Me.InvokeAsync("SetAccountFeatureOptIn", New Object() {SetAccountFeatureOptInRequest}, Me.SetAccountFeatureOptInOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountFeatureOptInOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountFeatureOptInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAccountFeatureOptInCompleted(Me, New SetAccountFeatureOptInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string form of the opt-in call. It uses the same element-to-type mapping as the
        ''' object form and sends its text in the SetAccountFeatureOptInRequestXML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/SetAccountFeatureOptInXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetAccountFeatureOptInXML(ByVal SetAccountFeatureOptInRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("SetAccountFeatureOptInResponse")> SetAccountFeatureOptInResult
            Dim results() As Object = Me.Invoke("SetAccountFeatureOptInXML", New Object() {SetAccountFeatureOptInRequestXML})
            Return CType(results(0),SetAccountFeatureOptInResult)
        End Function
        
        Public Overloads Sub SetAccountFeatureOptInXMLAsync(ByVal SetAccountFeatureOptInRequestXML As String)
            Me.SetAccountFeatureOptInXMLAsync(SetAccountFeatureOptInRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field and event, separate from the object form's, so handlers on
        ''' either one see only their own calls.
        ''' </summary>
        Public Overloads Sub SetAccountFeatureOptInXMLAsync(ByVal SetAccountFeatureOptInRequestXML As String, ByVal userState As Object)
            If (Me.SetAccountFeatureOptInXMLOperationCompleted Is Nothing) Then
                Me.SetAccountFeatureOptInXMLOperationCompleted = AddressOf Me.OnSetAccountFeatureOptInXMLOperationCompleted
            End If
            Me.InvokeAsync("SetAccountFeatureOptInXML", New Object() {SetAccountFeatureOptInRequestXML}, Me.SetAccountFeatureOptInXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetAccountFeatureOptInXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.SetAccountFeatureOptInXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetAccountFeatureOptInXMLCompleted(Me, New SetAccountFeatureOptInXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The .NET parameter type and element name are UpdatePaymentInfoRequest, while the
        ''' operation name is UpdatePaymentInformation. Only the operation name appears in the SOAP
        ''' action and in the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/UpdatePaymentInformation", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePaymentInformation(ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest) As <System.Xml.Serialization.XmlElementAttribute("UpdatePaymentInfoResponse")> UpdatePaymentInfoResponse
            Dim results() As Object = Me.Invoke("UpdatePaymentInformation", New Object() {UpdatePaymentInfoRequest})
            ' Casts to UpdatePaymentInfoResponse, read from the element of the same name, and
            ' gives Nothing if that element is absent.
            Return CType(results(0),UpdatePaymentInfoResponse)
        End Function
        
        Public Overloads Sub UpdatePaymentInformationAsync(ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest)
            Me.UpdatePaymentInformationAsync(UpdatePaymentInfoRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through UpdatePaymentInformationCompleted. As with every starter, an exception
        ''' from the call surfaces in the event arguments instead of being thrown here.
        ''' </summary>
        Public Overloads Sub UpdatePaymentInformationAsync(ByVal UpdatePaymentInfoRequest As UpdatePaymentInfoRequest, ByVal userState As Object)
            If (Me.UpdatePaymentInformationOperationCompleted Is Nothing) Then
                Me.UpdatePaymentInformationOperationCompleted = AddressOf Me.OnUpdatePaymentInformationOperationCompleted
            End If
            Me.InvokeAsync("UpdatePaymentInformation", New Object() {UpdatePaymentInfoRequest}, Me.UpdatePaymentInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdatePaymentInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePaymentInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePaymentInformationCompleted(Me, New UpdatePaymentInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The text form of the payment update. The string is sent as escaped content of the
        ''' UpdatePaymentInfoRequestXML element, and the reply shares the typed
        ''' UpdatePaymentInfoResponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/UpdatePaymentInformationXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdatePaymentInformationXML(ByVal UpdatePaymentInfoRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("UpdatePaymentInfoResponse")> UpdatePaymentInfoResponse
            Dim results() As Object = Me.Invoke("UpdatePaymentInformationXML", New Object() {UpdatePaymentInfoRequestXML})
            Return CType(results(0),UpdatePaymentInfoResponse)
        End Function
        
        Public Overloads Sub UpdatePaymentInformationXMLAsync(ByVal UpdatePaymentInfoRequestXML As String)
            Me.UpdatePaymentInformationXMLAsync(UpdatePaymentInfoRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its delegate once and reuses it for later calls. The operation name must match
        ''' the attributed method UpdatePaymentInformationXML.
        ''' </summary>
        Public Overloads Sub UpdatePaymentInformationXMLAsync(ByVal UpdatePaymentInfoRequestXML As String, ByVal userState As Object)
            If (Me.UpdatePaymentInformationXMLOperationCompleted Is Nothing) Then
                Me.UpdatePaymentInformationXMLOperationCompleted = AddressOf Me.OnUpdatePaymentInformationXMLOperationCompleted
            End If
            Me.InvokeAsync("UpdatePaymentInformationXML", New Object() {UpdatePaymentInfoRequestXML}, Me.UpdatePaymentInformationXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like every callback in this class, it raises UpdatePaymentInformationXMLCompleted only
        ''' if it has a subscriber. Otherwise the completed result is dropped.
        ''' </summary>
        Private Sub OnUpdatePaymentInformationXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdatePaymentInformationXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdatePaymentInformationXMLCompleted(Me, New UpdatePaymentInformationXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
