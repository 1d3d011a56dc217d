' Defines the object shapes that XmlSerializer turns into search requests for topic, solution,
' support case and charge records. Each advanced class pairs a criteria object with a columns row
' and two optional saved-search strings written as XML attributes. Each criteria class holds a
' basic block for the record itself plus one block per joined record, and the basic block holds
' one criterion object per field. A caller builds the tree from the top down and leaves unused
' branches as Nothing, and the serializer walks it in declaration order. Every property here only
' stores and returns its backing field, so no call order is required. Option Strict Off lets this
' file use late binding and implicit narrowing conversions without compile errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class TopicSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter part of the request. It is a full TopicSearch, so the topic's own criteria and
        ''' its solution and user blocks all travel under this one element; left as Nothing, no
        ''' criteria element is written.
        ''' </summary>
        Private criteriaField As TopicSearch
        
        ''' <summary>
        ''' Column selection is kept in a separate object from the criteria, so the filter tree and
        ''' the column tree are built and assigned independently of each other.
        ''' </summary>
        Private columnsField As TopicSearchRow
        
        ''' <summary>
        ''' XmlAttribute puts this on the element itself rather than as a child; Nothing omits the
        ''' attribute entirely, while an empty string still writes it with an empty value.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second plain string attribute beside savedSearchId. Neither setter checks the other, so
        ''' both can be set on one object and this class does not choose between them.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As TopicSearch
            Get
                ' Returns the stored reference itself, so changes made through the returned object
                ' alter what this search later serializes. DebuggerStepThrough on the class makes
                ' step-into skip accessors like this one, though a breakpoint placed inside still
                ' stops.
                Return Me.criteriaField
            End Get
            Set
                ' Stores the caller's object without copying it; sharing one TopicSearch between
                ' two advanced searches means editing it through either one changes both.
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As TopicSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class TopicSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' TopicSearchBasic declares the common namespace while this class declares the support
        ''' one, so a serialized topic search mixes elements from both namespaces.
        ''' </summary>
        Private basicField As TopicSearchBasic
        
        ''' <summary>
        ''' Same SolutionSearchBasic type that SolutionSearch uses for its own basic block, so an
        ''' object built for one slot can be assigned to the other.
        ''' </summary>
        Private solutionJoinField As SolutionSearchBasic
        
        ''' <summary>
        ''' EmployeeSearchBasic is also the type of userJoin in SolutionSearch and of both
        ''' employeeJoin and userJoin in SupportCaseSearch; only the element name tells these slots
        ''' apart in the output.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        '''<remarks/>
        Public Property basic() As TopicSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property solutionJoin() As SolutionSearchBasic
            Get
                Return Me.solutionJoinField
            End Get
            Set
                Me.solutionJoinField = value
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
    Partial Public Class TopicSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Each criterion is its own object, and a property left as Nothing writes no element, so
        ''' only the fields a caller actually fills appear in the request.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        ''' <summary>
        ''' externalId and externalIdString both carry external-id criteria, one as a multi-select
        ''' and one as a string; the class sets no rule between them, so both can be sent at once.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' The same pairing as the external id: internalId is a multi-select while internalIdNumber
        ''' is a long-valued criterion, and nothing here stops both being filled.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Nothing writes no isInactive element, which differs from sending a boolean criterion
        ''' object; callers must assign an object to include this filter at all.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' Declared last, so its element is written after all the others; XmlSerializer emits child
        ''' elements in declaration order, which matters when the receiving schema expects a fixed
        ''' sequence.
        ''' </summary>
        Private nameField As SearchStringField
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same four-member pattern as TopicSearchAdvanced with SolutionSearch as criteria; the two
        ''' classes share nothing beyond the SearchRecord base, so a change to one does not carry
        ''' over.
        ''' </summary>
        Private criteriaField As SolutionSearch
        
        ''' <summary>
        ''' SolutionSearchRow chooses the returned columns; it is assigned separately from criteria
        ''' and may be left as Nothing.
        ''' </summary>
        Private columnsField As SolutionSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SolutionSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SolutionSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SolutionSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria on the solution itself. The same SolutionSearchBasic type fills
        ''' relatedSolutionJoin and TopicSearch.solutionJoin.
        ''' </summary>
        Private basicField As SolutionSearchBasic
        
        ''' <summary>
        ''' SupportCaseSearchBasic here is the class SupportCaseSearch uses as its own basic block,
        ''' so case criteria built for one search fit this slot unchanged.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchBasic
        
        ''' <summary>
        ''' Same type as basic but serialized under its own element name; placing one object in both
        ''' slots writes its criteria twice, once in each position.
        ''' </summary>
        Private relatedSolutionJoinField As SolutionSearchBasic
        
        ''' <summary>
        ''' TopicSearchBasic here is the class used as TopicSearch.basic, so topic criteria and
        ''' solution criteria can each be nested inside the other's search.
        ''' </summary>
        Private topicJoinField As TopicSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' NoteSearchBasic also appears as userNotesJoin in SupportCaseSearch; the two slots are
        ''' unrelated objects unless the caller shares an instance.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' XmlElement on the property makes each array entry a sibling customSearchJoin element
        ''' with no wrapping element. Nothing or a zero-length array writes none; three entries
        ''' write three consecutive elements after userNotesJoin.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As SolutionSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property caseJoin() As SupportCaseSearchBasic
            Get
                Return Me.caseJoinField
            End Get
            Set
                Me.caseJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property relatedSolutionJoin() As SolutionSearchBasic
            Get
                Return Me.relatedSolutionJoinField
            End Get
            Set
                Me.relatedSolutionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property topicJoin() As TopicSearchBasic
            Get
                Return Me.topicJoinField
            End Get
            Set
                Me.topicJoinField = value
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
                ' Hands back the stored array instance, so assigning into its elements through the
                ' returned reference changes the criteria this object serializes.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference as given; a later ReDim on the caller's variable
                ' creates a new array and leaves this stored one unchanged.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' SupportCaseSearch carries the widest set of join blocks in this file, twelve plus custom
        ''' joins, all optional and all Nothing until assigned.
        ''' </summary>
        Private criteriaField As SupportCaseSearch
        
        ''' <summary>
        ''' Row shape for the columns returned from a case search, set independently of the criteria
        ''' above.
        ''' </summary>
        Private columnsField As SupportCaseSearchRow
        
        ''' <summary>
        ''' Same attribute pair as the other advanced classes; Nothing omits the attribute, and an
        ''' empty string still writes it.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As SupportCaseSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As SupportCaseSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class SupportCaseSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Criteria on the case itself; this same type is SolutionSearch.caseJoin, so the case and
        ''' solution searches can each reach the other.
        ''' </summary>
        Private basicField As SupportCaseSearchBasic
        
        ''' <summary>
        ''' Typed EntitySearchBasic rather than CustomerSearchBasic, so it takes the general entity
        ''' shape while customerJoin takes the customer one; both may be filled in the same request.
        ''' </summary>
        Private companyJoinField As EntitySearchBasic
        
        Private contactJoinField As ContactSearchBasic
        
        Private customerJoinField As CustomerSearchBasic
        
        ''' <summary>
        ''' employeeJoin and userJoin share EmployeeSearchBasic yet are separate elements; setting
        ''' one leaves the other Nothing, and neither copies from the other.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchBasic
        
        Private fileJoinField As FileSearchBasic
        
        Private issueJoinField As IssueSearchBasic
        
        Private itemJoinField As ItemSearchBasic
        
        Private messagesJoinField As MessageSearchBasic
        
        ''' <summary>
        ''' The property name and its TimeBillSearchBasic type name differ, so search for the type
        ''' name when tracing where time criteria are built.
        ''' </summary>
        Private timeJoinField As TimeBillSearchBasic
        
        Private transactionJoinField As TransactionSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Private userNotesJoinField As NoteSearchBasic
        
        ''' <summary>
        ''' Declared last, so any custom join elements are written after userNotesJoin; the same
        ''' repeated-element and empty-array rules as SolutionSearch.customSearchJoin hold.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As SupportCaseSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companyJoin() As EntitySearchBasic
            Get
                Return Me.companyJoinField
            End Get
            Set
                Me.companyJoinField = value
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
        Public Property fileJoin() As FileSearchBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property issueJoin() As IssueSearchBasic
            Get
                Return Me.issueJoinField
            End Get
            Set
                Me.issueJoinField = value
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
        Public Property messagesJoin() As MessageSearchBasic
            Get
                Return Me.messagesJoinField
            End Get
            Set
                Me.messagesJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeJoin() As TimeBillSearchBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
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
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:customers_2016_2.transactions.webservices.netsuite.com")>  _
    Partial Public Class ChargeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' ChargeSearchAdvanced follows the same pattern, but its XmlType names the customers
        ''' transactions namespace, so its elements are qualified there rather than with the support
        ''' classes.
        ''' </summary>
        Private criteriaField As ChargeSearch
        
        ''' <summary>
        ''' ChargeSearchRow picks the returned columns, and ChargeSearch above holds the filter;
        ''' each is assigned on its own and may stay Nothing.
        ''' </summary>
        Private columnsField As ChargeSearchRow
        
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Both saved-search strings are written as attributes only when not Nothing, matching the
        ''' other advanced classes.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ChargeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ChargeSearchRow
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
                ' Plain assignment with no validation, so any string, including an empty one, is
                ' stored and later written as the attribute value.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
