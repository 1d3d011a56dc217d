' Holds the request objects for a cost-category search sent as XML to the NetSuite web service.
' CostCategorySearch combines criteria on the category itself with criteria on joined account and
' transaction records. Each criterion is one of the typed Search*Field or Search*CustomField
' holders. These objects have no behaviour of their own: a caller sets only the properties it
' wants to filter on, and XmlSerializer then walks the object tree from the top down. Operators
' and ids are written as XML attributes and values as child elements, and any reference left as
' Nothing is skipped. Each value-typed member here has a companion Boolean "Specified" property
' marked XmlIgnore, and the value is written only when that flag is True.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System

Namespace netsuiteWS
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
	Public Class CostCategorySearch
		Inherits SearchRecord
		
		''' <summary>
		''' Criteria on the cost category's own fields. If this is Nothing, no basic element is
		''' written and the search adds no filters on the category itself.
		''' </summary>
		Private basicField As CostCategorySearchBasic
		
		''' <summary>
		''' Criteria applied to account records joined to the category. It reuses the account search
		''' type, so any condition that type can express can narrow the categories returned. If it
		''' is Nothing, no account join is sent.
		''' </summary>
		Private accountJoinField As AccountSearchBasic
		
		''' <summary>
		''' Criteria applied to transaction records joined to the category. It works like
		''' accountJoinField, and the two joins are serialized independently, so either one, both or
		''' neither may be set.
		''' </summary>
		Private transactionJoinField As TransactionSearchBasic
		
		'''<remarks/>
		Public Property basic() As CostCategorySearchBasic
			Get
				Return Me.basicField
			End Get
			Set
				Me.basicField = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property accountJoin() As AccountSearchBasic
			Get
				Return Me.accountJoinField
			End Get
			Set
				Me.accountJoinField = value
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
	End Class
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
	Public Class CostCategorySearchBasic
		Inherits SearchRecordBasic
		
		''' <summary>
		''' Each criterion below is a reference-typed holder, so leaving one as Nothing is the only
		''' way to omit it, and an instance with every field Nothing serializes with no criteria.
		''' This one matches the category's account against a list of record references.
		''' </summary>
		Private accountField As SearchMultiSelectField
		
		''' <summary>
		''' The external id appears twice in two forms. This one matches against record references,
		''' while externalIdStringField matches the id as text with a string operator. The two are
		''' separate properties, and nothing here stops both from being set in one request.
		''' </summary>
		Private externalIdField As SearchMultiSelectField
		
		Private externalIdStringField As SearchStringField
		
		''' <summary>
		''' Internal id as a multi-select of record references. internalIdNumberField below filters
		''' the same id as a number through SearchLongField, which can carry a second value for
		''' two-value operators.
		''' </summary>
		Private internalIdField As SearchMultiSelectField
		
		Private internalIdNumberField As SearchLongField
		
		''' <summary>
		''' SearchBooleanField has no operator, so this criterion can only compare against True or
		''' False. It is sent only if its searchValueSpecified flag is set.
		''' </summary>
		Private isInactiveField As SearchBooleanField
		
		''' <summary>
		''' Matches the item cost type against enumeration values, which SearchEnumMultiSelectField
		''' carries (that class is not shown here).
		''' </summary>
		Private itemCostTypeField As SearchEnumMultiSelectField
		
		''' <summary>
		''' Name criterion, compared as text using the string field's own operator.
		''' </summary>
		Private nameField As SearchStringField
		
		'''<remarks/>
		Public Property account() As SearchMultiSelectField
			Get
				Return Me.accountField
			End Get
			Set
				Me.accountField = value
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
		Public Property itemCostType() As SearchEnumMultiSelectField
			Get
				Return Me.itemCostTypeField
			End Get
			Set
				Me.itemCostTypeField = value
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchMultiSelectField
		
		''' <summary>
		''' With XmlElement("searchValue") on its property, this array is written as one searchValue
		''' element per entry, with no wrapping element. For example, three RecordRefs produce three
		''' sibling searchValue elements. An empty array or Nothing produces no searchValue elements
		''' at all.
		''' </summary>
		Private searchValueField() As RecordRef
		
		''' <summary>
		''' Written as an XML attribute on the field's element. Because an enum always has a value,
		''' the attribute is emitted only when operatorFieldSpecified is True. Without that flag,
		''' the enum's default member would be indistinguishable from "no operator chosen".
		''' </summary>
		Private operatorField As SearchMultiSelectFieldOperator
		
		''' <summary>
		''' Marked XmlIgnore, so it never appears in the XML itself. XmlSerializer reads it to
		''' decide whether to write the operator and sets it to True when an operator attribute is
		''' present in the input.
		''' </summary>
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
		Public Property searchValue() As RecordRef()
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchMultiSelectFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchLongField
		
		''' <summary>
		''' A Long cannot be Nothing, so the flag below is what separates "filter on 0" from "no
		''' value". For example, searchValue = 0 with searchValueSpecified = True writes searchValue
		''' with the value 0. The same 0 with the flag False writes nothing.
		''' </summary>
		Private searchValueField As Long
		
		''' <summary>
		''' It must be set to True after assigning searchValue, or the assigned number is silently
		''' left out of the request.
		''' </summary>
		Private searchValueFieldSpecified As Boolean
		
		''' <summary>
		''' A second numeric operand, written as its own element only when
		''' searchValue2FieldSpecified is True. Single-value conditions leave it and its flag unset.
		''' </summary>
		Private searchValue2Field As Long
		
		Private searchValue2FieldSpecified As Boolean
		
		''' <summary>
		''' The long-specific operator enumeration (its members are not shown here). It is sent as
		''' an attribute and is subject to the same Specified rule as the other operators.
		''' </summary>
		Private operatorField As SearchLongFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Long
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue2() As Long
			Get
				Return Me.searchValue2Field
			End Get
			Set
				Me.searchValue2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValue2Specified() As Boolean
			Get
				Return Me.searchValue2FieldSpecified
			End Get
			Set
				Me.searchValue2FieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchLongFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchBooleanField
		
		''' <summary>
		''' A Boolean criterion carries just a value and its flag, with no operator attribute. When
		''' the flag is False, the element has no searchValue child, even if searchValue is True.
		''' </summary>
		Private searchValueField As Boolean
		
		Private searchValueFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Boolean
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchDoubleField
		
		''' <summary>
		''' The same two-operand layout as SearchLongField, with Double values. Each operand and the
		''' operator has its own flag, so any combination of them can be sent.
		''' </summary>
		Private searchValueField As Double
		
		Private searchValueFieldSpecified As Boolean
		
		''' <summary>
		''' A second Double operand. Its default of 0.0 is never sent unless
		''' searchValue2FieldSpecified is True.
		''' </summary>
		Private searchValue2Field As Double
		
		Private searchValue2FieldSpecified As Boolean
		
		Private operatorField As SearchDoubleFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Double
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue2() As Double
			Get
				Return Me.searchValue2Field
			End Get
			Set
				Me.searchValue2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValue2Specified() As Boolean
			Get
				Return Me.searchValue2FieldSpecified
			End Get
			Set
				Me.searchValue2FieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchDoubleFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com"),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchMultiSelectCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchEnumMultiSelectCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchDateCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchDoubleCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchLongCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchStringCustomField)),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(SearchBooleanCustomField))>  _
	Public MustInherit Class SearchCustomField
		
		''' <summary>
		''' The custom field can be identified by internalId, scriptId or both. Both are XML
		''' attributes and, being strings, are left out when Nothing, so they need no Specified
		''' flag.
		''' </summary>
		Private internalIdField As String
		
		''' <summary>
		''' A script id identifies the custom field by name rather than by number. Which identifier
		''' the service requires is not decided here.
		''' </summary>
		Private scriptIdField As String
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property internalId() As String
			Get
				Return Me.internalIdField
			End Get
			Set
				Me.internalIdField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property scriptId() As String
			Get
				Return Me.scriptIdField
			End Get
			Set
				Me.scriptIdField = value
			End Set
		End Property
	End Class
	
	'''<remarks/>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchMultiSelectCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' Like SearchMultiSelectField, this is written as repeated searchValue elements. Its
		''' entries are ListOrRecordRef rather than RecordRef, so they can point at entries of a
		''' custom list.
		''' </summary>
		Private searchValueField() As ListOrRecordRef
		
		Private operatorField As SearchMultiSelectFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
		Public Property searchValue() As ListOrRecordRef()
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchMultiSelectFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchEnumMultiSelectCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' Enumeration values are carried as plain strings here, one searchValue element per entry,
		''' and no check is made that they are valid values.
		''' </summary>
		Private searchValueField() As String
		
		Private operatorField As SearchEnumMultiSelectFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("searchValue")>  _
		Public Property searchValue() As String()
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchEnumMultiSelectFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchDateCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' A named relative date from the SearchDate enumeration, written only when
		''' predefinedSearchValueFieldSpecified is True. Its flag is independent of the explicit
		''' date flags below, so the serializer writes whichever of them are set, including both.
		''' </summary>
		Private predefinedSearchValueField As SearchDate
		
		Private predefinedSearchValueFieldSpecified As Boolean
		
		''' <summary>
		''' An unset Date holds DateTime.MinValue (midnight, 1 January of year 1). The companion
		''' flag keeps that value from being sent as a real date when no explicit date was chosen.
		''' </summary>
		Private searchValueField As Date
		
		Private searchValueFieldSpecified As Boolean
		
		''' <summary>
		''' A second explicit date operand, sent only when searchValue2FieldSpecified is True.
		''' </summary>
		Private searchValue2Field As Date
		
		Private searchValue2FieldSpecified As Boolean
		
		Private operatorField As SearchDateFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property predefinedSearchValue() As SearchDate
			Get
				Return Me.predefinedSearchValueField
			End Get
			Set
				Me.predefinedSearchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property predefinedSearchValueSpecified() As Boolean
			Get
				Return Me.predefinedSearchValueFieldSpecified
			End Get
			Set
				Me.predefinedSearchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue() As Date
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue2() As Date
			Get
				Return Me.searchValue2Field
			End Get
			Set
				Me.searchValue2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValue2Specified() As Boolean
			Get
				Return Me.searchValue2FieldSpecified
			End Get
			Set
				Me.searchValue2FieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchDateFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchDoubleCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' Same layout as SearchDoubleField but on a custom field. The internalId and scriptId
		''' attributes inherited from SearchCustomField are written alongside this field's own
		''' members.
		''' </summary>
		Private searchValueField As Double
		
		Private searchValueFieldSpecified As Boolean
		
		Private searchValue2Field As Double
		
		Private searchValue2FieldSpecified As Boolean
		
		Private operatorField As SearchDoubleFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Double
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue2() As Double
			Get
				Return Me.searchValue2Field
			End Get
			Set
				Me.searchValue2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValue2Specified() As Boolean
			Get
				Return Me.searchValue2FieldSpecified
			End Get
			Set
				Me.searchValue2FieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchDoubleFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchLongCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' The custom-field version of SearchLongField, following the same rule that a value of 0
		''' is sent only when its flag is True.
		''' </summary>
		Private searchValueField As Long
		
		Private searchValueFieldSpecified As Boolean
		
		Private searchValue2Field As Long
		
		Private searchValue2FieldSpecified As Boolean
		
		Private operatorField As SearchLongFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Long
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		Public Property searchValue2() As Long
			Get
				Return Me.searchValue2Field
			End Get
			Set
				Me.searchValue2Field = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValue2Specified() As Boolean
			Get
				Return Me.searchValue2FieldSpecified
			End Get
			Set
				Me.searchValue2FieldSpecified = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchLongFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchStringCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' A String can be Nothing, so this value needs no Specified flag: Nothing omits the
		''' element, while an empty string is still written as an empty element.
		''' </summary>
		Private searchValueField As String
		
		Private operatorField As SearchStringFieldOperator
		
		Private operatorFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As String
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property [operator]() As SearchStringFieldOperator
			Get
				Return Me.operatorField
			End Get
			Set
				Me.operatorField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property operatorSpecified() As Boolean
			Get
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
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
	Public Class SearchBooleanCustomField
		Inherits SearchCustomField
		
		''' <summary>
		''' A Boolean custom criterion with no operator. As with SearchBooleanField, the value is
		''' sent only when searchValueFieldSpecified is True.
		''' </summary>
		Private searchValueField As Boolean
		
		Private searchValueFieldSpecified As Boolean
		
		'''<remarks/>
		Public Property searchValue() As Boolean
			Get
				Return Me.searchValueField
			End Get
			Set
				Me.searchValueField = value
			End Set
		End Property
		
		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property searchValueSpecified() As Boolean
			Get
				Return Me.searchValueFieldSpecified
			End Get
			Set
				Me.searchValueFieldSpecified = value
			End Set
		End Property
	End Class
	
End Namespace
