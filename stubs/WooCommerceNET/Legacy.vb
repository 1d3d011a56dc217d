' Stands in for WooCommerceNET.WooCommerce.Legacy (the WooCommerceNET library is not served by NuGet
' here): the legacy wc-api orders, order update and order note that woocommerce.vb calls.
Namespace WooCommerce.Legacy
    Public Class WCObject
        Public ReadOnly Property API As RestAPI

        Public Sub New(api As RestAPI)
            Me.API = api
        End Sub

        ''' <summary>GET orders: the reply's "orders" array.</summary>
        Public Function GetOrders(Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of List(Of Order))
            ' The request runs to completion before GetOrders returns, so the Task comes back
            ' already finished, or faulted on an HTTP error; WooCommerceNET's own call runs
            ' asynchronously.
            Return RestAPI.Run(Function() API.Send(Of OrderList)("GET", "orders", Nothing, parms).orders)
        End Function

        ''' <summary>PUT orders/{id} with {"order": order}; the Task holds the reply's text.</summary>
        Public Function UpdateOrder(id As Integer, order As Order, Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of String)
            Return RestAPI.Run(Function() API.Send(Of Newtonsoft.Json.Linq.JToken)("PUT", "orders/" & id, New With {order}, parms).ToString())
        End Function

        ''' <summary>POST orders/{orderId}/notes with {"order_note": note}.</summary>
        Public Function PostOrderNote(orderId As Integer, note As Order_Note, Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of String)
            Return RestAPI.Run(Function() API.Send(Of Newtonsoft.Json.Linq.JToken)("POST", "orders/" & orderId & "/notes", New With {.order_note = note}, parms).ToString())
        End Function
    End Class

    Friend Class OrderList
        Public orders As List(Of Order)
    End Class

    ''' <summary>
    ''' Only these fields of an order are kept; WooCommerceNET's Legacy Order has many more.
    ''' </summary>
    Public Class Order
        Public Property id As Integer?
        Public Property created_at As String
        Public Property status As String
        Public Property billing_address As BillingAddress
        Public Property shipping_address As ShippingAddress
        Public Property line_items As List(Of LineItem)
    End Class

    Public Class BillingAddress
        Public Property email As String
        Public Property phone As String
    End Class

    Public Class ShippingAddress
        Public Property company As String
        Public Property first_name As String
        Public Property last_name As String
        Public Property address_1 As String
        Public Property address_2 As String
        Public Property city As String
        Public Property state As String
        Public Property postcode As String
        Public Property country As String
    End Class

    Public Class LineItem
        Public Property product_id As Integer?
        Public Property sku As String
        Public Property quantity As Integer?
        Public Property name As String
        Public Property price As Decimal?
    End Class

    Public Class Order_Note
        Public Property note As String
    End Class
End Namespace
