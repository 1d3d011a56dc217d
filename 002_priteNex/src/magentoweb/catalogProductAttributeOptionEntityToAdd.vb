' Carries one option to add to an attribute as an XML-serializable record in urn:Magento: a
' per-store label array plus the integers order and is_default. The label items are
' catalogProductAttributeOptionLabelEntity records, written as complexObjectArray elements inside
' a label wrapper.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductAttributeOptionEntityToAdd

    Private labelField() As catalogProductAttributeOptionLabelEntity

    ''' <summary>
    ''' order and is_default have no Specified partner, so both are always written, and leaving them
    ''' unset sends 0.
    ''' </summary>
    Private orderField As Integer

    Private is_defaultField As Integer

    ''' <summary>
    ''' A Nothing label array is left out of the XML entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property label() As catalogProductAttributeOptionLabelEntity()
        Get
            Return Me.labelField
        End Get
        Set(ByVal value As catalogProductAttributeOptionLabelEntity())
            Me.labelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property order() As Integer
        Get
            Return Me.orderField
        End Get
        Set(ByVal value As Integer)
            Me.orderField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property is_default() As Integer
        Get
            Return Me.is_defaultField
        End Get
        Set(ByVal value As Integer)
            Me.is_defaultField = value
        End Set
    End Property
End Class
End Namespace
