' Carries one order status as an integer id and position plus a name; absent integer members
' deserialize as zero.
Imports System.Runtime.Serialization

Namespace BigCommerce.RestApi.Core
    <DataContract()>
    Public Class orderstatus
        <DataMember()>
        Public Property id As Integer
        <DataMember()>
        Public Property name As String
        <DataMember()>
        Public Property order As Integer
    End Class
End Namespace
