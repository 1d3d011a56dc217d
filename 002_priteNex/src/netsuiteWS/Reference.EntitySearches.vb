' Defines XML-serializable message shapes for record searches sent through a web-service client.
' Each ...SearchAdvanced class pairs a criteria object with a columns row and two optional
' saved-search identifiers. Each ...Search class groups a basic filter on the record's own fields
' with filters on related records, and some also carry custom joins. Each ...SearchBasic class
' holds field-level filter objects. Callers build the tree from the leaf filters upward and assign
' each level to the property above it; the XML serializer omits any reference left as Nothing.
' None of the classes validates values or checks that related properties agree.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class BillingAccountSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter tree that limits which billing-account records match. Left as Nothing, no
        ''' criteria element is written, so the request relies only on the saved-search attributes,
        ''' if any.
        ''' </summary>
        Private criteriaField As BillingAccountSearch
        
        ''' <summary>
        ''' Row object chosen by the caller to say which result columns come back. Its type is the
        ''' billing-account row, which keeps it aligned with the criteria above.
        ''' </summary>
        Private columnsField As BillingAccountSearchRow
        
        ''' <summary>
        ''' Written as an attribute of this element, not as a child element, because of the
        ''' XmlAttribute marker on its property. A Nothing value writes no attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' A second attribute-form identifier holding a string key. It can be set together with
        ''' savedSearchId or on its own, since no member here checks one against the other.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As BillingAccountSearch
            Get
                ' Returns the stored reference itself, so edits made through the returned object
                ' change this search without reassigning the property.
                Return Me.criteriaField
            End Get
            Set
                ' Plain store with no null check. Assigning Nothing removes the criteria from the
                ' next serialized message.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As BillingAccountSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                ' Replacing the row object here swaps the whole column selection at once;
                ' individual columns are set on the row object, not here.
                Me.columnsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property savedSearchId() As String
            Get
                ' For example, after setting this to "42" the serialized element carries
                ' savedSearchId="42" among its attributes.
                Return Me.savedSearchIdField
            End Get
            Set
                ' No trimming or format check happens here; the string is emitted exactly as
                ' given.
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
                ' Setting Nothing removes the attribute, because the serializer writes no
                ' attribute for a null string.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class BillingAccountSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filter on the billing account's own fields. Filters on related records would need
        ''' their own join properties, and this class defines only the custom joins below.
        ''' </summary>
        Private basicField As BillingAccountSearchBasic
        
        ''' <summary>
        ''' Custom joins flattened by the XmlElement("customSearchJoin") marker. Two items produce
        ''' two sibling customSearchJoin elements with no wrapping element, and Nothing or an empty
        ''' array produces none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As BillingAccountSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                ' Hands back the array held in the field, so writing into an element of the result
                ' edits this search's joins directly.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the whole array. To add a join, a caller builds a longer array, for
                ' example with ReDim Preserve, and assigns it back, because an array cannot grow
                ' in place.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class OriginatingLeadSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filter for the originating-lead record. Its type is OriginatingLeadSearchBasic,
        ''' which is declared in a different file than the classes below.
        ''' </summary>
        Private basicField As OriginatingLeadSearchBasic
        
        ''' <summary>
        ''' Same flattened layout as the billing-account custom joins. Each array entry becomes its
        ''' own customSearchJoin element inside this search.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As OriginatingLeadSearchBasic
            Get
                ' Getter with no lazy creation: until a caller assigns a basic filter, this
                ' returns Nothing, and callers must create one before setting fields on it.
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the caller's array without copying it, so later changes to that array by
                ' the caller also change what gets serialized.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria typed as JobTypeSearch, the class just below, so the basic filter and user join
        ''' defined there are reachable through this property.
        ''' </summary>
        Private criteriaField As JobTypeSearch
        
        ''' <summary>
        ''' Column row for job-type results. It is serialized as a child element only when it is not
        ''' Nothing.
        ''' </summary>
        Private columnsField As JobTypeSearchRow
        
        ''' <summary>
        ''' Attribute-form identifier, like the matching field on the billing-account advanced
        ''' search; the XmlAttribute marker on the property decides that form.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' String key for the saved search, kept separate from savedSearchId; both travel as
        ''' attributes of the same element.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As JobTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Accepts any JobTypeSearch, including one shared with another advanced search;
                ' both then serialize the same filter state.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As JobTypeSearchRow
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
                ' Reads back exactly what was last stored, or Nothing if nothing was ever
                ' assigned.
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
                ' No check ties this value to savedSearchId, so a caller may set one, both or
                ' neither.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobTypeSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter on the job type's own fields, defined by JobTypeSearchBasic further down.
        ''' </summary>
        Private basicField As JobTypeSearchBasic
        
        ''' <summary>
        ''' Join filter that reuses the employee basic filter type. The serialized element name
        ''' userJoin, taken from the property name, marks which relationship it applies to.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As JobTypeSearchBasic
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
                ' Returns Nothing until an employee filter is assigned, which keeps the join out
                ' of the XML.
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class JobTypeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Filter classes of this kind are typed in the common namespace given on the class, while
        ''' the wrapper classes above use the relationships namespace. Moving a class between them
        ''' changes the qualified element names that get written.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Internal identifier as a SearchMultiSelectField. The next field offers the same
        ''' identifier through a SearchLongField, so a caller picks the filter type that fits the
        ''' criterion.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter on the inactive flag. Leaving it Nothing adds no condition on the flag at
        ''' all.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' String filter on the name field; the operator and value live in the SearchStringField
        ''' object itself.
        ''' </summary>
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Multi-select filter on the parent reference, a field that JobStatusSearchBasic and
        ''' CustomerStatusSearchBasic do not have.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                ' Every property on this class stores its argument unchanged, so building a filter
                ' means creating the field objects and assigning them here.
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
                ' Returns the long-typed identifier filter, which is independent of the
                ' multi-select internalId filter above.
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                ' Stores the parent filter as given; no check confirms that a parent filter and an
                ' internalId filter are consistent.
                Me.parentField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobStatusSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for job-status searches, using JobStatusSearch declared just below.
        ''' </summary>
        Private criteriaField As JobStatusSearch
        
        ''' <summary>
        ''' Column row for job-status results; Nothing means no columns element is serialized.
        ''' </summary>
        Private columnsField As JobStatusSearchRow
        
        ''' <summary>
        ''' Attribute-form identifier, emitted on the job-status advanced element when set.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' String-keyed counterpart of savedSearchId, also written as an attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As JobStatusSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the reference unchanged; the same object can be reused across several
                ' searches.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As JobStatusSearchRow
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
                ' An empty string still writes an attribute with an empty value, unlike Nothing,
                ' which writes none.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobStatusSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filter on job-status fields, described by JobStatusSearchBasic below.
        ''' </summary>
        Private basicField As JobStatusSearchBasic
        
        ''' <summary>
        ''' Employee filter applied through the userJoin element, with the same type and element
        ''' name as the user join on JobTypeSearch.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As JobStatusSearchBasic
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
                ' Assigning Nothing removes the user join from the serialized criteria.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class JobStatusSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Description text filter, which JobTypeSearchBasic lacks. CustomerStatusSearchBasic has
        ''' one too.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' The externalId and externalIdString pair follows the same two-type pattern as in
        ''' JobTypeSearchBasic.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Multi-select form of the internal identifier filter; the long form follows.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Inactive-flag filter; Nothing means records match regardless of the flag.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Name filter; this class has no parent filter, unlike JobTypeSearchBasic.
        ''' </summary>
        Private nameField As SearchStringField
        
        '''<remarks/>
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                ' Plain assignment. The caller keeps ownership of the SearchStringField and can
                ' still change it after assigning.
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
                ' Returns the numeric identifier filter, or Nothing when none was assigned.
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                ' Last setter of this class; like the others, it neither copies nor validates its
                ' argument.
                Me.nameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerStatusSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for customer-status searches, built from CustomerStatusSearch below.
        ''' </summary>
        Private criteriaField As CustomerStatusSearch
        
        ''' <summary>
        ''' Column row controlling which customer-status columns are returned.
        ''' </summary>
        Private columnsField As CustomerStatusSearchRow
        
        ''' <summary>
        ''' Optional saved-search identifier, serialized as an attribute.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Optional string key for the saved search, also serialized as an attribute.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomerStatusSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the criteria reference as is.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomerStatusSearchRow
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
                ' As with the other advanced searches, Nothing suppresses the attribute.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerStatusSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filter on customer-status fields.
        ''' </summary>
        Private basicField As CustomerStatusSearchBasic
        
        ''' <summary>
        ''' Employee user join. This class has no custom-join array, so only this fixed join is
        ''' available here.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As CustomerStatusSearchBasic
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class CustomerStatusSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Description filter on the customer status, a SearchStringField.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Boolean filter on the includeInLeadReports flag, the one flag this basic class adds
        ''' beyond isInactive.
        ''' </summary>
        Private includeInLeadReportsField As SearchBooleanField
        
        ''' <summary>
        ''' Multi-select internal identifier filter, paired with the long-typed internalIdNumber
        ''' below.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Name filter on the status.
        ''' </summary>
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Probability filter typed as SearchDoubleField, so fractional values such as 0.25 can be
        ''' expressed, unlike the long-typed identifier filter.
        ''' </summary>
        Private probabilityField As SearchDoubleField
        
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
        Public Property includeInLeadReports() As SearchBooleanField
            Get
                Return Me.includeInLeadReportsField
            End Get
            Set
                ' Stores the boolean filter object itself, not a Boolean value. The flag's
                ' condition is set on that object.
                Me.includeInLeadReportsField = value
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property probability() As SearchDoubleField
            Get
                Return Me.probabilityField
            End Get
            Set
                ' Stores the probability filter as given; no range check is made here.
                Me.probabilityField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for job searches, typed as JobSearch, the class with the most fixed joins after
        ''' PartnerSearch in this file.
        ''' </summary>
        Private criteriaField As JobSearch
        
        ''' <summary>
        ''' Job result column row, serialized only when set.
        ''' </summary>
        Private columnsField As JobSearchRow
        
        ''' <summary>
        ''' Attribute-form saved-search identifier for job searches.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-form saved-search string key for job searches.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As JobSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Accepts the caller's JobSearch without copying it.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As JobSearchRow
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
                ' Nothing here removes the attribute from the job advanced element.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class JobSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter on the job's own fields; the properties below add filters on related records.
        ''' </summary>
        Private basicField As JobSearchBasic
        
        ''' <summary>
        ''' Join filter on billing schedules, using BillingScheduleSearchBasic.
        ''' </summary>
        Private billingScheduleJoinField As BillingScheduleSearchBasic
        
        ''' <summary>
        ''' Join on the primary contact, using the contact basic filter type; PartnerSearch also has
        ''' a general contactJoin of the same type.
        ''' </summary>
        Private contactPrimaryJoinField As ContactSearchBasic
        
        ''' <summary>
        ''' Customer join; the customer basic filter type is shared with PartnerSearch's
        ''' customerJoin.
        ''' </summary>
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' Project-task join filter.
        ''' </summary>
        Private projectTaskJoinField As ProjectTaskSearchBasic
        
        ''' <summary>
        ''' Resource-allocation join filter.
        ''' </summary>
        Private resourceAllocationJoinField As ResourceAllocationSearchBasic
        
        ''' <summary>
        ''' Task join filter.
        ''' </summary>
        Private taskJoinField As TaskSearchBasic
        
        ''' <summary>
        ''' Time join, typed as TimeBillSearchBasic even though the element is named timeJoin after
        ''' the property.
        ''' </summary>
        Private timeJoinField As TimeBillSearchBasic
        
        ''' <summary>
        ''' Custom joins, flattened into repeated customSearchJoin elements after the fixed joins.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As JobSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Stores the basic job filter unchanged.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property billingScheduleJoin() As BillingScheduleSearchBasic
            Get
                Return Me.billingScheduleJoinField
            End Get
            Set
                Me.billingScheduleJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                Me.contactPrimaryJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchBasic
            Get
                Return Me.customerJoinField
            End Get
            Set
                ' Each join setter works alone; setting one join neither clears nor requires any
                ' other.
                Me.customerJoinField = value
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
        Public Property resourceAllocationJoin() As ResourceAllocationSearchBasic
            Get
                Return Me.resourceAllocationJoinField
            End Get
            Set
                Me.resourceAllocationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property taskJoin() As TaskSearchBasic
            Get
                Return Me.taskJoinField
            End Get
            Set
                Me.taskJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeJoin() As TimeBillSearchBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                ' Assigning Nothing leaves the time join out of the serialized criteria.
                Me.timeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchJoin()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the custom-join array as a whole; the previous array is no longer
                ' referenced by this search.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class EntityGroupSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for entity-group searches, using EntityGroupSearch below.
        ''' </summary>
        Private criteriaField As EntityGroupSearch
        
        ''' <summary>
        ''' Column row for entity-group results.
        ''' </summary>
        Private columnsField As EntityGroupSearchRow
        
        ''' <summary>
        ''' Attribute-form saved-search identifier for entity-group searches.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-form saved-search string key for entity-group searches.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As EntityGroupSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As EntityGroupSearchRow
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
                ' Stores the string key; no check is made against savedSearchId.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class EntityGroupSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter on the group's own fields.
        ''' </summary>
        Private basicField As EntityGroupSearchBasic
        
        ''' <summary>
        ''' Filter on group members, typed with the general entity basic filter rather than a
        ''' specific record kind.
        ''' </summary>
        Private groupMemberJoinField As EntitySearchBasic
        
        ''' <summary>
        ''' Employee user join, alongside the member join.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Custom joins, serialized as repeated customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As EntityGroupSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property groupMemberJoin() As EntitySearchBasic
            Get
                Return Me.groupMemberJoinField
            End Get
            Set
                ' Stores the member filter reference; the same object could also be assigned
                ' elsewhere.
                Me.groupMemberJoinField = value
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
                ' Array replaced wholesale; edits must be assigned back as a new array when its
                ' length changes.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class VendorSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria typed as VendorSearch, whose members determine which vendor filters and joins
        ''' are available.
        ''' </summary>
        Private criteriaField As VendorSearch
        
        ''' <summary>
        ''' Vendor result column row.
        ''' </summary>
        Private columnsField As VendorSearchRow
        
        ''' <summary>
        ''' Attribute-form saved-search identifier for vendor searches.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-form saved-search string key for vendor searches.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As VendorSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the vendor criteria unchanged.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As VendorSearchRow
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
                ' Nothing suppresses the attribute on the vendor advanced element.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class PartnerSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria for partner searches, using PartnerSearch below.
        ''' </summary>
        Private criteriaField As PartnerSearch
        
        ''' <summary>
        ''' Partner result column row.
        ''' </summary>
        Private columnsField As PartnerSearchRow
        
        ''' <summary>
        ''' Attribute-form saved-search identifier for partner searches.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-form saved-search string key for partner searches.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As PartnerSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As PartnerSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class PartnerSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter on the partner's own fields. PartnerSearch has the most fixed joins of any search
        ''' class here.
        ''' </summary>
        Private basicField As PartnerSearchBasic
        
        ''' <summary>
        ''' Campaign-response join, typed with the campaign basic filter.
        ''' </summary>
        Private campaignResponseJoinField As CampaignSearchBasic
        
        ''' <summary>
        ''' General contact join; contactPrimaryJoin below uses the same type, and only the element
        ''' name tells them apart.
        ''' </summary>
        Private contactJoinField As ContactSearchBasic
        
        Private contactPrimaryJoinField As ContactSearchBasic
        
        ''' <summary>
        ''' Customer join filter.
        ''' </summary>
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' File join filter.
        ''' </summary>
        Private fileJoinField As FileSearchBasic
        
        ''' <summary>
        ''' The three message joins all share MessageSearchBasic. Assigning a filter to the wrong
        ''' one changes only the emitted element name, not the type, so the compiler cannot catch
        ''' the mix-up.
        ''' </summary>
        Private messagesJoinField As MessageSearchBasic
        
        Private messagesFromJoinField As MessageSearchBasic
        
        Private messagesToJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' Opportunity join filter.
        ''' </summary>
        Private opportunityJoinField As OpportunitySearchBasic
        
        ''' <summary>
        ''' Transaction join filter.
        ''' </summary>
        Private transactionJoinField As TransactionSearchBasic
        
        ''' <summary>
        ''' Employee user join, as on the other search classes.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' User-notes join, typed with the note basic filter.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Custom joins flattened into repeated customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As PartnerSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property campaignResponseJoin() As CampaignSearchBasic
            Get
                Return Me.campaignResponseJoinField
            End Get
            Set
                Me.campaignResponseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactJoin() As ContactSearchBasic
            Get
                Return Me.contactJoinField
            End Get
            Set
                Me.contactJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactPrimaryJoin() As ContactSearchBasic
            Get
                Return Me.contactPrimaryJoinField
            End Get
            Set
                ' Stores the primary-contact filter; it is independent of contactJoin even when
                ' both hold equal conditions.
                Me.contactPrimaryJoinField = value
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
        Public Property messagesFromJoin() As MessageSearchBasic
            Get
                Return Me.messagesFromJoinField
            End Get
            Set
                ' Stores the filter under messagesFromJoin; see the note on messagesJoinField
                ' about the shared type.
                Me.messagesFromJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property messagesToJoin() As MessageSearchBasic
            Get
                Return Me.messagesToJoinField
            End Get
            Set
                ' Stores the filter under messagesToJoin, the third join of the same message type.
                Me.messagesToJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property opportunityJoin() As OpportunitySearchBasic
            Get
                Return Me.opportunityJoinField
            End Get
            Set
                Me.opportunityJoinField = value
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
                Return Me.customSearchJoinField
            End Get
            Set
                ' Replaces the partner search's custom-join array as a whole.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class CustomerSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria typed as CustomerSearch, whose members decide which customer filters and joins
        ''' are available.
        ''' </summary>
        Private criteriaField As CustomerSearch
        
        ''' <summary>
        ''' Customer result column row.
        ''' </summary>
        Private columnsField As CustomerSearchRow
        
        ''' <summary>
        ''' Attribute-form saved-search identifier for customer searches.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Attribute-form saved-search string key for customer searches.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CustomerSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                ' Stores the customer criteria reference without copying.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CustomerSearchRow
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
                ' Last setter in the file; like every setter here, it assigns the value straight
                ' to the backing field.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
