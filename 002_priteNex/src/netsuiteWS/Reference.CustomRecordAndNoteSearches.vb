' Describes search requests for the NetSuite SuiteTalk SOAP service over custom lists, custom
' records, messages, partners, notes and usage, as plain data holders that XmlSerializer turns
' into XML. The types nest in three layers: each Advanced type holds a criteria object and a
' result-row object; each plain Search type holds one Basic filter plus filters for joined record
' types; each Basic type holds one optional criterion per field. A caller fills only the criteria
' it needs, leaves the rest Nothing, and passes the top object as a search argument, which
' XmlSerializer writes in the namespace set on each type. Instances share no state, and setters
' may be called in any order. The wire format is fixed by property names, property types and the
' XML attributes, so a change must keep those stable.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS

    ''' <summary>
    ''' Holds filter criteria for custom lists. Because it inherits SearchRecordBasic, it can be
    ''' assigned wherever that base type is expected. Each property is an independent, optional
    ''' criterion. A property left as Nothing is omitted from the serialized XML, so an instance
    ''' with nothing set carries no filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomListSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' XmlSerializer works only through public members, so it never touches these private
        ''' backing fields. SerializableAttribute is what brings the fields into play, for runtime
        ''' serialization of the object graph.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' internalId and internalIdNumber are separate elements with different criterion types.
        ''' Both can be set on one instance, and each is written on its own; no code here reconciles
        ''' or rejects the pair.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Boolean criteria are wrapper objects rather than Boolean values. That keeps "no filter"
        ''' (Nothing, element left out) distinct from a filter on False, which a plain Boolean could
        ''' not express.
        ''' </summary>
        Private isOrderedField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Private ownerField As SearchMultiSelectField
        
        Private scriptIdField As SearchStringField
        
        ''' <summary>
        ''' The accessors store and return the same reference with no copy and no check. Changing an
        ''' object obtained from the getter therefore changes this search's criteria. One criterion
        ''' object assigned to two searches is shared by both.
        ''' </summary>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property isOrdered() As SearchBooleanField
            Get
                Return Me.isOrderedField
            End Get
            Set
                Me.isOrderedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name comes from the property name as written; for example, this property
        ''' is written as a name element. Renaming a property changes what goes over the wire, even
        ''' though the compiled callers still build.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        Public Property scriptId() As SearchStringField
            Get
                Return Me.scriptIdField
            End Get
            Set
                Me.scriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs custom-record criteria with a result-column specification and two optional
    ''' saved-search references. The type sits in the customization namespace rather than the common
    ''' one used by the Basic filters. No code here requires criteria or a saved-search id to be
    ''' present, and none stops both being set at once.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' The nesting runs from this object through criteria to basic or a join, and then to
        ''' individual field criteria. Every level may be Nothing, and a Nothing level drops its
        ''' whole subtree from the XML.
        ''' </summary>
        Private criteriaField As CustomRecordSearch
        
        ''' <summary>
        ''' Holds a single row-shape object, not an array. It is serialized as a child element next
        ''' to criteria, and is omitted when Nothing.
        ''' </summary>
        Private columnsField As CustomRecordSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CustomRecordSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As CustomRecordSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute on this search's own element, for example
        ''' savedSearchId="42", not as a child element. A Nothing value leaves the attribute out.
        ''' Being a plain String, any text passes through unchecked.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A second, independent attribute. Setting it does not clear savedSearchId, and both can
        ''' appear on the same element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a Basic filter on the custom record itself with filters on related record types,
    ''' each stored in a property whose name ends in Join. Each join is typed as the Basic search
    ''' class of the related type, so it accepts the same field criteria as a direct search on that
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomRecordSearch
        Inherits SearchRecord
        
        Private basicField As CustomRecordSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' ownerJoin and userJoin share the EmployeeSearchBasic type. The only thing that separates
        ''' them in the XML is the element name, so a filter placed on the wrong property serializes
        ''' without any error.
        ''' </summary>
        Private ownerJoinField As EmployeeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' This is the only collection among this class's joins. The other joins hold one object
        ''' each.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As CustomRecordSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        Public Property ownerJoin() As EmployeeSearchBasic
            Get
                Return Me.ownerJoinField
            End Get
            Set
                Me.ownerJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as NoteSearchBasic, the same Basic type that NoteSearch wraps. Note criteria built
        ''' for one can be reused here.
        ''' </summary>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElementAttribute on an array flattens it: each item becomes its own customSearchJoin
        ''' element directly inside this search, with no wrapper element. For example, a two-item
        ''' array yields two sibling customSearchJoin elements. An array that is Nothing or empty
        ''' produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filters custom records by their built-in fields plus any custom fields. The type is placed
    ''' in the common namespace while its container CustomRecordSearch is in the customization
    ''' namespace. Each type's namespace comes from its own XmlTypeAttribute, so the written XML
    ''' mixes the two namespaces.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomRecordSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Typed as a RecordRef rather than a Search*Field. It carries a plain reference value with
        ''' no search operator, unlike every other member of this class.
        ''' </summary>
        Private recTypeField As RecordRef
        
        Private availableOfflineField As SearchBooleanField
        
        ''' <summary>
        ''' created and lastModified use the same date criterion type. Each is an independent
        ''' element, so a range on one does not constrain the other.
        ''' </summary>
        Private createdField As SearchDateField
        
        Private externalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' externalId and externalIdString filter the same concept through two criterion types: a
        ''' multi-select and a string. Each is written independently when set.
        ''' </summary>
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' id is a long criterion kept separately from internalIdNumber. Both may be set, and
        ''' neither property knows about the other.
        ''' </summary>
        Private idField As SearchLongField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private lastModifiedField As SearchDateField
        
        Private lastModifiedByField As SearchMultiSelectField
        
        Private nameField As SearchStringField
        
        Private ownerField As SearchMultiSelectField
        
        Private parentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Holds criteria on custom fields as an array of SearchCustomField, the base type.
        ''' Concrete subclasses can be stored in it.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property recType() As RecordRef
            Get
                Return Me.recTypeField
            End Get
            Set
                Me.recTypeField = value
            End Set
        End Property
        
        Public Property availableOffline() As SearchBooleanField
            Get
                Return Me.availableOfflineField
            End Get
            Set
                Me.availableOfflineField = value
            End Set
        End Property
        
        Public Property created() As SearchDateField
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property id() As SearchLongField
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property lastModified() As SearchDateField
            Get
                Return Me.lastModifiedField
            End Get
            Set
                Me.lastModifiedField = value
            End Set
        End Property
        
        Public Property lastModifiedBy() As SearchMultiSelectField
            Get
                Return Me.lastModifiedByField
            End Get
            Set
                Me.lastModifiedByField = value
            End Set
        End Property
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a customFieldList wrapper element in this class's namespace, with one
        ''' customField child per item in the core namespace. Because IsNullable is False, entries
        ''' that are Nothing are skipped rather than written as nil. For example, the array {a,
        ''' Nothing, b} yields a wrapper with two customField children. A Nothing array drops the
        ''' wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as CustomRecordSearchAdvanced, but for messages and in the communication
    ''' namespace. criteria decides which messages match, columns decides what each result row
    ''' carries, and the two saved-search strings become attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Typed as MessageSearch, so the criteria can combine message fields with filters on
        ''' authors, recipients, transactions and other related records.
        ''' </summary>
        Private criteriaField As MessageSearch
        
        Private columnsField As MessageSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As MessageSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As MessageSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Combines a Basic message filter with joins to many related record types. Several joins share
    ''' a type: authorJoin, entityJoin and recipientJoin all take EntitySearchBasic, while
    ''' employeeJoin and userJoin both take EmployeeSearchBasic. Within each group, only the
    ''' property, and hence the element name, decides which relation a filter goes under.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class MessageSearch
        Inherits SearchRecord
        
        Private basicField As MessageSearchBasic
        
        ''' <summary>
        ''' Uses FileSearchBasic, the same type as CustomRecordSearch.fileJoin, but it is written
        ''' under a different element name, attachmentsJoin.
        ''' </summary>
        Private attachmentsJoinField As FileSearchBasic
        
        Private authorJoinField As EntitySearchBasic
        
        Private campaignJoinField As CampaignSearchBasic
        
        Private caseJoinField As SupportCaseSearchBasic
        
        Private contactJoinField As ContactSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private employeeJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' entityJoin takes the general EntitySearchBasic. The specific joins for customer,
        ''' contact, partner, vendor and employee each take their own narrower Basic type.
        ''' </summary>
        Private entityJoinField As EntitySearchBasic
        
        Private opportunityJoinField As OpportunitySearchBasic
        
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        Private partnerJoinField As PartnerSearchBasic
        
        ''' <summary>
        ''' Shares its type with authorJoin. Assigning one EntitySearchBasic object to both makes
        ''' both joins carry identical criteria, and later changes to that object affect both.
        ''' </summary>
        Private recipientJoinField As EntitySearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' This is the last join. Unlike CustomRecordSearch, MessageSearch has no customSearchJoin
        ''' array, so it can join only to the fixed types listed here.
        ''' </summary>
        Private vendorJoinField As VendorSearchBasic
        
        Public Property basic() As MessageSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        Public Property attachmentsJoin() As FileSearchBasic
            Get
                Return Me.attachmentsJoinField
            End Get
            Set
                Me.attachmentsJoinField = value
            End Set
        End Property
        
        Public Property authorJoin() As EntitySearchBasic
            Get
                Return Me.authorJoinField
            End Get
            Set
                Me.authorJoinField = value
            End Set
        End Property
        
        Public Property campaignJoin() As CampaignSearchBasic
            Get
                Return Me.campaignJoinField
            End Get
            Set
                Me.campaignJoinField = value
            End Set
        End Property
        
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        Public Property contactJoin() As ContactSearchBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        Public Property entityJoin() As EntitySearchBasic
            Get
                Return Me.entityJoinField
            End Get
            Set
                Me.entityJoinField = value
            End Set
        End Property
        
        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
            End Set
        End Property
        
        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        Public Property partnerJoin() As PartnerSearchBasic
            Get
                Return Me.partnerJoinField
            End Get
            Set
                Me.partnerJoinField = value
            End Set
        End Property
        
        Public Property recipientJoin() As EntitySearchBasic
            Get
                Return Me.recipientJoinField
            End Get
            Set
                Me.recipientJoinField = value
            End Set
        End Property
        
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds filter criteria for partner records. The criterion types are string, boolean, date,
    ''' long, multi-select and enum multi-select, chosen per field, and a custom-field list comes
    ''' last. As in the other Basic types, every member is optional and left out of the XML when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PartnerSearchBasic
        Inherits SearchRecordBasic
        
        Private addressField As SearchStringField
        
        Private addresseeField As SearchStringField
        
        Private addressLabelField As SearchStringField
        
        Private addressPhoneField As SearchStringField
        
        Private assignTasksField As SearchBooleanField
        
        Private attentionField As SearchStringField
        
        Private billAddressField As SearchStringField
        
        Private categoryField As SearchMultiSelectField
        
        Private cityField As SearchStringField
        
        ''' <summary>
        ''' The backing field can use the plain name classField. The public property needs brackets
        ''' because Class is a reserved word in Visual Basic.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        Private commentsField As SearchStringField
        
        Private commissionPlanField As SearchMultiSelectField
        
        ''' <summary>
        ''' Typed as SearchEnumMultiSelectField, unlike record-style multi-selects such as category.
        ''' The two criterion types are distinct, so one cannot be assigned to the other.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countyField As SearchStringField
        
        Private dateCreatedField As SearchDateField
        
        Private departmentField As SearchMultiSelectField
        
        Private eligibleForCommissionField As SearchBooleanField
        
        Private emailField As SearchStringField
        
        Private emailPreferenceField As SearchEnumMultiSelectField
        
        Private entityIdField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private faxField As SearchStringField
        
        Private firstNameField As SearchStringField
        
        ''' <summary>
        ''' giveAccess, hasDuplicates and the other Boolean filters are separate wrapper objects.
        ''' Each must be set individually to filter on it.
        ''' </summary>
        Private giveAccessField As SearchBooleanField
        
        Private globalSubscriptionStatusField As SearchEnumMultiSelectField
        
        Private groupField As SearchMultiSelectField
        
        Private hasDuplicatesField As SearchBooleanField
        
        Private imageField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' As in the other Basic types, internalIdNumber sits next to an internalId multi-select.
        ''' Both are independent optional criteria.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        Private isDefaultBillingField As SearchBooleanField
        
        Private isDefaultShippingField As SearchBooleanField
        
        Private isInactiveField As SearchBooleanField
        
        Private isPersonField As SearchBooleanField
        
        Private languageField As SearchEnumMultiSelectField
        
        Private lastModifiedDateField As SearchDateField
        
        Private lastNameField As SearchStringField
        
        Private levelField As SearchEnumMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private middleNameField As SearchStringField
        
        Private otherRelationshipsField As SearchEnumMultiSelectField
        
        Private parentField As SearchMultiSelectField
        
        Private partnerCodeField As SearchStringField
        
        Private permissionField As SearchEnumMultiSelectField
        
        Private phoneField As SearchStringField
        
        Private phoneticNameField As SearchStringField
        
        Private promoCodeField As SearchMultiSelectField
        
        Private salutationField As SearchStringField
        
        Private shipAddressField As SearchStringField
        
        Private stateField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        Private titleField As SearchStringField
        
        ''' <summary>
        ''' The field name starts with a lower-case u, but XmlSerializer takes the element name from
        ''' the property, so the XML element is URL. Renaming the property would change the wire
        ''' name; renaming this field would not.
        ''' </summary>
        Private uRLField As SearchStringField
        
        Private zipCodeField As SearchStringField
        
        ''' <summary>
        ''' Holds the custom-field criteria. It is serialized the same way as customFieldList in
        ''' CustomRecordSearchBasic.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property address() As SearchStringField
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        Public Property addressee() As SearchStringField
            Get
                Return Me.addresseeField
            End Get
            Set
                Me.addresseeField = value
            End Set
        End Property
        
        Public Property addressLabel() As SearchStringField
            Get
                Return Me.addressLabelField
            End Get
            Set
                Me.addressLabelField = value
            End Set
        End Property
        
        Public Property addressPhone() As SearchStringField
            Get
                Return Me.addressPhoneField
            End Get
            Set
                Me.addressPhoneField = value
            End Set
        End Property
        
        Public Property assignTasks() As SearchBooleanField
            Get
                Return Me.assignTasksField
            End Get
            Set
                Me.assignTasksField = value
            End Set
        End Property
        
        Public Property attention() As SearchStringField
            Get
                Return Me.attentionField
            End Get
            Set
                Me.attentionField = value
            End Set
        End Property
        
        Public Property billAddress() As SearchStringField
            Get
                Return Me.billAddressField
            End Get
            Set
                Me.billAddressField = value
            End Set
        End Property
        
        Public Property category() As SearchMultiSelectField
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        Public Property city() As SearchStringField
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the reserved word only in Visual Basic source. XmlSerializer still
        ''' uses the bare name, so this is written as a class element.
        ''' </summary>
        Public Property [class]() As SearchMultiSelectField
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property comments() As SearchStringField
            Get
                Return Me.commentsField
            End Get
            Set
                Me.commentsField = value
            End Set
        End Property
        
        Public Property commissionPlan() As SearchMultiSelectField
            Get
                Return Me.commissionPlanField
            End Get
            Set
                Me.commissionPlanField = value
            End Set
        End Property
        
        Public Property country() As SearchEnumMultiSelectField
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        Public Property county() As SearchStringField
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        Public Property dateCreated() As SearchDateField
            Get
                Return Me.dateCreatedField
            End Get
            Set
                Me.dateCreatedField = value
            End Set
        End Property
        
        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        Public Property eligibleForCommission() As SearchBooleanField
            Get
                Return Me.eligibleForCommissionField
            End Get
            Set
                Me.eligibleForCommissionField = value
            End Set
        End Property
        
        Public Property email() As SearchStringField
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        Public Property emailPreference() As SearchEnumMultiSelectField
            Get
                Return Me.emailPreferenceField
            End Get
            Set
                Me.emailPreferenceField = value
            End Set
        End Property
        
        Public Property entityId() As SearchStringField
            Get
                Return Me.entityIdField
            End Get
            Set
                Me.entityIdField = value
            End Set
        End Property
        
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        Public Property fax() As SearchStringField
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property
        
        Public Property firstName() As SearchStringField
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property
        
        Public Property giveAccess() As SearchBooleanField
            Get
                Return Me.giveAccessField
            End Get
            Set
                Me.giveAccessField = value
            End Set
        End Property
        
        Public Property globalSubscriptionStatus() As SearchEnumMultiSelectField
            Get
                Return Me.globalSubscriptionStatusField
            End Get
            Set
                Me.globalSubscriptionStatusField = value
            End Set
        End Property
        
        Public Property group() As SearchMultiSelectField
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        Public Property hasDuplicates() As SearchBooleanField
            Get
                Return Me.hasDuplicatesField
            End Get
            Set
                Me.hasDuplicatesField = value
            End Set
        End Property
        
        Public Property image() As SearchStringField
            Get
                Return Me.imageField
            End Get
            Set
                Me.imageField = value
            End Set
        End Property
        
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        Public Property internalIdNumber() As SearchLongField
            Get
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        Public Property isDefaultBilling() As SearchBooleanField
            Get
                Return Me.isDefaultBillingField
            End Get
            Set
                Me.isDefaultBillingField = value
            End Set
        End Property
        
        Public Property isDefaultShipping() As SearchBooleanField
            Get
                Return Me.isDefaultShippingField
            End Get
            Set
                Me.isDefaultShippingField = value
            End Set
        End Property
        
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        Public Property isPerson() As SearchBooleanField
            Get
                Return Me.isPersonField
            End Get
            Set
                Me.isPersonField = value
            End Set
        End Property
        
        Public Property language() As SearchEnumMultiSelectField
            Get
                Return Me.languageField
            End Get
            Set
                Me.languageField = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        Public Property lastName() As SearchStringField
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property
        
        Public Property level() As SearchEnumMultiSelectField
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        Public Property middleName() As SearchStringField
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property
        
        Public Property otherRelationships() As SearchEnumMultiSelectField
            Get
                Return Me.otherRelationshipsField
            End Get
            Set
                Me.otherRelationshipsField = value
            End Set
        End Property
        
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        Public Property partnerCode() As SearchStringField
            Get
                Return Me.partnerCodeField
            End Get
            Set
                Me.partnerCodeField = value
            End Set
        End Property
        
        Public Property permission() As SearchEnumMultiSelectField
            Get
                Return Me.permissionField
            End Get
            Set
                Me.permissionField = value
            End Set
        End Property
        
        Public Property phone() As SearchStringField
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        Public Property phoneticName() As SearchStringField
            Get
                Return Me.phoneticNameField
            End Get
            Set
                Me.phoneticNameField = value
            End Set
        End Property
        
        Public Property promoCode() As SearchMultiSelectField
            Get
                Return Me.promoCodeField
            End Get
            Set
                Me.promoCodeField = value
            End Set
        End Property
        
        Public Property salutation() As SearchStringField
            Get
                Return Me.salutationField
            End Get
            Set
                Me.salutationField = value
            End Set
        End Property
        
        Public Property shipAddress() As SearchStringField
            Get
                Return Me.shipAddressField
            End Get
            Set
                Me.shipAddressField = value
            End Set
        End Property
        
        Public Property state() As SearchStringField
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property title() As SearchStringField
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the property whose name XmlSerializer uses for the element, so the element is
        ''' URL, regardless of the backing field's casing.
        ''' </summary>
        Public Property URL() As SearchStringField
            Get
                Return Me.uRLField
            End Get
            Set
                Me.uRLField = value
            End Set
        End Property
        
        Public Property zipCode() As SearchStringField
            Get
                Return Me.zipCodeField
            End Get
            Set
                Me.zipCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The wrapper element customFieldList holds one customField child per item, in the core
        ''' namespace. Items that are Nothing are skipped because IsNullable is False.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same Advanced shape as the message and custom-record versions, but built on
    ''' NoteSearch and NoteSearchRow. NoteSearchBasic is also what CustomRecordSearch.userNotesJoin
    ''' uses, so note filters show up in two places in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:communication_2016_2.general.webservices.netsuite.com")>  _
    Public Class NoteSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteria holds a NoteSearch object. It is omitted when Nothing, just like the criteria
        ''' of the other Advanced types.
        ''' </summary>
        Private criteriaField As NoteSearch
        
        Private columnsField As NoteSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As NoteSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As NoteSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the Advanced shape again, this time in the sales transactions namespace. Its criteria
    ''' type, UsageSearch, is the simplest in the file, with no joins at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Because UsageSearch has only a basic member, the path to any usage criterion is fixed:
        ''' criteria, then basic, then the field itself.
        ''' </summary>
        Private criteriaField As UsageSearch
        
        Private columnsField As UsageSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As UsageSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As UsageSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single UsageSearchBasic and offers no join properties. When basic is Nothing, the
    ''' criteria element serializes with no filter content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:sales_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class UsageSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' This is the only criterion holder here. Setting it to Nothing leaves UsageSearch
        ''' carrying no filters.
        ''' </summary>
        Private basicField As UsageSearchBasic
        
        Public Property basic() As UsageSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
    End Class
    
End Namespace
