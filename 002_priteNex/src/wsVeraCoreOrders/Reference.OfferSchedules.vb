Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferID
        Inherits PMObject
        
        ''' <summary>
        ''' Holds the only data OfferID adds; the Header property has no IsNullable setting, so when
        ''' it is Nothing XmlSerializer leaves the Header element out rather than writing a nil
        ''' element.
        ''' </summary>
        Private headerField As OfferIDHeader
        
        '''<remarks/>
        Public Property Header() As OfferIDHeader
            Get
                Return Me.headerField
            End Get
            Set
                Me.headerField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferScheduleParameters
        Inherits PMObject
        
        ''' <summary>
        ''' Nullable so a caller can leave the value unset; because SeqID carries IsNullable:=true,
        ''' Nothing is still written as an element, e.g. Nothing gives &lt;SeqID xsi:nil="true"
        ''' /&gt; while 7 gives &lt;SeqID&gt;7&lt;/SeqID&gt;.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Reference-typed and without IsNullable, so when Nothing the RecurrenceSchedules element
        ''' is dropped entirely, unlike the nullable value fields around it that are sent as nil.
        ''' </summary>
        Private recurrenceSchedulesField As RecurrenceSchedules
        
        ''' <summary>
        ''' A String with no IsNullable setting, so leaving it Nothing omits the OverrideDescription
        ''' element from the output.
        ''' </summary>
        Private overrideDescriptionField As String
        
        ''' <summary>
        ''' The enum value is written as text, by default the member name, so renaming a
        ''' RecurrenceDurationType member changes the XML that is sent.
        ''' </summary>
        Private durationTypeField As System.Nullable(Of RecurrenceDurationType)
        
        ''' <summary>
        ''' Nothing ties MinimumRecurrences to MaximumRecurrences; a caller can set a minimum of 5
        ''' and a maximum of 2, and both are sent unchanged.
        ''' </summary>
        Private minimumRecurrencesField As System.Nullable(Of Integer)
        
        Private maximumRecurrencesField As System.Nullable(Of Integer)
        
        Private recurrenceIncrementField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Serialized as xs:dateTime text, and the Kind of the assigned Date decides whether a
        ''' time-zone offset or a trailing Z appears in the output.
        ''' </summary>
        Private lastCycleDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Decimal keeps exact digits, so 12.5 is written as 12.5; no range is enforced, so
        ''' negative values or values over 100 pass through unchanged.
        ''' </summary>
        Private discountPercentageField As System.Nullable(Of Decimal)
        
        Private discountTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                ' The getter and setter only pass the backing field through, and every property in
                ' this file follows the same pattern, so reading or writing a property never has
                ' side effects.
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RecurrenceSchedules() As RecurrenceSchedules
            Get
                Return Me.recurrenceSchedulesField
            End Get
            Set
                Me.recurrenceSchedulesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OverrideDescription() As String
            Get
                Return Me.overrideDescriptionField
            End Get
            Set
                Me.overrideDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DurationType() As System.Nullable(Of RecurrenceDurationType)
            Get
                Return Me.durationTypeField
            End Get
            Set
                Me.durationTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MinimumRecurrences() As System.Nullable(Of Integer)
            Get
                Return Me.minimumRecurrencesField
            End Get
            Set
                Me.minimumRecurrencesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaximumRecurrences() As System.Nullable(Of Integer)
            Get
                Return Me.maximumRecurrencesField
            End Get
            Set
                Me.maximumRecurrencesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecurrenceIncrement() As System.Nullable(Of Integer)
            Get
                Return Me.recurrenceIncrementField
            End Get
            Set
                Me.recurrenceIncrementField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LastCycleDate() As System.Nullable(Of Date)
            Get
                Return Me.lastCycleDateField
            End Get
            Set
                Me.lastCycleDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DiscountPercentage() As System.Nullable(Of Decimal)
            Get
                Return Me.discountPercentageField
            End Get
            Set
                Me.discountPercentageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DiscountText() As String
            Get
                Return Me.discountTextField
            End Get
            Set
                Me.discountTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferCycleBillOfMaterials
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Like SeqID, this is written as a nil element when Nothing, so a receiver sees the
        ''' element present but empty instead of missing; nothing here keeps the two numbers
        ''' related.
        ''' </summary>
        Private sequenceField As System.Nullable(Of Integer)
        
        Private cycleDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Nests a whole OfferID, so this entry serializes as a CBOffer element containing a Header
        ''' element, and CBOffer is omitted when Nothing.
        ''' </summary>
        Private cBOfferField As OfferID
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Sequence() As System.Nullable(Of Integer)
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CycleDate() As System.Nullable(Of Date)
            Get
                Return Me.cycleDateField
            End Get
            Set
                Me.cycleDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CBOffer() As OfferID
            Get
                Return Me.cBOfferField
            End Get
            Set
                Me.cBOfferField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductAvailabilities
        Inherits PMObject
        
        ''' <summary>
        ''' An array with no XmlElement or XmlArrayItem attribute, so XmlSerializer writes a
        ''' Warehouses wrapper with one WarehouseLevels child per item; Nothing omits the wrapper,
        ''' while an empty array writes an empty wrapper.
        ''' </summary>
        Private warehousesField() As WarehouseLevels
        
        '''<remarks/>
        Public Property Warehouses() As WarehouseLevels()
            Get
                Return Me.warehousesField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array's items show
                ' up when this object is serialized.
                Me.warehousesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderBudget
        Inherits PMObject
        
        ''' <summary>
        ''' When Nothing, the Person element is left out of the serialized OrderBudget.
        ''' </summary>
        Private personField As Person
        
        '''<remarks/>
        Public Property Person() As Person
            Get
                Return Me.personField
            End Get
            Set
                Me.personField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OrderShipToKey
        
        ''' <summary>
        ''' OrderShipToKey does not inherit PMObject, so when serialized it holds only this Key
        ''' element, which is omitted when Nothing.
        ''' </summary>
        Private keyField As String
        
        '''<remarks/>
        Public Property Key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
    End Class
    
End Namespace
