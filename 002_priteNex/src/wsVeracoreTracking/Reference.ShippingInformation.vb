' Defines the data shapes exchanged with a shipping-tracking SOAP service through XmlSerializer,
' plus the event-argument types that hand results of asynchronous calls back to callers.
' ShippingInformation is a flat record of package, order, party-address, billing and dimension
' values. ShippingInformationResult groups arrays of those records with ShippingInformationDetails
' entries, and it is the Result type of three of the completed-event classes. Each completed-event
' class is built from the raw results array of one call. Its typed Result first rethrows any error
' or cancellation and then casts the first array slot. Every property is a plain field-backed
' getter and setter with no validation, so the XML shape depends only on property names, types and
' serialization attributes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeracoreTracking
    
    ''' <summary>
    ''' XmlTypeAttribute puts this class's XML type in the service's namespace; changing that
    ''' namespace stops the serializer from matching the elements the service sends.
    ''' SerializableAttribute also allows runtime binary serialization of the private fields.
    ''' DebuggerStepThrough makes the debugger step over the accessors. DesignerCategory("code")
    ''' keeps Visual Studio from opening the class in a designer view. Because the class inherits
    ''' PMObject, XmlSerializer treats public members inherited from that base as part of the same
    ''' XML type and writes them before the ones declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Public Class ShippingInformation
        Inherits PMObject
        
        ''' <summary>
        ''' Each backing field holds exactly what its setter was given: nothing is trimmed, parsed
        ''' or defaulted. A field therefore stays Nothing until a setter runs or the deserializer
        ''' fills it from an element.
        ''' </summary>
        Private packageIDField As String
        
        Private orderIDField As String
        
        Private purchaseOrderNumberField As String
        
        Private jobNumberField As String
        
        Private carrierCodeField As String
        
        Private packageTypeField As String
        
        ''' <summary>
        ''' Nullable value fields like this one separate "not supplied" (Nothing) from a real zero.
        ''' For example, a CombinedWeight of 0 is written as an element with value 0, while Nothing
        ''' is written as an element marked nil.
        ''' </summary>
        Private combinedWeightField As System.Nullable(Of Double)
        
        Private customerNumberField As System.Nullable(Of Integer)
        
        Private orderedByOptionField As String
        
        Private orderedByTypeField As String
        
        Private orderedByCompanyNameField As String
        
        Private orderedByContactField As String
        
        Private orderedByPhoneField As String
        
        Private orderedByEmailField As String
        
        Private commercialFlagField As String
        
        Private shipToNameField As String
        
        Private shipToContactField As String
        
        Private shipToAddress1Field As String
        
        Private shipToAddress2Field As String
        
        Private shipToAddress3Field As String
        
        Private shipToCountryField As String
        
        Private shipToZipField As String
        
        Private shipToCityField As String
        
        Private shipToStateField As String
        
        Private shipToPhoneField As String
        
        Private shipToFaxField As String
        
        Private returnNameField As String
        
        Private returnContactField As String
        
        Private returnAddress1Field As String
        
        Private returnAddress2Field As String
        
        Private returnAddress3Field As String
        
        Private returnCountryField As String
        
        Private returnZipField As String
        
        Private returnCityField As String
        
        Private returnStateField As String
        
        Private returnPhoneField As String
        
        Private returnFaxField As String
        
        Private statusField As String
        
        ''' <summary>
        ''' CODAmount is kept as text rather than a number, so any parsing or arithmetic on it
        ''' happens in calling code, which must cope with Nothing or non-numeric text.
        ''' </summary>
        Private cODAmountField As String
        
        Private insuranceValueField As System.Nullable(Of Decimal)
        
        Private thirdPartyAccountField As String
        
        Private carrierField As String
        
        Private serviceField As String
        
        Private fromSystemField As String
        
        Private thirdPartyNameField As String
        
        Private thirdPartyContactField As String
        
        Private thirdPartyAddress1Field As String
        
        Private thirdPartyAddress2Field As String
        
        Private thirdPartyAddress3Field As String
        
        Private thirdPartyCountryField As String
        
        Private thirdPartyZipField As String
        
        Private thirdPartyCityField As String
        
        Private thirdPartyStateField As String
        
        Private thirdPartyPhoneField As String
        
        Private thirdPartyFaxField As String
        
        Private needByField As String
        
        Private customerProjectIDField As String
        
        Private customerProjectDescriptionField As String
        
        Private referenceNumberField As String
        
        ''' <summary>
        ''' Date fields are Nullable(Of Date) and travel as xs:dateTime text, whereas NeedBy below
        ''' is kept as a String and is never parsed here.
        ''' </summary>
        Private receiptDateField As System.Nullable(Of Date)
        
        Private customsValueField As System.Nullable(Of Decimal)
        
        Private jobDescriptionField As String
        
        Private shippingCommentField As String
        
        Private customsDollarsField As System.Nullable(Of Long)
        
        Private sN1EMAIL2Field As String
        
        Private shipToTitleField As String
        
        Private billingOptionField As String
        
        Private packDateField As System.Nullable(Of Date)
        
        Private signatureRequiredField As String
        
        ''' <summary>
        ''' Commercial is a nullable Byte stored next to the text CommercialFlag field; the two are
        ''' independent, and nothing in this class keeps them in step.
        ''' </summary>
        Private commercialField As System.Nullable(Of Byte)
        
        Private clientFreightField As System.Nullable(Of Integer)
        
        Private billTypeField As System.Nullable(Of Integer)
        
        Private deliveryConfirmationField As System.Nullable(Of Integer)
        
        Private sigReqField As System.Nullable(Of Integer)
        
        Private adultSignitureField As System.Nullable(Of Integer)
        
        Private orderCommentField As String
        
        Private orderedByNameField As String
        
        Private orderedByAddress1Field As String
        
        Private orderedByAddress2Field As String
        
        Private orderedByAddress3Field As String
        
        Private orderedByCountryField As String
        
        Private orderedByZipField As String
        
        Private orderedByCityField As String
        
        Private orderedByStateField As String
        
        Private orderedByFaxField As String
        
        Private pPUBatchSeqIDField As System.Nullable(Of Integer)
        
        Private shipToEmailField As String
        
        Private packageHeightField As System.Nullable(Of Single)
        
        Private packageWidthField As System.Nullable(Of Single)
        
        Private packageDepthField As System.Nullable(Of Single)
        
        ''' <summary>
        ''' CombinedWeightOunces is stored separately from CombinedWeight. Neither is computed from
        ''' the other here, so setting one leaves the other unchanged.
        ''' </summary>
        Private combinedWeightOuncesField As System.Nullable(Of Double)
        
        Private bOLReferenceField As String
        
        ''' <summary>
        ''' Property names double as XML element names because no ElementName is given, so renaming
        ''' a property changes the element it reads and writes. For a String property without
        ''' IsNullable, Nothing makes XmlSerializer leave the element out, and an absent element on
        ''' input leaves the property Nothing. Elements are written in declaration order, after any
        ''' inherited ones, so moving properties changes the element order in the message.
        ''' </summary>
        Public Property PackageID() As String
            Get
                Return Me.packageIDField
            End Get
            Set
                Me.packageIDField = value
            End Set
        End Property
        
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        Public Property PurchaseOrderNumber() As String
            Get
                Return Me.purchaseOrderNumberField
            End Get
            Set
                Me.purchaseOrderNumberField = value
            End Set
        End Property
        
        Public Property JobNumber() As String
            Get
                Return Me.jobNumberField
            End Get
            Set
                Me.jobNumberField = value
            End Set
        End Property
        
        Public Property CarrierCode() As String
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        Public Property PackageType() As String
            Get
                Return Me.packageTypeField
            End Get
            Set
                Me.packageTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write Nothing as an empty element carrying
        ''' xsi:nil="true" instead of omitting it, and read such a nil element back as Nothing. An
        ''' element holding 12.5 yields a Double of 12.5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CombinedWeight() As System.Nullable(Of Double)
            Get
                Return Me.combinedWeightField
            End Get
            Set
                Me.combinedWeightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is written as a nil element, as with CombinedWeight. Non-integer text in the
        ''' incoming element makes deserialization throw rather than leaving this property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerNumber() As System.Nullable(Of Integer)
            Get
                Return Me.customerNumberField
            End Get
            Set
                Me.customerNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The OrderedBy, ShipTo, Return and ThirdParty groups each repeat a similar set of
        ''' address-style text properties. They are separate fields, so copying one party's address
        ''' to another has to be done property by property in calling code.
        ''' </summary>
        Public Property OrderedByOption() As String
            Get
                Return Me.orderedByOptionField
            End Get
            Set
                Me.orderedByOptionField = value
            End Set
        End Property
        
        Public Property OrderedByType() As String
            Get
                Return Me.orderedByTypeField
            End Get
            Set
                Me.orderedByTypeField = value
            End Set
        End Property
        
        Public Property OrderedByCompanyName() As String
            Get
                Return Me.orderedByCompanyNameField
            End Get
            Set
                Me.orderedByCompanyNameField = value
            End Set
        End Property
        
        Public Property OrderedByContact() As String
            Get
                Return Me.orderedByContactField
            End Get
            Set
                Me.orderedByContactField = value
            End Set
        End Property
        
        Public Property OrderedByPhone() As String
            Get
                Return Me.orderedByPhoneField
            End Get
            Set
                Me.orderedByPhoneField = value
            End Set
        End Property
        
        Public Property OrderedByEmail() As String
            Get
                Return Me.orderedByEmailField
            End Get
            Set
                Me.orderedByEmailField = value
            End Set
        End Property
        
        Public Property CommercialFlag() As String
            Get
                Return Me.commercialFlagField
            End Get
            Set
                Me.commercialFlagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShipTo values are independent of the OrderedBy values above; setting one group never
        ''' fills in the other.
        ''' </summary>
        Public Property ShipToName() As String
            Get
                Return Me.shipToNameField
            End Get
            Set
                Me.shipToNameField = value
            End Set
        End Property
        
        Public Property ShipToContact() As String
            Get
                Return Me.shipToContactField
            End Get
            Set
                Me.shipToContactField = value
            End Set
        End Property
        
        Public Property ShipToAddress1() As String
            Get
                Return Me.shipToAddress1Field
            End Get
            Set
                Me.shipToAddress1Field = value
            End Set
        End Property
        
        Public Property ShipToAddress2() As String
            Get
                Return Me.shipToAddress2Field
            End Get
            Set
                Me.shipToAddress2Field = value
            End Set
        End Property
        
        Public Property ShipToAddress3() As String
            Get
                Return Me.shipToAddress3Field
            End Get
            Set
                Me.shipToAddress3Field = value
            End Set
        End Property
        
        Public Property ShipToCountry() As String
            Get
                Return Me.shipToCountryField
            End Get
            Set
                Me.shipToCountryField = value
            End Set
        End Property
        
        Public Property ShipToZip() As String
            Get
                Return Me.shipToZipField
            End Get
            Set
                Me.shipToZipField = value
            End Set
        End Property
        
        Public Property ShipToCity() As String
            Get
                Return Me.shipToCityField
            End Get
            Set
                Me.shipToCityField = value
            End Set
        End Property
        
        Public Property ShipToState() As String
            Get
                Return Me.shipToStateField
            End Get
            Set
                Me.shipToStateField = value
            End Set
        End Property
        
        Public Property ShipToPhone() As String
            Get
                Return Me.shipToPhoneField
            End Get
            Set
                Me.shipToPhoneField = value
            End Set
        End Property
        
        Public Property ShipToFax() As String
            Get
                Return Me.shipToFaxField
            End Get
            Set
                Me.shipToFaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Return group is a third separate address set; a Nothing entry is omitted from the
        ''' XML rather than sent empty.
        ''' </summary>
        Public Property ReturnName() As String
            Get
                Return Me.returnNameField
            End Get
            Set
                Me.returnNameField = value
            End Set
        End Property
        
        Public Property ReturnContact() As String
            Get
                Return Me.returnContactField
            End Get
            Set
                Me.returnContactField = value
            End Set
        End Property
        
        Public Property ReturnAddress1() As String
            Get
                Return Me.returnAddress1Field
            End Get
            Set
                Me.returnAddress1Field = value
            End Set
        End Property
        
        Public Property ReturnAddress2() As String
            Get
                Return Me.returnAddress2Field
            End Get
            Set
                Me.returnAddress2Field = value
            End Set
        End Property
        
        Public Property ReturnAddress3() As String
            Get
                Return Me.returnAddress3Field
            End Get
            Set
                Me.returnAddress3Field = value
            End Set
        End Property
        
        Public Property ReturnCountry() As String
            Get
                Return Me.returnCountryField
            End Get
            Set
                Me.returnCountryField = value
            End Set
        End Property
        
        Public Property ReturnZip() As String
            Get
                Return Me.returnZipField
            End Get
            Set
                Me.returnZipField = value
            End Set
        End Property
        
        Public Property ReturnCity() As String
            Get
                Return Me.returnCityField
            End Get
            Set
                Me.returnCityField = value
            End Set
        End Property
        
        Public Property ReturnState() As String
            Get
                Return Me.returnStateField
            End Get
            Set
                Me.returnStateField = value
            End Set
        End Property
        
        Public Property ReturnPhone() As String
            Get
                Return Me.returnPhoneField
            End Get
            Set
                Me.returnPhoneField = value
            End Set
        End Property
        
        Public Property ReturnFax() As String
            Get
                Return Me.returnFaxField
            End Get
            Set
                Me.returnFaxField = value
            End Set
        End Property
        
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter accepts any string, including Nothing, and stores it unchanged; the
        ''' serializer then omits the element when the value is Nothing.
        ''' </summary>
        Public Property CODAmount() As String
            Get
                Return Me.cODAmountField
            End Get
            Set
                Me.cODAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps the exact decimal digits from the XML text, so a value such as 19.99
        ''' round-trips without the binary rounding a Double could introduce.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InsuranceValue() As System.Nullable(Of Decimal)
            Get
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ThirdPartyAccount and the ThirdParty address properties below are plain text and are not
        ''' checked against each other or against BillingOption.
        ''' </summary>
        Public Property ThirdPartyAccount() As String
            Get
                Return Me.thirdPartyAccountField
            End Get
            Set
                Me.thirdPartyAccountField = value
            End Set
        End Property
        
        Public Property Carrier() As String
            Get
                Return Me.carrierField
            End Get
            Set
                Me.carrierField = value
            End Set
        End Property
        
        Public Property Service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
        
        Public Property FromSystem() As String
            Get
                Return Me.fromSystemField
            End Get
            Set
                Me.fromSystemField = value
            End Set
        End Property
        
        Public Property ThirdPartyName() As String
            Get
                Return Me.thirdPartyNameField
            End Get
            Set
                Me.thirdPartyNameField = value
            End Set
        End Property
        
        Public Property ThirdPartyContact() As String
            Get
                Return Me.thirdPartyContactField
            End Get
            Set
                Me.thirdPartyContactField = value
            End Set
        End Property
        
        Public Property ThirdPartyAddress1() As String
            Get
                Return Me.thirdPartyAddress1Field
            End Get
            Set
                Me.thirdPartyAddress1Field = value
            End Set
        End Property
        
        Public Property ThirdPartyAddress2() As String
            Get
                Return Me.thirdPartyAddress2Field
            End Get
            Set
                Me.thirdPartyAddress2Field = value
            End Set
        End Property
        
        Public Property ThirdPartyAddress3() As String
            Get
                Return Me.thirdPartyAddress3Field
            End Get
            Set
                Me.thirdPartyAddress3Field = value
            End Set
        End Property
        
        Public Property ThirdPartyCountry() As String
            Get
                Return Me.thirdPartyCountryField
            End Get
            Set
                Me.thirdPartyCountryField = value
            End Set
        End Property
        
        Public Property ThirdPartyZip() As String
            Get
                Return Me.thirdPartyZipField
            End Get
            Set
                Me.thirdPartyZipField = value
            End Set
        End Property
        
        Public Property ThirdPartyCity() As String
            Get
                Return Me.thirdPartyCityField
            End Get
            Set
                Me.thirdPartyCityField = value
            End Set
        End Property
        
        Public Property ThirdPartyState() As String
            Get
                Return Me.thirdPartyStateField
            End Get
            Set
                Me.thirdPartyStateField = value
            End Set
        End Property
        
        Public Property ThirdPartyPhone() As String
            Get
                Return Me.thirdPartyPhoneField
            End Get
            Set
                Me.thirdPartyPhoneField = value
            End Set
        End Property
        
        Public Property ThirdPartyFax() As String
            Get
                Return Me.thirdPartyFaxField
            End Get
            Set
                Me.thirdPartyFaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NeedBy is text, not a Date, so whatever format the service sends passes through
        ''' unchanged, and any date parsing is left to callers.
        ''' </summary>
        Public Property NeedBy() As String
            Get
                Return Me.needByField
            End Get
            Set
                Me.needByField = value
            End Set
        End Property
        
        Public Property CustomerProjectID() As String
            Get
                Return Me.customerProjectIDField
            End Get
            Set
                Me.customerProjectIDField = value
            End Set
        End Property
        
        Public Property CustomerProjectDescription() As String
            Get
                Return Me.customerProjectDescriptionField
            End Get
            Set
                Me.customerProjectDescriptionField = value
            End Set
        End Property
        
        Public Property ReferenceNumber() As String
            Get
                Return Me.referenceNumberField
            End Get
            Set
                Me.referenceNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ReceiptDate handles nil like the numeric fields: a nil element gives Nothing, and a
        ''' present element must hold valid xs:dateTime text or deserialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReceiptDate() As System.Nullable(Of Date)
            Get
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsValue() As System.Nullable(Of Decimal)
            Get
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        Public Property JobDescription() As String
            Get
                Return Me.jobDescriptionField
            End Get
            Set
                Me.jobDescriptionField = value
            End Set
        End Property
        
        Public Property ShippingComment() As String
            Get
                Return Me.shippingCommentField
            End Get
            Set
                Me.shippingCommentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' CustomsDollars is a whole-number Long, unlike the Decimal CustomsValue. A fractional
        ''' amount in its element cannot be read into it and makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsDollars() As System.Nullable(Of Long)
            Get
                Return Me.customsDollarsField
            End Get
            Set
                Me.customsDollarsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from this exact spelling and casing, so the incoming XML must
        ''' match it character for character.
        ''' </summary>
        Public Property SN1EMAIL2() As String
            Get
                Return Me.sN1EMAIL2Field
            End Get
            Set
                Me.sN1EMAIL2Field = value
            End Set
        End Property
        
        Public Property ShipToTitle() As String
            Get
                Return Me.shipToTitleField
            End Get
            Set
                Me.shipToTitleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' BillingOption is text, while BillType below is a nullable integer; the class stores both
        ''' as given and does not derive one from the other.
        ''' </summary>
        Public Property BillingOption() As String
            Get
                Return Me.billingOptionField
            End Get
            Set
                Me.billingOptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackDate() As System.Nullable(Of Date)
            Get
                Return Me.packDateField
            End Get
            Set
                Me.packDateField = value
            End Set
        End Property
        
        Public Property SignatureRequired() As String
            Get
                Return Me.signatureRequiredField
            End Get
            Set
                Me.signatureRequiredField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Byte limits Commercial to 0 through 255; an incoming value outside that range fails
        ''' deserialization instead of being clipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Commercial() As System.Nullable(Of Byte)
            Get
                Return Me.commercialField
            End Get
            Set
                Me.commercialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClientFreight() As System.Nullable(Of Integer)
            Get
                Return Me.clientFreightField
            End Get
            Set
                Me.clientFreightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BillType() As System.Nullable(Of Integer)
            Get
                Return Me.billTypeField
            End Get
            Set
                Me.billTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DeliveryConfirmation() As System.Nullable(Of Integer)
            Get
                Return Me.deliveryConfirmationField
            End Get
            Set
                Me.deliveryConfirmationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' SigReq and AdultSigniture are nullable integers kept beside the text SignatureRequired
        ''' field, and nothing here links their values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SigReq() As System.Nullable(Of Integer)
            Get
                Return Me.sigReqField
            End Get
            Set
                Me.sigReqField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from this exact spelling, so changing the spelling would stop
        ''' the property matching the element the service uses.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AdultSigniture() As System.Nullable(Of Integer)
            Get
                Return Me.adultSignitureField
            End Get
            Set
                Me.adultSignitureField = value
            End Set
        End Property
        
        Public Property OrderComment() As String
            Get
                Return Me.orderCommentField
            End Get
            Set
                Me.orderCommentField = value
            End Set
        End Property
        
        Public Property OrderedByName() As String
            Get
                Return Me.orderedByNameField
            End Get
            Set
                Me.orderedByNameField = value
            End Set
        End Property
        
        Public Property OrderedByAddress1() As String
            Get
                Return Me.orderedByAddress1Field
            End Get
            Set
                Me.orderedByAddress1Field = value
            End Set
        End Property
        
        Public Property OrderedByAddress2() As String
            Get
                Return Me.orderedByAddress2Field
            End Get
            Set
                Me.orderedByAddress2Field = value
            End Set
        End Property
        
        Public Property OrderedByAddress3() As String
            Get
                Return Me.orderedByAddress3Field
            End Get
            Set
                Me.orderedByAddress3Field = value
            End Set
        End Property
        
        Public Property OrderedByCountry() As String
            Get
                Return Me.orderedByCountryField
            End Get
            Set
                Me.orderedByCountryField = value
            End Set
        End Property
        
        Public Property OrderedByZip() As String
            Get
                Return Me.orderedByZipField
            End Get
            Set
                Me.orderedByZipField = value
            End Set
        End Property
        
        Public Property OrderedByCity() As String
            Get
                Return Me.orderedByCityField
            End Get
            Set
                Me.orderedByCityField = value
            End Set
        End Property
        
        Public Property OrderedByState() As String
            Get
                Return Me.orderedByStateField
            End Get
            Set
                Me.orderedByStateField = value
            End Set
        End Property
        
        Public Property OrderedByFax() As String
            Get
                Return Me.orderedByFaxField
            End Get
            Set
                Me.orderedByFaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is used verbatim as the element name. A nil element gives Nothing, and a
        ''' present element must hold an integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PPUBatchSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.pPUBatchSeqIDField
            End Get
            Set
                Me.pPUBatchSeqIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShipToEmail, OrderedByEmail and SN1EMAIL2 are three separate text fields; none falls
        ''' back to another when Nothing.
        ''' </summary>
        Public Property ShipToEmail() As String
            Get
                Return Me.shipToEmailField
            End Get
            Set
                Me.shipToEmailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three package dimensions are Single, so a value such as 10.1 is kept to about seven
        ''' significant digits. Each one handles nil on its own, so any dimension can be Nothing
        ''' while the others hold values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageHeight() As System.Nullable(Of Single)
            Get
                Return Me.packageHeightField
            End Get
            Set
                Me.packageHeightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageWidth() As System.Nullable(Of Single)
            Get
                Return Me.packageWidthField
            End Get
            Set
                Me.packageWidthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageDepth() As System.Nullable(Of Single)
            Get
                Return Me.packageDepthField
            End Get
            Set
                Me.packageDepthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CombinedWeightOunces() As System.Nullable(Of Double)
            Get
                Return Me.combinedWeightOuncesField
            End Get
            Set
                Me.combinedWeightOuncesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As the last declared property, its element is written last within this type.
        ''' </summary>
        Public Property BOLReference() As String
            Get
                Return Me.bOLReferenceField
            End Get
            Set
                Me.bOLReferenceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the response body shared by the shipping lookups whose completed-event Result
    ''' returns it. It carries no count or status of its own, so callers learn what came back only
    ''' from its two arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Public Class ShippingInformationResult
        
        ''' <summary>
        ''' Both arrays start as Nothing and stay Nothing when the response has no matching element.
        ''' Callers must check for Nothing as well as for a zero-length array before indexing.
        ''' </summary>
        Private shippingInformationField() As ShippingInformation
        
        ''' <summary>
        ''' Nothing in this class ties entries of this array to entries of ShippingInformation by
        ''' position or count; any matching has to use values inside the items.
        ''' </summary>
        Private shippingInformationDetailsField() As ShippingInformationDetails
        
        ''' <summary>
        ''' The array is serialized as a wrapper element holding one child element per item. An
        ''' empty array writes an empty wrapper, while Nothing omits the wrapper entirely.
        ''' </summary>
        Public Property ShippingInformation() As ShippingInformation()
            Get
                Return Me.shippingInformationField
            End Get
            Set
                Me.shippingInformationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored array itself, not a copy, so a change a caller makes to
        ''' its items is seen by every holder of this result.
        ''' </summary>
        Public Property ShippingInformationDetails() As ShippingInformationDetails()
            Get
                Return Me.shippingInformationDetailsField
            End Get
            Set
                Me.shippingInformationDetailsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of the asynchronous AuthenticateUser call to its completed event. The
    ''' client code running the call builds it from the raw results array and any error or
    ''' cancellation, and handlers read Result to get the Boolean answer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values of the call, and Result casts slot 0. The array is set once
        ''' in the constructor and never replaced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, only code in this assembly can create these
        ''' arguments; handlers receive them but cannot build their own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the error, cancellation flag and user state to AsyncCompletedEventArgs. That
            ' base class exposes them as Error, Cancelled and UserState and checks them in
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the error check and the cast, so reading Result several times does the
        ''' same work, and throws the same way, each time.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before any cast when the call failed or was cancelled. A stored exception
                ' comes out wrapped in a TargetInvocationException, and cancellation raises an
                ' InvalidOperationException. Handlers that must not throw should check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 is Nothing, CType to Boolean yields False instead of throwing, so a
                ' missing value reads the same as a False answer.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for GetInterceptedPackages; Result returns the String array the
    ''' call produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInterceptedPackagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                ' As in every class here, errors and cancellation are raised first, so results is
                ' read only for a call that completed normally.
                Me.RaiseExceptionIfNecessary
                ' CType to an array type returns Nothing when slot 0 is Nothing, so callers must
                ' allow for a Nothing array as well as an empty one.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for GetShippingInformation, following the same pattern, with a
    ''' ShippingInformationResult expected in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' An object of another type in slot 0 makes this cast throw InvalidCastException,
                ' while Nothing passes through as Nothing.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for UpdateTrackingInformation; Result returns the
    ''' TrackingInformationResult from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTrackingInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TrackingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast gives Nothing if the call returned nothing, so handlers should test the
                ' result before reading its members.
                Return CType(Me.results(0),TrackingInformationResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for RetrieveServerUTCTime; Result returns a
    ''' RetrieveServerUTCTimeResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RetrieveServerUTCTimeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RetrieveServerUTCTimeResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Any error or cancellation has already been raised by this point, so a Nothing
                ' here means the call completed but slot 0 held no object.
                Return CType(Me.results(0),RetrieveServerUTCTimeResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for UpdateFeatureUsage; Result returns a
    ''' ShippingSyncFeatureUsageResult from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateFeatureUsageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingSyncFeatureUsageResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is unchecked beyond CType, so a slot 0 object of any other type
                ' surfaces here as InvalidCastException.
                Return CType(Me.results(0),ShippingSyncFeatureUsageResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for GetShippingInfoByPackageId. Result has the same
    ''' ShippingInformationResult type as GetShippingInformation, so handlers can share code for
    ''' reading either lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingInfoByPackageIdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other lookups, the returned result's arrays may themselves be
                ' Nothing even when this cast succeeds.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completed-event arguments for GetShippingInfoByPPU. It is the third class returning
    ''' ShippingInformationResult, so the same reading code serves all three lookups.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingInfoByPPUCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' The result object comes straight from slot 0 without copying, so every handler
                ' given these arguments sees the same instance.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
End Namespace
