Namespace wsupsReg
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RegisterMgrAcctBinding", [Namespace]:="http://www.ups.com/WSDL/XOLTWS/Registration/v1.0")>  _
    Partial Public Class RegisterMgrAcctService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backs UPSSecurityValue; the SOAP client never reads this field directly, only through
        ''' the property whose name is given as a string in the SoapHeader attribute on
        ''' ProcessRegister.
        ''' </summary>
        Private uPSSecurityValueField As UPSSecurity
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint is read from application settings once, at construction. Changing the
            ' setting later does not move an existing instance, but assigning Url before calling
            ' ProcessRegister does, because Invoke posts to whatever Url holds at call time.
            Me.Url = Global.priteNex.My.MySettings.Default.priteNex_wsupsReg_RegisterMgrAcctService
        End Sub
        
        ''' <summary>
        ''' The SoapHeader attribute on ProcessRegister names this property as a string, so renaming
        ''' the property without changing that string breaks the header binding. When the value is
        ''' Nothing, the request goes out without the security header.
        ''' </summary>
        Public Property UPSSecurityValue() As UPSSecurity
            Get
                Return Me.uPSSecurityValueField
            End Get
            Set
                ' The object set here is sent with every later ProcessRegister call on this
                ' instance until it is replaced. The field keeps the caller's reference, so
                ' changing its tokens afterwards changes what the next call sends.
                Me.uPSSecurityValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapHeaderAttribute("UPSSecurityValue"),  _
         System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://onlinetools.ups.com/webservices/RegistrationBinding/v1.0", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function ProcessRegister(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0")> ByVal RegisterRequest As RegisterRequest) As <System.Xml.Serialization.XmlElementAttribute("RegisterResponse", [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0")> RegisterResponse
            ' Invoke uses this name to find the method's SOAP attributes, so it must equal the
            ' method name. Because the style is Bare, RegisterRequest itself is the body element
            ' with no wrapper. Invoke posts the body with the action given above and returns the
            ' deserialized outputs in order. A SOAP fault in the reply is raised here as a
            ' SoapException, so the cast below runs only on a normal reply.
            Dim results() As Object = Me.Invoke("ProcessRegister", New Object() {RegisterRequest})
            ' With one return value, the output array has a single element: the RegisterResponse
            ' read from the reply body. Members whose elements were absent from the reply stay
            ' Nothing.
            Return CType(results(0),RegisterResponse)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/UPSS/v1.0"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/UPSS/v1.0", IsNullable:=false)>  _
    Partial Public Class UPSSecurity
        Inherits System.Web.Services.Protocols.SoapHeader
        
        ''' <summary>
        ''' Both tokens are written as child elements of the UPSSecurity header, in the header's own
        ''' namespace rather than the request's. A token left Nothing is omitted from the header
        ''' instead of being sent as an empty element.
        ''' </summary>
        Private usernameTokenField As UPSSecurityUsernameToken
        
        Private serviceAccessTokenField As UPSSecurityServiceAccessToken
        
        '''<remarks/>
        Public Property UsernameToken() As UPSSecurityUsernameToken
            Get
                Return Me.usernameTokenField
            End Get
            Set
                Me.usernameTokenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceAccessToken() As UPSSecurityServiceAccessToken
            Get
                Return Me.serviceAccessTokenField
            End Get
            Set
                Me.serviceAccessTokenField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/UPSS/v1.0")>  _
    Partial Public Class UPSSecurityUsernameToken
        
        ''' <summary>
        ''' Username and Password are written as plain element text inside UsernameToken, exactly as
        ''' set. This class neither trims nor checks them.
        ''' </summary>
        Private usernameField As String
        
        Private passwordField As String
        
        '''<remarks/>
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/UPSS/v1.0")>  _
    Partial Public Class UPSSecurityServiceAccessToken
        
        ''' <summary>
        ''' The licence number is the only member of ServiceAccessToken. Like the other strings
        ''' here, it is serialized unchanged and left out when Nothing.
        ''' </summary>
        Private accessLicenseNumberField As String
        
        '''<remarks/>
        Public Property AccessLicenseNumber() As String
            Get
                Return Me.accessLicenseNumberField
            End Get
            Set
                Me.accessLicenseNumberField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0", IsNullable:=false)>  _
    Partial Public Class RegisterRequest
        
        ''' <summary>
        ''' XmlSerializer writes these properties as child elements of RegisterRequest in the order
        ''' they are declared, so reordering the properties changes the element order in the body.
        ''' Any member left Nothing is omitted from the request.
        ''' </summary>
        Private usernameField As String
        
        ''' <summary>
        ''' This password travels in the request body and is independent of the header's
        ''' UsernameToken.Password. Nothing in this code copies one into the other.
        ''' </summary>
        Private passwordField As String
        
        Private companyNameField As String
        
        Private customerNameField As String
        
        Private titleField As String
        
        ''' <summary>
        ''' Address and ShipperAccount store the caller's instances rather than copies. Edits made
        ''' to those objects before ProcessRegister is called are what gets serialized.
        ''' </summary>
        Private addressField As AddressType
        
        Private phoneNumberField As String
        
        Private emailAddressField As String
        
        Private notificationCodeField As String
        
        ''' <summary>
        ''' Leaving this Nothing omits the whole ShipperAccount element, including any InvoiceInfo
        ''' inside it.
        ''' </summary>
        Private shipperAccountField As ShipperAccountType
        
        ''' <summary>
        ''' The indicator is a String, not a Boolean. Whatever text it holds is sent, and only
        ''' Nothing leaves the element out.
        ''' </summary>
        Private suggestUsernameIndicatorField As String
        
        Private endUserIPAddressField As String
        
        '''<remarks/>
        Public Property Username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CompanyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerName() As String
            Get
                Return Me.customerNameField
            End Get
            Set
                Me.customerNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Address() As AddressType
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PhoneNumber() As String
            Get
                Return Me.phoneNumberField
            End Get
            Set
                Me.phoneNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EmailAddress() As String
            Get
                Return Me.emailAddressField
            End Get
            Set
                Me.emailAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NotificationCode() As String
            Get
                Return Me.notificationCodeField
            End Get
            Set
                Me.notificationCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipperAccount() As ShipperAccountType
            Get
                Return Me.shipperAccountField
            End Get
            Set
                Me.shipperAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SuggestUsernameIndicator() As String
            Get
                Return Me.suggestUsernameIndicatorField
            End Get
            Set
                Me.suggestUsernameIndicatorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EndUserIPAddress() As String
            Get
                Return Me.endUserIPAddressField
            End Get
            Set
                Me.endUserIPAddressField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0")>  _
    Partial Public Class AddressType
        
        ''' <summary>
        ''' With XmlElement on the array, there is no wrapper element. An array of "12 Main St" and
        ''' "Suite 4" becomes two sibling AddressLine elements in that order, and Nothing or an
        ''' empty array gives none.
        ''' </summary>
        Private addressLineField() As String
        
        Private cityField As String
        
        Private stateProvinceCodeField As String
        
        Private postalCodeField As String
        
        Private countryCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("AddressLine")>  _
        Public Property AddressLine() As String()
            Get
                ' Returns the stored array itself, so changing its entries through this getter
                ' changes what the request will send.
                Return Me.addressLineField
            End Get
            Set
                Me.addressLineField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property StateProvinceCode() As String
            Get
                Return Me.stateProvinceCodeField
            End Get
            Set
                Me.stateProvinceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0")>  _
    Partial Public Class ShipperAccountType
        
        ''' <summary>
        ''' Unlike RegisterRequest, this type is a named schema type with no AnonymousType, so its
        ''' element name comes from the property holding it, here ShipperAccount.
        ''' </summary>
        Private accountNameField As String
        
        Private accountNumberField As String
        
        ''' <summary>
        ''' These are separate from the Address's PostalCode and CountryCode. No code here keeps the
        ''' two pairs in step.
        ''' </summary>
        Private postalCodeField As String
        
        Private countryCodeField As String
        
        ''' <summary>
        ''' InvoiceInfo is nested one level deeper. When it is Nothing, the shipper account is sent
        ''' without invoice details.
        ''' </summary>
        Private invoiceInfoField As InvoiceInfoType
        
        '''<remarks/>
        Public Property AccountName() As String
            Get
                Return Me.accountNameField
            End Get
            Set
                Me.accountNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AccountNumber() As String
            Get
                Return Me.accountNumberField
            End Get
            Set
                Me.accountNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CountryCode() As String
            Get
                Return Me.countryCodeField
            End Get
            Set
                Me.countryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceInfo() As InvoiceInfoType
            Get
                Return Me.invoiceInfoField
            End Get
            Set
                Me.invoiceInfoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0")>  _
    Partial Public Class InvoiceInfoType
        
        ''' <summary>
        ''' All invoice fields are strings, so no number or date formatting happens in this code. An
        ''' amount the caller formats as "125.50" is sent as those six characters, and a date is
        ''' sent in whatever layout the caller wrote.
        ''' </summary>
        Private invoiceNumberField As String
        
        Private invoiceDateField As String
        
        Private currencyCodeField As String
        
        Private invoiceAmountField As String
        
        Private controlIDField As String
        
        '''<remarks/>
        Public Property InvoiceNumber() As String
            Get
                Return Me.invoiceNumberField
            End Get
            Set
                Me.invoiceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceDate() As String
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CurrencyCode() As String
            Get
                Return Me.currencyCodeField
            End Get
            Set
                Me.currencyCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property InvoiceAmount() As String
            Get
                Return Me.invoiceAmountField
            End Get
            Set
                Me.invoiceAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ControlID() As String
            Get
                Return Me.controlIDField
            End Get
            Set
                Me.controlIDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Registration/v1.0", IsNullable:=false)>  _
    Partial Public Class RegisterResponse
        
        ''' <summary>
        ''' The reply's Response element is read from the Common namespace, not the Registration
        ''' one. If the element arrived in another namespace, XmlSerializer would skip it and
        ''' Response would stay Nothing instead of raising an error.
        ''' </summary>
        Private responseField As ResponseType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Common/v1.0")>  _
        Public Property Response() As ResponseType
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Common/v1.0")>  _
    Partial Public Class ResponseType
        
        ''' <summary>
        ''' ResponseStatus carries the service's status as a Code and Description pair that nothing
        ''' here interprets. Callers must check Response and ResponseStatus for Nothing before
        ''' reading Code.
        ''' </summary>
        Private responseStatusField As CodeDescriptionType
        
        '''<remarks/>
        Public Property ResponseStatus() As CodeDescriptionType
            Get
                Return Me.responseStatusField
            End Get
            Set
                Me.responseStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ups.com/XMLSchema/XOLTWS/Common/v1.0")>  _
    Partial Public Class CodeDescriptionType
        
        ''' <summary>
        ''' Code and Description are kept as the raw strings from the reply, with no mapping to
        ''' numbers or enums.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
End Namespace
