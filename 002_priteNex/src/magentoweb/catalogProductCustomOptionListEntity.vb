' Summarises one custom option (id, title, type, sort order and required flag) as an
' XML-serializable record in urn:Magento. It lacks the additional fields carried by
' catalogProductCustomOptionInfoEntity. Each property reads or writes only its own field.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionListEntity

    ''' <summary>
    ''' option_id is text. When a document omits it, the property stays Nothing after
    ''' deserialization, so code that uses it as a key must handle that case.
    ''' </summary>
    Private option_idField As String

    Private titleField As String

    Private typeField As String

    Private sort_orderField As String

    ''' <summary>
    ''' is_require has no Specified partner, so it is always serialized. A missing element on
    ''' reading leaves 0, which cannot be told apart from a received 0.
    ''' </summary>
    Private is_requireField As Integer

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
End Class
End Namespace
