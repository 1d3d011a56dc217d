' Defines the shipping record types exchanged with a SOAP web service, and the argument objects
' its asynchronous calls deliver when they complete. ShippingInformation is a flat property bag
' with one private backing field per public property. XmlSerializer fills it from, or writes it
' to, XML elements in the service's namespace. ShippingInformationResult carries arrays of these
' records alongside arrays of detail records. Each CompletedEventArgs class keeps the raw results
' array it is given. Its Result property checks for failure or cancellation before casting element
' 0 to the operation's return type. No type here validates, converts or derives a value; every
' setter stores exactly what it receives.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreSync
    
    ''' <summary>
    ''' These attributes shape serialization and tooling, not runtime behaviour. XmlType puts the
    ''' type's elements in the service's XML namespace; changing it stops incoming XML from matching
    ''' this class. Serializable lets runtime serialization copy the private fields.
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' makes the IDE open the file as code rather than in a designer. Members inherited from
    ''' PMObject are serialized before the ones declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Public Class ShippingInformation
        Inherits PMObject
        
        ''' <summary>
        ''' Backing fields map one to one onto the public properties below and start as Nothing. A
        ''' record built by hand therefore sends no element for any string property it never set.
        ''' When adding a member, add the field and its property together so the pairing stays
        ''' intact.
        ''' </summary>
        Private packageIDField As String
        
        Private orderIDField As String
        
        Private purchaseOrderNumberField As String
        
        Private jobNumberField As String
        
        Private carrierCodeField As String
        
        Private packageTypeField As String
        
        ''' <summary>
        ''' Nullable value-type fields separate "not supplied" (Nothing) from a real zero. Readers
        ''' must test HasValue before using Value, which throws InvalidOperationException when the
        ''' field is empty.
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
        ''' Kept as a String, unlike the Decimal InsuranceValue and CustomsValue. No numeric parsing
        ''' happens on deserialization, so any text in the element is accepted and must be converted
        ''' explicitly before arithmetic.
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
        
        ''' <summary>
        ''' A String rather than a Date like receiptDateField and packDateField. Its format is
        ''' whatever the XML contains, and nothing parses or checks it.
        ''' </summary>
        Private needByField As String
        
        Private customerProjectIDField As String
        
        Private customerProjectDescriptionField As String
        
        Private referenceNumberField As String
        
        Private receiptDateField As System.Nullable(Of Date)
        
        Private customsValueField As System.Nullable(Of Decimal)
        
        Private jobDescriptionField As String
        
        Private shippingCommentField As String
        
        ''' <summary>
        ''' Stored independently of customsValueField, and nothing here keeps the whole-number Long
        ''' and the Decimal consistent. A caller that wants both sent must set both.
        ''' </summary>
        Private customsDollarsField As System.Nullable(Of Long)
        
        Private sN1EMAIL2Field As String
        
        Private shipToTitleField As String
        
        Private billingOptionField As String
        
        Private packDateField As System.Nullable(Of Date)
        
        Private signatureRequiredField As String
        
        ''' <summary>
        ''' Byte holds only 0 to 255 and maps to xs:unsignedByte, so a value such as 300 in the XML
        ''' makes deserialization throw. This field is separate from commercialFlagField, and no
        ''' code links the two.
        ''' </summary>
        Private commercialField As System.Nullable(Of Byte)
        
        Private clientFreightField As System.Nullable(Of Integer)
        
        Private billTypeField As System.Nullable(Of Integer)
        
        Private deliveryConfirmationField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Independent of signatureRequiredField (a String) and adultSignitureField. No code in
        ''' this class reconciles the three, so each must be set on its own.
        ''' </summary>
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
        
        ''' <summary>
        ''' Single keeps only about seven significant digits. Dimensions stored here are
        ''' approximations of the values assigned to them.
        ''' </summary>
        Private packageHeightField As System.Nullable(Of Single)
        
        Private packageWidthField As System.Nullable(Of Single)
        
        Private packageDepthField As System.Nullable(Of Single)
        
        ''' <summary>
        ''' Stored apart from combinedWeightField, and the class does no unit conversion. Setting
        ''' CombinedWeight to 2 leaves CombinedWeightOunces at Nothing until a caller assigns it
        ''' separately.
        ''' </summary>
        Private combinedWeightOuncesField As System.Nullable(Of Double)
        
        Private bOLReferenceField As String
        
        '''<remarks/>
        Public Property PackageID() As String
            Get
                ' Each getter returns the field as stored, and each setter assigns it without
                ' trimming or checks. An empty string and Nothing therefore stay distinct:
                ' XmlSerializer writes an empty element for the first and omits the element
                ' entirely for the second.
                Return Me.packageIDField
            End Get
            Set
                ' XmlSerializer writes public properties in their declaration order, so moving a
                ' property in this class changes the element sequence the service receives.
                Me.packageIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderID() As String
            Get
                Return Me.orderIDField
            End Get
            Set
                Me.orderIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PurchaseOrderNumber() As String
            Get
                Return Me.purchaseOrderNumberField
            End Get
            Set
                Me.purchaseOrderNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobNumber() As String
            Get
                Return Me.jobNumberField
            End Get
            Set
                Me.jobNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CarrierCode() As String
            Get
                Return Me.carrierCodeField
            End Get
            Set
                Me.carrierCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PackageType() As String
            Get
                Return Me.packageTypeField
            End Get
            Set
                Me.packageTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CombinedWeight() As System.Nullable(Of Double)
            Get
                ' With XmlElement(IsNullable:=True), a Nothing value is written as an element
                ' marked xsi:nil instead of being left out. A nil element read back sets the
                ' property to Nothing again.
                Return Me.combinedWeightField
            End Get
            Set
                Me.combinedWeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomerNumber() As System.Nullable(Of Integer)
            Get
                ' A missing or nil CustomerNumber element leaves this Nothing, never 0. Code that
                ' needs a number must supply its own default.
                Return Me.customerNumberField
            End Get
            Set
                Me.customerNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByOption() As String
            Get
                Return Me.orderedByOptionField
            End Get
            Set
                Me.orderedByOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByType() As String
            Get
                Return Me.orderedByTypeField
            End Get
            Set
                Me.orderedByTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByCompanyName() As String
            Get
                Return Me.orderedByCompanyNameField
            End Get
            Set
                Me.orderedByCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByContact() As String
            Get
                Return Me.orderedByContactField
            End Get
            Set
                Me.orderedByContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByPhone() As String
            Get
                Return Me.orderedByPhoneField
            End Get
            Set
                Me.orderedByPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByEmail() As String
            Get
                Return Me.orderedByEmailField
            End Get
            Set
                Me.orderedByEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CommercialFlag() As String
            Get
                Return Me.commercialFlagField
            End Get
            Set
                Me.commercialFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToName() As String
            Get
                Return Me.shipToNameField
            End Get
            Set
                Me.shipToNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToContact() As String
            Get
                Return Me.shipToContactField
            End Get
            Set
                Me.shipToContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToAddress1() As String
            Get
                Return Me.shipToAddress1Field
            End Get
            Set
                Me.shipToAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToAddress2() As String
            Get
                Return Me.shipToAddress2Field
            End Get
            Set
                Me.shipToAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToAddress3() As String
            Get
                Return Me.shipToAddress3Field
            End Get
            Set
                Me.shipToAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToCountry() As String
            Get
                Return Me.shipToCountryField
            End Get
            Set
                Me.shipToCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToZip() As String
            Get
                Return Me.shipToZipField
            End Get
            Set
                Me.shipToZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToCity() As String
            Get
                Return Me.shipToCityField
            End Get
            Set
                Me.shipToCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToState() As String
            Get
                Return Me.shipToStateField
            End Get
            Set
                Me.shipToStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToPhone() As String
            Get
                Return Me.shipToPhoneField
            End Get
            Set
                Me.shipToPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToFax() As String
            Get
                Return Me.shipToFaxField
            End Get
            Set
                Me.shipToFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnName() As String
            Get
                Return Me.returnNameField
            End Get
            Set
                Me.returnNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnContact() As String
            Get
                Return Me.returnContactField
            End Get
            Set
                Me.returnContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnAddress1() As String
            Get
                Return Me.returnAddress1Field
            End Get
            Set
                Me.returnAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnAddress2() As String
            Get
                Return Me.returnAddress2Field
            End Get
            Set
                Me.returnAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnAddress3() As String
            Get
                Return Me.returnAddress3Field
            End Get
            Set
                Me.returnAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnCountry() As String
            Get
                Return Me.returnCountryField
            End Get
            Set
                Me.returnCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnZip() As String
            Get
                Return Me.returnZipField
            End Get
            Set
                Me.returnZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnCity() As String
            Get
                Return Me.returnCityField
            End Get
            Set
                Me.returnCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnState() As String
            Get
                Return Me.returnStateField
            End Get
            Set
                Me.returnStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnPhone() As String
            Get
                Return Me.returnPhoneField
            End Get
            Set
                Me.returnPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReturnFax() As String
            Get
                Return Me.returnFaxField
            End Get
            Set
                Me.returnFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CODAmount() As String
            Get
                ' Returns the raw text. An empty element deserializes to an empty string rather
                ' than Nothing, so a test for "no amount" has to check both.
                Return Me.cODAmountField
            End Get
            Set
                Me.cODAmountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InsuranceValue() As System.Nullable(Of Decimal)
            Get
                ' Decimal holds base-ten fractions exactly, so an insurance value of 0.1
                ' round-trips unchanged, unlike the Single package dimensions further down.
                Return Me.insuranceValueField
            End Get
            Set
                Me.insuranceValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyAccount() As String
            Get
                Return Me.thirdPartyAccountField
            End Get
            Set
                Me.thirdPartyAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Carrier() As String
            Get
                Return Me.carrierField
            End Get
            Set
                Me.carrierField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FromSystem() As String
            Get
                Return Me.fromSystemField
            End Get
            Set
                Me.fromSystemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyName() As String
            Get
                Return Me.thirdPartyNameField
            End Get
            Set
                Me.thirdPartyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyContact() As String
            Get
                Return Me.thirdPartyContactField
            End Get
            Set
                Me.thirdPartyContactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyAddress1() As String
            Get
                Return Me.thirdPartyAddress1Field
            End Get
            Set
                Me.thirdPartyAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyAddress2() As String
            Get
                Return Me.thirdPartyAddress2Field
            End Get
            Set
                Me.thirdPartyAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyAddress3() As String
            Get
                Return Me.thirdPartyAddress3Field
            End Get
            Set
                Me.thirdPartyAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyCountry() As String
            Get
                Return Me.thirdPartyCountryField
            End Get
            Set
                Me.thirdPartyCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyZip() As String
            Get
                Return Me.thirdPartyZipField
            End Get
            Set
                Me.thirdPartyZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyCity() As String
            Get
                Return Me.thirdPartyCityField
            End Get
            Set
                Me.thirdPartyCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyState() As String
            Get
                Return Me.thirdPartyStateField
            End Get
            Set
                Me.thirdPartyStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyPhone() As String
            Get
                Return Me.thirdPartyPhoneField
            End Get
            Set
                Me.thirdPartyPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ThirdPartyFax() As String
            Get
                Return Me.thirdPartyFaxField
            End Get
            Set
                Me.thirdPartyFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NeedBy() As String
            Get
                ' No date semantics apply here. Comparing or sorting NeedBy values compares text,
                ' so "10/2" sorts before "9/30".
                Return Me.needByField
            End Get
            Set
                Me.needByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerProjectID() As String
            Get
                Return Me.customerProjectIDField
            End Get
            Set
                Me.customerProjectIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CustomerProjectDescription() As String
            Get
                Return Me.customerProjectDescriptionField
            End Get
            Set
                Me.customerProjectDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReferenceNumber() As String
            Get
                Return Me.referenceNumberField
            End Get
            Set
                Me.referenceNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReceiptDate() As System.Nullable(Of Date)
            Get
                ' XmlSerializer writes Date as xs:dateTime. The Kind of the assigned value decides
                ' the suffix: a Utc value gets a Z, a Local value gets its offset, and an
                ' Unspecified value gets neither.
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsValue() As System.Nullable(Of Decimal)
            Get
                ' Nil handling matches the other nullable properties. Nothing here is related to
                ' CustomsDollars, which is stored on its own.
                Return Me.customsValueField
            End Get
            Set
                Me.customsValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property JobDescription() As String
            Get
                Return Me.jobDescriptionField
            End Get
            Set
                Me.jobDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingComment() As String
            Get
                Return Me.shippingCommentField
            End Get
            Set
                Me.shippingCommentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CustomsDollars() As System.Nullable(Of Long)
            Get
                ' Holds whole numbers only. Assigning CLng(12.75) stores 13, because VB rounds to
                ' the nearest integer and takes the even neighbour on halves, so CLng(12.5) stores
                ' 12. CustomsValue keeps the fraction only if it is set separately.
                Return Me.customsDollarsField
            End Get
            Set
                Me.customsDollarsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SN1EMAIL2() As String
            Get
                Return Me.sN1EMAIL2Field
            End Get
            Set
                Me.sN1EMAIL2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToTitle() As String
            Get
                Return Me.shipToTitleField
            End Get
            Set
                Me.shipToTitleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BillingOption() As String
            Get
                Return Me.billingOptionField
            End Get
            Set
                Me.billingOptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackDate() As System.Nullable(Of Date)
            Get
                ' Same xs:dateTime rules as ReceiptDate. A nil or missing element leaves the value
                ' at Nothing.
                Return Me.packDateField
            End Get
            Set
                Me.packDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignatureRequired() As String
            Get
                Return Me.signatureRequiredField
            End Get
            Set
                Me.signatureRequiredField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Commercial() As System.Nullable(Of Byte)
            Get
                ' The Byte range check happens only during deserialization. In code, VB rejects
                ' out-of-range assignments at the conversion, before this setter runs.
                Return Me.commercialField
            End Get
            Set
                Me.commercialField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClientFreight() As System.Nullable(Of Integer)
            Get
                Return Me.clientFreightField
            End Get
            Set
                Me.clientFreightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BillType() As System.Nullable(Of Integer)
            Get
                Return Me.billTypeField
            End Get
            Set
                Me.billTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DeliveryConfirmation() As System.Nullable(Of Integer)
            Get
                Return Me.deliveryConfirmationField
            End Get
            Set
                Me.deliveryConfirmationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SigReq() As System.Nullable(Of Integer)
            Get
                Return Me.sigReqField
            End Get
            Set
                Me.sigReqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AdultSigniture() As System.Nullable(Of Integer)
            Get
                ' Read separately from SigReq and SignatureRequired. A handler that decides on
                ' signatures must look at whichever of the three the service actually fills.
                Return Me.adultSignitureField
            End Get
            Set
                Me.adultSignitureField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderComment() As String
            Get
                Return Me.orderCommentField
            End Get
            Set
                Me.orderCommentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByName() As String
            Get
                Return Me.orderedByNameField
            End Get
            Set
                Me.orderedByNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByAddress1() As String
            Get
                Return Me.orderedByAddress1Field
            End Get
            Set
                Me.orderedByAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByAddress2() As String
            Get
                Return Me.orderedByAddress2Field
            End Get
            Set
                Me.orderedByAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByAddress3() As String
            Get
                Return Me.orderedByAddress3Field
            End Get
            Set
                Me.orderedByAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByCountry() As String
            Get
                Return Me.orderedByCountryField
            End Get
            Set
                Me.orderedByCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByZip() As String
            Get
                Return Me.orderedByZipField
            End Get
            Set
                Me.orderedByZipField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByCity() As String
            Get
                Return Me.orderedByCityField
            End Get
            Set
                Me.orderedByCityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByState() As String
            Get
                Return Me.orderedByStateField
            End Get
            Set
                Me.orderedByStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OrderedByFax() As String
            Get
                Return Me.orderedByFaxField
            End Get
            Set
                Me.orderedByFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PPUBatchSeqID() As System.Nullable(Of Integer)
            Get
                ' Integer stops at 2,147,483,647. A larger number in the XML makes deserialization
                ' throw instead of wrapping around.
                Return Me.pPUBatchSeqIDField
            End Get
            Set
                Me.pPUBatchSeqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShipToEmail() As String
            Get
                Return Me.shipToEmailField
            End Get
            Set
                Me.shipToEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageHeight() As System.Nullable(Of Single)
            Get
                ' Assigning 10.1 stores the nearest Single. Converting it to Double gives about
                ' 10.1000003814697, so compare dimensions with a tolerance rather than for exact
                ' equality.
                Return Me.packageHeightField
            End Get
            Set
                Me.packageHeightField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageWidth() As System.Nullable(Of Single)
            Get
                Return Me.packageWidthField
            End Get
            Set
                Me.packageWidthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackageDepth() As System.Nullable(Of Single)
            Get
                Return Me.packageDepthField
            End Get
            Set
                Me.packageDepthField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CombinedWeightOunces() As System.Nullable(Of Double)
            Get
                ' Read independently of CombinedWeight. Code that needs one weight must choose
                ' which property it trusts when both are present and disagree.
                Return Me.combinedWeightOuncesField
            End Get
            Set
                Me.combinedWeightOuncesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BOLReference() As String
            Get
                ' Last property declared, so it is the last element XmlSerializer writes for a
                ' ShippingInformation.
                Return Me.bOLReferenceField
            End Get
            Set
                Me.bOLReferenceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sma-promail/")>  _
    Public Class ShippingInformationResult
        
        ''' <summary>
        ''' Payload type shared by three completion-args classes below: those for
        ''' GetShippingInformation, GetShippingInfoByPackageId and GetShippingInfoByPPU all cast
        ''' their result to it. Without array attributes, each array is read from a wrapper element
        ''' whose children are the items. When the wrapper is absent the property stays Nothing, so
        ''' check for Nothing before iterating.
        ''' </summary>
        Private shippingInformationField() As ShippingInformation
        
        ''' <summary>
        ''' The two arrays are filled independently. Nothing here ties a details entry to a
        ''' ShippingInformation entry by position, so code must not assume equal lengths or matching
        ''' indexes.
        ''' </summary>
        Private shippingInformationDetailsField() As ShippingInformationDetails
        
        '''<remarks/>
        Public Property ShippingInformation() As ShippingInformation()
            Get
                ' Returns the array itself rather than a copy. Changes to its elements are seen by
                ' every holder of this result.
                Return Me.shippingInformationField
            End Get
            Set
                ' Assigning replaces the whole array. Serialization then writes one child element
                ' per item, in array order.
                Me.shippingInformationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ShippingInformationDetails() As ShippingInformationDetails()
            Get
                Return Me.shippingInformationDetailsField
            End Get
            Set
                Me.shippingInformationDetailsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values handed in at construction and held by reference. Element 0 is the
        ''' operation's return value, and it is the only element Result reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can construct it. exception, cancelled and
        ''' userState go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' This call must come before the array is read. If the call failed it throws
                ' TargetInvocationException with Error as the inner exception; if the call was
                ' cancelled it throws InvalidOperationException. results(0) is therefore reached
                ' only when neither happened.
                Me.RaiseExceptionIfNecessary
                ' CType to Boolean turns a Nothing element into False, so a missing value looks
                ' the same as a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInterceptedPackagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Every completion-args class below repeats this shape; only the return type cast in
            ' Result differs.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' A handler that reads Result without first checking e.Error and e.Cancelled gets
                ' an exception here instead of a value.
                Me.RaiseExceptionIfNecessary
                ' The String() cast is a reference conversion. A Nothing element gives Nothing
                ' rather than an empty array, and an element of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetShippingInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' If results arrives empty, results(0) throws IndexOutOfRangeException after the error
            ' check passes. The constructor does not guard against this.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same return type as the ByPackageId and ByPPU classes, so one routine can unpack
                ' the result of all three calls.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateTrackingInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored, not copied, so later changes to it by the caller show up in
            ' Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TrackingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Same guard-then-cast sequence. A Nothing element returns Nothing, and a wrongly
                ' typed element throws InvalidCastException.
                Return CType(Me.results(0),TrackingInformationResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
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
        
        '''<remarks/>
        Public ReadOnly Property Result() As RetrieveServerUTCTimeResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is rebuilt from results(0) on every read. It reflects the array's current
                ' content and is not cached.
                Return CType(Me.results(0),RetrieveServerUTCTimeResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateFeatureUsageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' userState passes through unchanged, letting a handler match this completion to the
            ' call that started it when several calls overlap.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ShippingSyncFeatureUsageResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Cancellation is reported through the exception from RaiseExceptionIfNecessary,
                ' so check e.Cancelled before reading this property.
                Return CType(Me.results(0),ShippingSyncFeatureUsageResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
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
        
        '''<remarks/>
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Unpacks the same ShippingInformationResult as the GetShippingInformation args.
                ' The arrays inside can still be Nothing even when this call succeeds.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
    
    '''<remarks/>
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
        
        '''<remarks/>
        Public ReadOnly Property Result() As ShippingInformationResult
            Get
                Me.RaiseExceptionIfNecessary
                ' Identical unpacking to the two classes above, so a change to
                ' ShippingInformationResult affects all three handlers at once.
                Return CType(Me.results(0),ShippingInformationResult)
            End Get
        End Property
    End Class
    
End Namespace
