' Describes one order as returned by the REST API, shaped for both DataContractSerializer and
' XmlSerializer. Every scalar field, including dates, statuses, amounts and flags, is a String
' holding the service's text unparsed, so comparisons and arithmetic need explicit conversion by
' callers. The billing address is nested as an orderBilling_address object. Products, shipping
' addresses and coupons are not embedded; each is a group of link objects that carries only XML
' attributes.
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace BigCommerce.RestApi.Core
    ''' <summary>
    ''' DataContractSerializer includes only members marked DataMember, so it skips products,
    ''' shipping_addresses and coupons, while XmlSerializer writes every public property.
    ''' </summary>
    <DataContract()> _
    Public Class order

        <DataMember()> _
        Public Property id As String

        <DataMember()> _
        Public Property customer_id As String

        ''' <summary>
        ''' Dates stay as raw text with no format assumed or checked, so sorting them as strings
        ''' need not give chronological order.
        ''' </summary>
        <DataMember()> _
        Public Property date_created As String

        <DataMember()> _
        Public Property date_modified As String

        <DataMember()> _
        Public Property date_shipped As String

        ''' <summary>
        ''' status_id and status are separate strings, and nothing here keeps them consistent with
        ''' each other or with an orderstatus entry.
        ''' </summary>
        <DataMember()> _
        Public Property status_id As String

        <DataMember()> _
        Public Property status As String

        ''' <summary>
        ''' Each cost group repeats base, ex_tax, inc_tax, tax and tax_class_id, and no member here
        ''' relates inc_tax to ex_tax plus tax.
        ''' </summary>
        <DataMember()> _
        Public Property subtotal_ex_tax As String

        <DataMember()> _
        Public Property subtotal_inc_tax As String

        <DataMember()> _
        Public Property subtotal_tax As String

        <DataMember()> _
        Public Property base_shipping_cost As String

        <DataMember()> _
        Public Property shipping_cost_ex_tax As String

        <DataMember()> _
        Public Property shipping_cost_inc_tax As String

        <DataMember()> _
        Public Property shipping_cost_tax As String

        <DataMember()> _
        Public Property shipping_cost_tax_class_id As String

        <DataMember()> _
        Public Property base_handling_cost As String

        <DataMember()> _
        Public Property handling_cost_ex_tax As String

        <DataMember()> _
        Public Property handling_cost_inc_tax As String

        <DataMember()> _
        Public Property handling_cost_tax As String

        <DataMember()> _
        Public Property handling_cost_tax_class_id As String

        <DataMember()> _
        Public Property base_wrapping_cost As String

        <DataMember()> _
        Public Property wrapping_cost_ex_tax As String

        <DataMember()> _
        Public Property wrapping_cost_inc_tax As String

        <DataMember()> _
        Public Property wrapping_cost_tax As String

        <DataMember()> _
        Public Property wrapping_cost_tax_class_id As String

        <DataMember()> _
        Public Property total_ex_tax As String

        <DataMember()> _
        Public Property total_inc_tax As String

        <DataMember()> _
        Public Property total_tax As String

        <DataMember()> _
        Public Property items_total As String

        <DataMember()> _
        Public Property items_shipped As String

        <DataMember()> _
        Public Property payment_method As String

        <DataMember()> _
        Public Property payment_provider_id As String

        <DataMember()> _
        Public Property payment_status As String

        <DataMember()> _
        Public Property refunded_amount As String

        ''' <summary>
        ''' order_is_digital and is_deleted are flags stored as text, so a test must compare the
        ''' string rather than read a Boolean.
        ''' </summary>
        <DataMember()> _
        Public Property order_is_digital As String

        <DataMember()> _
        Public Property store_credit_amount As String

        <DataMember()> _
        Public Property gift_certificate_amount As String

        <DataMember()> _
        Public Property ip_address As String

        <DataMember()> _
        Public Property geoip_country As String

        <DataMember()> _
        Public Property geoip_country_iso2 As String

        <DataMember()> _
        Public Property currency_id As String

        <DataMember()> _
        Public Property currency_code As String

        <DataMember()> _
        Public Property currency_exchange_rate As String

        <DataMember()> _
        Public Property default_currency_id As String

        <DataMember()> _
        Public Property default_currency_code As String

        <DataMember()> _
        Public Property staff_notes As String

        <DataMember()> _
        Public Property customer_message As String

        <DataMember()> _
        Public Property discount_amount As String

        <DataMember()> _
        Public Property coupon_discount As String

        <DataMember()> _
        Public Property shipping_address_count As String

        <DataMember()> _
        Public Property is_deleted As String

        <DataMember()> _
        Public Property order_source As String

        <DataMember()> _
        Public Property external_source As String

        ''' <summary>
        ''' Deserializes into a nested orderBilling_address object; if the member is absent it stays
        ''' Nothing, so callers must check it before reading fields.
        ''' </summary>
        <DataMember()> _
        Public Property billing_address As orderBilling_address

        ''' <summary>
        ''' The jagged link()() becomes a products element whose child link elements each hold an
        ''' array of link entries; Unqualified keeps those element names out of any namespace.
        ''' </summary>
        <XmlArrayItem("link", GetType(link()))> _
        <XmlArray(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property products As link()()

        <XmlArrayItem("link", GetType(link()))> _
        <XmlArray(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property shipping_addresses As link()()

        <XmlArrayItem("link", GetType(link()))> _
        <XmlArray(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property coupons As link()()

    End Class

End Namespace
