' Holds one address record from the REST API as a flat data contract: a postal and contact block,
' tied to an order through order_id, followed by item counts and the shipping and handling costs
' of that address. Every member is a String, so ids, counts and amounts arrive as the text the
' service sent, and callers must parse them themselves.
Imports System.Runtime.Serialization

Namespace BigCommerce.RestApi.Core
    ''' <summary>
    ''' No DataMember sets a Name or an Order, so serialized names match the property names exactly,
    ''' case included, and DataContractSerializer writes the members in alphabetical order.
    ''' </summary>
    <DataContract>
    Public Class Address

        <DataMember>
        Public Property id As String

        <DataMember>
        Public Property order_id As String

        <DataMember>
        Public Property first_name As String

        <DataMember>
        Public Property last_name As String

        <DataMember>
        Public Property company As String

        <DataMember>
        Public Property street_1 As String

        <DataMember>
        Public Property street_2 As String

        <DataMember>
        Public Property city As String

        <DataMember>
        Public Property zip As String

        <DataMember>
        Public Property country As String

        <DataMember>
        Public Property country_iso2 As String

        <DataMember>
        Public Property state As String

        <DataMember>
        Public Property email As String

        <DataMember>
        Public Property phone As String

        ''' <summary>
        ''' Counts and costs are kept as text, so a missing value stays Nothing instead of becoming
        ''' zero.
        ''' </summary>
        <DataMember>
        Public Property items_total As String

        <DataMember>
        Public Property items_shipped As String

        <DataMember>
        Public Property shipping_method As String

        <DataMember>
        Public Property base_cost As String

        <DataMember>
        Public Property cost_ex_tax As String

        <DataMember>
        Public Property cost_inc_tax As String

        <DataMember>
        Public Property cost_tax As String

        <DataMember>
        Public Property cost_tax_class_id As String

        <DataMember>
        Public Property base_handling_cost As String

        <DataMember>
        Public Property handling_cost_ex_tax As String

        <DataMember>
        Public Property handling_cost_inc_tax As String

        <DataMember>
        Public Property handling_cost_tax As String

        <DataMember>
        Public Property handling_cost_tax_class_id As String

        <DataMember>
        Public Property shipping_zone_id As String

        <DataMember>
        Public Property shipping_zone_name As String

    End Class
End Namespace
