' Holds the columns of one search result row for each of several record kinds, as plain objects
' that the XmlSerializer reads from and writes to web service XML. Each class extends SearchRow.
' Its basic property carries the record's own columns, and each Join property carries columns
' pulled in from one related record; some classes also take a customSearchJoin array. No member
' computes anything: getters return the backing field and setters store the reference they are
' given, so the serializer and callers share the same objects. The XML namespace on each class and
' the property names and order fix the element names and order in the XML.
Option Strict On
Option Explicit On


Namespace netsuiteWS
    
    ''' <summary>
    ''' Maps charge rows into a transactions XML namespace, so elements must carry that namespace to
    ''' bind here. Serializable permits runtime serialization, DebuggerStepThrough makes the
    ''' debugger step over these trivial accessors, and DesignerCategory code keeps design tools
    ''' from treating the class as a component. The same attribute set recurs on every class below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ChargeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Columns of the charge record itself, as opposed to the joined records below. It stays
        ''' Nothing when the XML has no basic element, and the serializer omits the element on
        ''' output while it is Nothing.
        ''' </summary>
        Private basicField As ChargeSearchRowBasic
        
        ''' <summary>
        ''' Each Join field is filled only when the search asked for columns from that related
        ''' record; otherwise it stays Nothing, so readers must check it before use.
        ''' </summary>
        Private billingAccountJoinField As BillingAccountSearchRowBasic
        
        ''' <summary>
        ''' Same type as userJoinField below. Only the element name, taken from the property name,
        ''' tells the serializer which relationship a block of employee columns belongs to, so
        ''' renaming either property moves data to the other slot or drops it.
        ''' </summary>
        Private chargeEmployeeJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' invoiceJoin, salesOrderJoin and transactionJoin share TransactionSearchRowBasic and are
        ''' told apart only by element name, in the same way as the two employee joins.
        ''' </summary>
        Private invoiceJoinField As TransactionSearchRowBasic
        
        Private jobJoinField As JobSearchRowBasic
        
        Private salesOrderJoinField As TransactionSearchRowBasic
        
        Private timeJoinField As TimeBillSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Declared as an array because a row can carry several custom joins at once. Each entry is
        ''' its own customSearchJoin element, in array order.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' Stores whatever it is given, Nothing included, with no check. XmlSerializer writes
        ''' public properties in declaration order, so moving this property changes where its
        ''' element appears in the output.
        ''' </summary>
        Public Property basic() As ChargeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the billing account join field with no conversion or copy, so edits to the
        ''' returned object show up in this row.
        ''' </summary>
        Public Property billingAccountJoin() As BillingAccountSearchRowBasic
            Get
                Return Me.billingAccountJoinField
            End Get
            Set
                Me.billingAccountJoinField = value
            End Set
        End Property
        
        Public Property chargeEmployeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.chargeEmployeeJoinField
            End Get
            Set
                Me.chargeEmployeeJoinField = value
            End Set
        End Property
        
        Public Property invoiceJoin() As TransactionSearchRowBasic
            Get
                Return Me.invoiceJoinField
            End Get
            Set
                Me.invoiceJoinField = value
            End Set
        End Property
        
        Public Property jobJoin() As JobSearchRowBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        Public Property salesOrderJoin() As TransactionSearchRowBasic
            Get
                Return Me.salesOrderJoinField
            End Get
            Set
                Me.salesOrderJoinField = value
            End Set
        End Property
        
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A caller that reads only transactionJoin will not see data the response placed under
        ''' invoiceJoin or salesOrderJoin, even though all three have the same type.
        ''' </summary>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without this attribute the serializer would wrap the array in an outer element
        ''' containing child items. With it, the entries are written as repeated customSearchJoin
        ''' siblings with no wrapper, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference itself, so later changes to the caller's array are
                ' seen by this row.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rows for site categories, bound to a website lists namespace. Besides basic it has only a
    ''' shopper join and a user join, and no customSearchJoin, so custom join elements have no
    ''' property here to land in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:website_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SiteCategorySearchRow
        Inherits SearchRow
        
        Private basicField As SiteCategorySearchRowBasic
        
        ''' <summary>
        ''' Uses customer columns for the shopper side of the row. FileSearchRow below exposes the
        ''' same pairing.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As SiteCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Payroll item rows, in the employees lists namespace, with only basic columns and the custom
    ''' join array. No standard related record can be joined through this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PayrollItemSearchRow
        Inherits SearchRow
        
        Private basicField As PayrollItemSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As PayrollItemSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened in the same way as ChargeSearchRow.customSearchJoin: repeated customSearchJoin
        ''' elements and no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Employee rows, in the same employees namespace as PayrollItemSearchRow. This is the widest
    ''' class here. The order of its properties below sets the order of the join elements it writes,
    ''' so new joins should go where the element order expects them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.lists.webservices.netsuite.com")>  _
    Public Class EmployeeSearchRow
        Inherits SearchRow
        
        Private basicField As EmployeeSearchRowBasic
        
        Private campaignResponseJoinField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' Uses ChargeSearchRowBasic, the same type as ChargeSearchRow.basic, so charge columns
        ''' have one shape whether they are the primary row or a join.
        ''' </summary>
        Private chargeJoinField As ChargeSearchRowBasic
        
        Private departmentJoinField As DepartmentSearchRowBasic
        
        ''' <summary>
        ''' Typed like FileSearchRow.basic, so file columns joined here have the same fields as a
        ''' file search's own columns.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        Private locationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' messagesJoin, messagesFromJoin and messagesToJoin are three separate slots of one type.
        ''' Data for sent and received messages is kept apart only by the element names.
        ''' </summary>
        Private messagesJoinField As MessageSearchRowBasic
        
        Private messagesFromJoinField As MessageSearchRowBasic
        
        Private messagesToJoinField As MessageSearchRowBasic
        
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        Private subsidiaryJoinField As SubsidiarySearchRowBasic
        
        Private timeJoinField As TimeBillSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Has the same type as basicField, yet holds a second employee's columns. Code that copies
        ''' between the two must not assume they describe the same person.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns, typed NoteSearchRowBasic like the userNotesJoin slots on CampaignSearchRow
        ''' and CustomRecordSearchRow.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        ''' <summary>
        ''' Like the other accessors here, it accepts Nothing, which clears the basic columns and
        ''' makes the serializer leave the element out.
        ''' </summary>
        Public Property basic() As EmployeeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignResponseJoin() As CampaignSearchRowBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        Public Property chargeJoin() As ChargeSearchRowBasic
            Get
                Return Me.chargeJoinField
            End Get
            Set
                Me.chargeJoinField = value
            End Set
        End Property
        
        Public Property departmentJoin() As DepartmentSearchRowBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' messagesFromJoin and messagesToJoin are independent. Setting one never fills the other
        ''' or messagesJoin.
        ''' </summary>
        Public Property messagesFromJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        Public Property messagesToJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                Me.messagesToJoinField = value
            End Set
        End Property
        
        Public Property resourceAllocationJoin() As ResourceAllocationSearchRowBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        Public Property subsidiaryJoin() As SubsidiarySearchRowBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
            End Set
        End Property
        
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated customSearchJoin elements with no wrapper, as on the other row classes in this
        ''' file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Coupon code rows in a marketing lists namespace, holding only basic columns and a user join.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchRow
        Inherits SearchRow
        
        Private basicField As CouponCodeSearchRowBasic
        
        ''' <summary>
        ''' Typed EmployeeSearchRowBasic, as are the userJoin slots on every class here that has
        ''' one.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As CouponCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Promotion code rows, in the same marketing namespace as coupon codes. They add the custom
    ''' join array that CouponCodeSearchRow lacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' PromotionCodeSearchRowBasic also types CampaignSearchRow.promotionCodeJoin, so promotion
        ''' columns read the same whether searched directly or joined from a campaign.
        ''' </summary>
        Private basicField As PromotionCodeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As PromotionCodeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Campaign rows, in the marketing namespace. EmployeeSearchRow.campaignResponseJoin uses
    ''' CampaignSearchRowBasic, the type of basic here, so campaign columns share one shape in both
    ''' searches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearchRow
        Inherits SearchRow
        
        Private basicField As CampaignSearchRowBasic
        
        ''' <summary>
        ''' Uses the general EntitySearchRowBasic rather than a customer or employee type. Callers
        ''' should not expect fields that only a narrower row type has.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' Lead columns arrive in their own OriginatingLeadSearchRowBasic type, kept apart from
        ''' campaignRecipientJoin.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        Private promotionCodeJoinField As PromotionCodeSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As CampaignSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property campaignRecipientJoin() As EntitySearchRowBasic
            Get
                Return Me.campaignRecipientJoinField
            End Get
            Set
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property originatingLeadJoin() As OriginatingLeadSearchRowBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        Public Property promotionCodeJoin() As PromotionCodeSearchRowBasic
            Get
                Return Me.promotionCodeJoinField
            End Get
            Set
                Me.promotionCodeJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened array of custom joins, written and read as sibling customSearchJoin elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Folder rows in a file cabinet documents namespace. A file join is the only related record
    ''' beyond the user.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FolderSearchRow
        Inherits SearchRow
        
        Private basicField As FolderSearchRowBasic
        
        ''' <summary>
        ''' Same type as FileSearchRow.basic, so a folder row with its file join holds the same file
        ''' columns a file search returns.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As FolderSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File rows, in the same file cabinet namespace as folders. It has no folder join, so folder
    ''' columns are reachable only from FolderSearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FileSearchRow
        Inherits SearchRow
        
        Private basicField As FileSearchRowBasic
        
        ''' <summary>
        ''' Customer columns for the shopper side, typed as in SiteCategorySearchRow.shopperJoin.
        ''' </summary>
        Private shopperJoinField As CustomerSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As FileSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property shopperJoin() As CustomerSearchRowBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                Me.shopperJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom list rows in a customization setup namespace, with only basic and user join slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearchRow
        Inherits SearchRow
        
        Private basicField As CustomListSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Public Property basic() As CustomListSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Custom record rows in the same customization namespace. The class adds file, message, owner
    ''' and note joins and the custom join array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchRow
        Inherits SearchRow
        
        Private basicField As CustomRecordSearchRowBasic
        
        Private fileJoinField As FileSearchRowBasic
        
        Private messagesJoinField As MessageSearchRowBasic
        
        ''' <summary>
        ''' ownerJoinField and userJoinField below share EmployeeSearchRowBasic. The element name
        ''' alone decides which one a block of employee columns fills.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Filled entry by entry from repeated customSearchJoin elements. It stays Nothing when the
        ''' row has no custom joins, so check it before indexing.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        Public Property basic() As CustomRecordSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchRowBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property ownerJoin() As EmployeeSearchRowBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property userNotesJoin() As NoteSearchRowBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flattened as on the other rows: each array entry becomes one customSearchJoin element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Usage rows in a sales transactions namespace. Basic is the only slot, so joined columns in
    ''' the XML have nowhere to go here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearchRow
        Inherits SearchRow
        
        Private basicField As UsageSearchRowBasic
        
        Public Property basic() As UsageSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Accounting transaction rows, in the same sales namespace as usage. The class has account,
    ''' revenue recognition schedule and transaction joins, but no user join and no custom join
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class AccountingTransactionSearchRow
        Inherits SearchRow
        
        Private basicField As AccountingTransactionSearchRowBasic
        
        Private accountJoinField As AccountSearchRowBasic
        
        ''' <summary>
        ''' Holds schedule columns in RevRecScheduleSearchRowBasic, apart from the transaction
        ''' columns in transactionJoinField.
        ''' </summary>
        Private revRecScheduleJoinField As RevRecScheduleSearchRowBasic
        
        Private transactionJoinField As TransactionSearchRowBasic
        
        Public Property basic() As AccountingTransactionSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property accountJoin() As AccountSearchRowBasic
            Get
                Return Me.accountJoinField
            End Get
            Set
                Me.accountJoinField = value
            End Set
        End Property
        
        Public Property revRecScheduleJoin() As RevRecScheduleSearchRowBasic
            Get
                Return Me.revRecScheduleJoinField
            End Get
            Set
                Me.revRecScheduleJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares TransactionSearchRowBasic with the transaction joins on ChargeSearchRow,
        ''' EmployeeSearchRow and CampaignSearchRow, so code that reads transaction columns can take
        ''' any of them.
        ''' </summary>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
