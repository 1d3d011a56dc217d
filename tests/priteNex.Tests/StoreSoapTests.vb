Imports Newtonsoft.Json.Linq

''' <summary>
''' The stores reached through generated SOAP clients (Magento, NetSuite, VeraCore), through the
''' program's own store classes against their stand-ins.
''' </summary>
Public Class StoreSoapTests
    Private Shared Function RunData(name As String) As JObject
        Return JObject.Parse(IO.File.ReadAllText(RunFile(name)))
    End Function

    <Fact>
    Public Sub MagentoListsProcessingOrdersAndRecordsAShipmentWithTracking()
        Dim got As ecommerce = Nothing
        UI.Run(Sub() got = New magento().getorders("https://localhost", "Processing", "shipapi", "mage-key-4411"))
        Dim orders = got.records.Where(Function(r) r IsNot Nothing).ToList()
        Assert.NotEmpty(orders)
        Assert.All(orders, Sub(r) Assert.Equal("processing", r.status))
        Assert.DoesNotContain(orders, Function(r) r.orderid = "100000053")   ' pending
        Dim o = orders.Last()
        UI.Run(Sub() Call New ecommerce().updatetracking(o, "1Z999AA10123456784", "UPS", "Ground"))
        Dim order = RunData("magento.json")("orders").Children().First(Function(x) x("increment_id").ToString() = o.orderid)
        Dim track = order("shipments").Children().Last()("tracks")(0)
        Assert.Equal("1Z999AA10123456784", track("number").ToString())
        Assert.Equal("ups", track("carrier_code").ToString())
    End Sub

    <Fact>
    Public Sub VeraCoreListsPackagesOfTheLastDaysAndRecordsTracking()
        Dim got As ecommerce = New veraCore With {.key = "wh-shipper", .secret = "vc-pass-907", .site = "rhu244"}.getorders()
        Dim pkgs = got.records.Where(Function(r) r IsNot Nothing).ToList()
        Assert.NotEmpty(pkgs)
        Assert.DoesNotContain(pkgs, Function(r) r.orderid = "PKG-70302")     ' received 200 hours ago
        Call New ecommerce().updatetracking(pkgs.Last(), "9405511899223197428222", "USPS", "Priority Mail")
        Dim pkg = RunData("veracore.json")("packages").Children().First(Function(p) p("PackageID").ToString() = pkgs.Last().orderid)
        Assert.Equal("9405511899223197428222", pkg("Tracking")(0)("TrackingID").ToString())
        Assert.Equal("P03", pkg("Tracking")(0)("ServiceType").ToString())
    End Sub

    Private Shared Function NetSuiteStore() As netsuite
        Dim ns As New netsuite("TSTDRV2207311")
        ns.email = "shipping@harborline.example" : ns.password = "Tide-Pack-2207"
        ns.appid = "7A1C3E52-94B0-4D6F-8E21-5C0B9F3D6A74"
        Return ns
    End Function

    <Fact>
    Public Sub NetSuitePendingFulfilmentOrdersAreFound()
        Dim ids = NetSuiteStore().getorders(Now).records.Where(Function(r) r IsNot Nothing).Select(Function(r) r.orderid).ToList()
        Assert.Contains("8847", ids)          ' SO10415, pending fulfilment
        Assert.DoesNotContain("8850", ids)    ' SO10417, pending approval
        Assert.DoesNotContain("8838", ids)    ' SO10409, already fulfilled
    End Sub

    <Fact>
    Public Sub NetSuiteFulfilmentIsPostedForThePickedLinesWithThePackageWeightInPounds()
        Dim f = Session.Main()
        Dim ns = NetSuiteStore()
        Dim order = ns.getorders(Now).records.First(Function(r) r IsNot Nothing AndAlso r.orderid = "8841")
        UI.Run(Sub()
                   f.txtLbs.Text = "2" : f.txtOzs.Text = "8"
                   Dim pick As New frmnsShip
                   pick.Show()
                   pick.showorder(ns, order.orderid)
                   pick.lstalldetails.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "Milk pitcher 20 oz").Selected = False
                   Call New ecommerce().updatetracking(order, "1Z999AA10123456784", "UPS", "Ground")
               End Sub)
        Dim posted = CType(RunData("netsuite.json")("fulfillments"), JArray).Last
        Assert.Equal("8841", posted("createdFrom").ToString)
        Assert.Equal(2.5, CDbl(posted("packages")(0)("packageWeight")))
        Assert.Equal("1Z999AA10123456784", posted("packages")(0)("packageTrackingNumber").ToString)
        Assert.Equal({"Espresso cups, set of 6", "Tamper, 58 mm"}, posted("lines").Select(Function(l) l("item").ToString()))
    End Sub
End Class
