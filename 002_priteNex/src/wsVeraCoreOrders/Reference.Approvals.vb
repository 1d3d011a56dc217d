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
    Public Class RestrictedOwner
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        Private ownerField As Owner
        
        Private accessField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' IsNullable makes XmlSerializer write a null SeqID as an element marked xsi:nil="true"
        ''' instead of dropping it, so the other side receives an explicit empty value.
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
        ''' Without IsNullable, a Nothing Owner produces no element at all in the serialized XML.
        ''' </summary>
        Public Property Owner() As Owner
            Get
                Return Me.ownerField
            End Get
            Set
                Me.ownerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A null Access is sent as a nil element and stays distinct from False, which is written
        ''' as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Access() As System.Nullable(Of Boolean)
            Get
                Return Me.accessField
            End Get
            Set
                Me.accessField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class ApprovalGroup
        Inherits PMObject
        
        Private seqIDField As System.Nullable(Of Integer)
        
        Private descriptionField As String
        
        Private isFinalApprovalField As System.Nullable(Of Boolean)
        
        Private sequenceField As System.Nullable(Of Integer)
        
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
        ''' A Nothing Description is left out of the XML, unlike the nil elements written for the
        ''' nullable properties.
        ''' </summary>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Null, True and False serialize three different ways: a nil element, true, or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IsFinalApproval() As System.Nullable(Of Boolean)
            Get
                Return Me.isFinalApprovalField
            End Get
            Set
                Me.isFinalApprovalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The code enforces no ordering or uniqueness of Sequence across groups; any integer or
        ''' null is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Sequence() As System.Nullable(Of Integer)
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property
    End Class
    
End Namespace
