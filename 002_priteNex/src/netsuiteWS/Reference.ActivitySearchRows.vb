' Defines the result-row shapes returned by the SOAP search service for several record kinds: item
' supply and demand plans, manufacturing operation tasks and cost templates, project tasks, phone
' calls, calendar events, budgets, issues, topics and solutions. Each class inherits SearchRow and
' adds one "basic" property for the record's own columns, one property per related record
' ("…Join"), and, in all classes but TopicSearchRow, a customSearchJoin array. The properties hold
' no logic and share no state. XmlSerializer reads and writes them, with each class's XmlType
' namespace and property names setting the XML shape. Option Strict Off permits late binding and
' implicit narrowing conversions in this file.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemSupplyPlanSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the supply-plan row's own columns. When the response has no "basic" element,
        ''' XmlSerializer leaves this Nothing, so callers must test for Nothing before reading it.
        ''' When writing, a Nothing value produces no element at all.
        ''' </summary>
        Private basicField As ItemSupplyPlanSearchRowBasic
        
        ''' <summary>
        ''' Columns from the item the plan belongs to. It stays Nothing unless the search asked for
        ''' item join columns and the response carried them.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Columns from the joined location record. As with every join in this file, absence in the
        ''' response and an empty request both leave it Nothing, so code cannot tell the two apart
        ''' here.
        ''' </summary>
        Private locationJoinField As LocationSearchRowBasic
        
        ''' <summary>
        ''' Columns from the joined employee record. The type is EmployeeSearchRowBasic even though
        ''' the element name is userJoin. The XML element name comes from the property name, not
        ''' from the type.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search join results. Because the property carries XmlElementAttribute, each array
        ''' item becomes a sibling &lt;customSearchJoin&gt; element directly under the row, with no
        ''' wrapper element. When no such elements arrive, the field stays Nothing rather than
        ''' becoming an empty array.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ItemSupplyPlanSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Stores the assigned value without checks, so assigning Nothing clears the basic
                ' columns and drops the element from the next serialization.
                Me.basicField = value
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
        Public Property locationJoin() As LocationSearchRowBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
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
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the stored array itself, not a copy. Changing its items changes this
                ' row.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array reference. Later edits to that array by the caller show
                ' up in this row and in anything serialized from it.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:demandplanning_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class ItemDemandPlanSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Demand-plan counterpart of ItemSupplyPlanSearchRow, in the same XML namespace.
        ''' XmlSerializer identifies each class by its type name together with that namespace.
        ''' Renaming either one breaks the match with the service's xsi:type values.
        ''' </summary>
        Private basicField As ItemDemandPlanSearchRowBasic
        
        ''' <summary>
        ''' Columns of the item being planned. It has the same type as lastAlternateSourceItemJoin,
        ''' so only the property name tells the two apart. Swapping them compiles, but the data
        ''' lands in the wrong place.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' A second item join that reuses ItemSearchRowBasic. Its element name is
        ''' lastAlternateSourceItemJoin, so the serializer maps it separately from itemJoin even
        ''' though the shapes are identical.
        ''' </summary>
        Private lastAlternateSourceItemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Location join. Like every property here, it is written out in declaration order. Moving
        ''' properties in this class changes the order of the child elements in serialized output.
        ''' </summary>
        Private locationJoinField As LocationSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Flat repeated custom join elements, serialized as in the supply-plan row. Both a Nothing
        ''' array and a zero-length array produce no &lt;customSearchJoin&gt; elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ItemDemandPlanSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Plain assignment with no validation. A value built for another row type cannot
                ' be assigned, because the setter is typed to ItemDemandPlanSearchRowBasic.
                Me.basicField = value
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
        Public Property lastAlternateSourceItemJoin() As ItemSearchRowBasic
            Get
                ' Returns Nothing when the response had no lastAlternateSourceItemJoin element.
                Return Me.lastAlternateSourceItemJoinField
            End Get
            Set
                Me.lastAlternateSourceItemJoinField = value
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
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingOperationTaskSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Row for manufacturing operation tasks. It lives under a different XML namespace from the
        ''' planning rows above, so the two groups are distinct XML types even where their property
        ''' names match.
        ''' </summary>
        Private basicField As ManufacturingOperationTaskSearchRowBasic
        
        ''' <summary>
        ''' Predecessor task columns. This uses the same type as basic, so one row carries two task
        ''' records of one shape: the row's own task in basic and its predecessor here.
        ''' </summary>
        Private predecessorJoinField As ManufacturingOperationTaskSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under the element name userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Work-order columns, typed as the general TransactionSearchRowBasic rather than a
        ''' work-order-specific type. Any transaction-row value fits here.
        ''' </summary>
        Private workOrderJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Custom join results, serialized as repeated bare &lt;customSearchJoin&gt; elements like
        ''' the other rows.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ManufacturingOperationTaskSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property predecessorJoin() As ManufacturingOperationTaskSearchRowBasic
            Get
                Return Me.predecessorJoinField
            End Get
            Set
                ' Assigning Nothing removes the predecessor data. The basic property is unaffected
                ' because each join has its own field.
                Me.predecessorJoinField = value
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
        Public Property workOrderJoin() As TransactionSearchRowBasic
            Get
                Return Me.workOrderJoinField
            End Get
            Set
                ' Stores the transaction row as given.
                Me.workOrderJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' May return Nothing. Guard before using Length or For Each.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:supplychain_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ManufacturingCostTemplateSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Row for manufacturing cost templates, in the same namespace as
        ''' ManufacturingOperationTaskSearchRow. It joins only to item and user plus custom joins.
        ''' </summary>
        Private basicField As ManufacturingCostTemplateSearchRowBasic
        
        ''' <summary>
        ''' Item columns for the template's item.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom joins, emitted without a wrapper element because of XmlElementAttribute on the
        ''' property.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ManufacturingCostTemplateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                ' Returns the live array. Resizing with ReDim on the caller's copy of the
                ' reference does not update this field. Only the setter replaces it.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class ProjectTaskSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Project task row, in the activities namespace shared with PhoneCallSearchRow and
        ''' CalendarEventSearchRow. It has more joins than any other row here apart from
        ''' PhoneCallSearchRow and CalendarEventSearchRow.
        ''' </summary>
        Private basicField As ProjectTaskSearchRowBasic
        
        ''' <summary>
        ''' Columns from the joined job record.
        ''' </summary>
        Private jobJoinField As JobSearchRowBasic
        
        ''' <summary>
        ''' Predecessor task columns. This field, successorJoinField and basicField all share
        ''' ProjectTaskSearchRowBasic, so the property name is the only thing marking which task is
        ''' which.
        ''' </summary>
        Private predecessorJoinField As ProjectTaskSearchRowBasic
        
        ''' <summary>
        ''' Columns from the task-assignment record.
        ''' </summary>
        Private projectTaskAssignmentJoinField As ProjectTaskAssignmentSearchRowBasic
        
        ''' <summary>
        ''' Columns from the resource-allocation record.
        ''' </summary>
        Private resourceAllocationJoinField As ResourceAllocationSearchRowBasic
        
        ''' <summary>
        ''' Successor task columns. A maintainer copying data between predecessorJoin and
        ''' successorJoin gets no type error if they are confused.
        ''' </summary>
        Private successorJoinField As ProjectTaskSearchRowBasic
        
        ''' <summary>
        ''' Time-bill columns under the element name timeJoin.
        ''' </summary>
        Private timeJoinField As TimeBillSearchRowBasic
        
        ''' <summary>
        ''' Columns of a related transaction, using the general transaction row type.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns under userNotesJoin, typed NoteSearchRowBasic.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Custom joins as bare repeated elements. The item order in the array is the element order
        ''' when writing and the document order when reading.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ProjectTaskSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property predecessorJoin() As ProjectTaskSearchRowBasic
            Get
                Return Me.predecessorJoinField
            End Get
            Set
                ' Plain store. Setting predecessorJoin does not touch successorJoin, even though
                ' both have the same type.
                Me.predecessorJoinField = value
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
        Public Property successorJoin() As ProjectTaskSearchRowBasic
            Get
                Return Me.successorJoinField
            End Get
            Set
                ' Plain store with no link to predecessorJoin or basic.
                Me.successorJoinField = value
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
                ' Returns Nothing when the response held no custom join elements.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class PhoneCallSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Phone-call row with twelve typed joins plus custom joins. Each join field is independent
        ''' and may be Nothing on its own.
        ''' </summary>
        Private basicField As PhoneCallSearchRowBasic
        
        ''' <summary>
        ''' Support-case columns under caseJoin.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' Customer columns. The element name is companyCustomerJoin, while the type is
        ''' CustomerSearchRowBasic.
        ''' </summary>
        Private companyCustomerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Contact columns.
        ''' </summary>
        Private contactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under employeeJoin. userJoinField below has the same type but a
        ''' different element name, so the serializer fills them separately.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' File columns.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Opportunity columns.
        ''' </summary>
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        ''' <summary>
        ''' Columns from the originating-lead join.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' Participant columns, typed as the general EntitySearchRowBasic rather than a specific
        ''' entity type.
        ''' </summary>
        Private participantJoinField As EntitySearchRowBasic
        
        ''' <summary>
        ''' Transaction columns.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Second employee-typed join. Reading employeeJoin when userJoin was meant returns
        ''' unrelated data or Nothing, with no error.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Custom joins, flattened into repeated &lt;customSearchJoin&gt; elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PhoneCallSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property companyCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.companyCustomerJoinField
            End Get
            Set
                Me.companyCustomerJoinField = value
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
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                ' Plain store into employeeJoinField. It leaves userJoinField alone.
                Me.employeeJoinField = value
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
        Public Property participantJoin() As EntitySearchRowBasic
            Get
                Return Me.participantJoinField
            End Get
            Set
                Me.participantJoinField = value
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
                ' Plain store into userJoinField. It is independent of employeeJoin.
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
                ' May return Nothing. Check before iterating.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:scheduling_2016_2.activities.webservices.netsuite.com")>  _
    Public Class CalendarEventSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Calendar-event row. Its joins cover attendees in three shapes plus the same case, file,
        ''' opportunity, lead, time, transaction, user and note joins seen on other activity rows.
        ''' </summary>
        Private basicField As CalendarEventSearchRowBasic
        
        ''' <summary>
        ''' Attendee columns in the general entity shape.
        ''' </summary>
        Private attendeeJoinField As EntitySearchRowBasic
        
        ''' <summary>
        ''' Attendee columns in the contact shape. This is filled independently of
        ''' attendeeJoinField, so one, both or neither may be present.
        ''' </summary>
        Private attendeeContactJoinField As ContactSearchRowBasic
        
        ''' <summary>
        ''' Attendee columns in the customer shape, again a separate element.
        ''' </summary>
        Private attendeeCustomerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' Support-case columns.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' File columns.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Opportunity columns.
        ''' </summary>
        Private opportunityJoinField As OpportunitySearchRowBasic
        
        ''' <summary>
        ''' Originating-lead columns.
        ''' </summary>
        Private originatingLeadJoinField As OriginatingLeadSearchRowBasic
        
        ''' <summary>
        ''' Time-bill columns under timeJoin.
        ''' </summary>
        Private timeJoinField As TimeBillSearchRowBasic
        
        ''' <summary>
        ''' Transaction columns.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Custom joins as repeated bare elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CalendarEventSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attendeeJoin() As EntitySearchRowBasic
            Get
                Return Me.attendeeJoinField
            End Get
            Set
                ' Plain store with no effect on the contact or customer attendee joins.
                Me.attendeeJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attendeeContactJoin() As ContactSearchRowBasic
            Get
                Return Me.attendeeContactJoinField
            End Get
            Set
                Me.attendeeContactJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property attendeeCustomerJoin() As CustomerSearchRowBasic
            Get
                Return Me.attendeeCustomerJoinField
            End Get
            Set
                Me.attendeeCustomerJoinField = value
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
        Public Property fileJoin() As FileSearchRowBasic
            Get
                Return Me.fileJoinField
            End Get
            Set
                Me.fileJoinField = value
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
        Public Property timeJoin() As TimeBillSearchRowBasic
            Get
                Return Me.timeJoinField
            End Get
            Set
                Me.timeJoinField = value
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
                ' Returns the stored array reference, which may be Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:financial_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class BudgetSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Budget row with no typed joins: just its own columns and custom joins. It is declared in
        ''' the financial transactions namespace.
        ''' </summary>
        Private basicField As BudgetSearchRowBasic
        
        ''' <summary>
        ''' Custom joins, emitted as bare repeated elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As BudgetSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Plain store. Nothing clears the budget columns.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("customSearchJoin")>  _
        Public Property customSearchJoin() As CustomSearchRowBasic()
            Get
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array. Later edits by the caller are visible here.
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
    Public Class IssueSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Issue row in the support namespace shared with TopicSearchRow and SolutionSearchRow.
        ''' </summary>
        Private basicField As IssueSearchRowBasic
        
        ''' <summary>
        ''' Support-case columns.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under employeeJoin. This is separate from userJoinField even though
        ''' both have the same type.
        ''' </summary>
        Private employeeJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' File columns.
        ''' </summary>
        Private fileJoinField As FileSearchRowBasic
        
        ''' <summary>
        ''' Product-team columns, typed EntityGroupSearchRowBasic.
        ''' </summary>
        Private productTeamJoinField As EntityGroupSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Custom joins as bare repeated elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As IssueSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property employeeJoin() As EmployeeSearchRowBasic
            Get
                Return Me.employeeJoinField
            End Get
            Set
                ' Plain store into employeeJoinField only.
                Me.employeeJoinField = value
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
        Public Property productTeamJoin() As EntityGroupSearchRowBasic
            Get
                Return Me.productTeamJoinField
            End Get
            Set
                Me.productTeamJoinField = value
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
                ' May return Nothing when no custom joins were returned.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TopicSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Topic row. It is the only class here without a customSearchJoin property, so custom join
        ''' elements in the XML have no property to bind to.
        ''' </summary>
        Private basicField As TopicSearchRowBasic
        
        ''' <summary>
        ''' Solution columns. The matching SolutionSearchRow points back through its topicJoin, so
        ''' topics and solutions can each be reached from the other's row.
        ''' </summary>
        Private solutionJoinField As SolutionSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As TopicSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property solutionJoin() As SolutionSearchRowBasic
            Get
                Return Me.solutionJoinField
            End Get
            Set
                ' Plain store of the solution columns.
                Me.solutionJoinField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SolutionSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Solution row in the support namespace.
        ''' </summary>
        Private basicField As SolutionSearchRowBasic
        
        ''' <summary>
        ''' Support-case columns.
        ''' </summary>
        Private caseJoinField As SupportCaseSearchRowBasic
        
        ''' <summary>
        ''' Related-solution columns. This has the same type as basicField, so the row's own
        ''' solution and the related one differ only by element name.
        ''' </summary>
        Private relatedSolutionJoinField As SolutionSearchRowBasic
        
        ''' <summary>
        ''' Topic columns for the solution's topic.
        ''' </summary>
        Private topicJoinField As TopicSearchRowBasic
        
        ''' <summary>
        ''' Employee columns under userJoin.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note columns.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        ''' <summary>
        ''' Custom joins as bare repeated elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As SolutionSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
        Public Property relatedSolutionJoin() As SolutionSearchRowBasic
            Get
                Return Me.relatedSolutionJoinField
            End Get
            Set
                ' Plain store. It has no effect on basic even though the types match.
                Me.relatedSolutionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property topicJoin() As TopicSearchRowBasic
            Get
                Return Me.topicJoinField
            End Get
            Set
                Me.topicJoinField = value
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
                ' Returns Nothing if the response held no custom join elements.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the array reference as given.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
