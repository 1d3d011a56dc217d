Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    ''' <summary>
    ''' Elements are written in the order the properties are declared. Moving a property changes the
    ''' element order in the XML, and the schema may expect a fixed order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalEarning

        ''' <summary>
        ''' Value-type fields such as Long, Double, Boolean, Date and the enum cannot be Nothing, so
        ''' each one has a Specified field. That field records whether the value is meant to be
        ''' sent. Reference-type fields such as RecordRef and String have no flag, because Nothing
        ''' already means the element is left out.
        ''' </summary>
        Private idField As Long

        ''' <summary>
        ''' Backing flag for idSpecified. It starts False, so a new earning sends no id element even
        ''' though idField already holds 0.
        ''' </summary>
        Private idFieldSpecified As Boolean

        ''' <summary>
        ''' Backing store for payrollItem. Because RecordRef is a reference type, Nothing here means
        ''' the element is absent, both when writing and after reading a document that lacks it.
        ''' </summary>
        Private payrollItemField As RecordRef

        ''' <summary>
        ''' Hours are held as a Double, so 7.5 round-trips exactly while 0.1 is held as the nearest
        ''' binary double. XmlConvert writes it in culture-invariant form, so 7.5 becomes "7.5" and
        ''' never "7,5".
        ''' </summary>
        Private hoursField As Double

        ''' <summary>
        ''' Defaults to False. Setting this to True is the only way to send an explicit hours value
        ''' of 0; otherwise a zero is indistinguishable from no value.
        ''' </summary>
        Private hoursFieldSpecified As Boolean

        ''' <summary>
        ''' The amount travels as text through XmlConvert. If NaN or an infinity is ever assigned,
        ''' it is written as "NaN", "INF" or "-INF", and nothing in this class rejects such values.
        ''' </summary>
        Private amountField As Double

        ''' <summary>
        ''' Nothing links this flag to amountField. Any stored amount, including a nonzero one,
        ''' stays unsent until this is True.
        ''' </summary>
        Private amountFieldSpecified As Boolean

        ''' <summary>
        ''' Department, class and location are independent RecordRef links. Setting one does not set
        ''' or check the others.
        ''' </summary>
        Private departmentField As RecordRef

        ''' <summary>
        ''' Backs the bracketed [class] property. The field itself needs no brackets because
        ''' classField is not a reserved word.
        ''' </summary>
        Private classField As RecordRef

        Private locationField As RecordRef

        ''' <summary>
        ''' The setter stores the caller's array reference, not a copy. Changing an element of that
        ''' array after assignment changes what this earning serializes.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef

        ''' <summary>
        ''' id is written as a child element, not as an internalId attribute like the Record-derived
        ''' classes. It is sent only when idSpecified is True.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                ' The setter only stores the value and never touches idSpecified. Assigning id =
                ' 42 on its own still sends no id element.
                Me.idField = value
            End Set
        End Property

        ''' <summary>
        ''' Each xxxSpecified flag controls whether XmlSerializer writes the matching value-type
        ''' element, and it is never written itself because of XmlIgnore. For example, amount = 12.5
        ''' with amountSpecified = False sends no amount element. Sending amount = 0 needs
        ''' amountSpecified = True. On reading, the flag is set to True only when the element was
        ''' present in the document.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                ' Reports the flag as last set by a caller or by the deserializer. It says nothing
                ' about whether id holds a nonzero value.
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' No flag exists here. A RecordRef instance is written as a payrollItem element even if
        ''' none of its own members are set.
        ''' </summary>
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property

        ''' <summary>
        ''' After reading a document with no hours element, this returns 0 and hoursSpecified stays
        ''' False. Only the flag tells that case apart from a real zero.
        ''' </summary>
        Public Property hours() As Double
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
            End Set
        End Property

        ''' <summary>
        ''' The serializer links hours and hoursSpecified by name alone. Renaming one without the
        ''' other breaks the pairing, and hours would then be written on every serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hoursSpecified() As Boolean
            Get
                Return Me.hoursFieldSpecified
            End Get
            Set
                Me.hoursFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' With amountSpecified True, a value of 12.5 appears as the text 12.5 in an amount element
        ''' in the employees transactions namespace.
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
        ''' If this flag is cleared on an object that was read from a response and the object is
        ''' serialized again, the amount is dropped even though the number is still held.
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

        ''' <summary>
        ''' The getter and setter pass the reference through unchanged. Modifying the returned
        ''' RecordRef therefore changes this earning's department as well.
        ''' </summary>
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property

        ''' <summary>
        ''' The property name is bracketed because class is a reserved word in Visual Basic. The XML
        ''' element is still named "class".
        ''' </summary>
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

        ''' <summary>
        ''' The customField items are written in the core platform namespace, while the class itself
        ''' sits in the employees transactions namespace. IsNullable false means a Nothing entry in
        ''' the array is not written as a nil element. A Nothing array leaves out the
        ''' customFieldList wrapper entirely, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                ' Returns the stored array itself, which is Nothing when no list was read or
                ' assigned. Code that loops over it must check for Nothing first.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. Serializable also allows
    ''' runtime serialization of the object graph, separate from the XML attributes that shape the
    ''' wire form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ExpenseReport
        Inherits Record

        ''' <summary>
        ''' Members inherited from Record are serialized before the members declared here. The Date
        ''' fields below default to DateTime.MinValue, which is written only if its Specified flag
        ''' is set.
        ''' </summary>
        Private createdDateField As Date

        ''' <summary>
        ''' On a record read from a response, this turns True only if createdDate was present.
        ''' Checking it tells a real date apart from the MinValue default.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean

        Private lastModifiedDateField As Date

        Private lastModifiedDateFieldSpecified As Boolean

        ''' <summary>
        ''' Status is plain text here, unlike SearchResult.status. Nothing omits the element, an
        ''' empty string writes an empty status element, and reading an empty element yields an
        ''' empty string rather than Nothing.
        ''' </summary>
        Private statusField As String

        Private customFormField As RecordRef

        Private accountField As RecordRef

        Private entityField As RecordRef

        Private subsidiaryField As RecordRef

        ''' <summary>
        ''' The same String rules apply as for status: Nothing leaves tranId out, while an empty
        ''' string sends an empty tranId element.
        ''' </summary>
        Private tranIdField As String

        Private postingPeriodField As RecordRef

        ''' <summary>
        ''' Dates are written as xs:dateTime text, and the Kind of the Date decides whether a zone
        ''' suffix appears. Two values with the same clock time but different Kind produce different
        ''' text.
        ''' </summary>
        Private tranDateField As Date

        Private tranDateFieldSpecified As Boolean

        ''' <summary>
        ''' Kept separate from tranDate. Nothing here checks that dueDate falls after tranDate or
        ''' that both are sent together.
        ''' </summary>
        Private dueDateField As Date

        Private dueDateFieldSpecified As Boolean

        Private approvalStatusField As RecordRef

        ''' <summary>
        ''' Total, advance, tax1Amt, amount and tax2Amt are stored independently. No code in this
        ''' class sums them or checks total against the others, so each is sent exactly as assigned.
        ''' </summary>
        Private totalField As Double

        Private totalFieldSpecified As Boolean

        Private nextApproverField As RecordRef

        ''' <summary>
        ''' An advance of 0 with advanceSpecified False sends nothing rather than zero. A zero
        ''' advance must have its flag set to reach the receiver.
        ''' </summary>
        Private advanceField As Double

        Private advanceFieldSpecified As Boolean

        Private tax1AmtField As Double

        Private tax1AmtFieldSpecified As Boolean

        Private amountField As Double

        Private amountFieldSpecified As Boolean

        ''' <summary>
        ''' Memo text is escaped on writing, so "&lt;" or "&amp;" inside it needs no manual
        ''' handling. Characters that XML does not allow, such as most control characters, can make
        ''' writing fail.
        ''' </summary>
        Private memoField As String

        Private completeField As Boolean

        Private completeFieldSpecified As Boolean

        Private supervisorApprovalField As Boolean

        Private supervisorApprovalFieldSpecified As Boolean

        Private accountingApprovalField As Boolean

        Private accountingApprovalFieldSpecified As Boolean

        Private useMultiCurrencyField As Boolean

        Private useMultiCurrencyFieldSpecified As Boolean

        ''' <summary>
        ''' This is declared after useMultiCurrency rather than next to tax1Amt. Its element
        ''' therefore comes later in the sequence, placed by declaration order, not by name.
        ''' </summary>
        Private tax2AmtField As Double

        Private tax2AmtFieldSpecified As Boolean

        Private departmentField As RecordRef

        Private classField As RecordRef

        Private locationField As RecordRef

        ''' <summary>
        ''' ExpenseReport has no constructor, so this stays Nothing until a caller assigns an
        ''' ExpenseReportExpenseList. That object carries both the expense array and the replaceAll
        ''' flag.
        ''' </summary>
        Private expenseListField As ExpenseReportExpenseList

        ''' <summary>
        ''' This is a separate wrapper object with no flag. Leaving it Nothing omits the whole
        ''' accounting book detail element.
        ''' </summary>
        Private accountingBookDetailListField As AccountingBookDetailList

        Private customFieldListField() As CustomFieldRef

        ''' <summary>
        ''' Identifiers here are Strings, unlike PaycheckJournalEarning.id, which is a Long. Any
        ''' text assigned is written as is, with no format check.
        ''' </summary>
        Private internalIdField As String

        Private externalIdField As String

        ''' <summary>
        ''' Assigning a value such as Date.Now does not set createdDateSpecified. The date is sent
        ''' only after the flag is also set to True.
        ''' </summary>
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property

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

        Public Property entity() As RecordRef
            Get
                Return Me.entityField
            End Get
            Set
                Me.entityField = value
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

        ''' <summary>
        ''' No uniqueness or format check happens in this class, so two reports may carry the same
        ''' tranId as far as this code is concerned.
        ''' </summary>
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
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
        ''' A date-only value such as Date.Today is still written as a full dateTime with a midnight
        ''' time part. For a Local value the local offset is added.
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

        Public Property dueDate() As Date
            Get
                Return Me.dueDateField
            End Get
            Set
                Me.dueDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dueDateSpecified() As Boolean
            Get
                Return Me.dueDateFieldSpecified
            End Get
            Set
                Me.dueDateFieldSpecified = value
            End Set
        End Property

        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a report fills total and totalSpecified together. Code that copies total into
        ''' another report must copy the flag too, or the value is silently dropped.
        ''' </summary>
        Public Property total() As Double
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalSpecified() As Boolean
            Get
                Return Me.totalFieldSpecified
            End Get
            Set
                Me.totalFieldSpecified = value
            End Set
        End Property

        Public Property nextApprover() As RecordRef
            Get
                Return Me.nextApproverField
            End Get
            Set
                Me.nextApproverField = value
            End Set
        End Property

        Public Property advance() As Double
            Get
                Return Me.advanceField
            End Get
            Set
                Me.advanceField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property advanceSpecified() As Boolean
            Get
                Return Me.advanceFieldSpecified
            End Get
            Set
                Me.advanceFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Double arithmetic can give values like 0.30000000000000004 for 0.1 + 0.2. XmlConvert
        ''' writes that full round-trip text, so round amounts before assigning them if the receiver
        ''' expects cents.
        ''' </summary>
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

        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property

        ''' <summary>
        ''' complete, supervisorApproval, accountingApproval and useMultiCurrency each have three
        ''' states through their Specified flags. The states are sent True, sent False, and not
        ''' sent. Setting only the Boolean to False sends nothing, because its flag stays False.
        ''' </summary>
        Public Property complete() As Boolean
            Get
                Return Me.completeField
            End Get
            Set
                Me.completeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property completeSpecified() As Boolean
            Get
                Return Me.completeFieldSpecified
            End Get
            Set
                Me.completeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' SupervisorApproval and accountingApproval have separate values and separate flags.
        ''' Setting one, or its Specified flag, leaves the other untouched.
        ''' </summary>
        Public Property supervisorApproval() As Boolean
            Get
                Return Me.supervisorApprovalField
            End Get
            Set
                Me.supervisorApprovalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supervisorApprovalSpecified() As Boolean
            Get
                Return Me.supervisorApprovalFieldSpecified
            End Get
            Set
                Me.supervisorApprovalFieldSpecified = value
            End Set
        End Property

        Public Property accountingApproval() As Boolean
            Get
                Return Me.accountingApprovalField
            End Get
            Set
                Me.accountingApprovalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property accountingApprovalSpecified() As Boolean
            Get
                Return Me.accountingApprovalFieldSpecified
            End Get
            Set
                Me.accountingApprovalFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' On reading, XmlConvert accepts true, false, 1 and 0 for these Boolean elements. On
        ''' writing, only true or false is produced.
        ''' </summary>
        Public Property useMultiCurrency() As Boolean
            Get
                Return Me.useMultiCurrencyField
            End Get
            Set
                Me.useMultiCurrencyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property useMultiCurrencySpecified() As Boolean
            Get
                Return Me.useMultiCurrencyFieldSpecified
            End Get
            Set
                Me.useMultiCurrencyFieldSpecified = value
            End Set
        End Property

        Public Property tax2Amt() As Double
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tax2AmtSpecified() As Boolean
            Get
                Return Me.tax2AmtFieldSpecified
            End Get
            Set
                Me.tax2AmtFieldSpecified = value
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

        ''' <summary>
        ''' expenseList is a reference type, so leaving it Nothing omits the whole expense list
        ''' element. A new instance starts with replaceAll set to true.
        ''' </summary>
        Public Property expenseList() As ExpenseReportExpenseList
            Get
                ' Returns Nothing for a report built in code until a list is assigned. Code that
                ' adds expenses must create and assign an ExpenseReportExpenseList first.
                Return Me.expenseListField
            End Get
            Set
                Me.expenseListField = value
            End Set
        End Property

        Public Property accountingBookDetailList() As AccountingBookDetailList
            Get
                Return Me.accountingBookDetailListField
            End Get
            Set
                Me.accountingBookDetailListField = value
            End Set
        End Property

        ''' <summary>
        ''' This follows the same wrapper and namespace rules as
        ''' PaycheckJournalEarning.customFieldList. Being the last element property, it is written
        ''' after accountingBookDetailList.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property

        ''' <summary>
        ''' internalId and externalId are written as XML attributes on the record element rather
        ''' than as child elements. A Nothing value leaves the attribute out.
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
        ''' ExternalId is independent of internalId, so both attributes can be sent together. An
        ''' empty string writes the attribute with an empty value instead of leaving it out.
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
    End Class

    ''' <summary>
    ''' Wraps the expense lines of an ExpenseReport together with the replaceAll attribute, which
    ''' travels on the same list element rather than on each expense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ExpenseReportExpenseList

        ''' <summary>
        ''' On reading, XmlSerializer builds a new array sized to the expense elements found. Its
        ''' length is the number of lines the list carries.
        ''' </summary>
        Private expenseField() As ExpenseReportExpense

        ''' <summary>
        ''' This field has no Specified flag. The DefaultValue on replaceAll alone decides whether
        ''' the attribute is written.
        ''' </summary>
        Private replaceAllField As Boolean

        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor and calls this one before reading
        ''' attributes. A replaceAll attribute present in the document therefore overwrites the true
        ''' set below.
        ''' </summary>
        Public Sub New()
            ' This calls the Object constructor, which adds no state. The field assignment after
            ' it is the only setup this class performs.
            MyBase.New
            ' The constructor sets true because the DefaultValue(true) below makes XmlSerializer
            ' leave out the replaceAll attribute whenever it is true. A document that omits the
            ' attribute then reads back as true instead of the Boolean default of false. Both
            ' values must change together, or a round trip silently flips the flag.
            Me.replaceAllField = true
        End Sub

        ''' <summary>
        ''' XmlElement on an array writes each item as its own sibling "expense" element, with no
        ''' wrapper element around them. A null or empty array writes no expense elements at all, so
        ''' the two cannot be told apart on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expense")>  _
        Public Property expense() As ExpenseReportExpense()
            Get
                ' Returns the live array. Replacing an entry in it changes what this list sends,
                ' and the array may be Nothing on a new instance.
                Return Me.expenseField
            End Get
            Set
                Me.expenseField = value
            End Set
        End Property

        ''' <summary>
        ''' DefaultValue(true) means replaceAll is written only when it is false. The receiving side
        ''' then sees either an explicit replaceAll="false" or no attribute at all. Removing this
        ''' attribute makes every list carry replaceAll="true" explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                ' A new list serializes with no replaceAll attribute. After replaceAll = False it
                ' carries replaceAll="false", and setting it back to True removes the attribute
                ' again.
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Record types such as this one hold no logic. Every rule about what is sent comes from the
    ''' serialization attributes and the Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeBill
        Inherits Record

        Private customFormField As RecordRef

        ''' <summary>
        ''' The employee link is a RecordRef with no flag. Nothing in this class requires it to be
        ''' set before the record is sent.
        ''' </summary>
        Private employeeField As RecordRef

        Private tranDateField As Date

        Private tranDateFieldSpecified As Boolean

        Private customerField As RecordRef

        Private caseTaskEventField As RecordRef

        ''' <summary>
        ''' IsBillable, paidExternally, overrideRate and supervisorApproval each follow the
        ''' three-state pattern used by ExpenseReport's Boolean flags: sent true, sent false, or not
        ''' sent.
        ''' </summary>
        Private isBillableField As Boolean

        Private isBillableFieldSpecified As Boolean

        Private payrollItemField As RecordRef

        Private paidExternallyField As Boolean

        Private paidExternallyFieldSpecified As Boolean

        Private workplaceField As RecordRef

        Private itemField As RecordRef

        Private departmentField As RecordRef

        Private classField As RecordRef

        Private locationField As RecordRef

        Private hoursField As Duration

        ''' <summary>
        ''' Price is a RecordRef link, not a number, unlike rate, which is a Double with its own
        ''' Specified flag.
        ''' </summary>
        Private priceField As RecordRef

        ''' <summary>
        ''' The enum is written as the name the serializer maps for the member, not as its number.
        ''' Reading a name that matches no member makes deserialization throw.
        ''' </summary>
        Private timeTypeField As TimeBillTimeType

        Private timeTypeFieldSpecified As Boolean

        Private rateField As Double

        Private rateFieldSpecified As Boolean

        Private overrideRateField As Boolean

        Private overrideRateFieldSpecified As Boolean

        Private temporaryLocalJurisdictionField As RecordRef

        Private temporaryStateJurisdictionField As RecordRef

        Private memoField As String

        Private subsidiaryField As RecordRef

        Private supervisorApprovalField As Boolean

        Private supervisorApprovalFieldSpecified As Boolean

        ''' <summary>
        ''' Here createdDate and lastModifiedDate are declared near the end, while ExpenseReport
        ''' declares them first. The two record types therefore write these elements in different
        ''' positions.
        ''' </summary>
        Private createdDateField As Date

        Private createdDateFieldSpecified As Boolean

        Private lastModifiedDateField As Date

        Private lastModifiedDateFieldSpecified As Boolean

        Private timeSheetField As RecordRef

        ''' <summary>
        ''' The same String rules apply as for ExpenseReport.status: Nothing omits the element, and
        ''' an empty string sends an empty one.
        ''' </summary>
        Private statusField As String

        Private customFieldListField() As CustomFieldRef

        Private internalIdField As String

        Private externalIdField As String

        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property

        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property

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

        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property

        Public Property caseTaskEvent() As RecordRef
            Get
                Return Me.caseTaskEventField
            End Get
            Set
                Me.caseTaskEventField = value
            End Set
        End Property

        ''' <summary>
        ''' If a response omits isBillable, reading leaves both this value and isBillableSpecified
        ''' False. Only the flag separates that case from a real false.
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

        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property

        Public Property paidExternally() As Boolean
            Get
                Return Me.paidExternallyField
            End Get
            Set
                Me.paidExternallyField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paidExternallySpecified() As Boolean
            Get
                Return Me.paidExternallyFieldSpecified
            End Get
            Set
                Me.paidExternallyFieldSpecified = value
            End Set
        End Property

        Public Property workplace() As RecordRef
            Get
                Return Me.workplaceField
            End Get
            Set
                Me.workplaceField = value
            End Set
        End Property

        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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

        ''' <summary>
        ''' hours here is a Duration object rather than the Double used by PaycheckJournalEarning.
        ''' It therefore has no Specified flag, and leaving it Nothing omits the element.
        ''' </summary>
        Public Property hours() As Duration
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
            End Set
        End Property

        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property

        ''' <summary>
        ''' timeType needs timeTypeSpecified = True to be sent. Without it, the enum's default
        ''' member would be indistinguishable from an unset value, and nothing is written.
        ''' </summary>
        Public Property timeType() As TimeBillTimeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property timeTypeSpecified() As Boolean
            Get
                Return Me.timeTypeFieldSpecified
            End Get
            Set
                Me.timeTypeFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Rate is written only when rateSpecified is True. OverrideRate is never consulted, so
        ''' sending rate does not send overrideRate unless that flag is set too.
        ''' </summary>
        Public Property rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Whether overrideRate is true or false, it has no effect on rate within this class. The
        ''' two are just independent elements.
        ''' </summary>
        Public Property overrideRate() As Boolean
            Get
                Return Me.overrideRateField
            End Get
            Set
                Me.overrideRateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property overrideRateSpecified() As Boolean
            Get
                Return Me.overrideRateFieldSpecified
            End Get
            Set
                Me.overrideRateFieldSpecified = value
            End Set
        End Property

        Public Property temporaryLocalJurisdiction() As RecordRef
            Get
                Return Me.temporaryLocalJurisdictionField
            End Get
            Set
                Me.temporaryLocalJurisdictionField = value
            End Set
        End Property

        Public Property temporaryStateJurisdiction() As RecordRef
            Get
                Return Me.temporaryStateJurisdictionField
            End Get
            Set
                Me.temporaryStateJurisdictionField = value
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

        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property

        ''' <summary>
        ''' This shares its name with ExpenseReport.supervisorApproval but is a separate member with
        ''' its own flag on this class.
        ''' </summary>
        Public Property supervisorApproval() As Boolean
            Get
                Return Me.supervisorApprovalField
            End Get
            Set
                Me.supervisorApprovalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supervisorApprovalSpecified() As Boolean
            Get
                Return Me.supervisorApprovalFieldSpecified
            End Get
            Set
                Me.supervisorApprovalFieldSpecified = value
            End Set
        End Property

        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property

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

        Public Property timeSheet() As RecordRef
            Get
                Return Me.timeSheetField
            End Get
            Set
                Me.timeSheetField = value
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

        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property

        ''' <summary>
        ''' This uses the same attribute placement as ExpenseReport.internalId, so a TimeBill
        ''' identifier appears on the record element, not as a child.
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
    ''' The type lives in the messages namespace, but its searchResult element is written in the
    ''' core namespace. A reader matching on element names must use the core namespace for that
    ''' child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncSearchResult
        Inherits AsyncResult

        ''' <summary>
        ''' This is the only member declared here. Every other part of the async result comes from
        ''' the AsyncResult base class.
        ''' </summary>
        Private searchResultField As SearchResult

        ''' <summary>
        ''' The Namespace setting applies to this element name only. The content inside it is laid
        ''' out by SearchResult's own type mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
        Public Property searchResult() As SearchResult
            Get
                ' Returns Nothing when the response carried no searchResult element. Callers must
                ' check for Nothing before reading paging counts or lists.
                Return Me.searchResultField
            End Get
            Set
                Me.searchResultField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each paging count is an Integer with its own Specified flag. A zero read back with its flag
    ''' False means the element was absent, not that the count was zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchResult

        Private statusField As Status

        ''' <summary>
        ''' The Integer type caps each count at 2,147,483,647. A larger number in a response makes
        ''' reading fail instead of wrapping around.
        ''' </summary>
        Private totalRecordsField As Integer

        Private totalRecordsFieldSpecified As Boolean

        Private pageSizeField As Integer

        Private pageSizeFieldSpecified As Boolean

        ''' <summary>
        ''' No code derives totalPages from totalRecords and pageSize. For example, 95 records at
        ''' pageSize 20 would fill 5 pages, but whatever the document states is stored unchanged.
        ''' </summary>
        Private totalPagesField As Integer

        Private totalPagesFieldSpecified As Boolean

        ''' <summary>
        ''' PageIndex is not checked against totalPages. A value beyond totalPages is stored without
        ''' complaint.
        ''' </summary>
        Private pageIndexField As Integer

        Private pageIndexFieldSpecified As Boolean

        ''' <summary>
        ''' Text with no flag: this is Nothing when the element was absent, and an empty string when
        ''' it was present but empty.
        ''' </summary>
        Private searchIdField As String

        ''' <summary>
        ''' If an item's runtime type derives from Record, such as ExpenseReport or TimeBill, it is
        ''' still written as a record element, with an xsi:type attribute naming the derived type.
        ''' Reading uses that attribute to build the derived object, and a derived type unknown to
        ''' the serializer makes serialization fail.
        ''' </summary>
        Private recordListField() As Record

        ''' <summary>
        ''' This follows the same rules as recordList. Row items whose runtime type derives from
        ''' SearchRow are written and read through xsi:type in the same way.
        ''' </summary>
        Private searchRowListField() As SearchRow

        ''' <summary>
        ''' status here is a Status object, not the String used by the record types. Leaving it
        ''' Nothing omits the element.
        ''' </summary>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning totalRecords on an object built in code does not set totalRecordsSpecified.
        ''' The count is not written unless that flag is also True.
        ''' </summary>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Like the other counts, pageSize is only stored. Nothing here uses it to split or size
        ''' recordList or searchRowList.
        ''' </summary>
        Public Property pageSize() As Integer
            Get
                Return Me.pageSizeField
            End Get
            Set
                Me.pageSizeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageSizeSpecified() As Boolean
            Get
                Return Me.pageSizeFieldSpecified
            End Get
            Set
                Me.pageSizeFieldSpecified = value
            End Set
        End Property

        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set
                Me.totalPagesFieldSpecified = value
            End Set
        End Property

        Public Property pageIndex() As Integer
            Get
                Return Me.pageIndexField
            End Get
            Set
                Me.pageIndexField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pageIndexSpecified() As Boolean
            Get
                Return Me.pageIndexFieldSpecified
            End Get
            Set
                Me.pageIndexFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' This class only stores the searchId. No member reads or changes it after it is assigned.
        ''' </summary>
        Public Property searchId() As String
            Get
                Return Me.searchIdField
            End Get
            Set
                Me.searchIdField = value
            End Set
        End Property

        ''' <summary>
        ''' recordList is written as a "recordList" wrapper containing "record" items. A Nothing
        ''' array omits the wrapper, while an empty array writes it with no items. Nothing entries
        ''' inside the array are skipped rather than written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("record", IsNullable:=false)>  _
        Public Property recordList() As Record()
            Get
                ' Returns the deserialized array directly, whose length equals the number of
                ' record items read. It is Nothing when the recordList element was absent.
                Return Me.recordListField
            End Get
            Set
                Me.recordListField = value
            End Set
        End Property

        ''' <summary>
        ''' searchRowList follows the same wrapper rules as recordList, with "searchRow" items. A
        ''' result may carry either list, and code reading it should check both for Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("searchRow", IsNullable:=false)>  _
        Public Property searchRowList() As SearchRow()
            Get
                ' Check this for Nothing before looping. Its length reflects only the rows in this
                ' page, not totalRecords.
                Return Me.searchRowListField
            End Get
            Set
                Me.searchRowListField = value
            End Set
        End Property
    End Class

End Namespace
