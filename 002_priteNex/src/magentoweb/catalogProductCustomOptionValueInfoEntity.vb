' Describes one value of a custom option as an XML-serializable record in urn:Magento, with
' thirteen string members. These cover ids, sku, sort order, and three sets of price, price type
' and title: default_, store_ and unprefixed. Each property only reads or writes its own field, so
' no member is derived from another. In particular, the unprefixed price and title are not
' computed from the default_ or store_ variants here. Any member absent from the XML stays
' Nothing, and Nothing members are not written.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionValueInfoEntity

    Private value_idField As String

    ''' <summary>
    ''' option_id is stored next to value_id with no check that the two agree.
    ''' </summary>
    Private option_idField As String

    Private skuField As String

    ''' <summary>
    ''' sort_order is text, so comparing two values as strings orders 10 before 9.
    ''' </summary>
    Private sort_orderField As String

    ''' <summary>
    ''' default_price and default_price_type are separate strings, and nothing here keeps a type set
    ''' only when its price is set.
    ''' </summary>
    Private default_priceField As String

    Private default_price_typeField As String

    ''' <summary>
    ''' store_price and store_price_type follow the same rule. Reading a document that sends only
    ''' one of them leaves the other Nothing.
    ''' </summary>
    Private store_priceField As String

    Private store_price_typeField As String

    ''' <summary>
    ''' price is its own field, not a fallback from store_price to default_price. A caller wanting
    ''' such a choice has to make it, e.g. using store_price if it is not Nothing, else
    ''' default_price.
    ''' </summary>
    Private priceField As String

    Private price_typeField As String

    ''' <summary>
    ''' Titles come in the same three variants as prices, each independent of the others.
    ''' </summary>
    Private default_titleField As String

    Private store_titleField As String

    Private titleField As String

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
    Public Property option_id() As String
        Get
            Return Me.option_idField
        End Get
        Set(ByVal value As String)
            Me.option_idField = value
        End Set
    End Property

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

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property default_price() As String
        Get
            Return Me.default_priceField
        End Get
        Set(ByVal value As String)
            Me.default_priceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property default_price_type() As String
        Get
            Return Me.default_price_typeField
        End Get
        Set(ByVal value As String)
            Me.default_price_typeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property store_price() As String
        Get
            Return Me.store_priceField
        End Get
        Set(ByVal value As String)
            Me.store_priceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property store_price_type() As String
        Get
            Return Me.store_price_typeField
        End Get
        Set(ByVal value As String)
            Me.store_price_typeField = value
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

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property default_title() As String
        Get
            Return Me.default_titleField
        End Get
        Set(ByVal value As String)
            Me.default_titleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property store_title() As String
        Get
            Return Me.store_titleField
        End Get
        Set(ByVal value As String)
            Me.store_titleField = value
        End Set
    End Property

    ''' <summary>
    ''' title is read back exactly as received. When the document has no title element it stays
    ''' Nothing, even if default_title is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            Me.titleField = value
        End Set
    End Property
End Class
End Namespace
