Public Class frmecommerce

End Class
