Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    ''' <summary>
    ''' Holds one recurrence schedule. The XmlType namespace must match the service schema, or its
    ''' elements will not bind on read or write. DebuggerStepThrough makes the debugger step over
    ''' these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RecurrenceSchedules
        Inherits PMObject
        
        ''' <summary>
        ''' Value-type fields are Nullable so that an absent or nil element reads back as Nothing
        ''' rather than 0, False or a default date.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        Private idField As String
        
        Private descriptionField As String
        
        Private definitionField As String
        
        Private definitionDetailField As String
        
        Private scheduleField As System.Nullable(Of ScheduleType)
        
        Private scheduleCountField As System.Nullable(Of Integer)
        
        Private cycleField As System.Nullable(Of CycleType)
        
        Private startCycleDateField As System.Nullable(Of Date)
        
        Private daysToJoinField As System.Nullable(Of Integer)
        
        Private monthlyRecurrenceTypeField As System.Nullable(Of MonthlyRecurrenceTypes)
        
        Private minimumRecurrencesField As System.Nullable(Of Integer)
        
        Private maximumRecurrencesField As System.Nullable(Of Integer)
        
        Private recurrenceIncrementField As System.Nullable(Of Integer)
        
        Private allowInfiniteRecurrenceField As System.Nullable(Of Boolean)
        
        Private infiniteTagField As String
        
        Private durationTagField As String
        
        Private expirationDateField As System.Nullable(Of Date)
        
        Private nextCycleDateField As System.Nullable(Of Date)
        
        Private hasValidCycleDateField As System.Nullable(Of Boolean)
        
        Private anyOfferField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' An array of child shipping options. The property hands out this same array, so a caller
        ''' that edits its elements is changing this object.
        ''' </summary>
        Private recurrenceScheduleShippingOptionsField() As RecurrenceScheduleShippingOption
        
        ''' <summary>
        ''' With IsNullable true, a field holding Nothing is written as an element marked
        ''' xsi:nil="true" instead of being left out. A value of 5 is written as
        ''' &lt;SeqID&gt;5&lt;/SeqID&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String properties carry no IsNullable setting. Nothing therefore omits the element
        ''' entirely, while an empty string writes an empty element.
        ''' </summary>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property Definition() As String
            Get
                Return Me.definitionField
            End Get
            Set
                Me.definitionField = value
            End Set
        End Property
        
        Public Property DefinitionDetail() As String
            Get
                Return Me.definitionDetailField
            End Get
            Set
                Me.definitionDetailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Enum values travel as their member names. An incoming element holding a name the enum
        ''' lacks makes deserialization fail rather than yield Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Schedule() As System.Nullable(Of ScheduleType)
            Get
                Return Me.scheduleField
            End Get
            Set
                Me.scheduleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A count stored as given. No range or sign check is made here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ScheduleCount() As System.Nullable(Of Integer)
            Get
                Return Me.scheduleCountField
            End Get
            Set
                Me.scheduleCountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Cycle() As System.Nullable(Of CycleType)
            Get
                Return Me.cycleField
            End Get
            Set
                Me.cycleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an xsd:dateTime value. Nothing becomes a nil element, not a default date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property StartCycleDate() As System.Nullable(Of Date)
            Get
                Return Me.startCycleDateField
            End Get
            Set
                Me.startCycleDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DaysToJoin() As System.Nullable(Of Integer)
            Get
                Return Me.daysToJoinField
            End Get
            Set
                Me.daysToJoinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MonthlyRecurrenceType() As System.Nullable(Of MonthlyRecurrenceTypes)
            Get
                Return Me.monthlyRecurrenceTypeField
            End Get
            Set
                Me.monthlyRecurrenceTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The minimum and maximum are independent Nullable fields, and nothing in this class
        ''' compares them with each other or with the increment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MinimumRecurrences() As System.Nullable(Of Integer)
            Get
                Return Me.minimumRecurrencesField
            End Get
            Set
                Me.minimumRecurrencesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaximumRecurrences() As System.Nullable(Of Integer)
            Get
                Return Me.maximumRecurrencesField
            End Get
            Set
                Me.maximumRecurrencesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecurrenceIncrement() As System.Nullable(Of Integer)
            Get
                Return Me.recurrenceIncrementField
            End Get
            Set
                Me.recurrenceIncrementField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Three states are possible, True, False and Nothing. Nothing is sent as nil, so readers
        ''' must not treat it as False without deciding to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AllowInfiniteRecurrence() As System.Nullable(Of Boolean)
            Get
                Return Me.allowInfiniteRecurrenceField
            End Get
            Set
                Me.allowInfiniteRecurrenceField = value
            End Set
        End Property
        
        Public Property InfiniteTag() As String
            Get
                Return Me.infiniteTagField
            End Get
            Set
                Me.infiniteTagField = value
            End Set
        End Property
        
        Public Property DurationTag() As String
            Get
                Return Me.durationTagField
            End Get
            Set
                Me.durationTagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExpirationDate() As System.Nullable(Of Date)
            Get
                Return Me.expirationDateField
            End Get
            Set
                Me.expirationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as received or as set. Nothing here computes it from the start date, the cycle or
        ''' the increment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NextCycleDate() As System.Nullable(Of Date)
            Get
                Return Me.nextCycleDateField
            End Get
            Set
                Me.nextCycleDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HasValidCycleDate() As System.Nullable(Of Boolean)
            Get
                Return Me.hasValidCycleDateField
            End Get
            Set
                Me.hasValidCycleDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AnyOffer() As System.Nullable(Of Boolean)
            Get
                Return Me.anyOfferField
            End Get
            Set
                Me.anyOfferField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the whole element, while an empty array writes an empty wrapper element.
        ''' On read, a missing element leaves the property Nothing, so callers should test for
        ''' Nothing before looping.
        ''' </summary>
        Public Property RecurrenceScheduleShippingOptions() As RecurrenceScheduleShippingOption()
            Get
                Return Me.recurrenceScheduleShippingOptionsField
            End Get
            Set
                Me.recurrenceScheduleShippingOptionsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A shipping option that adds only a description to what PMObject supplies. It is serialized
    ''' in the same namespace as the other classes here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ShippingOption
        Inherits PMObject
        
        ''' <summary>
        ''' Nothing omits the Description element. An empty string sends an empty one.
        ''' </summary>
        Private descriptionField As String
        
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Offer placement data: a main-page feature flag with an end date, grouped sort entries, and
    ''' custom categories.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferCategorization
        Inherits PMObject
        
        ''' <summary>
        ''' Nullable, so an unset flag is sent as nil rather than False.
        ''' </summary>
        Private featuredOnMainField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Kept separately from the flag. Nothing here requires a date when the flag is True or
        ''' clears it when the flag is False.
        ''' </summary>
        Private mainFeatureEndDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A jagged array: each inner array is one sort grouping, and groupings may differ in
        ''' length.
        ''' </summary>
        Private sortGroupingsField()() As OfferSort
        
        Private customCategoriesField() As OfferCategory
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FeaturedOnMain() As System.Nullable(Of Boolean)
            Get
                Return Me.featuredOnMainField
            End Get
            Set
                Me.featuredOnMainField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MainFeatureEndDate() As System.Nullable(Of Date)
            Get
                Return Me.mainFeatureEndDateField
            End Get
            Set
                Me.mainFeatureEndDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The first XmlArrayItem names each inner array element ArrayOfOfferSort, and the
        ''' NestingLevel 1 entry governs the OfferSort items inside it. For example, {{a, b}, {c}}
        ''' is written as &lt;SortGroupings&gt; holding two ArrayOfOfferSort elements, the first
        ''' with two items and the second with one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ArrayOfOfferSort"),  _
         System.Xml.Serialization.XmlArrayItemAttribute(NestingLevel:=1)>  _
        Public Property SortGroupings() As OfferSort()()
            Get
                Return Me.sortGroupingsField
            End Get
            Set
                Me.sortGroupingsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A flat array, serialized as a CustomCategories wrapper with one element per entry. The
        ''' array is returned uncopied, like the other array properties.
        ''' </summary>
        Public Property CustomCategories() As OfferCategory()
            Get
                Return Me.customCategoriesField
            End Get
            Set
                Me.customCategoriesField = value
            End Set
        End Property
    End Class
End Namespace
