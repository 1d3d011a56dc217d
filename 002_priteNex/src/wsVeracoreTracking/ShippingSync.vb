' Wraps a remote SOAP shipping and tracking service in one client class. Each remote operation has
' a blocking method that calls Invoke and casts the first result element, plus two async overloads
' that call InvokeAsync and later raise a matching Completed event. Every operation sends the
' AuthenticationHeaderValue property as a SOAP header, so callers set it before making calls. The
' constructor reads the endpoint from application settings. The shadowed Url and
' UseDefaultCredentials properties share one flag, which decides whether default credentials
' turned on automatically for a localhost endpoint get dropped when the address changes.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeracoreTracking
    
    ''' <summary>
    ''' The XmlInclude entry lets the XML serializer recognise PersistentObject and its derived
    ''' types wherever a declared base type appears in a request or response. Without it, a derived
    ''' instance would fail to serialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ShippingSyncSoap", [Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersistentObject))>  _
    Public Class ShippingSync
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for AuthenticationHeaderValue. Because every operation carries a
        ''' SoapHeader attribute naming that property, whatever object sits here when a call starts
        ''' is written into the request header.
        ''' </summary>
        Private authenticationHeaderValueField As AuthenticationHeader
        
        ''' <summary>
        ''' Completion callbacks like this one stay Nothing until the first async call of their
        ''' operation. They are then created once and reused for every later call on this instance.
        ''' </summary>
        Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInterceptedPackagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTrackingInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveServerUTCTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateFeatureUsageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingInfoByPackageIdOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingInfoByPPUOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by a caller (True) or switched on
        ''' automatically for a localhost endpoint (False). The Url setter only undoes the automatic
        ''' choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through the shadowed Url property runs its setter. MyBase.Url is still
            ' unset at this point, so the setter's local-service test on the old address returns
            ' False and nothing is changed.
            Me.Url = My.MySettings.Default.priteNex_wsVeraCoreSync_ShippingSync
            ' Setting UseDefaultCredentials through the shadowed property also sets the flag to
            ' True, so the next line resets it. This marks the credentials as automatic and lets a
            ' later move to a remote URL turn them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to True even though no credentials were
                ' touched. The Url setter therefore never alters UseDefaultCredentials on
                ' instances that started with a remote address.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Holds the SOAP header object sent with each operation. Set it before calling; the
        ''' methods here neither create nor check it.
        ''' </summary>
        Public Property AuthenticationHeaderValue() As AuthenticationHeader
            Get
                Return Me.authenticationHeaderValueField
            End Get
            Set
                Me.authenticationHeaderValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base Url so that moving from an automatically credentialed localhost address
        ''' to another host can clear default credentials first.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the explicit flag stays False. A later switch back
                    ' and forth therefore still counts as automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that a caller, rather than the constructor's
        ''' localhost check, made the choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, this flag is never reset outside the constructor. Any explicit
                ' assignment permanently stops the Url setter from changing credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInterceptedPackagesCompleted As GetInterceptedPackagesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippingInformationCompleted As GetShippingInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateTrackingInformationCompleted As UpdateTrackingInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveServerUTCTimeCompleted As RetrieveServerUTCTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateFeatureUsageCompleted As UpdateFeatureUsageCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippingInfoByPackageIdCompleted As GetShippingInfoByPackageIdCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippingInfoByPPUCompleted As GetShippingInfoByPPUCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/AuthenticateUser", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateUser() As Boolean
            ' New Object(-1) {} is a zero-length argument array because the operation takes no
            ' parameters. Invoke returns the response's out values in order, with the return value
            ' at index 0. A SOAP fault surfaces as an exception from Invoke rather than as a False
            ' result.
            Dim results() As Object = Me.Invoke("AuthenticateUser", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AuthenticateUserAsync()
            ' Passing Nothing as userState means CancelAsync can only target this call by passing
            ' Nothing as well.
            Me.AuthenticateUserAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AuthenticateUserAsync(ByVal userState As Object)
            ' The delegate is built on first use and cached, so repeated async calls do not
            ' allocate a new callback each time.
            If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
                Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
            End If
            ' Returns at once. The base class later invokes the cached callback with an
            ' InvokeCompletedEventArgs carrying results, error, cancellation and the userState
            ' given here.
            Me.InvokeAsync("AuthenticateUser", New Object(-1) {}, Me.AuthenticateUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
            ' AuthenticateUserCompletedEvent is the hidden backing field Visual Basic creates for
            ' the event. Checking it skips building event arguments when no handler is attached,
            ' so an unobserved call's outcome, including any error, is silently dropped.
            If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, Error, Cancelled flag and userState are passed through
                ' unchanged. Handlers must check Error and Cancelled before reading a result.
                RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetInterceptedPackages", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInterceptedPackages(ByVal aFromDate As Date) As String()
            ' The date is the only argument, sent as a single element of the wrapped request. The
            ' reply is cast straight to a string array and may be Nothing if the response carries
            ' no array.
            Dim results() As Object = Me.Invoke("GetInterceptedPackages", New Object() {aFromDate})
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetInterceptedPackagesAsync(ByVal aFromDate As Date)
            ' Same pattern as the other async overloads: forwards with a Nothing userState.
            Me.GetInterceptedPackagesAsync(aFromDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetInterceptedPackagesAsync(ByVal aFromDate As Date, ByVal userState As Object)
            If (Me.GetInterceptedPackagesOperationCompleted Is Nothing) Then
                Me.GetInterceptedPackagesOperationCompleted = AddressOf Me.OnGetInterceptedPackagesOperationCompleted
            End If
            ' The date is boxed into the argument array at call time, so later changes by the
            ' caller do not affect a pending request.
            Me.InvokeAsync("GetInterceptedPackages", New Object() {aFromDate}, Me.GetInterceptedPackagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInterceptedPackagesOperationCompleted(ByVal arg As Object)
            ' Raises GetInterceptedPackagesCompleted only when a handler is subscribed. Otherwise
            ' the completed result is discarded.
            If (Not (Me.GetInterceptedPackagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInterceptedPackagesCompleted(Me, New GetInterceptedPackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInformation", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInformation(ByVal startDate As Date, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean) As ShippingInformationResult
            ' Because endDate is marked IsNullable, a Nothing value is serialized as an explicit
            ' nil element rather than being left out of the request. Argument order must match the
            ' method signature, since the wrapped request is built positionally.
            Dim results() As Object = Me.Invoke("GetShippingInformation", New Object() {startDate, endDate, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippingInformationAsync(ByVal startDate As Date, ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean)
            ' includeDetails is forwarded unchanged along with the nullable end date.
            Me.GetShippingInformationAsync(startDate, endDate, includeDetails, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippingInformationAsync(ByVal startDate As Date, ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInformationOperationCompleted Is Nothing) Then
                Me.GetShippingInformationOperationCompleted = AddressOf Me.OnGetShippingInformationOperationCompleted
            End If
            ' Argument order here must match the synchronous method's array, because both go
            ' through the same operation name and serializer mapping.
            Me.InvokeAsync("GetShippingInformation", New Object() {startDate, endDate, includeDetails}, Me.GetShippingInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetShippingInformationCompleted with a ShippingInformationResult payload
                ' in Results, or an Error if the call failed.
                RaiseEvent GetShippingInformationCompleted(Me, New GetShippingInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/UpdateTrackingInformation", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTrackingInformation(ByVal tracking() As TrackingInformation) As TrackingInformationResult
            ' The whole TrackingInformation array is wrapped as one element of the argument array.
            ' It is therefore serialized as a single repeated parameter rather than spread across
            ' several parameters.
            Dim results() As Object = Me.Invoke("UpdateTrackingInformation", New Object() {tracking})
            Return CType(results(0),TrackingInformationResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateTrackingInformationAsync(ByVal tracking() As TrackingInformation)
            ' Forwards the tracking array with a Nothing userState.
            Me.UpdateTrackingInformationAsync(tracking, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTrackingInformationAsync(ByVal tracking() As TrackingInformation, ByVal userState As Object)
            If (Me.UpdateTrackingInformationOperationCompleted Is Nothing) Then
                Me.UpdateTrackingInformationOperationCompleted = AddressOf Me.OnUpdateTrackingInformationOperationCompleted
            End If
            ' The array reference is captured at call time. Changing its elements before
            ' completion may affect what is sent, since serialization happens later on the async
            ' path.
            Me.InvokeAsync("UpdateTrackingInformation", New Object() {tracking}, Me.UpdateTrackingInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTrackingInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTrackingInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TrackingInformationResult arrives through Results. Callers of the async form
                ' must read it from the event arguments.
                RaiseEvent UpdateTrackingInformationCompleted(Me, New UpdateTrackingInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/RetrieveServerUTCTime", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveServerUTCTime() As RetrieveServerUTCTimeResult
            ' Takes no arguments, hence the zero-length array. The server's time comes back
            ' wrapped in a RetrieveServerUTCTimeResult object rather than as a bare Date.
            Dim results() As Object = Me.Invoke("RetrieveServerUTCTime", New Object(-1) {})
            Return CType(results(0),RetrieveServerUTCTimeResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RetrieveServerUTCTimeAsync()
            ' Forwards with a Nothing userState.
            Me.RetrieveServerUTCTimeAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RetrieveServerUTCTimeAsync(ByVal userState As Object)
            If (Me.RetrieveServerUTCTimeOperationCompleted Is Nothing) Then
                Me.RetrieveServerUTCTimeOperationCompleted = AddressOf Me.OnRetrieveServerUTCTimeOperationCompleted
            End If
            ' Same zero-length argument array as the blocking form.
            Me.InvokeAsync("RetrieveServerUTCTime", New Object(-1) {}, Me.RetrieveServerUTCTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveServerUTCTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveServerUTCTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RetrieveServerUTCTimeCompleted only when a handler is attached.
                RaiseEvent RetrieveServerUTCTimeCompleted(Me, New RetrieveServerUTCTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/UpdateFeatureUsage", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFeatureUsage(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails) As ShippingSyncFeatureUsageResult
            ' The feature-usage array travels as one wrapped parameter, like the tracking array in
            ' UpdateTrackingInformation.
            Dim results() As Object = Me.Invoke("UpdateFeatureUsage", New Object() {FeatureUsageDetails})
            Return CType(results(0),ShippingSyncFeatureUsageResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureUsageAsync(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails)
            ' Forwards with a Nothing userState.
            Me.UpdateFeatureUsageAsync(FeatureUsageDetails, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateFeatureUsageAsync(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails, ByVal userState As Object)
            If (Me.UpdateFeatureUsageOperationCompleted Is Nothing) Then
                Me.UpdateFeatureUsageOperationCompleted = AddressOf Me.OnUpdateFeatureUsageOperationCompleted
            End If
            ' The completion callback is the same cached delegate for every UpdateFeatureUsage
            ' async call. Callers tell overlapping calls apart only through userState.
            Me.InvokeAsync("UpdateFeatureUsage", New Object() {FeatureUsageDetails}, Me.UpdateFeatureUsageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateFeatureUsageOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateFeatureUsageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises UpdateFeatureUsageCompleted with the outcome passed through unchanged.
                RaiseEvent UpdateFeatureUsageCompleted(Me, New UpdateFeatureUsageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInfoByPackageId", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInfoByPackageId(ByVal packageId As String, ByVal includeDetails As Boolean) As ShippingInformationResult
            ' Returns the same ShippingInformationResult type as the date-range query, but looks
            ' it up by a single package id string.
            Dim results() As Object = Me.Invoke("GetShippingInfoByPackageId", New Object() {packageId, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippingInfoByPackageIdAsync(ByVal packageId As String, ByVal includeDetails As Boolean)
            ' Forwards with a Nothing userState.
            Me.GetShippingInfoByPackageIdAsync(packageId, includeDetails, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippingInfoByPackageIdAsync(ByVal packageId As String, ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInfoByPackageIdOperationCompleted Is Nothing) Then
                Me.GetShippingInfoByPackageIdOperationCompleted = AddressOf Me.OnGetShippingInfoByPackageIdOperationCompleted
            End If
            ' The id and the details flag are sent in signature order.
            Me.InvokeAsync("GetShippingInfoByPackageId", New Object() {packageId, includeDetails}, Me.GetShippingInfoByPackageIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingInfoByPackageIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInfoByPackageIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetShippingInfoByPackageIdCompleted when a handler is attached.
                RaiseEvent GetShippingInfoByPackageIdCompleted(Me, New GetShippingInfoByPackageIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInfoByPPU", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInfoByPPU(ByVal ppuId As Integer, ByVal includeDetails As Boolean) As ShippingInformationResult
            ' Same result type again, this time selected by an integer ppuId. The integer is boxed
            ' into the argument array.
            Dim results() As Object = Me.Invoke("GetShippingInfoByPPU", New Object() {ppuId, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippingInfoByPPUAsync(ByVal ppuId As Integer, ByVal includeDetails As Boolean)
            ' Forwards with a Nothing userState.
            Me.GetShippingInfoByPPUAsync(ppuId, includeDetails, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippingInfoByPPUAsync(ByVal ppuId As Integer, ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInfoByPPUOperationCompleted Is Nothing) Then
                Me.GetShippingInfoByPPUOperationCompleted = AddressOf Me.OnGetShippingInfoByPPUOperationCompleted
            End If
            ' Uses the cached GetShippingInfoByPPU completion callback.
            Me.InvokeAsync("GetShippingInfoByPPU", New Object() {ppuId, includeDetails}, Me.GetShippingInfoByPPUOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingInfoByPPUOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInfoByPPUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetShippingInfoByPPUCompleted with results, error, cancelled flag and
                ' userState.
                RaiseEvent GetShippingInfoByPPUCompleted(Me, New GetShippingInfoByPPUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with this same userState object.
            ' That call's Completed event then reports Cancelled instead of a result.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as a local development service. Both the constructor and
        ''' the Url setter use it to switch default credentials automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' Nothing returns False before any parsing happens, which keeps the Url setter from
            ' failing while MyBase.Url has not been set yet.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string. A bad
            ' address therefore fails here, inside the constructor or the Url setter, before it is
            ' stored.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
