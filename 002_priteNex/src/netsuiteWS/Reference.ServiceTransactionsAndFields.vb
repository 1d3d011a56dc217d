Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    ''' <summary>
    ''' SOAP client for SuiteTalk 2016_2 with the operations this program calls. Each call carries
    ''' the header objects that are set on the instance; a header left Nothing is not sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NetSuiteBinding", [Namespace]:="urn:platform_2016_2.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BaseRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Record)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRecord)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomFieldRef))>  _
    Partial Public Class NetSuiteService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Credential header for email and password sign-in. The search, searchMoreWithId, get,
        ''' initialize and add methods name it in a SoapHeader attribute. logout and
        ''' getDataCenterUrls do not name it, so setting it has no effect on those two calls.
        ''' </summary>
        Private passportField As Passport

        ''' <summary>
        ''' Token credential header, attached to the same five operations as passport. Nothing here
        ''' stops passport and tokenPassport from both being set. In that case both headers are
        ''' written into the same envelope on each of those calls.
        ''' </summary>
        Private tokenPassportField As TokenPassport

        ''' <summary>
        ''' Application identity header. It is the only header that all seven operations declared
        ''' below name, so it is also the only header that logout and getDataCenterUrls carry.
        ''' </summary>
        Private applicationInfoField As ApplicationInfo

        ''' <summary>
        ''' Per-request preferences header. It goes out with search, searchMoreWithId, get,
        ''' initialize and add, but not with logout or getDataCenterUrls.
        ''' </summary>
        Private preferencesField As Preferences

        ''' <summary>
        ''' Search preferences header. Only search and searchMoreWithId list it, so get, initialize,
        ''' add and the two session-level calls leave it out even when it is set.
        ''' </summary>
        Private searchPreferencesField As SearchPreferences

        '''<remarks/>
        Public Sub New()
            ' VB requires an explicit base constructor call to be the first statement. This builds
            ' the SoapHttpClientProtocol base completely before the endpoint is assigned below.
            ' The five header fields start as Nothing, so a new instance sends no headers until
            ' the caller sets them.
            MyBase.New
            ' Reads the endpoint from application settings once per instance, so a changed setting
            ' affects only proxies created afterwards. Url is an ordinary settable property, and
            ' each operation below posts to whatever Url holds at the moment it is invoked.
            Me.Url = Global.priteNex.My.MySettings.Default.priteNex_netsuiteWS_NetSuiteService
        End Sub

        '''<remarks/>
        Public Property passport() As Passport
            Get
                ' Returns the stored object itself, not a copy. Changing its email or password
                ' afterwards changes what the next call sends, without setting the property again.
                Return Me.passportField
            End Get
            Set
                ' Stores the reference exactly as given. Assigning Nothing drops the email and
                ' password header from every later call that would otherwise attach it.
                Me.passportField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tokenPassport() As TokenPassport
            Get
                ' Hands back the same TokenPassport instance that was stored. Its nonce, timestamp
                ' and signature are mutable, so a reused object sends the same three values again
                ' unless the caller changes them between calls.
                Return Me.tokenPassportField
            End Get
            Set
                ' No checking happens here. A TokenPassport whose strings are Nothing is still
                ' written as a header, with those child elements left out.
                Me.tokenPassportField = value
            End Set
        End Property

        '''<remarks/>
        Public Property applicationInfo() As ApplicationInfo
            Get
                ' Returns the application identity object shared by all seven operations.
                Return Me.applicationInfoField
            End Get
            Set
                ' Assigning Nothing removes application identity from every call. logout and
                ' getDataCenterUrls then go out with no SOAP header at all, since this is the only
                ' one they declare.
                Me.applicationInfoField = value
            End Set
        End Property

        '''<remarks/>
        Public Property preferences() As Preferences
            Get
                ' Returns the stored Preferences. Its Boolean flags reach the wire only where
                ' their paired Specified properties are True.
                Return Me.preferencesField
            End Get
            Set
                ' A Preferences object whose Specified flags are all False still produces an empty
                ' preferences header element. The object itself is not Nothing, so the header is
                ' written even though it has no children.
                Me.preferencesField = value
            End Set
        End Property

        '''<remarks/>
        Public Property searchPreferences() As SearchPreferences
            Get
                ' Returns the stored SearchPreferences reference, which search and
                ' searchMoreWithId read at the time of each call.
                Return Me.searchPreferencesField
            End Get
            Set
                ' Changing this between a search and its searchMoreWithId calls means later pages
                ' are requested with different search preferences than the first page was.
                Me.searchPreferencesField = value
            End Set
        End Property

        ''' <summary>
        ''' Runs a search and returns its first page; later pages come from searchMoreWithId.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("search", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function search(ByVal searchRecord As SearchRecord) As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> SearchResult
            ' Invoke takes the name of this VB method, not the SOAP action, and finds this
            ' method's attributes by reflection; renaming search without changing the string fails
            ' at run time. The argument is typed as the abstract SearchRecord, so the real
            ' subclass, such as TransactionSearch or TransactionSearchAdvanced, is written with an
            ' xsi:type attribute. A subclass missing from SearchRecord's XmlInclude list makes the
            ' serializer throw InvalidOperationException before anything is sent. A SOAP fault in
            ' the reply surfaces here as a SoapException.
            Dim results() As Object = Me.Invoke("search", New Object() {searchRecord})
            ' With the wrapped parameter style, the return value sits at index 0 of the results
            ' array. If the reply has no searchResult element, that slot is Nothing and CType
            ' passes it through, so the caller gets Nothing rather than an exception.
            Return CType(results(0),SearchResult)
        End Function

        ''' <summary>
        ''' Returns page pageIndex (1-based) of the search that returned searchId.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("searchPreferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("searchMoreWithId", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function searchMoreWithId(ByVal searchId As String, ByVal pageIndex As Integer) As <System.Xml.Serialization.XmlElementAttribute("searchResult", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> SearchResult
            ' The id string and the integer page index become child elements of the
            ' searchMoreWithId wrapper, in argument order. All header fields are read again at
            ' this moment, so the credentials current now are sent, not those used by the
            ' first-page search.
            Dim results() As Object = Me.Invoke("searchMoreWithId", New Object() {searchId, pageIndex})
            ' Unwraps exactly as the first-page call does: the SearchResult at index 0, or Nothing
            ' if the element was absent.
            Return CType(results(0),SearchResult)
        End Function

        ''' <summary>
        ''' Reads one record by reference.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("get", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [get](ByVal baseRef As BaseRef) As <System.Xml.Serialization.XmlElementAttribute("readResponse", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")> ReadResponse
            ' The method name is bracketed because Get is a VB keyword. The string passed to
            ' Invoke is the plain name get, which is the name reflection finds for the bracketed
            ' method. A subclass instance passed as baseRef is written with an xsi:type attribute
            ' that names the subclass.
            Dim results() As Object = Me.Invoke("get", New Object() {baseRef})
            ' Returns the deserialized ReadResponse from index 0, or Nothing when the reply omits
            ' the readResponse element.
            Return CType(results(0),ReadResponse)
        End Function

        ''' <summary>
        ''' Returns a new record of the requested type filled in from the referenced record; nothing is saved.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("initialize", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function initialize(ByVal initializeRecord As InitializeRecord) As <System.Xml.Serialization.XmlElementAttribute("readResponse", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")> ReadResponse
            ' Sends a single InitializeRecord parameter and gets back a ReadResponse, the same
            ' response type that get returns, so one piece of handling code can serve both calls.
            Dim results() As Object = Me.Invoke("initialize", New Object() {initializeRecord})
            ' The serializer builds results(0) from the declared return type ReadResponse, so for
            ' a well-formed reply this cast matches. For a missing element it yields Nothing.
            Return CType(results(0),ReadResponse)
        End Function

        ''' <summary>
        ''' Saves a new record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("passport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("tokenPassport"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("preferences"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("add", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function add(ByVal record As Record) As <System.Xml.Serialization.XmlElementAttribute("writeResponse", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")> WriteResponse
            ' The parameter is typed as the abstract Record, so a SalesOrder or ItemFulfillment
            ' passed here is written with xsi:type naming the subclass. Any subclass absent from
            ' Record's XmlInclude list causes an InvalidOperationException during serialization,
            ' before the request leaves the process.
            Dim results() As Object = Me.Invoke("add", New Object() {record})
            ' Returns the WriteResponse found at index 0. It is Nothing only when the reply lacks
            ' the writeResponse element.
            Return CType(results(0),WriteResponse)
        End Function

        ''' <summary>
        ''' Ends the session that the service cookie holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("logout", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function logout() As <System.Xml.Serialization.XmlElementAttribute("sessionResponse", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> SessionResponse
            ' An upper bound of -1 creates a zero-length array, so the logout wrapper is sent with
            ' no children. Only the applicationInfo header goes with it, so the passport or
            ' tokenPassport set on this instance is not included.
            Dim results() As Object = Me.Invoke("logout", New Object(-1) {})
            ' SessionResponse holds nothing but a status. A Nothing return means the element was
            ' missing from the reply, not that logout succeeded.
            Return CType(results(0),SessionResponse)
        End Function

        ''' <summary>
        ''' Answers the data center domains of an account; it needs no sign-in.
        ''' </summary>
        <System.Web.Services.Protocols.SoapHeaderAttribute("applicationInfo"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDataCenterUrls", RequestNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", ResponseNamespace:="urn:messages_2016_2.platform.webservices.netsuite.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDataCenterUrls(ByVal account As String) As <System.Xml.Serialization.XmlElementAttribute("getDataCenterUrlsResult", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")> GetDataCenterUrlsResult
            ' The account string is the only parameter, and no credential header is attached, so
            ' this call works before passport or tokenPassport is filled in. It still posts to the
            ' current Url, so that endpoint must already be reachable.
            Dim results() As Object = Me.Invoke("getDataCenterUrls", New Object() {account})
            ' Returns the GetDataCenterUrlsResult at index 0. Its domains live in dataCenterUrls,
            ' which the serializer leaves Nothing if that element is absent.
            Return CType(results(0),GetDataCenterUrlsResult)
        End Function

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("passport", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class Passport
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Written as the email child of the passport header. As with every String in these
        ''' classes, Nothing omits the element, while an empty string sends an empty element.
        ''' </summary>
        Private emailField As String

        ''' <summary>
        ''' Held as an ordinary String and written as XML-escaped element text inside the header.
        ''' Anything that records outgoing envelopes therefore records this value too.
        ''' </summary>
        Private passwordField As String

        ''' <summary>
        ''' Sent exactly as assigned, with no numeric parsing or formatting, because it is kept as a
        ''' string.
        ''' </summary>
        Private accountField As String

        ''' <summary>
        ''' Optional role reference. Leaving it Nothing omits the role element, so the header
        ''' carries only email, password and account.
        ''' </summary>
        Private roleField As RecordRef

        '''<remarks/>
        Public Property email() As String
            Get
                ' The property name itself becomes the element name, because no XmlElement
                ' attribute overrides it. Renaming this property would change the element sent on
                ' the wire.
                Return Me.emailField
            End Get
            Set
                ' Any string is accepted unchanged, including surrounding spaces. No trimming or
                ' case folding happens in this class.
                Me.emailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property password() As String
            Get
                ' Reading the password neither clears nor masks it. The same string stays in place
                ' for the next call.
                Return Me.passwordField
            End Get
            Set
                ' Assigning Nothing drops only the password element from the next call; email,
                ' account and role stay as they were.
                Me.passwordField = value
            End Set
        End Property

        '''<remarks/>
        Public Property account() As String
            Get
                ' Returns the account string exactly as assigned.
                Return Me.accountField
            End Get
            Set
                ' Nothing ties this value to the account argument of getDataCenterUrls or to
                ' tokenPassport.account. Each is sent independently.
                Me.accountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property role() As RecordRef
            Get
                ' Returns the stored RecordRef reference, so edits made through the returned
                ' object alter the next header sent.
                Return Me.roleField
            End Get
            Set
                ' Stores the reference without copying it. One RecordRef shared with other objects
                ' changes in every place that holds it.
                Me.roleField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("tokenPassport", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class TokenPassport
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Account identifier for the token header. It is separate from Passport.account, and this
        ''' code never keeps the two in step.
        ''' </summary>
        Private accountField As String

        ''' <summary>
        ''' Consumer key, passed through unchanged. Nothing here derives, checks or stores it
        ''' anywhere else.
        ''' </summary>
        Private consumerKeyField As String

        ''' <summary>
        ''' Token identifier, sent as assigned alongside the consumer key.
        ''' </summary>
        Private tokenField As String

        ''' <summary>
        ''' Nonce string. The class generates none, so whatever the caller assigns, including
        ''' Nothing, is what goes out.
        ''' </summary>
        Private nonceField As String

        ''' <summary>
        ''' A Long value type with no paired Specified property, so the serializer always writes it.
        ''' An instance whose timestamp was never set sends 0.
        ''' </summary>
        Private timestampField As Long

        ''' <summary>
        ''' Signature object. Its algorithm is written as an attribute and its Value as element
        ''' text. Leaving it Nothing omits the signature element entirely.
        ''' </summary>
        Private signatureField As TokenPassportSignature

        '''<remarks/>
        Public Property account() As String
            Get
                ' Returns the account string for the token header.
                Return Me.accountField
            End Get
            Set
                ' Stored as given. An empty string produces an empty account element rather than
                ' no element.
                Me.accountField = value
            End Set
        End Property

        '''<remarks/>
        Public Property consumerKey() As String
            Get
                ' Returns the consumer key as it will be serialized.
                Return Me.consumerKeyField
            End Get
            Set
                ' Replacing the key on a shared instance affects every later call made through any
                ' NetSuiteService that holds this object.
                Me.consumerKeyField = value
            End Set
        End Property

        '''<remarks/>
        Public Property token() As String
            Get
                ' Returns the token identifier string.
                Return Me.tokenField
            End Get
            Set
                ' Stored without validation. A Nothing token omits the token element from the
                ' header.
                Me.tokenField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nonce() As String
            Get
                ' Returns the last nonce assigned. Reading it does not produce a fresh one.
                Return Me.nonceField
            End Get
            Set
                ' Nothing in this class changes the nonce between calls. A value set once is
                ' repeated on every request until the caller assigns a new one.
                Me.nonceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property timestamp() As Long
            Get
                ' Returns the stored Long. A 0 here can mean either never set or deliberately
                ' zero, since no flag distinguishes the two.
                Return Me.timestampField
            End Get
            Set
                ' Accepts any Long, negatives included. The serializer writes it as plain decimal
                ' digits, so 1234567890 goes out as the text 1234567890.
                Me.timestampField = value
            End Set
        End Property

        '''<remarks/>
        Public Property signature() As TokenPassportSignature
            Get
                ' Returns the shared TokenPassportSignature reference.
                Return Me.signatureField
            End Get
            Set
                ' Stores the reference as given. Changing its Value later changes the signature
                ' sent, and nothing here recomputes or checks it.
                Me.signatureField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TokenPassportSignature

        ''' <summary>
        ''' Because of its XmlAttribute marker, this is written as an attribute on the signature
        ''' element, not as a child element. Nothing leaves the attribute out.
        ''' </summary>
        Private algorithmField As String

        ''' <summary>
        ''' Because of its XmlText marker, this is written as the signature element's own text,
        ''' giving a shape like &lt;signature algorithm="a"&gt;text&lt;/signature&gt;.
        ''' </summary>
        Private ValueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property algorithm() As String
            Get
                ' Returns the attribute value as stored.
                Return Me.algorithmField
            End Get
            Set
                ' Any string is accepted. The serializer escapes characters such as quotes and
                ' ampersands when it writes the attribute.
                Me.algorithmField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                ' Returns the signature text as stored.
                Return Me.ValueField
            End Get
            Set
                ' VB is case-insensitive, so inside this setter the implicit parameter named value
                ' shadows the property named Value. This line stores the incoming text and does
                ' not call the property recursively.
                Me.ValueField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("applicationInfo", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class ApplicationInfo
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Application id, the only child of the applicationInfo header. When the header object is
        ''' set but this is Nothing, an empty applicationInfo element is still sent.
        ''' </summary>
        Private applicationIdField As String

        '''<remarks/>
        Public Property applicationId() As String
            Get
                ' Returns the stored application id.
                Return Me.applicationIdField
            End Get
            Set
                ' Stored as given. Through the service's applicationInfo property, the same id
                ' reaches all seven operations.
                Me.applicationIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlRootAttribute("preferences", [Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
    Public Class Preferences
        Inherits System.Web.Services.Protocols.SoapHeader

        ''' <summary>
        ''' Written only when warningAsErrorSpecified is True. Otherwise the serializer skips it,
        ''' whatever value it holds.
        ''' </summary>
        Private warningAsErrorField As Boolean

        ''' <summary>
        ''' Paired flag. The serializer looks for a Boolean named warningAsErrorSpecified to decide
        ''' whether to write warningAsError, and sets it True when a deserialized message contains
        ''' that element.
        ''' </summary>
        Private warningAsErrorFieldSpecified As Boolean

        ''' <summary>
        ''' Same pairing as warningAsError. The Boolean default of False can be sent only if the
        ''' Specified flag is set.
        ''' </summary>
        Private ignoreReadOnlyFieldsField As Boolean

        ''' <summary>
        ''' Paired flag for ignoreReadOnlyFields. Its property is marked XmlIgnore, so it is never
        ''' written itself.
        ''' </summary>
        Private ignoreReadOnlyFieldsFieldSpecified As Boolean

        '''<remarks/>
        Public Property warningAsError() As Boolean
            Get
                ' Returns the stored flag even when it will not be sent. Check
                ' warningAsErrorSpecified to know whether it reaches the service.
                Return Me.warningAsErrorField
            End Get
            Set
                ' Setting True alone sends nothing. With warningAsError True and Specified False
                ' no element appears; with both True the header gains
                ' <warningAsError>true</warningAsError>.
                Me.warningAsErrorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property warningAsErrorSpecified() As Boolean
            Get
                ' Returns whether warningAsError will be written into the header.
                Return Me.warningAsErrorFieldSpecified
            End Get
            Set
                ' Setting this back to False suppresses the element again, without resetting
                ' warningAsError itself.
                Me.warningAsErrorFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property ignoreReadOnlyFields() As Boolean
            Get
                ' Returns the stored value. It matters on the wire only together with its
                ' Specified flag.
                Return Me.ignoreReadOnlyFieldsField
            End Get
            Set
                ' With ignoreReadOnlyFields False and its Specified flag True, an explicit false
                ' is sent. Leaving the flag False sends no element at all.
                Me.ignoreReadOnlyFieldsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ignoreReadOnlyFieldsSpecified() As Boolean
            Get
                ' Returns whether ignoreReadOnlyFields will be written.
                Return Me.ignoreReadOnlyFieldsFieldSpecified
            End Get
            Set
                ' The serializer pairs this flag with ignoreReadOnlyFields by the exact Specified
                ' suffix on the name. Renaming either property silently breaks the pairing, and
                ' the value would then always be written.
                Me.ignoreReadOnlyFieldsFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetDataCenterUrlsResult

        ''' <summary>
        ''' Status element of the getDataCenterUrls reply. It is left Nothing when the reply has
        ''' none.
        ''' </summary>
        Private statusField As Status

        ''' <summary>
        ''' Holds the three domain strings. It is Nothing when the reply carries no dataCenterUrls
        ''' element, so check it before reading the domains.
        ''' </summary>
        Private dataCenterUrlsField As DataCenterUrls

        '''<remarks/>
        Public Property status() As Status
            Get
                ' Returns the status object from the reply as deserialized.
                Return Me.statusField
            End Get
            Set
                ' Settable so that the serializer can fill it while reading the reply.
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dataCenterUrls() As DataCenterUrls
            Get
                ' Returns the domain holder, which may be Nothing.
                Return Me.dataCenterUrlsField
            End Get
            Set
                ' The serializer assigns this while reading the reply. The setter does no
                ' processing.
                Me.dataCenterUrlsField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class DataCenterUrls

        ''' <summary>
        ''' Domain string stored exactly as received, with no scheme or path added by this class.
        ''' </summary>
        Private restDomainField As String

        ''' <summary>
        ''' Domain string for web services, stored as received. Nothing in this class or in
        ''' NetSuiteService's constructor writes it into Url.
        ''' </summary>
        Private webservicesDomainField As String

        ''' <summary>
        ''' Third domain string returned alongside the other two, kept verbatim.
        ''' </summary>
        Private systemDomainField As String

        '''<remarks/>
        Public Property restDomain() As String
            Get
                ' Returns the received domain string unchanged.
                Return Me.restDomainField
            End Get
            Set
                ' Filled by the serializer. A missing element leaves it Nothing.
                Me.restDomainField = value
            End Set
        End Property

        '''<remarks/>
        Public Property webservicesDomain() As String
            Get
                ' Returns the web services domain exactly as received. Any URL built from it must
                ' be assembled by the caller.
                Return Me.webservicesDomainField
            End Get
            Set
                ' Filled by the serializer from the reply.
                Me.webservicesDomainField = value
            End Set
        End Property

        '''<remarks/>
        Public Property systemDomain() As String
            Get
                ' Returns the stored domain string.
                Return Me.systemDomainField
            End Get
            Set
                ' Filled by the serializer. A missing element leaves it Nothing.
                Me.systemDomainField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SessionResponse

        ''' <summary>
        ''' The only member, so a logout reply is reduced to this status object.
        ''' </summary>
        Private statusField As Status

        '''<remarks/>
        Public Property status() As Status
            Get
                ' Returns the status as deserialized, or Nothing if the reply had none.
                Return Me.statusField
            End Get
            Set
                ' Set by the serializer when reading the logout reply.
                Me.statusField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Check)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseReport)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetail)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemFulfillment)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LandedCost)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaycheckJournal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesOrder)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Solution)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseIssue)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseOrigin)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCasePriority)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseStatus)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBill)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntry)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheet)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Topic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCredit)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class Record

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CostCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CostCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRecordBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsageSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsageSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchAdvanced)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearch)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchAdvanced)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRecord

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CostCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsageSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchRow)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchRow)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BooleanCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DateCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DoubleCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LongCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MultiSelectCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SelectCustomFieldRef)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(StringCustomFieldRef)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class CustomFieldRef

        ''' <summary>
        ''' Written as an internalId attribute on the custom field element, not as a child element.
        ''' The typed custom field classes listed in XmlInclude all inherit it.
        ''' </summary>
        Private internalIdField As String

        ''' <summary>
        ''' Written as a scriptId attribute. Either identifier may be Nothing, in which case that
        ''' attribute is omitted.
        ''' </summary>
        Private scriptIdField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Returns the internal id attribute value, or Nothing if it was absent.
                Return Me.internalIdField
            End Get
            Set
                ' Stored as given. The attribute is written only when this is not Nothing.
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                ' Returns the script id attribute value, or Nothing if it was absent.
                Return Me.scriptIdField
            End Get
            Set
                ' Stored as given. Setting it does not touch internalId; the two are independent.
                Me.scriptIdField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TransactionSearch
        Inherits SearchRecord

        ''' <summary>
        ''' Basic transaction criteria. A TransactionSearch passed to search with this left Nothing
        ''' serializes as an element with no child criteria.
        ''' </summary>
        Private basicField As TransactionSearchBasic

        '''<remarks/>
        Public Property basic() As TransactionSearchBasic
            Get
                ' Returns the criteria object by reference, so criteria can be added to it after
                ' it is attached.
                Return Me.basicField
            End Get
            Set
                ' Stores the criteria reference. The same TransactionSearchBasic can be shared
                ' between a plain TransactionSearch and the criteria of an advanced search.
                Me.basicField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TransactionSearchAdvanced
        Inherits SearchRecord

        ''' <summary>
        ''' Criteria use the plain TransactionSearch type, so an object built for a simple search
        ''' can be nested here unchanged.
        ''' </summary>
        Private criteriaField As TransactionSearch

        ''' <summary>
        ''' Requested result columns, typed as TransactionSearchRow. That is the same class that
        ''' SearchRow's XmlInclude list admits for result rows, so one type describes both what is
        ''' asked for and what comes back.
        ''' </summary>
        Private columnsField As TransactionSearchRow

        '''<remarks/>
        Public Property criteria() As TransactionSearch
            Get
                ' Returns the nested criteria, or Nothing if none were set.
                Return Me.criteriaField
            End Get
            Set
                ' Stores the criteria reference. Nothing omits the criteria element from the
                ' advanced search.
                Me.criteriaField = value
            End Set
        End Property

        '''<remarks/>
        Public Property columns() As TransactionSearchRow
            Get
                ' Returns the column selection object.
                Return Me.columnsField
            End Get
            Set
                ' Stores the column selection. Nothing omits the columns element from the request.
                Me.columnsField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TransactionSearchBasic
        Inherits SearchRecordBasic

        ''' <summary>
        ''' Creation date criterion. Nothing omits the element, so the request carries no
        ''' dateCreated criterion.
        ''' </summary>
        Private dateCreatedField As SearchDateField

        ''' <summary>
        ''' Entity criterion, using a multi-select field type. It is written only when set.
        ''' </summary>
        Private entityField As SearchMultiSelectField

        ''' <summary>
        ''' Status criterion, using an enum multi-select field type, the same type as the type
        ''' criterion below.
        ''' </summary>
        Private statusField As SearchEnumMultiSelectField

        ''' <summary>
        ''' Transaction number criterion, using a string search field type.
        ''' </summary>
        Private tranIdField As SearchStringField

        ''' <summary>
        ''' Transaction type criterion. It shares its field type with status, so the two are built
        ''' the same way.
        ''' </summary>
        Private typeField As SearchEnumMultiSelectField

        '''<remarks/>
        Public Property dateCreated() As SearchDateField
            Get
                ' Returns the date criterion object, or Nothing if not set.
                Return Me.dateCreatedField
            End Get
            Set
                ' Stores the date criterion. Assigning Nothing removes it from the next search
                ' sent.
                Me.dateCreatedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property entity() As SearchMultiSelectField
            Get
                ' Returns the entity criterion, or Nothing.
                Return Me.entityField
            End Get
            Set
                ' Stores the entity criterion reference without copying it.
                Me.entityField = value
            End Set
        End Property

        '''<remarks/>
        Public Property status() As SearchEnumMultiSelectField
            Get
                ' Returns the status criterion, or Nothing.
                Return Me.statusField
            End Get
            Set
                ' Stores the status criterion. Assigning Nothing removes it from the request.
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tranId() As SearchStringField
            Get
                ' Returns the transaction number criterion, or Nothing.
                Return Me.tranIdField
            End Get
            Set
                ' Stores the transaction number criterion as given.
                Me.tranIdField = value
            End Set
        End Property

        '''<remarks/>
        Public Property type() As SearchEnumMultiSelectField
            Get
                ' Returns the transaction type criterion, or Nothing.
                Return Me.typeField
            End Get
            Set
                ' Stores the type criterion. A criteria object shared with status is written
                ' twice, once under each element name.
                Me.typeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TransactionSearchRow
        Inherits SearchRow

        ''' <summary>
        ''' Columns of the transaction record itself.
        ''' </summary>
        Private basicField As TransactionSearchRowBasic

        ''' <summary>
        ''' Columns of the joined sales order. It uses the same TransactionSearchRowBasic class as
        ''' basic, so the same column names appear under the salesOrderJoin element.
        ''' </summary>
        Private salesOrderJoinField As TransactionSearchRowBasic

        '''<remarks/>
        Public Property basic() As TransactionSearchRowBasic
            Get
                ' Returns the transaction's own columns, or Nothing when a result row carries no
                ' basic element.
                Return Me.basicField
            End Get
            Set
                ' Stores the basic column set, either as a column request or as filled by the
                ' serializer from a result row.
                Me.basicField = value
            End Set
        End Property

        '''<remarks/>
        Public Property salesOrderJoin() As TransactionSearchRowBasic
            Get
                ' Returns the joined sales order columns, or Nothing when the row has no join
                ' element.
                Return Me.salesOrderJoinField
            End Get
            Set
                ' Stores the join column set. Nothing omits the salesOrderJoin element.
                Me.salesOrderJoinField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TransactionSearchRowBasic
        Inherits SearchRowBasic

        ''' <summary>
        ''' Amount column values. The property carries XmlElement with no wrapper, so each repeated
        ''' amount element in a row becomes one array entry, in document order.
        ''' </summary>
        Private amountField() As SearchColumnDoubleField

        ''' <summary>
        ''' Creation date column values, one entry per dateCreated element in the row.
        ''' </summary>
        Private dateCreatedField() As SearchColumnDateField

        ''' <summary>
        ''' Entity column values. Each entry holds a record reference rather than a name string.
        ''' </summary>
        Private entityField() As SearchColumnSelectField

        ''' <summary>
        ''' Internal id column. Because it uses the select field type, the id arrives inside a
        ''' RecordRef rather than as a plain string.
        ''' </summary>
        Private internalIdField() As SearchColumnSelectField

        ''' <summary>
        ''' Item column values as record references, one per item element in the row.
        ''' </summary>
        Private itemField() As SearchColumnSelectField

        ''' <summary>
        ''' Sales order column values as record references. This is a column on the row itself,
        ''' separate from the salesOrderJoin column set on TransactionSearchRow.
        ''' </summary>
        Private salesOrderField() As SearchColumnSelectField

        ''' <summary>
        ''' Whole shipping address column as strings, alongside the separate address-part columns
        ''' below.
        ''' </summary>
        Private shipAddressField() As SearchColumnStringField

        ''' <summary>
        ''' First shipping address line column.
        ''' </summary>
        Private shipAddress1Field() As SearchColumnStringField

        ''' <summary>
        ''' Second shipping address line column.
        ''' </summary>
        Private shipAddress2Field() As SearchColumnStringField

        ''' <summary>
        ''' Third shipping address line column.
        ''' </summary>
        Private shipAddress3Field() As SearchColumnStringField

        ''' <summary>
        ''' Shipping addressee column.
        ''' </summary>
        Private shipAddresseeField() As SearchColumnStringField

        ''' <summary>
        ''' Shipping attention line column.
        ''' </summary>
        Private shipAttentionField() As SearchColumnStringField

        ''' <summary>
        ''' Shipping city column.
        ''' </summary>
        Private shipCityField() As SearchColumnStringField

        ''' <summary>
        ''' Shipping state column. Its values are kept as strings exactly as returned.
        ''' </summary>
        Private shipStateField() As SearchColumnStringField

        ''' <summary>
        ''' Shipping postal code column. Keeping it a string preserves leading zeros, so 02134 stays
        ''' 02134.
        ''' </summary>
        Private shipZipField() As SearchColumnStringField

        ''' <summary>
        ''' Status column. The enum select type holds its value as a String, so it is compared as
        ''' text.
        ''' </summary>
        Private statusField() As SearchColumnEnumSelectField

        ''' <summary>
        ''' Total column as doubles. Binary floating point means summing values such as 0.1 and 0.2
        ''' gives 0.30000000000000004, not exactly 0.3.
        ''' </summary>
        Private totalField() As SearchColumnDoubleField

        ''' <summary>
        ''' Transaction number column as strings.
        ''' </summary>
        Private tranIdField() As SearchColumnStringField

        ''' <summary>
        ''' Transaction type column, held as a string in the same enum select type as status.
        ''' </summary>
        Private typeField() As SearchColumnEnumSelectField

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("amount")>  _
        Public Property amount() As SearchColumnDoubleField()
            Get
                ' Returns the array built during deserialization. It is Nothing when the row had
                ' no amount element, so amount(0) on such a row throws NullReferenceException.
                Return Me.amountField
            End Get
            Set
                ' Any array may be stored. A zero-length array and Nothing both produce no amount
                ' elements when serialized.
                Me.amountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("dateCreated")>  _
        Public Property dateCreated() As SearchColumnDateField()
            Get
                ' Returns the creation date entries. With two dateCreated elements in the row,
                ' Length is 2.
                Return Me.dateCreatedField
            End Get
            Set
                ' Stores the array reference. Later changes to its elements are seen through this
                ' property.
                Me.dateCreatedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("entity")>  _
        Public Property entity() As SearchColumnSelectField()
            Get
                ' Returns the entity entries, or Nothing if the row had none.
                Return Me.entityField
            End Get
            Set
                ' A one-element array emits exactly one entity element. Each further entry emits
                ' another sibling element.
                Me.entityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                ' Returns the internal id entries. The id itself is inside each entry's RecordRef.
                Return Me.internalIdField
            End Get
            Set
                ' Stores the array reference as given.
                Me.internalIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                ' Returns the item entries, or Nothing if the row had none.
                Return Me.itemField
            End Get
            Set
                ' Stores the array. Its entries serialize as repeated item elements.
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("salesOrder")>  _
        Public Property salesOrder() As SearchColumnSelectField()
            Get
                ' Returns the sales order reference entries, or Nothing.
                Return Me.salesOrderField
            End Get
            Set
                ' Stores the array reference as given.
                Me.salesOrderField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress")>  _
        Public Property shipAddress() As SearchColumnStringField()
            Get
                ' Returns the full shipping address entries, or Nothing.
                Return Me.shipAddressField
            End Get
            Set
                ' Stores the array. Each entry becomes one shipAddress element.
                Me.shipAddressField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress1")>  _
        Public Property shipAddress1() As SearchColumnStringField()
            Get
                ' Returns the first address line entries, or Nothing.
                Return Me.shipAddress1Field
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipAddress1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress2")>  _
        Public Property shipAddress2() As SearchColumnStringField()
            Get
                ' Returns the second address line entries, or Nothing.
                Return Me.shipAddress2Field
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipAddress2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddress3")>  _
        Public Property shipAddress3() As SearchColumnStringField()
            Get
                ' Returns the third address line entries, or Nothing.
                Return Me.shipAddress3Field
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipAddress3Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAddressee")>  _
        Public Property shipAddressee() As SearchColumnStringField()
            Get
                ' Returns the addressee entries, or Nothing.
                Return Me.shipAddresseeField
            End Get
            Set
                ' Stores the array. Each entry becomes one shipAddressee element.
                Me.shipAddresseeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipAttention")>  _
        Public Property shipAttention() As SearchColumnStringField()
            Get
                ' Returns the attention line entries, or Nothing.
                Return Me.shipAttentionField
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipAttentionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipCity")>  _
        Public Property shipCity() As SearchColumnStringField()
            Get
                ' Returns the city entries, or Nothing.
                Return Me.shipCityField
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipCityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipState")>  _
        Public Property shipState() As SearchColumnStringField()
            Get
                ' Returns the state entries, or Nothing.
                Return Me.shipStateField
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipStateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("shipZip")>  _
        Public Property shipZip() As SearchColumnStringField()
            Get
                ' Returns the postal code entries, or Nothing.
                Return Me.shipZipField
            End Get
            Set
                ' Stores the array reference as given.
                Me.shipZipField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("status")>  _
        Public Property status() As SearchColumnEnumSelectField()
            Get
                ' Returns the status entries. Each entry's value is a String, not a VB enum.
                Return Me.statusField
            End Get
            Set
                ' Stores the array. Its entries serialize as repeated status elements.
                Me.statusField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("total")>  _
        Public Property total() As SearchColumnDoubleField()
            Get
                ' Returns the total entries, or Nothing when the row had no total element.
                Return Me.totalField
            End Get
            Set
                ' Stores the array reference as given.
                Me.totalField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("tranId")>  _
        Public Property tranId() As SearchColumnStringField()
            Get
                ' Returns the transaction number entries, or Nothing.
                Return Me.tranIdField
            End Get
            Set
                ' Stores the array. The explicit XmlElement name keeps the wire name tranId even
                ' if the property is renamed.
                Me.tranIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("type")>  _
        Public Property type() As SearchColumnEnumSelectField()
            Get
                ' Returns the type entries, or Nothing.
                Return Me.typeField
            End Get
            Set
                ' Stores the array reference as given.
                Me.typeField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnBooleanField

        ''' <summary>
        ''' Column value. It is written only when searchValueSpecified is True, because a Boolean
        ''' cannot be Nothing.
        ''' </summary>
        Private searchValueField As Boolean

        ''' <summary>
        ''' Paired flag that the serializer sets True when it reads a searchValue element. A False
        ''' flag on a result means the element was absent, not that the value is False.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As Boolean
            Get
                ' Returns the value. Read it together with searchValueSpecified, since False is
                ' also the default.
                Return Me.searchValueField
            End Get
            Set
                ' Setting the value does not set its Specified flag. Both are needed for it to be
                ' written.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' Returns whether searchValue was present in, or will be written to, XML.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Setting False suppresses the searchValue element without clearing the value.
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given. Nothing omits the customLabel element.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnDateField

        ''' <summary>
        ''' Date column value, written as an xsd:dateTime string. A Utc-kind Date gets a Z suffix, a
        ''' Local-kind Date gets the machine's offset, and an Unspecified-kind Date gets neither.
        ''' </summary>
        Private searchValueField As Date

        ''' <summary>
        ''' Paired flag. Without it, an absent element would be indistinguishable from Date's
        ''' default value.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As Date
            Get
                ' Returns the parsed date. Check searchValueSpecified first, because an absent
                ' element leaves Date's default here.
                Return Me.searchValueField
            End Get
            Set
                ' Stores the Date with its Kind unchanged. The Kind decides which offset text is
                ' written when serializing.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' Returns whether the date was present or will be sent.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Must be True for an outgoing date to be written at all.
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnDoubleField

        ''' <summary>
        ''' Numeric column value as a binary Double. Writing it uses the serializer's invariant
        ''' format, so 2.5 is sent as 2.5 regardless of the machine's culture.
        ''' </summary>
        Private searchValueField As Double

        ''' <summary>
        ''' Paired flag. A 0 value with this flag False means the element was absent, not that the
        ''' amount is zero.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As Double
            Get
                ' Returns the Double. Combine with searchValueSpecified to tell a real zero from a
                ' missing value.
                Return Me.searchValueField
            End Get
            Set
                ' Stores the value. Reading text with a comma decimal separator would fail in the
                ' serializer, since XML numbers use a period.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' Returns whether a numeric value was present or will be written.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Set True to send the value, including an intended 0.
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnEnumSelectField

        ''' <summary>
        ''' Enum value kept as a String, so no Specified flag is needed. Nothing omits the element
        ''' and distinguishes missing from present.
        ''' </summary>
        Private searchValueField As String

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As String
            Get
                ' Returns the enum text. Comparisons against it are plain string comparisons and
                ' depend on case.
                Return Me.searchValueField
            End Get
            Set
                ' Any string is accepted. No check ties it to a fixed set of values.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnLongField

        ''' <summary>
        ''' Integer column value as a 64-bit Long, so it holds values beyond Integer's range, such
        ''' as 3000000000.
        ''' </summary>
        Private searchValueField As Long

        ''' <summary>
        ''' Paired flag that marks whether the Long was present or should be sent.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As Long
            Get
                ' Returns the Long. It is 0 when the element was absent, so check the Specified
                ' flag.
                Return Me.searchValueField
            End Get
            Set
                ' Stores the value. Its Specified flag must also be set for it to be written.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' Returns whether the value was present or will be sent.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Setting False suppresses the element without resetting the value.
                Me.searchValueFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnSelectField

        ''' <summary>
        ''' Select value carried as a RecordRef reference type, so Nothing alone marks it absent and
        ''' no Specified flag is needed.
        ''' </summary>
        Private searchValueField As RecordRef

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As RecordRef
            Get
                ' Returns the RecordRef as deserialized, or Nothing if absent.
                Return Me.searchValueField
            End Get
            Set
                ' Stores the reference without copying it.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnStringField

        ''' <summary>
        ''' Text value. Nothing means absent, and an empty string means an empty element was
        ''' present.
        ''' </summary>
        Private searchValueField As String

        ''' <summary>
        ''' Optional label string, omitted when Nothing.
        ''' </summary>
        Private customLabelField As String

        '''<remarks/>
        Public Property searchValue() As String
            Get
                ' Returns the text exactly as deserialized, with XML escapes already decoded.
                Return Me.searchValueField
            End Get
            Set
                ' Stored as given. Characters such as ampersands are escaped when the value is
                ' written.
                Me.searchValueField = value
            End Set
        End Property

        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' Returns the label, or Nothing.
                Return Me.customLabelField
            End Get
            Set
                ' Stored as given.
                Me.customLabelField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrder
        Inherits Record

        ''' <summary>
        ''' Item lines of the order. SalesOrder derives from Record, which is what lets it be passed
        ''' to add.
        ''' </summary>
        Private itemListField As SalesOrderItemList

        '''<remarks/>
        Public Property itemList() As SalesOrderItemList
            Get
                ' Returns the list holder, or Nothing if the order has no itemList element.
                Return Me.itemListField
            End Get
            Set
                ' Stores the holder. Nothing omits the itemList element from the record sent to
                ' add.
                Me.itemListField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrderItemList

        ''' <summary>
        ''' Order lines. With XmlElement and no wrapper, each item element inside itemList becomes
        ''' one array entry.
        ''' </summary>
        Private itemField() As SalesOrderItem

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SalesOrderItem()
            Get
                ' Returns the line array. An itemList containing three item elements yields Length
                ' 3.
                Return Me.itemField
            End Get
            Set
                ' Stores the array reference. Lines appear on the wire in array order.
                Me.itemField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class SalesOrderItem

        ''' <summary>
        ''' Reference to the item on this line, omitted when Nothing.
        ''' </summary>
        Private itemField As RecordRef

        ''' <summary>
        ''' Line quantity. It is written only when quantitySpecified is True.
        ''' </summary>
        Private quantityField As Double

        ''' <summary>
        ''' Paired flag for quantity. It stays False unless the caller sets it, so a line built
        ''' without it sends no quantity element.
        ''' </summary>
        Private quantityFieldSpecified As Boolean

        ''' <summary>
        ''' Line amount. It is written only when amountSpecified is True.
        ''' </summary>
        Private amountField As Double

        ''' <summary>
        ''' Paired flag for amount, separate from the quantity flag, so either value can be sent
        ''' alone.
        ''' </summary>
        Private amountFieldSpecified As Boolean

        '''<remarks/>
        Public Property item() As RecordRef
            Get
                ' Returns the item reference, or Nothing.
                Return Me.itemField
            End Get
            Set
                ' Stores the reference without copying it. Several lines may share one RecordRef.
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantity() As Double
            Get
                ' Returns the quantity even when it will not be sent.
                Return Me.quantityField
            End Get
            Set
                ' Setting 3 alone sends nothing. With quantitySpecified also True, the line
                ' carries <quantity>3</quantity>.
                Me.quantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                ' Returns whether quantity is written or was present.
                Return Me.quantityFieldSpecified
            End Get
            Set
                ' Setting False withdraws quantity from the next send without resetting it.
                Me.quantityFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property amount() As Double
            Get
                ' Returns the amount. A binary Double means 19.99 is held only approximately.
                Return Me.amountField
            End Get
            Set
                ' Stores the amount. It is sent only when amountSpecified is True.
                Me.amountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                ' Returns whether amount is written or was present.
                Return Me.amountFieldSpecified
            End Get
            Set
                ' Set True to include amount, even when it is 0.
                Me.amountFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemFulfillment
        Inherits Record

        ''' <summary>
        ''' Reference to the source record of this fulfillment, omitted when Nothing.
        ''' </summary>
        Private createdFromField As RecordRef

        ''' <summary>
        ''' Package details, nested as a packageList element holding repeated package elements.
        ''' </summary>
        Private packageListField As ItemFulfillmentPackageList

        ''' <summary>
        ''' Fulfilled lines, nested as an itemList element holding repeated item elements.
        ''' </summary>
        Private itemListField As ItemFulfillmentItemList

        '''<remarks/>
        Public Property createdFrom() As RecordRef
            Get
                ' Returns the source reference, or Nothing.
                Return Me.createdFromField
            End Get
            Set
                ' Stores the reference as given.
                Me.createdFromField = value
            End Set
        End Property

        '''<remarks/>
        Public Property packageList() As ItemFulfillmentPackageList
            Get
                ' Returns the package list holder, or Nothing.
                Return Me.packageListField
            End Get
            Set
                ' Stores the holder. Nothing omits packageList entirely.
                Me.packageListField = value
            End Set
        End Property

        '''<remarks/>
        Public Property itemList() As ItemFulfillmentItemList
            Get
                ' Returns the line list holder, or Nothing.
                Return Me.itemListField
            End Get
            Set
                ' Stores the holder. Nothing omits itemList entirely.
                Me.itemListField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemFulfillmentItemList

        ''' <summary>
        ''' Fulfillment lines, one entry per repeated item element.
        ''' </summary>
        Private itemField() As ItemFulfillmentItem

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As ItemFulfillmentItem()
            Get
                ' Returns the lines, or Nothing when the list element had no items.
                Return Me.itemField
            End Get
            Set
                ' Stores the array. Its entries serialize in array order.
                Me.itemField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemFulfillmentItem

        ''' <summary>
        ''' Location reference for the line, omitted when Nothing.
        ''' </summary>
        Private locationField As RecordRef

        ''' <summary>
        ''' Quantity being fulfilled. It is written only with quantitySpecified True.
        ''' </summary>
        Private quantityField As Double

        ''' <summary>
        ''' Paired flag for quantity.
        ''' </summary>
        Private quantityFieldSpecified As Boolean

        ''' <summary>
        ''' Item reference for the line, omitted when Nothing.
        ''' </summary>
        Private itemField As RecordRef

        ''' <summary>
        ''' Line number of the order line, as a Long. It is written only with orderLineSpecified
        ''' True.
        ''' </summary>
        Private orderLineField As Long

        ''' <summary>
        ''' Paired flag for orderLine. A 0 with this flag False means no line number was given.
        ''' </summary>
        Private orderLineFieldSpecified As Boolean

        ''' <summary>
        ''' Remaining quantity as a Double. It is written only with its Specified flag True.
        ''' </summary>
        Private quantityRemainingField As Double

        ''' <summary>
        ''' Paired flag for quantityRemaining, set by the serializer when the element is read.
        ''' </summary>
        Private quantityRemainingFieldSpecified As Boolean

        '''<remarks/>
        Public Property location() As RecordRef
            Get
                ' Returns the location reference, or Nothing.
                Return Me.locationField
            End Get
            Set
                ' Stores the reference without copying it.
                Me.locationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantity() As Double
            Get
                ' Returns the quantity even when it is unsent.
                Return Me.quantityField
            End Get
            Set
                ' Stores the quantity. Setting it to 2 is sent only if quantitySpecified is also
                ' True.
                Me.quantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                ' Returns whether quantity is written or was present.
                Return Me.quantityFieldSpecified
            End Get
            Set
                ' Controls whether quantity reaches the wire.
                Me.quantityFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property item() As RecordRef
            Get
                ' Returns the item reference, or Nothing.
                Return Me.itemField
            End Get
            Set
                ' Stores the reference as given.
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderLine() As Long
            Get
                ' Returns the order line number. It is 0 when the element was absent.
                Return Me.orderLineField
            End Get
            Set
                ' Stores the line number. Values beyond Integer's range fit, because the type is
                ' Long.
                Me.orderLineField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                ' Returns whether orderLine was present or will be sent.
                Return Me.orderLineFieldSpecified
            End Get
            Set
                ' Set True to send orderLine, including a deliberate 0.
                Me.orderLineFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantityRemaining() As Double
            Get
                ' Returns the remaining quantity. Check its Specified flag before trusting a 0.
                Return Me.quantityRemainingField
            End Get
            Set
                ' Stores the value. It is not sent unless quantityRemainingSpecified is True.
                Me.quantityRemainingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityRemainingSpecified() As Boolean
            Get
                ' Returns whether quantityRemaining was present or will be sent.
                Return Me.quantityRemainingFieldSpecified
            End Get
            Set
                ' Controls whether quantityRemaining is written.
                Me.quantityRemainingFieldSpecified = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemFulfillmentPackageList

        ''' <summary>
        ''' Packages, one entry per repeated package element inside packageList.
        ''' </summary>
        Private packageField() As ItemFulfillmentPackage

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("package")>  _
        Public Property package() As ItemFulfillmentPackage()
            Get
                ' Returns the packages, or Nothing when none were present.
                Return Me.packageField
            End Get
            Set
                ' Stores the array. Its entries serialize in array order.
                Me.packageField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemFulfillmentPackage

        ''' <summary>
        ''' Package weight as a Double. It is written only with packageWeightSpecified True.
        ''' </summary>
        Private packageWeightField As Double

        ''' <summary>
        ''' Paired flag for packageWeight. It stays False unless set, so a weight of 1.5 is not sent
        ''' until it is True.
        ''' </summary>
        Private packageWeightFieldSpecified As Boolean

        ''' <summary>
        ''' Tracking number kept as a string, so leading zeros and letters are preserved. Nothing
        ''' omits the element.
        ''' </summary>
        Private packageTrackingNumberField As String

        '''<remarks/>
        Public Property packageWeight() As Double
            Get
                ' Returns the weight even when it is unsent.
                Return Me.packageWeightField
            End Get
            Set
                ' Stores the weight. Its Specified flag decides whether it is sent.
                Me.packageWeightField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property packageWeightSpecified() As Boolean
            Get
                ' Returns whether packageWeight was present or will be sent.
                Return Me.packageWeightFieldSpecified
            End Get
            Set
                ' Set True to include the weight, even when it is 0.
                Me.packageWeightFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property packageTrackingNumber() As String
            Get
                ' Returns the tracking number, or Nothing.
                Return Me.packageTrackingNumberField
            End Get
            Set
                ' Stored as given. An empty string sends an empty element.
                Me.packageTrackingNumberField = value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingBookDetailList

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class Address

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AddressSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AddressSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncAddListResult
        Inherits AsyncResult

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpdateListResult
        Inherits AsyncResult

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncUpsertListResult
        Inherits AsyncResult

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BillingAccountSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class BillingAccountSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BillingAccountSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BillingScheduleSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BillingScheduleSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BinSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BudgetSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BudgetSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CampaignSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CampaignSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ChargeSearch
        Inherits SearchRecord

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ChargeSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ChargeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class CheckLandedCostList

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CostCategorySearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CostCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CurrencyRateSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CurrencyRateSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerMessageSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerMessageSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerSearch
        Inherits SearchRecord

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerStatusSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerStatusSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class Duration

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EmployeeSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EmployeeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EntityGroupSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class EntityGroupSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EntityGroupSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EntitySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class EntitySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ExpenseCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ExpenseReportExpense

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class FairValuePriceSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class FileSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class FileSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class FolderSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GlobalAccountMappingSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GlobalAccountMappingSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GroupMemberSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryDetailSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryDetailSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberBinSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberBinSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class IssueSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class IssueSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ItemAccountMappingSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemAccountMappingSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemBinNumberSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemBinNumberSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemDemandPlanSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemDemandPlanSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemRevisionSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemRevisionSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class JobSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class JobSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class JobSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class JobStatusSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class JobStatusSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class JobTypeSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class JobTypeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class LandedCostDataList

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingRoutingSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class MessageSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class MessageSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NexusSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NexusSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class NoteSearch
        Inherits SearchRecord

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NoteSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class NoteSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NoteSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NoteTypeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OpportunitySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OpportunitySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OriginatingLeadSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OriginatingLeadSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OtherNameCategorySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class OtherNameCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PartnerCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PartnerSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class Partners

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PaymentMethodSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PriceLevelSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PricingSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PricingSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskAssignmentSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskAssignmentSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecScheduleSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecTemplateSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecTemplateSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SalesRoleSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SolutionSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SolutionSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SupportCaseSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SupportCaseSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TaskSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TaskSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TermSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeBillSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TopicSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class UnitsTypeSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class UsageSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class VendorCategorySearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCreditApplyList

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCreditItem

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class VendorSearch
        Inherits SearchRecord

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class VendorSearchBasic
        Inherits SearchRecordBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class VendorSearchRow
        Inherits SearchRow

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class VendorSearchRowBasic
        Inherits SearchRowBasic

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearchRowBasic
        Inherits SearchRowBasic

    End Class
End Namespace
