' Holds one label and value string pair in urn:Magento. It has the same shape as
' catalogAttributeOptionEntity but is a distinct type, so the two are not interchangeable in typed
' arrays or in XmlSerializer type mapping. Each property reads and writes only its field, and a
' missing element leaves it Nothing.
Imports System.Xml.Serialization

Namespace magentoweb
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:Magento") _
 > _
Public Class catalogProductCustomOptionTypesEntity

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
