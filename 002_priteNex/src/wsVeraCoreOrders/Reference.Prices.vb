' Defines three data classes that XmlSerializer maps to elements in the web service's XML
' namespace. Each class inherits PMObject. Each property is a plain get/set over a private backing
' field, with no validation or side effects. ExpectedArrivalComponent holds references to
' ExpectedArrival and ProductVersion objects, while the other two classes stand alone. Nullable
' value properties carry IsNullable:=true, so XmlSerializer writes a Nothing value as an element
' marked xsi:nil instead of dropping it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    ''' <summary>
    ''' Serializable lets binary formatters copy the private fields. DebuggerStepThrough makes the
    ''' debugger skip these trivial accessors. The XmlType namespace must match the service's
    ''' schema, or serialized elements will not bind on the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class PriceClassStructure
        Inherits PMObject
        
        ''' <summary>
        ''' Description is a reference type with no XmlElement attribute, so XmlSerializer omits the
        ''' element entirely when it is Nothing.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RangePrice
        Inherits PMObject
        
        ''' <summary>
        ''' Start, End and Price are all independently nullable. This class enforces no ordering
        ''' between Start and End and no link between the range and its price.
        ''' </summary>
        Private startField As System.Nullable(Of Integer)
        
        Private endField As System.Nullable(Of Integer)
        
        Private priceField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' With IsNullable:=true, a Start of Nothing is serialized as an element marked xsi:nil. An
        ''' absent element also deserializes back to Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Start() As System.Nullable(Of Integer)
            Get
                Return Me.startField
            End Get
            Set
                Me.startField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword End. Because no ElementName is given, the
        ''' XML element is still named End.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [End]() As System.Nullable(Of Integer)
            Get
                Return Me.endField
            End Get
            Set
                Me.endField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal keeps exact base-10 values, so a price such as 1.10 survives a round trip
        ''' without binary rounding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Price() As System.Nullable(Of Decimal)
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ExpectedArrivalComponent
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' This property and ProductVersion are reference types without IsNullable, so each is left
        ''' out of the XML when it is Nothing. On deserialization, XmlSerializer builds the full
        ''' nested object graph from the child elements.
        ''' </summary>
        Private expectedArrivalField As ExpectedArrival
        
        Private productVersionField As ProductVersion
        
        Private quantityField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' ReceiptDate is a Nullable Date and is serialized in XML dateTime form, so a time-zone
        ''' offset may appear depending on the value's Kind.
        ''' </summary>
        Private receiptDateField As System.Nullable(Of Date)
        
        Private receiptQuantityField As System.Nullable(Of Integer)
        
        Private isCompleteField As System.Nullable(Of Boolean)
        
        Private aSNHDRSeqIDField As System.Nullable(Of Integer)
        
        Private isCancelField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' SeqID and ASNHDRSeqID stay Nothing until a value is assigned or read from XML. Callers
        ''' must check HasValue before using .Value, or an InvalidOperationException follows.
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
        
        Public Property ExpectedArrival() As ExpectedArrival
            Get
                Return Me.expectedArrivalField
            End Get
            Set
                Me.expectedArrivalField = value
            End Set
        End Property
        
        Public Property ProductVersion() As ProductVersion
            Get
                Return Me.productVersionField
            End Get
            Set
                Me.productVersionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Quantity() As System.Nullable(Of Integer)
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReceiptDate() As System.Nullable(Of Date)
            Get
                Return Me.receiptDateField
            End Get
            Set
                Me.receiptDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReceiptQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.receiptQuantityField
            End Get
            Set
                Me.receiptQuantityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsComplete and IsCancel are three-state Booleans. Nothing is distinct from False and is
        ''' sent as nil rather than as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsComplete() As System.Nullable(Of Boolean)
            Get
                Return Me.isCompleteField
            End Get
            Set
                Me.isCompleteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ASNHDRSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.aSNHDRSeqIDField
            End Get
            Set
                Me.aSNHDRSeqIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsCancel() As System.Nullable(Of Boolean)
            Get
                Return Me.isCancelField
            End Get
            Set
                Me.isCancelField = value
            End Set
        End Property
    End Class
    
End Namespace
