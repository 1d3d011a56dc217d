' Wraps a remote SOAP order-management service as a client class built on SoapHttpClientProtocol,
' with one set of members for each remote operation. Each operation comes in three forms. A
' blocking function hands its arguments to Invoke and casts the first result. An async overload
' without a state object forwards Nothing. A second async overload lazily stores a completion
' callback in a per-operation field and calls InvokeAsync; that callback repackages the outcome as
' typed event arguments and raises the matching Completed event. All calls share the endpoint URL,
' the credential choice and two header objects, so those must be set on the instance before a call
' for them to take effect.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    ''' <summary>
    ''' Ties the class to the service binding named OMSSoap in the service's XML namespace. The two
    ''' XmlInclude entries register MarshalByRefObject and PersistentObject with the XmlSerializer,
    ''' so values of those types can be recognized when they appear in messages. DebuggerStepThrough
    ''' makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OMSSoap", [Namespace]:="http://omscom/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MarshalByRefObject)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PersistentObject))>  _
    Public Class OMS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backing store for the authentication header. Every operation in this class names
        ''' AuthenticationHeaderValue in a SoapHeader attribute, so whatever object sits here at
        ''' call time is written into the request envelope. The attributes locate the member by that
        ''' exact string, so renaming the property without updating every attribute stops the header
        ''' from being attached.
        ''' </summary>
        Private authenticationHeaderValueField As AuthenticationHeader
        
        ''' <summary>
        ''' Backing store for the debug header. It is attached to every operation except the seven
        ''' that build objects from JSON text. Its direction is InOut, so the object is sent with
        ''' the request and the header value the service returns is written back into this field
        ''' when the response is read. That replaces whatever the caller had set.
        ''' </summary>
        Private debugHeaderValueField As DebugHeader
        
        ''' <summary>
        ''' Each of these thirty fields caches the completion delegate for one operation. A field
        ''' stays Nothing until the first async call of its operation creates the delegate. Later
        ''' async calls of that operation reuse the same delegate instead of allocating a new one.
        ''' </summary>
        Private AddProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveOfferOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPurchaseOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveExpectedArrivalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelExpectedArrivalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelExpectedArrivalComponentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOrderInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOffersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddMailerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPreRegisteredUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDetailedBillingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductShipmentAllProdsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductShipmentProdListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductReturnsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductSerialNumbersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippingChargeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddOrderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddSizeColorClusterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddProductListClusterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateProductFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateOfferFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateExpectedArrivalFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePurchaseOrderFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateUserPreRegisteredFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateSizeColorClusterFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateProductListClusterFromJSONOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductAvailabilitiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetExpectedArrivalsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the caller has chosen UseDefaultCredentials through this class's
        ''' property. The Url setter reads it to decide whether moving away from a local endpoint
        ''' should switch default credentials back off. False means the current credential setting
        ''' came only from the local-endpoint check in the constructor.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the base properties have their defaults before
            ' this constructor adjusts the URL and credentials.
            MyBase.New()
            ' Assigns the endpoint from the application settings through this class's Url setter.
            ' No local URL has been assigned before this line, so the setter's first condition is
            ' false and it does not touch the credentials here.
            Me.Url = My.MySettings.Default.priteNex_wsVeraCoreOrders_OMS
            ' An endpoint on localhost at port 1024 or above counts as a local service and gets
            ' the current user's default credentials. Any other URL leaves the base default for
            ' UseDefaultCredentials in place.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the overloaded UseDefaultCredentials setter, which also sets
                ' the explicit flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Undoes the side effect of the line above, so the credential choice counts as
                ' automatic. Swapping these two lines would leave the flag True, and a later move
                ' to a remote URL would then keep sending default credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set True, so later Url assignments never
                ' change UseDefaultCredentials by themselves.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the authentication header under the exact name the SoapHeader attributes refer
        ''' to. Assign it once on the instance and later calls send the object held here at that
        ''' time.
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
        ''' Same pattern for the debug header. Read it after a call that carries this header to see
        ''' the value the service sent back, because the InOut direction overwrites it.
        ''' </summary>
        Public Property DebugHeaderValue() As DebugHeader
            Get
                Return Me.debugHeaderValueField
            End Get
            Set
                Me.debugHeaderValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Overloads Property Url() As String
            Get
                ' The property is declared Overloads rather than Overrides. Code that holds this
                ' object through a SoapHttpClientProtocol reference therefore reaches the base Url
                ' and bypasses the credential logic in this setter. The getter only returns the
                ' base value.
                Return MyBase.Url
            End Get
            Set
                ' Turns default credentials off only when three things hold: the current URL is
                ' local, the caller never set UseDefaultCredentials, and the new URL is not local.
                ' For example, moving from localhost on port 8080 to a remote host drops the
                ' automatic credentials, while moving from localhost port 8080 to localhost port
                ' 9090 keeps them. AndAlso stops at the first false test, so the new value is
                ' parsed only when the first two conditions hold, and an unparsable string throws
                ' only in that case.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly instead of going through this class's
                    ' setter, so the explicit flag stays False and the choice is still treated as
                    ' automatic.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check needs the old URL
                ' still held in MyBase.Url to compare against the incoming one.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Overloads Property UseDefaultCredentials() As Boolean
            Get
                ' Like Url, this property hides the base member. A caller using a base-typed
                ' reference sets the base value without marking the choice as explicit.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even one that repeats the current value, marks the choice as
                ' explicit. After that the Url setter never changes the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AddProductCompleted As AddProductCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveOfferCompleted As SaveOfferCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPurchaseOrderCompleted As AddPurchaseOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveExpectedArrivalCompleted As SaveExpectedArrivalCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelExpectedArrivalCompleted As CancelExpectedArrivalCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelExpectedArrivalComponentCompleted As CancelExpectedArrivalComponentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOrderInfoCompleted As GetOrderInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOffersCompleted As GetOffersCompletedEventHandler
        
        '''<remarks/>
        Public Event AddMailerCompleted As AddMailerCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPreRegisteredUserCompleted As AddPreRegisteredUserCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDetailedBillingCompleted As GetDetailedBillingCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductShipmentAllProdsCompleted As GetProductShipmentAllProdsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductShipmentProdListCompleted As GetProductShipmentProdListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippingActivityCompleted As GetShippingActivityCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductReturnsCompleted As GetProductReturnsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductSerialNumbersCompleted As GetProductSerialNumbersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippingChargeCompleted As GetShippingChargeCompletedEventHandler
        
        '''<remarks/>
        Public Event AddOrderCompleted As AddOrderCompletedEventHandler
        
        '''<remarks/>
        Public Event AddSizeColorClusterCompleted As AddSizeColorClusterCompletedEventHandler
        
        '''<remarks/>
        Public Event AddProductListClusterCompleted As AddProductListClusterCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateProductFromJSONCompleted As CreateProductFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateOfferFromJSONCompleted As CreateOfferFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateExpectedArrivalFromJSONCompleted As CreateExpectedArrivalFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreatePurchaseOrderFromJSONCompleted As CreatePurchaseOrderFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateUserPreRegisteredFromJSONCompleted As CreateUserPreRegisteredFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateSizeColorClusterFromJSONCompleted As CreateSizeColorClusterFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateProductListClusterFromJSONCompleted As CreateProductListClusterFromJSONCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductAvailabilitiesCompleted As GetProductAvailabilitiesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductCompleted As GetProductCompletedEventHandler
        
        '''<remarks/>
        Public Event GetExpectedArrivalsCompleted As GetExpectedArrivalsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddProduct", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddProduct(ByVal product As Product, ByVal offer As Offer) As <System.Xml.Serialization.XmlElementAttribute("AddProductResult")> AddProductResult
            ' Sends the AddProduct request and blocks until the response arrives. Positions in the
            ' argument array must line up with this method's parameters, product first and offer
            ' second, because the serializer pairs them with the parameter list to name the
            ' request elements. A SOAP fault from the service surfaces as an exception thrown from
            ' Invoke.
            Dim results() As Object = Me.Invoke("AddProduct", New Object() {product, offer})
            ' The response carries a single return part, so results(0) holds it. A type mismatch
            ' there throws InvalidCastException, and a missing result element comes back as
            ' Nothing.
            Return CType(results(0),AddProductResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddProductAsync(ByVal product As Product, ByVal offer As Offer)
            ' The state object passed on is Nothing, so handlers of AddProductCompleted receive
            ' Nothing as UserState. They cannot tell this call apart from other AddProduct calls
            ' started the same way.
            Me.AddProductAsync(product, offer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddProductAsync(ByVal product As Product, ByVal offer As Offer, ByVal userState As Object)
            ' Creates the completion delegate on first use only. The field is then shared by every
            ' later AddProduct async call on this instance.
            If (Me.AddProductOperationCompleted Is Nothing) Then
                Me.AddProductOperationCompleted = AddressOf Me.OnAddProductOperationCompleted
            End If
            ' Returns at once. The base class runs the request in the background and later calls
            ' OnAddProductOperationCompleted with an InvokeCompletedEventArgs, posted through the
            ' synchronization context that was current when this call was made.
            Me.InvokeAsync("AddProduct", New Object() {product, offer}, Me.AddProductOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an AddProduct async call ends, whether it succeeded, failed or was cancelled.
        ''' The base class supplies arg as an InvokeCompletedEventArgs, which is why the cast below
        ''' is used.
        ''' </summary>
        Private Sub OnAddProductOperationCompleted(ByVal arg As Object)
            ' AddProductCompletedEvent is the hidden delegate field that Visual Basic creates for
            ' the AddProductCompleted event. Testing it skips the cast and the allocation of event
            ' arguments when no handler is attached.
            If (Not (Me.AddProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the raw results array, any error, the cancel flag and the caller's state
                ' into typed event arguments. A failure therefore reaches the handler as data in
                ' those arguments rather than as an exception thrown on this path.
                RaiseEvent AddProductCompleted(Me, New AddProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/SaveOffer", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveOffer(ByVal offer As Offer) As <System.Xml.Serialization.XmlElementAttribute("SaveOfferResult")> SaveOfferResult
            ' SaveOffer sends a single Offer, which the XmlSerializer writes into the request body
            ' before the blocking wait for the service's answer.
            Dim results() As Object = Me.Invoke("SaveOffer", New Object() {offer})
            ' A SaveOfferResult is expected as the only return part; anything else fails the cast.
            Return CType(results(0),SaveOfferResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveOfferAsync(ByVal offer As Offer)
            ' Forwards with a Nothing state, the same as every short async overload in this class.
            Me.SaveOfferAsync(offer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveOfferAsync(ByVal offer As Offer, ByVal userState As Object)
            ' The delegate is bound to OnSaveOfferOperationCompleted, so every SaveOffer
            ' completion on this instance goes through that one handler.
            If (Me.SaveOfferOperationCompleted Is Nothing) Then
                Me.SaveOfferOperationCompleted = AddressOf Me.OnSaveOfferOperationCompleted
            End If
            Me.InvokeAsync("SaveOffer", New Object() {offer}, Me.SaveOfferOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveOfferOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped here, including any error. Callers of
            ' SaveOfferAsync therefore need a handler on SaveOfferCompleted to learn that a save
            ' failed.
            If (Not (Me.SaveOfferCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when SaveOfferAsync was called, so a handler in a
                ' forms application can touch controls directly.
                RaiseEvent SaveOfferCompleted(Me, New SaveOfferCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddPurchaseOrder", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPurchaseOrder(ByVal purchaseOrder As PurchaseOrder) As <System.Xml.Serialization.XmlElementAttribute("AddPurchaseOrderResult")> AddPurchaseOrderResult
            ' The whole purchase order travels as one argument, and the request carries both the
            ' authentication and the debug headers declared on this method.
            Dim results() As Object = Me.Invoke("AddPurchaseOrder", New Object() {purchaseOrder})
            ' Casts the single return value to AddPurchaseOrderResult.
            Return CType(results(0),AddPurchaseOrderResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPurchaseOrderAsync(ByVal purchaseOrder As PurchaseOrder)
            ' Short overload. It supplies Nothing as the state, so the completed event cannot
            ' identify which purchase order it refers to when several are pending.
            Me.AddPurchaseOrderAsync(purchaseOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPurchaseOrderAsync(ByVal purchaseOrder As PurchaseOrder, ByVal userState As Object)
            If (Me.AddPurchaseOrderOperationCompleted Is Nothing) Then
                Me.AddPurchaseOrderOperationCompleted = AddressOf Me.OnAddPurchaseOrderOperationCompleted
            End If
            ' The userState given here comes back unchanged in the UserState of the completed
            ' event arguments. This lets one handler match results to the purchase orders that
            ' started them.
            Me.InvokeAsync("AddPurchaseOrder", New Object() {purchaseOrder}, Me.AddPurchaseOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPurchaseOrderOperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing listens to AddPurchaseOrderCompleted.
            If (Not (Me.AddPurchaseOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments keep the results array as returned, and the handler reads
                ' the AddPurchaseOrderResult from them.
                RaiseEvent AddPurchaseOrderCompleted(Me, New AddPurchaseOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/SaveExpectedArrival", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveExpectedArrival(ByVal expectedArrival As ExpectedArrival) As <System.Xml.Serialization.XmlElementAttribute("SaveExpectedArrivalResult")> SaveExpectedArrivalResult
            ' Sends an ExpectedArrival object and blocks for the service's
            ' SaveExpectedArrivalResult. Headers are taken from the two header properties as they
            ' stand at this moment.
            Dim results() As Object = Me.Invoke("SaveExpectedArrival", New Object() {expectedArrival})
            ' Casts the single return value to SaveExpectedArrivalResult.
            Return CType(results(0),SaveExpectedArrivalResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SaveExpectedArrivalAsync(ByVal expectedArrival As ExpectedArrival)
            ' Delegates to the state-taking overload with Nothing.
            Me.SaveExpectedArrivalAsync(expectedArrival, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SaveExpectedArrivalAsync(ByVal expectedArrival As ExpectedArrival, ByVal userState As Object)
            ' Lazily binds the shared completion delegate for SaveExpectedArrival.
            If (Me.SaveExpectedArrivalOperationCompleted Is Nothing) Then
                Me.SaveExpectedArrivalOperationCompleted = AddressOf Me.OnSaveExpectedArrivalOperationCompleted
            End If
            ' The argument array here must match the one built by the blocking
            ' SaveExpectedArrival, since both target the same remote operation.
            Me.InvokeAsync("SaveExpectedArrival", New Object() {expectedArrival}, Me.SaveExpectedArrivalOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveExpectedArrivalOperationCompleted(ByVal arg As Object)
            ' No handler on SaveExpectedArrivalCompleted means the outcome of the async save is
            ' never observed.
            If (Not (Me.SaveExpectedArrivalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveExpectedArrivalCompleted(Me, New SaveExpectedArrivalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CancelExpectedArrival", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelExpectedArrival(ByVal expectedArrivalSeqID As Integer) As <System.Xml.Serialization.XmlElementAttribute("CancelExpectedArrivalResult")> CancelExpectedArrivalResult
            ' The Integer sequence ID is boxed into the argument array and written as an int
            ' element. The client does not check its value, so zero or negative IDs reach the
            ' service unchanged.
            Dim results() As Object = Me.Invoke("CancelExpectedArrival", New Object() {expectedArrivalSeqID})
            ' Casts the single return value to CancelExpectedArrivalResult.
            Return CType(results(0),CancelExpectedArrivalResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelExpectedArrivalAsync(ByVal expectedArrivalSeqID As Integer)
            ' Forwards with a Nothing state.
            Me.CancelExpectedArrivalAsync(expectedArrivalSeqID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelExpectedArrivalAsync(ByVal expectedArrivalSeqID As Integer, ByVal userState As Object)
            If (Me.CancelExpectedArrivalOperationCompleted Is Nothing) Then
                Me.CancelExpectedArrivalOperationCompleted = AddressOf Me.OnCancelExpectedArrivalOperationCompleted
            End If
            ' Starts the async cancel request; completion arrives later through
            ' OnCancelExpectedArrivalOperationCompleted.
            Me.InvokeAsync("CancelExpectedArrival", New Object() {expectedArrivalSeqID}, Me.CancelExpectedArrivalOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelExpectedArrivalOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.CancelExpectedArrivalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelExpectedArrivalCompleted(Me, New CancelExpectedArrivalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CancelExpectedArrivalComponent", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelExpectedArrivalComponent(ByVal expectedArrivalComponent As Integer) As <System.Xml.Serialization.XmlElementAttribute("CancelExpectedArrivalComponentResult")> CancelExpectedArrivalResult
            ' Sends the component number as the single argument of a separate remote operation
            ' with its own SOAP action, distinct from CancelExpectedArrival.
            Dim results() As Object = Me.Invoke("CancelExpectedArrivalComponent", New Object() {expectedArrivalComponent})
            ' Returns the same CancelExpectedArrivalResult type as CancelExpectedArrival, so
            ' callers can handle both cancel results with one code path.
            Return CType(results(0),CancelExpectedArrivalResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CancelExpectedArrivalComponentAsync(ByVal expectedArrivalComponent As Integer)
            ' Forwards with a Nothing state.
            Me.CancelExpectedArrivalComponentAsync(expectedArrivalComponent, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CancelExpectedArrivalComponentAsync(ByVal expectedArrivalComponent As Integer, ByVal userState As Object)
            If (Me.CancelExpectedArrivalComponentOperationCompleted Is Nothing) Then
                Me.CancelExpectedArrivalComponentOperationCompleted = AddressOf Me.OnCancelExpectedArrivalComponentOperationCompleted
            End If
            ' The array holds only the component number, matching the blocking form above.
            Me.InvokeAsync("CancelExpectedArrivalComponent", New Object() {expectedArrivalComponent}, Me.CancelExpectedArrivalComponentOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelExpectedArrivalComponentOperationCompleted(ByVal arg As Object)
            ' Checks the hidden event field before doing any work.
            If (Not (Me.CancelExpectedArrivalComponentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses CancelExpectedArrivalComponentCompletedEventArgs and its own event rather
                ' than the ones for CancelExpectedArrival, so the two async cancels never report
                ' through each other's handlers.
                RaiseEvent CancelExpectedArrivalComponentCompleted(Me, New CancelExpectedArrivalComponentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetOrderInfo", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOrderInfo(ByVal orderId As String) As <System.Xml.Serialization.XmlElementAttribute("GetOrderInfoResult")> OrderInqRecord
            ' The order ID is a string and goes out without client-side validation, so how a
            ' missing or blank ID is treated is decided by the service.
            Dim results() As Object = Me.Invoke("GetOrderInfo", New Object() {orderId})
            ' The result is an OrderInqRecord, or Nothing when the response holds no result
            ' element.
            Return CType(results(0),OrderInqRecord)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOrderInfoAsync(ByVal orderId As String)
            ' Forwards with a Nothing state.
            Me.GetOrderInfoAsync(orderId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOrderInfoAsync(ByVal orderId As String, ByVal userState As Object)
            If (Me.GetOrderInfoOperationCompleted Is Nothing) Then
                Me.GetOrderInfoOperationCompleted = AddressOf Me.OnGetOrderInfoOperationCompleted
            End If
            ' Starts the async lookup, keyed to the caller's state object.
            Me.InvokeAsync("GetOrderInfo", New Object() {orderId}, Me.GetOrderInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOrderInfoOperationCompleted(ByVal arg As Object)
            ' Skips building arguments when GetOrderInfoCompleted has no handler.
            If (Not (Me.GetOrderInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOrderInfoCompleted(Me, New GetOrderInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetOffers", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOffers(ByVal sortGroups() As OfferSortGroup, ByVal categoryGroupDescription As String, ByVal customCategories() As CustomCategory, ByVal mailerUID As String, ByVal searchString As String, ByVal searchID As Boolean, ByVal searchDescription As Boolean, ByVal priceClassDescription As String) As <System.Xml.Serialization.XmlArrayItemAttribute("GetOfferResult", IsNullable:=false)> GetOfferResult()
            ' Eight arguments in the exact order of the parameter list. The two arrays and the two
            ' Boolean search flags are positional, so swapping searchID and searchDescription here
            ' would compile and silently change the query.
            Dim results() As Object = Me.Invoke("GetOffers", New Object() {sortGroups, categoryGroupDescription, customCategories, mailerUID, searchString, searchID, searchDescription, priceClassDescription})
            ' The return attribute names each array item GetOfferResult and marks items as
            ' non-nullable. The response is read as a sequence of GetOfferResult elements into
            ' this array.
            Return CType(results(0),GetOfferResult())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetOffersAsync(ByVal sortGroups() As OfferSortGroup, ByVal categoryGroupDescription As String, ByVal customCategories() As CustomCategory, ByVal mailerUID As String, ByVal searchString As String, ByVal searchID As Boolean, ByVal searchDescription As Boolean, ByVal priceClassDescription As String)
            ' Repeats all eight criteria unchanged, so the short overload performs the same query
            ' as the state-taking one.
            Me.GetOffersAsync(sortGroups, categoryGroupDescription, customCategories, mailerUID, searchString, searchID, searchDescription, priceClassDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetOffersAsync(ByVal sortGroups() As OfferSortGroup, ByVal categoryGroupDescription As String, ByVal customCategories() As CustomCategory, ByVal mailerUID As String, ByVal searchString As String, ByVal searchID As Boolean, ByVal searchDescription As Boolean, ByVal priceClassDescription As String, ByVal userState As Object)
            ' Lazily binds the shared GetOffers completion delegate.
            If (Me.GetOffersOperationCompleted Is Nothing) Then
                Me.GetOffersOperationCompleted = AddressOf Me.OnGetOffersOperationCompleted
            End If
            ' The argument array here must stay in step with the blocking GetOffers, or the async
            ' search would send different criteria.
            Me.InvokeAsync("GetOffers", New Object() {sortGroups, categoryGroupDescription, customCategories, mailerUID, searchString, searchID, searchDescription, priceClassDescription}, Me.GetOffersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOffersOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.GetOffersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the GetOfferResult array from the typed arguments.
                RaiseEvent GetOffersCompleted(Me, New GetOffersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddMailer", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddMailer(ByVal person As Person) As <System.Xml.Serialization.XmlElementAttribute("AddMailerResult")> AddMailerResult
            ' Sends a Person and blocks for the AddMailerResult.
            Dim results() As Object = Me.Invoke("AddMailer", New Object() {person})
            ' Casts the single return value to AddMailerResult.
            Return CType(results(0),AddMailerResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddMailerAsync(ByVal person As Person)
            ' Forwards with a Nothing state.
            Me.AddMailerAsync(person, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddMailerAsync(ByVal person As Person, ByVal userState As Object)
            If (Me.AddMailerOperationCompleted Is Nothing) Then
                Me.AddMailerOperationCompleted = AddressOf Me.OnAddMailerOperationCompleted
            End If
            ' Starts the async call with the caller's state object.
            Me.InvokeAsync("AddMailer", New Object() {person}, Me.AddMailerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddMailerOperationCompleted(ByVal arg As Object)
            ' Skips the work when AddMailerCompleted has no handler.
            If (Not (Me.AddMailerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddMailerCompleted(Me, New AddMailerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddPreRegisteredUser", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPreRegisteredUser(ByVal user As UserPreRegistered) As <System.Xml.Serialization.XmlElementAttribute("AddPreRegisteredUserResult")> AddPreRegUserResult
            ' Sends a UserPreRegistered object as the single argument.
            Dim results() As Object = Me.Invoke("AddPreRegisteredUser", New Object() {user})
            ' The result type is AddPreRegUserResult, whose name differs from the operation's,
            ' while the response element is still named AddPreRegisteredUserResult as the return
            ' attribute states.
            Return CType(results(0),AddPreRegUserResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPreRegisteredUserAsync(ByVal user As UserPreRegistered)
            ' Forwards with a Nothing state.
            Me.AddPreRegisteredUserAsync(user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPreRegisteredUserAsync(ByVal user As UserPreRegistered, ByVal userState As Object)
            If (Me.AddPreRegisteredUserOperationCompleted Is Nothing) Then
                Me.AddPreRegisteredUserOperationCompleted = AddressOf Me.OnAddPreRegisteredUserOperationCompleted
            End If
            ' Starts the async registration request.
            Me.InvokeAsync("AddPreRegisteredUser", New Object() {user}, Me.AddPreRegisteredUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPreRegisteredUserOperationCompleted(ByVal arg As Object)
            ' Skips the work when AddPreRegisteredUserCompleted has no handler.
            If (Not (Me.AddPreRegisteredUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPreRegisteredUserCompleted(Me, New AddPreRegisteredUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetDetailedBilling", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDetailedBilling(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetDetailedBillingResult")> BillingDetail()
            ' Both dates are written as xsd:dateTime by the XmlSerializer according to each
            ' value's Kind. Local values carry the machine's offset, Utc values end in Z, and
            ' Unspecified values carry no offset. The same rule applies to every date-range call
            ' below, so callers should pick the Kind deliberately.
            Dim results() As Object = Me.Invoke("GetDetailedBilling", New Object() {StartDate, EndDate})
            ' Returns an array of BillingDetail records for the range, cast from the single return
            ' part.
            Return CType(results(0),BillingDetail())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetDetailedBillingAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards both dates with a Nothing state.
            Me.GetDetailedBillingAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetDetailedBillingAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetDetailedBillingOperationCompleted Is Nothing) Then
                Me.GetDetailedBillingOperationCompleted = AddressOf Me.OnGetDetailedBillingOperationCompleted
            End If
            ' StartDate goes before EndDate in the array, matching the parameter order; two Date
            ' values swapped here would still compile.
            Me.InvokeAsync("GetDetailedBilling", New Object() {StartDate, EndDate}, Me.GetDetailedBillingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDetailedBillingOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetDetailedBillingCompleted has no handler.
            If (Not (Me.GetDetailedBillingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDetailedBillingCompleted(Me, New GetDetailedBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProductShipmentAllProds", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductShipmentAllProds(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetProductShipmentAllProdsResult")> ProductShipment()
            ' Uses the same two-date request shape as GetDetailedBilling but calls a different
            ' remote operation and returns ProductShipment records for all products.
            Dim results() As Object = Me.Invoke("GetProductShipmentAllProds", New Object() {StartDate, EndDate})
            ' Casts the single return part to a ProductShipment array.
            Return CType(results(0),ProductShipment())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductShipmentAllProdsAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with a Nothing state.
            Me.GetProductShipmentAllProdsAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductShipmentAllProdsAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetProductShipmentAllProdsOperationCompleted Is Nothing) Then
                Me.GetProductShipmentAllProdsOperationCompleted = AddressOf Me.OnGetProductShipmentAllProdsOperationCompleted
            End If
            ' Starts the async shipment query for the range.
            Me.InvokeAsync("GetProductShipmentAllProds", New Object() {StartDate, EndDate}, Me.GetProductShipmentAllProdsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductShipmentAllProdsOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductShipmentAllProdsCompleted has no handler.
            If (Not (Me.GetProductShipmentAllProdsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductShipmentAllProdsCompleted(Me, New GetProductShipmentAllProdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProductShipmentProdList", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductShipmentProdList(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductIds() As String, ByVal owner As String) As <System.Xml.Serialization.XmlElementAttribute("GetProductShipmentProdListResult")> ProductShipment()
            ' Adds a string array of product IDs and an owner to the date range. The array is
            ' serialized as one element containing the IDs in the order given.
            Dim results() As Object = Me.Invoke("GetProductShipmentProdList", New Object() {StartDate, EndDate, ProductIds, owner})
            ' Shares the ProductShipment return type with GetProductShipmentAllProds, so code that
            ' handles shipment rows works with either call.
            Return CType(results(0),ProductShipment())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductShipmentProdListAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductIds() As String, ByVal owner As String)
            ' Forwards all four arguments with a Nothing state.
            Me.GetProductShipmentProdListAsync(StartDate, EndDate, ProductIds, owner, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductShipmentProdListAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal ProductIds() As String, ByVal owner As String, ByVal userState As Object)
            If (Me.GetProductShipmentProdListOperationCompleted Is Nothing) Then
                Me.GetProductShipmentProdListOperationCompleted = AddressOf Me.OnGetProductShipmentProdListOperationCompleted
            End If
            ' The argument order, two dates then IDs then owner, must match the blocking form.
            Me.InvokeAsync("GetProductShipmentProdList", New Object() {StartDate, EndDate, ProductIds, owner}, Me.GetProductShipmentProdListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductShipmentProdListOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductShipmentProdListCompleted has no handler.
            If (Not (Me.GetProductShipmentProdListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductShipmentProdListCompleted(Me, New GetProductShipmentProdListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetShippingActivity", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingActivity(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetShippingActivityResult")> ShippingActivity()
            ' Requests shipping activity for the date range, following the same Date serialization
            ' rules as the billing call.
            Dim results() As Object = Me.Invoke("GetShippingActivity", New Object() {StartDate, EndDate})
            ' Casts the single return part to a ShippingActivity array.
            Return CType(results(0),ShippingActivity())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippingActivityAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with a Nothing state.
            Me.GetShippingActivityAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippingActivityAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetShippingActivityOperationCompleted Is Nothing) Then
                Me.GetShippingActivityOperationCompleted = AddressOf Me.OnGetShippingActivityOperationCompleted
            End If
            ' Starts the async query for shipping activity.
            Me.InvokeAsync("GetShippingActivity", New Object() {StartDate, EndDate}, Me.GetShippingActivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingActivityOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetShippingActivityCompleted has no handler.
            If (Not (Me.GetShippingActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippingActivityCompleted(Me, New GetShippingActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProductReturns", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductReturns(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetProductReturnsResult")> ProductReturns()
            ' Requests product returns for the date range.
            Dim results() As Object = Me.Invoke("GetProductReturns", New Object() {StartDate, EndDate})
            ' Casts the single return part to a ProductReturns array.
            Return CType(results(0),ProductReturns())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductReturnsAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with a Nothing state.
            Me.GetProductReturnsAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductReturnsAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetProductReturnsOperationCompleted Is Nothing) Then
                Me.GetProductReturnsOperationCompleted = AddressOf Me.OnGetProductReturnsOperationCompleted
            End If
            ' Starts the async returns query.
            Me.InvokeAsync("GetProductReturns", New Object() {StartDate, EndDate}, Me.GetProductReturnsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductReturnsOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductReturnsCompleted has no handler.
            If (Not (Me.GetProductReturnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductReturnsCompleted(Me, New GetProductReturnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProductSerialNumbers", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductSerialNumbers(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetProductSerialNumbersResult")> ProductSerialNumbers()
            ' Requests product serial numbers for the date range.
            Dim results() As Object = Me.Invoke("GetProductSerialNumbers", New Object() {StartDate, EndDate})
            ' Casts the single return part to a ProductSerialNumbers array.
            Return CType(results(0),ProductSerialNumbers())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductSerialNumbersAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with a Nothing state.
            Me.GetProductSerialNumbersAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductSerialNumbersAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetProductSerialNumbersOperationCompleted Is Nothing) Then
                Me.GetProductSerialNumbersOperationCompleted = AddressOf Me.OnGetProductSerialNumbersOperationCompleted
            End If
            ' Starts the async serial-number query.
            Me.InvokeAsync("GetProductSerialNumbers", New Object() {StartDate, EndDate}, Me.GetProductSerialNumbersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductSerialNumbersOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductSerialNumbersCompleted has no handler.
            If (Not (Me.GetProductSerialNumbersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductSerialNumbersCompleted(Me, New GetProductSerialNumbersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetShippingCharge", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetShippingCharge(ByVal StartDate As Date, ByVal EndDate As Date) As <System.Xml.Serialization.XmlElementAttribute("GetShippingChargeResult")> ShippingCharges()
            ' Requests shipping charges for the date range; the operation name is singular while
            ' the returned element type is ShippingCharges.
            Dim results() As Object = Me.Invoke("GetShippingCharge", New Object() {StartDate, EndDate})
            ' Casts the single return part to a ShippingCharges array.
            Return CType(results(0),ShippingCharges())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetShippingChargeAsync(ByVal StartDate As Date, ByVal EndDate As Date)
            ' Forwards with a Nothing state.
            Me.GetShippingChargeAsync(StartDate, EndDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetShippingChargeAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
            If (Me.GetShippingChargeOperationCompleted Is Nothing) Then
                Me.GetShippingChargeOperationCompleted = AddressOf Me.OnGetShippingChargeOperationCompleted
            End If
            ' Starts the async shipping-charge query.
            Me.InvokeAsync("GetShippingCharge", New Object() {StartDate, EndDate}, Me.GetShippingChargeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetShippingChargeOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetShippingChargeCompleted has no handler.
            If (Not (Me.GetShippingChargeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetShippingChargeCompleted(Me, New GetShippingChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddOrder", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddOrder(ByVal order As [Order]) As <System.Xml.Serialization.XmlElementAttribute("AddOrderResult")> AddOrderResult
            ' The type Order is written in brackets because Order is a Visual Basic keyword. The
            ' brackets only escape the name, and the argument is the Order type used throughout
            ' this namespace.
            Dim results() As Object = Me.Invoke("AddOrder", New Object() {order})
            ' Casts the single return value to AddOrderResult.
            Return CType(results(0),AddOrderResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddOrderAsync(ByVal order As [Order])
            ' Forwards with a Nothing state, which makes concurrent orders indistinguishable in
            ' the completed event.
            Me.AddOrderAsync(order, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddOrderAsync(ByVal order As [Order], ByVal userState As Object)
            If (Me.AddOrderOperationCompleted Is Nothing) Then
                Me.AddOrderOperationCompleted = AddressOf Me.OnAddOrderOperationCompleted
            End If
            ' Starts the async order submission. A distinct userState per order lets the handler
            ' link each AddOrderResult to its order.
            Me.InvokeAsync("AddOrder", New Object() {order}, Me.AddOrderOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddOrderOperationCompleted(ByVal arg As Object)
            ' With no handler attached, an async order's result and any error are never seen.
            If (Not (Me.AddOrderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddOrderCompleted(Me, New AddOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddSizeColorCluster", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSizeColorCluster(ByVal cluster As SizeColorCluster) As <System.Xml.Serialization.XmlElementAttribute("AddSizeColorClusterResult")> AddSizeColorClusterResult
            ' Sends a SizeColorCluster and blocks for the AddSizeColorClusterResult.
            Dim results() As Object = Me.Invoke("AddSizeColorCluster", New Object() {cluster})
            ' Casts the single return value to AddSizeColorClusterResult.
            Return CType(results(0),AddSizeColorClusterResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddSizeColorClusterAsync(ByVal cluster As SizeColorCluster)
            ' Forwards with a Nothing state.
            Me.AddSizeColorClusterAsync(cluster, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddSizeColorClusterAsync(ByVal cluster As SizeColorCluster, ByVal userState As Object)
            If (Me.AddSizeColorClusterOperationCompleted Is Nothing) Then
                Me.AddSizeColorClusterOperationCompleted = AddressOf Me.OnAddSizeColorClusterOperationCompleted
            End If
            ' Starts the async cluster request.
            Me.InvokeAsync("AddSizeColorCluster", New Object() {cluster}, Me.AddSizeColorClusterOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddSizeColorClusterOperationCompleted(ByVal arg As Object)
            ' Skips the work when AddSizeColorClusterCompleted has no handler.
            If (Not (Me.AddSizeColorClusterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddSizeColorClusterCompleted(Me, New AddSizeColorClusterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/AddProductListCluster", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddProductListCluster(ByVal cluster As ProductListCluster) As <System.Xml.Serialization.XmlElementAttribute("AddProductListClusterResult")> AddProductListClusterResult
            ' Sends a ProductListCluster and blocks for the AddProductListClusterResult.
            Dim results() As Object = Me.Invoke("AddProductListCluster", New Object() {cluster})
            ' Casts the single return value to AddProductListClusterResult.
            Return CType(results(0),AddProductListClusterResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddProductListClusterAsync(ByVal cluster As ProductListCluster)
            ' Forwards with a Nothing state.
            Me.AddProductListClusterAsync(cluster, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddProductListClusterAsync(ByVal cluster As ProductListCluster, ByVal userState As Object)
            If (Me.AddProductListClusterOperationCompleted Is Nothing) Then
                Me.AddProductListClusterOperationCompleted = AddressOf Me.OnAddProductListClusterOperationCompleted
            End If
            ' Starts the async cluster request.
            Me.InvokeAsync("AddProductListCluster", New Object() {cluster}, Me.AddProductListClusterOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddProductListClusterOperationCompleted(ByVal arg As Object)
            ' Skips the work when AddProductListClusterCompleted has no handler.
            If (Not (Me.AddProductListClusterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddProductListClusterCompleted(Me, New AddProductListClusterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateProductFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProductFromJSON(ByVal jsonProduct As String) As <System.Xml.Serialization.XmlElementAttribute("CreateProductFromJSONResult")> Product
            ' This operation carries only the authentication header and not the debug header, so
            ' DebugHeaderValue is neither sent nor updated by it. The JSON text goes out as a
            ' plain string element, and a Product object comes back. Nothing on this side parses
            ' the JSON.
            Dim results() As Object = Me.Invoke("CreateProductFromJSON", New Object() {jsonProduct})
            ' Casts the returned part to Product. It is the same Product type that AddProduct
            ' accepts, so the result can be passed straight into AddProduct.
            Return CType(results(0),Product)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateProductFromJSONAsync(ByVal jsonProduct As String)
            ' Forwards with a Nothing state.
            Me.CreateProductFromJSONAsync(jsonProduct, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateProductFromJSONAsync(ByVal jsonProduct As String, ByVal userState As Object)
            If (Me.CreateProductFromJSONOperationCompleted Is Nothing) Then
                Me.CreateProductFromJSONOperationCompleted = AddressOf Me.OnCreateProductFromJSONOperationCompleted
            End If
            ' Starts the async conversion; only the authentication header accompanies it.
            Me.InvokeAsync("CreateProductFromJSON", New Object() {jsonProduct}, Me.CreateProductFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProductFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateProductFromJSONCompleted has no handler.
            If (Not (Me.CreateProductFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateProductFromJSONCompleted(Me, New CreateProductFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateOfferFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateOfferFromJSON(ByVal jsonOffer As String) As <System.Xml.Serialization.XmlElementAttribute("CreateOfferFromJSONResult")> Offer
            ' Sends JSON text for an offer, with only the authentication header, and receives an
            ' Offer back.
            Dim results() As Object = Me.Invoke("CreateOfferFromJSON", New Object() {jsonOffer})
            ' The returned Offer is the type that SaveOffer and AddProduct accept.
            Return CType(results(0),Offer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateOfferFromJSONAsync(ByVal jsonOffer As String)
            ' Forwards with a Nothing state.
            Me.CreateOfferFromJSONAsync(jsonOffer, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateOfferFromJSONAsync(ByVal jsonOffer As String, ByVal userState As Object)
            If (Me.CreateOfferFromJSONOperationCompleted Is Nothing) Then
                Me.CreateOfferFromJSONOperationCompleted = AddressOf Me.OnCreateOfferFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreateOfferFromJSON", New Object() {jsonOffer}, Me.CreateOfferFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateOfferFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateOfferFromJSONCompleted has no handler.
            If (Not (Me.CreateOfferFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateOfferFromJSONCompleted(Me, New CreateOfferFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateExpectedArrivalFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateExpectedArrivalFromJSON(ByVal jsonExpectedArrival As String) As <System.Xml.Serialization.XmlElementAttribute("CreateExpectedArrivalFromJSONResult")> ExpectedArrival
            ' Sends JSON text for an expected arrival, with only the authentication header.
            Dim results() As Object = Me.Invoke("CreateExpectedArrivalFromJSON", New Object() {jsonExpectedArrival})
            ' The returned ExpectedArrival is the type that SaveExpectedArrival accepts.
            Return CType(results(0),ExpectedArrival)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateExpectedArrivalFromJSONAsync(ByVal jsonExpectedArrival As String)
            ' Forwards with a Nothing state.
            Me.CreateExpectedArrivalFromJSONAsync(jsonExpectedArrival, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateExpectedArrivalFromJSONAsync(ByVal jsonExpectedArrival As String, ByVal userState As Object)
            If (Me.CreateExpectedArrivalFromJSONOperationCompleted Is Nothing) Then
                Me.CreateExpectedArrivalFromJSONOperationCompleted = AddressOf Me.OnCreateExpectedArrivalFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreateExpectedArrivalFromJSON", New Object() {jsonExpectedArrival}, Me.CreateExpectedArrivalFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateExpectedArrivalFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateExpectedArrivalFromJSONCompleted has no handler.
            If (Not (Me.CreateExpectedArrivalFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateExpectedArrivalFromJSONCompleted(Me, New CreateExpectedArrivalFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreatePurchaseOrderFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreatePurchaseOrderFromJSON(ByVal jsonPurchaseOrder As String) As <System.Xml.Serialization.XmlElementAttribute("CreatePurchaseOrderFromJSONResult")> PurchaseOrder
            ' Sends JSON text for a purchase order, with only the authentication header.
            Dim results() As Object = Me.Invoke("CreatePurchaseOrderFromJSON", New Object() {jsonPurchaseOrder})
            ' The returned PurchaseOrder is the type that AddPurchaseOrder accepts.
            Return CType(results(0),PurchaseOrder)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreatePurchaseOrderFromJSONAsync(ByVal jsonPurchaseOrder As String)
            ' Forwards with a Nothing state.
            Me.CreatePurchaseOrderFromJSONAsync(jsonPurchaseOrder, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreatePurchaseOrderFromJSONAsync(ByVal jsonPurchaseOrder As String, ByVal userState As Object)
            If (Me.CreatePurchaseOrderFromJSONOperationCompleted Is Nothing) Then
                Me.CreatePurchaseOrderFromJSONOperationCompleted = AddressOf Me.OnCreatePurchaseOrderFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreatePurchaseOrderFromJSON", New Object() {jsonPurchaseOrder}, Me.CreatePurchaseOrderFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePurchaseOrderFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreatePurchaseOrderFromJSONCompleted has no handler.
            If (Not (Me.CreatePurchaseOrderFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreatePurchaseOrderFromJSONCompleted(Me, New CreatePurchaseOrderFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateUserPreRegisteredFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateUserPreRegisteredFromJSON(ByVal json As String) As <System.Xml.Serialization.XmlElementAttribute("CreateUserPreRegisteredFromJSONResult")> UserPreRegistered
            ' Sends JSON text for a pre-registered user, with only the authentication header.
            Dim results() As Object = Me.Invoke("CreateUserPreRegisteredFromJSON", New Object() {json})
            ' The returned UserPreRegistered is the type that AddPreRegisteredUser accepts.
            Return CType(results(0),UserPreRegistered)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateUserPreRegisteredFromJSONAsync(ByVal json As String)
            ' Forwards with a Nothing state.
            Me.CreateUserPreRegisteredFromJSONAsync(json, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateUserPreRegisteredFromJSONAsync(ByVal json As String, ByVal userState As Object)
            If (Me.CreateUserPreRegisteredFromJSONOperationCompleted Is Nothing) Then
                Me.CreateUserPreRegisteredFromJSONOperationCompleted = AddressOf Me.OnCreateUserPreRegisteredFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreateUserPreRegisteredFromJSON", New Object() {json}, Me.CreateUserPreRegisteredFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateUserPreRegisteredFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateUserPreRegisteredFromJSONCompleted has no handler.
            If (Not (Me.CreateUserPreRegisteredFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateUserPreRegisteredFromJSONCompleted(Me, New CreateUserPreRegisteredFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateSizeColorClusterFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateSizeColorClusterFromJSON(ByVal json As String) As <System.Xml.Serialization.XmlElementAttribute("CreateSizeColorClusterFromJSONResult")> SizeColorCluster
            ' Sends JSON text for a size and color cluster, with only the authentication header.
            Dim results() As Object = Me.Invoke("CreateSizeColorClusterFromJSON", New Object() {json})
            ' The returned SizeColorCluster is the type that AddSizeColorCluster accepts.
            Return CType(results(0),SizeColorCluster)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateSizeColorClusterFromJSONAsync(ByVal json As String)
            ' Forwards with a Nothing state.
            Me.CreateSizeColorClusterFromJSONAsync(json, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateSizeColorClusterFromJSONAsync(ByVal json As String, ByVal userState As Object)
            If (Me.CreateSizeColorClusterFromJSONOperationCompleted Is Nothing) Then
                Me.CreateSizeColorClusterFromJSONOperationCompleted = AddressOf Me.OnCreateSizeColorClusterFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreateSizeColorClusterFromJSON", New Object() {json}, Me.CreateSizeColorClusterFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateSizeColorClusterFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateSizeColorClusterFromJSONCompleted has no handler.
            If (Not (Me.CreateSizeColorClusterFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateSizeColorClusterFromJSONCompleted(Me, New CreateSizeColorClusterFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/CreateProductListClusterFromJSON", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProductListClusterFromJSON(ByVal json As String) As <System.Xml.Serialization.XmlElementAttribute("CreateProductListClusterFromJSONResult")> ProductListCluster
            ' Sends JSON text for a product list cluster, with only the authentication header.
            Dim results() As Object = Me.Invoke("CreateProductListClusterFromJSON", New Object() {json})
            ' The returned ProductListCluster is the type that AddProductListCluster accepts.
            Return CType(results(0),ProductListCluster)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateProductListClusterFromJSONAsync(ByVal json As String)
            ' Forwards with a Nothing state.
            Me.CreateProductListClusterFromJSONAsync(json, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateProductListClusterFromJSONAsync(ByVal json As String, ByVal userState As Object)
            If (Me.CreateProductListClusterFromJSONOperationCompleted Is Nothing) Then
                Me.CreateProductListClusterFromJSONOperationCompleted = AddressOf Me.OnCreateProductListClusterFromJSONOperationCompleted
            End If
            ' Starts the async conversion.
            Me.InvokeAsync("CreateProductListClusterFromJSON", New Object() {json}, Me.CreateProductListClusterFromJSONOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProductListClusterFromJSONOperationCompleted(ByVal arg As Object)
            ' Skips the work when CreateProductListClusterFromJSONCompleted has no handler.
            If (Not (Me.CreateProductListClusterFromJSONCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateProductListClusterFromJSONCompleted(Me, New CreateProductListClusterFromJSONCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProductAvailabilities", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductAvailabilities(ByVal partNumber As String, ByVal owner As String, ByVal sizeCode As String, ByVal colorCode As String, ByVal sizeDescription As String, ByVal colorDescription As String) As <System.Xml.Serialization.XmlElementAttribute("GetProductAvailabilitiesResult")> ProductAvailabilities()
            ' Six strings in order: part number, owner, size code, color code, size description
            ' and color description. Because all six are strings, a misplaced argument still
            ' compiles. Any of them may be Nothing, and the client passes them through without
            ' filling in defaults.
            Dim results() As Object = Me.Invoke("GetProductAvailabilities", New Object() {partNumber, owner, sizeCode, colorCode, sizeDescription, colorDescription})
            ' Casts the single return part to a ProductAvailabilities array.
            Return CType(results(0),ProductAvailabilities())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductAvailabilitiesAsync(ByVal partNumber As String, ByVal owner As String, ByVal sizeCode As String, ByVal colorCode As String, ByVal sizeDescription As String, ByVal colorDescription As String)
            ' Forwards all six strings with a Nothing state.
            Me.GetProductAvailabilitiesAsync(partNumber, owner, sizeCode, colorCode, sizeDescription, colorDescription, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductAvailabilitiesAsync(ByVal partNumber As String, ByVal owner As String, ByVal sizeCode As String, ByVal colorCode As String, ByVal sizeDescription As String, ByVal colorDescription As String, ByVal userState As Object)
            If (Me.GetProductAvailabilitiesOperationCompleted Is Nothing) Then
                Me.GetProductAvailabilitiesOperationCompleted = AddressOf Me.OnGetProductAvailabilitiesOperationCompleted
            End If
            ' The array order here must stay identical to the blocking form.
            Me.InvokeAsync("GetProductAvailabilities", New Object() {partNumber, owner, sizeCode, colorCode, sizeDescription, colorDescription}, Me.GetProductAvailabilitiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductAvailabilitiesOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductAvailabilitiesCompleted has no handler.
            If (Not (Me.GetProductAvailabilitiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductAvailabilitiesCompleted(Me, New GetProductAvailabilitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetProduct", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProduct(ByVal OwnerID As String, ByVal ProductID As String) As <System.Xml.Serialization.XmlElementAttribute("GetProductResult")> GetProductResult
            ' The owner ID comes first and the product ID second. Both are strings, so reversing
            ' them compiles but asks the service for a different product.
            Dim results() As Object = Me.Invoke("GetProduct", New Object() {OwnerID, ProductID})
            ' Casts the single return value to GetProductResult.
            Return CType(results(0),GetProductResult)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProductAsync(ByVal OwnerID As String, ByVal ProductID As String)
            ' Forwards with a Nothing state.
            Me.GetProductAsync(OwnerID, ProductID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProductAsync(ByVal OwnerID As String, ByVal ProductID As String, ByVal userState As Object)
            If (Me.GetProductOperationCompleted Is Nothing) Then
                Me.GetProductOperationCompleted = AddressOf Me.OnGetProductOperationCompleted
            End If
            ' Starts the async product lookup.
            Me.InvokeAsync("GetProduct", New Object() {OwnerID, ProductID}, Me.GetProductOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetProductCompletedEvent has no handler.
            If (Not (Me.GetProductCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductCompleted(Me, New GetProductCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("AuthenticationHeaderValue"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("DebugHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://omscom/GetExpectedArrivals", RequestNamespace:="http://omscom/", ResponseNamespace:="http://omscom/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetExpectedArrivals(ByVal StartDate As Date, ByVal EndDate As Date, ByVal DataSelection As String) As <System.Xml.Serialization.XmlElementAttribute("GetExpectedArrivalsResult")> ExpectedArrivals()
            ' Sends the date range together with a DataSelection string, which is passed through
            ' unchanged for the service to interpret.
            Dim results() As Object = Me.Invoke("GetExpectedArrivals", New Object() {StartDate, EndDate, DataSelection})
            ' Casts the single return part to an ExpectedArrivals array.
            Return CType(results(0),ExpectedArrivals())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetExpectedArrivalsAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal DataSelection As String)
            ' Forwards with a Nothing state.
            Me.GetExpectedArrivalsAsync(StartDate, EndDate, DataSelection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetExpectedArrivalsAsync(ByVal StartDate As Date, ByVal EndDate As Date, ByVal DataSelection As String, ByVal userState As Object)
            If (Me.GetExpectedArrivalsOperationCompleted Is Nothing) Then
                Me.GetExpectedArrivalsOperationCompleted = AddressOf Me.OnGetExpectedArrivalsOperationCompleted
            End If
            ' Starts the async query with the three values in the same order as the blocking form.
            Me.InvokeAsync("GetExpectedArrivals", New Object() {StartDate, EndDate, DataSelection}, Me.GetExpectedArrivalsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetExpectedArrivalsOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetExpectedArrivalsCompleted has no handler.
            If (Not (Me.GetExpectedArrivalsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetExpectedArrivalsCompleted(Me, New GetExpectedArrivalsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Exposes the base cancellation on this type. It asks the base class to stop the
            ' pending async call started with the same userState, and that call's completion then
            ' arrives with Cancelled set.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as a local service: it must be an absolute URL whose host
        ''' is localhost, in any letter case, and whose port is 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string return False before parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException,
            ' which passes up to the constructor or to the Url setter that called this.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Examples: localhost on port 8080 gives True. An http URL for localhost with no port
            ' gets the scheme's default port 80 and so gives False. A named remote host gives
            ' False whatever its port. The host is compared as text, so a loopback address written
            ' as digits does not count as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
