' Defines the data classes that carry offer sorting, drop-ship, electronic delivery, restriction
' and offer component details as XML for the order web service, each tied to the service's XML
' namespace and derived from PMObject. Every class is a flat bag of private fields behind public
' get/set properties with no logic, so objects are filled by callers or by XmlSerializer and read
' back without checks. Value-type properties are Nullable and marked IsNullable, so "no value"
' travels as an explicit nil element, while string and object properties without that mark are
' left out of the XML when Nothing. OfferComponent links to CustomAssemblyGroup, which is defined
' at the end of the file; the other referenced types live elsewhere in the namespace. Option
' Strict Off permits implicit narrowing conversions and late binding anywhere in this file, so
' type mismatches here may surface only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    ''' <summary>
    ''' Sort settings for an offer; the debugger steps over its accessors because of
    ''' DebuggerStepThrough, and any public members inherited from PMObject are serialized ahead of
    ''' the ones declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferSort
        Inherits PMObject
        
        ''' <summary>
        ''' Nullable backing fields let a missing value stay distinct from 0 or False; a new
        ''' instance starts with every field as Nothing.
        ''' </summary>
        Private branchCountField As System.Nullable(Of Integer)
        
        Private sortGroupField As OfferSortGroup
        
        Private sortGroupXRefField As OfferSortGroupXRef
        
        Private featureField As System.Nullable(Of Boolean)
        
        Private featureEndDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' With IsNullable set, a BranchCount of Nothing is written as an empty element carrying
        ''' xsi:nil="true" instead of being dropped, and 3 is written as
        ''' &lt;BranchCount&gt;3&lt;/BranchCount&gt;; reading a nil element gives back Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BranchCount() As System.Nullable(Of Integer)
            Get
                Return Me.branchCountField
            End Get
            Set
                Me.branchCountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No IsNullable on a reference-typed property, so when SortGroup is Nothing XmlSerializer
        ''' leaves the element out entirely.
        ''' </summary>
        Public Property SortGroup() As OfferSortGroup
            Get
                Return Me.sortGroupField
            End Get
            Set
                ' The setter stores the caller's object reference, so later changes to that
                ' OfferSortGroup object show up when this OfferSort is serialized.
                Me.sortGroupField = value
            End Set
        End Property
        
        Public Property SortGroupXRef() As OfferSortGroupXRef
            Get
                Return Me.sortGroupXRefField
            End Get
            Set
                Me.sortGroupXRefField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Feature() As System.Nullable(Of Boolean)
            Get
                Return Me.featureField
            End Get
            Set
                Me.featureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an xsd:dateTime value; Nothing becomes a nil element, so clearing the date is
        ''' sent explicitly rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FeatureEndDate() As System.Nullable(Of Date)
            Get
                Return Me.featureEndDateField
            End Get
            Set
                Me.featureEndDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single Description on top of whatever PMObject supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferSortLevel
        Inherits PMObject
        
        ''' <summary>
        ''' A Nothing description is omitted from the XML, while an empty string is written as an
        ''' empty element, so the two reach the service differently.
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
    ''' Drop-ship details for an offer: checkout text plus a weight and its unit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferDropShip
        Inherits PMObject
        
        Private checkOutTextField As String
        
        ''' <summary>
        ''' Weight and WeightType are stored independently; nothing here requires the unit when a
        ''' weight is set, so a weight of 2.5 with no unit goes out as a value next to a nil
        ''' WeightType element.
        ''' </summary>
        Private weightField As System.Nullable(Of Double)
        
        Private weightTypeField As System.Nullable(Of WeightType)
        
        Public Property CheckOutText() As String
            Get
                Return Me.checkOutTextField
            End Get
            Set
                Me.checkOutTextField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Weight() As System.Nullable(Of Double)
            Get
                Return Me.weightField
            End Get
            Set
                Me.weightField = value
            End Set
        End Property
        
        ''' <summary>
        ''' WeightType is a nullable enum; serializing a value that is not one of the enum's defined
        ''' members makes XmlSerializer throw instead of writing the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property WeightType() As System.Nullable(Of WeightType)
            Get
                Return Me.weightTypeField
            End Get
            Set
                Me.weightTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Electronic delivery state for an order item: upload flags, a directory and file name, and an
    ''' expiry in days.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class EDelivery
        Inherits PMObject
        
        ''' <summary>
        ''' Attempted and success are separate tri-state flags; the class does not keep them
        ''' consistent, so UploadSuccess may be True while UploadAttempted is False or Nothing.
        ''' </summary>
        Private uploadAttemptedField As System.Nullable(Of Boolean)
        
        Private uploadSuccessField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Directory and Filename are held as given and never combined or checked here; either one
        ''' may be Nothing and is then left out of the XML.
        ''' </summary>
        Private directoryField As String
        
        Private filenameField As String
        
        ''' <summary>
        ''' No range check is applied, so 0 or a negative count is stored and sent unchanged.
        ''' </summary>
        Private expirationDaysField As System.Nullable(Of Integer)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UploadAttempted() As System.Nullable(Of Boolean)
            Get
                Return Me.uploadAttemptedField
            End Get
            Set
                Me.uploadAttemptedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UploadSuccess() As System.Nullable(Of Boolean)
            Get
                Return Me.uploadSuccessField
            End Get
            Set
                Me.uploadSuccessField = value
            End Set
        End Property
        
        Public Property Directory() As String
            Get
                Return Me.directoryField
            End Get
            Set
                Me.directoryField = value
            End Set
        End Property
        
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExpirationDays() As System.Nullable(Of Integer)
            Get
                Return Me.expirationDaysField
            End Get
            Set
                Me.expirationDaysField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a restriction type with its own sequence id, text and two budget flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class RestrictionType
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Each budget flag is nullable, so a restriction can leave either flag unset (nil) rather
        ''' than forcing False.
        ''' </summary>
        Private budgetTaxField As System.Nullable(Of Boolean)
        
        Private budgetSHField As System.Nullable(Of Boolean)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BudgetTax() As System.Nullable(Of Boolean)
            Get
                Return Me.budgetTaxField
            End Get
            Set
                Me.budgetTaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BudgetSH() As System.Nullable(Of Boolean)
            Get
                Return Me.budgetSHField
            End Get
            Set
                Me.budgetSHField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One component of an offer, pulling together product or cluster references, quantities,
    ''' revenue settings, assembly grouping, customization and surcharge data; CustomAssemblyGroup
    ''' is the only one of these types defined in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class OfferComponent
        Inherits PMObject
        
        ''' <summary>
        ''' SeqID and Sequence are separate integers; setting one never updates the other.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Product and Cluster are independent references; this class does not stop both, or
        ''' neither, from being set.
        ''' </summary>
        Private productField As ProductID
        
        Private clusterField As ProductCluster
        
        Private pTASKSField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Quantity accepts any integer, including 0 and negative values; no bounds are enforced
        ''' before serialization.
        ''' </summary>
        Private quantityField As System.Nullable(Of Integer)
        
        Private instructionsField As String
        
        ''' <summary>
        ''' Nothing is sent as a nil element; an integer cast to BackorderTreatment that is not a
        ''' defined member makes serialization fail with an exception.
        ''' </summary>
        Private backorderTreatmentField As System.Nullable(Of BackorderTreatment)
        
        ''' <summary>
        ''' Points at a CustomAssemblyGroup object; when set, that group's fields are written as a
        ''' nested element inside this component.
        ''' </summary>
        Private customAssemblyGroupField As CustomAssemblyGroup
        
        Private requiredField As System.Nullable(Of Boolean)
        
        Private isPrimaryRevenueField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Decimal keeps the exact digits given, so money amounts avoid binary rounding when
        ''' written as xsd:decimal text.
        ''' </summary>
        Private revenueAmountField As System.Nullable(Of Decimal)
        
        Private revenueCenterField As RevenueCenter
        
        ''' <summary>
        ''' These boolean switches are all nullable and independent; no combination is rejected
        ''' here.
        ''' </summary>
        Private userSpecifiedQuantitiesField As System.Nullable(Of Boolean)
        
        Private excludeFromAvailabilityField As System.Nullable(Of Boolean)
        
        Private doNotShipAloneField As System.Nullable(Of Boolean)
        
        Private cADefaultField As System.Nullable(Of Boolean)
        
        Private sequenceField As System.Nullable(Of Integer)
        
        Private customizationProfileField As CustomizationProfile
        
        Private surchargeField As ClusterSurcharge
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        Public Property Product() As ProductID
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        Public Property Cluster() As ProductCluster
            Get
                Return Me.clusterField
            End Get
            Set
                Me.clusterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PTASKS() As System.Nullable(Of Integer)
            Get
                Return Me.pTASKSField
            End Get
            Set
                Me.pTASKSField = value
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
        
        Public Property Instructions() As String
            Get
                Return Me.instructionsField
            End Get
            Set
                Me.instructionsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BackorderTreatment() As System.Nullable(Of BackorderTreatment)
            Get
                Return Me.backorderTreatmentField
            End Get
            Set
                Me.backorderTreatmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its type's name; VB still resolves the As clause to the
        ''' CustomAssemblyGroup class declared below.
        ''' </summary>
        Public Property CustomAssemblyGroup() As CustomAssemblyGroup
            Get
                Return Me.customAssemblyGroupField
            End Get
            Set
                Me.customAssemblyGroupField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Required() As System.Nullable(Of Boolean)
            Get
                Return Me.requiredField
            End Get
            Set
                Me.requiredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsPrimaryRevenue() As System.Nullable(Of Boolean)
            Get
                Return Me.isPrimaryRevenueField
            End Get
            Set
                Me.isPrimaryRevenueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property RevenueAmount() As System.Nullable(Of Decimal)
            Get
                Return Me.revenueAmountField
            End Get
            Set
                Me.revenueAmountField = value
            End Set
        End Property
        
        Public Property RevenueCenter() As RevenueCenter
            Get
                Return Me.revenueCenterField
            End Get
            Set
                Me.revenueCenterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UserSpecifiedQuantities() As System.Nullable(Of Boolean)
            Get
                Return Me.userSpecifiedQuantitiesField
            End Get
            Set
                Me.userSpecifiedQuantitiesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ExcludeFromAvailability() As System.Nullable(Of Boolean)
            Get
                Return Me.excludeFromAvailabilityField
            End Get
            Set
                Me.excludeFromAvailabilityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DoNotShipAlone() As System.Nullable(Of Boolean)
            Get
                Return Me.doNotShipAloneField
            End Get
            Set
                Me.doNotShipAloneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CADefault() As System.Nullable(Of Boolean)
            Get
                Return Me.cADefaultField
            End Get
            Set
                Me.cADefaultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Sequence() As System.Nullable(Of Integer)
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property
        
        Public Property CustomizationProfile() As CustomizationProfile
            Get
                Return Me.customizationProfileField
            End Get
            Set
                Me.customizationProfileField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surcharge is a reference-type property with no IsNullable mark, so it is omitted when
        ''' Nothing.
        ''' </summary>
        Public Property Surcharge() As ClusterSurcharge
            Get
                Return Me.surchargeField
            End Get
            Set
                Me.surchargeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A named assembly group with its own sequence id, heading, quantity limits, display order and
    ''' a numeric group type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class CustomAssemblyGroup
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        Private headingField As String
        
        ''' <summary>
        ''' Minimum and maximum are not compared to each other, so a minimum of 5 with a maximum of
        ''' 2 is stored and sent as given.
        ''' </summary>
        Private minimumQuantityField As System.Nullable(Of Integer)
        
        Private maximumQuantityField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Order is a plain nullable integer; ties or gaps between groups are not detected here.
        ''' </summary>
        Private orderField As System.Nullable(Of Integer)
        
        Private groupTypeField As System.Nullable(Of Integer)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        Public Property Heading() As String
            Get
                Return Me.headingField
            End Get
            Set
                Me.headingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MinimumQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.minimumQuantityField
            End Get
            Set
                Me.minimumQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MaximumQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.maximumQuantityField
            End Get
            Set
                Me.maximumQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Order() As System.Nullable(Of Integer)
            Get
                Return Me.orderField
            End Get
            Set
                Me.orderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' GroupType is an untyped integer rather than an enum, so any integer value passes through
        ''' serialization without validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property GroupType() As System.Nullable(Of Integer)
            Get
                Return Me.groupTypeField
            End Get
            Set
                Me.groupTypeField = value
            End Set
        End Property
    End Class
    
End Namespace
