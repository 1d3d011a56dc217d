' Define XML-serializable data classes for one transaction type in a SOAP contract: a line-item
' class, a sales-team list with its entries, and a partners list, all mapped to the same
' transactions XML namespace. Each class only stores values. XmlSerializer reads and writes them
' through the public properties, so property names become element names, and every class needs its
' parameterless constructor. Value-typed members such as Long, Double, Boolean and Date come with
' an XmlIgnore'd companion flag that decides whether the element is sent at all. The two list
' classes flatten their arrays into repeated child elements and carry a replaceAll attribute that
' starts as True.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ReturnAuthorizationItem

        ''' <summary>
        ''' Reference-typed members like this one need no companion flag: XmlSerializer leaves the
        ''' element out when the value is Nothing, so an unset job does not appear in the message.
        ''' </summary>
        Private jobField As RecordRef

        ''' <summary>
        ''' Same rule as job: Nothing means no item element is written, and reading XML that lacks
        ''' the element leaves this Nothing.
        ''' </summary>
        Private itemField As RecordRef

        ''' <summary>
        ''' A Long cannot be Nothing, so on its own the serializer could not tell 0 from unset;
        ''' orderLineFieldSpecified below supplies that missing state.
        ''' </summary>
        Private orderLineField As Long

        ''' <summary>
        ''' Companion flag for orderLineField. By the XmlSerializer naming convention, a property
        ''' called orderLineSpecified controls whether orderLine is written: False drops the element
        ''' even if orderLine holds a value, and True writes it even if it is 0. When reading, the
        ''' serializer sets the flag to True only if the element was present.
        ''' </summary>
        Private orderLineFieldSpecified As Boolean

        ''' <summary>
        ''' lineField follows the same pair pattern as orderLineField, with lineFieldSpecified
        ''' below.
        ''' </summary>
        Private lineField As Long

        Private lineFieldSpecified As Boolean

        ''' <summary>
        ''' Worked case: setting quantity to 2 while quantitySpecified stays False sends no quantity
        ''' element. Setting quantitySpecified to True with quantity left at its default sends a
        ''' quantity of 0.
        ''' </summary>
        Private quantityField As Double

        Private quantityFieldSpecified As Boolean

        ''' <summary>
        ''' Received and billed quantities each carry their own flag, so either can be sent or
        ''' omitted independently of quantity.
        ''' </summary>
        Private quantityReceivedField As Double

        Private quantityReceivedFieldSpecified As Boolean

        Private quantityBilledField As Double

        Private quantityBilledFieldSpecified As Boolean

        ''' <summary>
        ''' units, like the other RecordRef members, is only written when it is not Nothing.
        ''' </summary>
        Private unitsField As RecordRef

        ''' <summary>
        ''' Nested complex object: when set, its own public members are serialized inside an
        ''' inventoryDetail element; when Nothing, the element is skipped.
        ''' </summary>
        Private inventoryDetailField As InventoryDetail

        ''' <summary>
        ''' String members need no flag. Nothing omits the element, while an empty string still
        ''' writes an empty description element, so the two are not interchangeable.
        ''' </summary>
        Private descriptionField As String

        ''' <summary>
        ''' serialNumbers is carried as one string; this class does not split or validate it.
        ''' </summary>
        Private serialNumbersField As String

        Private priceField As RecordRef

        ''' <summary>
        ''' rate is a String rather than a number, so whatever text is assigned is sent verbatim
        ''' with no numeric formatting or parsing here, unlike amount below, which is a Double with
        ''' a flag.
        ''' </summary>
        Private rateField As String

        ''' <summary>
        ''' amountField defaults to 0; it is put in the message only when amountFieldSpecified is
        ''' True.
        ''' </summary>
        Private amountField As Double

        Private amountFieldSpecified As Boolean

        ''' <summary>
        ''' Array of custom field references. Through the XmlArrayItem attribute on options, it is
        ''' written as an options wrapper element whose children are customField elements in the
        ''' core platform namespace; Nothing omits the wrapper entirely.
        ''' </summary>
        Private optionsField() As CustomFieldRef

        ''' <summary>
        ''' revRecTermInMonthsField is a Long count paired with its flag, like orderLineField.
        ''' </summary>
        Private revRecTermInMonthsField As Long

        Private revRecTermInMonthsFieldSpecified As Boolean

        ''' <summary>
        ''' For Boolean members the flag is what separates an explicit False from not sending the
        ''' value. With deferRevRec False and deferRevRecFieldSpecified False nothing is sent; with
        ''' the flag True the element is sent as false.
        ''' </summary>
        Private deferRevRecField As Boolean

        Private deferRevRecFieldSpecified As Boolean

        ''' <summary>
        ''' isClosed and isDropShipment below follow the same Boolean-plus-flag pattern.
        ''' </summary>
        Private isClosedField As Boolean

        Private isClosedFieldSpecified As Boolean

        Private isDropShipmentField As Boolean

        Private isDropShipmentFieldSpecified As Boolean

        ''' <summary>
        ''' catchUpPeriod and department are reference members that are omitted when Nothing.
        ''' </summary>
        Private catchUpPeriodField As RecordRef

        Private departmentField As RecordRef

        ''' <summary>
        ''' costEstimateTypeField is a value type, so it starts at its type's default value rather
        ''' than Nothing; costEstimateTypeFieldSpecified keeps that default from being sent
        ''' unintentionally.
        ''' </summary>
        Private costEstimateTypeField As ItemCostEstimateType

        Private costEstimateTypeFieldSpecified As Boolean

        ''' <summary>
        ''' costEstimate has its own flag, independent of costEstimateType; setting one does not
        ''' mark the other as specified.
        ''' </summary>
        Private costEstimateField As Double

        Private costEstimateFieldSpecified As Boolean

        ''' <summary>
        ''' Backs the property named [class]. The brackets escape the VB keyword, so the property,
        ''' and therefore the XML element, is named class.
        ''' </summary>
        Private classField As RecordRef

        Private locationField As RecordRef

        Private revRecScheduleField As RecordRef

        ''' <summary>
        ''' A Date defaults to Date.MinValue, not Nothing, so no start date is sent unless
        ''' revRecStartDateFieldSpecified is True. The same applies to revRecEndDateField.
        ''' </summary>
        Private revRecStartDateField As Date

        Private revRecStartDateFieldSpecified As Boolean

        Private revRecEndDateField As Date

        Private revRecEndDateFieldSpecified As Boolean

        ''' <summary>
        ''' taxCode is a reference member; the numeric tax fields that follow each need their flag.
        ''' </summary>
        Private taxCodeField As RecordRef

        ''' <summary>
        ''' taxRate1Field and taxRate2Field are stored as independent Doubles; nothing here computes
        ''' one from the other or from tax1Amt.
        ''' </summary>
        Private taxRate1Field As Double

        Private taxRate1FieldSpecified As Boolean

        Private taxRate2Field As Double

        Private taxRate2FieldSpecified As Boolean

        Private tax1AmtField As Double

        Private tax1AmtFieldSpecified As Boolean

        ''' <summary>
        ''' grossAmtField is stored as given; this class does not derive it from amount or tax1Amt.
        ''' </summary>
        Private grossAmtField As Double

        Private grossAmtFieldSpecified As Boolean

        ''' <summary>
        ''' isTaxable is a Boolean with a flag, so leaving isTaxableFieldSpecified False means the
        ''' element is not sent, which differs from sending false.
        ''' </summary>
        Private isTaxableField As Boolean

        Private isTaxableFieldSpecified As Boolean

        ''' <summary>
        ''' The five giftCert strings are plain text members, written only when not Nothing.
        ''' </summary>
        Private giftCertFromField As String

        Private giftCertRecipientNameField As String

        Private giftCertRecipientEmailField As String

        Private giftCertMessageField As String

        Private giftCertNumberField As String

        ''' <summary>
        ''' vsoeSopGroupField is a value-typed member; it and the vsoe members below each carry
        ''' their own Specified flag.
        ''' </summary>
        Private vsoeSopGroupField As VsoeSopGroup

        Private vsoeSopGroupFieldSpecified As Boolean

        Private vsoeIsEstimateField As Boolean

        Private vsoeIsEstimateFieldSpecified As Boolean

        ''' <summary>
        ''' vsoePrice, vsoeAmount, altSalesAmt and vsoeAllocation are separate Doubles; this class
        ''' enforces no relation between them.
        ''' </summary>
        Private vsoePriceField As Double

        Private vsoePriceFieldSpecified As Boolean

        Private vsoeAmountField As Double

        Private vsoeAmountFieldSpecified As Boolean

        Private altSalesAmtField As Double

        Private altSalesAmtFieldSpecified As Boolean

        Private vsoeAllocationField As Double

        Private vsoeAllocationFieldSpecified As Boolean

        ''' <summary>
        ''' vsoeDeferral and vsoePermitDiscount are value-typed like vsoeSopGroup, so each default
        ''' is only sent when its flag is True.
        ''' </summary>
        Private vsoeDeferralField As VsoeDeferral

        Private vsoeDeferralFieldSpecified As Boolean

        Private vsoePermitDiscountField As VsoePermitDiscount

        Private vsoePermitDiscountFieldSpecified As Boolean

        Private vsoeDeliveredField As Boolean

        Private vsoeDeliveredFieldSpecified As Boolean

        ''' <summary>
        ''' customFieldList has the same wire shape as options: a wrapper element named
        ''' customFieldList holding customField children in the core platform namespace.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef

        '''<remarks/>
        Public Property job() As RecordRef
            Get
                ' Returns the stored reference itself, so changes made through the returned object
                ' are visible in this item.
                Return Me.jobField
            End Get
            Set(ByVal value As RecordRef)
                Me.jobField = value
            End Set
        End Property

        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As RecordRef)
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        Public Property orderLine() As Long
            Get
                Return Me.orderLineField
            End Get
            Set(ByVal value As Long)
                ' Assigning orderLine leaves orderLineSpecified unchanged, so the new value is not
                ' serialized until the flag is also set to True.
                Me.orderLineField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property orderLineSpecified() As Boolean
            Get
                ' XmlIgnore on this property keeps the flag itself out of the XML; the serializer
                ' only consults it to decide about orderLine.
                Return Me.orderLineFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Deserialization writes True here when an orderLine element is found, which lets
                ' a reader check whether the value was actually present in the XML.
                Me.orderLineFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set(ByVal value As Long)
                Me.lineField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.lineFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set(ByVal value As Double)
                ' Stores any Double value without range checks.
                Me.quantityField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Setting this to False after a value was assigned keeps the stored quantity but
                ' removes it from the next serialized message.
                Me.quantityFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantityReceived() As Double
            Get
                Return Me.quantityReceivedField
            End Get
            Set(ByVal value As Double)
                Me.quantityReceivedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property quantityReceivedSpecified() As Boolean
            Get
                Return Me.quantityReceivedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.quantityReceivedFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property quantityBilled() As Double
            Get
                Return Me.quantityBilledField
            End Get
            Set(ByVal value As Double)
                Me.quantityBilledField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property quantityBilledSpecified() As Boolean
            Get
                Return Me.quantityBilledFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.quantityBilledFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As RecordRef)
                Me.unitsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set(ByVal value As InventoryDetail)
                ' Replaces the nested object reference; the previous InventoryDetail object is not
                ' modified.
                Me.inventoryDetailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set(ByVal value As String)
                Me.serialNumbersField = value
            End Set
        End Property

        '''<remarks/>
        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set(ByVal value As RecordRef)
                Me.priceField = value
            End Set
        End Property

        '''<remarks/>
        Public Property rate() As String
            Get
                Return Me.rateField
            End Get
            Set(ByVal value As String)
                ' The stored text is not trimmed or validated.
                Me.rateField = value
            End Set
        End Property

        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set(ByVal value As Double)
                Me.amountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.amountFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>
        Public Property options() As CustomFieldRef()
            Get
                ' Returns the array instance itself; editing its elements changes this item's
                ' options.
                Return Me.optionsField
            End Get
            Set(ByVal value() As CustomFieldRef)
                ' Assigning Nothing removes the options wrapper from the next message.
                Me.optionsField = value
            End Set
        End Property

        '''<remarks/>
        Public Property revRecTermInMonths() As Long
            Get
                Return Me.revRecTermInMonthsField
            End Get
            Set(ByVal value As Long)
                Me.revRecTermInMonthsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property revRecTermInMonthsSpecified() As Boolean
            Get
                Return Me.revRecTermInMonthsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.revRecTermInMonthsFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property deferRevRec() As Boolean
            Get
                Return Me.deferRevRecField
            End Get
            Set(ByVal value As Boolean)
                Me.deferRevRecField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property deferRevRecSpecified() As Boolean
            Get
                Return Me.deferRevRecFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.deferRevRecFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property isClosed() As Boolean
            Get
                Return Me.isClosedField
            End Get
            Set(ByVal value As Boolean)
                Me.isClosedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property isClosedSpecified() As Boolean
            Get
                Return Me.isClosedFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isClosedFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property isDropShipment() As Boolean
            Get
                Return Me.isDropShipmentField
            End Get
            Set(ByVal value As Boolean)
                Me.isDropShipmentField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property isDropShipmentSpecified() As Boolean
            Get
                Return Me.isDropShipmentFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isDropShipmentFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property catchUpPeriod() As RecordRef
            Get
                Return Me.catchUpPeriodField
            End Get
            Set(ByVal value As RecordRef)
                Me.catchUpPeriodField = value
            End Set
        End Property

        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set(ByVal value As RecordRef)
                Me.departmentField = value
            End Set
        End Property

        '''<remarks/>
        Public Property costEstimateType() As ItemCostEstimateType
            Get
                Return Me.costEstimateTypeField
            End Get
            Set(ByVal value As ItemCostEstimateType)
                Me.costEstimateTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property costEstimateTypeSpecified() As Boolean
            Get
                Return Me.costEstimateTypeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.costEstimateTypeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property costEstimate() As Double
            Get
                Return Me.costEstimateField
            End Get
            Set(ByVal value As Double)
                Me.costEstimateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property costEstimateSpecified() As Boolean
            Get
                Return Me.costEstimateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.costEstimateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                ' Reads the field behind the escaped [class] property.
                Return Me.classField
            End Get
            Set(ByVal value As RecordRef)
                Me.classField = value
            End Set
        End Property

        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set(ByVal value As RecordRef)
                Me.locationField = value
            End Set
        End Property

        '''<remarks/>
        Public Property revRecSchedule() As RecordRef
            Get
                Return Me.revRecScheduleField
            End Get
            Set(ByVal value As RecordRef)
                Me.revRecScheduleField = value
            End Set
        End Property

        '''<remarks/>
        Public Property revRecStartDate() As Date
            Get
                Return Me.revRecStartDateField
            End Get
            Set(ByVal value As Date)
                ' Storing a date does not mark it as specified; revRecStartDateSpecified must also
                ' be True for it to be sent.
                Me.revRecStartDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property revRecStartDateSpecified() As Boolean
            Get
                Return Me.revRecStartDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.revRecStartDateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property revRecEndDate() As Date
            Get
                Return Me.revRecEndDateField
            End Get
            Set(ByVal value As Date)
                Me.revRecEndDateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property revRecEndDateSpecified() As Boolean
            Get
                Return Me.revRecEndDateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.revRecEndDateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set(ByVal value As RecordRef)
                Me.taxCodeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set(ByVal value As Double)
                Me.taxRate1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.taxRate1FieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set(ByVal value As Double)
                Me.taxRate2Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.taxRate2FieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set(ByVal value As Double)
                Me.tax1AmtField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set(ByVal value As Double)
                Me.grossAmtField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.grossAmtFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property isTaxable() As Boolean
            Get
                Return Me.isTaxableField
            End Get
            Set(ByVal value As Boolean)
                Me.isTaxableField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property isTaxableSpecified() As Boolean
            Get
                Return Me.isTaxableFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isTaxableFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property giftCertFrom() As String
            Get
                Return Me.giftCertFromField
            End Get
            Set(ByVal value As String)
                Me.giftCertFromField = value
            End Set
        End Property

        '''<remarks/>
        Public Property giftCertRecipientName() As String
            Get
                Return Me.giftCertRecipientNameField
            End Get
            Set(ByVal value As String)
                Me.giftCertRecipientNameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property giftCertRecipientEmail() As String
            Get
                Return Me.giftCertRecipientEmailField
            End Get
            Set(ByVal value As String)
                Me.giftCertRecipientEmailField = value
            End Set
        End Property

        '''<remarks/>
        Public Property giftCertMessage() As String
            Get
                Return Me.giftCertMessageField
            End Get
            Set(ByVal value As String)
                Me.giftCertMessageField = value
            End Set
        End Property

        '''<remarks/>
        Public Property giftCertNumber() As String
            Get
                Return Me.giftCertNumberField
            End Get
            Set(ByVal value As String)
                Me.giftCertNumberField = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeSopGroup() As VsoeSopGroup
            Get
                Return Me.vsoeSopGroupField
            End Get
            Set(ByVal value As VsoeSopGroup)
                ' Assigning a new group leaves vsoeSopGroupSpecified unchanged.
                Me.vsoeSopGroupField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeSopGroupSpecified() As Boolean
            Get
                Return Me.vsoeSopGroupFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeSopGroupFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeIsEstimate() As Boolean
            Get
                Return Me.vsoeIsEstimateField
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeIsEstimateField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeIsEstimateSpecified() As Boolean
            Get
                Return Me.vsoeIsEstimateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeIsEstimateFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoePrice() As Double
            Get
                Return Me.vsoePriceField
            End Get
            Set(ByVal value As Double)
                Me.vsoePriceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoePriceSpecified() As Boolean
            Get
                Return Me.vsoePriceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoePriceFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeAmount() As Double
            Get
                Return Me.vsoeAmountField
            End Get
            Set(ByVal value As Double)
                Me.vsoeAmountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeAmountSpecified() As Boolean
            Get
                Return Me.vsoeAmountFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeAmountFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property altSalesAmt() As Double
            Get
                Return Me.altSalesAmtField
            End Get
            Set(ByVal value As Double)
                Me.altSalesAmtField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property altSalesAmtSpecified() As Boolean
            Get
                Return Me.altSalesAmtFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.altSalesAmtFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeAllocation() As Double
            Get
                Return Me.vsoeAllocationField
            End Get
            Set(ByVal value As Double)
                Me.vsoeAllocationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeAllocationSpecified() As Boolean
            Get
                Return Me.vsoeAllocationFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeAllocationFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeDeferral() As VsoeDeferral
            Get
                Return Me.vsoeDeferralField
            End Get
            Set(ByVal value As VsoeDeferral)
                Me.vsoeDeferralField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeDeferralSpecified() As Boolean
            Get
                Return Me.vsoeDeferralFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeDeferralFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoePermitDiscount() As VsoePermitDiscount
            Get
                Return Me.vsoePermitDiscountField
            End Get
            Set(ByVal value As VsoePermitDiscount)
                Me.vsoePermitDiscountField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoePermitDiscountSpecified() As Boolean
            Get
                Return Me.vsoePermitDiscountFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoePermitDiscountFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property vsoeDelivered() As Boolean
            Get
                Return Me.vsoeDeliveredField
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeDeliveredField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property vsoeDeliveredSpecified() As Boolean
            Get
                Return Me.vsoeDeliveredFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.vsoeDeliveredFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the shared array reference, as options does.
                Return Me.customFieldListField
            End Get
            Set(ByVal value() As CustomFieldRef)
                ' An empty array still produces an empty customFieldList wrapper, while Nothing
                ' produces none.
                Me.customFieldListField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ReturnAuthorizationSalesTeamList

        ''' <summary>
        ''' Because of XmlElement("salesTeam") on the property, the array has no wrapper: each entry
        ''' becomes its own salesTeam element directly inside the list element, and Nothing or an
        ''' empty array writes no entries.
        ''' </summary>
        Private salesTeamField() As ReturnAuthorizationSalesTeam

        ''' <summary>
        ''' Serialized as an XML attribute on the list element, not as a child element.
        ''' </summary>
        Private replaceAllField As Boolean

        '''<remarks/>
        Public Sub New()
            ' Calls the Object constructor; XmlSerializer also uses this parameterless constructor
            ' when it creates the list during reading.
            MyBase.New()
            ' Starting at True matches DefaultValue(true) on replaceAll. XmlSerializer omits an
            ' attribute equal to its declared default, so a new list sends no replaceAll
            ' attribute. A list read from XML without the attribute also ends up True, because the
            ' constructor has already set it.
            Me.replaceAllField = True
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("salesTeam")>
        Public Property salesTeam() As ReturnAuthorizationSalesTeam()
            Get
                ' Returns the stored array instance; the order of its entries is the order in
                ' which the salesTeam elements are written.
                Return Me.salesTeamField
            End Get
            Set(ByVal value() As ReturnAuthorizationSalesTeam)
                Me.salesTeamField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set(ByVal value As Boolean)
                ' Only False changes the output, which is written as replaceAll="false"; True is
                ' left out as the default.
                Me.replaceAllField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ReturnAuthorizationSalesTeam

        ''' <summary>
        ''' employee and salesRole are references, written only when not Nothing.
        ''' </summary>
        Private employeeField As RecordRef

        Private salesRoleField As RecordRef

        ''' <summary>
        ''' isPrimaryField is paired with isPrimaryFieldSpecified, so an entry can leave the primary
        ''' marker unsent instead of sending false.
        ''' </summary>
        Private isPrimaryField As Boolean

        Private isPrimaryFieldSpecified As Boolean

        ''' <summary>
        ''' contributionField is a plain Double with no range check in this class. For example, 50
        ''' is stored and sent as 50 once contributionFieldSpecified is True.
        ''' </summary>
        Private contributionField As Double

        Private contributionFieldSpecified As Boolean

        '''<remarks/>
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set(ByVal value As RecordRef)
                Me.employeeField = value
            End Set
        End Property

        '''<remarks/>
        Public Property salesRole() As RecordRef
            Get
                Return Me.salesRoleField
            End Get
            Set(ByVal value As RecordRef)
                Me.salesRoleField = value
            End Set
        End Property

        '''<remarks/>
        Public Property isPrimary() As Boolean
            Get
                Return Me.isPrimaryField
            End Get
            Set(ByVal value As Boolean)
                ' Setting isPrimary to True is not enough on its own to send it;
                ' isPrimarySpecified must also be True.
                Me.isPrimaryField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property isPrimarySpecified() As Boolean
            Get
                Return Me.isPrimaryFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isPrimaryFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property contribution() As Double
            Get
                Return Me.contributionField
            End Get
            Set(ByVal value As Double)
                Me.contributionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property contributionSpecified() As Boolean
            Get
                Return Me.contributionFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.contributionFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ReturnAuthorizationPartnersList

        ''' <summary>
        ''' Partners entries are flattened the same way as salesTeam: each array element is written
        ''' as a repeated partners element with no wrapper.
        ''' </summary>
        Private partnersField() As Partners

        ''' <summary>
        ''' Attribute with a declared default of True; see the constructor below.
        ''' </summary>
        Private replaceAllField As Boolean

        '''<remarks/>
        Public Sub New()
            ' XmlSerializer builds instances through this parameterless constructor, so the
            ' replaceAll value set below is the starting state for both new and deserialized
            ' lists.
            MyBase.New()
            ' Keeps the field equal to DefaultValue(true), so an untouched list omits the
            ' attribute and only an explicit False is sent.
            Me.replaceAllField = True
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("partners")>
        Public Property partners() As Partners()
            Get
                ' Returns the stored array itself; changes to its elements show up in the next
                ' serialized message.
                Return Me.partnersField
            End Get
            Set(ByVal value() As Partners)
                Me.partnersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set(ByVal value As Boolean)
                ' Assigning True again after False makes the attribute disappear from the next
                ' message, because True matches the default.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
End Namespace
