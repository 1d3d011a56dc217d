Imports System.Data.SqlClient
Imports System.Text

Imports System.Xml
Imports System.Net
Imports System.IO
Namespace ctl_ups
''' <summary>
''' Groups the shipping-service calls used by the program. Public functions build request XML, send
''' it through one of the HTTP helpers below, and return the raw or reduced response text; the
''' license flow also records the new account through stored procedures. Most public functions
''' report failure by returning an error message or Nothing instead of throwing, so callers must
''' inspect the returned text.
''' </summary>
Public Class zenverixForUps

    ''' <summary>
    ''' When True, the license agreement and license requests send the alternate developer license
    ''' value instead of the default one.
    ''' </summary>
    Public isDAP As Boolean = False

    Private aDecTab(255) As Short     ' decoding translation table

    ' translation table
    Private Const sEncTab As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/"

    ''' <summary>
    ''' Keyed by the two-digit service code with the description as the item, because Collection.Add
    ''' takes the item first and the key second; serviceCodes("03") returns "Ground", and adding the
    ''' same key twice throws.
    ''' </summary>
    Public serviceCodes As New Collection


    ''' <summary>
    ''' Read by PostXML to send ShipConfirm, ShipAccept and Void calls to the test host when True;
    ''' postxmlTM overwrites it with False on every call.
    ''' </summary>
    Public btest As Boolean

    ''' <summary>
    ''' Fills serviceCodes with twelve entries whose insertion order is not numeric, so lookups
    ''' should go by key rather than by position.
    ''' </summary>
    Public Sub New()
        serviceCodes.Add("Next Day Air", "01")
        serviceCodes.Add("2nd Day Air", "02")
        serviceCodes.Add("Ground", "03")
        serviceCodes.Add("3 Day Select", "12")
        serviceCodes.Add("Next Day Air Saver", "13")
        serviceCodes.Add("Next Day Air Early", "14")
        serviceCodes.Add("2nd Day Air A.M.", "59")
        serviceCodes.Add("Worldwide Express", "07")
        serviceCodes.Add("Worldwide Expedited", "08")
        serviceCodes.Add("Standard", "11")
        serviceCodes.Add("Worldwide Express Plus", "54")
        serviceCodes.Add("UPS Saver", "65")
    End Sub

    Private Function execrec(ByVal ssql As String, ByVal ParamArray values() As Object) As SqlClient.SqlDataReader
        Dim thisrec As SqlClient.SqlDataReader
        Dim con As SqlClient.SqlConnection = New SqlClient.SqlConnection("workstation id=ZENVERIX;packet size=4096;user id=YOUR_DB_USER;data source=rates-db.example;persist security info=False;initial catalog=ratesaccess;password=YOUR_DB_PASSWORD")
        con.Open()
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(ssql, con)
        For i As Integer = 0 To values.Length - 1
            ' Example: execrec("exec sp_getuser @p0,@p1", "u1", "x") binds @p0 = "u1" and @p1 =
            ' "x".
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
        thisrec = cmd.ExecuteReader(CommandBehavior.CloseConnection)
        cmd = Nothing
        Return thisrec
    End Function
    Private Sub exec(ByVal ssql As String, ByVal ParamArray values() As Object)
        Dim con As SqlClient.SqlConnection = New SqlClient.SqlConnection("workstation id=ZENVERIX;packet size=4096;user id=YOUR_DB_USER;data source=rates-db.example;persist security info=False;initial catalog=ratesaccess;password=YOUR_DB_PASSWORD")
        con.Open()
        Dim cmd As SqlClient.SqlCommand = New SqlClient.SqlCommand(ssql, con)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
        cmd.ExecuteNonQuery()
        cmd = Nothing
        con.Close()
    End Sub

    ''' <summary>
    ''' Decodes the base64 text with the system default code page and writes it as one line to
    ''' Filename1, making sure it ends with a semicolon. Returns the file name on success, or the
    ''' runtime error description if any step fails.
    ''' </summary>
    Private Function decodeBase64(ByVal image, ByVal Filename1, ByRef filesize) As String
        On Error GoTo oops
        Dim sDecTab As String = sEncTab

        Dim result As String
        result = System.Text.Encoding.Default.GetString(Convert.FromBase64String(image))
        Dim fileNumber As Integer = FreeFile()
        FileOpen(fileNumber, Filename1, OpenMode.Output)
        ' PrintLine adds a line break after this, so the file ends with ";" followed by a newline.
        If result.EndsWith(";") = False Then
            result = result & ";"
        End If

        PrintLine(fileNumber, result)

        FileClose(fileNumber)
        Return Filename1
oops:
        Return Err.Description
    End Function

    ''' <summary>
    ''' Looks the user up through sp_getuser and returns the first column of the first row. If no
    ''' row comes back, reading column 0 throws, and the caller receives the error message wrapped
    ''' in a DEKforUPS ERROR element instead.
    ''' </summary>
    Public Function login(ByVal user As String, ByVal passcode As String)
        Dim result As Object

        Try
            Dim Rec = execrec("exec sp_getuser @p0,@p1", user, passcode)
            Rec.Read()
            result = Rec(0)
            Rec.Close()


        Catch em As Exception
            result = "<DEKforUPS><ERROR>" & em.Message & "</ERROR></DEKforUPS>"
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Builds a single-package international rate request from the pounds, ounces and escaped
    ''' country name and returns the service's raw reply. Because the query string starts with
    ''' "API=IntlRate", sendXml posts it to the plain production endpoint; a failed post yields
    ''' Nothing.
    ''' </summary>
    Public Function getInternationalusps(ByVal service As String, ByVal FromZip As String, ByVal ToZip As String, ByVal Weight As Integer, ByVal Residential As String, ByVal ServiceCode As String _
                                 , ByVal RateOrShop As String, ByVal OverSize As Short, ByVal l As Short, ByVal w As Short, ByVal h As Short, ByVal ozs As Short, ByVal Country As String) As Object

        Dim UserId As String = "USERID=""YOUR_USPS_USERID"" PASSWORD=""YOUR_USPS_PASSWORD"""

        Dim sXmlRequest As String = "<IntlRateRequest " + UserId + ">"

        sXmlRequest = sXmlRequest & "<Package ID='0'>"

        sXmlRequest = sXmlRequest & "<Pounds>" & Weight & "</Pounds>"

        sXmlRequest = sXmlRequest & "<Ounces>" & ozs & "</Ounces>"
        sXmlRequest = sXmlRequest & "<MailType>Package</MailType>"

        sXmlRequest = sXmlRequest & "<Country>" & xmlText(Country) & "</Country>"
        sXmlRequest = sXmlRequest & "</Package>"
        sXmlRequest = sXmlRequest & "</IntlRateRequest>"

        ' Country is the only free text in the request and has been escaped by xmlText; the weight
        ' values are numbers.
        Dim sReq As String = "API=IntlRate&XML=" & sXmlRequest


        Dim sResponse As String = sendXml(sReq)

        Return sResponse

    End Function

    ''' <summary>
    ''' Asks the priority mail service for the delivery estimate from a fixed origin ZIP to tozip
    ''' and returns the raw reply with an encoded superscript trademark markup removed. If sendXml
    ''' fails it returns Nothing, Replace then throws, and the catch makes the function return an
    ''' empty string.
    ''' </summary>
    Public Function getdaystodeliver(ByVal tozip As String) As String
        Try


            Dim UserId As String = "USERID=""YOUR_USPS_USERID"" PASSWORD=""YOUR_USPS_PASSWORD"""

            Dim sXmlRequest As String
            Dim fromip As String
            fromip = "08332"

            sXmlRequest = "<PriorityMailRequest " + UserId + ">" + vbCrLf + "<OriginZip>" + fromip + "</OriginZip>" + vbCrLf + "<DestinationZip>" + xmlText(tozip) + "</DestinationZip> " + vbCrLf + "</PriorityMailRequest>"

            Dim sReq As String = "API=PriorityMail&XML=" & sXmlRequest


            Dim sResponse As String = sendXml(sReq)

            Dim xml As New XmlDocument

            ' The pattern is the entity-encoded form of a sup element wrapping the trademark
            ' character, so it matches only text that arrives escaped inside the reply.
            sResponse = sResponse.Replace("&lt;sup&gt;&#8482;&lt;/sup&gt;", "")

            Return sResponse
        Catch ex As Exception
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' Sends an access document and an address validation document in one body to the "AV" path. It
    ''' then returns a small ZENVERIXValidateResponse XML holding the first ResponseStatusCode as
    ''' Success and, when present, the first ErrorDescription as Error. Any failure makes the outer
    ''' catch return Nothing, including a transport error whose message cannot be parsed as XML.
    ''' </summary>
    Public Function UPSValidate(ByVal City As String, ByVal YourState As String, ByVal Zip As String)
        Try
            Dim sXMLAddress As XmlDocument
            Dim xml As XmlDocument
            Dim dom = New XmlDocument
            ' createXMLDocument fills xml through its ByRef parameter. Each AddNode call below
            ' attaches its child under the last element with the named parent tag, so a parent
            ' such as Request must be added before its own children.
            createXMLDocument("AccessRequest", xml)
            AddNode(xml, "AccessRequest", "", "", "xml:lang", "en-us")
            AddNode(xml, "AccessRequest", "AccessLicenseNumber", "YOUR_UPS_ACCESS_LICENSE")
            AddNode(xml, "AccessRequest", "UserId", "YOUR_UPS_USER")
            AddNode(xml, "AccessRequest", "Password", "YOUR_UPS_PASSWORD")
            createXMLDocument("AddressValidationRequest", sXMLAddress)
            AddNode(sXMLAddress, "AddressValidationRequest", "Request", "EMPTY_NODE")
            AddNode(sXMLAddress, "AddressValidationRequest", "Address", "EMPTY_NODE")
            AddNode(sXMLAddress, "Request", "TransactionReference", "EMPTY_NODE")
            AddNode(sXMLAddress, "TransactionReference", "CustomerContext", "Validating Address")
            AddNode(sXMLAddress, "TransactionReference", "XpciVersion", "1.0001")
            AddNode(sXMLAddress, "Request", "RequestAction", "AV")
            ' An empty text value sends AddNode down its attribute branch, which returns False
            ' when no attribute name is given, so no RequestOption element is created.
            AddNode(sXMLAddress, "Request", "RequestOption", "")
            AddNode(sXMLAddress, "Address", "City", City)
            AddNode(sXMLAddress, "Address", "State", YourState)
            AddNode(sXMLAddress, "Address", "PostalCode", Zip)
            ' The body is the access document's markup followed directly by the request document's
            ' markup, each with its own leading instruction.
            Dim sXML = xml.OuterXml & sXMLAddress.OuterXml
            Dim sresponse As String
            ' PostXML sets sresponse only on success. The value it returns, which is assigned
            ' here, is the exception message on failure, and LoadXml then rejects that message.
            sresponse = PostXML(sXML, "AV", sresponse)
            fileExt = Now.Year & Now.Month & Now.Day & Hour(Now) & Minute(Now) & Second(Now) & ".xml"
            dom = New XmlDocument
            dom.LoadXml(sresponse)

            Dim XList = dom.GetElementsByTagName("ResponseStatusCode")
            Dim xNode = XList.Item(0)
            Dim xdom As New XmlDocument
            createXMLDocument("ZENVERIXValidateResponse", xdom)
            AddNode(xdom, "ZENVERIXValidateResponse", "Success", xNode.InnerText)
            ' A reply without ErrorDescription makes Item(0) Nothing; the resulting
            ' NullReferenceException is swallowed, so only Success is returned.
            Try
                XList = dom.GetElementsByTagName("ErrorDescription")
                xNode = XList.Item(0)
                AddNode(xdom, "ZENVERIXValidateResponse", "Error", xNode.InnerText)
            Catch
            End Try
            Return xdom.OuterXml
        Catch
        End Try

    End Function
    ''' <summary>
    ''' Builds a single-address verify request and returns the raw reply or the exception message.
    ''' a2 is written to Address1 and A1 to Address2. Every text field goes through xmlText, and
    ''' Zip4 is sent empty.
    ''' </summary>
    Public Function validateaddress(ByVal Firm As String, ByVal A1 As String, ByVal a2 As String, ByVal city As String, ByVal state As String, ByVal Zip As String)
        Dim UserId As String = "USERID=""YOUR_USPS_USERID"" PASSWORD=""YOUR_USPS_PASSWORD"""
        Try
            Dim sXmlRequest As String = "<AddressValidateRequest  " + UserId + ">"
            sXmlRequest = sXmlRequest & "<Address  ID='0'>"
            sXmlRequest = sXmlRequest & "<FirmName>" + xmlText(Firm) + "</FirmName>"
            sXmlRequest = sXmlRequest & "<Address1>" + xmlText(a2) + "</Address1>"
            sXmlRequest = sXmlRequest & "<Address2>" + xmlText(A1) + "</Address2>"
            sXmlRequest = sXmlRequest & "<City>" + xmlText(city) + "</City>"
            sXmlRequest = sXmlRequest & "<State>" + xmlText(state) + "</State>"
            sXmlRequest = sXmlRequest & "<Zip5>" + xmlText(Zip) + "</Zip5>"
            sXmlRequest = sXmlRequest & "<Zip4></Zip4>"
            sXmlRequest = sXmlRequest & "</Address>"
            sXmlRequest = sXmlRequest & "</AddressValidateRequest>"
            ' The "API=Verify" prefix makes sendXml use the secure endpoint.
            Dim sReq As String = "API=Verify&XML=" & sXmlRequest
            Dim sResponse As String = sendXml(sReq)
            Return sResponse
        Catch ex As Exception
            Return ex.Message

        End Try

    End Function
    ''' <summary>
    ''' Escapes the XML-special characters so caller text cannot break the request markup;
    ''' "A&amp;B&lt;C" becomes "A&amp;amp;B&amp;lt;C", and Nothing becomes an empty string.
    ''' </summary>
    Private Function xmlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return System.Security.SecurityElement.Escape(value)
    End Function
    ''' <summary>
    ''' Posts the query string as ASCII bytes and decodes the reply as ASCII, so characters outside
    ''' ASCII become "?" in both directions. Requests starting with "API=Rate" or "API=IntlRate" go
    ''' to the plain production endpoint, and all others go to the secure one. Any exception makes
    ''' the function return Nothing.
    ''' </summary>
    Private Function sendXml(ByVal sXml As String) As String
        Try
            Dim client As New WebClient()
            Dim result As Byte()
            If sXml.StartsWith("API=Rate") Or sXml.StartsWith("API=IntlRate") Then

                result = client.UploadData("http://production.shippingapis.com/shippingapi.dll", "POST", System.Text.ASCIIEncoding.ASCII.GetBytes(sXml))
            Else
                result = client.UploadData("https://secure.shippingapis.com/shippingapi.dll", "POST", System.Text.ASCIIEncoding.ASCII.GetBytes(sXml))
            End If

            Dim sResponse As String = System.Text.ASCIIEncoding.ASCII.GetString(result)
            client.Dispose()
            client = Nothing
            Return sResponse
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Follows the same post-and-decode steps as sendXml, but always posts to one fixed test
    ''' endpoint instead of choosing by API name.
    ''' </summary>
    Private Function sendXmltEST(ByVal sXml As String) As String
        Try
            Dim client As New WebClient()
            Dim result As Byte()
            result = client.UploadData("http://56.0.134.43/shippingapitEST.dll", "POST", System.Text.ASCIIEncoding.ASCII.GetBytes(sXml))
            Dim sResponse As String = System.Text.ASCIIEncoding.ASCII.GetString(result)
            client.Dispose()
            client = Nothing
            Return sResponse
        Catch ex As Exception

        End Try

    End Function
    ''' <summary>
    ''' Runs account setup in two stages. First it requests an access license, embedding the
    ''' agreement text from a separate getLicenseAgreement round trip, and reads the
    ''' AccessLicenseNumber from the reply. Then it submits a registration through the wsupsReg
    ''' proxy with that number in the security header. If the registration status says Success, the
    ''' account is stored with sp_createuser and the sp_getuser result is returned. Exceptions
    ''' return the message plus the stack trace, with line breaks turned into br tags.
    ''' </summary>
    Public Function sendLicenseRequest(ByVal txtCompanyName As String, ByVal txtWebSite As String, ByVal txtAccountNbr As String, ByVal txtStreetAddress As String, ByVal txtCity As String, ByVal txtState As String, ByVal txtZip As String, ByVal txtContactName As String, ByVal txtTitle As String, ByVal txtEmailAddress As String, ByVal txtPhone As String, ByVal myLicense As String, ByVal controllerid As String, ByVal invnumber As String, ByVal invamount As String, ByVal invdate As String)
        Try

            Dim sResult As String
            Dim xml As XmlDocument
            createXMLDocument("AccessLicenseRequest", xml)
            AddNode(xml, "AccessLicenseRequest", "", "", "xml:lang", "en-us")

            AddNode(xml, "AccessLicenseRequest", "Request", "EMPTY_NODE")
            AddNode(xml, "AccessLicenseRequest", "CompanyName", txtCompanyName)
            AddNode(xml, "AccessLicenseRequest", "Address", "EMPTY_NODE")
            AddNode(xml, "AccessLicenseRequest", "PrimaryContact", "EMPTY_NODE")
            AddNode(xml, "AccessLicenseRequest", "CompanyURL", txtWebSite)
            AddNode(xml, "AccessLicenseRequest", "ShipperNumber", txtAccountNbr)
            ' IIf evaluates both strings, but only the one chosen by isDAP goes into the request.
            AddNode(xml, "AccessLicenseRequest", "DeveloperLicenseNumber", IIf(isDAP, "YOUR_DAP_DEVELOPER_LICENSE", "YOUR_DEVELOPER_LICENSE"))
            AddNode(xml, "AccessLicenseRequest", "AccessLicenseProfile", "EMPTY_NODE")
            AddNode(xml, "AccessLicenseRequest", "OnLineTool", "EMPTY_NODE")
            AddNode(xml, "AccessLicenseRequest", "ClientSoftwareProfile", "EMPTY_NODE")
            AddNode(xml, "Request", "TransactionReference", "EMPTY_NODE")
            AddNode(xml, "Request", "RequestAction", "AccessLicense")
            AddNode(xml, "Request", "RequestOption", "AllTools")
            AddNode(xml, "TransactionReference", "CustomerContext", "License Test")
            AddNode(xml, "TransactionReference", "XpciVersion", "1.0001")
            AddNode(xml, "Address", "AddressLine1", txtStreetAddress)
            AddNode(xml, "Address", "City", txtCity)
            AddNode(xml, "Address", "StateProvinceCode", UCase(txtState))
            AddNode(xml, "Address", "PostalCode", txtZip)
            AddNode(xml, "Address", "CountryCode", "US")
            AddNode(xml, "PrimaryContact", "Name", txtContactName, , "</Name>")
            AddNode(xml, "PrimaryContact", "Title", txtTitle)
            AddNode(xml, "PrimaryContact", "EMailAddress", txtEmailAddress)
            Dim sphone As String = txtPhone
            ' Strips common phone punctuation, so "(555) 123-4567" becomes "5551234567".
            sphone = sphone.Replace("-", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "")
            AddNode(xml, "PrimaryContact", "PhoneNumber", sphone)
            AddNode(xml, "AccessLicenseProfile", "CountryCode", "US")
            AddNode(xml, "AccessLicenseProfile", "LanguageCode", "EN")
            ' If the agreement request fails, getLicenseAgreement returns text starting with
            ' "ERROR:", and that text is what gets embedded here.
            AddNode(xml, "AccessLicenseProfile", "AccessLicenseText", getLicenseAgreement)
            AddNode(xml, "OnLineTool", "ToolID", "ShipXML")
            AddNode(xml, "OnLineTool", "ToolVersion", "1.0")
            AddNode(xml, "ClientSoftwareProfile", "SoftwareInstaller", "yes")
            AddNode(xml, "ClientSoftwareProfile", "SoftwareProductName", "DEKUPS")
            AddNode(xml, "ClientSoftwareProfile", "SoftwareVersionNumber", "1.0")
            AddNode(xml, "ClientSoftwareProfile", "SoftwareProvider", "ZENVERIX Consulting")
            sResult = ""
            ' The reply arrives only through the ByRef sResult. On a transport failure it stays
            ' empty, LoadXml throws, and control ends in the catch.
            PostXML(xml.OuterXml, "License", sResult)
            xml.LoadXml(sResult)
            Dim Pass As String

            Dim xNode As XmlNode
            ' Takes the first AccessLicenseNumber anywhere in the reply; if none exists, Item(0)
            ' is Nothing and the resulting exception ends in the catch.
            Pass = xml.GetElementsByTagName("AccessLicenseNumber").Item(0).InnerText

            ' ChildNodes(1) is the document's second top-level node. The loop checks the children
            ' of that node's first child, and a match there replaces the value found above.
            For Each xNode In xml.ChildNodes(1).ChildNodes.Item(0).ChildNodes
                If xNode.Name = "AccessLicenseNumber" Then
                    Pass = xNode.InnerText
                End If
            Next
            Dim upsid1 As String

            ' Joins the timestamp parts without padding into a digit string that serves as the
            ' registration user name, the stored user id and the lookup key below.
            upsid1 = Now.Year & Now.Month & Now.Day & Hour(Now) & Minute(Now) & Second(Now)

            ' The proxy carries its own security header: token1 holds the license number from the
            ' first stage, and token2 holds the fixed user credentials.
            Dim objReg As New wsupsReg.RegisterMgrAcctService, regreq As New wsupsReg.RegisterRequest

            objReg.Url = "https://onlinetools.ups.com/webservices/Registration"
            regreq.Username = upsid1
            regreq.Password = "password"
            regreq.CompanyName = txtCompanyName
            regreq.Title = ""
            Dim accessholder As New wsupsReg.UPSSecurity
            Dim token1 As New wsupsReg.UPSSecurityServiceAccessToken
            Dim token2 As New wsupsReg.UPSSecurityUsernameToken
            token1.AccessLicenseNumber = Pass

            accessholder.ServiceAccessToken = token1
            token2.Username = "YOUR_UPS_USER"
            token2.Password = "YOUR_UPS_PASSWORD"
            accessholder.UsernameToken = token2
            objReg.UPSSecurityValue = accessholder
            ' createXMLDocument replaces xml with a new document here, so the earlier license
            ' reply is no longer reachable through it.
            createXMLDocument("RegistrationRequest", xml)
            AddNode(xml, "RegistrationRequest", "", "", "xml:lang", "en-us")
            AddNode(xml, "RegistrationRequest", "Request", "EMPTY_NODE")
            AddNode(xml, "Request", "TransactionReference", "EMPTY_NODE")
            AddNode(xml, "TransactionReference", "CusomerContext", "REGISTRATION")
            AddNode(xml, "TransactionReference", "XpciVersion", "1.0001")
            AddNode(xml, "Request", "RequestAction", "Register")
            AddNode(xml, "Request", "RequestOption", "suggest")
            AddNode(xml, "RegistrationRequest", "UserId", upsid1)
            AddNode(xml, "RegistrationRequest", "Password", "YOUR_REGISTRATION_PASSWORD")
            AddNode(xml, "RegistrationRequest", "RegistrationInformation", "EMPTY_NODE")
            AddNode(xml, "RegistrationInformation", "UserName", txtContactName)
            AddNode(xml, "RegistrationInformation", "CompanyName", txtCompanyName)
            ' As with other empty values, this call adds no Title element.
            AddNode(xml, "RegistrationInformation", "Title", "")
            regreq.Address = New wsupsReg.AddressType
            Dim addressline As String() = {txtStreetAddress}
            regreq.Address.AddressLine = addressline
            regreq.Address.City = txtCity
            regreq.Address.StateProvinceCode = txtState
            regreq.Address.PostalCode = txtZip
            regreq.CustomerName = txtContactName
            AddNode(xml, "RegistrationInformation", "Address", "EMPTY_NODE")
            AddNode(xml, "Address", "AddressLine1", txtStreetAddress)
            AddNode(xml, "Address", "City", txtCity)
            AddNode(xml, "Address", "StateProvinceCode", UCase(txtState))
            AddNode(xml, "Address", "PostalCode", txtZip)
            AddNode(xml, "Address", "CountryCode", "US")
            regreq.PhoneNumber = txtPhone
            regreq.EmailAddress = txtEmailAddress
            regreq.ShipperAccount = New wsupsReg.ShipperAccountType
            regreq.ShipperAccount.AccountNumber = txtAccountNbr
            regreq.ShipperAccount.CountryCode = "US"
            regreq.ShipperAccount.AccountName = "For Panda"
            regreq.ShipperAccount.PostalCode = txtZip
            regreq.NotificationCode = "00"
            regreq.Address.CountryCode = "US"

            AddNode(xml, "RegistrationInformation", "PhoneNumber", txtPhone)
            AddNode(xml, "RegistrationInformation", "EMailAddress", txtEmailAddress)
            AddNode(xml, "RegistrationInformation", "ShipperNumber", txtAccountNbr)
            AddNode(xml, "RegistrationInformation", "PickupPostalCode", txtZip)
            AddNode(xml, "RegistrationInformation", "PickupCountryCode", "US")
            Dim invoiceinfo As New wsupsReg.InvoiceInfoType

            invoiceinfo.ControlID = controllerid
            invoiceinfo.CurrencyCode = "USD"
            invoiceinfo.InvoiceAmount = invamount
            invoiceinfo.InvoiceDate = invdate
            invoiceinfo.InvoiceNumber = invnumber

            regreq.ShipperAccount.InvoiceInfo = invoiceinfo
            regreq.SuggestUsernameIndicator = "N"
            ' Uses the first address that the local host name resolves to as the end-user IP.
            regreq.EndUserIPAddress = Dns.GetHostByName(Dns.GetHostName()).AddressList(0).ToString


            ' A SOAP fault or network error here throws and is reported by the catch as message
            ' and stack trace.
            Dim regresp As wsupsReg.RegisterResponse = objReg.ProcessRegister(regreq)
            sResult = regresp.Response.ResponseStatus.Description
            ' InStr returns a 1-based position, so any description containing "Success" counts as
            ' success.
            If InStr(sResult, "Success") > 0 Then
                ' The twelve values bind to @p0 through @p11 in this order, ending with the
                ' generated user id and the license number.
                exec("exec sp_createuser @p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11", txtCompanyName, txtWebSite, txtAccountNbr, txtStreetAddress, txtCity, txtState, txtZip, txtPhone, txtEmailAddress, txtContactName, upsid1, Pass)
                ' Reads the new record back by the user id and license number just stored,
                ' returning its first column.
                Dim rec = execrec("exec sp_getuser @p0,@p1", upsid1, Pass)
                rec.Read()
                sendLicenseRequest = rec(0)
                rec.Close()
            Else
                Dim xx As New XmlDocument
                xx.LoadXml(sResult)
                sendLicenseRequest = xx.GetElementsByTagName("ErrorDescription").Item(0).InnerText
                xx = Nothing
            End If
            xml = Nothing
            xNode = Nothing
        Catch em As Exception
            Return em.Message & em.StackTrace.Replace(vbCrLf, "<br>")

        End Try
    End Function

    ''' <summary>
    ''' Requests the license agreement text and returns it. After loading the reply, it finds the
    ''' top-level node named AccessLicenseAgreementResponse and takes the inner text of that node's
    ''' second child. If no such node exists, the result is Nothing; any runtime error returns
    ''' "ERROR:" plus its description.
    ''' </summary>
    Public Function getLicenseAgreement()
        On Error GoTo oops
        Dim sResult As String
        Dim xml2 As XmlDocument
        createXMLDocument("AccessLicenseAgreementRequest", xml2)
        AddNode(xml2, "AccessLicenseAgreementRequest", "", "", "xml:lang", "en-us")
        AddNode(xml2, "AccessLicenseAgreementRequest", "Request", "EMPTY_NODE")
        AddNode(xml2, "AccessLicenseAgreementRequest", "DeveloperLicenseNumber", IIf(isDAP, "YOUR_DAP_DEVELOPER_LICENSE", "YOUR_DEVELOPER_LICENSE"))
        AddNode(xml2, "AccessLicenseAgreementRequest", "AccessLicenseProfile", "EMPTY_NODE")
        AddNode(xml2, "AccessLicenseAgreementRequest", "OnLineTool", "EMPTY_NODE")
        AddNode(xml2, "Request", "TransactionReference", "EMPTY_NODE")
        AddNode(xml2, "Request", "RequestAction", "AccessLicense")
        AddNode(xml2, "TransactionReference", "CustomerContext", "License Test")
        AddNode(xml2, "TransactionReference", "XpciVersion", "1.0001")
        AddNode(xml2, "AccessLicenseProfile", "CountryCode", "US")
        AddNode(xml2, "AccessLicenseProfile", "LanguageCode", "EN")
        AddNode(xml2, "OnLineTool", "ToolID", "ShipXML")
        AddNode(xml2, "OnLineTool", "ToolVersion", "1.0")

        ' PostXML both returns the reply and writes it to sResult through ByRef. On failure the
        ' return value is the exception message, which LoadXml rejects and the handler turns into
        ' an ERROR result.
        sResult = PostXML(xml2.OuterXml, "License", sResult)

        xml2.LoadXml(sResult)
        Dim x1 As XmlNode
        Dim rtext As String
        For Each x1 In xml2.ChildNodes
            If x1.Name = "AccessLicenseAgreementResponse" Then
                ' Index 1 is the second child, so the agreement text must stay in that position in
                ' the reply layout.
                rtext = x1.ChildNodes(1).InnerText
            End If
        Next
        getLicenseAgreement = rtext

        xml2 = Nothing
        x1 = Nothing
        Exit Function
oops:
        Return "ERROR:" & Err.Description

    End Function

    ''' <summary>
    ''' Builds an access document and an activity-level track request for one tracking number and
    ''' returns the raw reply text. PostXML sets rVal only on a successful post, so a transport
    ''' failure returns Nothing rather than an ERROR string. Only exceptions raised while building
    ''' the documents reach the catch.
    ''' </summary>
    Private Function GetTrackingInfo(ByVal sTrack As String) As String
        Try
            Dim xml As XmlDocument
            createXMLDocument("AccessRequest", xml)
            AddNode(xml, "AccessRequest", "", "", "xml:lang", "en-us")
            AddNode(xml, "AccessRequest", "AccessLicenseNumber", "YOUR_UPS_ACCESS_LICENSE")
            AddNode(xml, "AccessRequest", "UserId", "YOUR_UPS_USER")
            AddNode(xml, "AccessRequest", "Password", "YOUR_UPS_PASSWORD")

            Dim sXMLTrack As XmlDocument
            createXMLDocument("TrackRequest", sXMLTrack)
            AddNode(sXMLTrack, "TrackRequest", "", "", "xml:lang", "en-US")
            AddNode(sXMLTrack, "TrackRequest", "Request", "EMPTY_NODE")
            AddNode(sXMLTrack, "TrackRequest", "TrackingNumber", sTrack)
            AddNode(sXMLTrack, "Request", "RequestAction", "Track")
            AddNode(sXMLTrack, "Request", "RequestOption", "activity")

            Dim rVal As String
            PostXML(xml.OuterXml & sXMLTrack.OuterXml, "Track", rVal)
            GetTrackingInfo = rVal
            sXMLTrack = Nothing
            Dim xpci As XmlNode = Nothing

        Catch ex As Exception
            GetTrackingInfo = "ERROR:" & ex.Message

        End Try
    End Function
    ''' <summary>
    ''' Produces a document whose only element is an empty root named rootname, preceded by an xml
    ''' processing instruction, by serializing the element and reloading it as text. The document is
    ''' handed back through the ByRef xml and the function returns True; on any error it returns
    ''' False and leaves xml unchanged.
    ''' </summary>
    Private Function createXMLDocument(ByVal rootname As String, ByRef xml As XmlDocument) As Boolean
        On Error GoTo oops
        Dim dom As New XmlDocument
        Dim rootnode As XmlNode
        Dim root = dom.CreateElement(rootname)
        dom.LoadXml(root.OuterXml)
        rootnode = root
        Dim pi = dom.CreateProcessingInstruction("xml", " version='1.0'")
        ' This second load replaces the one above, putting the instruction text in front of the
        ' root markup.
        dom.LoadXml(pi.OuterXml & root.OuterXml)
        xml = dom
        Return True
oops:
        Return False
    End Function

    ''' <summary>
    ''' Adds either a child element or an attribute under the last element named strParentTag,
    ''' falling back to the document itself when no such element exists. Non-empty text creates an
    ''' element, with "EMPTY_NODE" meaning an element with no text. Empty text instead adds
    ''' attrName=attrValue to the parent and returns False if either is empty. Any error also
    ''' returns False.
    ''' </summary>
    Private Function AddNode(ByRef doc As XmlDocument, ByVal strParentTag As String, ByVal newTagName As String, _
            ByVal textString As String, Optional ByVal attrName As String = "", Optional ByVal attrValue As String = "")
        On Error GoTo oops
        Dim success = True

        Dim newNode As XmlNode
        Dim attr As XmlAttribute
        Dim textNode As XmlNode
        Dim xNode As XmlNode

        ' Locate the parent node tag to add a child element
        ' If locating multiple nodes, select the last in the list.
        Dim xList As XmlNodeList
        Dim rootnode = doc
        xList = doc.GetElementsByTagName(strParentTag)
        If xList.Count > 0 Then
            ' Choosing the last match means repeated tag names attach to the most recently added
            ' element, which is why build order matters in the callers.
            xNode = xList.Item(xList.Count - 1)
        Else
            ' Documents from createXMLDocument already have a root element, so appending another
            ' element to the document throws; a missing parent therefore ends in the handler and
            ' returns False.
            xNode = rootnode
        End If

        If StrComp(textString, "") <> 0 Then
            ' Add the new child
            newNode = doc.CreateNode(XmlNodeType.Element, newTagName, "")

            ' Add the text data to the child
            If StrComp(textString, "EMPTY_NODE") <> 0 Then
                newNode.InnerText = textString
            End If

            ' Save the new node
            xNode.AppendChild(newNode)
            Return True

        Else
            ' Example: AddNode(doc, "AccessRequest", "", "", "xml:lang", "en-us") sets xml:lang on
            ' the root. An empty text passed with no attribute arguments lands here and adds
            ' nothing.
            If StrComp(attrName, "") = 0 Or StrComp(attrValue, "") = 0 Then
                Return False
            Else
                attr = doc.CreateAttribute(attrName)
                attr.Value = attrValue
                xNode.Attributes.Append(attr)
                Return True
            End If
        End If
oops:
        Return False
    End Function


    Dim fileExt As String

    Private Const INTERNET_OPEN_TYPE_PRECONFIG As Integer = 0 ' use registry configuration
    Private Const INTERNET_OPEN_TYPE_DIRECT As Integer = 1 ' direct to net
    Private Const INTERNET_OPEN_TYPE_PROXY As Integer = 3 ' via named proxy
    Private Const INTERNET_INVALID_PORT_NUMBER As Integer = 0 ' use the protocol-specific default
    Private Const FTP_TRANSFER_TYPE_ASCII As Integer = &H1
    Private Const FTP_TRANSFER_TYPE_BINARY As Integer = &H2
    Private Const scUserAgent As String = "vb wininet"

    ''' <summary>
    ''' Posts the buffer with HttpWebRequest to the /ups.app/xml/ path named by strurl, with a
    ''' timeout in milliseconds (6000 by default), and returns the reply body or the exception
    ''' message. btest is forced to False at the start of each call, which also changes the shared
    ''' field for later PostXML calls. sresponse is never assigned here.
    ''' </summary>
    Private Function postxmlTM(ByVal sbuffer As String, ByVal strurl As String, Optional ByRef sresponse As String = "", Optional ByVal timeout As Integer = 6000) As String

        Dim UpsUserID As String = "YOUR_UPS_USER"
        Dim UpsPassword As String = "YOUR_UPS_PASSWORD"
        btest = False ' global variable to toggle test or live implemen test->"wwwcie.ups.com" Live->"onlinetools.ups.com"
        Dim Host As String

        ' The URL of the UPS server.
        If (strurl = "ShipConfirm") Or (strurl = "ShipAccept") Or (strurl = "Void") Then
            If btest = True Then
                Host = "wwwcie.ups.com"
            Else
                Host = "onlinetools.ups.com"
            End If
        Else
            Host = "onlinetools.ups.com"
        End If

        ' The path comes straight from strurl, so passing "Track" posts to the Track resource
        ' under /ups.app/xml/.
        Dim Path As String = "/ups.app/xml/" & strurl  ' The path to the UPS XML file containing the AccessRequest information.
        Dim nTimeOut As Long = CLng(6000)
        Dim ServerResponse As String
        Dim RequestType As String 'Used as header host and path extension
        If Len(Trim(strurl)) <> 0 Then RequestType = strurl

        Dim strlen As Long = Len(sbuffer)

        Dim TotalBytes As Integer = 0
        Dim ReadBytes As Integer = 0
        Dim ReadTotalBytes As Integer = 0
        ' ASCII encoding turns any non-ASCII character into "?", and ContentLength is taken from
        ' this byte array rather than from the string length.
        Dim datArray() As Byte = System.Text.Encoding.ASCII.GetBytes(sbuffer)
        Try


            Dim request As System.Net.HttpWebRequest = System.Net.WebRequest.Create("https://" & Host & Path)

            ' set the timeout of the request
            request.Method = "POST"
            request.Timeout = timeout
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = datArray.Length

            ' send the request
            Dim requestStream As Stream = request.GetRequestStream()

            requestStream.Write(datArray, 0, datArray.Length)
            requestStream.Close()
            ' wait for/get the response
            requestStream = request.GetResponse.GetResponseStream


            ' read the reponse
            Dim reader As StreamReader = New StreamReader(requestStream)


            Return reader.ReadToEnd

        Catch ex As Exception
            Return ex.Message
        End Try

    End Function

    ''' <summary>
    ''' Posts sBuffer to the /ups.app/xml/ path named by strUrl and returns the reply. ShipConfirm,
    ''' ShipAccept and Void go to the test host only when btest is True; everything else always goes
    ''' to the live host. On success the reply is also written to sResponse. On failure only the
    ''' return value is set, to the exception message, so callers reading sResponse see it
    ''' unchanged.
    ''' </summary>
    Private Function PostXML(ByVal sBuffer As String, ByVal strUrl As String, Optional ByRef sResponse As String = "") As String

        Dim UpsUserID As String = "YOUR_UPS_USER"
        Dim UpsPassword As String = "YOUR_UPS_PASSWORD"
        btest = btest ' global variable to toggle test or live implemen test->"wwwcie.ups.com" Live->"onlinetools.ups.com"
        Dim Host As String

        ' The URL of the UPS server. https://onlinetools.ups.com/ups.app/xml/ShipConfirm ShipAccept   
        If (strUrl = "ShipConfirm") Or (strUrl = "ShipAccept") Or (strUrl = "Void") Then
            If btest = True Then
                Host = "wwwcie.ups.com"
            Else
                Host = "onlinetools.ups.com"
            End If
        Else
            Host = "onlinetools.ups.com"
        End If

        Dim Path As String = "/ups.app/xml/" & strUrl  ' The path to the UPS XML file containing the AccessRequest information.
        Dim nTimeOut As Long = CLng(6000)
        Dim ServerResponse As String
        Dim RequestType As String 'Used as header host and path extension
        If Len(Trim(strUrl)) <> 0 Then RequestType = strUrl

        Dim nLen As Long = Len(sBuffer)

        Dim TotalBytes As Integer = 0
        Dim ReadBytes As Integer = 0
        Dim ReadTotalBytes As Integer = 0
        Try
            Dim client As New WebClient()
            ' Setting ServicePointManager.SecurityProtocol changes the TLS version for every later
            ' connection the process opens, not just this one.
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Dim dateToByte As System.Text.Encoding = System.Text.Encoding.ASCII
            Dim result As Byte() = client.UploadData("https://" & Host & Path, "POST", System.Text.ASCIIEncoding.ASCII.GetBytes(sBuffer))
            sResponse = System.Text.ASCIIEncoding.ASCII.GetString(result)
            PostXML = sResponse
            client.Dispose()
            client = Nothing
            Return sResponse
        Catch ex As Exception
            PostXML = ex.Message

        End Try

    End Function

    ''' <summary>
    ''' Converts each character's code to one byte, growing the array by one slot per character with
    ''' ReDim Preserve. A code above 255 overflows the Byte conversion, and the catch then lets the
    ''' function return Nothing. An empty string also yields Nothing, because the array is never
    ''' allocated.
    ''' </summary>
    Private Function getBytes(ByVal data As String) As Byte()
        Try
            Dim lIndex As Long = 0
            Dim datArray() As Byte
            For lIndex = 0 To data.Length - 1
                ReDim Preserve datArray(lIndex)
                datArray(lIndex) = AscW(data.Substring(lIndex, 1))
            Next
            Return datArray
        Catch ex As Exception
            Debug.Write(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Builds the result byte by byte with Chr, which maps each byte through the current ANSI code
    ''' page, and compares it with an ASCII decode that turns bytes above 127 into "?". Differing
    ''' positions are written to the debug output, and the Chr version is returned.
    ''' </summary>
    Private Function getString(ByVal data() As Byte) As String
        Try
            Dim sNewString As String
            sNewString = System.Text.ASCIIEncoding.ASCII.GetString(data)
            Dim lIndex As Long
            Dim sChString As String
            For lIndex = 0 To data.GetUpperBound(0)
                sChString = sChString & Chr(data(lIndex))
            Next lIndex
            Debug.WriteLine(("Do the strings match from old to new?" & sNewString) = sChString)

            If sNewString <> sChString Then
                'ID the problem area
                Dim lStndx As Long = sChString.Length
                For lIndex = 0 To lStndx - 1
                    If sChString.Substring(lIndex, 1) <> sNewString.Substring(lIndex, 1) Then
                        Debug.WriteLine("Diference at position " & lIndex & " old way: " & sChString.Substring(lIndex, 1) & "   NewWay:" & sNewString.Substring(lIndex, 1))
                    End If
                Next
            End If

            Return sChString
        Catch ex As Exception
            Debug.Write(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Appends one character per recursive call, decoding each byte with Chr; for {65, 66} starting
    ''' at 0 it returns "A" &amp; "B" = "AB". Starting past the last index throws inside, and the
    ''' empty catch turns that into a Nothing result. Long arrays need one stack frame per byte.
    ''' </summary>
    Private Function getstringRecusive(ByVal bData() As Byte, ByVal ipos As Long) As String
        Try
            If ipos < bData.GetUpperBound(0) Then
                getstringRecusive = Chr(bData(ipos)) & getstringRecusive(bData, ipos + 1)
            Else
                getstringRecusive = Chr(bData(ipos))
            End If
        Catch

        End Try


    End Function

    ''' <summary>
    ''' Appends the text, without a trailing line break, to upslog.xml in the current working
    ''' directory. Once the file exceeds 1024000 bytes it is closed, deleted and reopened empty
    ''' before writing. Failures are ignored.
    ''' </summary>
    Public Sub WriteFile(ByVal input As String)
        Dim fileNumber As Integer = FreeFile()
        Try
            FileOpen(fileNumber, "upslog.xml", OpenMode.Append, OpenAccess.ReadWrite)
            If LOF(fileNumber) > 1024000 Then
                FileClose(fileNumber)
                Try

                    Kill("upslog.xml")

                Catch ex As Exception
                End Try
                fileNumber = FreeFile()
                FileOpen(fileNumber, "upslog.xml", OpenMode.Append, OpenAccess.ReadWrite)

            End If

            Print(fileNumber, input)
        Catch ex As Exception

        Finally
            ' Closes whichever file number is current, which after the size rollover is the
            ' reopened one, since fileNumber was reassigned.
            FileClose(fileNumber)
        End Try
    End Sub
End Class
End Namespace
