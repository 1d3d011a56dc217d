' Holds e-commerce orders as records and keeps them in a JSON file next to the executable, keyed
' by order id. record.save reads the whole file, adds its own entry and rewrites it; findorder
' reads the file back and turns one entry into a record. getcsv builds one shipping-export row
' from a record's address and package defaults held in My.Settings. updatetracking sends tracking
' details to a client class chosen by the record's source string, using credentials from the
' record's account object.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Public Class ecommerce

    Public Class record
        Public sellerid As String
        ''' <summary>
        ''' Per-store credentials, read by key in updatetracking; the keys differ by source, such as
        ''' url, Key, Domain or Site.
        ''' </summary>
        Public account As JObject
        Public orderid As String
        Public orderdate As String
        Public attn As String
        Public company As String
        Public address1 As String
        Public address2 As String
        Public address3 As String
        Public city As String
        Public state As String
        Public zip As String
        Public country As String
        Public comments As String
        Public numberitems As Integer
        Public source As String
        Public phone As String
        Public status As String
        Public total As Double
        Public addressid As String
        Public email As String
        Public itemdetails As ecommerce.details()
        ''' <summary>
        ''' Appends this order to the shared JSON file; errors are logged rather than thrown.
        ''' </summary>
        Public Sub save()
            Try
                Dim jsonorders As New JObject
                ' Dir returns an empty string when the file is absent, so the first save starts
                ' from an empty object.
                If Dir(Application.StartupPath & "\ec_orders.json") <> "" Then
                    Dim data As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\ec_orders.json")
                    jsonorders = JsonConvert.DeserializeObject(data)
                End If

                ' JObject.Add throws when the order id is already a key, so a second save of the
                ' same order is logged and the file is left unchanged.
                jsonorders.Add(orderid, JToken.FromObject(Me))

                ' The whole file is rewritten each time, so its size grows with every stored
                ' order.
                My.Computer.FileSystem.WriteAllText(Application.StartupPath & "\ec_orders.json", jsonorders.ToString, False)

            Catch ex As Exception
                logit("Saving ecommerce:" & ex.Message)
            End Try

        End Sub
        Public Function getcsv()
            ' Column order is fixed: company, attention, three address lines with the third left
            ' empty, city, state and the zip. Zip is always quoted so leading zeros survive. These
            ' are followed by country, email, phone, package size, weight, quantity, value, origin
            ' and description from settings. The order id appears in three columns.
            Return csvfield(company) & "," & csvfield(attn) & "," & csvfield(address1) & "," & csvfield(address2) & ",," & csvfield(city) & "," & csvfield(state) & ",""" & zip & """," & csvfield(country) & "," & csvfield(email) & "," & csvfield(phone) & "," & My.Settings.eLength & "," & My.Settings.eWidth & "," & My.Settings.eHeight & ",0," & My.Settings.eOzs & "," & orderid & ",," & My.Settings.eQty & "," & My.Settings.eValue & "," & My.Settings.eCoo & ",1," & orderid & "," & My.Settings.eDesc & "," & orderid & ",,,,"
        End Function
        ''' <summary>
        ''' Quotes a field only when needed: "Smith, Inc" becomes "\"Smith, Inc\"", and 5" tube
        ''' becomes "\"5\"\" tube\"", while plain text passes through unchanged.
        ''' </summary>
        Private Shared Function csvfield(s As String) As String
            If s Is Nothing Then Return ""
            If s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return s
            Return """" & s.Replace("""", """""") & """"
        End Function
    End Class
    Public Class details

        Public prodid As String
        Public desc As String
        Public qty As String
        Public sku As String
        Public price As String
        Public lbs As Double
        Public ozs As Double
        Public length As Double
        Public width As Double
        Public height As Double


    End Class
    Public records As record() = {}
    ''' <summary>
    ''' Indexing with any key returns this same object, and assignments through it are ignored.
    ''' </summary>
    Default Public Property this(test As String)
        Get
            Return Me
        End Get
        Set(value)


        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing when the file is missing, the id is absent or the entry cannot be converted;
    ''' otherwise it returns a freshly built record.
    ''' </summary>
    Public Function findorder(orderid As String) As record
        If Dir(Application.StartupPath & "\ec_orders.json") <> "" Then
            Dim data As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\ec_orders.json")
            Dim jsonorders As JObject = JsonConvert.DeserializeObject(data)
            Dim jsonorder As JToken
            Try
                jsonorder = jsonorders.Item(orderid)
                If jsonorder Is Nothing Then
                    Return Nothing
                End If

            Catch ex As Exception
                Return Nothing
            End Try
            Dim order As New record
            Try
                ' Json.NET maps the entry's properties back onto the public fields of record,
                ' including the nested item details and account.
                order = jsonorder.ToObject(order.GetType)
            Catch ex As Exception
                Return Nothing
            End Try


            Return order
        Else
            Return Nothing
        End If


    End Function
    ''' <summary>
    ''' Source is compared in lower case, and a source that matches no branch does nothing. Any
    ''' exception, including a missing account key or a null source, is logged instead of raised.
    ''' </summary>
    Public Sub updatetracking(r As ecommerce.record, tracking As String, carrier As String, method As String)
        Try

            If r.source.ToLower = "amazon" Then
                Dim amaz As New priteNex.amazon
                amaz.updatetracking(r, tracking, carrier, method)
            End If
            If r.source.ToLower = "bigcommerce" Then
                Dim bc As New priteNex.clsbigCommerce(r.account("url"), r.account("Key"))
                bc.updatetracking(r, tracking, carrier, method)
            End If
            If r.source.ToLower = "shopify" Then
                Dim sp As New priteNex.shopifyClient(r.account("Domain"), r.account("Key"), r.account("Pass"), r.account("Secret"))
                sp.updatetracking(r, tracking, carrier, method)
            End If
            If r.source.ToLower = "woocommerce" Then
                Dim woo As New priteNex.woocommerce
                woo.key = r.account("Key")
                woo.secret = r.account("Secret")
                woo.site = r.account("Site")
                ' This client receives only the order id and tracking number, not the carrier or
                ' method.
                woo.updatetracking(r.orderid, tracking)
                woo = Nothing
            End If
            If r.source.ToLower = "magento" Then
                Dim mag As New priteNex.magento
                ' The shipment is reported with the fixed status text "Completed" alongside the
                ' tracking details.
                mag.updateshipping(r.account("Url"), "Completed", r.account("User"), r.account("Key"), r.orderid, tracking, carrier, method)
                mag = Nothing

            End If
            If r.source.ToLower = "netsuite" Then
                Dim ns As New priteNex.netsuite(r.account("Account").ToString)
                ns.appid = r.account("AppId").ToString
                ns.email = r.account("Email").ToString
                ns.password = r.account("Password").ToString
                ns.updatetracking(r, tracking, carrier, method)


            End If
            If r.source.ToLower = "veracore" Then
                Dim vr As New priteNex.veraCore
                vr.key = r.account("Key")
                vr.secret = r.account("Secret")
                vr.site = r.account("Site")
                vr.updatetracking(r.orderid, tracking, carrier, method)

            End If
            If r.source.ToLower = "kodak" Then
                Dim kk As New priteNex.clsKodak
                kk.key = r.account("Key")
                kk.secret = r.account("Secret")
                kk.site = r.account("Site")
                kk.updatetracking(r.orderid, tracking, carrier, method)

            End If
        Catch ex As Exception
            logit("Error in update tracking:" & ex.Message)

        End Try

    End Sub
    Public Sub New(Optional numrecords As Long = 0)


        ' ReDim with upper bound numrecords creates numrecords + 1 empty slots, so New(3) gives
        ' indices 0 to 3, all Nothing, and the default gives one slot.
        ReDim Me.records(numrecords)


    End Sub

End Class
