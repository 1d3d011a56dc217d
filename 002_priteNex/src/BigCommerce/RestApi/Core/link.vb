' Maps an XML link element for XmlSerializer: rel and href come from its attributes, and Value
' comes from its inner text.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace BigCommerce.RestApi.Core
    <DataContract()>
    Public Class link
        <XmlAttribute()> _
        Public Property rel As String

        <XmlAttribute()> _
        Public Property href As String

        <XmlText()> _
        Public Property Value As String
    End Class
End Namespace
