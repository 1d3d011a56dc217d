' Stands in for WooCommerceNET.WooCommerce.v2 (the WooCommerceNET library is not served by NuGet
' here): the wp-json/wc/v2 orders, order update and order note that woocommerce.vb calls.
Namespace WooCommerce.v2
    Public Class WCObject
        Public ReadOnly Property API As RestAPI
        Public ReadOnly Property Order As OrderItem

        Public Sub New(api As RestAPI)
            Me.API = api
            Order = New OrderItem(api)
        End Sub
    End Class

    Public Class OrderItem
        Private ReadOnly API As RestAPI
        Public ReadOnly Property Notes As OrderNoteItem

        Friend Sub New(api As RestAPI)
            Me.API = api
            Notes = New OrderNoteItem(api)
        End Sub

        ''' <summary>GET orders: one page of orders as the query parameters select.</summary>
        Public Function GetAll(Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of List(Of Order))
            ' The request is sent and its reply read before GetAll returns, so the Task comes back
            ' already finished; the library's own calls run asynchronously.
            Return RestAPI.Run(Function() API.Send(Of List(Of Order))("GET", "orders", Nothing, parms))
        End Function

        ''' <summary>PUT orders/{id} with the order's set fields; the Task holds the updated order.</summary>
        Public Function Update(id As Integer, item As Order, Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of Order)
            Return RestAPI.Run(Function() API.Send(Of Order)("PUT", "orders/" & id, item, parms))
        End Function
    End Class

    Public Class OrderNoteItem
        Private ReadOnly API As RestAPI

        Friend Sub New(api As RestAPI)
            Me.API = api
        End Sub

        ''' <summary>POST orders/{parentId}/notes; the Task holds the note the store made.</summary>
        Public Function Add(item As OrderNote, parentId As Integer, Optional parms As Dictionary(Of String, String) = Nothing) As Task(Of OrderNote)
            Return RestAPI.Run(Function() API.Send(Of OrderNote)("POST", "orders/" & parentId & "/notes", item, parms))
        End Function
    End Class

    ''' <summary>
    ''' Only these few fields are kept; the library's v2 Order has many more, and they are dropped
    ''' when a reply is read.
    ''' </summary>
    Public Class Order
        Public Property id As Integer?
        Public Property date_created As String
        Public Property status As String
        Public Property billing As OrderBilling
        Public Property shipping As OrderShipping
        Public Property line_items As List(Of OrderLineItem)
    End Class

    Public Class OrderBilling
        Public Property email As String
        Public Property phone As String
    End Class

    Public Class OrderShipping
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

    Public Class OrderLineItem
        Public Property product_id As Integer?
        Public Property sku As String
        Public Property quantity As Decimal?
        Public Property name As String
        Public Property price As Decimal?
    End Class

    Public Class OrderNote
        Public Property note As String
    End Class
End Namespace
