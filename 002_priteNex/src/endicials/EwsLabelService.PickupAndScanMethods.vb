' Wraps remote SOAP operations for user sign-up, transaction listings, package pickups, postage
' rate tables and SCAN forms, each reachable both with a typed request object and with a raw XML
' string. Every operation follows one pattern: a blocking method hands its argument to the
' inherited Invoke and casts the first result, while a pair of Async overloads starts the same
' call through InvokeAsync and reports back through a per-operation completion callback and event.
' The callback fields and event backing fields live on the instance and are declared in another
' part of this partial class. The string passed to Invoke or InvokeAsync must match the attributed
' method name, because the base class looks up the SOAP metadata by that name.
Option Strict On
Option Explicit On


Namespace endicials
    
    Partial Public Class EwsLabelService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetUserSignUpXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSignUpXML(ByVal UserSignUpRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("UserSignUpResponse")> UserSignUpResponse
            ' The base class finds the SoapDocumentMethod attribute on the method named here,
            ' wraps the single argument in a request element in the LabelService namespace, posts
            ' it, and deserializes the wrapped reply into an object array; a SOAP fault surfaces
            ' as an exception instead of a return value.
            Dim results() As Object = Me.Invoke("GetUserSignUpXML", New Object() {UserSignUpRequestXML})
            ' Index 0 holds the deserialized return element named UserSignUpResponse; with Option
            ' Strict the explicit CType is required, and it throws InvalidCastException rather
            ' than returning Nothing if the payload is of another type.
            Return CType(results(0),UserSignUpResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserSignUpXMLAsync(ByVal UserSignUpRequestXML As String)
            ' Passing Nothing as userState means the caller cannot tell concurrent sign-up calls
            ' apart in the completion event, since UserState on the event arguments will be
            ' Nothing for each of them.
            Me.GetUserSignUpXMLAsync(UserSignUpRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserSignUpXMLAsync(ByVal UserSignUpRequestXML As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later async
            ' call on this instance, so repeated calls do not allocate a new callback each time.
            If (Me.GetUserSignUpXMLOperationCompleted Is Nothing) Then
                ' The stored delegate points at the private handler below, which converts the base
                ' class's generic completion data into the operation-specific event.
                Me.GetUserSignUpXMLOperationCompleted = AddressOf Me.OnGetUserSignUpXMLOperationCompleted
            End If
            ' Returns immediately; the base class performs the request in the background and later
            ' calls the stored callback with InvokeCompletedEventArgs carrying results, error,
            ' cancellation flag and the same userState passed in here.
            Me.InvokeAsync("GetUserSignUpXML", New Object() {UserSignUpRequestXML}, Me.GetUserSignUpXMLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the background call finishes; it receives the completion data as Object
        ''' because the callback type is the general SendOrPostCallback used by InvokeAsync.
        ''' </summary>
        Private Sub OnGetUserSignUpXMLOperationCompleted(ByVal arg As Object)
            ' GetUserSignUpXMLCompletedEvent is the hidden backing field Visual Basic generates
            ' for the event; it is Nothing while no handler is attached, in which case the
            ' finished result is dropped without being read.
            If (Not (Me.GetUserSignUpXMLCompletedEvent) Is Nothing) Then
                ' The argument always comes from InvokeAsync, so the cast to
                ' InvokeCompletedEventArgs matches the object the base class builds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged, so a failed call still
                ' raises the event and subscribers must inspect Error before reading the result.
                RaiseEvent GetUserSignUpXMLCompleted(Me, New GetUserSignUpXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetTransactionsListing", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsListing(ByVal GetTransactionsListingRequest As GetTransactionsListingRequest) As <System.Xml.Serialization.XmlElementAttribute("TransactionsListingResponse")> TransactionsListingResponse
            ' Unlike the XML-string variant further down, the request here is a typed object that
            ' the XmlSerializer turns into child elements of the wrapped request.
            Dim results() As Object = Me.Invoke("GetTransactionsListing", New Object() {GetTransactionsListingRequest})
            ' The reply element is expected to be TransactionsListingResponse, the same element
            ' name and type the XML-string variant returns, so callers can share handling code
            ' between both.
            Return CType(results(0),TransactionsListingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsListingAsync(ByVal GetTransactionsListingRequest As GetTransactionsListingRequest)
            ' Forwards to the two-argument overload with a Nothing state, so both overloads share
            ' the same callback field and event.
            Me.GetTransactionsListingAsync(GetTransactionsListingRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsListingAsync(ByVal GetTransactionsListingRequest As GetTransactionsListingRequest, ByVal userState As Object)
            ' This callback field is separate from the one used by GetTransactionsListingXMLAsync,
            ' so attaching a handler to one completion event does not report calls made through
            ' the other.
            If (Me.GetTransactionsListingOperationCompleted Is Nothing) Then
                Me.GetTransactionsListingOperationCompleted = AddressOf Me.OnGetTransactionsListingOperationCompleted
            End If
            ' The typed request object is placed as the single element of the parameter array,
            ' mirroring the synchronous call so both send an identical message body.
            Me.InvokeAsync("GetTransactionsListing", New Object() {GetTransactionsListingRequest}, Me.GetTransactionsListingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own handler and event, so a listing result never arrives on
        ''' another operation's completion event.
        ''' </summary>
        Private Sub OnGetTransactionsListingOperationCompleted(ByVal arg As Object)
            ' If no handler is attached when the call finishes, the completion is ignored;
            ' attaching a handler after the async call starts still works as long as it is
            ' attached before this check runs.
            If (Not (Me.GetTransactionsListingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments object wraps the base class's Results array; the first
                ' element of that array is the deserialized TransactionsListingResponse when Error
                ' is Nothing.
                RaiseEvent GetTransactionsListingCompleted(Me, New GetTransactionsListingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetTransactionsListingXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionsListingXML(ByVal GetTransactionsListingRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("TransactionsListingResponse")> TransactionsListingResponse
            ' The request is a single string parameter; the serializer writes it as escaped
            ' element text, so any XML markup inside travels as character data rather than as
            ' nested elements.
            Dim results() As Object = Me.Invoke("GetTransactionsListingXML", New Object() {GetTransactionsListingRequestXML})
            ' Although the request was plain text, the reply is still deserialized into the typed
            ' TransactionsListingResponse, so malformed response content fails here rather than in
            ' the caller.
            Return CType(results(0),TransactionsListingResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsListingXMLAsync(ByVal GetTransactionsListingRequestXML As String)
            ' Example: GetTransactionsListingXMLAsync(s) becomes GetTransactionsListingXMLAsync(s,
            ' Nothing), and the completion event later reports UserState as Nothing.
            Me.GetTransactionsListingXMLAsync(GetTransactionsListingRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionsListingXMLAsync(ByVal GetTransactionsListingRequestXML As String, ByVal userState As Object)
            ' Lazily fills the callback field for the XML listing variant; it stays set for the
            ' lifetime of the instance.
            If (Me.GetTransactionsListingXMLOperationCompleted Is Nothing) Then
                Me.GetTransactionsListingXMLOperationCompleted = AddressOf Me.OnGetTransactionsListingXMLOperationCompleted
            End If
            ' The operation name here must stay identical to the synchronous method name,
            ' otherwise the base class cannot find the SOAP attribute describing the message.
            Me.InvokeAsync("GetTransactionsListingXML", New Object() {GetTransactionsListingRequestXML}, Me.GetTransactionsListingXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionsListingXMLOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field rather than calling a helper, which is how Visual
            ' Basic exposes whether any handler is subscribed.
            If (Not (Me.GetTransactionsListingXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the four completion values in the order the event arguments constructor
                ' expects: results, error, cancelled, user state.
                RaiseEvent GetTransactionsListingXMLCompleted(Me, New GetTransactionsListingXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupChange", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupChange(ByVal PackagePickupChangeRequest As PackagePickupChangeRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupChangeResponse")> PackagePickupChangeResponse
            ' Sends the typed pickup change request; a SOAP fault from the service is thrown from
            ' this call, so callers wanting a result object must catch it.
            Dim results() As Object = Me.Invoke("GetPackagePickupChange", New Object() {PackagePickupChangeRequest})
            ' Casts the first result to PackagePickupChangeResponse; a Nothing result casts to
            ' Nothing without error.
            Return CType(results(0),PackagePickupChangeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupChangeAsync(ByVal PackagePickupChangeRequest As PackagePickupChangeRequest)
            ' Shares all completion plumbing with the two-argument overload below.
            Me.GetPackagePickupChangeAsync(PackagePickupChangeRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupChangeAsync(ByVal PackagePickupChangeRequest As PackagePickupChangeRequest, ByVal userState As Object)
            ' Initializes the pickup change callback only once per instance; later calls reuse the
            ' stored delegate.
            If (Me.GetPackagePickupChangeOperationCompleted Is Nothing) Then
                Me.GetPackagePickupChangeOperationCompleted = AddressOf Me.OnGetPackagePickupChangeOperationCompleted
            End If
            ' The callback supplied here is the stored field, so every pickup change async call
            ' reports through the same handler.
            Me.InvokeAsync("GetPackagePickupChange", New Object() {PackagePickupChangeRequest}, Me.GetPackagePickupChangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupChangeOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome of the pickup change, including any error, is not
            ' reported anywhere.
            If (Not (Me.GetPackagePickupChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the operation-specific event arguments so subscribers receive a typed
                ' wrapper instead of the generic InvokeCompletedEventArgs.
                RaiseEvent GetPackagePickupChangeCompleted(Me, New GetPackagePickupChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupChangeXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupChangeXML(ByVal PackagePickupChangeRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupChangeResponse")> PackagePickupChangeResponse
            ' The XML-string variant of the pickup change call; the service receives the text
            ' under the parameter element and returns the same typed response as the object
            ' variant.
            Dim results() As Object = Me.Invoke("GetPackagePickupChangeXML", New Object() {PackagePickupChangeRequestXML})
            Return CType(results(0),PackagePickupChangeResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupChangeXMLAsync(ByVal PackagePickupChangeRequestXML As String)
            Me.GetPackagePickupChangeXMLAsync(PackagePickupChangeRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupChangeXMLAsync(ByVal PackagePickupChangeRequestXML As String, ByVal userState As Object)
            ' This callback field is distinct from the one for GetPackagePickupChangeAsync,
            ' keeping the two completion events independent.
            If (Me.GetPackagePickupChangeXMLOperationCompleted Is Nothing) Then
                Me.GetPackagePickupChangeXMLOperationCompleted = AddressOf Me.OnGetPackagePickupChangeXMLOperationCompleted
            End If
            ' Starts the request in the background and returns at once; results arrive only
            ' through GetPackagePickupChangeXMLCompleted.
            Me.InvokeAsync("GetPackagePickupChangeXML", New Object() {PackagePickupChangeRequestXML}, Me.GetPackagePickupChangeXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupChangeXMLOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed.
            If (Not (Me.GetPackagePickupChangeXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on so subscribers can distinguish a fault or a
                ' cancellation from a successful reply.
                RaiseEvent GetPackagePickupChangeXMLCompleted(Me, New GetPackagePickupChangeXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupAvailability", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupAvailability(ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupAvailabilityResponse")> PackagePickupAvailabilityResponse
            ' Sends a typed availability request as the single wrapped parameter and blocks until
            ' the service replies or a fault is thrown.
            Dim results() As Object = Me.Invoke("GetPackagePickupAvailability", New Object() {PackagePickupAvailabilityRequest})
            ' Returns the deserialized availability response from the first result slot.
            Return CType(results(0),PackagePickupAvailabilityResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAvailabilityAsync(ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest)
            ' Delegates to the stateful overload with Nothing as the state object.
            Me.GetPackagePickupAvailabilityAsync(PackagePickupAvailabilityRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAvailabilityAsync(ByVal PackagePickupAvailabilityRequest As PackagePickupAvailabilityRequest, ByVal userState As Object)
            ' Creates the availability callback on first use and stores it for reuse.
            If (Me.GetPackagePickupAvailabilityOperationCompleted Is Nothing) Then
                Me.GetPackagePickupAvailabilityOperationCompleted = AddressOf Me.OnGetPackagePickupAvailabilityOperationCompleted
            End If
            ' The stored callback receives completion data for every availability call started on
            ' this instance, whichever state object was supplied.
            Me.InvokeAsync("GetPackagePickupAvailability", New Object() {PackagePickupAvailabilityRequest}, Me.GetPackagePickupAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupAvailabilityOperationCompleted(ByVal arg As Object)
            ' Completion is silently discarded when GetPackagePickupAvailabilityCompleted has no
            ' handlers.
            If (Not (Me.GetPackagePickupAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments carry the raw Results array; callers obtain the
                ' response through them after checking Error.
                RaiseEvent GetPackagePickupAvailabilityCompleted(Me, New GetPackagePickupAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupAvailabilityXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupAvailabilityXML(ByVal PackagePickupAvailabilityRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupAvailabilityResponse")> PackagePickupAvailabilityResponse
            ' String-based availability call; the text is sent as-is inside the parameter element
            ' and the reply is deserialized to the typed response.
            Dim results() As Object = Me.Invoke("GetPackagePickupAvailabilityXML", New Object() {PackagePickupAvailabilityRequestXML})
            Return CType(results(0),PackagePickupAvailabilityResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAvailabilityXMLAsync(ByVal PackagePickupAvailabilityRequestXML As String)
            Me.GetPackagePickupAvailabilityXMLAsync(PackagePickupAvailabilityRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAvailabilityXMLAsync(ByVal PackagePickupAvailabilityRequestXML As String, ByVal userState As Object)
            ' Separate callback field for the XML availability variant, initialized once.
            If (Me.GetPackagePickupAvailabilityXMLOperationCompleted Is Nothing) Then
                Me.GetPackagePickupAvailabilityXMLOperationCompleted = AddressOf Me.OnGetPackagePickupAvailabilityXMLOperationCompleted
            End If
            ' Uses the operation name GetPackagePickupAvailabilityXML, which must match the
            ' synchronous method above for the base class to locate its SOAP settings.
            Me.InvokeAsync("GetPackagePickupAvailabilityXML", New Object() {PackagePickupAvailabilityRequestXML}, Me.GetPackagePickupAvailabilityXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupAvailabilityXMLOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification of success or failure for this call.
            If (Not (Me.GetPackagePickupAvailabilityXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the XML availability variant's own event arguments
                ' type.
                RaiseEvent GetPackagePickupAvailabilityXMLCompleted(Me, New GetPackagePickupAvailabilityXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickup", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickup(ByVal PackagePickupRequest As PackagePickupRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupResponse")> PackagePickupResponse
            ' Schedules or requests a pickup with the typed request object; the call blocks until
            ' the service answers.
            Dim results() As Object = Me.Invoke("GetPackagePickup", New Object() {PackagePickupRequest})
            ' First result slot cast to PackagePickupResponse; a type mismatch throws
            ' InvalidCastException.
            Return CType(results(0),PackagePickupResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAsync(ByVal PackagePickupRequest As PackagePickupRequest)
            ' Forwards with a Nothing state, so callers needing to match replies to requests
            ' should use the two-argument overload.
            Me.GetPackagePickupAsync(PackagePickupRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupAsync(ByVal PackagePickupRequest As PackagePickupRequest, ByVal userState As Object)
            ' Callback for the typed pickup call, created the first time an async pickup is
            ' started.
            If (Me.GetPackagePickupOperationCompleted Is Nothing) Then
                Me.GetPackagePickupOperationCompleted = AddressOf Me.OnGetPackagePickupOperationCompleted
            End If
            ' Background request; its outcome is reported only through GetPackagePickupCompleted.
            Me.InvokeAsync("GetPackagePickup", New Object() {PackagePickupRequest}, Me.GetPackagePickupOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupOperationCompleted(ByVal arg As Object)
            ' Checks whether any handler is attached before building event arguments.
            If (Not (Me.GetPackagePickupCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and state unchanged to subscribers.
                RaiseEvent GetPackagePickupCompleted(Me, New GetPackagePickupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupXML(ByVal PackagePickupRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupResponse")> PackagePickupResponse
            ' XML-string pickup request; the same PackagePickupResponse type comes back as for the
            ' typed call.
            Dim results() As Object = Me.Invoke("GetPackagePickupXML", New Object() {PackagePickupRequestXML})
            Return CType(results(0),PackagePickupResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupXMLAsync(ByVal PackagePickupRequestXML As String)
            Me.GetPackagePickupXMLAsync(PackagePickupRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupXMLAsync(ByVal PackagePickupRequestXML As String, ByVal userState As Object)
            ' Callback field for the XML pickup variant, independent from the typed variant's
            ' field.
            If (Me.GetPackagePickupXMLOperationCompleted Is Nothing) Then
                Me.GetPackagePickupXMLOperationCompleted = AddressOf Me.OnGetPackagePickupXMLOperationCompleted
            End If
            ' The operation name string and the callback both belong to the XML variant, so its
            ' replies never reach GetPackagePickupCompleted.
            Me.InvokeAsync("GetPackagePickupXML", New Object() {PackagePickupRequestXML}, Me.GetPackagePickupXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupXMLOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is subscribed to GetPackagePickupXMLCompleted.
            If (Not (Me.GetPackagePickupXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps completion data in the XML pickup variant's event arguments.
                RaiseEvent GetPackagePickupXMLCompleted(Me, New GetPackagePickupXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupCancel", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupCancel(ByVal PackagePickupCancelRequest As PackagePickupCancelRequest) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupCancelResponse")> PackagePickupCancelResponse
            ' Sends a typed cancel request for a pickup and blocks for the service's answer.
            Dim results() As Object = Me.Invoke("GetPackagePickupCancel", New Object() {PackagePickupCancelRequest})
            ' Returns the cancel response from the first result slot.
            Return CType(results(0),PackagePickupCancelResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupCancelAsync(ByVal PackagePickupCancelRequest As PackagePickupCancelRequest)
            ' Uses Nothing for the state object, sharing the callback and event of the
            ' two-argument overload.
            Me.GetPackagePickupCancelAsync(PackagePickupCancelRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupCancelAsync(ByVal PackagePickupCancelRequest As PackagePickupCancelRequest, ByVal userState As Object)
            ' Initializes the cancel callback on first use and reuses it afterwards.
            If (Me.GetPackagePickupCancelOperationCompleted Is Nothing) Then
                Me.GetPackagePickupCancelOperationCompleted = AddressOf Me.OnGetPackagePickupCancelOperationCompleted
            End If
            ' The cancel result is delivered later through GetPackagePickupCancelCompleted.
            Me.InvokeAsync("GetPackagePickupCancel", New Object() {PackagePickupCancelRequest}, Me.GetPackagePickupCancelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupCancelOperationCompleted(ByVal arg As Object)
            ' Without subscribers the cancellation outcome is not observed by anyone.
            If (Not (Me.GetPackagePickupCancelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values through unchanged to the cancel event.
                RaiseEvent GetPackagePickupCancelCompleted(Me, New GetPackagePickupCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPackagePickupCancelXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPackagePickupCancelXML(ByVal PackagePickupCancelRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PackagePickupCancelResponse")> PackagePickupCancelResponse
            ' XML-string cancel request, deserialized into the same response type as the typed
            ' cancel call.
            Dim results() As Object = Me.Invoke("GetPackagePickupCancelXML", New Object() {PackagePickupCancelRequestXML})
            Return CType(results(0),PackagePickupCancelResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupCancelXMLAsync(ByVal PackagePickupCancelRequestXML As String)
            Me.GetPackagePickupCancelXMLAsync(PackagePickupCancelRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPackagePickupCancelXMLAsync(ByVal PackagePickupCancelRequestXML As String, ByVal userState As Object)
            ' Distinct callback field for the XML cancel variant, created once per instance.
            If (Me.GetPackagePickupCancelXMLOperationCompleted Is Nothing) Then
                Me.GetPackagePickupCancelXMLOperationCompleted = AddressOf Me.OnGetPackagePickupCancelXMLOperationCompleted
            End If
            ' Starts the XML cancel request without blocking.
            Me.InvokeAsync("GetPackagePickupCancelXML", New Object() {PackagePickupCancelRequestXML}, Me.GetPackagePickupCancelXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPackagePickupCancelXMLOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is attached.
            If (Not (Me.GetPackagePickupCancelXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the XML cancel event with the forwarded completion data.
                RaiseEvent GetPackagePickupCancelXMLCompleted(Me, New GetPackagePickupCancelXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageRateTable", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageRateTable(ByVal PostageRateRequest As PostageRateRequest) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateTableResponse
            ' The wrapped reply element is named PostageRateResponse while the returned type is
            ' PostageRateTableResponse, so the element name in the attribute, not the type name,
            ' has to match what the service sends.
            Dim results() As Object = Me.Invoke("GetPostageRateTable", New Object() {PostageRateRequest})
            ' Casts the deserialized rate table from the first result slot.
            Return CType(results(0),PostageRateTableResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPostageRateTableAsync(ByVal PostageRateRequest As PostageRateRequest)
            ' Forwards with a Nothing state to the two-argument overload.
            Me.GetPostageRateTableAsync(PostageRateRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPostageRateTableAsync(ByVal PostageRateRequest As PostageRateRequest, ByVal userState As Object)
            ' Lazily creates the rate table callback and keeps it for later calls.
            If (Me.GetPostageRateTableOperationCompleted Is Nothing) Then
                Me.GetPostageRateTableOperationCompleted = AddressOf Me.OnGetPostageRateTableOperationCompleted
            End If
            ' Background rate table request reported through GetPostageRateTableCompleted.
            Me.InvokeAsync("GetPostageRateTable", New Object() {PostageRateRequest}, Me.GetPostageRateTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPostageRateTableOperationCompleted(ByVal arg As Object)
            ' No handler means the rate table result is dropped.
            If (Not (Me.GetPostageRateTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion values to the rate table event.
                RaiseEvent GetPostageRateTableCompleted(Me, New GetPostageRateTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetPostageRateTableXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPostageRateTableXML(ByVal PostageRateRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("PostageRateResponse")> PostageRateTableResponse
            ' XML-string variant; it expects the same PostageRateResponse element name as the
            ' typed call.
            Dim results() As Object = Me.Invoke("GetPostageRateTableXML", New Object() {PostageRateRequestXML})
            Return CType(results(0),PostageRateTableResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPostageRateTableXMLAsync(ByVal PostageRateRequestXML As String)
            ' Shares the callback and event of the two-argument overload.
            Me.GetPostageRateTableXMLAsync(PostageRateRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPostageRateTableXMLAsync(ByVal PostageRateRequestXML As String, ByVal userState As Object)
            ' Separate callback field for the XML rate table variant.
            If (Me.GetPostageRateTableXMLOperationCompleted Is Nothing) Then
                Me.GetPostageRateTableXMLOperationCompleted = AddressOf Me.OnGetPostageRateTableXMLOperationCompleted
            End If
            ' Starts the XML rate table request in the background.
            Me.InvokeAsync("GetPostageRateTableXML", New Object() {PostageRateRequestXML}, Me.GetPostageRateTableXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPostageRateTableXMLOperationCompleted(ByVal arg As Object)
            ' Skips the event when no handler is subscribed.
            If (Not (Me.GetPostageRateTableXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the XML rate table event with the forwarded values.
                RaiseEvent GetPostageRateTableXMLCompleted(Me, New GetPostageRateTableXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetSCAN", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSCAN(ByVal GetSCANRequest As SCANRequest) As <System.Xml.Serialization.XmlElementAttribute("GetSCANResponse")> SCANResponse
            ' Sends the typed SCAN request; here the reply element is named GetSCANResponse,
            ' unlike the XML-string variant, which reads an element named SCANResponse.
            Dim results() As Object = Me.Invoke("GetSCAN", New Object() {GetSCANRequest})
            ' Casts the first result to SCANResponse, the type both SCAN variants return.
            Return CType(results(0),SCANResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSCANAsync(ByVal GetSCANRequest As SCANRequest)
            ' Forwards with a Nothing state to the two-argument overload.
            Me.GetSCANAsync(GetSCANRequest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSCANAsync(ByVal GetSCANRequest As SCANRequest, ByVal userState As Object)
            ' Creates the SCAN callback once and reuses it for every later async SCAN call.
            If (Me.GetSCANOperationCompleted Is Nothing) Then
                Me.GetSCANOperationCompleted = AddressOf Me.OnGetSCANOperationCompleted
            End If
            ' Background SCAN request; its outcome arrives only through GetSCANCompleted.
            Me.InvokeAsync("GetSCAN", New Object() {GetSCANRequest}, Me.GetSCANOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSCANOperationCompleted(ByVal arg As Object)
            ' Completion is ignored when no handler is attached.
            If (Not (Me.GetSCANCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and state to the SCAN event.
                RaiseEvent GetSCANCompleted(Me, New GetSCANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("www.envmgr.com/LabelService/GetSCANXML", RequestNamespace:="www.envmgr.com/LabelService", ResponseNamespace:="www.envmgr.com/LabelService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSCANXML(ByVal GetSCANRequestXML As String) As <System.Xml.Serialization.XmlElementAttribute("SCANResponse")> SCANResponse
            ' Sends the SCAN request as a single string parameter and blocks for the reply.
            Dim results() As Object = Me.Invoke("GetSCANXML", New Object() {GetSCANRequestXML})
            ' Deserializes the reply element SCANResponse into the typed SCANResponse result.
            Return CType(results(0),SCANResponse)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSCANXMLAsync(ByVal GetSCANRequestXML As String)
            ' Forwards with a Nothing state, so UserState in the completion data will be Nothing.
            Me.GetSCANXMLAsync(GetSCANRequestXML, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSCANXMLAsync(ByVal GetSCANRequestXML As String, ByVal userState As Object)
            ' Callback field for the XML SCAN variant, filled on the first async call and kept
            ' afterwards.
            If (Me.GetSCANXMLOperationCompleted Is Nothing) Then
                Me.GetSCANXMLOperationCompleted = AddressOf Me.OnGetSCANXMLOperationCompleted
            End If
            ' Starts the XML SCAN request without blocking; the operation name must match
            ' GetSCANXML so the base class finds its SOAP attribute.
            Me.InvokeAsync("GetSCANXML", New Object() {GetSCANRequestXML}, Me.GetSCANXMLOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
