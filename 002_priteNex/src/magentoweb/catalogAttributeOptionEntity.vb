' Holds one label and value pair as an XML-serializable record in the urn:Magento namespace, and
' serves as the item type of catalogProductAttributeEntity.options. Each property only reads or
' writes its own string field. XmlSerializer fills the fields from child elements named label and
' value, and a missing element leaves its field Nothing.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogAttributeOptionEntity

    Private labelField As String

    Private valueField As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property label() As String
        Get
            Return Me.labelField
        End Get
        Set(ByVal value As String)
            Me.labelField = value
        End Set
    End Property

    ''' <summary>
    ''' Both members are plain strings, so value is passed on exactly as received, with no parsing.
    ''' </summary>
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
