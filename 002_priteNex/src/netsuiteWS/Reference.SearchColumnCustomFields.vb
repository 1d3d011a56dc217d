' Defines the XML-serializable shapes that carry search result columns between the program and a
' SOAP web service: an abstract row base, two concrete row types whose properties hold arrays of
' typed column values, and an abstract custom-field column with one subclass per kind of search
' value. XmlSerializer handles the mapping. The XmlInclude lists on the two abstract bases tell it
' which concrete classes may stand in for them, and it writes or reads the matching xsi:type. The
' classes hold data and nothing else: a getter hands back the stored reference and a setter
' replaces it, with no checks. For value-type search values, a paired Specified flag decides
' whether the element is written at all, so callers must set both the value and its flag.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' These XmlInclude entries register the concrete row types with XmlSerializer, so a member
    ''' declared as SearchRowBasic can be written or read as one of these subtypes through xsi:type.
    ''' Serializing an unlisted subtype through such a member makes the serializer throw
    ''' InvalidOperationException, so a new row class must be added here. The XmlType namespace sets
    ''' the qualified type name that the serializer matches against incoming XML, so changing it
    ''' stops incoming rows from being recognised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CostCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsageSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyRateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerMessageSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherNameCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NexusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemBinNumberSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberBinSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskAssignmentSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactSearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntitySearchRowBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetailSearchRowBasic)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchRowBasic
        Inherits SearchRow
        
        '''<remarks/>
        Protected Sub New()
            ' Chains to the parameterless SearchRow constructor. Protected together with
            ' MustInherit means instances come from subclasses such as UsageSearchRowBasic. Those
            ' subclasses declare no constructor, so Visual Basic gives them an implicit public
            ' one, which the serializer uses to build them.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class UsageSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' The usage row keeps each column as an array, so one row can carry several values for the
        ''' same column. The XmlElement attributes below write an array as repeated sibling elements
        ''' with no wrapper; for example, two customer entries become two customer elements directly
        ''' inside the row. This class sits in the common namespace while its base is in core, so
        ''' its xsi:type name is qualified with the common namespace.
        ''' </summary>
        Private customerField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Uses the date column class rather than a raw Date. An absent column is then just a null
        ''' array, and this row needs no Specified flag of its own.
        ''' </summary>
        Private dateField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private itemField() As SearchColumnSelectField
        
        Private memoField() As SearchColumnStringField
        
        ''' <summary>
        ''' The double column type holds the quantity. Like every field here it starts as Nothing,
        ''' so code that sums quantities must allow for a null array before iterating.
        ''' </summary>
        Private quantityField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' The subscription, subscriptionLine and subscriptionPlan columns are stored
        ''' independently; setting one does not fill or check the others.
        ''' </summary>
        Private subscriptionField() As SearchColumnSelectField
        
        Private subscriptionLineField() As SearchColumnSelectField
        
        Private subscriptionPlanField() As SearchColumnSelectField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customer")>  _
        Public Property customer() As SearchColumnSelectField()
            Get
                ' Returns the stored array itself, not a copy. Changing its elements changes this
                ' row and what will be serialized next.
                Return Me.customerField
            End Get
            Set
                ' Replaces the reference without validation. Assigning Nothing removes every
                ' customer element from the next serialized output.
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("date")>  _
        Public Property [date]() As SearchColumnDateField()
            Get
                ' The property is written [date] because Date is a Visual Basic keyword. The
                ' XmlElement name keeps the XML element as date, so renaming the property leaves
                ' the XML unchanged.
                Return Me.dateField
            End Get
            Set
                ' Accepts any array of date columns, including an empty one, which writes no date
                ' elements.
                Me.dateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                ' externalId is declared as a select column, not a plain string, so callers read
                ' its value through that column type.
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                ' internalId here is a repeated child element of the row. SearchColumnCustomField,
                ' further down, uses the same name for an XML attribute, so the two are serialized
                ' differently.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("quantity")>  _
        Public Property quantity() As SearchColumnDoubleField()
            Get
                ' Returns the array reference; callers that only read quantities should not write
                ' into it, because the change becomes part of this row.
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscription")>  _
        Public Property subscription() As SearchColumnSelectField()
            Get
                Return Me.subscriptionField
            End Get
            Set
                Me.subscriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscriptionLine")>  _
        Public Property subscriptionLine() As SearchColumnSelectField()
            Get
                Return Me.subscriptionLineField
            End Get
            Set
                Me.subscriptionLineField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscriptionPlan")>  _
        Public Property subscriptionPlan() As SearchColumnSelectField()
            Get
                ' Same pass-through pattern as the other getters; the serializer calls these
                ' getters when it writes the row.
                Return Me.subscriptionPlanField
            End Get
            Set
                Me.subscriptionPlanField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class FairValuePriceSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' The fair value price row follows the usage row's layout: arrays of typed columns written
        ''' as repeated elements, with no logic beyond storing references. Its columns mix select,
        ''' date, double, boolean and enum-select types, and the serializer formats each element's
        ''' content from the declared column type.
        ''' </summary>
        Private currencyField() As SearchColumnSelectField
        
        ''' <summary>
        ''' endDate and startDate are separate date columns; the row keeps them as received and does
        ''' not compare them.
        ''' </summary>
        Private endDateField() As SearchColumnDateField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private fairValueField() As SearchColumnDoubleField
        
        Private fairValueFormulaField() As SearchColumnSelectField
        
        ''' <summary>
        ''' This is the one enum-select column in the row, so its values use
        ''' SearchColumnEnumSelectField rather than the select type used for references such as
        ''' currency and item.
        ''' </summary>
        Private fairValueRangePolicyField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' highValue, highValuePercent, lowValue and lowValuePercent are four independent double
        ''' columns. The row stores whatever arrives for each one and enforces no relation between
        ''' them.
        ''' </summary>
        Private highValueField() As SearchColumnDoubleField
        
        Private highValuePercentField() As SearchColumnDoubleField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' A boolean column held in an array like the rest, so a missing flag is a null array
        ''' rather than False.
        ''' </summary>
        Private isVsoePriceField() As SearchColumnBooleanField
        
        Private itemField() As SearchColumnSelectField
        
        Private itemRevenueCategoryField() As SearchColumnSelectField
        
        Private lowValueField() As SearchColumnDoubleField
        
        Private lowValuePercentField() As SearchColumnDoubleField
        
        Private startDateField() As SearchColumnDateField
        
        Private unitsField() As SearchColumnSelectField
        
        Private unitsTypeField() As SearchColumnSelectField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("currency")>  _
        Public Property currency() As SearchColumnSelectField()
            Get
                ' Hands back the currency column array unchanged; a null result means the row
                ' holds no currency column.
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("endDate")>  _
        Public Property endDate() As SearchColumnDateField()
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fairValue")>  _
        Public Property fairValue() As SearchColumnDoubleField()
            Get
                Return Me.fairValueField
            End Get
            Set
                Me.fairValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fairValueFormula")>  _
        Public Property fairValueFormula() As SearchColumnSelectField()
            Get
                Return Me.fairValueFormulaField
            End Get
            Set
                Me.fairValueFormulaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fairValueRangePolicy")>  _
        Public Property fairValueRangePolicy() As SearchColumnEnumSelectField()
            Get
                ' Returns the enum-select array; its element type differs from the neighbouring
                ' select properties, so code copying columns between properties cannot mix the
                ' two.
                Return Me.fairValueRangePolicyField
            End Get
            Set
                Me.fairValueRangePolicyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("highValue")>  _
        Public Property highValue() As SearchColumnDoubleField()
            Get
                Return Me.highValueField
            End Get
            Set
                Me.highValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("highValuePercent")>  _
        Public Property highValuePercent() As SearchColumnDoubleField()
            Get
                Return Me.highValuePercentField
            End Get
            Set
                Me.highValuePercentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("isVsoePrice")>  _
        Public Property isVsoePrice() As SearchColumnBooleanField()
            Get
                Return Me.isVsoePriceField
            End Get
            Set
                ' Stores the boolean column array as given; replacing it discards the previous
                ' array reference held by this row.
                Me.isVsoePriceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As SearchColumnSelectField()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("itemRevenueCategory")>  _
        Public Property itemRevenueCategory() As SearchColumnSelectField()
            Get
                Return Me.itemRevenueCategoryField
            End Get
            Set
                Me.itemRevenueCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lowValue")>  _
        Public Property lowValue() As SearchColumnDoubleField()
            Get
                Return Me.lowValueField
            End Get
            Set
                Me.lowValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lowValuePercent")>  _
        Public Property lowValuePercent() As SearchColumnDoubleField()
            Get
                Return Me.lowValuePercentField
            End Get
            Set
                Me.lowValuePercentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("startDate")>  _
        Public Property startDate() As SearchColumnDateField()
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("units")>  _
        Public Property units() As SearchColumnSelectField()
            Get
                Return Me.unitsField
            End Get
            Set
                Me.unitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("unitsType")>  _
        Public Property unitsType() As SearchColumnSelectField()
            Get
                Return Me.unitsTypeField
            End Get
            Set
                ' Last column of the row; XmlSerializer writes these properties in declaration
                ' order, so reordering them changes the element order in the output.
                Me.unitsTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnMultiSelectCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnSelectCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnEnumMultiSelectCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnDateCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnDoubleCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnLongCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnStringCustomField)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchColumnBooleanCustomField)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public MustInherit Class SearchColumnCustomField
        
        ''' <summary>
        ''' Abstract base for a custom field value inside a search row. The concrete subclass fixes
        ''' the type of searchValue, and the XmlInclude list above lets the serializer choose a
        ''' subclass through xsi:type when it reads or writes a member declared as this base. Every
        ''' subclass inherits customLabel, internalId and scriptId from here.
        ''' </summary>
        Private customLabelField As String
        
        ''' <summary>
        ''' Holds the internalId XML attribute. A null value leaves the attribute off the element.
        ''' </summary>
        Private internalIdField As String
        
        Private scriptIdField As String
        
        '''<remarks/>
        Protected Sub New()
            ' Protected, so only the subclasses construct this object. It chains to Object's
            ' constructor and sets no field, so the three strings start as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Property customLabel() As String
            Get
                ' customLabel carries no XML attribute, so XmlSerializer writes it as a child
                ' element named customLabel. Base-class members are serialized before derived
                ' ones, so it comes ahead of the subclass's searchValue element.
                Return Me.customLabelField
            End Get
            Set
                ' No length or content check is made; a null label omits the customLabel element.
                Me.customLabelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                ' Marked as an XmlAttribute, so it appears as internalId on the custom field
                ' element itself rather than as a child element.
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property scriptId() As String
            Get
                ' Also an XML attribute, independent of internalId; the class requires neither one
                ' to be set.
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnMultiSelectCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' Holds several references. With the XmlElement attribute, three entries serialize as
        ''' three searchValue child elements in array order.
        ''' </summary>
        Private searchValueField() As ListOrRecordRef
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As ListOrRecordRef()
            Get
                ' Returns the live array; reordering it changes the order of the searchValue
                ' elements that are written.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnSelectCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' Holds a single reference with no XmlElement attribute, so the element takes the property
        ''' name, searchValue. A null value writes no searchValue element, and no Specified flag is
        ''' needed.
        ''' </summary>
        Private searchValueField As ListOrRecordRef
        
        '''<remarks/>
        Public Property searchValue() As ListOrRecordRef
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnEnumMultiSelectCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' Holds plain strings, one searchValue element per entry; the strings are written as text
        ''' with no check against any allowed set.
        ''' </summary>
        Private searchValueField() As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
        Public Property searchValue() As String()
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnDateCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' A Date is a value type and cannot be Nothing; it defaults to Date.MinValue.
        ''' XmlSerializer writes it as an xs:dateTime value, and searchValueFieldSpecified below
        ''' decides whether it is written at all.
        ''' </summary>
        Private searchValueField As Date
        
        ''' <summary>
        ''' XmlSerializer recognises a property named searchValue plus Specified. When the flag is
        ''' False, no searchValue element is written, whatever the date holds. When reading, the
        ''' serializer sets the flag to True if the element was present.
        ''' </summary>
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Date
            Get
                Return Me.searchValueField
            End Get
            Set
                ' Assigning a date does not set searchValueSpecified. A caller that sets the value
                ' but leaves the flag False sends the custom field with no searchValue element.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML; the serializer still uses it by
                ' name to decide on the searchValue element.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Set to True before serializing whenever the date should be sent, including when
                ' it is Date.MinValue on purpose.
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnDoubleCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' Defaults to 0.0. With searchValueSpecified False, nothing is written, which is how "no
        ''' value" is told apart from a real zero: a value of 0.0 with the flag True writes a
        ''' searchValue element containing 0.
        ''' </summary>
        Private searchValueField As Double
        
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Double
            Get
                Return Me.searchValueField
            End Get
            Set
                ' Like the date subclass, setting the value leaves the Specified flag unchanged,
                ' so the flag must be set separately.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                ' After deserialization this is True only if a searchValue element was read, so it
                ' tells whether a zero in searchValue was actually sent.
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnLongCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' A 64-bit Long, so it covers values beyond the Integer range, such as 3000000000. It
        ''' defaults to 0 and pairs with searchValueFieldSpecified in the same way as the double
        ''' subclass.
        ''' </summary>
        Private searchValueField As Long
        
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Long
            Get
                Return Me.searchValueField
            End Get
            Set
                ' Stores the number without a range check, since any Long is accepted by the type.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnStringCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' A String is a reference type, so Nothing already means absent and no Specified flag
        ''' exists. A null value writes no element, while an empty string writes an empty
        ''' searchValue element.
        ''' </summary>
        Private searchValueField As String
        
        '''<remarks/>
        Public Property searchValue() As String
            Get
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SearchColumnBooleanCustomField
        Inherits SearchColumnCustomField
        
        ''' <summary>
        ''' False is both the default and a real value. With searchValueSpecified True, False is
        ''' written as a searchValue element containing false; with the flag False, no element is
        ''' written.
        ''' </summary>
        Private searchValueField As Boolean
        
        Private searchValueFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As Boolean
            Get
                Return Me.searchValueField
            End Get
            Set
                ' Setting searchValue to False without setting the flag sends nothing, which the
                ' receiving side cannot tell apart from an unset field.
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchValueSpecified() As Boolean
            Get
                Return Me.searchValueFieldSpecified
            End Get
            Set
                ' Set to True whenever a boolean value, including False, must appear in the
                ' serialized custom field.
                Me.searchValueFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
