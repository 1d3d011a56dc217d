' Defines XML-serializable request shapes for searching manufacturing cost templates and resource
' allocations through the NetSuite SOAP web service. Each record type is built from nested layers.
' A SearchBasic class holds per-field filter conditions on the record itself. A Search class wraps
' that basic filter together with filters on joined records. A SearchAdvanced class pairs a Search
' as its criteria with a result-row shape and optional saved-search identifiers. A caller fills in
' only the filters it needs and leaves the rest as Nothing, which XmlSerializer omits from the
' XML. No property validates or transforms its value, so all meaning lives in the element names,
' namespaces and attributes declared here.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' The XmlType namespace here is the common platform namespace, not the supply-chain namespace
    ''' used by the two wrapper classes below. The basic filter's own elements therefore serialize
    ''' under a different namespace than the search objects that contain it. Changing either
    ''' attribute changes the XML the service receives. DebuggerStepThrough makes the debugger skip
    ''' over each of the plain accessors in the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' externalId and externalIdString filter on the same external key in two forms: a
        ''' multi-select set of references, or a text condition. Setting both emits both elements,
        ''' so decide which form a query should use rather than filling both by default.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' internalId matches the identifier against a set of record references, while
        ''' internalIdNumber expresses a condition on it as a long value. Use the one whose
        ''' condition kind fits the query.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Because this is a reference to a SearchBooleanField rather than a Boolean, leaving it
        ''' Nothing sends no inactive filter at all instead of an implicit false.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' A multi-select reference condition on the template's item field. It is distinct from
        ''' itemJoin in ManufacturingCostTemplateSearch, which filters on fields of the item records
        ''' themselves.
        ''' </summary>
        Private itemField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' subsidiary is a multi-select reference condition like item, so it takes a set of record
        ''' references rather than names.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField
        
        Private customFieldListField() As SearchCustomField
        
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
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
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
        Public Property subsidiary() As SearchMultiSelectField
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Serialized as a wrapper customFieldList element whose entries are each named
                ' customField in the core namespace. A Nothing array writes no wrapper at all.
                ' Contrast customSearchJoin in the search classes, which repeats elements without
                ' any wrapper.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:supplychain_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' criteria is typed as ManufacturingCostTemplateSearch, so an advanced search reuses
        ''' exactly the basic-plus-joins filter of a plain search and adds result columns and
        ''' saved-search references around it.
        ''' </summary>
        Private criteriaField As ManufacturingCostTemplateSearch
        
        ''' <summary>
        ''' The row object selects which result columns are requested. Leaving it Nothing omits the
        ''' columns element entirely.
        ''' </summary>
        Private columnsField As ManufacturingCostTemplateSearchRow
        
        ''' <summary>
        ''' savedSearchId and savedSearchScriptId both point at a stored search, one by internal id
        ''' and one by script id. Because of XmlAttribute, they serialize as attributes on the
        ''' advanced search element rather than as child elements, and a Nothing string simply omits
        ''' the attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ManufacturingCostTemplateSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ManufacturingCostTemplateSearchRow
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
                ' Like savedSearchId, this is copied to the XML attribute unchanged, so any
                ' formatting the service expects must already be present in the string assigned
                ' here.
                Return Me.savedSearchScriptIdField
            End Get
            Set
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:supplychain_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' basic carries the conditions on the template record. itemJoin and userJoin carry
        ''' ItemSearchBasic and EmployeeSearchBasic conditions for two related record types, so one
        ''' object holds filters for three record types. Any of the three may be left Nothing.
        ''' </summary>
        Private basicField As ManufacturingCostTemplateSearchBasic
        
        Private itemJoinField As ItemSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' The XmlElement attribute on the property makes each array entry a repeated
        ''' customSearchJoin element placed directly inside the search, with no enclosing wrapper. A
        ''' Nothing or empty array writes no customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As ManufacturingCostTemplateSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                Me.itemJoinField = value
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
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Mirrors ManufacturingCostTemplateSearchAdvanced but is bound to the scheduling
        ''' activities namespace, with criteria typed as ResourceAllocationSearch and columns as
        ''' ResourceAllocationSearchRow. Code that builds one kind of advanced search can be adapted
        ''' to the other by swapping those types and the joins it fills.
        ''' </summary>
        Private criteriaField As ResourceAllocationSearch
        
        Private columnsField As ResourceAllocationSearchRow
        
        ''' <summary>
        ''' savedSearchId and savedSearchScriptId serialize as XML attributes, exactly as in the
        ''' manufacturing advanced search, and are omitted when Nothing.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ResourceAllocationSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ResourceAllocationSearchRow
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Beyond the basic allocation filter, this class exposes eight joins: customer, employee,
        ''' job, project task, requested-by, resource, user and vendor. requestedByJoin and
        ''' resourceJoin share the EntitySearchBasic type, and employeeJoin and userJoin share
        ''' EmployeeSearchBasic. The property chosen, not the type, decides which related record a
        ''' filter targets, so assigning a filter to the wrong member of a same-typed pair still
        ''' compiles and serializes.
        ''' </summary>
        Private basicField As ResourceAllocationSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        Private employeeJoinField As EmployeeSearchBasic
        
        Private jobJoinField As JobSearchBasic
        
        Private projectTaskJoinField As ProjectTaskSearchBasic
        
        ''' <summary>
        ''' A requested-by join and a resource join can both be set at once, each with its own
        ''' EntitySearchBasic instance. Reusing one instance for both sends the same conditions
        ''' twice under different element names.
        ''' </summary>
        Private requestedByJoinField As EntitySearchBasic
        
        Private resourceJoinField As EntitySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private vendorJoinField As VendorSearchBasic
        
        ''' <summary>
        ''' As in ManufacturingCostTemplateSearch, the XmlElement attribute on the property flattens
        ''' this array into repeated customSearchJoin elements without a wrapper.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As ResourceAllocationSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property employeeJoin() As EmployeeSearchBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                Me.employeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property jobJoin() As JobSearchBasic
            Get
                Return Me.jobJoinField
            End Get
            Set
                Me.jobJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectTaskJoin() As ProjectTaskSearchBasic
            Get
                Return Me.projectTaskJoinField
            End Get
            Set
                Me.projectTaskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestedByJoin() As EntitySearchBasic
            Get
                Return Me.requestedByJoinField
            End Get
            Set
                Me.requestedByJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resourceJoin() As EntitySearchBasic
            Get
                Return Me.resourceJoinField
            End Get
            Set
                Me.resourceJoinField = value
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
        Public Property vendorJoin() As VendorSearchBasic
            Get
                Return Me.vendorJoinField
            End Get
            Set
                Me.vendorJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Returns the stored array itself, so later changes to its elements by the caller
                ' are reflected when the search is serialized.
                Return Me.customSearchJoinField
            End Get
            Set
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ResourceAllocationSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' This class mixes more condition kinds than the manufacturing basic filter. It has
        ''' reference sets for related records, enumeration sets for allocationUnit and
        ''' approvalStatus, dates for the start and end of the allocation, doubles for hours and
        ''' percentage, a long for internalIdNumber, and strings for notes and external ids.
        ''' </summary>
        Private allocationTypeField As SearchMultiSelectField
        
        ''' <summary>
        ''' allocationUnit and approvalStatus use SearchEnumMultiSelectField rather than
        ''' SearchMultiSelectField, so their values are enumeration names, not record references.
        ''' </summary>
        Private allocationUnitField As SearchEnumMultiSelectField
        
        Private approvalStatusField As SearchEnumMultiSelectField
        
        Private customerField As SearchMultiSelectField
        
        ''' <summary>
        ''' endDate and startDate are independent SearchDateField conditions. Restricting results to
        ''' a window takes a condition on each, and setting only one leaves the other side open.
        ''' </summary>
        Private endDateField As SearchDateField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' nextApprover is a reference set on the allocation itself. It has no matching join
        ''' property in ResourceAllocationSearch, so conditions on the approver's own fields cannot
        ''' be expressed through this search.
        ''' </summary>
        Private nextApproverField As SearchMultiSelectField
        
        Private notesField As SearchStringField
        
        ''' <summary>
        ''' numberHours and percentOfTime are separate SearchDoubleField conditions. Setting one
        ''' does not derive or constrain the other, so a query needing both must set both.
        ''' </summary>
        Private numberHoursField As SearchDoubleField
        
        Private percentOfTimeField As SearchDoubleField
        
        Private projectField As SearchMultiSelectField
        
        ''' <summary>
        ''' requestedBy and resource match the allocation's own reference fields against sets of
        ''' references. The requestedByJoin and resourceJoin properties in ResourceAllocationSearch
        ''' instead filter on fields of the referenced entity records.
        ''' </summary>
        Private requestedByField As SearchMultiSelectField
        
        Private resourceField As SearchMultiSelectField
        
        Private startDateField As SearchDateField
        
        ''' <summary>
        ''' Holds custom-field conditions that have no typed property in this class. Each entry is a
        ''' SearchCustomField, and the array keeps the order it was assigned in.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property allocationType() As SearchMultiSelectField
            Get
                Return Me.allocationTypeField
            End Get
            Set
                Me.allocationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allocationUnit() As SearchEnumMultiSelectField
            Get
                Return Me.allocationUnitField
            End Get
            Set
                Me.allocationUnitField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property approvalStatus() As SearchEnumMultiSelectField
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customer() As SearchMultiSelectField
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As SearchDateField
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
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
                Return Me.internalIdNumberField
            End Get
            Set
                Me.internalIdNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nextApprover() As SearchMultiSelectField
            Get
                Return Me.nextApproverField
            End Get
            Set
                Me.nextApproverField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property notes() As SearchStringField
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numberHours() As SearchDoubleField
            Get
                Return Me.numberHoursField
            End Get
            Set
                Me.numberHoursField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentOfTime() As SearchDoubleField
            Get
                Return Me.percentOfTimeField
            End Get
            Set
                Me.percentOfTimeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property project() As SearchMultiSelectField
            Get
                Return Me.projectField
            End Get
            Set
                Me.projectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property requestedBy() As SearchMultiSelectField
            Get
                Return Me.requestedByField
            End Get
            Set
                Me.requestedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property resource() As SearchMultiSelectField
            Get
                Return Me.resourceField
            End Get
            Set
                Me.resourceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As SearchDateField
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                ' Serialized like customFieldList in the manufacturing basic filter: a wrapper
                ' element with one customField child per entry in the core namespace, and no
                ' wrapper when Nothing.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
End Namespace
