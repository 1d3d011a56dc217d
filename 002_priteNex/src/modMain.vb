' Builds the JSON request bodies and address objects that the shipping form sends to remote
' services, reading most values straight from controls on the shared main form and from
' application settings. The module-level myapp and profile must be assigned before the builders
' run, because getRatesRequestJSON, getvoidreq and the address functions dereference them without
' checks. Outbound calls go either through the web-service proxy that setpandaenv points at a host
' chosen by machine name, or through calldekserver, which posts raw JSON and returns the reply
' text. The CSV and database helpers load rows into DataTables, and ReadCSV passes its table
' through an import-mapping dialog before returning it.
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Net
Imports lorrodex.ExtensionMethods
Imports Newtonsoft
Imports Newtonsoft.Json.Linq
Imports System.Linq
Imports System.Xml
Imports System.Drawing.Printing
Imports gma.System.Windows

Module modMain
    ''' <summary>
    ''' Main form instance that every builder here reads from; if it is Nothing, those calls throw
    ''' NullReferenceException.
    ''' </summary>
    Public myapp As frmMain
    Public myws As panda.shipping
    ''' <summary>
    ''' Account profile; getRatesRequestJSON and getvoidreq read its AC_BASE value, so it must be
    ''' loaded before either is called.
    ''' </summary>
    Public profile As JObject
    Friend myWebProxy As Net.WebProxy
    Friend mycred As Net.NetworkCredential
    Public com As comscale
    Public myecommerce As frmecommerce
    Public pagetoprint As String
    ''' <summary>
    ''' Calls the Windows spooler API to change the current user's default printer by name; it
    ''' returns False if the printer could not be set.
    ''' </summary>
    Public Declare Auto Function SetDefaultPrinter Lib "winspool.drv" (ByVal Name As String) As Boolean
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hWnd As Long, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Long
    Public pandaurl As String = "https://service.example/services/shipping.asmx"
    Structure mailtype
        ''' <summary>
        ''' Copies each argument to the field at the same position, so callers must pass values in
        ''' shape, content, weight, length, width, height, insurance, mailpiece, flat-rate, global,
        ''' active, service-code order.
        ''' </summary>
        Sub New(s As String, c As String, w As Integer, l As Double, wi As Double, h As Double, ins As Integer, mp As String, fr As Boolean, g As Boolean, a As Boolean, sc As String)
            shape = s
            content = c
            weight = w
            length = l
            width = wi
            height = h
            insurance = ins
            mailpiece = mp
            isflatrate = fr
            isglobal = g
            isactive = a
            servicecode = sc
        End Sub
        Public shape, content As String
        Public weight As Integer
        Public length, width, height As Double
        Public insurance As Integer
        Public mailpiece As String
        Public isflatrate As Boolean
        Public isglobal As Boolean
        Public isactive As Boolean
        Public servicecode As String

    End Structure
    Friend printed As Boolean = False
    ''' <summary>
    ''' Nested JSON keyed first by carrier and then by service name; the values mix bare JSON
    ''' numbers and quoted strings, so code reading them must convert them rather than assume a
    ''' numeric token.
    ''' </summary>
    Public classofmails As String = "{""USPS"":{  ""First Letter"": ""0.00"",  ""Priority FlatRateEnvelope"": 10.1,  ""Priority FlatRateLegalEnvelope"": 10.5,  ""Priority FlatRatePaddedEnvelope"": 11.12,  ""Express Letter"": ""16.16"",  ""Express FlatRateEnvelope"": 34.14,  ""Express FlatRatePaddedEnvelope"": 35.58,  ""Express FlatRateLegalEnvelope"": 35.58,  ""First Parcel"": ""3.19"",  ""Priority SmallFlatRateBox"": ""5.25"",  ""Priority LargeParcel"": ""6.51"",  ""Priority IrregularParcel"": ""6.51"",  ""Priority Parcel"": ""6.51"",  ""ParcelPost Parcel"": ""6.60"",  ""ParcelPost LargeParcel"": ""6.73"",  ""Priority RegionalRateBoxA"": ""10.72"",  ""Priority MediumFlatRateBox"": ""12.02"",  ""Priority LargeFlatRateBox"": ""15.80"",  ""Priority RegionalRateBoxB"": ""17.03"",  ""Express Parcel"": ""29.75"",  ""Express MediumFlatRateBox"": ""44.95"",  ""Priority RegionalRateBoxC"": ""48.18"",  ""ParcelPost OversizedParcel"": ""132.29""},""FEDEX"":{""FIRST_OVERNIGHT"":""93.51"",""PRIORITY_OVERNIGHT"":""25.73"",""STANDARD_OVERNIGHT"":""56.67"",""FEDEX_2_DAY_AM"":""27.52"",""FEDEX_2_DAY"":""23.93"",""FEDEX_EXPRESS_SAVER"":""18.89"",""FEDEX_GROUND"":""8.21""},""UPS"": {  ""03 - UPS GROUND"": ""8.25"",  ""12 - UPS 3-DAY SELECT®"": ""18.43"",  ""59 - UPS 2ND DAY AIR A.M.®"": ""27.45"",  ""02 - UPS 2ND DAY AIR®"": ""23.87"",  ""13 - UPS NEXT DAY AIR SAVER®"": ""56.76"",  ""14 - UPS NEXT DAY AIR EARLY® AM"": ""95.65"",  ""01 - UPS NEXT DAY AIR®"": ""62.65"",  ""11 - UPS Standard"": ""1.00"",  ""07 - UPS Worldwide Express"": ""1.00"",  ""54 - UPS Worldwide Express Plus"": ""1.00"",  ""08 - UPS Worldwide Expidited"": ""1.00"",  ""65 - UPS Worldwide Saver"": ""1.00""},""Panda UPS"": {  ""03 - UPS GROUND"": ""8.25"",  ""12 - UPS 3-DAY SELECT®"": ""18.43"",  ""59 - UPS 2ND DAY AIR A.M.®"": ""27.45"",  ""02 - UPS 2ND DAY AIR®"": ""23.87"",  ""13 - UPS NEXT DAY AIR SAVER®"": ""56.76"",  ""14 - UPS NEXT DAY AIR EARLY® AM"": ""95.65"",  ""01 - UPS NEXT DAY AIR®"": ""62.65"",  ""11 - UPS Standard"": ""1.00"",  ""07 - UPS Worldwide Express"": ""1.00"",  ""54 - UPS Worldwide Express Plus"": ""1.00"",  ""08 - UPS Worldwide Expidited"": ""1.00"",  ""65 - UPS Worldwide Saver"": ""1.00""} }"
    ''' <summary>
    ''' Forces TLS 1.2 for every later HttpWebRequest and web-service call in the process, not only
    ''' this proxy, because ServicePointManager is process-wide. It also rewrites the module-level
    ''' pandaurl, so other readers of that field see the chosen host.
    ''' </summary>
    Public Function setpandaenv(ws As priteNex.panda.shipping) As panda.shipping
        Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        ' One specific machine name is routed to the development endpoint; every other computer
        ' gets the production one.
        If My.Computer.Name = "DEV-WORKSTATION" Then
            pandaurl = "https://dev.example/services/shipping.asmx"
        Else
            pandaurl = "https://service.example/services/shipping.asmx"
        End If
        ws.Url = pandaurl
        ' Returns the same proxy instance it was given, now pointed at the chosen URL.
        Return ws
    End Function
    Public Sub WriteLn(ByVal var As String)
        Debug.WriteLine(var)
    End Sub
    ''' <summary>
    ''' The local profile shadows the module field, so decoding never changes the shared profile.
    ''' JSON whose root is an array or a scalar fails the implicit conversion to JObject and throws.
    ''' </summary>
    Public Function json_decode(ByVal var) As JObject
        Dim profile As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.JsonConvert.DeserializeObject(var)
        Return profile
    End Function
    ''' <summary>
    ''' Only var is serialized; out is accepted and ignored.
    ''' </summary>
    Public Function print_r(ByVal var, ByVal out) As String
        Return Json.JsonConvert.SerializeObject(var)
    End Function
    ''' <summary>
    ''' Posts the JSON text to an endpoint whose path is the service name plus ".php" and returns
    ''' the response body. Any failure, including a non-success HTTP status (GetResponse throws on
    ''' those), is swallowed and yields an empty string, so callers cannot tell an error from an
    ''' empty reply.
    ''' </summary>
    Public Function calldekserver(ByVal servicetocall As String, ByVal json As String) As String
        Dim result As String = ""
        Try

            Dim request = DirectCast(WebRequest.Create("https://records.example/eod/" & servicetocall & ".php"), HttpWebRequest)

            request.ContentType = "text/json"
            request.Method = "POST"
            Dim writer As New StreamWriter(request.GetRequestStream, System.Text.Encoding.UTF8)
            writer.Write(json)
            writer.Flush()
            ' Closing the writer also closes the request stream, which finishes the body before
            ' GetResponse is called.
            writer.Close()

            Dim response = DirectCast(request.GetResponse(), HttpWebResponse)

            Dim responseStream = response.GetResponseStream()
            Dim responseReader As New StreamReader(responseStream, System.Text.Encoding.UTF8)
            result = responseReader.ReadToEnd()
            responseReader.Close()
            response.Close()
        Catch ex As Exception
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Appends a timestamped, tab-separated line to a log file in the application folder, one file
    ''' per month and year, named from the unpadded month and year numbers. Failures are swallowed,
    ''' and the catch closes all files opened with FileOpen so no handle stays open. Returns
    ''' Nothing.
    ''' </summary>
    Public Function logit(ByVal var As String)
        Try

            Dim FILE_NAME As String = Application.StartupPath & "\" & Now.Month & "_" & Now.Year & "_logfile.txt"
            Dim iFile As Integer = FreeFile()
            FileOpen(iFile, FILE_NAME, OpenMode.Append)
            Print(iFile, Now & ":" & vbTab & var & vbNewLine)

            FileClose(iFile)
        Catch ex As Exception
            FileClose()
        End Try
    End Function

    Public Function getRatesRequestJSON()

        Dim mobj As New Newtonsoft.Json.Linq.JObject
        ' Under late binding, the ounces text divided by 16 becomes a Double, so + adds
        ' numerically rather than concatenating: 2 pounds and 8 ounces give 2.5. Empty or
        ' non-numeric boxes throw here, outside the Try, so the error reaches the caller.
        Dim package As String = (myapp.txtLbs.Text + (myapp.txtOzs.Text / 16))
        ' Example: 2.5 pounds, 10 x 6 x 4 and package ID P1 give "2.5_10_6_4_P1_0_0".
        package = package & "_" & myapp.txtLength.Text & "_" & myapp.txtWidth.Text & "_" & myapp.txtHeight.Text & "_" & myapp.txtPackageID.Text & "_0_0"
        ' Any exception in this block is logged, and the partly filled object is still returned
        ' with packages added, so missing keys downstream point back to the log.
        Try

            ' The test toggle picks the sandbox or live credential set; the same toggle later sets
            ' prod to its inverse and chooses the ezPost key.
            If myapp.tsTest.Checked = True Then
                mobj.Add("fdx_acct", My.Settings.fdxAccountTest)
                mobj.Add("fdxmeter", My.Settings.fdxMeterTest)
                mobj.Add("fdxKey", My.Settings.fdxKeyTest)
                mobj.Add("fdxPass", My.Settings.fdxPassTest)
                mobj.Add("fdxsmhubid", My.Settings.fdxSmartPostIdTest)
            Else
                mobj.Add("fdx_acct", My.Settings.fdxAccount)
                mobj.Add("fdxmeter", My.Settings.fdxMeter)
                mobj.Add("fdxKey", My.Settings.fdxKey)
                mobj.Add("fdxPass", My.Settings.fdxPass)
                mobj.Add("fdxsmhubid", My.Settings.fdx_sm_hubid)
            End If
            ' The alternate sender uses the alt address settings but keeps the main phone number.
            If myapp.chkAlternate.Checked Then

                mobj.Add("fromcompany", My.Settings.altcompany)
                mobj.Add("fromphone", My.Settings.Phone)
                mobj.Add("fromaddress", My.Settings.altaddress1 & " " & My.Settings.altaddress2)
                mobj.Add("fromcity", My.Settings.altcity)
                mobj.Add("fromstate", My.Settings.altstate)
                mobj.Add("fromzip", My.Settings.altzip)
                mobj.Add("fromcountry", My.Settings.altCountry)


            Else

                mobj.Add("fromcompany", My.Settings.company)
                mobj.Add("fromphone", My.Settings.Phone)
                mobj.Add("fromaddress", My.Settings.add1 & " " & My.Settings.add2)
                mobj.Add("fromcity", My.Settings.city)
                mobj.Add("fromstate", My.Settings.state)
                mobj.Add("fromzip", My.Settings.zip)
                mobj.Add("fromcountry", My.Settings.country)
            End If
            mobj.Add("tocompany", myapp.txtCompany.Text)
            mobj.Add("tophone", myapp.txtPhone.Text)
            mobj.Add("toaddress", myapp.txtAdd1.Text & " " & myapp.txtAdd2.Text)
            mobj.Add("tocity", myapp.txtCity.Text)
            mobj.Add("tostate", myapp.txtState.Text)
            mobj.Add("tozip", myapp.txtZip.Text)
            mobj.Add("username", My.Settings.username)
            mobj.Add("pwd", My.Settings.password)
            mobj.Add("pounds", myapp.txtLbs.Text)
            mobj.Add("ounces", myapp.txtOzs.Text)
            mobj.Add("length", myapp.txtLength.Text)
            mobj.Add("width", myapp.txtWidth.Text)
            mobj.Add("height", myapp.txtHeight.Text)
            mobj.Add("tocountry", myapp.txtCountry.Text)
            mobj.Add("package", package)
            ' irreg, res, addhandle and the signature flags go in as JSON booleans, while isres
            ' carries the same residential flag as a string.
            mobj.Add("irreg", myapp.chkIrreg.Checked)

            mobj.Add("res", myapp.chkUpsRes.Checked)
            mobj.Add("ups_account", My.Settings.upsAccount)
            mobj.Add("ups_acc", My.Settings.upsKey)
            mobj.Add("ups_lic", My.Settings.upsPass)
            mobj.Add("ups_smartpost", My.Settings.smartpostaccount)
            mobj.Add("isres", myapp.chkUpsRes.Checked.ToString)
            mobj.Add("addhandle", myapp.chkUpsAddHandle.Checked)
            ' Insurance is always sent as false, while the entered amount is still passed in
            ' insamount.
            mobj.Add("upsins", False)
            mobj.Add("insamount", myapp.txtmAmount.Text)
            mobj.Add("satdel", myapp.chkUpsSatDel.Checked)
            mobj.Add("satpickup", myapp.chkUpsSatPickup.Checked)
            mobj.Add("sigadult", myapp.chkUpsAdultsig.Checked)
            mobj.Add("sigany", myapp.chksigcon.Checked)
            mobj.Add("certified", myapp.chkCertifiedMail.Checked)
            mobj.Add("accountid", modMain.profile.GetValue("AC_BASE"))
            mobj.Add("prod", Not myapp.tsTest.Checked)
            mobj.Add("dateadv", myapp.dteShipped.Value.ToShortDateString)
            ' surepost and the ehub pair appear only when enabled, so the receiver must treat
            ' their absence as off.
            If My.Settings.useSurePost = True Then
                mobj.Add("surepost", My.Settings.useSurePost)
            End If
            If My.Settings.eHubEmail <> "" Then
                mobj.Add("ehub_account", My.Settings.eHubEmail)
                mobj.Add("ehub_password", My.Settings.eHubPassword)
            End If
            mobj.Add("ezpostkey", IIf(myapp.tsTest.Checked, My.Settings.ezPostKeyTest, My.Settings.ezPostKey).ToString)

        Catch ex As Exception
            logit(ex.Message)
        End Try
        Dim packages As New JArray
        ' Each list item's Tag holds one package as JSON text; an item that fails to parse is
        ' logged and left out rather than aborting the request.
        For Each it As ListViewItem In myapp.lstPackages.Items
            Try
                packages.Add(Newtonsoft.Json.JsonConvert.DeserializeObject(it.Tag))

            Catch ex As Exception
                logit(ex.Message)
            End Try

        Next

        ' Packages go in as a JSON string, not a nested array, so the receiver must parse this
        ' value a second time.
        mobj.Add("packages", packages.ToString)
        Return mobj.ToString
    End Function
    ''' <summary>
    ''' Builds the void request for one tracking number. The carrier credentials here are always the
    ''' live settings; only the environ field reflects the test toggle.
    ''' </summary>
    Public Function getvoidreq(tracking As String)
        Dim mobj As New Newtonsoft.Json.Linq.JObject
        mobj.Add("accountid", modMain.profile.GetValue("AC_BASE"))
        mobj.Add("pwd", My.Settings.password)
        mobj.Add("ups_acct", My.Settings.upsAccount)
        mobj.Add("ups_key", My.Settings.upsKey)
        mobj.Add("ups_pwd", My.Settings.upsPass)
        mobj.Add("fdxAcct", My.Settings.fdxAccount)
        mobj.Add("fdxmeter", My.Settings.fdxMeter)
        mobj.Add("fdxKey", My.Settings.fdxKey)
        mobj.Add("fdxPass", My.Settings.fdxPass)
        mobj.Add("tracking", tracking)
        mobj.Add("environ", IIf(myapp.tsTest.Checked, "test", "production").ToString)
        mobj.Add("ehubuser", My.Settings.eHubEmail)
        mobj.Add("username", My.Settings.username)
        mobj.Add("password", My.Settings.password)
        Return mobj.ToString
    End Function
    ''' <summary>
    ''' Reads a delimited text file through the Jet OLE DB text driver: strPath is the folder,
    ''' strFileName is queried as a table, and HDR=Yes takes column names from the first row. Any
    ''' failure returns Nothing instead of throwing.
    ''' </summary>
    Friend Function GetCSVFile(ByVal strFileName As String, ByVal strPath As String) As DataTable
        Try
            Dim ObjDt As New DataTable
            'Connection string
            Dim strConnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strPath & ";Extended Properties=""Text;HDR=Yes;FMT=Delimited\"""
            Dim ObjConn As New System.Data.OleDb.OleDbConnection(strConnString)
            'Create OleDbDataAdapter object. We will use this to read data from the defined file
            Dim ObjDa As New System.Data.OleDb.OleDbDataAdapter("Select * from [" & strFileName & "]", ObjConn)
            ObjDa.Fill(ObjDt)
            Return ObjDt
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Removes quote characters and drops commas inside quoted spans, so the line can then be split
    ''' on every comma. Example: a,"b,c",d becomes a,bc,d.
    ''' </summary>
    Private Function ParseCommasInQuotes(arg As String) As String
        Dim inQuote As Boolean = False
        Dim inPendingQuote As Boolean = False
        Dim result As New System.Text.StringBuilder()
        Dim cleanString As String
        For Each c As Char In arg
            ' inQuote is set by the closing quote and cleared on the next character, so that
            ' character is handled as outside quotes.
            If inQuote Then
                inPendingQuote = False
                inQuote = False
            End If
            ' A quote while a span is open closes it, and any other quote opens one; neither quote
            ' is appended.
            If c.Equals(""""c) And Not inQuote And inPendingQuote Then
                inQuote = True
            ElseIf c.Equals(""""c) And Not inPendingQuote Then
                inPendingQuote = True
            Else
                If c.Equals(",".ToCharArray()(0)) And inPendingQuote Then
                    Continue For
                End If
                result.Append(c)
            End If
        Next
        ' Replaces #, parentheses and & with spaces or " and "; e.g. "A & B (West)" yields "A  and
        ' B  West ".
        result = result.Replace("#", " ").Replace("#", " NBR").Replace("(", " ").Replace(")", " ").Replace("&", " and ")
        ' Round-trips the text through an ASCII encoding whose encoder replacement is empty, so
        ' each non-ASCII character is removed rather than turned into "?": "Café" becomes "Caf".
        cleanString = System.Text.Encoding.ASCII.GetString(
        System.Text.Encoding.Convert(
          System.Text.Encoding.UTF8,
          System.Text.Encoding.GetEncoding(
            System.Text.Encoding.ASCII.EncodingName,
            New System.Text.EncoderReplacementFallback(String.Empty),
            New System.Text.DecoderExceptionFallback()),
          System.Text.Encoding.UTF8.GetBytes(result.ToString())))

        Return cleanString
    End Function
    ''' <summary>
    ''' Loads a comma-separated file into a DataTable whose columns come from the header, then shows
    ''' the import-mapping dialog on it. The table is returned only if that dialog closes with OK;
    ''' otherwise the result is Nothing. Any error is rethrown to the caller.
    ''' </summary>
    Public Function ReadCSV(path As String) As DataTable
        Try
            Dim csv As New IO.StreamReader(path)
            Dim fil As String = csv.ReadToEnd()
            csv.Close()
            csv.Dispose()
            ' Splitting on CRLF before LF keeps Windows line endings from leaving stray CRs, and
            ' blank lines are dropped, so they never become rows.
            Dim lines() As String = fil.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)

            Dim dtr As DataRow
            Dim mybdt As New DataTable
            ' Empty header names are skipped, so a trailing comma in the header adds no column.
            Dim cols As String() = lines(0).Split(New String() {","}, StringSplitOptions.RemoveEmptyEntries)
            Dim address3added As Boolean = False
            For Each s In cols
                If s.ToLower.Trim = "address3" Then address3added = True
                Dim mydc As New DataColumn(s)
                mybdt.Columns.Add(mydc)
            Next
            ' Address3 is always present in the result; when the file lacks it, each data line
            ' gets a trailing comma below, so the split yields an empty value for that added last
            ' column.
            If address3added = False Then
                mybdt.Columns.Add(New DataColumn("Address3"))
            End If
            Dim linetosplit As String = ""
            Dim rowcount As Integer = 0
            For Each l In lines
                ' The first line is the header and is not turned into a row.
                If rowcount = 0 Then

                Else
                    dtr = mybdt.NewRow
                    linetosplit = ParseCommasInQuotes(l)
                    If address3added = False Then
                        linetosplit = linetosplit & ","
                    End If
                    ' Values fill columns by position. A line with more fields than columns makes
                    ' the ItemArray assignment throw, while a shorter line leaves the remaining
                    ' columns at their default.
                    dtr.ItemArray = linetosplit.Split(",")
                    mybdt.Rows.Add(dtr)

                End If
                rowcount += 1
            Next
            Dim NewDataSet As New DataSet()
            NewDataSet.Tables.Add(mybdt)
            Dim impfrm As New frmimportmap
            impfrm.ds = NewDataSet
            If impfrm.ShowDialog <> DialogResult.OK Then
                Return Nothing
            Else
                Return mybdt
            End If
        Catch ex As Exception

            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Serializes the sender block from the company fields into a JSON string; when the alternate
    ''' box is checked, the alternate address is nested under alt as an object, not as text.
    ''' </summary>
    Public Function fromaddress()
        Dim address As String = ""
        Dim mobj As New Newtonsoft.Json.Linq.JObject
        ' With an empty company box, the tab control selects the fourth tab and then the first,
        ' leaving the first tab showing.
        If myapp.txtCComp.Text = "" Then
            myapp.TabControl1.SelectedIndex = 3
            myapp.TabControl1.SelectedIndex = 0
        End If
        mobj.Add("company", myapp.txtCComp.Text)
        mobj.Add("attn", myapp.txtCAttn.Text)
        mobj.Add("address1", myapp.txtCAdd1.Text)
        mobj.Add("address2", myapp.txtCAdd2.Text)
        mobj.Add("city", myapp.txtCCity.Text)
        mobj.Add("state", myapp.txtCState.Text)
        mobj.Add("zip", myapp.txtCZip.Text)
        mobj.Add("phone", myapp.txtCPhone.Text)
        mobj.Add("email", myapp.txtCEmail.Text)
        mobj.Add("country", myapp.txtCCountry.Text)
        If myapp.chkAlternate.Checked Then
            mobj.Add("alt", json_decode(altfromaddress()))

        End If
        address = mobj.ToString

        Return address
    End Function
    ''' <summary>
    ''' ODBC parameters are positional: gives the command one parameter holding id for each @ID
    ''' in sql, whose @IDs the command text holds as ?.
    ''' </summary>
    Public Sub addidparams(cmd As Odbc.OdbcCommand, sql As String, id As String)
        ' Counts @ID by the length lost when removing it, divided by its three characters: a query
        ' with two @ID gets two parameters, named @ID1 and @ID2.
        For i As Integer = 1 To (sql.Length - sql.Replace("@ID", "").Length) \ 3
            cmd.Parameters.AddWithValue("@ID" & i, id)
        Next
    End Sub
    ''' <summary>
    ''' Runs the sql_PL setting with id substituted and returns its first result table. A blank DSN
    ''' box means SQL Server with credentials from the form; otherwise the query runs over ODBC
    ''' through the named DSN. Any error is shown in a message box and Nothing is returned.
    ''' </summary>
    Public Function getplData(ByVal id As String) As DataTable

        Try
            Dim ds As New DataSet
            Dim _returned As DataTable
            If myapp.txtDSNName.Text = "" Then
                Using myconn As New System.Data.SqlClient.SqlConnection
                    myconn.ConnectionString = "workstation id=" & System.Environment.MachineName & ";packet size=4096;user id=""" & myapp.txtUserName.Text & """;password=" & myapp.txtPassword.Text & ";data source=""" & myapp.txtServerName.Text & """;persist security info=False"
                    myconn.Open()
                    ' On the SQL Server path, the id is inlined as a literal for each @ID, with
                    ' single quotes doubled: A'1 becomes 'A''1'.
                    Dim mycmd As New System.Data.SqlClient.SqlCommand(My.Settings.sql_PL.Replace("@ID", "'" & id.Replace("'", "''") & "'"), myconn)
                    Dim DA As New SqlClient.SqlDataAdapter(mycmd)

                    DA.Fill(ds)
                    _returned = ds.Tables(0)
                    DA.Dispose()
                End Using

            Else


                Using myconn As New System.Data.Odbc.OdbcConnection

                    ' Credentials are added only when a user name is entered; otherwise the DSN's
                    ' own settings apply.
                    If myapp.txtUserName.Text <> "" Then
                        myconn.ConnectionString = "DSN=" & myapp.txtDSNName.Text & ";Uid=" & myapp.txtUserName.Text & ";PWD=" & myapp.txtPassword.Text
                    Else
                        myconn.ConnectionString = "DSN=" & myapp.txtDSNName.Text
                    End If

                    myconn.Open()
                    ' The id goes in as an ODBC parameter (?), one for each @ID, quoted in the query or not.
                    Dim mys = My.Settings.sql_PL.Replace("'@ID'", "?").Replace("@ID", "?")
                    mys = mys.Replace("@ID", "1")
                    Dim mycmd As New Odbc.OdbcCommand(mys, myconn)
                    ' The count is taken from the unmodified setting, so quoted and bare @ID both
                    ' get a parameter, in the same left-to-right order as the ? marks.
                    addidparams(mycmd, My.Settings.sql_PL, id)
                    Dim DA As New Odbc.OdbcDataAdapter(mycmd)
                    DA.Fill(ds)
                    _returned = ds.Tables(0)
                    DA.Dispose()
                End Using

            End If
            Return _returned
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same shape as fromaddress but filled from the alternate fields; phone and email still come
    ''' from the main company fields.
    ''' </summary>
    Public Function altfromaddress()
        Dim address As String = ""
        Dim mobj As New Newtonsoft.Json.Linq.JObject
        ' The tab switch tests the main company box, not the alternate one.
        If myapp.txtCComp.Text = "" Then
            myapp.TabControl1.SelectedIndex = 3
            myapp.TabControl1.SelectedIndex = 0
        End If

        mobj.Add("company", myapp.txtalt_company.Text)
        mobj.Add("attn", myapp.txtalt_attn.Text)
        mobj.Add("address1", myapp.txtalt_address1.Text)
        mobj.Add("address2", myapp.txtalt_address2.Text)
        mobj.Add("city", myapp.txtalt_city.Text)
        mobj.Add("state", myapp.txtalt_state.Text)
        mobj.Add("zip", myapp.txtalt_zip.Text)
        mobj.Add("phone", myapp.txtCPhone.Text)
        mobj.Add("email", myapp.txtCEmail.Text)
        mobj.Add("country", myapp.txtAltCountry.Text)


        address = mobj.ToString

        Return address
    End Function
    ''' <summary>
    ''' Serializes the recipient fields into a JSON string.
    ''' </summary>
    Public Function toaddress()
        Dim address As String = ""
        Dim mobj As New Newtonsoft.Json.Linq.JObject

        ' Line breaks are stripped from the company name so it stays on one line.
        mobj.Add("company", myapp.txtCompany.Text.Replace(vbCr, "").Replace(vbLf, ""))
        ' A blank or whitespace-only attention line is sent as ".", so the field is never empty.
        mobj.Add("attn", IIf(myapp.txtAttn.Text.Trim.Length = 0, ".", myapp.txtAttn.Text).ToString)
        ' Encoding.ASCII replaces each non-ASCII character with "?", so "Straße 5" becomes "Stra?e
        ' 5".
        mobj.Add("address1", System.Text.Encoding.ASCII.GetString(System.Text.Encoding.ASCII.GetBytes(myapp.txtAdd1.Text)))
        mobj.Add("address2", System.Text.Encoding.ASCII.GetString(System.Text.Encoding.ASCII.GetBytes(myapp.txtAdd2.Text)))
        mobj.Add("address3", System.Text.Encoding.ASCII.GetString(System.Text.Encoding.ASCII.GetBytes(myapp.txtAdd3.Text)))
        mobj.Add("city", myapp.txtCity.Text)
        mobj.Add("state", myapp.txtState.Text)
        mobj.Add("zip", myapp.txtZip.Text)
        mobj.Add("country", myapp.txtCountry.Text)
        mobj.Add("phone", myapp.txtPhone.Text)
        mobj.Add("email", myapp.txtEmail.Text)

        address = mobj.ToString

        Return address
    End Function
    ''' <summary>
    ''' Attaches the dap credential object to the given JObject in place and returns the same
    ''' instance; calling it twice on one object throws, because JObject.Add rejects an existing
    ''' key.
    ''' </summary>
    Public Function addDap(j As JObject) As JObject
        Dim dap As New JObject
        dap.Add("uid", My.Settings.upsDapKey)
        dap.Add("pwd", My.Settings.upsDapPass)

        j.Add("dap", dap)

        Return j
    End Function
End Module
