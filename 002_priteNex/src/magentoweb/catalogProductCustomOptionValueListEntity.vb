' Gives a short view of one custom option value (id, title, price, price type, sku and sort order)
' as an XML-serializable record in urn:Magento. Its members are a subset of those of
' catalogProductCustomOptionValueInfoEntity, and all are strings stored exactly as read or
' assigned.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionValueListEntity

    ''' <summary>
    ''' value_id arrives as text. A document that omits it leaves Nothing, which is then dropped
    ''' when serializing back.
    ''' </summary>
    Private value_idField As String

    Private titleField As String

    ''' <summary>
    ''' price and price_type travel as separate strings, and no pairing rule ties them together
    ''' here.
    ''' </summary>
    Private priceField As String

    Private price_typeField As String

    Private skuField As String

    ''' <summary>
    ''' sort_order is text too, so sorting a list of these by it needs a numeric conversion first to
    ''' put 2 before 10.
    ''' </summary>
    Private sort_orderField As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property value_id() As String
        Get
            Return Me.value_idField
        End Get
        Set(ByVal value As String)
            Me.value_idField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            Me.titleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property price() As String
        Get
            Return Me.priceField
        End Get
        Set(ByVal value As String)
            Me.priceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property price_type() As String
        Get
            Return Me.price_typeField
        End Get
        Set(ByVal value As String)
            Me.price_typeField = value
        End Set
    End Property

    ''' <summary>
    ''' sku is copied as text with no format check.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property sku() As String
        Get
            Return Me.skuField
        End Get
        Set(ByVal value As String)
            Me.skuField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property sort_order() As String
        Get
            Return Me.sort_orderField
        End Get
        Set(ByVal value As String)
            Me.sort_orderField = value
        End Set
    End Property
End Class
End Namespace
