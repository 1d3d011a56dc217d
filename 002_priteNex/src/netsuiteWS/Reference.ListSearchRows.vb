' Holds search-result rows as plain data classes that the XML serializer writes to, and reads
' from, the lists namespace named on each class. Each class derives from SearchRow. Each pairs a
' basic part for the searched record with join parts taken from related records, and every class
' has basic and a userJoin typed EmployeeSearchRowBasic. Every property only stores into or
' returns its private backing field, with no validation, so the serializer fills a row by creating
' it and calling setters for each element it finds. Some classes also carry a customSearchJoin
' array written as repeated sibling elements. Instances share no state, and the accessors need no
' call order.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class RevRecScheduleSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Holds the searched record's own result columns. Its property carries no XmlElement name,
        ''' so the serializer uses the property name basic as the element name, and renaming the
        ''' property changes the XML that is sent and expected.
        ''' </summary>
        Private basicField As RevRecScheduleSearchRowBasic
        
        ''' <summary>
        ''' This field and transactionJoinField share the TransactionSearchRowBasic type, so in XML
        ''' the two joins are told apart only by their element names, appliedToTransactionJoin and
        ''' transactionJoin, never by type.
        ''' </summary>
        Private appliedToTransactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Unless it is assigned or filled from a customerJoin element, this stays Nothing, and a
        ''' Nothing value is left out of serialized output rather than written as an empty element.
        ''' </summary>
        Private customerJoinField As CustomerSearchRowBasic
        
        ''' <summary>
        ''' The Serializable mark lets runtime formatters persist this private field under its own
        ''' name. Renaming itemJoinField therefore changes that stored form, even though the XML
        ''' element, named from the property, stays itemJoin.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        ''' <summary>
        ''' Filled only from a transactionJoin element; columns sent under appliedToTransactionJoin
        ''' land in the other field, so code reading one join must not expect the other's values
        ''' here.
        ''' </summary>
        Private transactionJoinField As TransactionSearchRowBasic
        
        ''' <summary>
        ''' Employee-typed join that every row class in this file declares; it stays unset when the
        ''' XML being read has no userJoin element under the row.
        ''' </summary>
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As RevRecScheduleSearchRowBasic
            Get
                ' Returns the field directly with no lazy creation, so a caller must check for
                ' Nothing before reading columns of the basic part.
                Return Me.basicField
            End Get
            Set
                ' The serializer builds a row through the implicit parameterless constructor, then
                ' calls this setter when it meets a basic element. Any check or side effect added
                ' here therefore also runs while responses are being read.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property appliedToTransactionJoin() As TransactionSearchRowBasic
            Get
                ' Plain read; the getter never falls back to transactionJoin when this join is
                ' absent, even though both hold the same type.
                Return Me.appliedToTransactionJoinField
            End Get
            Set
                ' Accepts Nothing, which clears the join so that it is left out when the row is
                ' serialized again.
                Me.appliedToTransactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property customerJoin() As CustomerSearchRowBasic
            Get
                ' Returns the customer join exactly as last stored. The row keeps no flag
                ' recording whether the element was present, so Nothing is the only sign that it
                ' was absent.
                Return Me.customerJoinField
            End Get
            Set
                ' Last write wins: a second assignment replaces the first, and the setter never
                ' merges columns from the earlier value.
                Me.customerJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemJoin() As ItemSearchRowBasic
            Get
                Return Me.itemJoinField
            End Get
            Set
                ' Removing this setter would make itemJoin read-only, which the XML serializer
                ' neither fills nor writes, so the item join would silently drop out in both
                ' directions.
                Me.itemJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionJoin() As TransactionSearchRowBasic
            Get
                Return Me.transactionJoinField
            End Get
            Set
                ' Assigning here leaves appliedToTransactionJoinField untouched; the two
                ' transaction joins are always set independently.
                Me.transactionJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Stores the value with no validation, so any range or consistency checks on
                ' employee columns must happen in the calling code.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class InventoryNumberSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of an inventory number row. This class pairs it with item and user joins plus
        ''' a custom-search array, and has no customer or transaction join.
        ''' </summary>
        Private basicField As InventoryNumberSearchRowBasic
        
        ''' <summary>
        ''' Same ItemSearchRowBasic type as the item join on RevRecScheduleSearchRow, so code that
        ''' reads item join columns can serve both row classes.
        ''' </summary>
        Private itemJoinField As ItemSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Starts as Nothing. The XmlElement attribute on its property flattens the array into
        ''' repeated customSearchJoin elements placed directly under the row element, with no
        ''' wrapper element around them.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As InventoryNumberSearchRowBasic
            Get
                ' Gives Nothing for a row read without a basic element; no default instance is
                ' created on demand.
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
                ' The serializer reaches this setter only for an itemJoin child of this row, so
                ' item columns found elsewhere in the document never end up here.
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
                ' Arrays are reference types, so this returns the stored array itself rather than
                ' a copy. Setting an entry of the result changes this row's data and what it will
                ' serialize.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Keeps the caller's array reference. For example, an array with two entries
                ' yields two customSearchJoin elements in index order, while a zero-length array
                ' and Nothing both yield none, so a receiver cannot tell those two apart.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PricingGroupSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' A pricing group row carries only its basic part and the employee join; this type has no
        ''' custom-search array to populate.
        ''' </summary>
        Private basicField As PricingGroupSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PricingGroupSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Because the basic type differs from class to class, moving a basic part between
                ' two row classes of this file needs a conversion that this code does not provide.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                ' Returns Nothing when the row was read without a userJoin element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class UnitsTypeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Same two-member shape as PricingGroupSearchRow. The XmlType namespace on the class, not
        ''' anything in the member names, places these elements in the lists namespace.
        ''' </summary>
        Private basicField As UnitsTypeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As UnitsTypeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' No conversion happens on assignment; what is stored is exactly what the
                ' serializer or caller passed in.
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                ' Reading this has no side effects, so calling it repeatedly or in any order with
                ' basic gives the same result until a setter runs.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class WinLossReasonSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a win-loss reason row; together with userJoinField it is the whole state
        ''' of this class.
        ''' </summary>
        Private basicField As WinLossReasonSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As WinLossReasonSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Runs during deserialization as well as from caller code, so logging or checks
                ' placed here fire once for each basic element read.
                Me.basicField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class VendorCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a vendor category row. Like the other category rows except
        ''' ExpenseCategorySearchRow, it has no customSearchJoin array.
        ''' </summary>
        Private basicField As VendorCategorySearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As VendorCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Setting userJoin does not alter basic, and the reverse also holds; the two
                ' fields have no rule tying them together.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TermSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a term row. The class name and this field's type are the only parts that
        ''' differ from the other two-member row classes here.
        ''' </summary>
        Private basicField As TermSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As TermSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Clearing this to Nothing drops the userJoin element from output, while basic is
                ' still written if it is set.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SalesRoleSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a sales role row; it is a separate field from userJoinField, and the two
        ''' are serialized as sibling elements under the row.
        ''' </summary>
        Private basicField As SalesRoleSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As SalesRoleSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                ' The getter takes no lock and does no copying, so reads simply reflect the most
                ' recent assignment.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PriceLevelSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a price level row; unset unless the XML being read has a basic element for
        ''' this row.
        ''' </summary>
        Private basicField As PriceLevelSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PriceLevelSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                ' Because the class is marked DebuggerStepThrough, the debugger steps over this
                ' setter rather than into it while following deserialization.
                Me.basicField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PaymentMethodSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a payment method row; it starts unset and keeps whatever the serializer or
        ''' caller last stored.
        ''' </summary>
        Private basicField As PaymentMethodSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PaymentMethodSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Replaces any earlier employee join completely; earlier values are not kept
                ' anywhere in the row.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class PartnerCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a partner category row; paired only with the employee join.
        ''' </summary>
        Private basicField As PartnerCategorySearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As PartnerCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Stores the employee join as given, including Nothing, which then leaves userJoin
                ' out of the next serialization.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class NoteTypeSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a note type row. It is distinct from NoteSearchRowBasic, which appears in
        ''' this file only as AccountingPeriodSearchRow's userNotesJoin.
        ''' </summary>
        Private basicField As NoteTypeSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As NoteTypeSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property userJoin() As EmployeeSearchRowBasic
            Get
                Return Me.userJoinField
            End Get
            Set
                ' Stores the join with no check against basic, so a row may hold an employee join
                ' with no basic part set.
                Me.userJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ExpenseCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of an expense category row, the one category row in this file that also has a
        ''' custom-search array.
        ''' </summary>
        Private basicField As ExpenseCategorySearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search array for expense category rows. It is written as repeated
        ''' customSearchJoin elements and starts as Nothing until assigned or read.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ExpenseCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Hands back the live array, so code that sorts or edits the result reorders or
                ' changes this row's serialized custom-search entries.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Storing Nothing removes every customSearchJoin element from the next
                ' serialization of this row.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class CustomerCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a customer category row. It is unrelated to the customerJoin on
        ''' RevRecScheduleSearchRow, which uses CustomerSearchRowBasic instead.
        ''' </summary>
        Private basicField As CustomerCategorySearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As CustomerCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactRoleSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a contact role row; ContactRoleSearchRow and ContactCategorySearchRow have
        ''' the same shape but different basic types.
        ''' </summary>
        Private basicField As ContactRoleSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ContactRoleSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactCategorySearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of a contact category row; paired only with the employee join, with no
        ''' custom-search array.
        ''' </summary>
        Private basicField As ContactCategorySearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ContactCategorySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class AccountingPeriodSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of an accounting period row, which pairs it with both an employee join and a
        ''' note join.
        ''' </summary>
        Private basicField As AccountingPeriodSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Note-typed join. This is the only row class in this file with a NoteSearchRowBasic join,
        ''' and it has no customSearchJoin array.
        ''' </summary>
        Private userNotesJoinField As NoteSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As AccountingPeriodSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Returns the note join unchanged; it is Nothing when the row was read without a
                ' userNotesJoin element.
                Return Me.userNotesJoinField
            End Get
            Set
                ' Setting the note join does not affect userJoin; the two joins are stored and
                ' serialized independently.
                Me.userNotesJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class GiftCertificateSearchRow
        Inherits SearchRow
        
        Private basicField As GiftCertificateSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search array for gift certificate rows; it is Nothing until assigned or filled
        ''' from customSearchJoin elements.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As GiftCertificateSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' The caller receives the same array the row holds, so replacing one of its
                ' entries changes this row directly.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SubsidiarySearchRow
        Inherits SearchRow
        
        Private basicField As SubsidiarySearchRowBasic
        
        ''' <summary>
        ''' First of three AddressSearchRowBasic joins on this row. Because addressJoin,
        ''' returnAddressJoin and shippingAddressJoin share one type, only the element name routes
        ''' address columns to the right field.
        ''' </summary>
        Private addressJoinField As AddressSearchRowBasic
        
        ''' <summary>
        ''' Account-typed join with the same type as AccountSearchRow.basic, so account columns
        ''' reached through a subsidiary have the shape of a direct account search result.
        ''' </summary>
        Private defaultAdvanceToApplyAccountJoinField As AccountSearchRowBasic
        
        ''' <summary>
        ''' Return-address join. It has the same type as addressJoinField but is filled only from a
        ''' returnAddressJoin element.
        ''' </summary>
        Private returnAddressJoinField As AddressSearchRowBasic
        
        ''' <summary>
        ''' Shipping-address join, filled only from a shippingAddressJoin element and independent of
        ''' the other two address fields.
        ''' </summary>
        Private shippingAddressJoinField As AddressSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As SubsidiarySearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property addressJoin() As AddressSearchRowBasic
            Get
                Return Me.addressJoinField
            End Get
            Set
                Me.addressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property defaultAdvanceToApplyAccountJoin() As AccountSearchRowBasic
            Get
                Return Me.defaultAdvanceToApplyAccountJoinField
            End Get
            Set
                Me.defaultAdvanceToApplyAccountJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnAddressJoin() As AddressSearchRowBasic
            Get
                ' Reads only the return-address join; it never substitutes addressJoin or
                ' shippingAddressJoin when this one is Nothing.
                Return Me.returnAddressJoinField
            End Get
            Set
                Me.returnAddressJoinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property shippingAddressJoin() As AddressSearchRowBasic
            Get
                Return Me.shippingAddressJoinField
            End Get
            Set
                ' Assigning a shipping address here leaves the other two address joins as they
                ' were.
                Me.shippingAddressJoinField = value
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
                ' Stores the caller's array as is; a later change to that array by the caller also
                ' shows up in this subsidiary row.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class BinSearchRow
        Inherits SearchRow
        
        Private basicField As BinSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search array for bin rows, serialized as zero or more customSearchJoin elements
        ''' after the row's other members.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As BinSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Returns the stored array, which may be Nothing; loops over it need a Nothing
                ' check first.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ClassificationSearchRow
        Inherits SearchRow
        
        Private basicField As ClassificationSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search array for classification rows; its element name is set by the attribute on
        ''' the property below.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As ClassificationSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Replacing the array does not alter basic or userJoin; every member of the row is
                ' stored separately.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class DepartmentSearchRow
        Inherits SearchRow
        
        Private basicField As DepartmentSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        ''' <summary>
        ''' Custom-search array for department rows; Nothing and a zero-length array both serialize
        ''' to no customSearchJoin element.
        ''' </summary>
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As DepartmentSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Gives the live array, so adding custom-search entries means building a longer
                ' array and assigning it through the setter, since arrays cannot grow in place.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:accounting_2016_2.lists.webservices.netsuite.com")>  _
    Public Class AccountSearchRow
        Inherits SearchRow
        
        ''' <summary>
        ''' Basic part of an account row; the same type backs the defaultAdvanceToApplyAccountJoin
        ''' on SubsidiarySearchRow.
        ''' </summary>
        Private basicField As AccountSearchRowBasic
        
        Private userJoinField As EmployeeSearchRowBasic
        
        Private customSearchJoinField() As CustomSearchRowBasic
        
        '''<remarks/>
        Public Property basic() As AccountSearchRowBasic
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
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
                ' Returns the array reference held by the row, not a snapshot, so later
                ' assignments through the setter are not reflected in an array already returned.
                Return Me.customSearchJoinField
            End Get
            Set
                ' Stores the new array reference and discards the old one; entries from the
                ' previous array are not carried over.
                Me.customSearchJoinField = value
            End Set
        End Property
    End Class
End Namespace
