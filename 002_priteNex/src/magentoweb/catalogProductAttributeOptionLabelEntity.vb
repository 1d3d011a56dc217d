' Pairs one label value with the store_id strings it applies to, as an XML-serializable record in
' urn:Magento. It is the item type of catalogProductAttributeOptionEntityToAdd.label.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductAttributeOptionLabelEntity

    Private store_idField() As String

    Private valueField As String

    ''' <summary>
    ''' Worked case: store_id = {"0", "1"} is written as a store_id wrapper with two
    ''' complexObjectArray elements. The ids stay strings, so no numeric check happens.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlArrayItemAttribute("complexObjectArray", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property store_id() As String()
        Get
            Return Me.store_idField
        End Get
        Set(ByVal value As String())
            Me.store_idField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class
End Namespace
