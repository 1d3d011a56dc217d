Imports System.Runtime.Serialization
Imports priteNex.BigCommerce.RestApi.Core

''' <summary>
''' This class sits between the store's REST client and the internal ecommerce records. It keeps the
''' API key and base URL given at construction and builds a new client for each operation, so no
''' connection state is held between calls.
''' </summary>
Public Class clsbigCommerce
    Dim mykey As String
    Dim baseurl As String = ""
    Public Sub New(url As String, mk As String)
        mykey = mk
        baseurl = url
    End Sub
    ''' <summary>
    ''' There is no As clause, so this returns Object. It returns True whenever setTracking returns;
    ''' a failure reaches the caller only as an exception from the client.
    ''' </summary>
    Public Function updatetracking(r As ecommerce.record, tracking As String, carrier As String, method As String)

        ' The store user comes from the record's account("user") entry, so the record must carry
        ' that entry or this line fails before any request is made.
        Dim bcApi = New BigCommerce.RestApi.Core.BigCommerceRestApi(mykey, r.account("user").ToString, baseurl)

        ' The carrier name is sent lowercased. The whole record is passed along with its orderid.
        bcApi.setTracking(r.orderid, carrier.ToLower, tracking, r)

        Return True
    End Function
    ''' <summary>
    ''' Fetches orders created from the date in from up to now and turns each one not marked shipped
    ''' into an ecommerce.record. from must be a string CDate accepts.
    ''' </summary>
    Public Function getorders(user As String, from As String) As ecommerce
        My.Settings.Save()
        Dim bcApi = New BigCommerce.RestApi.Core.BigCommerceRestApi(mykey, user, baseurl)

        Dim orderList As List(Of order)
        ' CDate reads from with the current culture, so the same text can mean a different day on
        ' machines with different regional settings. The range ends at the local time of the call.
        orderList = bcApi.GetOrdersByDateRange(CDate(from), Now)


        ' A Nothing list and an empty list both return Nothing rather than an empty ecommerce, so
        ' callers must test for Nothing before reading records.
        If orderList Is Nothing Then
            logit("No Orders found")
            Return Nothing
        End If
        Dim cnt As Integer = orderList.Count
        If cnt = 0 Then
            logit("No Orders found")
            Return Nothing
        End If

        ' records is sized for every fetched order, but shipped orders are skipped without
        ' advancing recordnumber, so the slots from recordnumber onward stay Nothing. With 5
        ' fetched orders of which 2 are shipped, records(0) to records(2) are filled and
        ' records(3) and records(4) are empty.
        Dim allord As New ecommerce(cnt)

        Dim recordnumber As Integer = 0
        For Each order In orderList
            ' ToUpper makes the match case-insensitive. Only the status "SHIPPED" is skipped, so
            ' every other status string becomes a record.
            If order.status.ToUpper = "SHIPPED" Then
            Else
                Dim r As New ecommerce.record

                ' order.id becomes the record's orderid and is also the key for the address and
                ' product lookups below.
                r.orderid = order.id
                r.orderdate = order.date_created
                ' Each unshipped order costs two more API calls, made one after another. For
                ' example, 10 unshipped orders mean 21 requests once the order list itself is
                ' counted.
                Dim addresses As List(Of Address) = bcApi.GetAddresses(order.id)
                Dim products As List(Of Product) = bcApi.GetProducts(order.id)
                Dim shipadress As Address = Nothing
                ' The loop only takes the first address and exits at once. An empty list leaves
                ' shipadress Nothing, which sends the order to the billing-address branch below.
                For Each shipadress In addresses
                    Exit For
                Next

                ' When the order has no address, the record uses the billing address and a fixed
                ' addressid of "1" instead of an id from the API.
                If shipadress Is Nothing Then
                    ' The names are joined with one space, so "A" and "B" give "A B". A Nothing
                    ' part is treated as an empty string, leaving a leading or trailing space.
                    r.attn = order.billing_address.first_name & " " & order.billing_address.last_name
                    r.company = order.billing_address.company
                    r.address1 = order.billing_address.street_1
                    r.address2 = order.billing_address.street_2
                    r.city = order.billing_address.city
                    r.state = order.billing_address.state
                    r.zip = order.billing_address.zip
                    r.addressid = "1"
                    r.source = "BigCommerce"
                    r.status = order.status
                Else
                    r.attn = shipadress.first_name & " " & shipadress.last_name
                    r.company = shipadress.company
                    r.address1 = shipadress.street_1
                    r.address2 = shipadress.street_2
                    r.city = shipadress.city
                    r.state = shipadress.state
                    r.zip = shipadress.zip
                    r.addressid = shipadress.id

                    r.source = "BigCommerce"
                    r.status = order.status

                End If
                Dim totitems As Integer = 0
                ' When products is Nothing, itemdetails and numberitems are not assigned for this
                ' record.
                If products IsNot Nothing Then
                    ' An upper bound of Count - 1 gives a zero-length array for an empty list, so
                    ' an order with no products still gets an itemdetails array and numberitems 0.
                    Dim items(products.Count - 1) As ecommerce.details
                    Dim i As Integer = 0
                    For Each p In products
                        items(i) = New ecommerce.details
                        items(i).prodid = p.id
                        items(i).sku = p.sku
                        items(i).qty = p.quantity
                        items(i).desc = p.name
                        ' price keeps the string the API returned; no numeric conversion happens
                        ' here.
                        items(i).price = p.price_ex_tax
                        ' weight is parsed with the current culture's number format. A string that
                        ' culture cannot parse throws InvalidCastException, which ends the whole
                        ' fetch rather than just this line.
                        items(i).ozs = CDbl(p.weight)
                        ' quantity is a String, so CDbl parses it with the current culture's
                        ' number format and each sum is narrowed back to Integer. numberitems
                        ' therefore counts units rather than lines: lines with quantity "2" and
                        ' "3" give an itemdetails array of length 2 but numberitems 5.
                        totitems += CDbl(p.quantity)
                        i += 1
                    Next
                    r.itemdetails = items
                    r.numberitems = totitems
                End If
                allord.records(recordnumber) = r

                recordnumber += 1
            End If

        Next

        Return allord
    End Function

    Public Function getorderdetails(orderid As String, user As String) As ecommerce.details
        Dim deets As New ecommerce.details

        Return deets

    End Function

End Class


''' <summary>
''' Mirrors one product line of a store order. Every field is a String, numeric ones included, so
''' conversion happens where the values are used, as in getorders.
''' </summary>
<DataContractAttribute()>
    Public Class Product

    Public Sub New()

    End Sub

    ''' <summary>
    ''' An identifier for this product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property id() As String
    Get
        Return Me.idField
    End Get
    Set(ByVal value As String)
        Me.idField = value
    End Set
    End Property

    Private idField As String

    ''' <summary>
    ''' An order resource ID. This is the id of the order containing this product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property order_id() As String
    Get
        Return Me.order_idField
    End Get
    Set(ByVal value As String)
        Me.order_idField = value
    End Set
    End Property

    Private order_idField As String

    ''' <summary>
    ''' A product resource ID. This is the id of the corresponding product added to the store.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property product_id() As String
    Get
        Return Me.product_idField
    End Get
    Set(ByVal value As String)
        Me.product_idField = value
    End Set
    End Property

    Private product_idField As String

    ''' <summary>
    ''' An Order Address ID. This is the id of the corresponding order address.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property order_address_id() As String
    Get
        Return Me.order_address_idField
    End Get
    Set(ByVal value As String)
        Me.order_address_idField = value
    End Set
    End Property

    Private order_address_idField As String

    ''' <summary>
    ''' A DataMemberAttribute with no Name binds to the property name itself. Renaming a property
    ''' such as price_ex_tax therefore changes which JSON key fills it.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property name() As String
    Get
        Return Me.nameField
    End Get
    Set(ByVal value As String)
        Me.nameField = value
    End Set
    End Property

    Private nameField As String

    <DataMemberAttribute()>
    Public Property sku() As String
    Get
        Return Me.skuField
    End Get
    Set(ByVal value As String)
        Me.skuField = value
    End Set
    End Property

    Private skuField As String

    <DataMemberAttribute()>
    Public Property type() As String
    Get
        Return Me.typeField
    End Get
    Set(ByVal value As String)
        Me.typeField = value
    End Set
    End Property

    Private typeField As String

    <DataMemberAttribute()>
    Public Property base_price() As String
    Get
        Return Me.base_priceField
    End Get
    Set(ByVal value As String)
        Me.base_priceField = value
    End Set
    End Property

    Private base_priceField As String

    ''' <summary>
    ''' The price of the item excluding tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property price_ex_tax() As String
    Get
        Return Me.price_ex_taxField
    End Get
    Set(ByVal value As String)
        Me.price_ex_taxField = value
    End Set
    End Property

    Private price_ex_taxField As String

    ''' <summary>
    ''' The price of the item including tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property price_inc_tax() As String
    Get
        Return Me.price_inc_taxField
    End Get
    Set(ByVal value As String)
        Me.price_inc_taxField = value
    End Set
    End Property

    Private price_inc_taxField As String

    ''' <summary>
    ''' The tax value of the item.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property price_tax() As String
    Get
        Return Me.price_taxField
    End Get
    Set(ByVal value As String)
        Me.price_taxField = value
    End Set
    End Property

    Private price_taxField As String

    <DataMemberAttribute()>
    Public Property base_total() As String
    Get
        Return Me.base_totalField
    End Get
    Set(ByVal value As String)
        Me.base_totalField = value
    End Set
    End Property

    Private base_totalField As String

    ''' <summary>
    ''' The total sum of the line excluding tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property total_ex_tax() As String
    Get
        Return Me.total_ex_taxField
    End Get
    Set(ByVal value As String)
        Me.total_ex_taxField = value
    End Set
    End Property

    Private total_ex_taxField As String

    ''' <summary>
    ''' The total sum of the line including tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property total_inc_tax() As String
    Get
        Return Me.total_inc_taxField
    End Get
    Set(ByVal value As String)
        Me.total_inc_taxField = value
    End Set
    End Property

    Private total_inc_taxField As String

    ''' <summary>
    ''' The total amount of tax for the line.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property total_tax() As String
    Get
        Return Me.total_taxField
    End Get
    Set(ByVal value As String)
        Me.total_taxField = value
    End Set
    End Property

    Private total_taxField As String

    ''' <summary>
    ''' The weight of the corresponding product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property weight() As String
    Get
        Return Me.weightField
    End Get
    Set(ByVal value As String)
        Me.weightField = value
    End Set
    End Property

    Private weightField As String

    ''' <summary>
    ''' The quantity of the item within this order.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property quantity() As String
    Get
        Return Me.quantityField
    End Get
    Set(ByVal value As String)
        Me.quantityField = value
    End Set
    End Property

    Private quantityField As String

    <DataMemberAttribute()>
    Public Property base_cost_price() As String
    Get
        Return Me.base_cost_priceField
    End Get
    Set(ByVal value As String)
        Me.base_cost_priceField = value
    End Set
    End Property

    Private base_cost_priceField As String

    <DataMemberAttribute()>
    Public Property cost_price_inc_tax() As String
    Get
        Return Me.cost_price_inc_taxField
    End Get
    Set(ByVal value As String)
        Me.cost_price_inc_taxField = value
    End Set
    End Property

    Private cost_price_inc_taxField As String

    <DataMemberAttribute()>
    Public Property cost_price_ex_tax() As String
    Get
        Return Me.cost_price_ex_taxField
    End Get
    Set(ByVal value As String)
        Me.cost_price_ex_taxField = value
    End Set
    End Property

    Private cost_price_ex_taxField As String

    <DataMemberAttribute()>
    Public Property cost_price_tax() As String
    Get
        Return Me.cost_price_taxField
    End Get
    Set(ByVal value As String)
        Me.cost_price_taxField = value
    End Set
    End Property

    Private cost_price_taxField As String

    ''' <summary>
    ''' Boolean indicating if the corresponding product is was refunded.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property is_refunded() As String
    Get
        Return Me.is_refundedField
    End Get
    Set(ByVal value As String)
        Me.is_refundedField = value
    End Set
    End Property

    Private is_refundedField As String

    ''' <summary>
    ''' The amount that the corresponding product was refunded at.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property refund_amount() As String
    Get
        Return Me.refund_amountField
    End Get
    Set(ByVal value As String)
        Me.refund_amountField = value
    End Set
    End Property

    Private refund_amountField As String

    <DataMemberAttribute()>
    Public Property return_id() As String
    Get
        Return Me.return_idField
    End Get
    Set(ByVal value As String)
        Me.return_idField = value
    End Set
    End Property

    Private return_idField As String

    ''' <summary>
    ''' The name set for the wrapping (if any) set for the product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property wrapping_name() As String
    Get
        Return Me.wrapping_nameField
    End Get
    Set(ByVal value As String)
        Me.wrapping_nameField = value
    End Set
    End Property

    Private wrapping_nameField As String

    <DataMemberAttribute()>
    Public Property base_wrapping_cost() As String
    Get
        Return Me.base_wrapping_costField
    End Get
    Set(ByVal value As String)
        Me.base_wrapping_costField = value
    End Set
    End Property

    Private base_wrapping_costField As String

    ''' <summary>
    ''' The cost of the wrapping excluding tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property wrapping_cost_ex_tax() As String
    Get
        Return Me.wrapping_cost_ex_taxField
    End Get
    Set(ByVal value As String)
        Me.wrapping_cost_ex_taxField = value
    End Set
    End Property

    Private wrapping_cost_ex_taxField As String

    ''' <summary>
    ''' The cost of the wrapping including tax.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property wrapping_cost_inc_tax() As String
    Get
        Return Me.wrapping_cost_inc_taxField
    End Get
    Set(ByVal value As String)
        Me.wrapping_cost_inc_taxField = value
    End Set
    End Property

    Private wrapping_cost_inc_taxField As String

    ''' <summary>
    ''' The total amount of tax charged for the wrapping.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property wrapping_cost_tax() As String
    Get
        Return Me.wrapping_cost_taxField
    End Get
    Set(ByVal value As String)
        Me.wrapping_cost_taxField = value
    End Set
    End Property

    Private wrapping_cost_taxField As String

    ''' <summary>
    ''' Any message passed through with the wrapping.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property wrapping_message() As String
    Get
        Return Me.wrapping_messageField
    End Get
    Set(ByVal value As String)
        Me.wrapping_messageField = value
    End Set
    End Property

    Private wrapping_messageField As String

    ''' <summary>
    ''' Quantity already fully shipped out of this order.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property quantity_shipped() As String
    Get
        Return Me.quantity_shippedField
    End Get
    Set(ByVal value As String)
        Me.quantity_shippedField = value
    End Set
    End Property

    Private quantity_shippedField As String

    ''' <summary>
    ''' The name of the event given to the attendee.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property event_name() As String
    Get
        Return Me.event_nameField
    End Get
    Set(ByVal value As String)
        Me.event_nameField = value
    End Set
    End Property

    Private event_nameField As String

    ''' <summary>
    ''' The date of the event (can be blank).
    ''' </summary>
    <DataMemberAttribute()>
    Public Property event_date() As String
    Get
        Return Me.event_dateField
    End Get
    Set(ByVal value As String)
        Me.event_dateField = value
    End Set
    End Property

    Private event_dateField As String

    ''' <summary>
    ''' The fixed rate cash total selected to be added to the total price of this product, based in the Product Shipping Cost field in the Edit Product page.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property fixed_shipping_cost() As String
    Get
        Return Me.fixed_shipping_costField
    End Get
    Set(ByVal value As String)
        Me.fixed_shipping_costField = value
    End Set
    End Property

    Private fixed_shipping_costField As String

    ''' <summary>
    ''' Ebay item identified.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property ebay_item_id() As String
    Get
        Return Me.ebay_item_idField
    End Get
    Set(ByVal value As String)
        Me.ebay_item_idField = value
    End Set
    End Property

    Private ebay_item_idField As String

    ''' <summary>
    ''' Ebay Transaction (or order) id - this is only set if the store order is imported from ebay.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property ebay_transaction_id() As String
    Get
        Return Me.ebay_transaction_idField
    End Get
    Set(ByVal value As String)
        Me.ebay_transaction_idField = value
    End Set
    End Property

    Private ebay_transaction_idField As String

    ''' <summary>
    ''' ID of the Option Set linked to this product (null, if no option set is linked).
    ''' </summary>
    <DataMemberAttribute()>
    Public Property option_set_id() As String
    Get
        Return Me.option_set_idField
    End Get
    Set(ByVal value As String)
        Me.option_set_idField = value
    End Set
    End Property

    Private option_set_idField As String

    ''' <summary>
    ''' Shows if order line was part of product in the product bundle. For products ordered separately or created before product bundles was implemented it is null.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property parent_order_product_id() As String
    Get
        Return Me.parent_order_product_idField
    End Get
    Set(ByVal value As String)
        Me.parent_order_product_idField = value
    End Set
    End Property

    Private parent_order_product_idField As String

    ''' <summary>
    ''' Returns true if product was a part of product bundle. For products ordered separately false is returned.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property is_bundled_product() As String
    Get
        Return Me.is_bundled_productField
    End Get
    Set(ByVal value As String)
        Me.is_bundled_productField = value
    End Set
    End Property

    Private is_bundled_productField As String

    ''' <summary>
    ''' Recommended for sorting products. Order-specific code for picking products in warehouse. Written on the Pick List next to each product as ‘Bin #’ is blank (by default) and can be used to store data.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property bin_picking_number() As String
    Get
        Return Me.bin_picking_numberField
    End Get
    Set(ByVal value As String)
        Me.bin_picking_numberField = value
    End Set
    End Property

    Private bin_picking_numberField As String

    ''' <summary>
    ''' Any discounts applied to this product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property applied_discounts() As List(Of applied_discounts)
    Get
        Return Me.applied_discountsField
    End Get
    Set(ByVal value As List(Of applied_discounts))
        Me.applied_discountsField = value
    End Set
    End Property

    Private applied_discountsField As List(Of applied_discounts)

    ''' <summary>
    ''' The option values purchased with the product.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property product_options() As List(Of product_options)
    Get
        Return Me.product_optionsField
    End Get
    Set(ByVal value As List(Of product_options))
        Me.product_optionsField = value
    End Set
    End Property

    Private product_optionsField As List(Of product_options)
End Class
''' <summary>
''' List of applied discounts.
''' </summary>
<DataContractAttribute()>
Public Class applied_discounts

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Each applied_discounts entry wraps a list of discounts rather than holding amounts directly.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property discounts() As List(Of discounts)
        Get
            Return Me.discountsField
        End Get
        Set(ByVal value As List(Of discounts))
            Me.discountsField = value
        End Set
    End Property

    Private discountsField As List(Of discounts)
End Class

''' <summary>
''' List of added product options.
''' </summary>
<DataContractAttribute()>
Public Class product_options

    Public Sub New()

    End Sub

    ''' <summary>
    ''' This property carries a DataMemberAttribute, so the data-contract serializer fills it
    ''' during deserialization.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property options() As List(Of options)
        Get
            Return Me.optionsField
        End Get
        Set(ByVal value As List(Of options))
            Me.optionsField = value
        End Set
    End Property

    Private optionsField As List(Of options)
End Class

''' <summary>
''' Options added to product.
''' </summary>
<DataContractAttribute()>
Public Class options
    Public Sub New()

    End Sub

    ''' <summary>
    ''' The ID of this product option snapshot row.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property id() As Integer
    Get
        Return Me.idField
    End Get
    Set(ByVal value As Integer)
        Me.idField = value
    End Set
    End Property

    Private idField As Integer

    ''' <summary>
    ''' The ID of the master product option.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property option_id() As Integer
    Get
        Return Me.optionIdField
    End Get
    Set(ByVal value As Integer)
        Me.optionIdField = value
    End Set
    End Property

    Private optionIdField As Integer

    ''' <summary>
    ''' The ID of the order product that these options apply to.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property order_product_id() As Integer
    Get
        Return Me.orderProductIdField
    End Get
    Set(ByVal value As Integer)
        Me.orderProductIdField = value
    End Set
    End Property

    Private orderProductIdField As Integer

    ''' <summary>
    ''' The display name of this product option.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property display_name() As String
    Get
        Return Me.displayNameField
    End Get
    Set(ByVal value As String)
        Me.displayNameField = value
    End Set
    End Property

    Private displayNameField As String

    ''' <summary>
    ''' The display value of this product option choice.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property display_value() As String
    Get
        Return Me.displayValueField
    End Get
    Set(ByVal value As String)
        Me.displayValueField = value
    End Set
    End Property

    Private displayValueField As String

    ''' <summary>
    ''' The value of the product option (such as the id of a selected radio button).
    ''' </summary>
    <DataMemberAttribute()>
    Public Property value() As String
    Get
        Return Me.valueField
    End Get
    Set(ByVal value As String)
        Me.valueField = value
    End Set
    End Property

    Private valueField As String

    ''' <summary>
    ''' The raw name of the product option.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property name() As String
    Get
        Return Me.nameField
    End Get
    Set(ByVal value As String)
        Me.nameField = value
    End Set
    End Property

    Private nameField As String

    ''' <summary>
    ''' The display style of the option (radio, etc).
    ''' </summary>
    <DataMemberAttribute()>
    Public Property display_style() As String
    Get
        Return Me.displayStyleField
    End Get
    Set(ByVal value As String)
        Me.displayStyleField = value
    End Set
    End Property

    Private displayStyleField As String
End Class
''' <summary>
''' class to transfer discounts data such as coupon codes in json
''' </summary>
<DataContractAttribute()>
Public Class discounts

    Public Sub New()
    End Sub

    <DataMemberAttribute()>
    Public Property id() As Integer
        Get
            Return Me.idField
        End Get
        Set(ByVal value As Integer)
            Me.idField = value
        End Set
    End Property

    Private idField As Integer

    ''' <summary>
    ''' amount is Decimal, so it keeps exact cents, unlike the Double conversion used for weight in
    ''' getorders.
    ''' </summary>
    <DataMemberAttribute()>
    Public Property amount() As Decimal
        Get
            Return Me.amountField
        End Get
        Set(ByVal value As Decimal)
            Me.amountField = value
        End Set
    End Property

    Private amountField As Decimal


End Class
