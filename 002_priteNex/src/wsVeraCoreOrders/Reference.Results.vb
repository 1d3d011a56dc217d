Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsVeraCoreOrders

    ''' <summary>
    ''' Result of adding a pre-registered user: whether a new record was created, plus its sequence
    ''' ID when one is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddPreRegUserResult
        Inherits Object

        Private newUserField As Boolean

        ''' <summary>
        ''' Nullable, so a response without an ID can deserialize to Nothing rather than zero.
        ''' </summary>
        Private preRegUserSeqIDField As System.Nullable(Of Integer)

        Public Property NewUser() As Boolean
            Get
                Return Me.newUserField
            End Get
            Set
                Me.newUserField = value
            End Set
        End Property

        ''' <summary>
        ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil="true"
        ''' instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PreRegUserSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.preRegUserSeqIDField
            End Get
            Set
                Me.preRegUserSeqIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result of adding a mailer, with the same flag-plus-optional-ID layout as the pre-registered
    ''' user result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/")>  _
    Public Class AddMailerResult
        Inherits Object

        Private newMailerField As Boolean

        Private mailerSeqIDField As System.Nullable(Of Integer)

        Public Property NewMailer() As Boolean
            Get
                Return Me.newMailerField
            End Get
            Set
                Me.newMailerField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing is written as an xsi:nil element, in the same way as the pre-registered user ID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MailerSeqID() As System.Nullable(Of Integer)
            Get
                Return Me.mailerSeqIDField
            End Get
            Set
                Me.mailerSeqIDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The XmlInclude list registers each named type with the serializer, so elements declared as
    ''' this base type can be read and written as those types through xsi:type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://omscom/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PackagesType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PickPackProductType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PickPackType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(BOMProductType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OfferType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddressType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OrderStatusType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OrderHeadType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(OrderInqRecord))>  _
    Public MustInherit Class MarshalByRefObject
        Inherits Object
    End Class
End Namespace
