Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace panda
    
    ''' <summary>
    ''' SOAP client for the remote shipping service: every public operation sends one string
    ''' argument (a JSON payload, SQL text, a tracking value or a uid value) and, except
    ''' addtoaddressBook, returns the service's reply. Each operation has a blocking form built on
    ''' Invoke and a pair of Async overloads built on InvokeAsync, whose reply comes back through a
    ''' matching Completed event. The binding name given here must match the binding the service
    ''' describes, and the debugger attribute makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="shippingSoap", [Namespace]:="http://pritenex.com/")>  _
    Public Class shipping
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached completion delegates, one per operation. Each stays Nothing until the first Async
        ''' call for its operation creates it, and later calls reuse that one instance instead of
        ''' allocating a new delegate per request.
        ''' </summary>
        Private getDAPuidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private calldbOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addtoaddressBookOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addressBookOperationCompleted As System.Threading.SendOrPostCallback
        
        Private reprintOperationCompleted As System.Threading.SendOrPostCallback
        
        Private shipHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private loginOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRatesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createLabelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private createLabelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private fundOperationCompleted As System.Threading.SendOrPostCallback
        
        Private voidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by a caller (True) or only set
        ''' automatically for a localhost endpoint (False). The Url setter reads it to decide
        ''' whether switching to a remote endpoint may turn default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings, then turns on the current Windows
        ''' credentials only when that endpoint is a localhost service on a high port.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter below. Because MyBase.Url has no value yet,
            ' that setter's credential check is False and the value is simply stored.
            Me.Url = My.MySettings.Default.priteNex_panda_shipping
            ' Example: a setting of a localhost address on port 8080 takes this branch; a
            ' localhost address with no port uses the HTTP default of 80, which fails the port
            ' test and goes to Else.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above: the shadowed UseDefaultCredentials setter
                ' forces the flag to True, and resetting it here marks the credentials as
                ' automatic so a later Url change can undo them.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote endpoint counts as explicit, so later Url changes never alter whatever
                ' credential setting the caller makes.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving from an automatic localhost setup to a remote host
        ''' drops the default credentials instead of sending them to the new server.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, the credentials
                ' were set automatically, and the new address is not local. Example: changing from
                ' a localhost port-8080 address to a remote host clears UseDefaultCredentials,
                ' while changing between two localhost addresses leaves it on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False; going
                    ' through Me.UseDefaultCredentials would mark the setting as caller-chosen.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only so that any assignment by a caller is remembered as
        ''' explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once True, the Url setter no longer changes credentials, whatever address is
                ' assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per finished getDAPuidAsync call, carrying the reply, any error, the
        ''' cancelled flag and the caller's userState. The other Completed events follow the same
        ''' pattern for their operations.
        ''' </summary>
        Public Event getDAPuidCompleted As getDAPuidCompletedEventHandler
        
        Public Event calldbCompleted As calldbCompletedEventHandler
        
        Public Event addtoaddressBookCompleted As addtoaddressBookCompletedEventHandler
        
        Public Event addressBookCompleted As addressBookCompletedEventHandler
        
        Public Event reprintCompleted As reprintCompletedEventHandler
        
        Public Event shipHistoryCompleted As shipHistoryCompletedEventHandler
        
        Public Event loginCompleted As loginCompletedEventHandler
        
        Public Event getRatesCompleted As getRatesCompletedEventHandler
        
        Public Event createLabelCompleted As createLabelCompletedEventHandler
        
        Public Event createLabelsCompleted As createLabelsCompletedEventHandler
        
        Public Event fundCompleted As fundCompletedEventHandler
        
        Public Event voidCompleted As voidCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped style: the request body is an element named after the operation
        ''' holding one child element named after the parameter (here vals), and the reply is
        ''' unwrapped the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/getDAPuid", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDAPuid(ByVal vals As String) As String
            ' Blocks the calling thread until the reply arrives. Network failures and SOAP faults
            ' come out of Invoke as exceptions rather than as a return value.
            Dim results() As Object = Me.Invoke("getDAPuid", New Object() {vals})
            ' Element 0 of the results array is the operation's return value; a Nothing reply
            ' stays Nothing after the conversion.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the call cannot be told apart from others in the
        ''' completion event or targeted by CancelAsync with a specific state.
        ''' </summary>
        Public Overloads Sub getDAPuidAsync(ByVal vals As String)
            Me.getDAPuidAsync(vals, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the reply arrives later through getDAPuidCompleted.
        ''' userState comes back unchanged in the event args and is the key CancelAsync uses to find
        ''' this call.
        ''' </summary>
        Public Overloads Sub getDAPuidAsync(ByVal vals As String, ByVal userState As Object)
            ' Lazily creates and caches the completion delegate, so repeated calls share one
            ' instance.
            If (Me.getDAPuidOperationCompleted Is Nothing) Then
                Me.getDAPuidOperationCompleted = AddressOf Me.OngetDAPuidOperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context, so the completion
            ' callback, and therefore the event, runs on that context (for example a UI thread)
            ' rather than on a worker thread.
            Me.InvokeAsync("getDAPuid", New Object() {vals}, Me.getDAPuidOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that InvokeAsync passes as a plain Object and
        ''' turns it into the public getDAPuidCompleted event.
        ''' </summary>
        Private Sub OngetDAPuidOperationCompleted(ByVal arg As Object)
            ' getDAPuidCompletedEvent is the backing field Visual Basic creates for the event;
            ' when no handler is attached the reply is dropped without raising anything.
            If (Not (Me.getDAPuidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged; when the
                ' call failed or was cancelled the error or flag is set and the results carry no
                ' usable reply.
                RaiseEvent getDAPuidCompleted(Me, New getDAPuidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the ssql text to the service as is and returns the service's string reply; this
        ''' client does not read or check that text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/calldb", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function calldb(ByVal ssql As String) As String
            Dim results() As Object = Me.Invoke("calldb", New Object() {ssql})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub calldbAsync(ByVal ssql As String)
            Me.calldbAsync(ssql, Nothing)
        End Sub
        
        Public Overloads Sub calldbAsync(ByVal ssql As String, ByVal userState As Object)
            If (Me.calldbOperationCompleted Is Nothing) Then
                Me.calldbOperationCompleted = AddressOf Me.OncalldbOperationCompleted
            End If
            Me.InvokeAsync("calldb", New Object() {ssql}, Me.calldbOperationCompleted, userState)
        End Sub
        
        Private Sub OncalldbOperationCompleted(ByVal arg As Object)
            If (Not (Me.calldbCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent calldbCompleted(Me, New calldbCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has no return value, so the synchronous call only confirms that the service accepted the
        ''' request or throws.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/addtoaddressBook", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub addtoaddressBook(ByVal jsonParms As String)
            ' The results array is discarded because the operation returns nothing.
            Me.Invoke("addtoaddressBook", New Object() {jsonParms})
        End Sub
        
        Public Overloads Sub addtoaddressBookAsync(ByVal jsonParms As String)
            Me.addtoaddressBookAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub addtoaddressBookAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.addtoaddressBookOperationCompleted Is Nothing) Then
                Me.addtoaddressBookOperationCompleted = AddressOf Me.OnaddtoaddressBookOperationCompleted
            End If
            Me.InvokeAsync("addtoaddressBook", New Object() {jsonParms}, Me.addtoaddressBookOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other completion handlers, this one raises a plain AsyncCompletedEventArgs,
        ''' because the operation has no result to carry.
        ''' </summary>
        Private Sub OnaddtoaddressBookOperationCompleted(ByVal arg As Object)
            If (Not (Me.addtoaddressBookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addtoaddressBookCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a JSON string and returns the service's reply as a string; no parsing happens on
        ''' this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/addressBook", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function addressBook(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("addressBook", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub addressBookAsync(ByVal jsonParms As String)
            Me.addressBookAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub addressBookAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.addressBookOperationCompleted Is Nothing) Then
                Me.addressBookOperationCompleted = AddressOf Me.OnaddressBookOperationCompleted
            End If
            Me.InvokeAsync("addressBook", New Object() {jsonParms}, Me.addressBookOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddressBookOperationCompleted(ByVal arg As Object)
            If (Not (Me.addressBookCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addressBookCompleted(Me, New addressBookCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/reprint", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function reprint(ByVal tracking As String) As String
            Dim results() As Object = Me.Invoke("reprint", New Object() {tracking})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub reprintAsync(ByVal tracking As String)
            Me.reprintAsync(tracking, Nothing)
        End Sub
        
        Public Overloads Sub reprintAsync(ByVal tracking As String, ByVal userState As Object)
            If (Me.reprintOperationCompleted Is Nothing) Then
                Me.reprintOperationCompleted = AddressOf Me.OnreprintOperationCompleted
            End If
            Me.InvokeAsync("reprint", New Object() {tracking}, Me.reprintOperationCompleted, userState)
        End Sub
        
        Private Sub OnreprintOperationCompleted(ByVal arg As Object)
            If (Not (Me.reprintCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent reprintCompleted(Me, New reprintCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/shipHistory", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function shipHistory(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("shipHistory", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub shipHistoryAsync(ByVal jsonParms As String)
            Me.shipHistoryAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub shipHistoryAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.shipHistoryOperationCompleted Is Nothing) Then
                Me.shipHistoryOperationCompleted = AddressOf Me.OnshipHistoryOperationCompleted
            End If
            Me.InvokeAsync("shipHistory", New Object() {jsonParms}, Me.shipHistoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnshipHistoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.shipHistoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent shipHistoryCompleted(Me, New shipHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation returning Object: the reply is deserialized by the SOAP serializer
        ''' and handed back without conversion, so callers must find its runtime type themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/login", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function login(ByVal jsonParms As String) As Object
            ' No CType here, unlike the other operations; whatever the serializer produced for
            ' element 0 is returned as is.
            Dim results() As Object = Me.Invoke("login", New Object() {jsonParms})
            Return results(0)
        End Function
        
        Public Overloads Sub loginAsync(ByVal jsonParms As String)
            Me.loginAsync(jsonParms, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other Async overloads; loginCompleted receives the untyped reply
        ''' described above.
        ''' </summary>
        Public Overloads Sub loginAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.loginOperationCompleted Is Nothing) Then
                Me.loginOperationCompleted = AddressOf Me.OnloginOperationCompleted
            End If
            Me.InvokeAsync("login", New Object() {jsonParms}, Me.loginOperationCompleted, userState)
        End Sub
        
        Private Sub OnloginOperationCompleted(ByVal arg As Object)
            If (Not (Me.loginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent loginCompleted(Me, New loginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/getRates", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRates(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("getRates", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getRatesAsync(ByVal jsonParms As String)
            Me.getRatesAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub getRatesAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.getRatesOperationCompleted Is Nothing) Then
                Me.getRatesOperationCompleted = AddressOf Me.OngetRatesOperationCompleted
            End If
            Me.InvokeAsync("getRates", New Object() {jsonParms}, Me.getRatesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRatesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getRatesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRatesCompleted(Me, New getRatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/createLabel", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function createLabel(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("createLabel", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub createLabelAsync(ByVal jsonParms As String)
            Me.createLabelAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub createLabelAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.createLabelOperationCompleted Is Nothing) Then
                Me.createLabelOperationCompleted = AddressOf Me.OncreateLabelOperationCompleted
            End If
            Me.InvokeAsync("createLabel", New Object() {jsonParms}, Me.createLabelOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateLabelOperationCompleted(ByVal arg As Object)
            If (Not (Me.createLabelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createLabelCompleted(Me, New createLabelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as createLabel but is a separate service operation with its own SOAP action
        ''' and Completed event.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/createLabels", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function createLabels(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("createLabels", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub createLabelsAsync(ByVal jsonParms As String)
            Me.createLabelsAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub createLabelsAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.createLabelsOperationCompleted Is Nothing) Then
                Me.createLabelsOperationCompleted = AddressOf Me.OncreateLabelsOperationCompleted
            End If
            Me.InvokeAsync("createLabels", New Object() {jsonParms}, Me.createLabelsOperationCompleted, userState)
        End Sub
        
        Private Sub OncreateLabelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.createLabelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent createLabelsCompleted(Me, New createLabelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/fund", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fund(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("fund", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fundAsync(ByVal jsonParms As String)
            Me.fundAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub fundAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.fundOperationCompleted Is Nothing) Then
                Me.fundOperationCompleted = AddressOf Me.OnfundOperationCompleted
            End If
            Me.InvokeAsync("fund", New Object() {jsonParms}, Me.fundOperationCompleted, userState)
        End Sub
        
        Private Sub OnfundOperationCompleted(ByVal arg As Object)
            If (Not (Me.fundCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fundCompleted(Me, New fundCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' void is an ordinary identifier in Visual Basic, so it serves as both method name and
        ''' SOAP operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://pritenex.com/void", RequestNamespace:="http://pritenex.com/", ResponseNamespace:="http://pritenex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function void(ByVal jsonParms As String) As String
            Dim results() As Object = Me.Invoke("void", New Object() {jsonParms})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub voidAsync(ByVal jsonParms As String)
            Me.voidAsync(jsonParms, Nothing)
        End Sub
        
        Public Overloads Sub voidAsync(ByVal jsonParms As String, ByVal userState As Object)
            If (Me.voidOperationCompleted Is Nothing) Then
                Me.voidOperationCompleted = AddressOf Me.OnvoidOperationCompleted
            End If
            Me.InvokeAsync("void", New Object() {jsonParms}, Me.voidOperationCompleted, userState)
        End Sub
        
        Private Sub OnvoidOperationCompleted(ByVal arg As Object)
            If (Not (Me.voidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent voidCompleted(Me, New voidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending Async call that was started with this same userState; its Completed
        ''' event then reports Cancelled as True instead of a result.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local development service: host equal to
        ''' localhost ignoring case, and port 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Returns False for Nothing or the String.Empty instance before any parsing, so the
            ' constructor and Url setter can test an unset address.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address makes the Uri constructor throw, so this check, and
            ' any Url assignment that calls it, fails with that exception.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Example: a localhost address on port 8080 returns True; localhost on port 80, or any
            ' other host name, returns False. The host must be the name localhost, so a numeric
            ' loopback address returns False.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
