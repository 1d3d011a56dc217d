' Holds the extra settings of one custom option as an XML-serializable record in urn:Magento. It
' is the item type of the additional_fields arrays in catalogProductCustomOptionInfoEntity and
' catalogProductCustomOptionToUpdate. Every member, including price, image sizes and sort order,
' is a string. Each property only reads or writes its field, so values pass through with no
' parsing or range checks. Unset members stay Nothing and are then left out of the XML.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionAdditionalFieldsEntity

    Private titleField As String

    ''' <summary>
    ''' price is text, so the caller must format numbers itself. For instance, 9.5 formatted under a
    ''' culture that uses a decimal comma reaches the XML as 9,5.
    ''' </summary>
    Private priceField As String

    Private price_typeField As String

    Private skuField As String

    ''' <summary>
    ''' Numeric-looking fields such as max_characters and sort_order are strings too, so an empty
    ''' string and Nothing differ. An empty string is written as an empty element, while Nothing is
    ''' omitted.
    ''' </summary>
    Private max_charactersField As String

    Private sort_orderField As String

    Private file_extensionField As String

    ''' <summary>
    ''' image_size_x and image_size_y are independent strings, and nothing here keeps them both set
    ''' or both unset.
    ''' </summary>
    Private image_size_xField As String

    Private image_size_yField As String

    ''' <summary>
    ''' value_id is a plain text field like the rest, and no link to any other record is checked
    ''' here.
    ''' </summary>
    Private value_idField As String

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
    Public Property max_characters() As String
        Get
            Return Me.max_charactersField
        End Get
        Set(ByVal value As String)
            Me.max_charactersField = value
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
    Public Property file_extension() As String
        Get
            Return Me.file_extensionField
        End Get
        Set(ByVal value As String)
            Me.file_extensionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property image_size_x() As String
        Get
            Return Me.image_size_xField
        End Get
        Set(ByVal value As String)
            Me.image_size_xField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property image_size_y() As String
        Get
            Return Me.image_size_yField
        End Get
        Set(ByVal value As String)
            Me.image_size_yField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property value_id() As String
        Get
            Return Me.value_idField
        End Get
        Set(ByVal value As String)
            Me.value_idField = value
        End Set
    End Property
End Class
End Namespace
