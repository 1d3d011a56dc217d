' Defines the XML request types for NetSuite searches over inventory numbers, pricing groups, unit
' types, win/loss reasons, vendor categories, terms, sales roles and price levels. Seven of these
' eight record kinds come as a triple: an Advanced class holds criteria, columns and two
' saved-search attributes; a Search class pairs a Basic filter set with an EmployeeSearchBasic in
' userJoin; and a Basic class has one property per searchable field. A caller builds the graph
' from the top down, and XmlSerializer walks it through the public properties, writing only those
' that are not Nothing. No class keeps state beyond its backing fields or checks what it is given,
' so properties can be set in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' Filter set for inventory-number searches. It is the only Basic class in this file with no
    ''' matching Search or Advanced class, and the only one with a customFieldList. Because it
    ''' inherits SearchRecordBasic, an instance can go anywhere that type is accepted. The XmlType
    ''' namespace is the common URN, so child elements such as quantityOnHand are qualified in that
    ''' namespace. DebuggerStepThrough makes step-into pass over these accessors, and
    ''' DesignerCategory("code") makes Visual Studio open the file as code rather than in a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Runtime serialization under SerializableAttribute stores these private fields by name,
        ''' while XmlSerializer reads and writes only through the public properties. Renaming a
        ''' field therefore affects only binary or runtime formats, but renaming a property changes
        ''' the XML element name.
        ''' </summary>
        Private expirationDateField As SearchDateField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private inventoryNumberField As SearchStringField
        
        Private isOnHandField As SearchBooleanField
        
        Private itemField As SearchMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        Private memoField As SearchStringField
        
        Private quantityAvailableField As SearchDoubleField
        
        Private quantityInTransitField As SearchDoubleField
        
        Private quantityOnHandField As SearchDoubleField
        
        Private quantityOnOrderField As SearchDoubleField
        
        Private customFieldListField() As SearchCustomField
        
        ''' <summary>
        ''' Like every property in this file, this is a plain get and set over its field, with no
        ''' checks: any value, including Nothing, is stored as given and read back unchanged.
        ''' XmlSerializer skips a property that is Nothing, so a search object with only
        ''' expirationDate set serializes to a single child element, expirationDate.
        ''' </summary>
        Public Property expirationDate() As SearchDateField
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' externalId (SearchMultiSelectField) and externalIdString (SearchStringField) are
        ''' separate properties written as separate elements. Nothing here stops both from being set
        ''' at once, and if both are set, both are sent.
        ''' </summary>
        Public Property externalId() As SearchMultiSelectField
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name externalIdString comes straight from the property name, since no
        ''' XmlElement attribute renames it. The same holds for every unattributed property in the
        ''' file.
        ''' </summary>
        Public Property externalIdString() As SearchStringField
            Get
                Return Me.externalIdStringField
            End Get
            Set
                Me.externalIdStringField = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalId is the multi-select form and internalIdNumber the SearchLongField form. As
        ''' with the two externalId properties, they are independent, and each is written only when
        ''' assigned.
        ''' </summary>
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
        
        ''' <summary>
        ''' String-typed filter written as an inventoryNumber element in the common namespace. Its
        ''' content is whatever the assigned SearchStringField serializes to, which this class does
        ''' not inspect.
        ''' </summary>
        Public Property inventoryNumber() As SearchStringField
            Get
                Return Me.inventoryNumberField
            End Get
            Set
                Me.inventoryNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is held as a SearchBooleanField object, not a VB Boolean, so it can stay
        ''' Nothing and be omitted. A plain Boolean property would always be written, as True or
        ''' False, because value types cannot be Nothing.
        ''' </summary>
        Public Property isOnHand() As SearchBooleanField
            Get
                Return Me.isOnHandField
            End Get
            Set
                Me.isOnHandField = value
            End Set
        End Property
        
        ''' <summary>
        ''' item and location are both SearchMultiSelectField filters. Each is an independent
        ''' element, so restricting by location does not require setting item.
        ''' </summary>
        Public Property item() As SearchMultiSelectField
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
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
        
        Public Property memo() As SearchStringField
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four quantity filters (available, in transit, on hand, on order) all use
        ''' SearchDoubleField. For example, setting only quantityOnHand and quantityAvailable writes
        ''' those two sibling elements and leaves the other two out.
        ''' </summary>
        Public Property quantityAvailable() As SearchDoubleField
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        Public Property quantityInTransit() As SearchDoubleField
            Get
                Return Me.quantityInTransitField
            End Get
            Set
                Me.quantityInTransitField = value
            End Set
        End Property
        
        Public Property quantityOnHand() As SearchDoubleField
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                Me.quantityOnHandField = value
            End Set
        End Property
        
        Public Property quantityOnOrder() As SearchDoubleField
            Get
                Return Me.quantityOnOrderField
            End Get
            Set
                Me.quantityOnOrderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem writes the array as a customFieldList wrapper element in the common
        ''' namespace, with one customField child per entry in the core namespace. An array of three
        ''' entries gives three customField children. With IsNullable set to false, Nothing entries
        ''' are skipped instead of being written as xsi:nil elements. A Nothing array writes no
        ''' wrapper at all, while a zero-length array writes an empty wrapper.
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
    ''' Top of the pricing-group request graph. It and PricingGroupSearch both inherit SearchRecord,
    ''' so either can be passed where a SearchRecord is accepted; sending this one wraps the filters
    ''' inside criteria and adds columns. The accounting-URN XmlType means criteria and columns are
    ''' written in that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds a PricingGroupSearch, whose basic and userJoin hold the actual filters. A name
        ''' filter therefore sits three levels down: this object, then criteria, then basic, then
        ''' name. If criteria is Nothing, no criteria element is written.
        ''' </summary>
        Private criteriaField As PricingGroupSearch
        
        ''' <summary>
        ''' columns is a separate object graph from criteria. Setting one does not fill in the
        ''' other, and each is serialized only if assigned.
        ''' </summary>
        Private columnsField As PricingGroupSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As PricingGroupSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PricingGroupSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute writes this value as an attribute on the element that represents this
        ''' object, not as a child element. A Nothing value leaves the attribute out.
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
        ''' Independent of savedSearchId. If both are set, both attributes are written; no code here
        ''' chooses between them.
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
    ''' Groups the pricing-group Basic filters with an EmployeeSearchBasic. When assigned, both are
    ''' written as sibling elements named basic and userJoin under whatever element holds this
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PricingGroupSearch
        Inherits SearchRecord
        
        Private basicField As PricingGroupSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' The basic element is qualified in the accounting namespace of this class, while its own
        ''' children are in the common namespace of PricingGroupSearchBasic. One request therefore
        ''' mixes the two namespaces at this boundary.
        ''' </summary>
        Public Property basic() As PricingGroupSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' userJoin is typed EmployeeSearchBasic in all seven Search classes in this file. The same
        ''' kind of employee filter object can be built once and assigned to any of them.
        ''' </summary>
        Public Property userJoin() As EmployeeSearchBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Six filters for pricing groups: externalId, externalIdString, internalId, internalIdNumber,
    ''' isInactive and name. This is exactly the member set of WinLossReasonSearchBasic, but the two
    ''' are unrelated types, and an instance of one cannot be assigned where the other is declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' isInactive is a SearchBooleanField, so leaving it Nothing omits the element instead of
        ''' sending False.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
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
        
        ''' <summary>
        ''' name is a string filter written as a name element in the common namespace. Its property
        ''' name is the wire name, so it must keep this spelling.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for unit-type searches, with the same four members as the other Advanced
    ''' classes: a UnitsTypeSearch in criteria, a UnitsTypeSearchRow in columns, and the two
    ''' saved-search attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class UnitsTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filters for unit types are reached through criteria.basic. Assigning a UnitsTypeSearch
        ''' with basic left Nothing sends an empty criteria element apart from any userJoin.
        ''' </summary>
        Private criteriaField As UnitsTypeSearch
        
        Private columnsField As UnitsTypeSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As UnitsTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As UnitsTypeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of this object's element when not Nothing; it does not pass
        ''' through criteria.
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
    ''' Pairs UnitsTypeSearchBasic with an EmployeeSearchBasic userJoin. It inherits SearchRecord,
    ''' as the Advanced wrapper does.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class UnitsTypeSearch
        Inherits SearchRecord
        
        Private basicField As UnitsTypeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' The basic property is typed UnitsTypeSearchBasic, so only that class, or a subclass of
        ''' it, can be assigned here.
        ''' </summary>
        Public Property basic() As UnitsTypeSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Twelve filters for unit types. Seven of them are string filters: abbreviation,
    ''' conversionRate, externalIdString, name, pluralAbbreviation, pluralName and unitName.
    ''' baseUnit and isInActive are Boolean filters, and the rest are the usual id filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class UnitsTypeSearchBasic
        Inherits SearchRecordBasic
        
        Private abbreviationField As SearchStringField
        
        ''' <summary>
        ''' baseUnit is a SearchBooleanField, so it stays absent from the XML until it is assigned.
        ''' </summary>
        Private baseUnitField As SearchBooleanField
        
        ''' <summary>
        ''' conversionRate is typed SearchStringField, not SearchDoubleField, so a rate filter is
        ''' built as a string filter object like name or abbreviation.
        ''' </summary>
        Private conversionRateField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' The element is spelled isInActive with a capital A, as the property is, while the other
        ''' Basic classes in this file use isInactive. Code written against those classes needs this
        ''' spelling here, and renaming the property would change the XML element name.
        ''' </summary>
        Private isInActiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' pluralAbbreviation and pluralName are separate string filters from abbreviation and
        ''' name. Setting a singular one does not set its plural counterpart.
        ''' </summary>
        Private pluralAbbreviationField As SearchStringField
        
        Private pluralNameField As SearchStringField
        
        Private unitNameField As SearchStringField
        
        Public Property abbreviation() As SearchStringField
            Get
                Return Me.abbreviationField
            End Get
            Set
                Me.abbreviationField = value
            End Set
        End Property
        
        Public Property baseUnit() As SearchBooleanField
            Get
                Return Me.baseUnitField
            End Get
            Set
                Me.baseUnitField = value
            End Set
        End Property
        
        Public Property conversionRate() As SearchStringField
            Get
                Return Me.conversionRateField
            End Get
            Set
                Me.conversionRateField = value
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
        
        Public Property isInActive() As SearchBooleanField
            Get
                Return Me.isInActiveField
            End Get
            Set
                Me.isInActiveField = value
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
        
        Public Property pluralAbbreviation() As SearchStringField
            Get
                Return Me.pluralAbbreviationField
            End Get
            Set
                Me.pluralAbbreviationField = value
            End Set
        End Property
        
        Public Property pluralName() As SearchStringField
            Get
                Return Me.pluralNameField
            End Get
            Set
                Me.pluralNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' unitName is distinct from name. They are two independent elements, and either, both or
        ''' neither may be sent.
        ''' </summary>
        Public Property unitName() As SearchStringField
            Get
                Return Me.unitNameField
            End Get
            Set
                Me.unitNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for win/loss reason searches. Its criteria holds a WinLossReasonSearch and
    ''' its columns a WinLossReasonSearchRow, with the same XmlAttribute handling of the
    ''' saved-search members as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' The filters themselves live two levels down, in criteria.basic and criteria.userJoin.
        ''' </summary>
        Private criteriaField As WinLossReasonSearch
        
        Private columnsField As WinLossReasonSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As WinLossReasonSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As WinLossReasonSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted as an XML attribute only when not Nothing. It is kept apart from the criteria
        ''' and columns elements.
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
    ''' Pairs WinLossReasonSearchBasic with an EmployeeSearchBasic userJoin. Both are optional and
    ''' serialize as sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearch
        Inherits SearchRecord
        
        Private basicField As WinLossReasonSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Assigning a WinLossReasonSearchBasic whose six properties are all Nothing still writes
        ''' an empty basic element, because only a Nothing basic is left out entirely.
        ''' </summary>
        Public Property basic() As WinLossReasonSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Six filters for win/loss reasons. The member names match PricingGroupSearchBasic exactly, so
    ''' filter-building code for one can be mirrored for the other by changing only the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' isInactive is a Boolean filter object, left out of the request until it is assigned.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for vendor-category searches, built the same way as the other wrappers. Its
    ''' criteria property holds a VendorCategorySearch and its columns property a
    ''' VendorCategorySearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class VendorCategorySearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As VendorCategorySearch
        
        Private columnsField As VendorCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As VendorCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As VendorCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XML attribute on this object's element, independent of savedSearchScriptId and of
        ''' criteria.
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
    ''' Groups VendorCategorySearchBasic with an EmployeeSearchBasic userJoin. Both are written
    ''' under whatever element holds this object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class VendorCategorySearch
        Inherits SearchRecord
        
        Private basicField As VendorCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As VendorCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Seven filters for vendor categories: the six shared with the pricing-group and win/loss
    ''' classes, plus isTaxAgency.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class VendorCategorySearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' isTaxAgency is the one filter this class adds. Like the other SearchBooleanField
        ''' properties, it is sent only when set.
        ''' </summary>
        Private isTaxAgencyField As SearchBooleanField
        
        Private nameField As SearchStringField
        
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
        
        Public Property isTaxAgency() As SearchBooleanField
            Get
                Return Me.isTaxAgencyField
            End Get
            Set
                Me.isTaxAgencyField = value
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
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for payment-term searches. Its criteria holds a TermSearch and its columns
    ''' a TermSearchRow, alongside the two saved-search attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TermSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' To filter terms, build a TermSearchBasic, place it in a TermSearch's basic property, and
        ''' assign that TermSearch here.
        ''' </summary>
        Private criteriaField As TermSearch
        
        Private columnsField As TermSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As TermSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As TermSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute when not Nothing. Its value is a plain string that this class
        ''' does not check.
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
    ''' Pairs TermSearchBasic with an EmployeeSearchBasic userJoin. It inherits SearchRecord, so it
    ''' can also be sent without the Advanced wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TermSearch
        Inherits SearchRecord
        
        Private basicField As TermSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As TermSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Fifteen filters for terms, the largest set in this file alongside
    ''' InventoryNumberSearchBasic. For example, setting only name and isInactive writes exactly two
    ''' child elements, and the other thirteen stay absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class TermSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' dateDriven is the only Boolean filter here besides isInactive and preferred, and it is
        ''' sent only when assigned.
        ''' </summary>
        Private dateDrivenField As SearchBooleanField
        
        ''' <summary>
        ''' Of the day-count filters, dayDiscountExpires, dayOfMonthNetDue, daysUntilExpiry,
        ''' daysUntilNetDue and dueNextMonthIfWithinDays all use SearchLongField. Each is a separate
        ''' element, so constraining one day value leaves the others out of the request.
        ''' </summary>
        Private dayDiscountExpiresField As SearchLongField
        
        Private dayOfMonthNetDueField As SearchLongField
        
        Private daysUntilExpiryField As SearchLongField
        
        Private daysUntilNetDueField As SearchLongField
        
        ''' <summary>
        ''' discountPercent and discountPercentDateDriven are two separate SearchDoubleField
        ''' filters. Setting one does not set the other.
        ''' </summary>
        Private discountPercentField As SearchDoubleField
        
        Private discountPercentDateDrivenField As SearchDoubleField
        
        Private dueNextMonthIfWithinDaysField As SearchLongField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Private preferredField As SearchBooleanField
        
        Public Property dateDriven() As SearchBooleanField
            Get
                Return Me.dateDrivenField
            End Get
            Set
                Me.dateDrivenField = value
            End Set
        End Property
        
        Public Property dayDiscountExpires() As SearchLongField
            Get
                Return Me.dayDiscountExpiresField
            End Get
            Set
                Me.dayDiscountExpiresField = value
            End Set
        End Property
        
        Public Property dayOfMonthNetDue() As SearchLongField
            Get
                Return Me.dayOfMonthNetDueField
            End Get
            Set
                Me.dayOfMonthNetDueField = value
            End Set
        End Property
        
        Public Property daysUntilExpiry() As SearchLongField
            Get
                Return Me.daysUntilExpiryField
            End Get
            Set
                Me.daysUntilExpiryField = value
            End Set
        End Property
        
        Public Property daysUntilNetDue() As SearchLongField
            Get
                Return Me.daysUntilNetDueField
            End Get
            Set
                Me.daysUntilNetDueField = value
            End Set
        End Property
        
        Public Property discountPercent() As SearchDoubleField
            Get
                Return Me.discountPercentField
            End Get
            Set
                Me.discountPercentField = value
            End Set
        End Property
        
        Public Property discountPercentDateDriven() As SearchDoubleField
            Get
                Return Me.discountPercentDateDrivenField
            End Get
            Set
                Me.discountPercentDateDrivenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dueNextMonthIfWithinDays is the last of the long-typed day filters, written under its
        ''' own element name.
        ''' </summary>
        Public Property dueNextMonthIfWithinDays() As SearchLongField
            Get
                Return Me.dueNextMonthIfWithinDaysField
            End Get
            Set
                Me.dueNextMonthIfWithinDaysField = value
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' preferred is a Boolean filter object. Leaving it Nothing omits it, rather than sending
        ''' False.
        ''' </summary>
        Public Property preferred() As SearchBooleanField
            Get
                Return Me.preferredField
            End Get
            Set
                Me.preferredField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for sales-role searches. Its criteria holds a SalesRoleSearch and its
    ''' columns a SalesRoleSearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SalesRoleSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As SalesRoleSearch
        
        Private columnsField As SalesRoleSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As SalesRoleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As SalesRoleSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of this object's element, and only when assigned.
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
    ''' Pairs SalesRoleSearchBasic with an EmployeeSearchBasic userJoin. Either may be left Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SalesRoleSearch
        Inherits SearchRecord
        
        Private basicField As SalesRoleSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As SalesRoleSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Seven filters for sales roles: the six common id, status and name filters plus description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class SalesRoleSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' description is a string filter separate from name, written as its own element when set.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Public Property description() As SearchStringField
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
        
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for price-level searches. Its criteria holds a PriceLevelSearch and its
    ''' columns a PriceLevelSearchRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PriceLevelSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As PriceLevelSearch
        
        Private columnsField As PriceLevelSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As PriceLevelSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PriceLevelSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XML attribute on this object's element, omitted when Nothing.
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
    ''' Pairs PriceLevelSearchBasic with an EmployeeSearchBasic userJoin. Both are serialized in the
    ''' accounting namespace as basic and userJoin elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PriceLevelSearch
        Inherits SearchRecord
        
        Private basicField As PriceLevelSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As PriceLevelSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
    End Class
    
    ''' <summary>
    ''' Eight filters for price levels: discountPct and isOnline on top of the six common id, status
    ''' and name filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PriceLevelSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' discountPct is a SearchDoubleField filter. The element name is the abbreviated property
        ''' name, unlike discountPercent in TermSearchBasic, so the two are not interchangeable.
        ''' </summary>
        Private discountPctField As SearchDoubleField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' isOnline is a Boolean filter object that is sent only when assigned. Code here never
        ''' sets it to a default.
        ''' </summary>
        Private isOnlineField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Public Property discountPct() As SearchDoubleField
            Get
                Return Me.discountPctField
            End Get
            Set
                Me.discountPctField = value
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
        
        Public Property isOnline() As SearchBooleanField
            Get
                Return Me.isOnlineField
            End Get
            Set
                Me.isOnlineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' name is the last filter in the file. As everywhere above, the property name is the XML
        ''' element name, so renaming it changes what is sent.
        ''' </summary>
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
End Namespace
