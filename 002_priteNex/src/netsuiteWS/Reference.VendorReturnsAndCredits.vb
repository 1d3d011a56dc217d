' Holds purchase-transaction data (return authorization expense and item lines, vendor credits,
' and their expense and item sublists) as property bags that XmlSerializer writes to XML and reads
' back. A VendorCredit record points to list wrappers. Each wrapper holds an array of line objects
' plus a replaceAll attribute, and each line refers to other records through RecordRef and to
' custom values through CustomFieldRef arrays. Value-type fields are paired with an XmlIgnore'd
' Specified flag. A caller must assign the value and then set its flag to True for it to be sent,
' while reading sets the flag when the element arrives. Every getter and setter only reads or
' writes its own backing field, with no validation, computation or copying.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' Expense line whose members match VendorCreditExpense below, name for name and type for type.
    ''' Serializable permits runtime serialization of instances, and DebuggerStepThrough makes the
    ''' debugger skip these one-line accessors. The XmlType namespace is the one the serializer uses
    ''' for this type's child elements, so XML in another namespace is not matched to these
    ''' properties on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorReturnAuthorizationExpense
        
        ''' <summary>
        ''' Long element paired with orderLineFieldSpecified below. A Long defaults to 0, so without
        ''' the flag the serializer could not tell a real order line of 0 from one the caller never
        ''' set.
        ''' </summary>
        Private orderLineField As Long
        
        ''' <summary>
        ''' Starts False, which keeps orderLine out of the XML. XmlSerializer sets it True while
        ''' reading when an orderLine element is present, and a caller must set it True itself
        ''' before orderLine can be sent.
        ''' </summary>
        Private orderLineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pairing as orderLine, but the two are separate elements, so setting
        ''' one flag leaves the other untouched.
        ''' </summary>
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members such as this RecordRef carry no Specified flag. The serializer
        ''' omits the element when the field is Nothing and writes it otherwise.
        ''' </summary>
        Private categoryField As RecordRef
        
        Private accountField As RecordRef
        
        ''' <summary>
        ''' Double amount. While amountFieldSpecified is False the element is skipped even if this
        ''' holds a nonzero value; the amount setter traces both cases.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        ''' <summary>
        ''' First of two tax rates, each with its own flag, so a line can send taxRate1 alone while
        ''' taxRate2 stays out of the XML.
        ''' </summary>
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored independently of amount and grossAmt. Nothing in this class derives one from
        ''' another, so what is sent is exactly what the caller assigned.
        ''' </summary>
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        ''' <summary>
        ''' String memo. Nothing omits the element, while an empty string is still written as an
        ''' empty memo element, so the two cases differ in the XML.
        ''' </summary>
        Private memoField As String
        
        Private departmentField As RecordRef
        
        ''' <summary>
        ''' Backs the property declared as [class]. The brackets only escape the Visual Basic
        ''' keyword, and the XML element is named class.
        ''' </summary>
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customerField As RecordRef
        
        ''' <summary>
        ''' Boolean pairs depend on the flag most, because False is both the default and a
        ''' meaningful value. isBillable = False reaches the XML only when isBillableFieldSpecified
        ''' is True.
        ''' </summary>
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        Private amortizationSchedField As RecordRef
        
        ''' <summary>
        ''' A Date defaults to the minimum DateTime value. The Specified flag is what keeps that
        ''' placeholder from being written as if it were a real start date.
        ''' </summary>
        Private amortizStartDateField As Date
        
        Private amortizStartDateFieldSpecified As Boolean
        
        Private amortizationEndDateField As Date
        
        Private amortizationEndDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as text rather than Double, so whatever string is assigned passes through without
        ''' numeric formatting or parsing, and Nothing omits the element.
        ''' </summary>
        Private amortizationResidualField As String
        
        ''' <summary>
        ''' Array of custom values, written inside a customFieldList wrapper element with one
        ''' customField child per entry. A Nothing array omits the wrapper entirely.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        '''<remarks/>
        Public Property orderLine() As Long
            Get
                ' Returns 0 when no orderLine was read or set. orderLineSpecified, not this value,
                ' tells a real zero apart from an absent element.
                Return Me.orderLineField
            End Get
            Set
                ' Assigning here leaves orderLineSpecified as it was, so code that fills a line
                ' must set both properties before serializing.
                Me.orderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. The serializer still finds it
                ' by the Specified naming pattern and checks it before writing orderLine.
                Return Me.orderLineFieldSpecified
            End Get
            Set
                ' The deserializer calls this with True when an orderLine element is read.
                ' Clearing it after a read makes the next write drop the element even though
                ' orderLine still holds the value.
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                ' Assigning a line number without also setting lineSpecified sends no line
                ' element, so the two properties must be set together.
                Me.lineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As RecordRef
            Get
                Return Me.categoryField
            End Get
            Set
                ' Stores the RecordRef object itself rather than a copy, so later edits to that
                ' object's members appear when this line is serialized.
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                ' Worked case: amount = 25.5 with amountSpecified left False serializes no amount
                ' element. Adding amountSpecified = True writes amount as 25.5, and amount = 0
                ' with the flag True sends an explicit zero.
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                ' After reading, True means the XML carried an amount element. False means it did
                ' not, and amount then reads 0.
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                ' No range or sign check is made, so any Double, including a negative one, is
                ' stored and, once taxRate1Specified is True, sent unchanged.
                Me.taxRate1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                ' grossAmt is not recalculated from amount or tax1Amt when either changes; each
                ' holds only what was last assigned or read.
                Me.grossAmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                ' Strings take no flag. Assigning Nothing removes memo from the next
                ' serialization, and assigning any non-Nothing value, empty included, puts it
                ' back.
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                ' Returns the stored RecordRef object itself, so editing its members also changes
                ' this line's class reference.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                ' Trace: isBillable = False with isBillableSpecified False sends nothing, and with
                ' the flag True sends false explicitly. isBillable = True without the flag also
                ' sends nothing.
                Me.isBillableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationSched() As RecordRef
            Get
                Return Me.amortizationSchedField
            End Get
            Set
                Me.amortizationSchedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizStartDate() As Date
            Get
                Return Me.amortizStartDateField
            End Get
            Set
                ' Store the date, then set amortizStartDateSpecified = True. Start and end dates
                ' have separate flags, so a start date can go out with no end date.
                Me.amortizStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizStartDateSpecified() As Boolean
            Get
                Return Me.amortizStartDateFieldSpecified
            End Get
            Set
                Me.amortizStartDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationEndDate() As Date
            Get
                Return Me.amortizationEndDateField
            End Get
            Set
                ' An end date earlier than amortizStartDate is not rejected here; the two dates
                ' are stored and sent as assigned.
                Me.amortizationEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizationEndDateSpecified() As Boolean
            Get
                Return Me.amortizationEndDateFieldSpecified
            End Get
            Set
                Me.amortizationEndDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationResidual() As String
            Get
                Return Me.amortizationResidualField
            End Get
            Set
                Me.amortizationResidualField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Hands back the array itself, not a copy, so editing entries through the returned
                ' reference changes this object.
                Return Me.customFieldListField
            End Get
            Set
                ' Keeps the caller's array by reference. An empty array still produces an empty
                ' customFieldList wrapper, whereas Nothing omits it.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorReturnAuthorizationItemList
        
        ''' <summary>
        ''' Items are written flat, as repeated item elements directly under the list element with
        ''' no inner wrapper, because the property uses XmlElement rather than XmlArray. On read,
        ''' the serializer builds the array from every item element it finds.
        ''' </summary>
        Private itemField() As VendorReturnAuthorizationItem
        
        ''' <summary>
        ''' Initialized True to match the DefaultValue on replaceAll. That agreement makes an absent
        ''' attribute on read and an omitted attribute on write mean the same value.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As VendorReturnAuthorizationItem()
            Get
                ' Returns the stored array reference, so changing an entry edits the very list
                ' that will be serialized.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' XmlAttribute writes this as an attribute of the list element rather than a
                ' child. Because of DefaultValue(True), the serializer leaves the attribute out
                ' while the value is True and writes replaceAll="false" only after a caller sets
                ' False.
                Return Me.replaceAllField
            End Get
            Set
                ' A read with no replaceAll attribute never calls this setter, so the field keeps
                ' its True initializer.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorReturnAuthorizationItem
        
        ''' <summary>
        ''' RecordRef naming the item on this line. It is a single reference, unrelated to the item
        ''' arrays in the list wrappers, which hold whole line objects.
        ''' </summary>
        Private itemField As RecordRef
        
        ''' <summary>
        ''' Plain string sent exactly as assigned; Nothing omits the vendorName element.
        ''' </summary>
        Private vendorNameField As String
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Item lines carry both line and orderLine, each with its own flag, so either can be sent
        ''' while the other is left out.
        ''' </summary>
        Private orderLineField As Long
        
        Private orderLineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Double quantity, so fractional quantities can be stored. Zero is sent only when
        ''' quantityFieldSpecified is True.
        ''' </summary>
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' Nested InventoryDetail object, written as a child element when set and omitted when
        ''' Nothing. It has no Specified flag because it is a reference type.
        ''' </summary>
        Private inventoryDetailField As InventoryDetail
        
        ''' <summary>
        ''' Written as a serialNumbersList wrapper holding one recordRef element per entry, in the
        ''' namespace given on the property. Null entries are not written as nil elements.
        ''' </summary>
        Private serialNumbersListField() As RecordRef
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Bin numbers travel as one string; this class neither splits nor joins them.
        ''' </summary>
        Private binNumbersField As String
        
        ''' <summary>
        ''' Unlike amount, the rate is a String, sent exactly as text, and nothing keeps amount
        ''' equal to quantity times rate. Example: quantity 3 with rate "12.50" leaves amount at 0
        ''' until 37.5 is assigned and amountSpecified is set True.
        ''' </summary>
        Private rateField As String
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        ''' <summary>
        ''' Options use the same customField item name and namespace as customFieldList but sit
        ''' under their own options wrapper element, so the two arrays stay apart in the XML.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customerField As RecordRef
        
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        ''' <summary>
        ''' isClosed and isDropShipment follow the Boolean-plus-flag rule, so a False value is sent
        ''' only when the matching flag is True.
        ''' </summary>
        Private isClosedField As Boolean
        
        Private isClosedFieldSpecified As Boolean
        
        Private amortizationSchedField As RecordRef
        
        Private isDropShipmentField As Boolean
        
        Private isDropShipmentFieldSpecified As Boolean
        
        ''' <summary>
        ''' As on the expense line, the default Date here is the minimum DateTime value, and
        ''' amortizStartDateFieldSpecified keeps it from being sent by accident.
        ''' </summary>
        Private amortizStartDateField As Date
        
        Private amortizStartDateFieldSpecified As Boolean
        
        Private amortizationEndDateField As Date
        
        Private amortizationEndDateFieldSpecified As Boolean
        
        Private amortizationResidualField As String
        
        Private customFieldListField() As CustomFieldRef
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vendorName() As String
            Get
                Return Me.vendorNameField
            End Get
            Set
                Me.vendorNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderLine() As Long
            Get
                Return Me.orderLineField
            End Get
            Set
                Me.orderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                Return Me.orderLineFieldSpecified
            End Get
            Set
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                ' Trace: quantity = 2.5 with quantitySpecified = True writes a quantity element of
                ' 2.5. With the flag left False nothing is written, and reading XML without that
                ' element yields quantity 0 with the flag False.
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property inventoryDetail() As InventoryDetail
            Get
                ' Returns the same InventoryDetail instance that was stored; nothing is cloned on
                ' the way out.
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property serialNumbersList() As RecordRef()
            Get
                Return Me.serialNumbersListField
            End Get
            Set
                ' Keeps the caller's array by reference. An empty array writes an empty
                ' serialNumbersList wrapper, while Nothing writes none.
                Me.serialNumbersListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                Me.binNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As String
            Get
                ' Returns the stored text unchanged, including Nothing when no rate element was
                ' read.
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                Me.grossAmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property options() As CustomFieldRef()
            Get
                Return Me.optionsField
            End Get
            Set
                ' Assigning Nothing drops the options wrapper from the next serialization. Its
                ' entries are independent of those in customFieldList.
                Me.optionsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                Me.isBillableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isClosed() As Boolean
            Get
                Return Me.isClosedField
            End Get
            Set
                ' Assigning here leaves isClosedSpecified unchanged, so a value set locally is not
                ' sent until the flag is also set True.
                Me.isClosedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isClosedSpecified() As Boolean
            Get
                Return Me.isClosedFieldSpecified
            End Get
            Set
                Me.isClosedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationSched() As RecordRef
            Get
                Return Me.amortizationSchedField
            End Get
            Set
                Me.amortizationSchedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isDropShipment() As Boolean
            Get
                Return Me.isDropShipmentField
            End Get
            Set
                ' The same rule holds here: isDropShipment = True still produces no element unless
                ' isDropShipmentSpecified is True.
                Me.isDropShipmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDropShipmentSpecified() As Boolean
            Get
                Return Me.isDropShipmentFieldSpecified
            End Get
            Set
                Me.isDropShipmentFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizStartDate() As Date
            Get
                Return Me.amortizStartDateField
            End Get
            Set
                Me.amortizStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizStartDateSpecified() As Boolean
            Get
                Return Me.amortizStartDateFieldSpecified
            End Get
            Set
                Me.amortizStartDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationEndDate() As Date
            Get
                Return Me.amortizationEndDateField
            End Get
            Set
                Me.amortizationEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizationEndDateSpecified() As Boolean
            Get
                Return Me.amortizationEndDateFieldSpecified
            End Get
            Set
                Me.amortizationEndDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationResidual() As String
            Get
                Return Me.amortizationResidualField
            End Get
            Set
                Me.amortizationResidualField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCredit
        Inherits Record
        
        ''' <summary>
        ''' Unlike the line classes, this record derives from Record and declares internalId and
        ''' externalId as XML attributes. Its dates, amounts and Booleans use the same Specified
        ''' pairing as the lines.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has its own flag, separate from createdDate, so XML carrying only one of the two
        ''' timestamps leaves the other flag False after a read.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customFormField As RecordRef
        
        Private accountField As RecordRef
        
        ''' <summary>
        ''' unApplied, applied and total are stored independently. No member recomputes one from the
        ''' others, so each holds whatever was last assigned or read.
        ''' </summary>
        Private unAppliedField As Double
        
        Private unAppliedFieldSpecified As Boolean
        
        ''' <summary>
        ''' This RecordRef and the Address object in billingAddress are separate members, and
        ''' setting one does not fill in the other.
        ''' </summary>
        Private billAddressListField As RecordRef
        
        ''' <summary>
        ''' Boolean with a flag, so autoApply = False is sent only after autoApplySpecified is set
        ''' True; the setter below traces the cases.
        ''' </summary>
        Private autoApplyField As Boolean
        
        Private autoApplyFieldSpecified As Boolean
        
        Private appliedField As Double
        
        Private appliedFieldSpecified As Boolean
        
        ''' <summary>
        ''' transactionNumber and tranId are two independent strings, each omitted when Nothing. No
        ''' member copies one into the other.
        ''' </summary>
        Private transactionNumberField As String
        
        Private tranIdField As String
        
        Private createdFromField As RecordRef
        
        Private entityField As RecordRef
        
        Private totalField As Double
        
        Private totalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept apart from total with its own flag, so either can be sent without the other.
        ''' </summary>
        Private userTotalField As Double
        
        Private userTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' The currency reference and the currencyName string are independent, and nothing keeps
        ''' the name in step with the reference.
        ''' </summary>
        Private currencyField As RecordRef
        
        Private currencyNameField As String
        
        Private billingAddressField As Address
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reads as 0 when no exchangeRate element arrived. Check exchangeRateSpecified before
        ''' using the value from a read, and before dividing by it.
        ''' </summary>
        Private exchangeRateField As Double
        
        Private exchangeRateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        ''' <summary>
        ''' expenseList, itemList and applyList are wrapper objects, each omitted when Nothing. When
        ''' present, each carries its own replaceAll attribute alongside its lines.
        ''' </summary>
        Private expenseListField As VendorCreditExpenseList
        
        Private itemListField As VendorCreditItemList
        
        Private applyListField As VendorCreditApplyList
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' internalId and externalId are written as attributes on the record element rather than as
        ''' child elements, and each is omitted when Nothing.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        '''<remarks/>
        Public Property createdDate() As Date
            Get
                ' Returns the minimum DateTime value when no createdDate was received;
                ' createdDateSpecified tells that case apart from a real date.
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property unApplied() As Double
            Get
                Return Me.unAppliedField
            End Get
            Set
                Me.unAppliedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unAppliedSpecified() As Boolean
            Get
                Return Me.unAppliedFieldSpecified
            End Get
            Set
                Me.unAppliedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billAddressList() As RecordRef
            Get
                Return Me.billAddressListField
            End Get
            Set
                Me.billAddressListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property autoApply() As Boolean
            Get
                Return Me.autoApplyField
            End Get
            Set
                ' Trace: autoApply = True with autoApplySpecified False writes nothing. Setting
                ' the flag True then writes autoApply as true, and autoApply = False with the flag
                ' True writes false.
                Me.autoApplyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property autoApplySpecified() As Boolean
            Get
                Return Me.autoApplyFieldSpecified
            End Get
            Set
                Me.autoApplyFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applied() As Double
            Get
                Return Me.appliedField
            End Get
            Set
                Me.appliedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property appliedSpecified() As Boolean
            Get
                Return Me.appliedFieldSpecified
            End Get
            Set
                Me.appliedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionNumber() As String
            Get
                Return Me.transactionNumberField
            End Get
            Set
                Me.transactionNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property createdFrom() As RecordRef
            Get
                Return Me.createdFromField
            End Get
            Set
                Me.createdFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                ' Worked case: total = 150 with totalSpecified = True sends 150. Later changes to
                ' the line arrays do not update this value.
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userTotal() As Double
            Get
                Return Me.userTotalField
            End Get
            Set
                Me.userTotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property userTotalSpecified() As Boolean
            Get
                Return Me.userTotalFieldSpecified
            End Get
            Set
                Me.userTotalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currencyName() As String
            Get
                Return Me.currencyNameField
            End Get
            Set
                Me.currencyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingAddress() As Address
            Get
                Return Me.billingAddressField
            End Get
            Set
                Me.billingAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                ' Assigning a date here without setting tranDateSpecified to True means no
                ' tranDate element is written.
                Me.tranDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseList() As VendorCreditExpenseList
            Get
                Return Me.expenseListField
            End Get
            Set
                ' Stores the wrapper by reference, so lines placed in its expense array after this
                ' call are still serialized with the record.
                Me.expenseListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemList() As VendorCreditItemList
            Get
                Return Me.itemListField
            End Get
            Set
                Me.itemListField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property applyList() As VendorCreditApplyList
            Get
                Return Me.applyListField
            End Get
            Set
                Me.applyListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Holds Nothing when the record element had no internalId attribute on read;
                ' otherwise it holds the attribute text.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Any string is accepted, and the value is written as an attribute whenever it is
                ' not Nothing.
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCreditExpenseList
        
        ''' <summary>
        ''' Expense lines are written as repeated expense elements directly under the list element,
        ''' with no further wrapper, because of the XmlElement attribute on the property.
        ''' </summary>
        Private expenseField() As VendorCreditExpense
        
        ''' <summary>
        ''' Same True initializer as the other list wrappers, matching the DefaultValue(True) on
        ''' replaceAll so omitted and default agree.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("expense")>  _
        Public Property expense() As VendorCreditExpense()
            Get
                Return Me.expenseField
            End Get
            Set
                Me.expenseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' Serialized as an attribute only when False, since True equals the declared
                ' default and is left out.
                Return Me.replaceAllField
            End Get
            Set
                ' Not called on read when the attribute is absent, so an unmarked list comes back
                ' with replaceAll True.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCreditExpense
        
        ''' <summary>
        ''' Same layout as VendorReturnAuthorizationExpense but a separate type, so an instance of
        ''' one cannot be placed in the other's list.
        ''' </summary>
        Private orderLineField As Long
        
        Private orderLineFieldSpecified As Boolean
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        Private categoryField As RecordRef
        
        Private accountField As RecordRef
        
        ''' <summary>
        ''' Double amount with a flag, so a zero amount is sent only when amountFieldSpecified is
        ''' True.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        ''' <summary>
        ''' grossAmt is not derived here. Amount 100 with tax1Amt 8 leaves grossAmt at 0 until 108
        ''' is assigned and grossAmtSpecified is set True.
        ''' </summary>
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customerField As RecordRef
        
        ''' <summary>
        ''' A False value is sent only with isBillableFieldSpecified True, as on the other line
        ''' types.
        ''' </summary>
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        Private amortizationSchedField As RecordRef
        
        Private amortizStartDateField As Date
        
        Private amortizStartDateFieldSpecified As Boolean
        
        Private amortizationEndDateField As Date
        
        Private amortizationEndDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text rather than a number, sent verbatim when not Nothing.
        ''' </summary>
        Private amortizationResidualField As String
        
        Private customFieldListField() As CustomFieldRef
        
        '''<remarks/>
        Public Property orderLine() As Long
            Get
                Return Me.orderLineField
            End Get
            Set
                ' Does not touch orderLineSpecified; set that flag too or the order line is left
                ' out of the XML.
                Me.orderLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property orderLineSpecified() As Boolean
            Get
                Return Me.orderLineFieldSpecified
            End Get
            Set
                Me.orderLineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As RecordRef
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                ' Example: amount = 40 followed by amountSpecified = True writes 40. Skipping the
                ' second step sends no amount at all.
                Me.amountField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                ' Reading sets this True when an amount element is present. Clearing it before
                ' re-sending drops the amount from the next request.
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                ' Overwrites only grossAmt; amount and tax1Amt keep their own values.
                Me.grossAmtField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                ' isBillable = False with the flag True sends false explicitly; with the flag
                ' False nothing is sent.
                Me.isBillableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationSched() As RecordRef
            Get
                Return Me.amortizationSchedField
            End Get
            Set
                Me.amortizationSchedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizStartDate() As Date
            Get
                Return Me.amortizStartDateField
            End Get
            Set
                ' Set amortizStartDateSpecified = True after this, or the date stays out of the
                ' XML.
                Me.amortizStartDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizStartDateSpecified() As Boolean
            Get
                Return Me.amortizStartDateFieldSpecified
            End Get
            Set
                Me.amortizStartDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationEndDate() As Date
            Get
                Return Me.amortizationEndDateField
            End Get
            Set
                Me.amortizationEndDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amortizationEndDateSpecified() As Boolean
            Get
                Return Me.amortizationEndDateFieldSpecified
            End Get
            Set
                Me.amortizationEndDateFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property amortizationResidual() As String
            Get
                Return Me.amortizationResidualField
            End Get
            Set
                Me.amortizationResidualField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the stored array itself, not a copy, and Nothing when no customFieldList
                ' element was read.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:purchases_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class VendorCreditItemList
        
        ''' <summary>
        ''' Each entry becomes one item element directly under the list element. Nothing writes the
        ''' list element with no items.
        ''' </summary>
        Private itemField() As VendorCreditItem
        
        ''' <summary>
        ''' Initialized True so the field agrees with the DefaultValue(True) on replaceAll.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As VendorCreditItem()
            Get
                ' Returns the stored array reference; editing entries changes what will be
                ' serialized.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' Written as an attribute only when False, because True matches DefaultValue(True)
                ' and is left out.
                Return Me.replaceAllField
            End Get
            Set
                ' When the attribute is absent on read this setter is not called, so the True
                ' initializer stands.
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
End Namespace
