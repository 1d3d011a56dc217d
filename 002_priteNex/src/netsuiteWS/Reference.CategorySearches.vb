' Defines plain data holders that describe record searches, for XmlSerializer to write into SOAP
' messages and read back. Each record kind gets three classes. The advanced class wraps a criteria
' object, a row object and two saved-search attributes. The criteria class pairs one basic filter
' set with join filter sets such as an employee filter. The basic class has one property per typed
' filter. A caller fills a basic object, places it in a criteria object, may nest that inside the
' advanced wrapper, and passes the outer object on as a SearchRecord. No member checks, copies or
' combines values, so which filters are set and how they combine is left to the caller and the
' receiving service.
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
    ''' Wraps a PaymentMethodSearch as criteria, together with a PaymentMethodSearchRow and two
    ''' string attributes. Because it inherits SearchRecord, it can stand wherever a SearchRecord is
    ''' taken, just like the criteria object it holds. The attributes mark it serializable and place
    ''' its XML type in the lists accounting namespace. They also make the debugger step over its
    ''' members and make the designer open it in code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentMethodSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Nothing here leaves the criteria element out of the XML, because XmlSerializer skips a
        ''' null reference member that is not marked nullable.
        ''' </summary>
        Private criteriaField As PaymentMethodSearch
        
        ''' <summary>
        ''' Typed as a row class rather than a search class, so it cannot take the criteria object
        ''' by mistake; the compiler rejects that assignment.
        ''' </summary>
        Private columnsField As PaymentMethodSearchRow
        
        ''' <summary>
        ''' Both saved-search strings become attributes on this object's own element, not child
        ''' elements, and a Nothing value writes no attribute at all.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Getter and setter pass the stored reference straight through. Changes made to a
        ''' PaymentMethodSearch after it is assigned are still present when this object is
        ''' serialized later.
        ''' </summary>
        Public Property criteria() As PaymentMethodSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PaymentMethodSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttributeAttribute is what turns this string into an attribute; without it the same
        ''' value would be written as a child element named savedSearchId.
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
        ''' Independent of savedSearchId: both can be set at once, and nothing here chooses between
        ''' them or checks their format.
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
    ''' Criteria for payment methods: one basic filter set plus employee filters under userJoin,
    ''' each written as a child element when not Nothing. It also inherits SearchRecord, so it can
    ''' be used on its own wherever a SearchRecord is taken, without the advanced wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentMethodSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds the filters on the record itself. A non-Nothing object whose filters are all
        ''' Nothing still writes a basic element, just with no filter children of its own.
        ''' </summary>
        Private basicField As PaymentMethodSearchBasic
        
        ''' <summary>
        ''' The join filter type is EmployeeSearchBasic in every criteria class in this file. One
        ''' instance can therefore be assigned to several criteria objects, and since only the
        ''' reference is stored, a later change to it shows in all of them.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As PaymentMethodSearchBasic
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
    ''' Filter set for payment method records. Each property is one optional filter whose class
    ''' (multi-select, string, long or boolean search field) fixes the kind of value it carries. Its
    ''' XML type sits in the common platform namespace, unlike the lists namespace of the two
    ''' classes that wrap it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PaymentMethodSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Only the payment method and expense category filter sets in this file carry an account
        ''' filter.
        ''' </summary>
        Private accountField As SearchMultiSelectField
        
        ''' <summary>
        ''' creditCard and isDebitCard are separate boolean filters; setting both is allowed here,
        ''' and what the pair means together is left to the service.
        ''' </summary>
        Private creditCardField As SearchBooleanField
        
        ''' <summary>
        ''' externalId and externalIdString are two filters of different types whose names share a
        ''' stem. Nothing couples them, so either, both or neither may be set.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        ''' <summary>
        ''' Same pairing as the external id filters: a multi-select form here and a SearchLongField
        ''' form below, each set on its own.
        ''' </summary>
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isDebitCardField As SearchBooleanField
        
        ''' <summary>
        ''' Leaving this Nothing omits the element entirely, while assigning any SearchBooleanField
        ''' object writes one, whatever that object contains.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        Public Property account() As SearchMultiSelectField
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to Nothing removes a previously chosen filter from the next serialization;
        ''' there is no separate clear method.
        ''' </summary>
        Public Property creditCard() As SearchBooleanField
            Get
                Return Me.creditCardField
            End Get
            Set
                Me.creditCardField = value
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
        
        ''' <summary>
        ''' Every property in this class stores the reference as given, with no null check, copy or
        ''' validation, so the same field object may be shared between filter sets.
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
        
        Public Property isDebitCard() As SearchBooleanField
            Get
                Return Me.isDebitCardField
            End Get
            Set
                Me.isDebitCardField = value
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
        ''' Name filtering uses a SearchStringField, the same class used for externalIdString, so
        ''' both filters carry the same kind of comparison value.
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
    ''' Same shape as PaymentMethodSearchAdvanced, but bound to partner category types. The two are
    ''' unrelated classes, so an object of one cannot fill the criteria or columns slot of the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PartnerCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Typed to PartnerCategorySearch only, which ties this wrapper to partner category filters
        ''' at compile time.
        ''' </summary>
        Private criteriaField As PartnerCategorySearch
        
        Private columnsField As PartnerCategorySearchRow
        
        ''' <summary>
        ''' Written as an attribute when set; a Nothing value is simply absent from the element.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        ''' <summary>
        ''' Returns the same object that was assigned, so reading it after setting it never yields a
        ''' fresh or copied instance.
        ''' </summary>
        Public Property criteria() As PartnerCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As PartnerCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute, like savedSearchScriptId below; neither is written as a
        ''' child element.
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
    ''' Criteria for partner categories, with the same two slots as the other simple criteria
    ''' classes here: a basic filter set and an employee join.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PartnerCategorySearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' May be Nothing when only the join filters matter; the element is then left out.
        ''' </summary>
        Private basicField As PartnerCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As PartnerCategorySearchBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Filters records through related employee data by holding an EmployeeSearchBasic, the
        ''' same join type used across this file.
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
    ''' Filter set for partner categories. Among the basic classes in this file, it is the only one
    ''' with a parent filter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class PartnerCategorySearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        ''' <summary>
        ''' Omitted from the XML while Nothing, which lets a search ignore the inactive flag
        ''' entirely instead of forcing a value.
        ''' </summary>
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' A multi-select filter, the same field class as internalId and externalId, so it carries
        ''' a set of choices rather than a single text value.
        ''' </summary>
        Private parentField As SearchMultiSelectField
        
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
        ''' Plain pass-through like the other properties; replacing the object here drops the old
        ''' parent filter for later serialization.
        ''' </summary>
        Public Property parent() As SearchMultiSelectField
            Get
                Return Me.parentField
            End Get
            Set
                Me.parentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for note type searches, following the same four-slot pattern: criteria,
    ''' columns and two saved-search attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class NoteTypeSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Only a NoteTypeSearch fits here, so criteria built for another record kind cannot be
        ''' attached by mistake.
        ''' </summary>
        Private criteriaField As NoteTypeSearch
        
        Private columnsField As NoteTypeSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As NoteTypeSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a NoteTypeSearchRow; Nothing means no columns element is written.
        ''' </summary>
        Public Property columns() As NoteTypeSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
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
        ''' The attribute form means the value sits on the opening tag of this object's element next
        ''' to savedSearchId.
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
    ''' Criteria for note types: a basic filter set plus the shared employee join, with no custom or
    ''' note joins.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class NoteTypeSearch
        Inherits SearchRecord
        
        Private basicField As NoteTypeSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Stores and returns the reference unchanged, so one NoteTypeSearchBasic may sit in more
        ''' than one criteria object.
        ''' </summary>
        Public Property basic() As NoteTypeSearchBasic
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
    ''' Filter set for note types, with a description text filter in addition to the id, name and
    ''' inactive filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class NoteTypeSearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Only the note type, expense category and contact role filter sets in this file have a
        ''' description filter.
        ''' </summary>
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        ''' <summary>
        ''' Numeric counterpart of internalId, held as a SearchLongField; it is independent of the
        ''' multi-select internalId above.
        ''' </summary>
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
        
        ''' <summary>
        ''' Setting a filter object here while leaving the others Nothing is how a search narrows on
        ''' name alone, since only non-Nothing filters are written.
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
    ''' Advanced wrapper for expense category searches. Its criteria class is the only one here that
    ''' accepts custom search joins.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ExpenseCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds an ExpenseCategorySearch, the one criteria type in this file with a
        ''' customSearchJoin array.
        ''' </summary>
        Private criteriaField As ExpenseCategorySearch
        
        Private columnsField As ExpenseCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ExpenseCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed to ExpenseCategorySearchRow; changing it does not affect criteria, since the two
        ''' slots are stored separately.
        ''' </summary>
        Public Property columns() As ExpenseCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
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
        ''' Like savedSearchId, this is a plain string attribute with no format check before it is
        ''' written.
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
    ''' Criteria for expense categories. Besides the basic set and employee join, it carries an
    ''' array of CustomSearchJoin entries written directly under the criteria element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ExpenseCategorySearch
        Inherits SearchRecord
        
        Private basicField As ExpenseCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Stored as an array reference. The getter returns that same array, so writing into its
        ''' slots changes this object without calling the setter.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchJoin
        
        Public Property basic() As ExpenseCategorySearchBasic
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
        
        ''' <summary>
        ''' XmlElementAttribute on an array flattens it: each item becomes its own customSearchJoin
        ''' element with no wrapper. For example, an array of two items writes two sibling elements,
        ''' while Nothing writes none.
        ''' </summary>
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
    
    ''' <summary>
    ''' Filter set for expense categories. It is the largest basic class here and the only one with
    ''' a custom field list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ExpenseCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Account filter of multi-select type, shared in form with the payment method filter set.
        ''' </summary>
        Private accountField As SearchMultiSelectField
        
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' A boolean filter found only in this class; like the others, it is left out of the XML
        ''' while Nothing.
        ''' </summary>
        Private rateRequiredField As SearchBooleanField
        
        ''' <summary>
        ''' Array reference kept as given; resizing requires assigning a new array through the
        ''' property, because VB arrays cannot grow in place behind the stored reference.
        ''' </summary>
        Private customFieldListField() As SearchCustomField
        
        Public Property account() As SearchMultiSelectField
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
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
        
        Public Property rateRequired() As SearchBooleanField
            Get
                Return Me.rateRequiredField
            End Get
            Set
                Me.rateRequiredField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArrayItemAttribute keeps a customFieldList wrapper element and names each item
        ''' customField in the core platform namespace. IsNullable false drops Nothing items instead
        ''' of writing them as nil, so an array of three entries with one Nothing yields two
        ''' customField elements. An empty array writes only the wrapper.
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
    ''' Advanced wrapper for customer category searches, the same pattern as the other advanced
    ''' classes, bound to customer category types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Accepts only a CustomerCategorySearch; the compiler rejects other criteria types.
        ''' </summary>
        Private criteriaField As CustomerCategorySearch
        
        Private columnsField As CustomerCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As CustomerCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored and returned without copying, so later edits to the row object are seen at
        ''' serialization time.
        ''' </summary>
        Public Property columns() As CustomerCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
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
    ''' Criteria for customer categories: basic filters plus the employee join.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerCategorySearch
        Inherits SearchRecord
        
        Private basicField As CustomerCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Nothing here omits the basic element, so a search can rest on join filters alone.
        ''' </summary>
        Public Property basic() As CustomerCategorySearchBasic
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
    ''' Filter set for customer categories. At six filters, it is the smallest basic class in this
    ''' file, covering only ids, name and the inactive flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class CustomerCategorySearchBasic
        Inherits SearchRecordBasic
        
        ''' <summary>
        ''' Multi-select external id filter, paired by name with externalIdString below; the two are
        ''' never synchronized.
        ''' </summary>
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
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
        ''' The last filter here; with no custom field list, custom fields cannot be filtered
        ''' through this class.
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
    ''' Advanced wrapper for contact role searches, holding contact role criteria, a row object and
    ''' the two saved-search attributes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchAdvanced
        Inherits SearchRecord
        
        Private criteriaField As ContactRoleSearch
        
        Private columnsField As ContactRoleSearchRow
        
        ''' <summary>
        ''' Nothing by default, so no savedSearchId attribute appears unless a caller sets one.
        ''' </summary>
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ContactRoleSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ContactRoleSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttributeAttribute keeps the id on the element itself rather than as a nested
        ''' element.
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
    ''' Criteria for contact roles, with the same basic-plus-employee-join pair as most criteria
    ''' classes here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactRoleSearch
        Inherits SearchRecord
        
        Private basicField As ContactRoleSearchBasic
        
        ''' <summary>
        ''' An EmployeeSearchBasic, the same type as every other userJoin in this file, so employee
        ''' filters built once can be reused here.
        ''' </summary>
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As ContactRoleSearchBasic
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
    ''' Filter set for contact roles. It has exactly the same seven filters as NoteTypeSearchBasic,
    ''' but the two are unrelated types, so neither can be assigned where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchBasic
        Inherits SearchRecordBasic
        
        Private descriptionField As SearchStringField
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' Description text filter; left Nothing, the description is not part of the search.
        ''' </summary>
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
        
        ''' <summary>
        ''' SearchLongField form of the internal id filter; it may be set alongside the multi-select
        ''' internalId, and nothing here reconciles the two.
        ''' </summary>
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
    ''' Advanced wrapper for contact category searches, following the same pattern as the other
    ''' advanced classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Bound to ContactCategorySearch, whose basic set adds private and sync flags.
        ''' </summary>
        Private criteriaField As ContactCategorySearch
        
        Private columnsField As ContactCategorySearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As ContactCategorySearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As ContactCategorySearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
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
        ''' Written as an attribute like savedSearchId and omitted while Nothing.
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
    ''' Criteria for contact categories: basic filters plus the shared employee join type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactCategorySearch
        Inherits SearchRecord
        
        Private basicField As ContactCategorySearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        Public Property basic() As ContactCategorySearchBasic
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
    ''' Filter set for contact categories. It is the only basic class here with private and sync
    ''' boolean filters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:common_2016_2.platform.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchBasic
        Inherits SearchRecordBasic
        
        Private externalIdField As SearchMultiSelectField
        
        Private externalIdStringField As SearchStringField
        
        Private internalIdField As SearchMultiSelectField
        
        Private internalIdNumberField As SearchLongField
        
        Private isInactiveField As SearchBooleanField
        
        Private nameField As SearchStringField
        
        ''' <summary>
        ''' The backing field avoids the reserved word through its suffix, while the property below
        ''' needs brackets.
        ''' </summary>
        Private privateField As SearchBooleanField
        
        ''' <summary>
        ''' Boolean filter with no counterpart elsewhere in this file; Nothing leaves it out of the
        ''' search.
        ''' </summary>
        Private syncField As SearchBooleanField
        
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
        ''' Square brackets escape the Private keyword so it can name a property. Callers can write
        ''' obj.private after the dot, and XmlSerializer uses the plain name private for the
        ''' element.
        ''' </summary>
        Public Property [private]() As SearchBooleanField
            Get
                Return Me.privateField
            End Get
            Set
                Me.privateField = value
            End Set
        End Property
        
        Public Property sync() As SearchBooleanField
            Get
                Return Me.syncField
            End Get
            Set
                Me.syncField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Advanced wrapper for accounting period searches. Its criteria class carries a note join in
    ''' addition to the employee join.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchAdvanced
        Inherits SearchRecord
        
        ''' <summary>
        ''' Holds an AccountingPeriodSearch, the only criteria type here with a userNotesJoin slot.
        ''' </summary>
        Private criteriaField As AccountingPeriodSearch
        
        Private columnsField As AccountingPeriodSearchRow
        
        Private savedSearchIdField As String
        
        Private savedSearchScriptIdField As String
        
        Public Property criteria() As AccountingPeriodSearch
            Get
                Return Me.criteriaField
            End Get
            Set
                Me.criteriaField = value
            End Set
        End Property
        
        Public Property columns() As AccountingPeriodSearchRow
            Get
                Return Me.columnsField
            End Get
            Set
                Me.columnsField = value
            End Set
        End Property
        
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
        ''' Serialized as an attribute; leaving it Nothing keeps it off the element.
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
    ''' Criteria for accounting periods. It is the only criteria class in this file with a
    ''' NoteSearchBasic join, written as userNotesJoin next to userJoin.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearch
        Inherits SearchRecord
        
        ''' <summary>
        ''' Basic filters on the period record itself; Nothing omits the element.
        ''' </summary>
        Private basicField As AccountingPeriodSearchBasic
        
        Private userJoinField As EmployeeSearchBasic
        
        ''' <summary>
        ''' Second join slot, holding note filters. Its type differs from userJoin, so employee
        ''' filters cannot be placed here by mistake.
        ''' </summary>
        Private userNotesJoinField As NoteSearchBasic
        
        Public Property basic() As AccountingPeriodSearchBasic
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
        
        ''' <summary>
        ''' Pass-through like every property here; assigning Nothing removes the note join from the
        ''' next serialized request.
        ''' </summary>
        Public Property userNotesJoin() As NoteSearchBasic
            Get
                Return Me.userNotesJoinField
            End Get
            Set
                Me.userNotesJoinField = value
            End Set
        End Property
    End Class
    
End Namespace
