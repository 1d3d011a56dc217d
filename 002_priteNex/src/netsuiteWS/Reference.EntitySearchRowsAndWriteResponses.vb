' Holds the data shapes that XmlSerializer maps to and from the SOAP messages of the NetSuite web
' services: search rows for partners, customers, time sheets and time entries, the results of
' asynchronous get-list and delete-list jobs, and the per-record write outcome. No class has
' logic; each property reads or writes one private backing field, so data moves only when the
' serializer fills fields from incoming XML or reads them back out. Each search row pairs a basic
' column set with optional join column sets taken from related records. AsyncDeleteListResult
' nests a WriteResponseList, which nests one WriteResponse per entry. Element names come from the
' property names, so renaming a property changes the XML the class accepts and writes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' The XmlType namespace, together with the class name, is what an xsi:type value must match
    ''' for the serializer to build this class where a SearchRow is expected. The partner and
    ''' customer rows use the relationships lists namespace; the time rows below use a different
    ''' one. Serializable allows runtime serialization, and DebuggerStepThrough keeps the debugger
    ''' out of the trivial accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PartnerSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the partner's own columns. Every other field in this class holds columns of a
        ''' joined record, and any of them stays Nothing when the incoming XML has no element of
        ''' that name.
        ''' </summary>
        Private basicField As PartnerSearchRowBasic
        
        ''' <summary>
        ''' Uses the same CampaignSearchRowBasic type as the campaign and lead-source joins of
        ''' CustomerSearchRow, so a change to that type affects all three slots.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        Private contactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as contactJoinField. The serializer tells the two apart only by the
        ''' element name, contactJoin or contactPrimaryJoin, so swapping the property names would
        ''' swap the data they receive.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Uses CustomerSearchRowBasic, which is also the basic column type of CustomerSearchRow,
        ''' so customer columns have the same shape whether they are read directly or through this
        ''' join.
        ''' </summary>
        Private customerJoinField As CustomerSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' The three message joins share MessageSearchRowBasic and differ only by element name:
        ''' messagesJoin, messagesFromJoin and messagesToJoin. Each one is filled separately and can
        ''' be present while the others are Nothing.
        ''' </summary>
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' User columns use the employee row type, the same type CustomerSearchRow uses for both
        ''' its salesRep and user joins.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Unlike the single join fields, this field can hold any number of custom joins. Through
        ''' the XmlElementAttribute on its property, each entry is read and written as a sibling
        ''' customSearchJoin element with no wrapping element.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PartnerSearchRowBasic
            Get
                ' Returns the stored reference, not a copy, so changes made to the returned object
                ' show up in this row and in anything this row later serializes.
                Return Me.basicField
            End Get
            Set
                ' Stores the value with no checks. Assigning Nothing drops the basic columns, and
                ' by default the serializer then writes no basic element for this row.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                ' Like every join getter here, this returns Nothing until a value is assigned or
                ' read from XML, so callers must test for Nothing before reading columns.
                Return Me.campaignResponseJoinField
            End Get
            Set
                ' Replaces any campaign join already held; the earlier object is no longer
                ' referenced by this row.
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactJoin() As ContactSearchRowBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchRowBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityJoin() As OpportunitySearchRowBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the array itself. A .NET array has a fixed length, so adding a join
                ' means building a new array and assigning it through the setter.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array reference, so later writes into that array's elements
                ' also change what this row serializes.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the customer's own columns. The same CustomerSearchRowBasic type also fills the
        ''' parent, sub-customer and top-level-parent joins below.
        ''' </summary>
        Private basicField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Billing account columns. Like each join field, this remains Nothing unless the response
        ''' contains a billingAccountJoin element.
        ''' </summary>
        Private billingAccountJoinField As BillingAccountSearchRowBasic
        
        Private billingScheduleJoinField As BillingScheduleSearchRowBasic
        
        ''' <summary>
        ''' Phone call columns use PhoneCallSearchRowBasic, which TimeEntrySearchRow also uses for
        ''' its call join.
        ''' </summary>
        Private callJoinField As PhoneCallSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as leadSourceJoinField. Only the element names campaignResponseJoin
        ''' and leadSourceJoin decide which field receives a given set of campaign columns.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        Private caseJoinField As SupportCaseSearchRowBasic
        
        Private contactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as contactJoinField and is told apart only by its contactPrimaryJoin
        ''' element name.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchRowBasic
        
        Private eventJoinField As CalendarEventSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Hosted page columns use FileSearchRowBasic, the same type as fileJoinField, so both
        ''' slots expose the same set of columns.
        ''' </summary>
        Private hostedPageJoinField As FileSearchRowBasic
        
        Private jobJoinField As JobSearchRowBasic
        
        Private leadSourceJoinField As CampaignSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        ''' <summary>
        ''' Originating lead columns have their own OriginatingLeadSearchRowBasic type rather than
        ''' the customer row type that the parent and child joins use.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' This join, subCustomerJoin, topLevelParentJoin and basic share CustomerSearchRowBasic.
        ''' For example, one row can carry a customer's own columns in basic and its parent's
        ''' columns here, told apart only by element name.
        ''' </summary>
        Private parentCustomerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Uses PartnerSearchRowBasic, the basic column type of PartnerSearchRow, so partner
        ''' columns look the same from either side.
        ''' </summary>
        Private partnerJoinField As PartnerSearchRowBasic
        
        Private pricingJoinField As PricingSearchRowBasic
        
        ''' <summary>
        ''' Purchased, upsell and web-site item joins all use ItemSearchRowBasic and are
        ''' distinguished only by element name.
        ''' </summary>
        Private purchasedItemJoinField As ItemSearchRowBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        ''' <summary>
        ''' Sales rep columns share EmployeeSearchRowBasic with userJoinField, and each is filled
        ''' only from its own element name.
        ''' </summary>
        Private salesRepJoinField As EmployeeSearchRowBasic
        
        Private subCustomerJoinField As CustomerSearchRowBasic
        
        Private taskJoinField As TaskSearchRowBasic
        
        ''' <summary>
        ''' Time columns here use TimeBillSearchRowBasic, which is a different type from the
        ''' TimeEntrySearchRowBasic used by the time sheet row.
        ''' </summary>
        Private timeJoinField As TimeBillSearchRowBasic
        
        Private topLevelParentJoinField As CustomerSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private upsellItemJoinField As ItemSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private webSiteCategoryJoinField As SiteCategorySearchRowBasic
        
        Private webSiteItemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Custom joins for a customer row, handled the same way as in PartnerSearchRow: any number
        ''' of sibling customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CustomerSearchRowBasic
            Get
                ' Returns Nothing for a row whose XML carried no basic element.
                Return Me.basicField
            End Get
            Set
                ' Stores the reference as given; the serializer writes whatever that object holds
                ' when the row is sent.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingAccountJoin() As BillingAccountSearchRowBasic
            Get
                Return Me.billingAccountJoinField
            End Get
            Set
                Me.billingAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingScheduleJoin() As BillingScheduleSearchRowBasic
            Get
                Return Me.billingScheduleJoinField
            End Get
            Set
                Me.billingScheduleJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property callJoin() As PhoneCallSearchRowBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactJoin() As ContactSearchRowBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchRowBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eventJoin() As CalendarEventSearchRowBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property hostedPageJoin() As FileSearchRowBasic
            Get
                Return Me.hostedPageJoinField
            End Get
            Set
                Me.hostedPageJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jobJoin() As JobSearchRowBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property leadSourceJoin() As CampaignSearchRowBasic
            Get
                Return Me.leadSourceJoinField
            End Get
            Set
                Me.leadSourceJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityJoin() As OpportunitySearchRowBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originatingLeadJoin() As OriginatingLeadSearchRowBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parentCustomerJoin() As CustomerSearchRowBasic
            Get
                ' Returns the parent's columns from the same CustomerSearchRowBasic type as basic,
                ' so the same code can read either one.
                Return Me.parentCustomerJoinField
            End Get
            Set
                ' Assigning Nothing removes the parentCustomerJoin element from any later
                ' serialized output.
                Me.parentCustomerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property partnerJoin() As PartnerSearchRowBasic
            Get
                Return Me.partnerJoinField
            End Get
            Set
                Me.partnerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property pricingJoin() As PricingSearchRowBasic
            Get
                Return Me.pricingJoinField
            End Get
            Set
                Me.pricingJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property purchasedItemJoin() As ItemSearchRowBasic
            Get
                Return Me.purchasedItemJoinField
            End Get
            Set
                Me.purchasedItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resourceAllocationJoin() As ResourceAllocationSearchRowBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property salesRepJoin() As EmployeeSearchRowBasic
            Get
                Return Me.salesRepJoinField
            End Get
            Set
                Me.salesRepJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.subCustomerJoinField
            End Get
            Set
                Me.subCustomerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taskJoin() As TaskSearchRowBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property topLevelParentJoin() As CustomerSearchRowBasic
            Get
                ' Returns top-level parent columns, which are kept apart from parentCustomerJoin
                ' even though both use the same type.
                Return Me.topLevelParentJoinField
            End Get
            Set
                Me.topLevelParentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property upsellItemJoin() As ItemSearchRowBasic
            Get
                Return Me.upsellItemJoinField
            End Get
            Set
                Me.upsellItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property webSiteCategoryJoin() As SiteCategorySearchRowBasic
            Get
                Return Me.webSiteCategoryJoinField
            End Get
            Set
                Me.webSiteCategoryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property webSiteItemJoin() As ItemSearchRowBasic
            Get
                Return Me.webSiteItemJoinField
            End Get
            Set
                Me.webSiteItemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the custom join array. It can be Nothing, so callers must test for
                ' Nothing before taking its length.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference, not a copy of its elements.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Time sheet rows take the employees transactions namespace from the class's XmlType,
        ''' unlike the relationships rows above. This field holds the sheet's own columns.
        ''' </summary>
        Private basicField As TimeSheetSearchRowBasic
        
        ''' <summary>
        ''' Employee columns for the sheet; this field is Nothing when the response has no
        ''' employeeJoin element.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Uses TimeEntrySearchRowBasic, the basic column type of TimeEntrySearchRow. Time entries
        ''' in turn point back through their timeSheetJoin, which uses this class's basic type.
        ''' </summary>
        Private timeEntryJoinField As TimeEntrySearchRowBasic
        
        ''' <summary>
        ''' Custom joins for time sheet rows, repeated as sibling customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As TimeSheetSearchRowBasic
            Get
                ' Returns the stored sheet columns by reference.
                Return Me.basicField
            End Get
            Set
                ' Stores the value as given, with no validation.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeEntryJoin() As TimeEntrySearchRowBasic
            Get
                Return Me.timeEntryJoinField
            End Get
            Set
                Me.timeEntryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Can return Nothing when no customSearchJoin element was read.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the caller's array, so that array and this row share the same elements.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntrySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the time entry's own columns. This same type also fills TimeSheetSearchRow's
        ''' timeEntryJoin.
        ''' </summary>
        Private basicField As TimeEntrySearchRowBasic
        
        ''' <summary>
        ''' Call and case joins use the same types as the matching joins of CustomerSearchRow.
        ''' </summary>
        Private callJoinField As PhoneCallSearchRowBasic
        
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' Classification columns, read only from an element named classJoin.
        ''' </summary>
        Private classJoinField As ClassificationSearchRowBasic
        
        Private customerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Department columns; this field stays Nothing unless a departmentJoin element is present.
        ''' </summary>
        Private departmentJoinField As DepartmentSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as userJoinField. The employeeJoin and userJoin element names alone
        ''' decide which field gets a given set of employee columns.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        Private eventJoinField As CalendarEventSearchRowBasic
        
        Private itemJoinField As ItemSearchRowBasic
        
        Private jobJoinField As JobSearchRowBasic
        
        ''' <summary>
        ''' Location columns; like every join field here, this is independent of the others and can
        ''' be filled or empty on its own.
        ''' </summary>
        Private locationJoinField As LocationSearchRowBasic
        
        Private projectTaskJoinField As ProjectTaskSearchRowBasic
        
        ''' <summary>
        ''' Project task assignment columns use a different type from projectTaskJoinField, so the
        ''' two joins expose different column sets.
        ''' </summary>
        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchRowBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        Private taskJoinField As TaskSearchRowBasic
        
        ''' <summary>
        ''' Uses TimeSheetSearchRowBasic, the basic column type of TimeSheetSearchRow, which links
        ''' an entry row to its sheet's columns.
        ''' </summary>
        Private timeSheetJoinField As TimeSheetSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Vendor columns are the only join of this kind among the four search rows in this file.
        ''' </summary>
        Private vendorJoinField As VendorSearchRowBasic
        
        ''' <summary>
        ''' Custom joins for time entry rows, handled the same way as in the other rows.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As TimeEntrySearchRowBasic
            Get
                ' Returns the entry's own columns, or Nothing when none were read.
                Return Me.basicField
            End Get
            Set
                ' Stores the value without checks or copying.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property callJoin() As PhoneCallSearchRowBasic
            Get
                Return Me.callJoinField
            End Get
            Set
                Me.callJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseJoin() As SupportCaseSearchRowBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property classJoin() As ClassificationSearchRowBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchRowBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eventJoin() As CalendarEventSearchRowBasic
            Get
                Return Me.eventJoinField
            End Get
            Set
                Me.eventJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jobJoin() As JobSearchRowBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskJoin() As ProjectTaskSearchRowBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskAssignmentJoin() As ProjectTaskAssignmentSearchRowBasic
            Get
                Return Me.projectTaskAssignmentJoinField
            End Get
            Set
                Me.projectTaskAssignmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resourceAllocationJoin() As ResourceAllocationSearchRowBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taskJoin() As TaskSearchRowBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeSheetJoin() As TimeSheetSearchRowBasic
            Get
                ' Returns the sheet columns joined to this entry.
                Return Me.timeSheetJoinField
            End Get
            Set
                ' Assigning Nothing leaves out the timeSheetJoin element when the row is
                ' serialized again.
                Me.timeSheetJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property vendorJoin() As VendorSearchRowBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the shared array reference.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the caller's array as given.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncGetListResult
        Inherits AsyncResult
        
        ''' <summary>
        ''' Adds the read responses of an asynchronous get-list job to the members inherited from
        ''' AsyncResult. This field is Nothing when the result XML has no readResponseList element.
        ''' </summary>
        Private readResponseListField As ReadResponseList
        
        '''<remarks/>
        Public Property readResponseList() As ReadResponseList
            Get
                ' Returns the list as read, by reference.
                Return Me.readResponseListField
            End Get
            Set
                ' Stores the list without checks.
                Me.readResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AsyncDeleteListResult
        Inherits AsyncResult
        
        ''' <summary>
        ''' Delete-list results reuse WriteResponseList, the same shape that carries write outcomes,
        ''' rather than a type of their own.
        ''' </summary>
        Private writeResponseListField As WriteResponseList
        
        '''<remarks/>
        Public Property writeResponseList() As WriteResponseList
            Get
                ' Returns Nothing until a writeResponseList element has been read or a value
                ' assigned.
                Return Me.writeResponseListField
            End Get
            Set
                ' Stores the list reference as given.
                Me.writeResponseListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class WriteResponseList
        
        ''' <summary>
        ''' Overall status for the whole list. Its property overrides the element namespace to the
        ''' core namespace, while the sibling writeResponse elements stay in the class's messages
        ''' namespace.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' Holds one WriteResponse per writeResponse element, read and written as repeated siblings
        ''' with no wrapper. It can be Nothing when no such element is present.
        ''' </summary>
        Private writeResponseField() As WriteResponse
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                ' Returns the list-level status, which is separate from the status inside each
                ' entry.
                Return Me.statusField
            End Get
            Set
                ' Stores the status; the element is then written in the core namespace, as the
                ' property attribute sets.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("writeResponse")>  _
        Public Property writeResponse() As WriteResponse()
            Get
                ' Returns the entry array itself, so callers read each entry's status and baseRef
                ' from it directly.
                Return Me.writeResponseField
            End Get
            Set
                ' Stores the caller's array reference.
                Me.writeResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:messages_2016_2.platform.webservices.netsuite.com")>  _
    Public Class WriteResponse
        
        ''' <summary>
        ''' Status for a single entry. Like the list status, its property places the element in the
        ''' core namespace.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' Holds a BaseRef paired with this entry's status. Its property has no namespace override,
        ''' so its element uses the messages namespace of the class.
        ''' </summary>
        Private baseRefField As BaseRef
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Namespace:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
        Public Property status() As Status
            Get
                ' Returns this entry's status object by reference.
                Return Me.statusField
            End Get
            Set
                ' Stores the status without checks.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseRef() As BaseRef
            Get
                ' Returns Nothing when the entry's XML has no baseRef element.
                Return Me.baseRefField
            End Get
            Set
                ' Stores the reference as given, with no copy made.
                Me.baseRefField = value
            End Set
        End Property
    End Class
    
End Namespace
