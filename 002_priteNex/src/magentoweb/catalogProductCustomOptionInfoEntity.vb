' Describes one custom option as an XML-serializable record in urn:Magento: its title, type, sort
' order, required flag and a list of catalogProductCustomOptionAdditionalFieldsEntity items. The
' properties only forward to their fields, so the XmlSerializer output depends entirely on the
' attributes.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionInfoEntity

    Private titleField As String

    Private typeField As String

    ''' <summary>
    ''' sort_order is kept as text, so ordering by it as a string puts 10 before 2.
    ''' </summary>
    Private sort_orderField As String

    ''' <summary>
    ''' Unlike catalogProductCustomOptionToUpdate, is_require has no Specified partner here. It is
    ''' always written, and an unset value goes out as 0.
    ''' </summary>
    Private is_requireField As Integer

    Private additional_fieldsField() As catalogProductCustomOptionAdditionalFieldsEntity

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
    Public Property type() As String
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As String)
            Me.typeField = value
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
    Public Property is_require() As Integer
        Get
            Return Me.is_requireField
        End Get
        Set(ByVal value As Integer)
            Me.is_requireField = value
        End Set
    End Property

    ''' <summary>
    ''' Each item becomes a complexObjectArray element inside an additional_fields wrapper. Nothing
    ''' items are skipped, and a Nothing array writes no wrapper at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property additional_fields() As catalogProductCustomOptionAdditionalFieldsEntity()
        Get
            Return Me.additional_fieldsField
        End Get
        Set(ByVal value As catalogProductCustomOptionAdditionalFieldsEntity())
            Me.additional_fieldsField = value
        End Set
    End Property
End Class
End Namespace
