Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class ProductGiftCertificate
        Inherits PMObject
        
        ''' <summary>
        ''' The three Nullable fields start as Nothing, so a new instance describes no
        ''' gift-certificate settings until a caller assigns them; Nothing and False are separate
        ''' states for this flag.
        ''' </summary>
        Private isGiftCertificateField As System.Nullable(Of Boolean)
        
        Private amountField As System.Nullable(Of Decimal)
        
        Private expirationDaysField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' With IsNullable set, XmlSerializer writes Nothing as an empty element carrying
        ''' xsi:nil="true" and reads such an element back as Nothing; an element missing from
        ''' incoming XML also leaves the property at Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsGiftCertificate() As System.Nullable(Of Boolean)
            Get
                Return Me.isGiftCertificateField
            End Get
            Set
                Me.isGiftCertificateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amount is a Decimal, so a fraction such as 0.1 stays exact through serialization, which
        ''' a Double would not guarantee.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Amount() As System.Nullable(Of Decimal)
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No range check is made here, so zero or negative day counts are stored and sent exactly
        ''' as given.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class ProductVersionTrack
        Inherits PMObject
        
        Private versionTrackField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Nullable(Of VersionSequence) requires VersionSequence to be a value type; when set, the
        ''' element carries that type's serialized value, and when Nothing it is sent as a nil
        ''' element like the other Nullable members.
        ''' </summary>
        Private versionSequenceField As System.Nullable(Of VersionSequence)
        
        Private inactiveVersionDaysField As System.Nullable(Of Integer)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VersionTrack() As System.Nullable(Of Boolean)
            Get
                Return Me.versionTrackField
            End Get
            Set
                Me.versionTrackField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VersionSequence() As System.Nullable(Of VersionSequence)
            Get
                Return Me.versionSequenceField
            End Get
            Set
                Me.versionSequenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property InactiveVersionDays() As System.Nullable(Of Integer)
            Get
                Return Me.inactiveVersionDaysField
            End Get
            Set
                Me.inactiveVersionDaysField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class ProductWMSSystem
        Inherits PMObject
        
        ''' <summary>
        ''' SeqID, like the other Nullable fields in this file, is Nothing until assigned or read
        ''' from XML, so reading code should test HasValue before using Value, which throws
        ''' InvalidOperationException when empty.
        ''' </summary>
        Private seqIDField As System.Nullable(Of Integer)
        
        Private systemField As PMSystem
        
        Private reorderPointField As System.Nullable(Of Integer)
        
        Private reorderAmountField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' ReorderComments is a String with no IsNullable marker, so when it is Nothing
        ''' XmlSerializer leaves the element out entirely instead of writing a nil element.
        ''' </summary>
        Private reorderCommentsField As String
        
        Private countFrequencyField As System.Nullable(Of CountFrequency)
        
        ''' <summary>
        ''' reservedField and isDefaultField are plain value types, so they always appear in the
        ''' XML; an instance that never sets them sends Reserved as 0 and IsDefault as False, and a
        ''' receiver cannot tell that from a deliberate 0 or False.
        ''' </summary>
        Private reservedField As Integer
        
        Private tieField As System.Nullable(Of Integer)
        
        Private highField As System.Nullable(Of Integer)
        
        Private activeField As System.Nullable(Of Boolean)
        
        Private deletedField As System.Nullable(Of Boolean)
        
        Private isDefaultField As Boolean
        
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
        ''' Serialized as an element named System that holds the members of the PMSystem value.
        ''' </summary>
        Public Property System() As PMSystem
            Get
                Return Me.systemField
            End Get
            Set
                Me.systemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReorderPoint() As System.Nullable(Of Integer)
            Get
                Return Me.reorderPointField
            End Get
            Set
                Me.reorderPointField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ReorderAmount() As System.Nullable(Of Integer)
            Get
                Return Me.reorderAmountField
            End Get
            Set
                Me.reorderAmountField = value
            End Set
        End Property
        
        Public Property ReorderComments() As String
            Get
                Return Me.reorderCommentsField
            End Get
            Set
                Me.reorderCommentsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CountFrequency() As System.Nullable(Of CountFrequency)
            Get
                Return Me.countFrequencyField
            End Get
            Set
                Me.countFrequencyField = value
            End Set
        End Property
        
        Public Property Reserved() As Integer
            Get
                Return Me.reservedField
            End Get
            Set
                Me.reservedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tie and High are stored independently; neither is derived from the other or from the
        ''' reorder values, so callers must keep any relation between them themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Tie() As System.Nullable(Of Integer)
            Get
                Return Me.tieField
            End Get
            Set
                Me.tieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property High() As System.Nullable(Of Integer)
            Get
                Return Me.highField
            End Get
            Set
                Me.highField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Active and Deleted are independent Nullable flags; nothing here stops both being True at
        ''' once, and each may also be Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Active() As System.Nullable(Of Boolean)
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Deleted() As System.Nullable(Of Boolean)
            Get
                Return Me.deletedField
            End Get
            Set
                Me.deletedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike Active and Deleted, which can be left unset as Nothing, IsDefault always carries
        ''' True or False.
        ''' </summary>
        Public Property IsDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class ProductSN
        Inherits PMObject
        
        Private serialNumbersField As SerialNumbers
        
        ''' <summary>
        ''' SNCasePacks and CasePackQuantity are set separately; assigning one does not set or clear
        ''' the other, so a quantity can be sent while SNCasePacks is Nothing or False.
        ''' </summary>
        Private sNCasePacksField As System.Nullable(Of Boolean)
        
        Private casePackQuantityField As System.Nullable(Of Integer)
        
        Public Property SerialNumbers() As SerialNumbers
            Get
                Return Me.serialNumbersField
            End Get
            Set
                Me.serialNumbersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SNCasePacks() As System.Nullable(Of Boolean)
            Get
                Return Me.sNCasePacksField
            End Get
            Set
                Me.sNCasePacksField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CasePackQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.casePackQuantityField
            End Get
            Set
                Me.casePackQuantityField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class ProductBillFactor
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' FromQuantity and ToQuantity describe a range only by convention; nothing here checks
        ''' that FromQuantity is at most ToQuantity or that ranges held by several instances do not
        ''' overlap.
        ''' </summary>
        Private fromQuantityField As System.Nullable(Of Integer)
        
        Private toQuantityField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' BillFactor is a Double, unlike Amount in ProductGiftCertificate, so a fraction such as
        ''' 0.1 is held approximately; XmlSerializer writes it in round-trip form, so it reads back
        ''' as the same Double.
        ''' </summary>
        Private billFactorField As System.Nullable(Of Double)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SeqID() As System.Nullable(Of Integer)
            Get
                Return Me.seqIDField
            End Get
            Set
                Me.seqIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FromQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.fromQuantityField
            End Get
            Set
                Me.fromQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ToQuantity() As System.Nullable(Of Integer)
            Get
                Return Me.toQuantityField
            End Get
            Set
                Me.toQuantityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property BillFactor() As System.Nullable(Of Double)
            Get
                Return Me.billFactorField
            End Get
            Set
                Me.billFactorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Partial Public Class SortGroupType
        Inherits PMObject
        
        ''' <summary>
        ''' SortGroupType adds only this description to what PMObject supplies; because the string
        ''' has no IsNullable marker, a Nothing description is omitted from the XML.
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
    Partial Public Class BillingCode
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        Private descriptionField As String
        
        ''' <summary>
        ''' When set, ClosingDate is written as an xs:dateTime whose offset follows the Date's Kind:
        ''' Utc gives a trailing Z, Local gives the machine's offset and Unspecified gives none;
        ''' when Nothing it becomes a nil element, so no placeholder date is needed to mean unset.
        ''' </summary>
        Private closingDateField As System.Nullable(Of Date)
        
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
        ''' Description here behaves like SortGroupType.Description: with no IsNullable marker,
        ''' Nothing is left out of the XML rather than sent as nil.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClosingDate() As System.Nullable(Of Date)
            Get
                Return Me.closingDateField
            End Get
            Set
                Me.closingDateField = value
            End Set
        End Property
    End Class
    
End Namespace
