' These classes shape NetSuite web-service search requests for coupon codes, promotion codes,
' campaigns, folders, files and custom lists, so that XmlSerializer can write and read them. Each
' *SearchAdvanced class pairs a criteria object (a *Search) with a columns object (a *SearchRow),
' plus two optional attributes that point at a saved search. Each *Search class holds one basic
' criteria object and one or more join criteria objects. FolderSearchBasic holds the field-level
' filters for folders. No class contains logic: every property only stores and returns a
' reference, so whatever the caller sets is what gets serialized.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter part of the advanced coupon-code search; while it is Nothing, XmlSerializer
        ''' writes no criteria element at all.
        ''' </summary>
        Private criteriaField As CouponCodeSearch
        
        ''' <summary>
        ''' Result-column part of the request, serialized as a sibling element after criteria
        ''' because properties are emitted in declaration order.
        ''' </summary>
        Private columnsField As CouponCodeSearchRow
        
        ''' <summary>
        ''' Backs an XML attribute, not an element; a Nothing value leaves the attribute off the
        ''' element entirely.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Also an attribute, so its position relative to savedSearchScriptIdField does not affect
        ''' the XML produced.
        ''' </summary>
        Private savedSearchIdField As String
        
        '''<remarks/>
        Public Property criteria() As CouponCodeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the reference as given; later changes the caller makes to the same
                ' CouponCodeSearch object still show up when this request is serialized.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CouponCodeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                ' No check is made here, so this attribute and savedSearchId can both be set at
                ' once.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CouponCodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the coupon code records themselves. Each join below filters a related record
        ''' type instead.
        ''' </summary>
        Private basicField As CouponCodeSearchBasic
        
        ''' <summary>
        ''' Join criteria typed as EmployeeSearchBasic, so employee-style filters can be attached to
        ''' the coupon-code search.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As CouponCodeSearchBasic
            Get
                ' Returns the stored object rather than a new one, so callers usually fill
                ' criteria by setting basic once and then changing its fields.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same shape as the coupon-code advanced search; only the criteria and column types
        ''' differ.
        ''' </summary>
        Private criteriaField As PromotionCodeSearch
        
        ''' <summary>
        ''' Result-column selection for promotion codes; the element is left out while this field is
        ''' Nothing.
        ''' </summary>
        Private columnsField As PromotionCodeSearchRow
        
        ''' <summary>
        ''' Serialized as an XML attribute of the advanced-search element, so a value here adds no
        ''' child element.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Attribute as well; an empty string would still be written as an empty attribute, unlike
        ''' Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        '''<remarks/>
        Public Property criteria() As PromotionCodeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PromotionCodeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' The setter does no validation, so a columns object with no fields set is still
                ' serialized as an empty columns element.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchScriptId() As String
            Get
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PromotionCodeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filters on promotion codes. The same PromotionCodeSearchBasic type is reused as a
        ''' join inside CampaignSearch.
        ''' </summary>
        Private basicField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' Employee join, the same join type used by the coupon-code, folder, file and custom-list
        ''' searches.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Array of custom joins; each entry becomes its own element, so the array is not wrapped
        ''' in an extra container element.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As PromotionCodeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the stored array itself, so a caller that edits its entries changes what
                ' this search will send.
                Return Me.customSearchJoinField
            End Get
            Set
                ' With two CustomSearchJoin entries, serialization yields two sibling
                ' customSearchJoin elements. With Nothing or an empty array, none are written.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Campaign criteria. The two saved-search fields below come in the opposite order from the
        ''' coupon and promotion classes, which is harmless because both are attributes.
        ''' </summary>
        Private criteriaField As CampaignSearch
        
        ''' <summary>
        ''' Result columns for campaigns; left out when Nothing.
        ''' </summary>
        Private columnsField As CampaignSearchRow
        
        ''' <summary>
        ''' Written as an XML attribute of the advanced-search element.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Written as an XML attribute too. The class applies no rule between this value and
        ''' savedSearchId.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CampaignSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CampaignSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Assignment only; nothing ties columns to criteria, so either can be set without
                ' the other.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:marketing_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CampaignSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters on the campaign itself; every field after this one is a join to a related record
        ''' type.
        ''' </summary>
        Private basicField As CampaignSearchBasic
        
        ''' <summary>
        ''' Join whose type is the general EntitySearchBasic rather than a specific entity type.
        ''' </summary>
        Private campaignRecipientJoinField As EntitySearchBasic
        
        ''' <summary>
        ''' Join to files, reusing the FileSearchBasic type that FileSearch also uses for its own
        ''' basic filters.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Message join, typed as MessageSearchBasic.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' Join typed as OriginatingLeadSearchBasic.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' Promotion-code join, the same type PromotionCodeSearch uses as its basic filter, so
        ''' filters built for one can be assigned to the other.
        ''' </summary>
        Private promotionCodeJoinField As PromotionCodeSearchBasic
        
        ''' <summary>
        ''' Transaction join, typed as TransactionSearchBasic.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' Employee join, as in the other search classes here.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Note join, typed as NoteSearchBasic.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Custom joins, written as repeated customSearchJoin elements after all the named joins
        ''' because of declaration order.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As CampaignSearchBasic
            Get
                ' Element names come from the property names because no XmlElement name is given,
                ' so renaming a property here changes the XML element it produces.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignRecipientJoin() As EntitySearchBasic
            Get
                Return Me.campaignRecipientJoinField
            End Get
            Set
                ' Setting several joins at once is allowed; each non-Nothing join is serialized as
                ' its own child element.
                Me.campaignRecipientJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property originatingLeadJoin() As OriginatingLeadSearchBasic
            Get
                Return Me.originatingLeadJoinField
            End Get
            Set
                Me.originatingLeadJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property promotionCodeJoin() As PromotionCodeSearchBasic
            Get
                Return Me.promotionCodeJoinField
            End Get
            Set
                ' Assigning the same PromotionCodeSearchBasic instance that is also used elsewhere
                ' shares it, because only the reference is stored.
                Me.promotionCodeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Same array-reference behaviour as the customSearchJoin property of
                ' PromotionCodeSearch.
                Return Me.customSearchJoinField
            End Get
            Set
                ' An empty array and Nothing give the same XML, since XmlSerializer writes no
                ' element for either.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FolderSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Folder criteria. This class and the folder, file and custom-list classes below are in
        ''' the file-cabinet or customization XML namespaces, not the marketing one.
        ''' </summary>
        Private criteriaField As FolderSearch
        
        ''' <summary>
        ''' Column selection for folder results.
        ''' </summary>
        Private columnsField As FolderSearchRow
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As FolderSearch
            Get
                ' The XmlType namespace on the class, not the property, controls how the nested
                ' FolderSearch element is qualified, so moving this class to another namespace
                ' would change the XML.
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As FolderSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FolderSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Folder-level filters, typed as FolderSearchBasic, which is declared in the shared common
        ''' namespace.
        ''' </summary>
        Private basicField As FolderSearchBasic
        
        ''' <summary>
        ''' File join, letting a folder search be narrowed by the files it is linked to through
        ''' FileSearchBasic criteria.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' Employee join.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As FolderSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                ' Plain assignment. Passing Nothing removes the join from the next serialization.
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class FolderSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' The property below is written [class] because class is a VB keyword; the brackets do not
        ''' reach the XML, which still uses the name class.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        ''' <summary>
        ''' Multi-select filter, like most identifier-style fields in this class.
        ''' </summary>
        Private departmentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Text filter, typed as SearchStringField.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' External IDs as a multi-select filter; externalIdStringField below covers the same value
        ''' as a text filter.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Text form of the external-ID filter; setting this and externalIdField at once writes
        ''' both elements.
        ''' </summary>
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Multi-select filter.
        ''' </summary>
        Private groupField As SearchMultiSelectField
        
        ''' <summary>
        ''' Internal IDs as a multi-select filter; internalIdNumberField below offers a numeric
        ''' filter on the same value.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric form of the internal-ID filter, typed as SearchLongField.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Boolean filter, separate from the parent filter.
        ''' </summary>
        Private isTopLevelField As SearchBooleanField
        
        ''' <summary>
        ''' Date filter, typed as SearchDateField.
        ''' </summary>
        Private lastModifiedDateField As SearchDateField
        
        ''' <summary>
        ''' Multi-select filter.
        ''' </summary>
        Private locationField As SearchMultiSelectField
        
        ''' <summary>
        ''' Text filter on the folder name.
        ''' </summary>
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Numeric filter, typed as SearchLongField.
        ''' </summary>
        Private numFilesField As SearchLongField
        
        ''' <summary>
        ''' Multi-select filter.
        ''' </summary>
        Private ownerField As SearchMultiSelectField
        
        ''' <summary>
        ''' Multi-select filter on the folder's parent, kept apart from isTopLevelField.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Multi-select filter.
        ''' </summary>
        Private predecessorField As SearchMultiSelectField
        
        ''' <summary>
        ''' Backs the [private] property below; private is a VB keyword, so it needs brackets, yet
        ''' it still serializes as private.
        ''' </summary>
        Private privateField As SearchBooleanField
        
        ''' <summary>
        ''' Numeric filter, typed as SearchLongField.
        ''' </summary>
        Private sizeField As SearchLongField
        
        ''' <summary>
        ''' Last field, so its element comes last when serialized.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property [class]() As SearchMultiSelectField
            Get
                ' Only this one filter is stored. Each property here holds one criterion object,
                ' and any left as Nothing is simply left out of the request.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property department() As SearchMultiSelectField
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property group() As SearchMultiSelectField
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As SearchMultiSelectField
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalIdNumber() As SearchLongField
            Get
                ' Returns the SearchLongField object as stored; any changes the caller makes to it
                ' go into the next request.
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isInactive() As SearchBooleanField
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property isTopLevel() As SearchBooleanField
            Get
                ' Boolean criterion. Leaving it Nothing omits the filter, which differs from
                ' setting a SearchBooleanField object.
                Return Me.isTopLevelField
            End Get
            Set
                Me.isTopLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastModifiedDate() As SearchDateField
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property location() As SearchMultiSelectField
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numFiles() As SearchLongField
            Get
                Return Me.numFilesField
            End Get
            Set
                Me.numFilesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property owner() As SearchMultiSelectField
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As SearchMultiSelectField
            Get
                ' Returns the stored multi-select filter for the parent.
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property predecessor() As SearchMultiSelectField
            Get
                Return Me.predecessorField
            End Get
            Set
                Me.predecessorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [private]() As SearchBooleanField
            Get
                ' Callers must write the brackets in VB as well, for example folderBasic.[private]
                ' = someField, or the code will not compile.
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property size() As SearchLongField
            Get
                Return Me.sizeField
            End Get
            Set
                Me.sizeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                ' Plain store with no checks; the subsidiary filter is serialized only when a
                ' value is set.
                Me.subsidiaryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FileSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' File criteria for the advanced file search.
        ''' </summary>
        Private criteriaField As FileSearch
        
        ''' <summary>
        ''' File result-column selection.
        ''' </summary>
        Private columnsField As FileSearchRow
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As FileSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As FileSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Assignment only. Columns can be set even when criteria is Nothing.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:filecabinet_2016_2.documents.webservices.netsuite.com")>  _
    Public Class FileSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic file filters, the same FileSearchBasic type that CampaignSearch and FolderSearch
        ''' use as their file join.
        ''' </summary>
        Private basicField As FileSearchBasic
        
        ''' <summary>
        ''' Join typed as CustomerSearchBasic, so customer-style filters apply here.
        ''' </summary>
        Private shopperJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' Employee join.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As FileSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopperJoin() As CustomerSearchBasic
            Get
                Return Me.shopperJoinField
            End Get
            Set
                ' Storing Nothing drops this join from the serialized criteria.
                Me.shopperJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Custom-list criteria, in the customization XML namespace.
        ''' </summary>
        Private criteriaField As CustomListSearch
        
        ''' <summary>
        ''' Result-column selection for custom lists.
        ''' </summary>
        Private columnsField As CustomListSearchRow
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-backed; omitted when Nothing.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomListSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomListSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Plain setter; it does not check columns against criteria.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                Return Me.savedSearchIdField
            End Get
            Set
                Me.savedSearchIdField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customization_2016_2.setup.webservices.netsuite.com")>  _
    Public Class CustomListSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filters on custom lists.
        ''' </summary>
        Private basicField As CustomListSearchBasic
        
        ''' <summary>
        ''' Employee join; it and basicField are the only criteria this search accepts, because the
        ''' class defines no customSearchJoin array.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As CustomListSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                ' Returns the stored join object itself, as every getter in these classes does.
                Return Me.userJoinField
            End Get
            Set
                ' The last setter here, with the same store-only rule as all the others: nothing
                ' is copied or validated.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
