' Wraps a SOAP label service with a client proxy and defines the request and response shapes that
' XmlSerializer moves across the wire. Each synchronous call passes one argument to the base
' class's Invoke and casts the first returned object to the typed response. Each asynchronous call
' creates its completion callback on first use, keeps it in a per-operation field, and hands it to
' InvokeAsync. When the call finishes, the matching On...OperationCompleted handler wraps the base
' class's InvokeCompletedEventArgs into typed event args and raises the public event, but only if
' a handler is attached. Subscribers must therefore attach to an event before starting its async
' call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback shared by every GetRefundAsync call on this instance. It stays
        ''' Nothing until the first asynchronous refund call, and every later call reuses the same
        ''' delegate.
        ''' </summary>
        Private GetRefundOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for GetRefundXMLAsync. It is filled lazily on the first asynchronous
        ''' call and kept for the life of the proxy, so repeated calls allocate no new delegate.
        ''' </summary>
        Private GetRefundXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for ResetSuspendedAccountAsync. GetRefundAsync and the other operations
        ''' each keep a separate field, so every operation routes to its own completion handler.
        ''' </summary>
        Private ResetSuspendedAccountOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached callback for ResetSuspendedAccountXMLAsync, created on first use. Nothing here
        ''' means no asynchronous reset-by-XML call has been started yet.
        ''' </summary>
        Private ResetSuspendedAccountXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised by OnGetSCANXMLOperationCompleted. If no handler is attached when the call
        ''' completes, its outcome is dropped, including any error.
        ''' </summary>
        Public Event GetSCANXMLCompleted As GetSCANXMLCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per finished GetRefundAsync call, whether it succeeded, failed or was
        ''' cancelled. Handlers should read the args' error and cancel flags before touching the
        ''' result.
        ''' </summary>
        Public Event GetRefundCompleted As GetRefundCompletedEventHandler
        
        ''' <summary>
        ''' Raised when a GetRefundXMLAsync call ends. The handler receives the same UserState
        ''' object that was passed to the call, which lets it tell concurrent calls apart.
        ''' </summary>
        Public Event GetRefundXMLCompleted As GetRefundXMLCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ResetSuspendedAccountAsync. Attach to it before starting the call,
        ''' because the result is delivered only through this event.
        ''' </summary>
        Public Event ResetSuspendedAccountCompleted As ResetSuspendedAccountCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ResetSuspendedAccountXMLAsync. It carries the outcome of the
        ''' XML-string variant of the reset call.
        ''' </summary>
        Public Event ResetSuspendedAccountXMLCompleted As ResetSuspendedAccountXMLCompletedEventHandler
        
        ''' <summary>
        ''' Tests the hidden backing field that Visual Basic creates for the GetSCANXMLCompleted
        ''' event. With no subscribers that field is Nothing, so no event args are built and nothing
        ''' is raised.
        ''' </summary>
        Private Sub OnGetSCANXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSCANXMLCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs as the callback
                ' argument. CType throws InvalidCastException if anything else arrives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw Results array, the Error, the Cancelled flag and the caller's
                ' UserState into the typed args, so subscribers see exactly what the base class
                ' reported.
                RaiseEvent GetSCANXMLCompleted(Me, New GetSCANXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the SOAPAction header and the namespace for the request and response wrappers.
        ''' Literal use with the wrapped style places the argument as a child element inside a
        ''' wrapper element named after the operation, so the operation name, argument name and
        ''' namespace must match the service exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRefund", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRefund(ByVal RefundRequest As RefundRequest) As <System.Xml.Serialization.XmlElementAttribute("RefundResponse")> RefundResponse
            ' Blocks until the reply arrives. The base class turns a SOAP fault into a thrown
            ' SoapException and a transport failure into a WebException, so neither reaches the
            ' cast below.
            Dim results() As Object = Me.Invoke("GetRefund", New Object() {RefundRequest})
            ' The first result is the deserialized response element; the attribute on the return
            ' type names that element RefundResponse.
            Return CType(results(0),RefundResponse)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the refund with a Nothing user state. It suits callers
        ''' that track only one pending refund at a time.
        ''' </summary>
        Public Overloads Sub GetRefundAsync(ByVal RefundRequest As RefundRequest)
            Me.GetRefundAsync(RefundRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous refund. It returns at once, and the outcome arrives later through
        ''' GetRefundCompleted.
        ''' </summary>
        Public Overloads Sub GetRefundAsync(ByVal RefundRequest As RefundRequest, ByVal userState As Object)
            ' Lazy set-up: the delegate is built once and reused. Because this is not locked, two
            ' threads making their first call together could each assign it, which is harmless
            ' since both delegates point to the same method.
            If (Me.GetRefundOperationCompleted Is Nothing) Then
                Me.GetRefundOperationCompleted = AddressOf Me.OnGetRefundOperationCompleted
            End If
            ' Starts the call in the background. The base class captures the current
            ' synchronization context here, so on a UI thread the completion handler and the event
            ' run back on that thread.
            Me.InvokeAsync("GetRefund", New Object() {RefundRequest}, Me.GetRefundOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped callback from the base class to the typed GetRefundCompleted event,
        ''' and does nothing when no one subscribes.
        ''' </summary>
        Private Sub OnGetRefundOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRefundCompletedEvent) Is Nothing) Then
                ' Same cast as the other handlers; the argument always comes from InvokeAsync's
                ' completion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the whole object array; the typed args are left to extract element
                ' zero as a RefundResponse.
                RaiseEvent GetRefundCompleted(Me, New GetRefundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as GetRefund but with its own SOAPAction, so the service treats it as a
        ''' separate operation that takes the request as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetRefundXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRefundXML(ByVal RefundRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("RefundResponse")> RefundResponse
            ' Sends the string under the parameter name RefundRequestXML inside the GetRefundXML
            ' wrapper.
            Dim results() As Object = Me.Invoke("GetRefundXML", New Object() {RefundRequestXML})
            ' The cast fails with InvalidCastException only if the first result is some other
            ' type. A Nothing result passes through as Nothing.
            Return CType(results(0),RefundResponse)
        End Function
        
        ''' <summary>
        ''' Starts the XML refund with no user state and forwards to the two-argument overload.
        ''' </summary>
        Public Overloads Sub GetRefundXMLAsync(ByVal RefundRequestXML As String)
            Me.GetRefundXMLAsync(RefundRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as GetRefundAsync: create the callback on first use, then invoke in the
        ''' background.
        ''' </summary>
        Public Overloads Sub GetRefundXMLAsync(ByVal RefundRequestXML As String, ByVal userState As Object)
            If (Me.GetRefundXMLOperationCompleted Is Nothing) Then
                Me.GetRefundXMLOperationCompleted = AddressOf Me.OnGetRefundXMLOperationCompleted
            End If
            ' The operation name here must match the method name GetRefundXML, which carries the
            ' SOAP attribute, or the base class cannot find its binding.
            Me.InvokeAsync("GetRefundXML", New Object() {RefundRequestXML}, Me.GetRefundXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetRefundXMLCompleted only when at least one handler is attached.
        ''' </summary>
        Private Sub OnGetRefundXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRefundXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds GetRefundXMLCompletedEventArgs from the four parts of the completed
                ' invocation.
                RaiseEvent GetRefundXMLCompleted(Me, New GetRefundXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SOAP binding for the account reset. The response element name differs from the method
        ''' name, as the return attribute below states.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ResetSuspendedAccount", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetSuspendedAccount(ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest) As <System.Xml.Serialization.XmlElementAttribute("ResetSuspendedAccountRequestResponse")> ResetSuspendedAccountRequestResponse
            ' Synchronous reset. Faults and transport errors are thrown by Invoke rather than
            ' returned.
            Dim results() As Object = Me.Invoke("ResetSuspendedAccount", New Object() {ResetSuspendedAccountRequest})
            ' Casts the single result. The outcome of the reset is read from the response's Status
            ' and ErrorMessage, not from an exception.
            Return CType(results(0),ResetSuspendedAccountRequestResponse)
        End Function
        
        ''' <summary>
        ''' Starts the reset without a user state.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountAsync(ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest)
            Me.ResetSuspendedAccountAsync(ResetSuspendedAccountRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous reset. Its outcome is reported only through ResetSuspendedAccountCompleted.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountAsync(ByVal ResetSuspendedAccountRequest As ResetSuspendedAccountRequest, ByVal userState As Object)
            ' The first call stores the handler delegate, and later calls skip straight to
            ' InvokeAsync.
            If (Me.ResetSuspendedAccountOperationCompleted Is Nothing) Then
                Me.ResetSuspendedAccountOperationCompleted = AddressOf Me.OnResetSuspendedAccountOperationCompleted
            End If
            ' The argument array has one element, which matches the single parameter of
            ' ResetSuspendedAccount.
            Me.InvokeAsync("ResetSuspendedAccount", New Object() {ResetSuspendedAccountRequest}, Me.ResetSuspendedAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the completion to subscribers of ResetSuspendedAccountCompleted and is a no-op
        ''' when there are none.
        ''' </summary>
        Private Sub OnResetSuspendedAccountOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetSuspendedAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged, so a caller can match this event to the
                ' call that caused it.
                RaiseEvent ResetSuspendedAccountCompleted(Me, New ResetSuspendedAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the string-argument form of the reset, under its own SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/ResetSuspendedAccountXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetSuspendedAccountXML(ByVal ResetSuspendedAccountRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("ResetSuspendedAccountRequestResponse")> ResetSuspendedAccountRequestResponse
            ' Sends the raw string under the element name ResetSuspendedAccountRequestXML.
            Dim results() As Object = Me.Invoke("ResetSuspendedAccountXML", New Object() {ResetSuspendedAccountRequestXML})
            ' The reply shares the typed ResetSuspendedAccountRequestResponse shape with the
            ' object-argument reset.
            Return CType(results(0),ResetSuspendedAccountRequestResponse)
        End Function
        
        ''' <summary>
        ''' Starts the XML reset with no user state.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountXMLAsync(ByVal ResetSuspendedAccountRequestXML As String)
            Me.ResetSuspendedAccountXMLAsync(ResetSuspendedAccountRequestXML, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of ResetSuspendedAccountXML, which uses its own cached callback field.
        ''' </summary>
        Public Overloads Sub ResetSuspendedAccountXMLAsync(ByVal ResetSuspendedAccountRequestXML As String, ByVal userState As Object)
            If (Me.ResetSuspendedAccountXMLOperationCompleted Is Nothing) Then
                Me.ResetSuspendedAccountXMLOperationCompleted = AddressOf Me.OnResetSuspendedAccountXMLOperationCompleted
            End If
            ' The operation name selects the ResetSuspendedAccountXML binding when the request is
            ' built.
            Me.InvokeAsync("ResetSuspendedAccountXML", New Object() {ResetSuspendedAccountRequestXML}, Me.ResetSuspendedAccountXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ResetSuspendedAccountXMLCompleted when the background call ends, provided a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnResetSuspendedAccountXMLOperationCompleted(ByVal arg As Object)
            If (Not (Me.ResetSuspendedAccountXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completed invocation in the typed args for the XML reset event.
                RaiseEvent ResetSuspendedAccountXMLCompleted(Me, New ResetSuspendedAccountXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base method with the same signature and forwards to it. It cancels the pending
        ''' asynchronous call started with the same userState object, and that call's completed
        ''' event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only for an absolute URL whose host is localhost, compared ignoring case,
        ''' and whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url, or the String.Empty instance itself (Is compares references), returns
            ' False before parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string, so
            ' such input raises an error instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: a URL on localhost at port 8080 gives True, but the same host on the
            ' default HTTP port 80 gives False because 80 is below 1024.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for a challenge-question operation. It inherits DataValidator, and the
    ''' XmlInclude list on that class lets the serializer handle it polymorphically.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ChallengeQuestionRequest
        Inherits DataValidator
        
        ''' <summary>
        ''' Left as Nothing unless set; XmlSerializer omits a Nothing string element from the
        ''' output.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Account identifier sent as a child element named AccountID.
        ''' </summary>
        Private accountIDField As String
        
        ''' <summary>
        ''' Serialized as the EMail element, so the casing of the property name is part of the wire
        ''' format.
        ''' </summary>
        Private eMailField As String
        
        ''' <summary>
        ''' Requester identifier, serialized the same way as the other string fields.
        ''' </summary>
        Private requesterIDField As String
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property AccountID() As String
            Get
                Return Me.accountIDField
            End Get
            Set
                Me.accountIDField = value
            End Set
        End Property
        
        Public Property EMail() As String
            Get
                Return Me.eMailField
            End Get
            Set
                Me.eMailField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty base type whose XmlInclude list registers each derived request and data type with
    ''' XmlSerializer. Where a DataValidator is declared, the serializer can then write or read any
    ''' listed subtype using xsi:type. A new subclass must be added to this list or serializing it
    ''' through the base type fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService"), _
      System.Xml.Serialization.XmlIncludeAttribute(GetType(ChallengeQuestionRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(ResetSuspendedAccountRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(RefundRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(SCANRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupCancelRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupAvailabilityRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagePickupChangeRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransactionsListingRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PhysicalPickupAddress)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CheckingAccount)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CreditCard)), System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountCredentials)), System.Xml.Serialization.XmlIncludeAttribute(GetType(UserSignUpRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(RetailAccountsRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PackageStatusRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(DHLeCManifestRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CreateDhlgmManifestRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CloseAccountRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PostageRatesRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(ChangePassPhraseRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(UpdatePaymentInfoRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(SetAccountFeatureOptInRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(LabelNumberRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PicNumberRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(GetExtraServiceRatesRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(DdpRateRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(RecreditRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(VoidLabelRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsItem)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomsInfo)), System.Xml.Serialization.XmlIncludeAttribute(GetType(CommonLabelRequestAndPostageRateRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(PostageRateRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(LabelRequest)), System.Xml.Serialization.XmlIncludeAttribute(GetType(Address)), System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountStatusRequest))>  _
    Public Class DataValidator
        
    End Class
    
    ''' <summary>
    ''' Reply to both reset calls. Status is numeric, and ErrorMessage carries any text explanation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ResetSuspendedAccountRequestResponse
        
        ''' <summary>
        ''' Integer value type: if the element is absent from the reply, it stays 0 after
        ''' deserialization.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' Nothing when the reply carries no ErrorMessage element.
        ''' </summary>
        Private errorMessageField As String
        
        ''' <summary>
        ''' Requester identifier returned by the service in the reply.
        ''' </summary>
        Private requesterIDField As String
        
        ''' <summary>
        ''' Request identifier returned in the reply, which a caller can use to pair replies with
        ''' requests.
        ''' </summary>
        Private requestIDField As String
        
        ''' <summary>
        ''' Token string returned by the reset, or Nothing if the reply has none.
        ''' </summary>
        Private tokenField As String
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry in a refund reply. RefundStatus and RefundStatusMessage are written as child
    ''' elements, while PicNumber, TransactionId and PieceNumber are written as XML attributes of
    ''' the same element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class LabelResponse
        
        ''' <summary>
        ''' Holds the RefundStatus-typed value read from the element of the same name.
        ''' </summary>
        Private refundStatusField As RefundStatus
        
        Private refundStatusMessageField As String
        
        ''' <summary>
        ''' Written as an attribute, so it must be a simple string value and cannot hold nested
        ''' markup.
        ''' </summary>
        Private picNumberField As String
        
        ''' <summary>
        ''' Long value type: an absent TransactionId attribute leaves 0, which cannot be told apart
        ''' from an explicit 0.
        ''' </summary>
        Private transactionIdField As Long
        
        ''' <summary>
        ''' Integer attribute that defaults to 0 when missing.
        ''' </summary>
        Private pieceNumberField As Integer
        
        ''' <summary>
        ''' Child element rather than attribute, because this property has no XmlAttribute marker.
        ''' </summary>
        Public Property RefundStatus() As RefundStatus
            Get
                Return Me.refundStatusField
            End Get
            Set
                Me.refundStatusField = value
            End Set
        End Property
        
        Public Property RefundStatusMessage() As String
            Get
                Return Me.refundStatusMessageField
            End Get
            Set
                Me.refundStatusMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Makes PicNumber an attribute of the enclosing element instead of a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PicNumber() As String
            Get
                Return Me.picNumberField
            End Get
            Set
                Me.picNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute text must parse as a 64-bit integer, or deserialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TransactionId() As Long
            Get
                Return Me.transactionIdField
            End Get
            Set
                Me.transactionIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute parsed as a 32-bit integer.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PieceNumber() As Integer
            Get
                Return Me.pieceNumberField
            End Get
            Set
                Me.pieceNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Top-level reply to GetRefund and GetRefundXML. It can list several refunded labels together
    ''' with form and batch identifiers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class RefundResponse
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Array of per-label results filled from repeated Refund elements.
        ''' </summary>
        Private refundField() As LabelResponse
        
        Private formIdField As String
        
        Private batchIdField As String
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlElement on an array, the items appear as sibling Refund elements with no
        ''' wrapper. For example, three refunded labels give three Refund elements and a Refund
        ''' array of length 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Refund")>  _
        Public Property Refund() As LabelResponse()
            Get
                Return Me.refundField
            End Get
            Set
                Me.refundField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Form identifier returned with the refund, or Nothing if absent.
        ''' </summary>
        Public Property FormId() As String
            Get
                Return Me.formIdField
            End Get
            Set
                Me.formIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Batch identifier returned with the refund, or Nothing if absent.
        ''' </summary>
        Public Property BatchId() As String
            Get
                Return Me.batchIdField
            End Get
            Set
                Me.batchIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One container's tracking number and label image, both carried as strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class ContainerLabel
        
        Private containerTrackingNumberField As String
        
        ''' <summary>
        ''' Image data carried as a string; any decoding is left to the caller.
        ''' </summary>
        Private containerLabelImageField As String
        
        Public Property ContainerTrackingNumber() As String
            Get
                Return Me.containerTrackingNumberField
            End Get
            Set
                Me.containerTrackingNumberField = value
            End Set
        End Property
        
        Public Property ContainerLabelImage() As String
            Get
                Return Me.containerLabelImageField
            End Get
            Set
                Me.containerLabelImageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Manifest details that may come back inside a SCANResponse: type, carrier, numeric ID, URL
    ''' and container labels.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class EndOfDayManifest
        
        Private manifestTypeField As ManifestType
        
        Private pickUpCarrierField As String
        
        ''' <summary>
        ''' Integer field that is 0 when the ManifestID element is missing.
        ''' </summary>
        Private manifestIDField As Integer
        
        Private manifestUrlField As String
        
        ''' <summary>
        ''' Array backing ContainerLabels; Nothing until set or deserialized.
        ''' </summary>
        Private containerLabelsField() As ContainerLabel
        
        Public Property ManifestType() As ManifestType
            Get
                Return Me.manifestTypeField
            End Get
            Set
                Me.manifestTypeField = value
            End Set
        End Property
        
        Public Property PickUpCarrier() As String
            Get
                Return Me.pickUpCarrierField
            End Get
            Set
                Me.pickUpCarrierField = value
            End Set
        End Property
        
        Public Property ManifestID() As Integer
            Get
                Return Me.manifestIDField
            End Get
            Set
                Me.manifestIDField = value
            End Set
        End Property
        
        Public Property ManifestUrl() As String
            Get
                Return Me.manifestUrlField
            End Get
            Set
                Me.manifestUrlField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without XmlElement this array is wrapped: a ContainerLabels element holds one
        ''' ContainerLabel child per item, using the type name as the item name.
        ''' </summary>
        Public Property ContainerLabels() As ContainerLabel()
            Get
                Return Me.containerLabelsField
            End Get
            Set
                Me.containerLabelsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply shape for the SCAN form calls. It carries both current and old submission IDs and
    ''' forms, excluded items, and an optional end-of-day manifest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class SCANResponse
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Submission identifier, kept apart from SubmissionIdOld, which holds a separate value.
        ''' </summary>
        Private submissionIDField As String
        
        ''' <summary>
        ''' Form content as a string, serialized under the element name SCANForm.
        ''' </summary>
        Private sCANFormField As String
        
        Private submissionIdOldField As String
        
        Private scanFormOldField As String
        
        ''' <summary>
        ''' String array behind ExcludedItems.
        ''' </summary>
        Private excludedItemsField() As String
        
        Private endOfDayManifestField As EndOfDayManifest
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property SubmissionID() As String
            Get
                Return Me.submissionIDField
            End Get
            Set
                Me.submissionIDField = value
            End Set
        End Property
        
        Public Property SCANForm() As String
            Get
                Return Me.sCANFormField
            End Get
            Set
                Me.sCANFormField = value
            End Set
        End Property
        
        Public Property SubmissionIdOld() As String
            Get
                Return Me.submissionIdOldField
            End Get
            Set
                Me.submissionIdOldField = value
            End Set
        End Property
        
        Public Property ScanFormOld() As String
            Get
                Return Me.scanFormOldField
            End Get
            Set
                Me.scanFormOldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an ExcludedItems wrapper element whose children are each named Item, for
        ''' example two excluded items become two Item children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Item")>  _
        Public Property ExcludedItems() As String()
            Get
                Return Me.excludedItemsField
            End Get
            Set
                Me.excludedItemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object: Nothing when the reply has no EndOfDayManifest element.
        ''' </summary>
        Public Property EndOfDayManifest() As EndOfDayManifest
            Get
                Return Me.endOfDayManifestField
            End Get
            Set
                Me.endOfDayManifestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One weight-and-price point in a rate table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageWeightRatePair
        
        ''' <summary>
        ''' Double weight, which is 0 when absent.
        ''' </summary>
        Private weightField As Double
        
        ''' <summary>
        ''' Decimal keeps a price such as 7.35 exact, where a Double could not represent it exactly.
        ''' </summary>
        Private rateField As Decimal
        
        Public Property Weight() As Double
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        Public Property Rate() As Decimal
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rate table for one mail class and zone, with its list of weight and price pairs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTable
        
        Private mailClassField As String
        
        Private zoneField As String
        
        ''' <summary>
        ''' IntraBMC value passed through as text; the serializer does not interpret it.
        ''' </summary>
        Private intraBMCField As String
        
        Private pricingField As String
        
        ''' <summary>
        ''' Array filled from repeated Postage elements.
        ''' </summary>
        Private postageField() As PostageWeightRatePair
        
        Public Property MailClass() As String
            Get
                Return Me.mailClassField
            End Get
            Set
                Me.mailClassField = value
            End Set
        End Property
        
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        Public Property IntraBMC() As String
            Get
                Return Me.intraBMCField
            End Get
            Set
                Me.intraBMCField = value
            End Set
        End Property
        
        Public Property Pricing() As String
            Get
                Return Me.pricingField
            End Get
            Set
                Me.pricingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened array: each PostageWeightRatePair appears as its own Postage element directly
        ''' under the table, with no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Postage")>  _
        Public Property Postage() As PostageWeightRatePair()
            Get
                Return Me.postageField
            End Get
            Set
                Me.postageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply that carries a status, an error text, a zone and a single PostageRateTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PostageRateTableResponse
        
        ''' <summary>
        ''' 0 when the reply has no Status element, because Integer cannot be Nothing.
        ''' </summary>
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private zoneField As String
        
        ''' <summary>
        ''' Nested rate table read from the PostagePrice element, or Nothing if absent.
        ''' </summary>
        Private postagePriceField As PostageRateTable
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        Public Property PostagePrice() As PostageRateTable
            Get
                Return Me.postagePriceField
            End Get
            Set
                Me.postagePriceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a pickup cancellation, with status, identifiers, confirmation number and pickup
    ''' status text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupCancelResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Confirmation number of the pickup, as returned in the reply.
        ''' </summary>
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' Pickup status kept as free text, so no set of values is enforced here.
        ''' </summary>
        Private pickupStatusField As String
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PickupStatus() As String
            Get
                Return Me.pickupStatusField
            End Get
            Set
                Me.pickupStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a pickup request. The scheduled pickup details are nested in PackagePickup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Confirmation number issued for the pickup, or Nothing if the reply omits it.
        ''' </summary>
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' Nothing when the reply carries no PackagePickup element.
        ''' </summary>
        Private packagePickupField As PackagePickup
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pickup slot shared by the pickup, availability and change replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickup
        
        Private dayOfWeekField As String
        
        ''' <summary>
        ''' Kept as a string, so no date parsing or time-zone conversion happens during
        ''' deserialization.
        ''' </summary>
        Private dateField As String
        
        Private carrierRouteField As String
        
        Public Property DayOfWeek() As String
            Get
                Return Me.dayOfWeekField
            End Get
            Set
                Me.dayOfWeekField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because Date is a Visual Basic keyword; the XML element is still
        ''' named Date.
        ''' </summary>
        Public Property [Date]() As String
            Get
                Return Me.dateField
            End Get
            Set
                Me.dateField = value
            End Set
        End Property
        
        Public Property CarrierRoute() As String
            Get
                Return Me.carrierRouteField
            End Get
            Set
                Me.carrierRouteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Availability reply: the same fields as the pickup reply, minus a confirmation number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupAvailabilityResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        ''' <summary>
        ''' Available pickup slot, or Nothing if the reply lacks one.
        ''' </summary>
        Private packagePickupField As PackagePickup
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to a pickup change, with the same fields as PackagePickupResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class PackagePickupChangeResponse
        
        Private statusField As Integer
        
        Private errorMessageField As String
        
        Private requesterIDField As String
        
        Private requestIDField As String
        
        Private confirmationNumberField As String
        
        ''' <summary>
        ''' Updated pickup slot after the change, or Nothing if absent.
        ''' </summary>
        Private packagePickupField As PackagePickup
        
        Public Property Status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property ErrorMessage() As String
            Get
                Return Me.errorMessageField
            End Get
            Set
                Me.errorMessageField = value
            End Set
        End Property
        
        Public Property RequesterID() As String
            Get
                Return Me.requesterIDField
            End Get
            Set
                Me.requesterIDField = value
            End Set
        End Property
        
        Public Property RequestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
            End Set
        End Property
        
        Public Property ConfirmationNumber() As String
            Get
                Return Me.confirmationNumberField
            End Get
            Set
                Me.confirmationNumberField = value
            End Set
        End Property
        
        Public Property PackagePickup() As PackagePickup
            Get
                Return Me.packagePickupField
            End Get
            Set
                Me.packagePickupField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Date range for a transactions listing, written as two XML attributes on one element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="www.envmgr.com/LabelService")>  _
    Public Class TransactionsResponseOptions
        
        ''' <summary>
        ''' Plain string, so the timestamp format passes through untouched in both directions.
        ''' </summary>
        Private startDateTimeField As String
        
        Private endDateTimeField As String
        
        ''' <summary>
        ''' Written as an attribute of the enclosing element rather than as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property StartDateTime() As String
            Get
                Return Me.startDateTimeField
            End Get
            Set
                Me.startDateTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' End of the range, also written as an attribute and never parsed as a date by the
        ''' serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property EndDateTime() As String
            Get
                Return Me.endDateTimeField
            End Get
            Set
                Me.endDateTimeField = value
            End Set
        End Property
    End Class
    
End Namespace
