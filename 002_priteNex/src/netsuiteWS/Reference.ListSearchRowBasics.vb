' Defines the XML-bound row classes that carry the basic columns of NetSuite search results, one
' class per record kind, each derived from SearchRowBasic. Each class keeps one private array per
' column and exposes it through a property that only stores and returns the array reference. The
' XmlSerializer does all of the mapping. An array marked XmlElement becomes zero or more sibling
' elements of that name, and a customFieldList property becomes a wrapper element holding
' customField items from a second namespace. No class validates, copies, derives or reorders data,
' and the properties may be set, read or left Nothing in any order.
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
    ''' The XmlType namespace together with the class name forms the qualified XML type name that
    ''' the serializer writes and matches for this class. Column elements declare no namespace of
    ''' their own, so they follow this one. Serializable lets runtime serialization copy the private
    ''' array fields. DebuggerStepThrough makes the debugger skip the one-line accessors, and
    ''' DesignerCategory("code") keeps the designer from opening the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ClassificationSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' Holds the externalId column values exactly as assigned or as bound from XML. Nothing
        ''' means no such element was written or read, and no member of the class allocates this
        ''' array.
        ''' </summary>
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' name and nameNoHierarchy are separate string arrays. Neither is computed from the other
        ''' here, so a row can carry one, both or neither.
        ''' </summary>
        Private nameField() As SearchColumnStringField
        
        Private nameNoHierarchyField() As SearchColumnStringField
        
        ''' <summary>
        ''' subsidiary is an array like every other column, so a row may carry several subsidiary
        ''' entries. Nothing in the class limits the count.
        ''' </summary>
        Private subsidiaryField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Unlike the element-mapped fields above it, this array is written inside a wrapper
        ''' element rather than as bare sibling elements.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' XmlElement on an array property writes one externalId element per entry with no wrapper.
        ''' An array of two items yields two sibling externalId elements, while Nothing or an empty
        ''' array yields none. The explicit name keeps the XML unchanged if the property is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                ' The getter returns the stored array itself, not a copy, so changing an entry
                ' through the returned reference changes this row.
                Return Me.externalIdField
            End Get
            Set
                ' The setter stores the reference without any check. Assigning Nothing clears the
                ' column, and the caller's array stays shared with the row afterwards.
                Me.externalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' internalId is declared as a select column, the same as externalId. Both bind through
        ''' SearchColumnSelectField rather than a string or numeric column type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' isInactive binds through SearchColumnBooleanField. The row itself holds no default, so
        ''' an absent element leaves the array Nothing rather than holding a false entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItem makes this a wrapper element named after the property, in the class
        ''' namespace, whose children are customField elements in the core namespace. IsNullable
        ''' false skips a Nothing entry instead of writing a nil element, so three entries with one
        ''' Nothing give a wrapper holding two customField children. A Nothing property emits no
        ''' wrapper, while an empty array emits an empty wrapper. No XmlArray attribute fixes the
        ''' wrapper name, so renaming this property would rename the element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' After deserialization this holds the customField children in document order.
                ' When the wrapper is absent it stays Nothing, so readers must test for Nothing
                ' before looping.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same storage and mapping pattern as ClassificationSearchRowBasic over a much
    ''' wider column set. Members appear in alphabetical order by element name with customFieldList
    ''' last. The column types mix string, enum-select, long, double, boolean and select arrays.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class LocationSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' address1, address2 and address3 are three independent arrays. Nothing ties their lengths
        ''' together, so one may hold entries while the others are Nothing.
        ''' </summary>
        Private address1Field() As SearchColumnStringField
        
        Private address2Field() As SearchColumnStringField
        
        Private address3Field() As SearchColumnStringField
        
        ''' <summary>
        ''' autoAssignmentRegionSetting, country, geolocationMethod, locationType and timeZone all
        ''' share SearchColumnEnumSelectField. The serializer picks the element's type from this
        ''' declaration, so changing it alters what XML content can bind.
        ''' </summary>
        Private autoAssignmentRegionSettingField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' bufferStock, dailyShippingCapacity and totalShippingCapacity are long columns. The class
        ''' does no arithmetic between them, and no total is derived here.
        ''' </summary>
        Private bufferStockField() As SearchColumnLongField
        
        Private cityField() As SearchColumnStringField
        
        Private countryField() As SearchColumnEnumSelectField
        
        Private dailyShippingCapacityField() As SearchColumnLongField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private geolocationMethodField() As SearchColumnEnumSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private isOfficeField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' latitude and longitude are separate double arrays with no pairing enforced. A row may
        ''' carry one without the other, and matching entries by index is left to the reader.
        ''' </summary>
        Private latitudeField() As SearchColumnDoubleField
        
        Private locationTypeField() As SearchColumnEnumSelectField
        
        Private longitudeField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' makeInventoryAvailable and makeInventoryAvailableStore are independent boolean arrays.
        ''' Setting one has no effect on the other.
        ''' </summary>
        Private makeInventoryAvailableField() As SearchColumnBooleanField
        
        Private makeInventoryAvailableStoreField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private nameNoHierarchyField() As SearchColumnStringField
        
        Private phoneField() As SearchColumnStringField
        
        ''' <summary>
        ''' state is a string column while country is enum-select, so the two bind through different
        ''' element types even though both describe the address.
        ''' </summary>
        Private stateField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        Private timeZoneField() As SearchColumnEnumSelectField
        
        Private totalShippingCapacityField() As SearchColumnLongField
        
        ''' <summary>
        ''' tranPrefix is stored as a plain string column. No format or length is checked here.
        ''' </summary>
        Private tranPrefixField() As SearchColumnStringField
        
        Private usesBinsField() As SearchColumnBooleanField
        
        Private zipField() As SearchColumnStringField
        
        Private customFieldListField() As SearchColumnCustomField
        
        ''' <summary>
        ''' As with every XmlElement array in these classes, each entry becomes its own address1
        ''' element. Nothing and an empty array both write no element, so a receiver cannot tell the
        ''' two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("address1")>  _
        Public Property address1() As SearchColumnStringField()
            Get
                Return Me.address1Field
            End Get
            Set
                Me.address1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("address2")>  _
        Public Property address2() As SearchColumnStringField()
            Get
                Return Me.address2Field
            End Get
            Set
                Me.address2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("address3")>  _
        Public Property address3() As SearchColumnStringField()
            Get
                Return Me.address3Field
            End Get
            Set
                Me.address3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("autoAssignmentRegionSetting")>  _
        Public Property autoAssignmentRegionSetting() As SearchColumnEnumSelectField()
            Get
                Return Me.autoAssignmentRegionSettingField
            End Get
            Set
                Me.autoAssignmentRegionSettingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name bufferStock is pinned by the attribute, so the XML stays the same even
        ''' if the property is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("bufferStock")>  _
        Public Property bufferStock() As SearchColumnLongField()
            Get
                Return Me.bufferStockField
            End Get
            Set
                Me.bufferStockField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("city")>  _
        Public Property city() As SearchColumnStringField()
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("country")>  _
        Public Property country() As SearchColumnEnumSelectField()
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("dailyShippingCapacity")>  _
        Public Property dailyShippingCapacity() As SearchColumnLongField()
            Get
                Return Me.dailyShippingCapacityField
            End Get
            Set
                Me.dailyShippingCapacityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("geolocationMethod")>  _
        Public Property geolocationMethod() As SearchColumnEnumSelectField()
            Get
                Return Me.geolocationMethodField
            End Get
            Set
                Me.geolocationMethodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isOffice")>  _
        Public Property isOffice() As SearchColumnBooleanField()
            Get
                Return Me.isOfficeField
            End Get
            Set
                Me.isOfficeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any value the XML content carries is bound through SearchColumnDoubleField. No range is
        ''' checked on this row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("latitude")>  _
        Public Property latitude() As SearchColumnDoubleField()
            Get
                Return Me.latitudeField
            End Get
            Set
                Me.latitudeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("locationType")>  _
        Public Property locationType() As SearchColumnEnumSelectField()
            Get
                Return Me.locationTypeField
            End Get
            Set
                Me.locationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("longitude")>  _
        Public Property longitude() As SearchColumnDoubleField()
            Get
                Return Me.longitudeField
            End Get
            Set
                Me.longitudeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("makeInventoryAvailable")>  _
        Public Property makeInventoryAvailable() As SearchColumnBooleanField()
            Get
                Return Me.makeInventoryAvailableField
            End Get
            Set
                Me.makeInventoryAvailableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("makeInventoryAvailableStore")>  _
        Public Property makeInventoryAvailableStore() As SearchColumnBooleanField()
            Get
                Return Me.makeInventoryAvailableStoreField
            End Get
            Set
                Me.makeInventoryAvailableStoreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("phone")>  _
        Public Property phone() As SearchColumnStringField()
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("state")>  _
        Public Property state() As SearchColumnStringField()
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the reference is kept. Replacing an entry in an array obtained from this property
        ''' changes what the row serializes next.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("timeZone")>  _
        Public Property timeZone() As SearchColumnEnumSelectField()
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("totalShippingCapacity")>  _
        Public Property totalShippingCapacity() As SearchColumnLongField()
            Get
                Return Me.totalShippingCapacityField
            End Get
            Set
                Me.totalShippingCapacityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("tranPrefix")>  _
        Public Property tranPrefix() As SearchColumnStringField()
            Get
                Return Me.tranPrefixField
            End Get
            Set
                Me.tranPrefixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("usesBins")>  _
        Public Property usesBins() As SearchColumnBooleanField()
            Get
                Return Me.usesBinsField
            End Get
            Set
                Me.usesBinsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("zip")>  _
        Public Property zip() As SearchColumnStringField()
            Get
                Return Me.zipField
            End Get
            Set
                Me.zipField = value
            End Set
        End Property
        
        ''' <summary>
        ''' customFieldList is the only member of LocationSearchRowBasic whose items carry the core
        ''' namespace, so custom columns are the one part of this row outside the class namespace.
        ''' The same wrapper and skipped-Nothing rules apply here as in the other rows.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its members mirror ClassificationSearchRowBasic column for column, with the same types and
    ''' element names. The two remain distinct XML types by class name, so an instance of one cannot
    ''' stand in for the other in serialized XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class DepartmentSearchRowBasic
        Inherits SearchRowBasic
        
        Private externalIdField() As SearchColumnSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private nameField() As SearchColumnStringField
        
        Private nameNoHierarchyField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        ''' <summary>
        ''' Serialized inside a customFieldList wrapper, exactly as in the other rows. A Nothing
        ''' value writes no wrapper at all.
        ''' </summary>
        Private customFieldListField() As SearchColumnCustomField
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameNoHierarchy")>  _
        Public Property nameNoHierarchy() As SearchColumnStringField()
            Get
                Return Me.nameNoHierarchyField
            End Get
            Set
                Me.nameNoHierarchyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Differs from the other rows in naming. Its flag is inactive rather than isInactive, location
    ''' is a string column, and it has no externalId or name column. Code that reads rows
    ''' generically by those property names must handle this class separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class BinSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' binNumber is a string array, so several bin number entries may appear in one row. No
        ''' uniqueness is checked.
        ''' </summary>
        Private binNumberField() As SearchColumnStringField
        
        ''' <summary>
        ''' The element is written and read as inactive, so code looking for isInactive on this row
        ''' finds no such member.
        ''' </summary>
        Private inactiveField() As SearchColumnBooleanField
        
        Private internalIdField() As SearchColumnSelectField
        
        ''' <summary>
        ''' location is typed as SearchColumnStringField, not SearchColumnSelectField as internalId
        ''' is, so the serializer binds its content through the string column type.
        ''' </summary>
        Private locationField() As SearchColumnStringField
        
        Private memoField() As SearchColumnStringField
        
        Private customFieldListField() As SearchColumnCustomField
        
        <System.Xml.Serialization.XmlElementAttribute("binNumber")>  _
        Public Property binNumber() As SearchColumnStringField()
            Get
                Return Me.binNumberField
            End Get
            Set
                Me.binNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute name inactive must match the incoming element exactly. An isInactive
        ''' element would not bind to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("inactive")>  _
        Public Property inactive() As SearchColumnBooleanField()
            Get
                Return Me.inactiveField
            End Get
            Set
                Me.inactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("location")>  _
        Public Property location() As SearchColumnStringField()
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("memo")>  _
        Public Property memo() As SearchColumnStringField()
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper mapping as the other customFieldList properties. A Nothing entry in the
        ''' array is dropped on output rather than written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the only class here without a customFieldList property. A customFieldList element
    ''' arriving for this type has no member to bind to and is treated as unknown by the serializer.
    ''' It also has no externalId or isInactive column. schedDate is the only date-typed column in
    ''' any row defined here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class RevRecScheduleSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' accountingBook and internalId are the only select columns in this row. Every other
        ''' reference-like column, such as currency or destAcct, is stored as a string.
        ''' </summary>
        Private accountingBookField() As SearchColumnSelectField
        
        ''' <summary>
        ''' amorStatus and amorType bind through SearchColumnEnumSelectField. The class does not
        ''' restrict which values they hold.
        ''' </summary>
        Private amorStatusField() As SearchColumnEnumSelectField
        
        Private amorTemplateField() As SearchColumnStringField
        
        ''' <summary>
        ''' amortizedAmount, amount, deferredAmount and initialAmt are independent double arrays.
        ''' The class keeps no relation among them and computes none, so any balance check between
        ''' them belongs with the caller.
        ''' </summary>
        Private amortizedAmountField() As SearchColumnDoubleField
        
        Private amorTypeField() As SearchColumnEnumSelectField
        
        Private amountField() As SearchColumnDoubleField
        
        Private currencyField() As SearchColumnStringField
        
        Private deferredAmountField() As SearchColumnDoubleField
        
        Private destAcctField() As SearchColumnStringField
        
        Private initialAmtField() As SearchColumnDoubleField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isRecognizedField() As SearchColumnBooleanField
        
        Private jeDocField() As SearchColumnStringField
        
        ''' <summary>
        ''' lineSequenceNumber, periodOffset and startOffset are the long columns of this row. They
        ''' are not validated, and none is derived from another.
        ''' </summary>
        Private lineSequenceNumberField() As SearchColumnLongField
        
        Private nameField() As SearchColumnStringField
        
        Private nameUrlField() As SearchColumnStringField
        
        ''' <summary>
        ''' pctComplete and pctRecognition are plain double arrays. No range such as 0 to 100 is
        ''' enforced here.
        ''' </summary>
        Private pctCompleteField() As SearchColumnDoubleField
        
        Private pctRecognitionField() As SearchColumnDoubleField
        
        Private periodOffsetField() As SearchColumnLongField
        
        Private recurAmountField() As SearchColumnDoubleField
        
        ''' <summary>
        ''' recurFxAmount is kept apart from recurAmount. The useForeignAmounts flag is a separate
        ''' boolean array and does not select between them in this class.
        ''' </summary>
        Private recurFxAmountField() As SearchColumnDoubleField
        
        Private schedDateField() As SearchColumnDateField
        
        Private scheduleNumberField() As SearchColumnStringField
        
        Private sourceAcctField() As SearchColumnStringField
        
        Private srcDocLineField() As SearchColumnStringField
        
        Private srcTranField() As SearchColumnStringField
        
        Private srcTranPostPeriodField() As SearchColumnStringField
        
        Private startOffsetField() As SearchColumnLongField
        
        ''' <summary>
        ''' This is the last field, and no custom field list follows it.
        ''' </summary>
        Private useForeignAmountsField() As SearchColumnBooleanField
        
        ''' <summary>
        ''' The first element in this class's member order. Like the others it is written once per
        ''' array entry and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("accountingBook")>  _
        Public Property accountingBook() As SearchColumnSelectField()
            Get
                Return Me.accountingBookField
            End Get
            Set
                Me.accountingBookField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amorStatus")>  _
        Public Property amorStatus() As SearchColumnEnumSelectField()
            Get
                Return Me.amorStatusField
            End Get
            Set
                Me.amorStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amorTemplate")>  _
        Public Property amorTemplate() As SearchColumnStringField()
            Get
                Return Me.amorTemplateField
            End Get
            Set
                Me.amorTemplateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amortizedAmount")>  _
        Public Property amortizedAmount() As SearchColumnDoubleField()
            Get
                Return Me.amortizedAmountField
            End Get
            Set
                Me.amortizedAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amorType")>  _
        Public Property amorType() As SearchColumnEnumSelectField()
            Get
                Return Me.amorTypeField
            End Get
            Set
                Me.amorTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("amount")>  _
        Public Property amount() As SearchColumnDoubleField()
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("currency")>  _
        Public Property currency() As SearchColumnStringField()
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("deferredAmount")>  _
        Public Property deferredAmount() As SearchColumnDoubleField()
            Get
                Return Me.deferredAmountField
            End Get
            Set
                Me.deferredAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("destAcct")>  _
        Public Property destAcct() As SearchColumnStringField()
            Get
                Return Me.destAcctField
            End Get
            Set
                Me.destAcctField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("initialAmt")>  _
        Public Property initialAmt() As SearchColumnDoubleField()
            Get
                Return Me.initialAmtField
            End Get
            Set
                Me.initialAmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isRecognized")>  _
        Public Property isRecognized() As SearchColumnBooleanField()
            Get
                Return Me.isRecognizedField
            End Get
            Set
                Me.isRecognizedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("jeDoc")>  _
        Public Property jeDoc() As SearchColumnStringField()
            Get
                Return Me.jeDocField
            End Get
            Set
                Me.jeDocField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("lineSequenceNumber")>  _
        Public Property lineSequenceNumber() As SearchColumnLongField()
            Get
                Return Me.lineSequenceNumberField
            End Get
            Set
                Me.lineSequenceNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nameUrl")>  _
        Public Property nameUrl() As SearchColumnStringField()
            Get
                Return Me.nameUrlField
            End Get
            Set
                Me.nameUrlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("pctComplete")>  _
        Public Property pctComplete() As SearchColumnDoubleField()
            Get
                Return Me.pctCompleteField
            End Get
            Set
                Me.pctCompleteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("pctRecognition")>  _
        Public Property pctRecognition() As SearchColumnDoubleField()
            Get
                Return Me.pctRecognitionField
            End Get
            Set
                Me.pctRecognitionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("periodOffset")>  _
        Public Property periodOffset() As SearchColumnLongField()
            Get
                Return Me.periodOffsetField
            End Get
            Set
                Me.periodOffsetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("recurAmount")>  _
        Public Property recurAmount() As SearchColumnDoubleField()
            Get
                Return Me.recurAmountField
            End Get
            Set
                Me.recurAmountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("recurFxAmount")>  _
        Public Property recurFxAmount() As SearchColumnDoubleField()
            Get
                Return Me.recurFxAmountField
            End Get
            Set
                Me.recurFxAmountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' schedDate binds through SearchColumnDateField. Any date conversion happens in that type,
        ''' not here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("schedDate")>  _
        Public Property schedDate() As SearchColumnDateField()
            Get
                Return Me.schedDateField
            End Get
            Set
                Me.schedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("scheduleNumber")>  _
        Public Property scheduleNumber() As SearchColumnStringField()
            Get
                Return Me.scheduleNumberField
            End Get
            Set
                Me.scheduleNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("sourceAcct")>  _
        Public Property sourceAcct() As SearchColumnStringField()
            Get
                Return Me.sourceAcctField
            End Get
            Set
                Me.sourceAcctField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("srcDocLine")>  _
        Public Property srcDocLine() As SearchColumnStringField()
            Get
                Return Me.srcDocLineField
            End Get
            Set
                Me.srcDocLineField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("srcTran")>  _
        Public Property srcTran() As SearchColumnStringField()
            Get
                Return Me.srcTranField
            End Get
            Set
                Me.srcTranField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("srcTranPostPeriod")>  _
        Public Property srcTranPostPeriod() As SearchColumnStringField()
            Get
                Return Me.srcTranPostPeriodField
            End Get
            Set
                Me.srcTranPostPeriodField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("startOffset")>  _
        Public Property startOffset() As SearchColumnLongField()
            Get
                Return Me.startOffsetField
            End Get
            Set
                Me.startOffsetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property ends the member list. Without a customFieldList after it, custom columns
        ''' for this row have no place in the object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("useForeignAmounts")>  _
        Public Property useForeignAmounts() As SearchColumnBooleanField()
            Get
                Return Me.useForeignAmountsField
            End Get
            Set
                Me.useForeignAmountsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same storage and mapping pattern as the other rows, with account columns covering double,
    ''' enum-select, select and string types, plus the shared customFieldList wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class AccountSearchRowBasic
        Inherits SearchRowBasic
        
        ''' <summary>
        ''' balance is the only double column in this row. No sign or scale is applied here.
        ''' </summary>
        Private balanceField() As SearchColumnDoubleField
        
        Private cashFlowRateTypeField() As SearchColumnEnumSelectField
        
        ''' <summary>
        ''' category1099Misc is a select column, bound through the same type as externalId and
        ''' subsidiary.
        ''' </summary>
        Private category1099MiscField() As SearchColumnSelectField
        
        Private descriptionField() As SearchColumnStringField
        
        Private externalIdField() As SearchColumnSelectField
        
        Private generalRateTypeField() As SearchColumnEnumSelectField
        
        Private internalIdField() As SearchColumnSelectField
        
        Private isInactiveField() As SearchColumnBooleanField
        
        Private legalNameField() As SearchColumnStringField
        
        Private nameField() As SearchColumnStringField
        
        ''' <summary>
        ''' number is declared with SearchColumnStringField, not a numeric column type, so its
        ''' content binds as a string column.
        ''' </summary>
        Private numberField() As SearchColumnStringField
        
        Private subsidiaryField() As SearchColumnSelectField
        
        ''' <summary>
        ''' type is an enum-select column, bound like cashFlowRateType and generalRateType.
        ''' </summary>
        Private typeField() As SearchColumnEnumSelectField
        
        Private customFieldListField() As SearchColumnCustomField
        
        <System.Xml.Serialization.XmlElementAttribute("balance")>  _
        Public Property balance() As SearchColumnDoubleField()
            Get
                Return Me.balanceField
            End Get
            Set
                Me.balanceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("cashFlowRateType")>  _
        Public Property cashFlowRateType() As SearchColumnEnumSelectField()
            Get
                Return Me.cashFlowRateTypeField
            End Get
            Set
                Me.cashFlowRateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("category1099Misc")>  _
        Public Property category1099Misc() As SearchColumnSelectField()
            Get
                Return Me.category1099MiscField
            End Get
            Set
                Me.category1099MiscField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("description")>  _
        Public Property description() As SearchColumnStringField()
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("externalId")>  _
        Public Property externalId() As SearchColumnSelectField()
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("generalRateType")>  _
        Public Property generalRateType() As SearchColumnEnumSelectField()
            Get
                Return Me.generalRateTypeField
            End Get
            Set
                Me.generalRateTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("internalId")>  _
        Public Property internalId() As SearchColumnSelectField()
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("isInactive")>  _
        Public Property isInactive() As SearchColumnBooleanField()
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("legalName")>  _
        Public Property legalName() As SearchColumnStringField()
            Get
                Return Me.legalNameField
            End Get
            Set
                Me.legalNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("name")>  _
        Public Property name() As SearchColumnStringField()
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute pins the element name number, so the XML stays the same regardless of the
        ''' property's name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("number")>  _
        Public Property number() As SearchColumnStringField()
            Get
                Return Me.numberField
            End Get
            Set
                Me.numberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("subsidiary")>  _
        Public Property subsidiary() As SearchColumnSelectField()
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("type")>  _
        Public Property type() As SearchColumnEnumSelectField()
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Custom columns for accounts arrive as customField children inside a customFieldList
        ''' wrapper. A Nothing entry is skipped on output because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As SearchColumnCustomField()
            Get
                ' Returns the shared array reference, or Nothing when no wrapper element was bound
                ' or nothing was assigned.
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
End Namespace
