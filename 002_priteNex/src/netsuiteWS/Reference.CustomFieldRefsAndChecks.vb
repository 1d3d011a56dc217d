' Defines the XML-serializable data classes that carry custom field values and check transactions
' for the web service, including expense lines, item lines, inventory detail and landed cost. Each
' class is a plain property bag: every property reads or writes one private field, and the
' XmlSerializer attributes decide element names, XML attributes and namespaces. On the sending
' path, a caller builds a Check, hangs CheckExpenseList and CheckItemList rows off it, and fills
' their RecordRef links and CustomFieldRef arrays before the serializer turns the graph into XML.
' On the receiving path, deserialization fills the same fields from a response. Optional
' value-type members are paired with a Specified flag that the serializer reads to decide whether
' to write the element, so a value set without its flag is silently left out. No class here
' validates, computes or cross-checks anything, so required fields, totals and consistency between
' lines are left to the caller and the remote service.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' Custom field holding several list or record selections at once. It shares the CustomFieldRef
    ''' base with the single-value variants below, so it can sit in any customFieldList or options
    ''' array typed as CustomFieldRef().
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class MultiSelectCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Holds Nothing until assigned. When it is Nothing, the serializer writes no value
        ''' elements, so an unset field and an empty selection look the same on the wire.
        ''' </summary>
        Private valueField() As ListOrRecordRef
        
        ''' <summary>
        ''' Because XmlElement is used rather than XmlArray, each entry becomes its own sibling
        ''' value element directly under the custom field, with no wrapper. Three selections produce
        ''' three value elements in a row. Replacing the array replaces the whole selection, since
        ''' the getter hands back the stored array itself and not a copy.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("value")>  _
        Public Property value() As ListOrRecordRef()
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lightweight pointer to a list entry or a record. It is the element type used by the select
    ''' and multi-select custom fields. Only name travels as a child element; the three identifiers
    ''' travel as XML attributes on the same element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ListOrRecordRef
        
        ''' <summary>
        ''' Display text for the referenced entry. Being a reference type, it is omitted from the
        ''' XML when left Nothing.
        ''' </summary>
        Private nameField As String
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Private typeIdField As String
        
        ''' <summary>
        ''' Carries no XML attribute marker, so it is written as a child element named name in the
        ''' type's namespace, not as an attribute.
        ''' </summary>
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute rather than a child element, and dropped entirely when
        ''' Nothing. A reference with internalId "12" and nothing else becomes a single empty
        ''' element carrying only that attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Alternative identifier carried as an XML attribute. It is set independently of
        ''' internalId, and nothing here requires one or the other.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also an attribute. Because all three identifiers are independent strings, a caller may
        ''' fill any combination, and the class passes them through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property typeId() As String
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field that points at exactly one list entry or record. It holds one ListOrRecordRef
    ''' instead of the array used by MultiSelectCustomFieldRef.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SelectCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' When left Nothing, no value element is written, because reference-type members without
        ''' IsNullable are omitted by the serializer.
        ''' </summary>
        Private valueField As ListOrRecordRef
        
        ''' <summary>
        ''' Unlike the multi-select variant, this property has no XmlElement override, so it
        ''' serializes under its own property name, value, as a single nested element.
        ''' </summary>
        Public Property value() As ListOrRecordRef
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field whose value is a Date. No valueSpecified companion exists, so the serializer
    ''' writes the value element whether or not a caller assigned it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class DateCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Defaults to Date.MinValue. A DateCustomFieldRef that is created but never given a date
        ''' still sends that minimum date rather than leaving the value out.
        ''' </summary>
        Private valueField As Date
        
        Public Property value() As Date
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field carrying free text. Because String is a reference type, a Nothing value is
    ''' omitted instead of being sent as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class StringCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' An empty string and Nothing serialize differently: empty produces an empty value
        ''' element, while Nothing produces none.
        ''' </summary>
        Private valueField As String
        
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field carrying a checkbox-style flag. With no Specified companion, False is still
    ''' written out, so there is no way to send this field without a value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BooleanCustomFieldRef
        Inherits CustomFieldRef
        
        Private valueField As Boolean
        
        Public Property value() As Boolean
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field carrying a floating-point number. An unassigned instance sends 0, because the
    ''' Double default is serialized like any other value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class DoubleCustomFieldRef
        Inherits CustomFieldRef
        
        ''' <summary>
        ''' Stored as Double, so decimal amounts such as 0.1 carry binary rounding. Any
        ''' exact-decimal handling is left to the caller.
        ''' </summary>
        Private valueField As Double
        
        Public Property value() As Double
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom field carrying a 64-bit integer. As with the other value-type variants, the default 0
    ''' is always written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class LongCustomFieldRef
        Inherits CustomFieldRef
        
        Private valueField As Long
        
        Public Property value() As Long
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A check transaction record, placed in the bank transactions namespace, so its own child
    ''' elements are qualified there. Custom field entries inside it switch to the core namespace
    ''' through their array attribute. Header fields sit directly on the record, while the expense,
    ''' item and landed cost lines hang off three list objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class Check
        Inherits Record
        
        ''' <summary>
        ''' Each value-type member below that is followed by a matching ...FieldSpecified Boolean is
        ''' optional on the wire. The serializer writes it only while the flag is True, and sets the
        ''' flag True when it reads the element from a response.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Starts False, so a freshly constructed Check sends no createdDate even though
        ''' createdDateField holds Date.MinValue.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string with no enumeration, so any text is passed through unchecked.
        ''' </summary>
        Private statusField As String
        
        ''' <summary>
        ''' RecordRef links, such as this form and the account, entity and subsidiary fields below,
        ''' are optional simply by being Nothing. They need no Specified flag.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private accountField As RecordRef
        
        ''' <summary>
        ''' balance, exchangeRate and the tax and user totals are all stored as given. Nothing here
        ''' recomputes them from the expense or item lines.
        ''' </summary>
        Private balanceField As Double
        
        Private balanceFieldSpecified As Boolean
        
        Private entityField As RecordRef
        
        Private addressField As String
        
        Private subsidiaryField As RecordRef
        
        Private postingPeriodField As RecordRef
        
        Private tranDateField As Date
        
        Private tranDateFieldSpecified As Boolean
        
        Private currencyField As RecordRef
        
        Private voidJournalField As RecordRef
        
        Private exchangeRateField As Double
        
        Private exchangeRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Boolean flags toBePrinted, landedCostPerLine and billPay each have their own
        ''' Specified companion. That companion is what lets False be sent explicitly, as distinct
        ''' from the flag being left out.
        ''' </summary>
        Private toBePrintedField As Boolean
        
        Private toBePrintedFieldSpecified As Boolean
        
        Private tranIdField As String
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
        Private taxTotalField As Double
        
        Private taxTotalFieldSpecified As Boolean
        
        Private classField As RecordRef
        
        Private tax2TotalField As Double
        
        Private tax2TotalFieldSpecified As Boolean
        
        Private locationField As RecordRef
        
        Private userTotalField As Double
        
        Private userTotalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Enum-typed member. Its unassigned value is the enum's first member, which is sent only
        ''' if landedCostMethodSpecified is also set.
        ''' </summary>
        Private landedCostMethodField As LandedCostMethod
        
        Private landedCostMethodFieldSpecified As Boolean
        
        Private landedCostPerLineField As Boolean
        
        Private landedCostPerLineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain string alongside tranId. Neither one is generated or checked here.
        ''' </summary>
        Private transactionNumberField As String
        
        ''' <summary>
        ''' The three line collections are wrapper objects rather than bare arrays, so each can
        ''' carry its own replaceAll attribute next to its rows.
        ''' </summary>
        Private expenseListField As CheckExpenseList
        
        Private itemListField As CheckItemList
        
        Private landedCostsListField As CheckLandedCostList
        
        Private billPayField As Boolean
        
        Private billPayFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds a mix of the CustomFieldRef subclasses in any order. Entries are serialized in
        ''' array order.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Record identifiers, written as XML attributes on the check element itself.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        ''' <summary>
        ''' Holds whatever the caller or a response put there. Setting it does not touch
        ''' createdDateSpecified, so a caller who assigns a date must also set that flag for the
        ''' date to be sent.
        ''' </summary>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer only consults it by its
        ''' name pattern. Renaming either this property or createdDate breaks the pairing, and the
        ''' date would then be written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same date-plus-flag pairing as createdDate. After deserialization,
        ''' lastModifiedDateSpecified tells whether the response actually contained the element.
        ''' </summary>
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting balance to 250.75 alone sends nothing. Setting balanceSpecified to True
        ''' as well sends a balance element holding 250.75.
        ''' </summary>
        Public Property balance() As Double
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also becomes True on deserialization when a balance element was read. A caller can
        ''' therefore tell a returned 0 apart from an absent balance.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property balanceSpecified() As Boolean
            Get
                Return Me.balanceFieldSpecified
            End Get
            Set
                Me.balanceFieldSpecified = value
            End Set
        End Property
        
        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
            End Set
        End Property
        
        Public Property address() As String
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Left at Date.MinValue and unsent until tranDateSpecified is True. There is no default to
        ''' today's date.
        ''' </summary>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        Public Property voidJournal() As RecordRef
            Get
                Return Me.voidJournalField
            End Get
            Set
                Me.voidJournalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of currency. Setting a currency RecordRef does not fill or require a rate
        ''' here.
        ''' </summary>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter only stores the value. To send False explicitly, toBePrintedSpecified must be
        ''' True as well.
        ''' </summary>
        Public Property toBePrinted() As Boolean
            Get
                Return Me.toBePrintedField
            End Get
            Set
                Me.toBePrintedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property toBePrintedSpecified() As Boolean
            Get
                Return Me.toBePrintedFieldSpecified
            End Get
            Set
                Me.toBePrintedFieldSpecified = value
            End Set
        End Property
        
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' taxTotal and tax2Total are separate optional doubles, each with its own flag, so either
        ''' can be sent without the other.
        ''' </summary>
        Public Property taxTotal() As Double
            Get
                Return Me.taxTotalField
            End Get
            Set
                Me.taxTotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxTotalSpecified() As Boolean
            Get
                Return Me.taxTotalFieldSpecified
            End Get
            Set
                Me.taxTotalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the VB keyword. The element is still named class in the XML,
        ''' both here and on the line classes.
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property tax2Total() As Double
            Get
                Return Me.tax2TotalField
            End Get
            Set
                Me.tax2TotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax2TotalSpecified() As Boolean
            Get
                Return Me.tax2TotalFieldSpecified
            End Get
            Set
                Me.tax2TotalFieldSpecified = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored verbatim like the other totals. Sending it requires userTotalSpecified.
        ''' </summary>
        Public Property userTotal() As Double
            Get
                Return Me.userTotalField
            End Get
            Set
                Me.userTotalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property userTotalSpecified() As Boolean
            Get
                Return Me.userTotalFieldSpecified
            End Get
            Set
                Me.userTotalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is an enum value type, reading it when landedCostMethodSpecified is False
        ''' returns the enum default, not a sign that nothing was set.
        ''' </summary>
        Public Property landedCostMethod() As LandedCostMethod
            Get
                Return Me.landedCostMethodField
            End Get
            Set
                Me.landedCostMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property landedCostMethodSpecified() As Boolean
            Get
                Return Me.landedCostMethodFieldSpecified
            End Get
            Set
                Me.landedCostMethodFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with its own Specified flag. It is independent of landedCostsList and
        ''' landedCostMethod, and the class does not keep them consistent.
        ''' </summary>
        Public Property landedCostPerLine() As Boolean
            Get
                Return Me.landedCostPerLineField
            End Get
            Set
                Me.landedCostPerLineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property landedCostPerLineSpecified() As Boolean
            Get
                Return Me.landedCostPerLineFieldSpecified
            End Get
            Set
                Me.landedCostPerLineFieldSpecified = value
            End Set
        End Property
        
        Public Property transactionNumber() As String
            Get
                Return Me.transactionNumberField
            End Get
            Set
                Me.transactionNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing means no expenseList element is written at all. An empty wrapper instead sends
        ''' the element with its replaceAll handling.
        ''' </summary>
        Public Property expenseList() As CheckExpenseList
            Get
                Return Me.expenseListField
            End Get
            Set
                Me.expenseListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper pattern as expenseList, for item lines.
        ''' </summary>
        Public Property itemList() As CheckItemList
            Get
                Return Me.itemListField
            End Get
            Set
                Me.itemListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element is named landedCostsList, following the property name, while the wrapper
        ''' type is CheckLandedCostList.
        ''' </summary>
        Public Property landedCostsList() As CheckLandedCostList
            Get
                Return Me.landedCostsListField
            End Get
            Set
                Me.landedCostsListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' billPay and billPaySpecified follow the same pairing as the other optional flags.
        ''' </summary>
        Public Property billPay() As Boolean
            Get
                Return Me.billPayField
            End Get
            Set
                Me.billPayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property billPaySpecified() As Boolean
            Get
                Return Me.billPayFieldSpecified
            End Get
            Set
                Me.billPayFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem produces a customFieldList wrapper element in the check's namespace,
        ''' holding one customField element per entry in the core namespace. IsNullable False means
        ''' entries are not written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=False)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike InventoryAssignment further down, which sends internalId as an element, Check
        ''' sends it as an attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper around the check's expense rows, carrying a replaceAll attribute that applies to the
    ''' whole set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class CheckExpenseList
        
        ''' <summary>
        ''' Nothing or empty both yield no expense elements. The wrapper element can still be
        ''' written, carrying only its attribute when that differs from the default.
        ''' </summary>
        Private expenseField() As CheckExpense
        
        ''' <summary>
        ''' The initializer matches the DefaultValue of True declared on the property. A new list
        ''' therefore starts at True, and that value is not written.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        ''' <summary>
        ''' Each row is serialized as a repeated expense element directly inside the wrapper, in
        ''' array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expense")>  _
        Public Property expense() As CheckExpense()
            Get
                Return Me.expenseField
            End Get
            Set
                Me.expenseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(True) makes the serializer omit replaceAll while it is True and write
        ''' replaceAll="false" only when changed. If the attribute or the initializer were altered
        ''' alone, a fresh list would start sending the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One expense line of a check. It links account, category, classifications and customer by
    ''' RecordRef, and carries amounts and tax values as optional doubles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class CheckExpense
        
        ''' <summary>
        ''' Line number. It is stored as given and not kept in sequence with the row's position in
        ''' the array.
        ''' </summary>
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        ''' <summary>
        ''' category and account are both optional references. The class does not require either or
        ''' check that they agree.
        ''' </summary>
        Private categoryField As RecordRef
        
        Private accountField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private memoField As String
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customerField As RecordRef
        
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        Private taxCodeField As RecordRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' A caller who sets line without setting lineSpecified sends no line element, so the row
        ''' looks new rather than pointing at an existing line.
        ''' </summary>
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Becomes True after deserialization when a line element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        Public Property category() As RecordRef
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the caller's figure as is; nothing here derives it from grossAmt or the tax
        ''' fields.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: amount set to 40 with amountSpecified False sends no amount. The same row with
        ''' amountSpecified True sends an amount element holding 40.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional Boolean with its own flag, so False is sent only when isBillableSpecified is
        ''' True.
        ''' </summary>
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                Me.isBillableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' taxRate1, tax1Amt, taxRate2 and grossAmt are unrelated slots as far as this class goes.
        ''' For example, a rate of 10 with an amount of 40 does not fill tax1Amt or grossAmt.
        ''' </summary>
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only with grossAmtSpecified set. It is never recomputed from amount plus tax.
        ''' </summary>
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                Me.grossAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same serialization shape as Check.customFieldList: a wrapper element holding one
        ''' customField element per entry in the core namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=False)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper around the check's item rows. It mirrors CheckExpenseList, down to a replaceAll
    ''' attribute that defaults to True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class CheckItemList
        
        ''' <summary>
        ''' Rows are serialized as repeated item elements, in array order.
        ''' </summary>
        Private itemField() As CheckItem
        
        ''' <summary>
        ''' The initializer and the DefaultValue(True) below must agree. Otherwise the replaceAll
        ''' attribute is written for a list the caller never touched.
        ''' </summary>
        Private replaceAllField As Boolean = True
        
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As CheckItem()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when set to False, for the same reason as in CheckExpenseList.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         DefaultValueAttribute(True)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One item line of a check. It references the item and units by RecordRef, and can carry
    ''' nested inventory detail, landed cost, option fields and custom fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:bank_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class CheckItem
        
        ''' <summary>
        ''' The item reference is a plain optional RecordRef. Nothing here marks it as required.
        ''' </summary>
        Private itemField As RecordRef
        
        Private vendorNameField As String
        
        Private lineField As Long
        
        Private lineFieldSpecified As Boolean
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private unitsField As RecordRef
        
        ''' <summary>
        ''' Nested record for bin and serial assignments, sent as a full child structure when not
        ''' Nothing.
        ''' </summary>
        Private inventoryDetailField As InventoryDetail
        
        Private descriptionField As String
        
        ''' <summary>
        ''' binNumbers and serialNumbers are single strings, separate from the structured
        ''' inventoryDetail. Any delimiter format inside them is up to the caller.
        ''' </summary>
        Private binNumbersField As String
        
        Private serialNumbersField As String
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' rate is a String while amount is a Double, so no Specified flag is involved. The text is
        ''' passed through unparsed and is omitted only when Nothing.
        ''' </summary>
        Private rateField As String
        
        Private taxCodeField As RecordRef
        
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        ''' <summary>
        ''' options and customFieldList share the same element type and array item settings but
        ''' serialize under different wrapper names, so entries placed in one do not appear in the
        ''' other.
        ''' </summary>
        Private optionsField() As CustomFieldRef
        
        Private taxRate1Field As Double
        
        Private taxRate1FieldSpecified As Boolean
        
        Private taxRate2Field As Double
        
        Private taxRate2FieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private grossAmtField As Double
        
        Private grossAmtFieldSpecified As Boolean
        
        Private classField As RecordRef
        
        Private tax1AmtField As Double
        
        Private tax1AmtFieldSpecified As Boolean
        
        Private locationField As RecordRef
        
        Private customerField As RecordRef
        
        Private isBillableField As Boolean
        
        Private isBillableFieldSpecified As Boolean
        
        Private landedCostField As LandedCost
        
        Private customFieldListField() As CustomFieldRef
        
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        Public Property vendorName() As String
            Get
                Return Me.vendorNameField
            End Get
            Set
                Me.vendorNameField = value
            End Set
        End Property
        
        Public Property line() As Long
            Get
                Return Me.lineField
            End Get
            Set
                Me.lineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lineSpecified() As Boolean
            Get
                Return Me.lineFieldSpecified
            End Get
            Set
                Me.lineFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional; sent only together with quantitySpecified. It is stored independently of
        ''' amount and rate.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        Public Property units() As RecordRef
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A reference to a whole nested object, not a copy. Changes made to the returned
        ''' InventoryDetail after assignment still show up when the check is serialized.
        ''' </summary>
        Public Property inventoryDetail() As InventoryDetail
            Get
                Return Me.inventoryDetailField
            End Get
            Set
                Me.inventoryDetailField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property binNumbers() As String
            Get
                Return Me.binNumbersField
            End Get
            Set
                Me.binNumbersField = value
            End Set
        End Property
        
        Public Property serialNumbers() As String
            Get
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date paired with expirationDateSpecified, following the same rule as the check-level
        ''' dates.
        ''' </summary>
        Public Property expirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property expirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning "12.50" sends a rate element with that exact text. Assigning Nothing
        ''' leaves rate out.
        ''' </summary>
        Public Property rate() As String
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        Public Property taxCode() As RecordRef
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
            End Set
        End Property
        
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an options wrapper in the line's namespace, holding customField elements
        ''' in the core namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=False)>  _
        Public Property options() As CustomFieldRef()
            Get
                Return Me.optionsField
            End Get
            Set
                Me.optionsField = value
            End Set
        End Property
        
        Public Property taxRate1() As Double
            Get
                Return Me.taxRate1Field
            End Get
            Set
                Me.taxRate1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate1Specified() As Boolean
            Get
                Return Me.taxRate1FieldSpecified
            End Get
            Set
                Me.taxRate1FieldSpecified = value
            End Set
        End Property
        
        Public Property taxRate2() As Double
            Get
                Return Me.taxRate2Field
            End Get
            Set
                Me.taxRate2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property taxRate2Specified() As Boolean
            Get
                Return Me.taxRate2FieldSpecified
            End Get
            Set
                Me.taxRate2FieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property grossAmt() As Double
            Get
                Return Me.grossAmtField
            End Get
            Set
                Me.grossAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property grossAmtSpecified() As Boolean
            Get
                Return Me.grossAmtFieldSpecified
            End Get
            Set
                Me.grossAmtFieldSpecified = value
            End Set
        End Property
        
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property tax1Amt() As Double
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax1AmtSpecified() As Boolean
            Get
                Return Me.tax1AmtFieldSpecified
            End Get
            Set
                Me.tax1AmtFieldSpecified = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                Me.isBillableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional nested LandedCost record, written only when not Nothing.
        ''' </summary>
        Public Property landedCost() As LandedCost
            Get
                Return Me.landedCostField
            End Get
            Set
                Me.landedCostField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Line-level custom fields, written separately from the options array above.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=False)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record holding the inventory assignment rows for one item line, plus an optional form
    ''' reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryDetail
        Inherits Record
        
        ''' <summary>
        ''' When Nothing, no inventoryAssignmentList element is sent.
        ''' </summary>
        Private inventoryAssignmentListField As InventoryAssignmentList
        
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' Returns the stored list object itself, so rows added through it remain part of this
        ''' detail.
        ''' </summary>
        Public Property inventoryAssignmentList() As InventoryAssignmentList
            Get
                Return Me.inventoryAssignmentListField
            End Get
            Set
                Me.inventoryAssignmentListField = value
            End Set
        End Property
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for inventory assignment rows. Unlike the check line lists, its replaceAll defaults
    ''' to False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryAssignmentList
        
        ''' <summary>
        ''' Rows serialize as repeated inventoryAssignment elements, in array order.
        ''' </summary>
        Private inventoryAssignmentField() As InventoryAssignment
        
        ''' <summary>
        ''' Matches DefaultValue(False), so a fresh list sends no replaceAll attribute. Only an
        ''' explicit True is written.
        ''' </summary>
        Private replaceAllField As Boolean = False
        
        <System.Xml.Serialization.XmlElementAttribute("inventoryAssignment")>  _
        Public Property inventoryAssignment() As InventoryAssignment()
            Get
                Return Me.inventoryAssignmentField
            End Get
            Set
                Me.inventoryAssignmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to True is the only way the attribute appears in the XML for this list
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         DefaultValueAttribute(False)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One inventory assignment row. It holds issue and receipt numbers, source and target bins,
    ''' and optional quantity and date values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryAssignment
        
        Private internalIdField As String
        
        Private issueInventoryNumberField As RecordRef
        
        Private receiptInventoryNumberField As String
        
        Private binNumberField As RecordRef
        
        Private toBinNumberField As RecordRef
        
        Private quantityField As Double
        
        Private quantityFieldSpecified As Boolean
        
        Private expirationDateField As Date
        
        Private expirationDateFieldSpecified As Boolean
        
        Private quantityAvailableField As Double
        
        Private quantityAvailableFieldSpecified As Boolean
        
        ''' <summary>
        ''' No XmlAttribute marker, so internalId here is a child element, unlike the attribute form
        ''' on Check and ListOrRecordRef.
        ''' </summary>
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The issue side is a RecordRef, while receiptInventoryNumber is free text. A caller
        ''' supplies a reference when issuing and a string when receiving.
        ''' </summary>
        Public Property issueInventoryNumber() As RecordRef
            Get
                Return Me.issueInventoryNumberField
            End Get
            Set
                Me.issueInventoryNumberField = value
            End Set
        End Property
        
        Public Property receiptInventoryNumber() As String
            Get
                Return Me.receiptInventoryNumberField
            End Get
            Set
                Me.receiptInventoryNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' binNumber and toBinNumber are separate optional references, with no check that they
        ''' differ.
        ''' </summary>
        Public Property binNumber() As RecordRef
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property
        
        Public Property toBinNumber() As RecordRef
            Get
                Return Me.toBinNumberField
            End Get
            Set
                Me.toBinNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only with quantitySpecified. Otherwise the row carries no quantity, not a zero.
        ''' </summary>
        Public Property quantity() As Double
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantitySpecified() As Boolean
            Get
                Return Me.quantityFieldSpecified
            End Get
            Set
                Me.quantityFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date paired with expirationDateSpecified, so Date.MinValue is not sent by accident.
        ''' </summary>
        Public Property expirationDate() As Date
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property expirationDateSpecified() As Boolean
            Get
                Return Me.expirationDateFieldSpecified
            End Get
            Set
                Me.expirationDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional value with its own flag. After deserialization, the flag shows whether the
        ''' response included it.
        ''' </summary>
        Public Property quantityAvailable() As Double
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityAvailableSpecified() As Boolean
            Get
                Return Me.quantityAvailableFieldSpecified
            End Get
            Set
                Me.quantityAvailableFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Landed cost record attached to an item line, holding only a data list reference beyond what
    ''' Record supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class LandedCost
        Inherits Record
        
        Private landedCostDataListField As LandedCostDataList
        
        ''' <summary>
        ''' When Nothing, no landedCostDataList element is written.
        ''' </summary>
        Public Property landedCostDataList() As LandedCostDataList
            Get
                Return Me.landedCostDataListField
            End Get
            Set
                Me.landedCostDataListField = value
            End Set
        End Property
    End Class
    
End Namespace
