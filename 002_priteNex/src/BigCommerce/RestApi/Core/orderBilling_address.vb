' Holds the billing address nested in an order's billing_address member: the same postal and
' contact fields Address uses, as Strings. It has no id, order link, item counts or costs, so it
' identifies no record of its own.
Imports System.Runtime.Serialization

Namespace BigCommerce.RestApi.Core
    <DataContract()>
    Public Class orderBilling_address

        <DataMember()>
        Public Property first_name As String

        <DataMember()>
        Public Property last_name As String

        <DataMember()>
        Public Property company As String

        <DataMember()>
        Public Property street_1 As String

        <DataMember()>
        Public Property street_2 As String

        <DataMember()>
        Public Property city As String

        <DataMember()>
        Public Property state As String

        <DataMember()>
        Public Property zip As String

        <DataMember()>
        Public Property country As String

        <DataMember()>
        Public Property country_iso2 As String

        <DataMember()>
        Public Property phone As String

        <DataMember()>
        Public Property email As String

    End Class
End Namespace
