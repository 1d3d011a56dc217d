' Carries the fields of a custom option to change, as an XML-serializable record in urn:Magento.
' It has string members, an optional integer is_require, and additional_fields items of
' catalogProductCustomOptionAdditionalFieldsEntity. Unset strings and arrays stay Nothing and are
' left out of the XML, so only the members a caller assigns are sent.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionToUpdate

    Private titleField As String

    Private typeField As String

    Private sort_orderField As String

    ''' <summary>
    ''' is_require is paired with is_requireSpecified, and the value is written only when that flag
    ''' is True.
    ''' </summary>
    Private is_requireField As Integer

    Private is_requireFieldSpecified As Boolean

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
    ''' Worked case: is_require = 0 with is_requireSpecified = True writes
    ''' &lt;is_require&gt;0&lt;/is_require&gt;, while the same value with the flag False sends no
    ''' element. Sending 0 explicitly therefore needs the flag. XmlIgnore keeps the flag itself out
    ''' of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property is_requireSpecified() As Boolean
        Get
            Return Me.is_requireFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.is_requireFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same complexObjectArray item layout as
    ''' catalogProductCustomOptionInfoEntity.additional_fields, so the same item records fit both.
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
