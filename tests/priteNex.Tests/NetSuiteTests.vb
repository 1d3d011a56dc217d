Imports Newtonsoft.Json.Linq

''' <summary>
''' A NetSuite fulfilment: only the lines picked in frmnsShip are shipped, with the main window's
''' package weight in pounds, against the SuiteTalk stand-in.
''' </summary>
Public Class NetSuiteTests
    ''' <summary>
    ''' Account, credentials and app id are the same values the NetSuite row of StoresTests types
    ''' into the store form.
    ''' </summary>
    Private Shared Function Store() As netsuite
        Dim ns As New netsuite("TSTDRV2207311")
        ns.email = "shipping@harborline.example" : ns.password = "Tide-Pack-2207"
        ns.appid = "7A1C3E52-94B0-4D6F-8E21-5C0B9F3D6A74"
        Return ns
    End Function

    <Fact>
    Public Sub FulfilmentIsPostedForThePickedLinesWithThePackageWeightInPounds()
        Dim f = Session.Main()
        ' Restores netsuite.json so that fulfillments written by an earlier run cannot break the
        ' Single check below.
        ResetRunData("netsuite.json")
        Dim ns = Store()
        ' The null check skips empty entries in records before orderid is compared.
        Dim order = ns.getorders(Now).records.First(Function(r) r IsNot Nothing AndAlso r.orderid = "8841")
        UI.Messages.Clear()
        UI.Run(Sub()
                   ' 2 lb 8 oz must be posted as 2 + 8/16 = 2.5 lb, the packageWeight checked
                   ' below.
                   f.txtLbs.Text = "2" : f.txtOzs.Text = "8"
                   ' With the line picker closed nothing is posted, and the user is told.
                   Call New ecommerce().updatetracking(order, "1Z999AA10123456784", "UPS", "Ground")
                   Assert.Contains(UI.Messages, Function(m) m.Contains("Tracking number could not be posted to netSuite"))
                   Dim pick As New frmnsShip
                   pick.Show()
                   pick.showorder(ns, order.orderid)
                   ' Unpicks the milk pitcher line, so only the lines still selected, the cups and
                   ' the tamper, may appear in the posted fulfillment.
                   pick.lstalldetails.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "Milk pitcher 20 oz").Selected = False
                   Call New ecommerce().updatetracking(order, "1Z999AA10123456784", "UPS", "Ground")
               End Sub)
        ' Single also proves that the first call, made with the picker closed, wrote no
        ' fulfillment.
        Dim posted = CType(JObject.Parse(IO.File.ReadAllText(RunFile("netsuite.json")))("fulfillments"), JArray).Single
        Assert.Equal("8841", posted("createdFrom").ToString)
        Assert.Equal(2.5, CDbl(posted("packages")(0)("packageWeight")))
        Assert.Equal("1Z999AA10123456784", posted("packages")(0)("packageTrackingNumber").ToString)
        Assert.Equal({"Espresso cups, set of 6", "Tamper, 58 mm"}, posted("lines").Select(Function(l) l("item").ToString()))
    End Sub

    <Fact>
    Public Sub EachPendingOrderIsCountedOnce()
        ResetRunData("netsuite.json")
        ' Count is given the current time as a string, and two pending orders are expected after
        ' the reset.
        Assert.Equal(2, Store().count(CStr(Now)))
    End Sub
End Class
