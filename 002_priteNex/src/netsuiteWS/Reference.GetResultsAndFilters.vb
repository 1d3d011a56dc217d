' Holds the XML-serializable data classes for SOAP request and response bodies: the filters and
' request records sent for availability, select-value, customization, saved-search and get-all
' calls, the result envelopes that come back, and the search-record types used in joins. No class
' runs any logic. Each keeps its state in private backing fields behind plain properties, and the
' XmlSerializer attributes alone decide how that state maps onto elements and attributes in each
' type's declared namespace. Value-typed members come paired with an XmlIgnore'd Specified flag
' that the serializer reads when writing and sets when reading, so callers must set value and flag
' together. SearchRecordBasic registers its subclasses with XmlInclude so a property typed as that
' abstract base can carry any of them.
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
    ''' The XmlType namespace qualifies this type's XML name and, by default, the elements written
    ''' for its properties, so changing it stops the serializer from matching the service's schema.
    ''' DebuggerStepThrough makes the debugger skip over these accessor bodies.
    ''' DesignerCategory("code") keeps the IDE from opening the class in a component designer.
    ''' Serializable also allows runtime serialization outside XmlSerializer. The same attribute
    ''' block precedes every class that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BudgetExchangeRateFilter
        
        ''' <summary>
        ''' This is a reference type, so when it is left as Nothing the serializer writes no period
        ''' element at all. An unset part of the filter is therefore absent from the request rather
        ''' than sent empty.
        ''' </summary>
        Private periodField As RecordRef
        
        ''' <summary>
        ''' fromSubsidiary and toSubsidiary are set independently. The class enforces no rule tying
        ''' them to each other or to period, so any combination of the three, including none,
        ''' serializes without complaint.
        ''' </summary>
        Private fromSubsidiaryField As RecordRef
        
        Private toSubsidiaryField As RecordRef
        
        '''<remarks/>
        Public Property period() As RecordRef
            Get
                Return Me.periodField
            End Get
            Set
                Me.periodField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fromSubsidiary() As RecordRef
            Get
                Return Me.fromSubsidiaryField
            End Get
            Set
                Me.fromSubsidiaryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property toSubsidiary() As RecordRef
            Get
                Return Me.toSubsidiaryField
            End Get
            Set
                Me.toSubsidiaryField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemAvailability
        
        ''' <summary>
        ''' Each ItemAvailability is one entry of GetItemAvailabilityResult.itemAvailabilityList and
        ''' is filled by the serializer from a response. item identifies which record the quantities
        ''' below belong to.
        ''' </summary>
        Private itemField As RecordRef
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing. The companion flag below is therefore the
        ''' only way to tell "element not present" apart from the type's default value.
        ''' </summary>
        Private lastQtyAvailableChangeField As Date
        
        ''' <summary>
        ''' When writing, XmlSerializer emits lastQtyAvailableChange only if this flag is True. When
        ''' reading, it sets the flag to True when the element is present and leaves it False
        ''' otherwise.
        ''' </summary>
        Private lastQtyAvailableChangeFieldSpecified As Boolean
        
        Private locationIdField As RecordRef
        
        ''' <summary>
        ''' Double defaults to 0. With quantityOnHandFieldSpecified False, 0 means the element was
        ''' absent. With the flag True, it means the service reported zero. For example, a response
        ''' containing quantityOnHand with text 0 yields (0, True), while one without the element
        ''' yields (0, False).
        ''' </summary>
        Private quantityOnHandField As Double
        
        Private quantityOnHandFieldSpecified As Boolean
        
        ''' <summary>
        ''' This follows the same value/flag pairing as the quantities. The property name doubles as
        ''' the XML element name, so renaming it changes what the serializer reads and writes unless
        ''' an XmlElement attribute keeps the old name.
        ''' </summary>
        Private onHandValueMliField As Double
        
        Private onHandValueMliFieldSpecified As Boolean
        
        Private reorderPointField As Double
        
        Private reorderPointFieldSpecified As Boolean
        
        Private preferredStockLevelField As Double
        
        Private preferredStockLevelFieldSpecified As Boolean
        
        Private quantityOnOrderField As Double
        
        Private quantityOnOrderFieldSpecified As Boolean
        
        Private quantityCommittedField As Double
        
        Private quantityCommittedFieldSpecified As Boolean
        
        Private quantityBackOrderedField As Double
        
        Private quantityBackOrderedFieldSpecified As Boolean
        
        ''' <summary>
        ''' Every Double in this class follows the same pattern, and the class computes nothing from
        ''' them. quantityAvailable is taken as sent, not derived from the on-hand, committed or
        ''' back-ordered values.
        ''' </summary>
        Private quantityAvailableField As Double
        
        Private quantityAvailableFieldSpecified As Boolean
        
        '''<remarks/>
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastQtyAvailableChange() As Date
            Get
                Return Me.lastQtyAvailableChangeField
            End Get
            Set
                ' Assigning here does not touch lastQtyAvailableChangeSpecified. Code that builds
                ' an instance for serialization must set both, or the date is silently dropped.
                Me.lastQtyAvailableChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastQtyAvailableChangeSpecified() As Boolean
            Get
                Return Me.lastQtyAvailableChangeFieldSpecified
            End Get
            Set
                Me.lastQtyAvailableChangeFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationId() As RecordRef
            Get
                Return Me.locationIdField
            End Get
            Set
                Me.locationIdField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnHand() As Double
            Get
                Return Me.quantityOnHandField
            End Get
            Set
                ' For example, setting quantityOnHand = 12 while leaving quantityOnHandSpecified
                ' False serializes no quantityOnHand element, so the 12 never leaves the object.
                Me.quantityOnHandField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnHandSpecified() As Boolean
            Get
                Return Me.quantityOnHandFieldSpecified
            End Get
            Set
                Me.quantityOnHandFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property onHandValueMli() As Double
            Get
                Return Me.onHandValueMliField
            End Get
            Set
                Me.onHandValueMliField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property onHandValueMliSpecified() As Boolean
            Get
                Return Me.onHandValueMliFieldSpecified
            End Get
            Set
                Me.onHandValueMliFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property reorderPoint() As Double
            Get
                Return Me.reorderPointField
            End Get
            Set
                Me.reorderPointField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property reorderPointSpecified() As Boolean
            Get
                Return Me.reorderPointFieldSpecified
            End Get
            Set
                Me.reorderPointFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property preferredStockLevel() As Double
            Get
                Return Me.preferredStockLevelField
            End Get
            Set
                Me.preferredStockLevelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property preferredStockLevelSpecified() As Boolean
            Get
                Return Me.preferredStockLevelFieldSpecified
            End Get
            Set
                Me.preferredStockLevelFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityOnOrder() As Double
            Get
                Return Me.quantityOnOrderField
            End Get
            Set
                Me.quantityOnOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityOnOrderSpecified() As Boolean
            Get
                ' Nothing in this class checks that the quantities are non-negative or consistent
                ' with one another. Each value is stored exactly as assigned or as parsed from the
                ' response.
                Return Me.quantityOnOrderFieldSpecified
            End Get
            Set
                Me.quantityOnOrderFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityCommitted() As Double
            Get
                Return Me.quantityCommittedField
            End Get
            Set
                Me.quantityCommittedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityCommittedSpecified() As Boolean
            Get
                Return Me.quantityCommittedFieldSpecified
            End Get
            Set
                Me.quantityCommittedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityBackOrdered() As Double
            Get
                Return Me.quantityBackOrderedField
            End Get
            Set
                Me.quantityBackOrderedField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityBackOrderedSpecified() As Boolean
            Get
                Return Me.quantityBackOrderedFieldSpecified
            End Get
            Set
                Me.quantityBackOrderedFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantityAvailable() As Double
            Get
                Return Me.quantityAvailableField
            End Get
            Set
                Me.quantityAvailableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property quantityAvailableSpecified() As Boolean
            Get
                ' XmlIgnore keeps every Specified property off the wire. The serializer pairs each
                ' one with its value member purely by name, so the flag must keep the exact value
                ' name followed by Specified.
                Return Me.quantityAvailableFieldSpecified
            End Get
            Set
                Me.quantityAvailableFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetItemAvailabilityResult
        
        ''' <summary>
        ''' status and the list are unrelated as far as this class goes. A response can deserialize
        ''' with a status and no list, a list and no status, or neither, so consumers have to check
        ''' both for Nothing.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' This is serialized as a wrapper itemAvailabilityList element with one itemAvailability
        ''' child per entry. If the array is Nothing, the wrapper is omitted. On reading, an absent
        ''' wrapper leaves this Nothing, while an empty wrapper gives a zero-length array.
        ''' </summary>
        Private itemAvailabilityListField() As ItemAvailability
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("itemAvailability", IsNullable:=false)>  _
        Public Property itemAvailabilityList() As ItemAvailability()
            Get
                Return Me.itemAvailabilityListField
            End Get
            Set
                ' The array is stored as given, not copied, so later changes the caller makes to
                ' its elements are visible through this property and in anything serialized
                ' afterwards.
                Me.itemAvailabilityListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ItemAvailabilityFilter
        
        ''' <summary>
        ''' This is written as an item wrapper containing one recordRef child per entry, named by
        ''' the XmlArrayItem attribute. IsNullable:=False means entries are never marked with
        ''' xsi:nil.
        ''' </summary>
        Private itemField() As RecordRef
        
        ''' <summary>
        ''' With lastQtyAvailableChangeSpecified left False, the date element is omitted entirely.
        ''' The request then carries only the item list, or an empty filter if item is also Nothing.
        ''' </summary>
        Private lastQtyAvailableChangeField As Date
        
        Private lastQtyAvailableChangeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", IsNullable:=false)>  _
        Public Property item() As RecordRef()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastQtyAvailableChange() As Date
            Get
                Return Me.lastQtyAvailableChangeField
            End Get
            Set
                Me.lastQtyAvailableChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastQtyAvailableChangeSpecified() As Boolean
            Get
                Return Me.lastQtyAvailableChangeFieldSpecified
            End Get
            Set
                Me.lastQtyAvailableChangeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetSelectValueResult
        
        ''' <summary>
        ''' Same status contract as the other result envelopes. It comes from the response and may
        ''' be Nothing if the element was absent.
        ''' </summary>
        Private statusField As Status
        
        ''' <summary>
        ''' totalRecords and totalPages each have their own flag. After a read, a 0 with the flag
        ''' False means the count was not sent, not that there were no records.
        ''' </summary>
        Private totalRecordsField As Integer
        
        Private totalRecordsFieldSpecified As Boolean
        
        ''' <summary>
        ''' The class does not derive totalPages from totalRecords or relate either value to the
        ''' length of baseRefList. All three are taken independently from the response.
        ''' </summary>
        Private totalPagesField As Integer
        
        Private totalPagesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Entries arrive as baseRef children of a baseRefList wrapper. This array holds only what
        ''' this single response carried; the class itself requests nothing further.
        ''' </summary>
        Private baseRefListField() As BaseRef
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalPages() As Integer
            Get
                Return Me.totalPagesField
            End Get
            Set
                Me.totalPagesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalPagesSpecified() As Boolean
            Get
                Return Me.totalPagesFieldSpecified
            End Get
            Set
                Me.totalPagesFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("baseRef", IsNullable:=false)>  _
        Public Property baseRefList() As BaseRef()
            Get
                Return Me.baseRefListField
            End Get
            Set
                Me.baseRefListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetSelectFilterByFieldValue
        
        ''' <summary>
        ''' These three strings are elements, not attributes. Each one left as Nothing is omitted,
        ''' and none is checked for format or length, so they go out exactly as set.
        ''' </summary>
        Private sublistField As String
        
        Private fieldField As String
        
        Private internalIdField As String
        
        '''<remarks/>
        Public Property sublist() As String
            Get
                Return Me.sublistField
            End Get
            Set
                Me.sublistField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property field() As String
            Get
                Return Me.fieldField
            End Get
            Set
                Me.fieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetSelectValueFilter
        
        ''' <summary>
        ''' filterValue is written as a child element, whereas operator below becomes an XML
        ''' attribute on the same filter element.
        ''' </summary>
        Private filterValueField As String
        
        ''' <summary>
        ''' The brackets around operator only escape the Visual Basic keyword; the XML attribute
        ''' name stays operator. This enum attribute has no Specified companion, so it is always
        ''' written. A new filter with only filterValue assigned still sends operator set to the
        ''' enum's zero value.
        ''' </summary>
        Private operatorField As GetSelectValueFilterOperator
        
        '''<remarks/>
        Public Property filterValue() As String
            Get
                Return Me.filterValueField
            End Get
            Set
                Me.filterValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property [operator]() As GetSelectValueFilterOperator
            Get
                Return Me.operatorField
            End Get
            Set
                Me.operatorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class InitializeRecord
        
        ''' <summary>
        ''' type, reference, auxReference and referenceList are independent. Nothing here requires
        ''' reference or auxReference to be set, or stops reference and referenceList from both
        ''' being filled, so the request carries whatever subset the caller assigned.
        ''' </summary>
        Private typeField As InitializeType
        
        Private referenceField As InitializeRef
        
        Private auxReferenceField As InitializeAuxRef
        
        ''' <summary>
        ''' This is written as a referenceList wrapper with one initializeRef child per entry.
        ''' Nothing in the array leads to no wrapper at all.
        ''' </summary>
        Private referenceListField() As InitializeRef
        
        '''<remarks/>
        Public Property type() As InitializeType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property reference() As InitializeRef
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property auxReference() As InitializeAuxRef
            Get
                Return Me.auxReferenceField
            End Get
            Set
                Me.auxReferenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("initializeRef", IsNullable:=false)>  _
        Public Property referenceList() As InitializeRef()
            Get
                Return Me.referenceListField
            End Get
            Set
                Me.referenceListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetCustomizationIdResult
        
        ''' <summary>
        ''' Same envelope shape as GetSavedSearchResult and GetAllResult: a status, a totalRecords
        ''' count with its own Specified flag, and a typed list.
        ''' </summary>
        Private statusField As Status
        
        Private totalRecordsField As Integer
        
        Private totalRecordsFieldSpecified As Boolean
        
        ''' <summary>
        ''' The class does not check that this array's length matches totalRecords. Both are read
        ''' separately from the response, so a count of 5 alongside a shorter or missing list
        ''' deserializes without error.
        ''' </summary>
        Private customizationRefListField() As CustomizationRef
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("customizationRef", IsNullable:=false)>  _
        Public Property customizationRefList() As CustomizationRef()
            Get
                Return Me.customizationRefListField
            End Get
            Set
                Me.customizationRefListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomizationType
        
        ''' <summary>
        ''' This is serialized as an XML attribute on the element, not as a child element, and only
        ''' when getCustomizationTypeSpecified is True.
        ''' </summary>
        Private getCustomizationTypeField As GetCustomizationType
        
        Private getCustomizationTypeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property getCustomizationType() As GetCustomizationType
            Get
                Return Me.getCustomizationTypeField
            End Get
            Set
                ' Assigning the enum leaves the flag False. Unless the caller also sets
                ' getCustomizationTypeSpecified = True, the attribute is not written and the
                ' request carries no customization type.
                Me.getCustomizationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property getCustomizationTypeSpecified() As Boolean
            Get
                Return Me.getCustomizationTypeFieldSpecified
            End Get
            Set
                Me.getCustomizationTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetSavedSearchResult
        
        ''' <summary>
        ''' status, totalRecords and recordRefList are filled only from the response. The class
        ''' never sets one based on another.
        ''' </summary>
        Private statusField As Status
        
        Private totalRecordsField As Integer
        
        Private totalRecordsFieldSpecified As Boolean
        
        ''' <summary>
        ''' The list is written as a recordRefList wrapper with recordRef children. Reading a
        ''' response without the wrapper leaves this Nothing rather than an empty array.
        ''' </summary>
        Private recordRefListField() As RecordRef
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("recordRef", IsNullable:=false)>  _
        Public Property recordRefList() As RecordRef()
            Get
                Return Me.recordRefListField
            End Get
            Set
                Me.recordRefListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetSavedSearchRecord
        
        ''' <summary>
        ''' searchType is an XML attribute guarded by searchTypeSpecified. It is omitted whenever
        ''' the flag is False, whatever enum value is stored.
        ''' </summary>
        Private searchTypeField As SearchRecordType
        
        Private searchTypeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property searchType() As SearchRecordType
            Get
                Return Me.searchTypeField
            End Get
            Set
                ' When read from XML, searchTypeSpecified becomes True only if the attribute was
                ' present. An absent attribute leaves searchType at the enum's zero value, which
                ' cannot be told apart from a real zero member without the flag.
                Me.searchTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property searchTypeSpecified() As Boolean
            Get
                Return Me.searchTypeFieldSpecified
            End Get
            Set
                Me.searchTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetAllResult
        
        ''' <summary>
        ''' This follows the same status, count and list pattern as the other result envelopes. Here
        ''' the list holds full Record objects rather than references.
        ''' </summary>
        Private statusField As Status
        
        Private totalRecordsField As Integer
        
        Private totalRecordsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry is written as a record child of the recordList wrapper. The runtime type of
        ''' every entry must be one that XmlSerializer knows for Record, or serialization throws
        ''' InvalidOperationException.
        ''' </summary>
        Private recordListField() As Record
        
        '''<remarks/>
        Public Property status() As Status
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totalRecords() As Integer
            Get
                Return Me.totalRecordsField
            End Get
            Set
                Me.totalRecordsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRecordsSpecified() As Boolean
            Get
                Return Me.totalRecordsFieldSpecified
            End Get
            Set
                Me.totalRecordsFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("record", IsNullable:=false)>  _
        Public Property recordList() As Record()
            Get
                Return Me.recordListField
            End Get
            Set
                Me.recordListField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com")>  _
    Public Class GetAllRecord
        
        ''' <summary>
        ''' recordType is an attribute with a Specified flag. Set both, or the request goes out with
        ''' no record type attribute at all.
        ''' </summary>
        Private recordTypeField As GetAllRecordType
        
        Private recordTypeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property recordType() As GetAllRecordType
            Get
                Return Me.recordTypeField
            End Get
            Set
                Me.recordTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property recordTypeSpecified() As Boolean
            Get
                Return Me.recordTypeFieldSpecified
            End Get
            Set
                Me.recordTypeFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomSearchJoin
        
        ''' <summary>
        ''' Unlike the neighbouring classes, this type is declared in the common_2016_2 namespace,
        ''' so its XML name and child elements are qualified there. Moving it to the core namespace
        ''' would stop it matching the schema.
        ''' </summary>
        Private customizationRefField As CustomizationRef
        
        ''' <summary>
        ''' The property is typed as the abstract SearchRecordBasic, so it can only hold one of the
        ''' subclasses listed in that class's XmlInclude attributes. For example, assigning a
        ''' CustomerSearchBasic writes searchRecordBasic with an xsi:type naming
        ''' CustomerSearchBasic. An unlisted subclass makes the serializer throw
        ''' InvalidOperationException.
        ''' </summary>
        Private searchRecordBasicField As SearchRecordBasic
        
        '''<remarks/>
        Public Property customizationRef() As CustomizationRef
            Get
                Return Me.customizationRefField
            End Get
            Set
                Me.customizationRefField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property searchRecordBasic() As SearchRecordBasic
            Get
                Return Me.searchRecordBasicField
            End Get
            Set
                Me.searchRecordBasicField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CostCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UsageSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FairValuePriceSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingAccountSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingTransactionSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeSheetSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeEntrySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemAccountMappingSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GlobalAccountMappingSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BillingScheduleSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ChargeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ResourceAllocationSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingOperationTaskSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingRoutingSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ManufacturingCostTemplateSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PayrollItemSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CouponCodeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemRevisionSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CurrencyRateSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSupplyPlanSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemDemandPlanSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerMessageSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OtherNameCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NexusSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemBinNumberSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberBinSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryNumberSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PricingGroupSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomListSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(UnitsTypeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OriginatingLeadSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(WinLossReasonSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TermSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SalesRoleSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PriceLevelSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PaymentMethodSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteTypeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobTypeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobStatusSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ExpenseCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerStatusSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactRoleSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountingPeriodSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskAssignmentSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ProjectTaskSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BudgetSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PromotionCodeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntityGroupSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CampaignSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GroupMemberSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(IssueSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(JobSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FileSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(FolderSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GiftCertificateSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SubsidiarySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TopicSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SolutionSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TimeBillSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SiteCategorySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(VendorSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PartnerSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ItemSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TransactionSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ClassificationSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LocationSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DepartmentSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BinSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecTemplateSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RevRecScheduleSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AccountSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomRecordSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NoteSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(MessageSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SupportCaseSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PhoneCallSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EmployeeSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OpportunitySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(TaskSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CalendarEventSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CustomerSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ContactSearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(EntitySearchBasic)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(InventoryDetailSearchBasic))>  _
    Public MustInherit Class SearchRecordBasic
        Inherits SearchRecord
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CostCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' This class inherits SearchRecord directly, not SearchRecordBasic, so it cannot be
        ''' assigned to CustomSearchJoin.searchRecordBasic. criteria and columns are both optional
        ''' here and are omitted when Nothing.
        ''' </summary>
        Private criteriaField As CostCategorySearch
        
        ''' <summary>
        ''' columns is independent of criteria. The class sets no rule that one requires the other,
        ''' so either, both or neither may be serialized.
        ''' </summary>
        Private columnsField As CostCategorySearchRow
        
        ''' <summary>
        ''' savedSearchId is written as an XML attribute, and only when it is not Nothing. The
        ''' string is passed through unchanged.
        ''' </summary>
        Private savedSearchIdField As String
        
        ''' <summary>
        ''' The class does not stop savedSearchId and savedSearchScriptId from both being set. If
        ''' both are assigned, both attributes are written.
        ''' </summary>
        Private savedSearchScriptIdField As String
        
        '''<remarks/>
        Public Property criteria() As CostCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property columns() As CostCategorySearchRow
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
                ' Plain assignment like every other setter in this class. The class adds no
                ' members beyond these four properties and what it inherits from SearchRecord.
                Me.savedSearchScriptIdField = value
            End Set
        End Property
    End Class
    
End Namespace
