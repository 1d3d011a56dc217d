' Holds the data for search requests as objects that XmlSerializer turns into XML: one
' text-or-number criterion, advanced and plain searches for fair value prices and item account
' mappings, and basic criteria sets for classification, department and location records. Each
' property reads or writes one private backing field, with no validation, defaults or side
' effects. An advanced search holds a criteria object, a columns object and saved-search
' identifiers written as attributes. A criteria object holds a basic criteria set and, for item
' account mappings, join criteria sets. XmlSerializer skips any reference left Nothing, so callers
' fill only the filters they want.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class SearchTextNumberField
        
        ''' <summary>
        ''' Main operand of the criterion, kept as a string exactly as assigned. This class does no
        ''' parsing, trimming or range checking, so any number formatting has to be done before
        ''' assignment.
        ''' </summary>
        Private searchValueField As String
        
        ''' <summary>
        ''' Second operand, stored separately from the first. Nothing here ties it to a particular
        ''' operator value. When it is left Nothing, XmlSerializer writes no searchValue2 element.
        ''' </summary>
        Private searchValue2Field As String
        
        ''' <summary>
        ''' Written as an XML attribute on this field's element, not as a child element. Whether the
        ''' attribute appears at all is decided by operatorFieldSpecified, not by this value.
        ''' </summary>
        Private operatorField As SearchTextNumberFieldOperator
        
        ''' <summary>
        ''' XmlSerializer reads this flag through operatorSpecified. The operator attribute is
        ''' written only when the flag is True, and reading XML that has the attribute sets the flag
        ''' to True. It starts False, so an operator that is assigned without also setting
        ''' operatorSpecified is silently left out.
        ''' </summary>
        Private operatorFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property searchValue() As String
            Get
                ' All accessors in this document follow this pattern. They return or replace the
                ' backing field directly, with no copy, check or notification, so every rule about
                ' what is sent comes from the serialization attributes.
                Return Me.searchValueField
            End Get
            Set
                Me.searchValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchValue2() As String
            Get
                Return Me.searchValue2Field
            End Get
            Set
                Me.searchValue2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As SearchTextNumberFieldOperator
            Get
                Return Me.operatorField
            End Get
            Set
                ' The square brackets only escape the Visual Basic keyword, so the XML attribute
                ' is still named operator. Assigning here does not touch operatorFieldSpecified,
                ' which has to be set separately.
                Me.operatorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property operatorSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. Example: with operator assigned,
                ' operatorSpecified still False and searchValue set to "5", the output is a
                ' searchValue element and no operator attribute.
                Return Me.operatorFieldSpecified
            End Get
            Set
                Me.operatorFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class FairValuePriceSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Filter part of the advanced search, serialized as a criteria child element of type
        ''' FairValuePriceSearch. If it is Nothing, no criteria element is written.
        ''' </summary>
        Private criteriaField As FairValuePriceSearch
        
        ''' <summary>
        ''' Selects the result columns, and is serialized as a columns element next to criteria.
        ''' This class does not check that columns and criteria fit together.
        ''' </summary>
        Private columnsField As FairValuePriceSearchRow
        
        ''' <summary>
        ''' XmlAttribute on savedSearchId makes this an attribute rather than an element. For
        ''' example, the value "42" produces savedSearchId="42" on this object's element. It can be
        ''' set together with savedSearchScriptId or criteria, and nothing here chooses between
        ''' them.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' Second way to name a saved search, also written as an attribute and left out when
        ''' Nothing. It is stored independently of savedSearchIdField, and neither value clears the
        ''' other.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As FairValuePriceSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As FairValuePriceSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class FairValuePriceSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic criteria on fair value price records. Its type is declared in the common
        ''' namespace, while this container is declared in the accounting lists namespace.
        ''' </summary>
        Private basicField As FairValuePriceSearchBasic
        
        ''' <summary>
        ''' XmlElement on the property means each array entry becomes its own customSearchJoin
        ''' sibling element, with no wrapper. An array of two entries gives two elements, and
        ''' Nothing gives none.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As FairValuePriceSearchBasic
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
                ' Returns the stored array itself, so a caller who changes entries after assigning
                ' the array changes what the next serialization writes.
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
    Partial Public Class FairValuePriceSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Every field in this class is an optional filter, and only the ones that are not Nothing
        ''' are written. An instance with only item set therefore produces a single item condition.
        ''' The declared type of each field decides which kind of search field carries the value.
        ''' </summary>
        Private currencyField As SearchMultiSelectField
        
        ''' <summary>
        ''' Stored apart from startDateField. The two are independent filters, and nothing here
        ''' requires or checks that the start comes before the end.
        ''' </summary>
        Private endDateField As SearchDateField
        
        ''' <summary>
        ''' External ids can be matched through this multi-select field or through
        ''' externalIdStringField, a string field. Both can be set at once, and each is written as
        ''' its own element.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Compared through SearchDoubleField. Any operator and operand belong to that object, not
        ''' to this class.
        ''' </summary>
        Private fairValueField As SearchDoubleField
        
        Private fairValueFormulaField As SearchMultiSelectField
        
        ''' <summary>
        ''' Uses the enum multi-select type, unlike the plain multi-select fields around it, so
        ''' values assigned here must come from that type's model.
        ''' </summary>
        Private fairValueRangePolicyField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' High and low bounds, and their percent forms, are four separate filters. Nothing here
        ''' checks that highValue is above lowValue, or links a value to its percent.
        ''' </summary>
        Private highValueField As SearchDoubleField
        
        Private highValuePercentField As SearchDoubleField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Long-typed filter on internal ids, next to the multi-select internalIdField. Setting one
        ''' has no effect on the other.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter. If it is left Nothing, no condition is sent, which is different from
        ''' sending a condition for False.
        ''' </summary>
        Private isVsoePriceField As SearchBooleanField
        
        Private itemField As SearchMultiSelectField
        
        Private itemRevenueCategoryField As SearchMultiSelectField
        
        Private lowValueField As SearchDoubleField
        
        Private lowValuePercentField As SearchDoubleField
        
        ''' <summary>
        ''' Pairs with endDateField. See the note there about order not being enforced.
        ''' </summary>
        Private startDateField As SearchDateField
        
        ''' <summary>
        ''' Last filter of this set. Like the others, it is written only when assigned.
        ''' </summary>
        Private unitsTypeField As SearchMultiSelectField
        
        '''<remarks/>
        Public Property currency() As SearchMultiSelectField
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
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
        Public Property fairValue() As SearchDoubleField
            Get
                Return Me.fairValueField
            End Get
            Set
                Me.fairValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fairValueFormula() As SearchMultiSelectField
            Get
                Return Me.fairValueFormulaField
            End Get
            Set
                Me.fairValueFormulaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fairValueRangePolicy() As SearchEnumMultiSelectField
            Get
                Return Me.fairValueRangePolicyField
            End Get
            Set
                Me.fairValueRangePolicyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property highValue() As SearchDoubleField
            Get
                Return Me.highValueField
            End Get
            Set
                Me.highValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property highValuePercent() As SearchDoubleField
            Get
                Return Me.highValuePercentField
            End Get
            Set
                Me.highValuePercentField = value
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
        Public Property isVsoePrice() As SearchBooleanField
            Get
                Return Me.isVsoePriceField
            End Get
            Set
                Me.isVsoePriceField = value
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
        Public Property itemRevenueCategory() As SearchMultiSelectField
            Get
                Return Me.itemRevenueCategoryField
            End Get
            Set
                Me.itemRevenueCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lowValue() As SearchDoubleField
            Get
                Return Me.lowValueField
            End Get
            Set
                Me.lowValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lowValuePercent() As SearchDoubleField
            Get
                Return Me.lowValuePercentField
            End Get
            Set
                Me.lowValuePercentField = value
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
        Public Property unitsType() As SearchMultiSelectField
            Get
                Return Me.unitsTypeField
            End Get
            Set
                Me.unitsTypeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class ItemAccountMappingSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Same structure as FairValuePriceSearchAdvanced, but typed for item account mapping
        ''' criteria. The two classes share no code beyond the SearchRecord base.
        ''' </summary>
        Private criteriaField As ItemAccountMappingSearch
        
        ''' <summary>
        ''' Column selection for mapping results, written as a columns element. It is independent of
        ''' criteria and is left out when Nothing.
        ''' </summary>
        Private columnsField As ItemAccountMappingSearchRow
        
        ''' <summary>
        ''' Written as an attribute, for example savedSearchId="7", and left out when Nothing. It is
        ''' not checked against savedSearchScriptIdField.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As ItemAccountMappingSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As ItemAccountMappingSearchRow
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Partial Public Class ItemAccountMappingSearch
        Inherits SearchRecord
        
        Private basicField As ItemAccountMappingSearchBasic
        
        ''' <summary>
        ''' Each join property holds a basic criteria set of a related record type and is written
        ''' under its own element name. A join left Nothing adds no condition, so joins can be mixed
        ''' freely with basic.
        ''' </summary>
        Private classJoinField As ClassificationSearchBasic
        
        Private departmentJoinField As DepartmentSearchBasic
        
        ''' <summary>
        ''' sourceAccountJoin and destinationAccountJoin share the AccountSearchBasic type. Only the
        ''' element name, taken from the property, tells them apart, so criteria assigned to the
        ''' wrong one filter through the other join and no error is raised.
        ''' </summary>
        Private destinationAccountJoinField As AccountSearchBasic
        
        ''' <summary>
        ''' Holds a LocationSearchBasic, whose filters are written under the locationJoin element.
        ''' </summary>
        Private locationJoinField As LocationSearchBasic
        
        Private sourceAccountJoinField As AccountSearchBasic
        
        Private subsidiaryJoinField As SubsidiarySearchBasic
        
        ''' <summary>
        ''' Serialized as in FairValuePriceSearch: one customSearchJoin sibling element per array
        ''' entry, and none when Nothing.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        '''<remarks/>
        Public Property basic() As ItemAccountMappingSearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property classJoin() As ClassificationSearchBasic
            Get
                Return Me.classJoinField
            End Get
            Set
                Me.classJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property departmentJoin() As DepartmentSearchBasic
            Get
                Return Me.departmentJoinField
            End Get
            Set
                Me.departmentJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property destinationAccountJoin() As AccountSearchBasic
            Get
                Return Me.destinationAccountJoinField
            End Get
            Set
                Me.destinationAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationJoin() As LocationSearchBasic
            Get
                Return Me.locationJoinField
            End Get
            Set
                Me.locationJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property sourceAccountJoin() As AccountSearchBasic
            Get
                Return Me.sourceAccountJoinField
            End Get
            Set
                Me.sourceAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property subsidiaryJoin() As SubsidiarySearchBasic
            Get
                Return Me.subsidiaryJoinField
            End Get
            Set
                Me.subsidiaryJoinField = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class ItemAccountMappingSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Filters on the mapping record itself, written under the basic element of
        ''' ItemAccountMappingSearch. Each one is optional and is written only when assigned.
        ''' </summary>
        Private accountingBookField As SearchMultiSelectField
        
        ''' <summary>
        ''' The property for this field is declared as [class] to escape the Visual Basic keyword.
        ''' Its XML element is still named class.
        ''' </summary>
        Private classField As SearchMultiSelectField
        
        ''' <summary>
        ''' Uses SearchMultiSelectCustomField, the only custom-field search type among these named
        ''' filters. The array of other custom fields is held separately in customFieldListField.
        ''' </summary>
        Private customDimensionField As SearchMultiSelectCustomField
        
        Private departmentField As SearchMultiSelectField
        
        ''' <summary>
        ''' Direct filter on the mapping's destination account values. It is separate from
        ''' destinationAccountJoin in ItemAccountMappingSearch, and both can be used in one search.
        ''' </summary>
        Private destinationAccountField As SearchMultiSelectField
        
        ''' <summary>
        ''' effectiveDate and endDate are independent date filters, and nothing here checks their
        ''' order.
        ''' </summary>
        Private effectiveDateField As SearchDateField
        
        Private endDateField As SearchDateField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Long-typed internal id filter next to the multi-select internalIdField. Both may be set.
        ''' </summary>
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Enum multi-select filter, so its values follow the enum type's model rather than record
        ''' references.
        ''' </summary>
        Private itemAccountField As SearchEnumMultiSelectField
        
        Private locationField As SearchMultiSelectField
        
        ''' <summary>
        ''' Direct filter on source account values, the counterpart of destinationAccountField. It
        ''' is separate from sourceAccountJoin.
        ''' </summary>
        Private sourceAccountField As SearchMultiSelectField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' XmlArrayItem makes this a customFieldList wrapper element with children named
        ''' customField in the core namespace. Three entries give three customField children, an
        ''' empty array gives an empty wrapper, and Nothing leaves the wrapper out. IsNullable False
        ''' means a Nothing entry is not written as a nil element.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property accountingBook() As SearchMultiSelectField
            Get
                Return Me.accountingBookField
            End Get
            Set
                Me.accountingBookField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property [class]() As SearchMultiSelectField
            Get
                ' Brackets escape the Visual Basic keyword. Callers write criteria.basic.[class]
                ' in code, while the XML element stays class.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customDimension() As SearchMultiSelectCustomField
            Get
                Return Me.customDimensionField
            End Get
            Set
                Me.customDimensionField = value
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
        Public Property destinationAccount() As SearchMultiSelectField
            Get
                Return Me.destinationAccountField
            End Get
            Set
                Me.destinationAccountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property effectiveDate() As SearchDateField
            Get
                Return Me.effectiveDateField
            End Get
            Set
                Me.effectiveDateField = value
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
        Public Property itemAccount() As SearchEnumMultiSelectField
            Get
                Return Me.itemAccountField
            End Get
            Set
                Me.itemAccountField = value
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
        Public Property sourceAccount() As SearchMultiSelectField
            Get
                Return Me.sourceAccountField
            End Get
            Set
                Me.sourceAccountField = value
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
                ' Returns the stored array without copying it, so later edits to its entries show
                ' up when the object is serialized.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class ClassificationSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Criteria set used by ItemAccountMappingSearch.classJoin. It has the same members as
        ''' DepartmentSearchBasic but is a distinct type, so one cannot be assigned where the other
        ''' is expected.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter on the inactive flag. Leaving it Nothing adds no condition, which is
        ''' different from filtering for False.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        ''' <summary>
        ''' name and nameNoHierarchy are independent string filters. Both may be set, and each is
        ''' written as its own element.
        ''' </summary>
        Private nameField As SearchStringField
        
        Private nameNoHierarchyField As SearchStringField
        
        ''' <summary>
        ''' Multi-select subsidiary filter on the classification records themselves, applied inside
        ''' the classJoin element when used from a mapping search.
        ''' </summary>
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Serialized like customFieldList in ItemAccountMappingSearchBasic: a wrapper element with
        ''' customField children in the core namespace.
        ''' </summary>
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nameNoHierarchy() As SearchStringField
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class DepartmentSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Criteria set used by ItemAccountMappingSearch.departmentJoin. Every member is optional,
        ''' and any that stay Nothing are left out of the departmentJoin element.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Boolean filter. Nothing means no condition, not a match on False.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Independent of nameField. Setting both sends two separate string conditions.
        ''' </summary>
        Private nameNoHierarchyField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Same wrapper and item rules as the other customFieldList properties in this document.
        ''' </summary>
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
        Public Property name() As SearchStringField
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nameNoHierarchy() As SearchStringField
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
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
                ' The array is returned by reference, so edits made after assignment are
                ' serialized.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Partial Public Class LocationSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Criteria set used by ItemAccountMappingSearch.locationJoin. It mixes string, long,
        ''' double, boolean and enum multi-select filters, and each one is optional and written only
        ''' when assigned.
        ''' </summary>
        Private addressField As SearchStringField
        
        Private autoAssignmentRegionSettingField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' Long-typed filter. It is independent of dailyShippingCapacityField and
        ''' totalShippingCapacityField, which are also longs.
        ''' </summary>
        Private bufferStockField As SearchLongField
        
        Private cityField As SearchStringField
        
        ''' <summary>
        ''' Enum multi-select, unlike the string-typed city, county, state and zip filters, so
        ''' country values must come from the enum type.
        ''' </summary>
        Private countryField As SearchEnumMultiSelectField
        
        Private countyField As SearchStringField
        
        Private dailyShippingCapacityField As SearchLongField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Enum multi-select filter. Its value is not checked against latitudeField or
        ''' longitudeField.
        ''' </summary>
        Private geolocationMethodField As SearchEnumMultiSelectField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private isOfficeField As SearchBooleanField
        
        ''' <summary>
        ''' Double filter kept apart from longitudeField. Nothing here pairs the two or keeps either
        ''' within a range.
        ''' </summary>
        Private latitudeField As SearchDoubleField
        
        ''' <summary>
        ''' Enum multi-select filter on location type, written only when assigned.
        ''' </summary>
        Private locationTypeField As SearchEnumMultiSelectField
        
        Private longitudeField As SearchDoubleField
        
        ''' <summary>
        ''' makeInventoryAvailable and makeInventoryAvailableStore are separate boolean filters.
        ''' Setting one does not imply anything about the other.
        ''' </summary>
        Private makeInventoryAvailableField As SearchBooleanField
        
        Private makeInventoryAvailableStoreField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Private nameNoHierarchyField As SearchStringField
        
        ''' <summary>
        ''' String filter. Values are sent as given, with no normalizing of format.
        ''' </summary>
        Private phoneField As SearchStringField
        
        Private stateField As SearchStringField
        
        Private subsidiaryField As SearchMultiSelectField
        
        ''' <summary>
        ''' Enum multi-select filter, written only when assigned.
        ''' </summary>
        Private timeZoneField As SearchEnumMultiSelectField
        
        ''' <summary>
        ''' Long filter, separate from dailyShippingCapacityField. No relation between the two is
        ''' enforced.
        ''' </summary>
        Private totalShippingCapacityField As SearchLongField
        
        ''' <summary>
        ''' String filter under the name tranprefix. The XML element uses that same name.
        ''' </summary>
        Private tranprefixField As SearchStringField
        
        Private usesBinsField As SearchBooleanField
        
        Private zipField As SearchStringField
        
        ''' <summary>
        ''' Wrapper element customFieldList with customField children in the core namespace. An
        ''' empty array still writes the wrapper, and Nothing writes nothing.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        '''<remarks/>
        Public Property address() As SearchStringField
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property autoAssignmentRegionSetting() As SearchEnumMultiSelectField
            Get
                Return Me.autoAssignmentRegionSettingField
            End Get
            Set
                Me.autoAssignmentRegionSettingField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property bufferStock() As SearchLongField
            Get
                Return Me.bufferStockField
            End Get
            Set
                Me.bufferStockField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property city() As SearchStringField
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property country() As SearchEnumMultiSelectField
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property county() As SearchStringField
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property dailyShippingCapacity() As SearchLongField
            Get
                Return Me.dailyShippingCapacityField
            End Get
            Set
                Me.dailyShippingCapacityField = value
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
        Public Property geolocationMethod() As SearchEnumMultiSelectField
            Get
                Return Me.geolocationMethodField
            End Get
            Set
                Me.geolocationMethodField = value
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
        Public Property isOffice() As SearchBooleanField
            Get
                Return Me.isOfficeField
            End Get
            Set
                Me.isOfficeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property latitude() As SearchDoubleField
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationType() As SearchEnumMultiSelectField
            Get
                Return Me.locationTypeField
            End Get
            Set
                Me.locationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property longitude() As SearchDoubleField
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property makeInventoryAvailable() As SearchBooleanField
            Get
                Return Me.makeInventoryAvailableField
            End Get
            Set
                Me.makeInventoryAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property makeInventoryAvailableStore() As SearchBooleanField
            Get
                Return Me.makeInventoryAvailableStoreField
            End Get
            Set
                Me.makeInventoryAvailableStoreField = value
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
        Public Property nameNoHierarchy() As SearchStringField
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property phone() As SearchStringField
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property state() As SearchStringField
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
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
        Public Property timeZone() As SearchEnumMultiSelectField
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalShippingCapacity() As SearchLongField
            Get
                Return Me.totalShippingCapacityField
            End Get
            Set
                Me.totalShippingCapacityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranprefix() As SearchStringField
            Get
                Return Me.tranprefixField
            End Get
            Set
                Me.tranprefixField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property usesBins() As SearchBooleanField
            Get
                Return Me.usesBinsField
            End Get
            Set
                Me.usesBinsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property zip() As SearchStringField
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", Namespace:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                ' Stores the caller's array as is, so later edits made by the caller change what
                ' is serialized.
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
End Namespace
