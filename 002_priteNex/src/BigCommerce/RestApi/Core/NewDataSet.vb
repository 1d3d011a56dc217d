' Wraps a mixed XML list in which XmlSerializer maps each link or order element to its class by
' name.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace BigCommerce.RestApi.Core
    <DataContract>
    Public Class NewDataSet
        <XmlElement("link", GetType(link), IsNullable:=True)> _
        <XmlElement("order", GetType(order))> _
        Public Property Items() As Object()
    End Class
End Namespace
