Imports System.Xml.Serialization

Namespace magentoweb
''' <summary>
''' A new value for a custom option. It has no value_id, unlike
''' catalogProductCustomOptionValueListEntity.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionValueAddEntity

    ''' <summary>
    ''' Each field holds only what its property sets; nothing in this class validates, trims or
    ''' converts it, so an empty string is kept and sent as is.
    ''' </summary>
    Private titleField As String

    Private priceField As String

    ''' <summary>
    ''' price_type is free text, and its allowed values are not checked in this class.
    ''' </summary>
    Private price_typeField As String

    ''' <summary>
    ''' No uniqueness check is made on sku here, so two values may carry the same one.
    ''' </summary>
    Private skuField As String

    ''' <summary>
    ''' sort_order and price are text. Compared as strings, "10" sorts before "9", and no numeric
    ''' check is made here.
    ''' </summary>
    Private sort_orderField As String

    ''' <summary>
    ''' Unqualified form writes the element name without the urn:Magento namespace, though the type
    ''' itself sits in that namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property title() As String
        Get
            Return Me.titleField
        End Get
        Set(ByVal value As String)
            ' A null title leaves the field null, and XmlSerializer then omits the element instead
            ' of writing an empty one.
            Me.titleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property price() As String
        Get
            Return Me.priceField
        End Get
        Set(ByVal value As String)
            ' price keeps whatever text it is given, so "9.50" and "abc" are stored alike.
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
    Public Property sort_order() As String
        Get
            Return Me.sort_orderField
        End Get
        Set(ByVal value As String)
            ' The setter overwrites the field, so the last value assigned before serialization is
            ' the one written.
            Me.sort_orderField = value
        End Set
    End Property
End Class
End Namespace
