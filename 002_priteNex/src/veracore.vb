' Pulls recent shipment records from an order-management SOAP service through the generated
' ShippingSync proxy, maps them into ecommerce records, and posts tracking numbers back through
' the same proxy type. The public fields key, secret and site must be set before any call: key and
' secret fill the proxy's authentication header, and site replaces the built-in host label in the
' service URL. getorders and getorder both go through callserver, which fetches the last five days
' of shipping information. updatetracking builds its own proxy, and count simply forwards to
' getorders.
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports System.Web.Services.Protocols
Imports System.Net.Mail
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Runtime.Serialization
Imports priteNex.wsVeracoreTracking

Public Class veraCore

    ''' <summary>
    ''' Endpoint template whose host label callserver replaces with site; the replaced value is
    ''' stored back into this field.
    ''' </summary>
    Dim svcurl As String = "https://rhu244.veracore.com/pmomsws/oms.asmx"

    ''' <summary>
    ''' key and secret are sent as the username and password of the service header, and together
    ''' with site they are copied into each record's account object.
    ''' </summary>
    Public key As String = ""
    Public secret As String = ""
    Public user As String = ""
    Public site As String = ""


    ''' <summary>
    ''' Data contract for the username/password pair put into the SOAP address header; Order places
    ''' Username before Password, and the empty namespace leaves the elements unqualified.
    ''' </summary>
    <DataContract(Namespace:="")>
    Private Class authentication
        <DataMember(Name:="Username", Order:=1)>
        Public Username As String
        <DataMember(Name:="Password", Order:=2)>
        Public Password As String
    End Class

    ''' <summary>
    ''' Dispatches on action, and only "getorder" reaches the service. "getorders" returns Nothing,
    ''' and "settracking" matches a case with no body, so the function ends and returns Nothing. The
    ''' method and parms arguments are not read.
    ''' </summary>
    Private Function callserver(method As String, action As String, parms As String) As Object

        svcurl = svcurl.Replace("rhu244", site)

        Dim auth = New authentication With {
            .Username = key,
            .Password = secret
        }
        Dim svcEndpointAuthHeaderAddress As AddressHeader = AddressHeader.CreateAddressHeader("AuthenticationHeader",
                            "http://sma-promail",
                            auth)
        Dim headers As AddressHeader() = New AddressHeader() {svcEndpointAuthHeaderAddress}
        Dim svcEndpointAuthEndpoint As EndpointAddress = New EndpointAddress(New Uri(svcurl), headers)

        Select Case action

            Case "getorders"

                Return Nothing

            Case "settracking"

            Case "getorder"

                ' The proxy's default URL carries the same host label, so it is rewritten to site
                ' before the call.
                Dim Ree As ShippingSync = New ShippingSync
                Ree.Url = Ree.Url.Replace("rhu244", site)


                ' Credentials travel in the proxy's own authentication header, which is filled
                ' from key and secret.
                Ree.AuthenticationHeaderValue = New AuthenticationHeader
                Ree.AuthenticationHeaderValue.Username = key
                Ree.AuthenticationHeaderValue.Password = secret

                ' Always asks for the five days ending now, with the third argument True, so
                ' anything received earlier is invisible to getorders and getorder. Service or
                ' network errors are not caught here; they reach the caller.
                Dim ords As wsVeracoreTracking.ShippingInformationResult = Ree.GetShippingInformation(Now.AddDays(-5), Now, True)

                Return ords

        End Select

    End Function

    ''' <summary>
    ''' Ignores tm and returns the same ecommerce set as getorders.
    ''' </summary>
    Public Function count(tm As String)

        Dim vecore As ecommerce = getorders()

        Return vecore

    End Function

    ''' <summary>
    ''' Maps each returned shipment into a record, and returns Nothing when callserver yields
    ''' nothing.
    ''' </summary>
    Public Function getorders()

        Dim orderstype As wsVeracoreTracking.ShippingInformationResult = callserver("GET", "getorder", "")

        If orderstype Is Nothing Then Return Nothing

        Dim odr As ecommerce = New ecommerce(0)

        For Each o As wsVeracoreTracking.ShippingInformation In orderstype.ShippingInformation

            ' ReceiptDate.Value is parsed with the current culture; an unparseable value throws
            ' and aborts the whole list.
            Dim oDate As Date = Date.Parse(o.ReceiptDate.Value)

            ' When slot 0 is still Nothing, the first shipment fills it; otherwise the array grows
            ' by one and the shipment goes to the new last index. Example: starting from one empty
            ' slot, 3 shipments end with length 3 and indexes 0-2.
            If Not odr.records(0) Is Nothing Then ReDim Preserve odr.records(odr.records.Length)

            odr.records(odr.records.Length - 1) = New ecommerce.record

            ' account keeps the key, secret and site that produced this record.
            odr.records(odr.records.Length - 1).account = New JObject
            odr.records(odr.records.Length - 1).account.Add("Key", key)
            odr.records(odr.records.Length - 1).account.Add("Secret", secret)
            odr.records(odr.records.Length - 1).account.Add("Site", site)

            odr.records(odr.records.Length - 1).orderid = o.PackageID
            odr.records(odr.records.Length - 1).email = o.ShipToEmail
            odr.records(odr.records.Length - 1).company = o.ShipToName
            odr.records(odr.records.Length - 1).attn = o.ShipToContact
            odr.records(odr.records.Length - 1).orderdate = oDate
            odr.records(odr.records.Length - 1).address1 = o.ShipToAddress1
            odr.records(odr.records.Length - 1).address2 = o.ShipToAddress2
            odr.records(odr.records.Length - 1).address3 = o.ShipToAddress3
            odr.records(odr.records.Length - 1).city = o.ShipToCity
            odr.records(odr.records.Length - 1).state = o.ShipToState
            odr.records(odr.records.Length - 1).zip = o.ShipToZip
            odr.records(odr.records.Length - 1).country = o.ShipToCountry

            ' Leaves a single empty item slot, because no line items are mapped from this service.
            ReDim odr.records(odr.records.Length - 1).itemdetails(0)

            Dim i As Integer = 0

            odr.records(odr.records.Length - 1).itemdetails = odr.records(odr.records.Length - 1).itemdetails

            ' addressid is fixed at "1", and source labels the record's origin.
            odr.records(odr.records.Length - 1).addressid = "1"
            odr.records(odr.records.Length - 1).source = "veraCore"
            odr.records(odr.records.Length - 1).status = o.Status

        Next

        Return odr

    End Function

    ''' <summary>
    ''' Looks up one shipment by PackageID within the same five-day window, because callserver
    ''' ignores id. Returns Nothing when the call yields nothing or no PackageID matches.
    ''' </summary>
    Public Function getorder(id As String)
        Dim orderstype As wsVeracoreTracking.ShippingInformationResult = callserver("GET", "getorder", id)

        If orderstype Is Nothing Then Return Nothing

        Dim odr As ecommerce = New ecommerce(0)

        ' A one-slot array receives the first match. If none matches, slot 0 stays Nothing and the
        ' check below returns Nothing.
        Dim neworderstype As wsVeracoreTracking.ShippingInformation() = New wsVeracoreTracking.ShippingInformation(0) {}

        For Each o In orderstype.ShippingInformation
            If o.PackageID = id Then
                neworderstype(0) = o
                Exit For
            End If
        Next
        orderstype.ShippingInformation = neworderstype


        If orderstype.ShippingInformation(0) Is Nothing Then Return Nothing

        Dim oDate As Date = Date.Parse(orderstype.ShippingInformation(0).ReceiptDate.Value)

        ' Only when slot 0 is still Nothing does the record land at index 0, which is the slot
        ' returned at the end.
        If Not odr.records(0) Is Nothing Then ReDim Preserve odr.records(odr.records.Length)

        odr.records(odr.records.Length - 1) = New ecommerce.record

        odr.records(odr.records.Length - 1).account = New JObject
        odr.records(odr.records.Length - 1).account.Add("Key", key)
        odr.records(odr.records.Length - 1).account.Add("Secret", secret)
        odr.records(odr.records.Length - 1).account.Add("Site", site)


        odr.records(odr.records.Length - 1).orderid = orderstype.ShippingInformation(0).PackageID
        odr.records(odr.records.Length - 1).email = orderstype.ShippingInformation(0).ShipToEmail
        odr.records(odr.records.Length - 1).company = orderstype.ShippingInformation(0).ShipToName
        odr.records(odr.records.Length - 1).attn = orderstype.ShippingInformation(0).ShipToContact
        odr.records(odr.records.Length - 1).orderdate = oDate
        odr.records(odr.records.Length - 1).address1 = orderstype.ShippingInformation(0).ShipToAddress1
        odr.records(odr.records.Length - 1).address2 = orderstype.ShippingInformation(0).ShipToAddress2
        odr.records(odr.records.Length - 1).address3 = orderstype.ShippingInformation(0).ShipToAddress3
        odr.records(odr.records.Length - 1).city = orderstype.ShippingInformation(0).ShipToCity
        odr.records(odr.records.Length - 1).state = orderstype.ShippingInformation(0).ShipToState
        odr.records(odr.records.Length - 1).zip = orderstype.ShippingInformation(0).ShipToZip
        odr.records(odr.records.Length - 1).country = orderstype.ShippingInformation(0).ShipToCountry

        ReDim odr.records(odr.records.Length - 1).itemdetails(0)

        Dim i As Integer = 0

        odr.records(odr.records.Length - 1).itemdetails = odr.records(odr.records.Length - 1).itemdetails

        odr.records(odr.records.Length - 1).addressid = "1"
        odr.records(odr.records.Length - 1).source = "veraCore"
        odr.records(odr.records.Length - 1).status = orderstype.ShippingInformation(0).Status

        Return odr.records(0)
    End Function

    ''' <summary>
    ''' Sends one tracking entry for orderid through a new proxy. It returns "success" whenever the
    ''' service call does not throw, and the result object is not inspected.
    ''' </summary>
    Public Function updatetracking(orderid As String, tracking As String, carrier As String, service As String)
        Dim neworder As ShippingSync = New ShippingSync()

        Dim tracks As TrackingInformation() = New TrackingInformation(0) {}
        tracks(0) = New TrackingInformation()
        tracks(0).TrackingID = tracking
        tracks(0).ShippedPackageIdentifier = orderid
        Dim shipNow As Date = Now
        ' ShipDate is local time as a 14-digit yyyyMMddHHmmss string, with each part after the
        ' year padded to two digits. Example: month 3, day 7, 9:05:02 gives the year followed by
        ' 0307090502.
        tracks(0).ShipDate = shipNow.Year & shipNow.Month.ToString.PadLeft(2, "0") & shipNow.Day.ToString.PadLeft(2, "0") & shipNow.Hour.ToString.PadLeft(2, "0") & shipNow.Minute.ToString.PadLeft(2, "0") & shipNow.Second.ToString.PadLeft(2, "0")
        ' The one checked carrier name, in any case, gets its own service code. Otherwise a
        ' service starting with PRIORITY in any case gets the second code, and everything else
        ' gets the third. carrier must not be Nothing because ToUpper is called on it; service is
        ' read only when the carrier does not match.
        If carrier.ToUpper = "UPS" Then
            tracks(0).ServiceType = "U11"
        Else
            If service.ToUpper.StartsWith("PRIORITY") Then
                tracks(0).ServiceType = "P03"
            Else
                tracks(0).ServiceType = "P01"
            End If
        End If

        ' Package type and initials are fixed values, and weight and published freight are both
        ' sent as the string "0".
        tracks(0).PackageType = "Carton"
        tracks(0).Initials = "PANDA"
        tracks(0).Weight = CType(0, String)
        tracks(0).PublishedFreight = CType(0, String)


        ' Same host-label rewrite as in callserver, because this proxy is created separately.
        neworder.Url = neworder.Url.Replace("rhu244", site)

        neworder.AuthenticationHeaderValue = New AuthenticationHeader()
        neworder.AuthenticationHeaderValue.Username = key
        neworder.AuthenticationHeaderValue.Password = secret
        Dim result As TrackingInformationResult = neworder.UpdateTrackingInformation(tracks)
        Return "success"
    End Function

End Class
