' Defines plain data classes that XmlSerializer maps to and from XML elements in one fixed XML
' namespace, for the XML messages exchanged through the System.Web.Services protocol classes
' imported here. Each property reads or writes one private backing field and does no checking, so
' whatever a caller assigns is serialized unchanged. Nullable value-type properties marked
' IsNullable are written as nil elements when empty. Reference-typed properties left as Nothing
' are dropped from the output. ExtensionUpload, ProductActivation and ProductBillingContainers
' inherit PMObject, whose serialized members are written before their own, while
' ProductDeactivation has no base class.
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
    Public Class ExtensionUpload
        Inherits PMObject
        
        ''' <summary>
        ''' Nothing means no identifier was given; because the property is marked IsNullable, the
        ''' serializer still writes the element and flags it as nil instead of leaving it out.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Integer or Nothing, with the same nil handling as SeqID.
        ''' </summary>
        Private variableFieldField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Plain string with no IsNullable attribute, so Nothing leaves the FileExtension element
        ''' out of the XML entirely.
        ''' </summary>
        Private fileExtensionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                ' Example: with no value set, the output holds a SeqID element flagged nil; after
                ' setting 5 it holds SeqID with text 5, and reading either back restores Nothing
                ' or 5.
                Return Me.seqIDField
            End Get
            Set
                ' No range check is made, so zero or negative identifiers are stored and sent as
                ' given.
                Me.seqIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VariableField() As System.Nullable(Of Integer)
            Get
                Return Me.variableFieldField
            End Get
            Set
                ' Assigning Nothing turns the next serialization of this element into a nil
                ' element.
                Me.variableFieldField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FileExtension() As String
            Get
                Return Me.fileExtensionField
            End Get
            Set
                ' Assigning Nothing drops the element on the next serialization instead of sending
                ' an empty value.
                Me.fileExtensionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductActivation
        Inherits PMObject
        
        ''' <summary>
        ''' Activation settings for a product; every value-type member is Nullable, so a message can
        ''' carry any subset of them.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Complex child object: when set, its public members are serialized nested inside an
        ''' OMSSystem element, and when Nothing the element is skipped.
        ''' </summary>
        Private oMSSystemField As OMSSystem
        
        ''' <summary>
        ''' Same rule as OMSSystem: the element is nested when set and omitted when Nothing.
        ''' </summary>
        Private clusterField As ProductCluster
        
        ''' <summary>
        ''' Three states, True, False or Nothing; Nothing goes out as nil, so a receiver can tell a
        ''' flag that was not given from one that is False.
        ''' </summary>
        Private activeField As System.Nullable(Of Boolean)
        
        Private discontinuedField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' The linked product's public data is serialized as a nested element, and the element is
        ''' omitted when this is Nothing.
        ''' </summary>
        Private replacementProductField As Product
        
        Private recallSOField As System.Nullable(Of Boolean)
        
        Private offerTreatField As System.Nullable(Of Boolean)
        
        Private kitTreatField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' No check keeps this positive; zero or negative counts pass straight through.
        ''' </summary>
        Private bundleQuantityField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Held as Decimal, so a value such as 2.5 is written exactly, without binary
        ''' floating-point rounding.
        ''' </summary>
        Private packChargeField As System.Nullable(Of Decimal)
        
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
        Public Property OMSSystem() As OMSSystem
            Get
                Return Me.oMSSystemField
            End Get
            Set
                ' The property has the same name as its type; inside this class, OMSSystem as a
                ' type still resolves because the declaration context expects a type there.
                Me.oMSSystemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Cluster() As ProductCluster
            Get
                Return Me.clusterField
            End Get
            Set
                Me.clusterField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Active() As System.Nullable(Of Boolean)
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Discontinued() As System.Nullable(Of Boolean)
            Get
                Return Me.discontinuedField
            End Get
            Set
                Me.discontinuedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReplacementProduct() As Product
            Get
                Return Me.replacementProductField
            End Get
            Set
                Me.replacementProductField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RecallSO() As System.Nullable(Of Boolean)
            Get
                Return Me.recallSOField
            End Get
            Set
                Me.recallSOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OfferTreat() As System.Nullable(Of Boolean)
            Get
                Return Me.offerTreatField
            End Get
            Set
                Me.offerTreatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property KitTreat() As System.Nullable(Of Boolean)
            Get
                Return Me.kitTreatField
            End Get
            Set
                Me.kitTreatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BundleQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.bundleQuantityField
            End Get
            Set
                Me.bundleQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PackCharge() As System.Nullable(Of Decimal)
            Get
                Return Me.packChargeField
            End Get
            Set
                ' As with the other setters, assigning a value replaces the field with no
                ' validation.
                Me.packChargeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductDeactivation
        
        ''' <summary>
        ''' Because this class has no base type, its XML holds only these four members.
        ''' </summary>
        Private deactivatedAtField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' String with no IsNullable attribute, so Nothing omits the element.
        ''' </summary>
        Private deactivatedByField As String
        
        ''' <summary>
        ''' Plain Boolean with no Nullable wrapper, so it is always written, and an incoming message
        ''' without the element leaves it False.
        ''' </summary>
        Private isDiscontinuedField As Boolean
        
        Private replacementProductField As Product
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DeactivatedAt() As System.Nullable(Of Date)
            Get
                ' A set value is written as an xs:dateTime; Kind decides the zone part, giving Z
                ' for Utc, an offset for Local and none for Unspecified.
                Return Me.deactivatedAtField
            End Get
            Set
                Me.deactivatedAtField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeactivatedBy() As String
            Get
                Return Me.deactivatedByField
            End Get
            Set
                Me.deactivatedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsDiscontinued() As Boolean
            Get
                Return Me.isDiscontinuedField
            End Get
            Set
                Me.isDiscontinuedField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReplacementProduct() As Product
            Get
                Return Me.replacementProductField
            End Get
            Set
                ' Shares the Product type with ProductActivation.ReplacementProduct, so both
                ' serialize the linked product the same way.
                Me.replacementProductField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ProductBillingContainers
        Inherits PMObject
        
        ''' <summary>
        ''' Per-container counts for a product; each is independently optional and sent as nil when
        ''' Nothing.
        ''' </summary>
        Private skidQuantityField As System.Nullable(Of Integer)
        
        Private masterCartonQuantityField As System.Nullable(Of Integer)
        
        Private innerCartonQuantityField As System.Nullable(Of Integer)
        
        Private outerSleeveQuantityField As System.Nullable(Of Integer)
        
        Private innerSleeveQuantityField As System.Nullable(Of Integer)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SkidQuantity() As System.Nullable(Of Integer)
            Get
                ' Example: SkidQuantity 40 with MasterCartonQuantity left as Nothing serializes as
                ' SkidQuantity 40 next to a nil MasterCartonQuantity element.
                Return Me.skidQuantityField
            End Get
            Set
                Me.skidQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MasterCartonQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.masterCartonQuantityField
            End Get
            Set
                Me.masterCartonQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InnerCartonQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.innerCartonQuantityField
            End Get
            Set
                ' No relationship between the container counts is enforced; an inner count larger
                ' than an outer one is accepted.
                Me.innerCartonQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property OuterSleeveQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.outerSleeveQuantityField
            End Get
            Set
                Me.outerSleeveQuantityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InnerSleeveQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.innerSleeveQuantityField
            End Get
            Set
                ' The stored value is written back verbatim, and the next serialization emits it
                ' or a nil element.
                Me.innerSleeveQuantityField = value
            End Set
        End Property
    End Class
    
End Namespace
