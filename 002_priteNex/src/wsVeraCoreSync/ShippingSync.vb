' Client proxy for a SOAP shipping synchronization service over HTTP, offering one blocking method
' and one event-based asynchronous pair for each remote operation. Every operation sends the
' object held in AuthenticationHeaderValue as a SOAP header, so callers set that property before
' calling any method. Blocking methods pass their arguments to the base Invoke under the operation
' name and cast the first result. Asynchronous methods pass the same arguments to InvokeAsync with
' a cached callback, which later turns the framework's completion data into the matching typed
' Completed event. The Url and UseDefaultCredentials properties share a flag that decides whether
' default credentials are dropped when the address moves off a local development server.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreSync
    
    ''' <summary>
    ''' The binding name ties the class to one service binding. XmlInclude lets the serializer
    ''' handle values typed as PersistentObject in requests and responses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ShippingSyncSoap", [Namespace]:="http://sma-promail/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersistentObject))>  _
    Public Class ShippingSync
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the SOAP header, kept per instance. Every call made on one proxy,
        ''' including overlapping asynchronous ones, sends the same header object.
        ''' </summary>
        Private authenticationHeaderValueField As AuthenticationHeader
        
        ''' <summary>
        ''' Completion callbacks, one for each operation, stay Nothing until that operation first
        ''' runs asynchronously. After that they are reused for every later call.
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
        ''' True once a caller assigns UseDefaultCredentials through this class, or when the
        ''' constructor's address is not local. While it is False, the Url setter may clear default
        ''' credentials on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the address from application settings through the shadowing Url setter. MyBase.Url
        ''' is still Nothing at that moment, so the setter's local-to-remote check cannot fire here.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.priteNex_wsVeraCoreSync_ShippingSync
            ' For a localhost address on port 1024 or above, default credentials are switched on.
            ' The flag is then reset to False, because the shadowing UseDefaultCredentials setter
            ' has just set it to True. The reset must stay after the assignment, or a later move
            ' to a remote Url would keep the credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other starting address counts as an explicit choice, so later Url changes
                ' never alter the credentials setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute on every operation names this property by string, so renaming
        ''' it breaks header serialization. Whatever object is stored here at call time is what gets
        ''' sent.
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
        ''' Hides the base property so that a change of address can also adjust credentials. Code
        ''' that reaches the proxy through a base-class reference calls the base setter and skips
        ''' this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Clears default credentials only when all three conditions hold: the current
                ' address is local, the credentials were never set explicitly, and the new address
                ' is not local. Example: moving from localhost port 8080 to a remote host turns
                ' them off, while moving from localhost 8080 to localhost 9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing the base property directly leaves the explicit flag False. As a
                    ' result, moving back to a local address later does not switch credentials on
                    ' again.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, marks the setting as explicit, and
        ''' from then on the Url setter no longer overrides it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from the completion callback of its operation. If no
        ''' handler is attached when the call finishes, the result is dropped.
        ''' </summary>
        Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
        
        Public Event GetInterceptedPackagesCompleted As GetInterceptedPackagesCompletedEventHandler
        
        Public Event GetShippingInformationCompleted As GetShippingInformationCompletedEventHandler
        
        Public Event UpdateTrackingInformationCompleted As UpdateTrackingInformationCompletedEventHandler
        
        Public Event RetrieveServerUTCTimeCompleted As RetrieveServerUTCTimeCompletedEventHandler
        
        Public Event UpdateFeatureUsageCompleted As UpdateFeatureUsageCompletedEventHandler
        
        Public Event GetShippingInfoByPackageIdCompleted As GetShippingInfoByPackageIdCompletedEventHandler
        
        Public Event GetShippingInfoByPPUCompleted As GetShippingInfoByPPUCompletedEventHandler
        
        ''' <summary>
        ''' Sends an empty argument list, so only the header carries data, and reads the first
        ''' result as a Boolean. New Object(-1) {} creates an array with zero elements. SOAP faults
        ''' and transport errors are thrown by Invoke rather than returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/AuthenticateUser", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateUser() As Boolean
            Dim results() As Object = Me.Invoke("AuthenticateUser", New Object(-1) {})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AuthenticateUserAsync()
            Me.AuthenticateUserAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created once and stored in its field, so repeated calls share it.
        ''' userState comes back unchanged in the event arguments and is the key CancelAsync uses to
        ''' find this pending call.
        ''' </summary>
        Public Overloads Sub AuthenticateUserAsync(ByVal userState As Object)
            If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
                Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
            End If
            Me.InvokeAsync("AuthenticateUser", New Object(-1) {}, Me.AuthenticateUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the framework finishes the call. It casts arg to InvokeCompletedEventArgs and
        ''' copies Results, Error, Cancelled and UserState into the typed arguments, so failures
        ''' reach handlers through Error instead of being thrown.
        ''' </summary>
        Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
            ' AuthenticateUserCompletedEvent is the backing field Visual Basic creates for the
            ' event. Testing it avoids building arguments when nobody listens.
            If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wraps aFromDate as the only element of the argument array and casts the first result to
        ''' a string array. A Nothing result stays Nothing after the cast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetInterceptedPackages", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInterceptedPackages(ByVal aFromDate As Date) As String()
            Dim results() As Object = Me.Invoke("GetInterceptedPackages", New Object() {aFromDate})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetInterceptedPackagesAsync(ByVal aFromDate As Date)
            Me.GetInterceptedPackagesAsync(aFromDate, Nothing)
        End Sub
        
        Public Overloads Sub GetInterceptedPackagesAsync(ByVal aFromDate As Date, ByVal userState As Object)
            If (Me.GetInterceptedPackagesOperationCompleted Is Nothing) Then
                Me.GetInterceptedPackagesOperationCompleted = AddressOf Me.OnGetInterceptedPackagesOperationCompleted
            End If
            ' This argument array must stay identical to the one in the blocking method, because
            ' both feed the same remote operation.
            Me.InvokeAsync("GetInterceptedPackages", New Object() {aFromDate}, Me.GetInterceptedPackagesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInterceptedPackagesOperationCompleted(ByVal arg As Object)
            ' Same pattern as every completion handler here: the typed event is raised only when a
            ' handler exists, and all four completion values are forwarded.
            If (Not (Me.GetInterceptedPackagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInterceptedPackagesCompleted(Me, New GetInterceptedPackagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The nullable endDate carries IsNullable on its XML element, so a missing end date is
        ''' sent as an explicit nil element rather than left out. startDate and includeDetails are
        ''' value types and are always serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInformation", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInformation(ByVal startDate As Date, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean) As ShippingInformationResult
            ' The three values are packed in declaration order. Reordering the array would bind
            ' them to the wrong parameters of the remote operation.
            Dim results() As Object = Me.Invoke("GetShippingInformation", New Object() {startDate, endDate, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        Public Overloads Sub GetShippingInformationAsync(ByVal startDate As Date, ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean)
            Me.GetShippingInformationAsync(startDate, endDate, includeDetails, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the same three arguments as the blocking call. The outcome arrives later through
        ''' GetShippingInformationCompleted.
        ''' </summary>
        Public Overloads Sub GetShippingInformationAsync(ByVal startDate As Date, ByVal endDate As System.Nullable(Of Date), ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInformationOperationCompleted Is Nothing) Then
                Me.GetShippingInformationOperationCompleted = AddressOf Me.OnGetShippingInformationOperationCompleted
            End If
            Me.InvokeAsync("GetShippingInformation", New Object() {startDate, endDate, includeDetails}, Me.GetShippingInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippingInformationCompleted(Me, New GetShippingInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The whole tracking array travels as a single element of the argument array, so the
        ''' service receives one list parameter rather than one argument per item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/UpdateTrackingInformation", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTrackingInformation(ByVal tracking() As TrackingInformation) As TrackingInformationResult
            Dim results() As Object = Me.Invoke("UpdateTrackingInformation", New Object() {tracking})
            Return CType(results(0),TrackingInformationResult)
        End Function
        
        Public Overloads Sub UpdateTrackingInformationAsync(ByVal tracking() As TrackingInformation)
            Me.UpdateTrackingInformationAsync(tracking, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is cached on first use, like the other asynchronous methods. Changing the
        ''' argument layout here without changing the blocking method would make the two calls
        ''' differ.
        ''' </summary>
        Public Overloads Sub UpdateTrackingInformationAsync(ByVal tracking() As TrackingInformation, ByVal userState As Object)
            If (Me.UpdateTrackingInformationOperationCompleted Is Nothing) Then
                Me.UpdateTrackingInformationOperationCompleted = AddressOf Me.OnUpdateTrackingInformationOperationCompleted
            End If
            Me.InvokeAsync("UpdateTrackingInformation", New Object() {tracking}, Me.UpdateTrackingInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a failed or cancelled update to handlers through the Error and Cancelled values
        ''' instead of raising an exception on the caller's side.
        ''' </summary>
        Private Sub OnUpdateTrackingInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTrackingInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateTrackingInformationCompleted(Me, New UpdateTrackingInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments besides the header. It returns the service's own result type rather
        ''' than a bare Date, so callers read the time from that object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/RetrieveServerUTCTime", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RetrieveServerUTCTime() As RetrieveServerUTCTimeResult
            Dim results() As Object = Me.Invoke("RetrieveServerUTCTime", New Object(-1) {})
            Return CType(results(0),RetrieveServerUTCTimeResult)
        End Function
        
        Public Overloads Sub RetrieveServerUTCTimeAsync()
            Me.RetrieveServerUTCTimeAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The empty argument array matches the blocking call. userState is the only value the
        ''' caller supplies.
        ''' </summary>
        Public Overloads Sub RetrieveServerUTCTimeAsync(ByVal userState As Object)
            If (Me.RetrieveServerUTCTimeOperationCompleted Is Nothing) Then
                Me.RetrieveServerUTCTimeOperationCompleted = AddressOf Me.OnRetrieveServerUTCTimeOperationCompleted
            End If
            Me.InvokeAsync("RetrieveServerUTCTime", New Object(-1) {}, Me.RetrieveServerUTCTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnRetrieveServerUTCTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.RetrieveServerUTCTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RetrieveServerUTCTimeCompleted(Me, New RetrieveServerUTCTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the feature-usage detail array as one argument and casts the reply to
        ''' ShippingSyncFeatureUsageResult. A reply of a different type makes CType throw
        ''' InvalidCastException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/UpdateFeatureUsage", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFeatureUsage(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails) As ShippingSyncFeatureUsageResult
            Dim results() As Object = Me.Invoke("UpdateFeatureUsage", New Object() {FeatureUsageDetails})
            Return CType(results(0),ShippingSyncFeatureUsageResult)
        End Function
        
        Public Overloads Sub UpdateFeatureUsageAsync(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails)
            Me.UpdateFeatureUsageAsync(FeatureUsageDetails, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array reference is placed in the argument array as given. Changes the caller makes
        ''' to it before serialization happens may be sent.
        ''' </summary>
        Public Overloads Sub UpdateFeatureUsageAsync(ByVal FeatureUsageDetails() As ShippingSyncFeatureUsageDetails, ByVal userState As Object)
            If (Me.UpdateFeatureUsageOperationCompleted Is Nothing) Then
                Me.UpdateFeatureUsageOperationCompleted = AddressOf Me.OnUpdateFeatureUsageOperationCompleted
            End If
            Me.InvokeAsync("UpdateFeatureUsage", New Object() {FeatureUsageDetails}, Me.UpdateFeatureUsageOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateFeatureUsageOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateFeatureUsageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateFeatureUsageCompleted(Me, New UpdateFeatureUsageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the same result type as GetShippingInformation but selects by a package
        ''' identifier string instead of a date range. A Nothing packageId is passed through
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInfoByPackageId", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInfoByPackageId(ByVal packageId As String, ByVal includeDetails As Boolean) As ShippingInformationResult
            Dim results() As Object = Me.Invoke("GetShippingInfoByPackageId", New Object() {packageId, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        Public Overloads Sub GetShippingInfoByPackageIdAsync(ByVal packageId As String, ByVal includeDetails As Boolean)
            Me.GetShippingInfoByPackageIdAsync(packageId, includeDetails, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same arguments in the same order as the blocking call, followed by the caller's
        ''' userState.
        ''' </summary>
        Public Overloads Sub GetShippingInfoByPackageIdAsync(ByVal packageId As String, ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInfoByPackageIdOperationCompleted Is Nothing) Then
                Me.GetShippingInfoByPackageIdOperationCompleted = AddressOf Me.OnGetShippingInfoByPackageIdOperationCompleted
            End If
            Me.InvokeAsync("GetShippingInfoByPackageId", New Object() {packageId, includeDetails}, Me.GetShippingInfoByPackageIdOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingInfoByPackageIdOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInfoByPackageIdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippingInfoByPackageIdCompleted(Me, New GetShippingInfoByPackageIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same result type again, selected by an integer identifier. ppuId and includeDetails are
        ''' boxed into the argument array in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sma-promail/GetShippingInfoByPPU", RequestNamespace:="http://sma-promail/", ResponseNamespace:="http://sma-promail/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingInfoByPPU(ByVal ppuId As Integer, ByVal includeDetails As Boolean) As ShippingInformationResult
            Dim results() As Object = Me.Invoke("GetShippingInfoByPPU", New Object() {ppuId, includeDetails})
            Return CType(results(0),ShippingInformationResult)
        End Function
        
        Public Overloads Sub GetShippingInfoByPPUAsync(ByVal ppuId As Integer, ByVal includeDetails As Boolean)
            Me.GetShippingInfoByPPUAsync(ppuId, includeDetails, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one cached callback for every call of this operation, however many are pending at
        ''' once.
        ''' </summary>
        Public Overloads Sub GetShippingInfoByPPUAsync(ByVal ppuId As Integer, ByVal includeDetails As Boolean, ByVal userState As Object)
            If (Me.GetShippingInfoByPPUOperationCompleted Is Nothing) Then
                Me.GetShippingInfoByPPUOperationCompleted = AddressOf Me.OnGetShippingInfoByPPUOperationCompleted
            End If
            Me.InvokeAsync("GetShippingInfoByPPU", New Object() {ppuId, includeDetails}, Me.GetShippingInfoByPPUOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The last of the completion handlers, following the same check-then-raise pattern as the
        ''' rest.
        ''' </summary>
        Private Sub OnGetShippingInfoByPPUOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetShippingInfoByPPUCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippingInfoByPPUCompleted(Me, New GetShippingInfoByPPUCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes straight to the base cancellation, which finds the pending call by the userState
        ''' given to one of the Async methods.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw UriFormatException,
            ' which then escapes from the class constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
