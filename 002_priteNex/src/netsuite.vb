' Wraps the NetSuite SOAP web service for one account: it finds sales orders, turns search rows
' into ecommerce.record objects, reads an order's item lines, and posts an item fulfilment that
' carries a tracking number. Every search method builds a TransactionSearchAdvanced with a
' sales-order type filter and a list of return columns, then calls SetPreferences just before
' _service.search, because SetPreferences replaces the service's preferences and attaches fresh
' login credentials each time. Multi-page results are walked by calling searchMoreWithId with the
' searchId of the previous response. The account, email, password and appid fields feed both the
' request credentials and the JObject copied into each record, and _pageSize is shared state that
' getTxns lowers for every later search. A token-based passport can also be built from the
' consumer and token fields and signed with HMAC-SHA1.
Imports Newtonsoft.Json.Linq
Imports System.Security.Cryptography
Imports System.Text
Imports System.Math
Imports System.Net
Imports priteNex.netsuiteWS

Public Class netsuite
    ''' <summary>
    ''' Copied into the Passport by PrepareLoginPassport on every SetPreferences call, and into the
    ''' account JObject of every record built here.
    ''' </summary>
    Public email As String
    Public password As String
    ''' <summary>
    ''' Sent as applicationInfo through CreateApplicationId with each request, and copied into
    ''' records under AppId.
    ''' </summary>
    Public appid As String
    Const PENDING_APPROVAL_STRING As String = "_salesOrderPendingApproval"
    Const PENDING_FULFILLMENT_STRING As String = "_salesOrderPendingFulfillment"
    Const PRICE_CURRENCY_INTERNAL_ID As String = "1"
    Const BASE_PRICE_LEVEL_INTERNAL_ID As String = "1"
    Const ITEM_TYPE As String = "_inventoryItem"
    ''' <summary>
    ''' Placed in the anyOf type filter of every search built here, so results are limited to sales
    ''' orders.
    ''' </summary>
    Const TRANSACTION_TYPE As String = "_salesOrder"
    ''' <summary>
    ''' Created once in the constructor as a DataCenterAwareNetSuiteService; SetPreferences
    ''' overwrites its preferences, search preferences and passport before each call.
    ''' </summary>
    Private _service As NetSuiteService
    Private _isAuthenticated As Boolean
    Dim _dataCollection As Collections.Specialized.NameValueCollection
    ''' <summary>
    ''' Copied into SearchPreferences.pageSize by SetPreferences. It is 25 after the constructor and
    ''' 10 for the rest of the object's life once getTxns has run. ProcessTransactionSearchResponse
    ''' also uses it to number rows across pages.
    ''' </summary>
    Dim _pageSize As Long
    ''' <summary>
    ''' Set in the constructor only when the useTba setting equals "true" exactly, using
    ''' String.Equals, which is case-sensitive.
    ''' </summary>
    Dim useTba As Boolean
    Private _prefs As Preferences
    Private _searchPreferences As SearchPreferences
    ''' <summary>
    ''' Set by the constructor. It is used for the data-centre lookup, for both kinds of passport,
    ''' for the signature base string, and in each record's account JObject.
    ''' </summary>
    Public account As String = ""
    ''' <summary>
    ''' The four token fields are read only by createTokenPassport. consumerKey and tokenId are sent
    ''' in the passport, while the two secrets are used only as the HMAC key.
    ''' </summary>
    Public consumerKey As String = ""
    Public consumerSecret As String = ""
    Public tokenId As String = ""
    Public tokenSecret As String = ""

    ''' <summary>
    ''' Counts distinct sales orders created on or before tm that match the status filter. It runs
    ''' the same search and row-to-record conversion as getorders and returns how many non-Nothing
    ''' records result. tm goes through DateTime.Parse with the current culture outside any Try, so
    ''' text that does not parse throws to the caller. A failed search returns 0.
    ''' </summary>
    Public Function count(ByVal tm As String)
        Console.WriteLine("called count at " & Now)
        Dim advsearch As New TransactionSearchAdvanced
        Dim search As New TransactionSearch
        Dim basic As New TransactionSearchBasic


        ' SetPreferences, called further down, assigns a new SearchPreferences object to the
        ' service, so settings made by this call last only until then.
        setSearchPreferences(False, True)

        Dim basicRow As New TransactionSearchRow
        Dim basicRowBasic As New TransactionSearchRowBasic


        'Transaction Type = 'Sales Order'
        Dim typeEnumMultiSearchField As New SearchEnumMultiSelectField
        typeEnumMultiSearchField.operator = SearchEnumMultiSelectFieldOperator.anyOf
        typeEnumMultiSearchField.operatorSpecified = True
        typeEnumMultiSearchField.searchValue = New String() {TRANSACTION_TYPE}
        basic.type = typeEnumMultiSearchField

        'date before
        basic.dateCreated = New netsuiteWS.SearchDateField
        ' Parsed with the current culture; onOrBefore makes the bound inclusive of that instant.
        basic.dateCreated.searchValue = DateTime.Parse(tm)
        basic.dateCreated.operatorSpecified = True
        basic.dateCreated.searchValueSpecified = True
        basic.dateCreated.operator = SearchDateFieldOperator.onOrBefore

        'Status = 'Pending Fulfillment'
        basic.status = New netsuiteWS.SearchEnumMultiSelectField
        basic.status.operator = SearchEnumMultiSelectFieldOperator.anyOf
        basic.status.operatorSpecified = True
        basic.status.searchValue = {"SalesOrd:B"}


        Dim nameStringSearchField As SearchStringField = Nothing
        Dim checkedEnumSearchField As SearchMultiSelectField = Nothing

        ' Basic search return columns
        Dim columnStringField(0) As SearchColumnStringField
        ' Each return column is a one-element array holding an empty column object. internalId and
        ' entity reference the same array instance.
        columnStringField(0) = New SearchColumnStringField()
        Dim columnDateField(0) As SearchColumnDateField
        columnDateField(0) = New SearchColumnDateField()
        Dim columnDoubleField(0) As SearchColumnDoubleField
        columnDoubleField(0) = New SearchColumnDoubleField()
        Dim columnSelectField(0) As SearchColumnSelectField
        columnSelectField(0) = New SearchColumnSelectField()
        basicRowBasic.internalId = columnSelectField
        basicRowBasic.tranId = columnStringField
        basicRowBasic.dateCreated = columnDateField
        basicRowBasic.total = columnDoubleField
        basicRowBasic.entity = columnSelectField
        ' shipCity is requested because the record building below reads it outside any per-field
        ' Try. The other address columns are not listed, so their per-field Try blocks leave those
        ' record fields at their defaults when the row does not carry them.
        basicRowBasic.shipCity = New SearchColumnStringField() {New SearchColumnStringField()}
        basicRowBasic.status = New SearchColumnEnumSelectField() {New SearchColumnEnumSelectField()}

        search.basic = basic
        advsearch.criteria = search
        basicRow.basic = basicRowBasic
        advsearch.columns = basicRow

        SetPreferences()

        Dim response1 As SearchResult

        response1 = _service.search(advsearch)
        Console.WriteLine("called search at " & Now)
        ' k indexes rows within the current page; ct is the 1-based number of the page being
        ' processed.
        Dim k As Integer = 0
        Dim ct As Integer = 1
        ' Accumulates one record per distinct order across all pages; the count is taken from its
        ' records array at the end.
        Dim newmod As ecommerce = New ecommerce(0)


        If response1.status.isSuccess Then

            Console.WriteLine("response1.totalRecords is " & response1.totalRecords & ":" & Now)
            If response1.totalRecords > 0 Then
                Console.WriteLine(response1.pageIndex & " of  " & response1.totalPages)
                ' Pages are walked by counting, not by reading pageIndex. With 3 pages: page 1 is
                ' read, page 2 is fetched and ct becomes 2; page 2 is read, page 3 is fetched and
                ' ct becomes 3; page 3 is read, nothing is fetched because pageIndex equals
                ' totalPages, ct becomes 4 and the loop ends.
                Do Until ct > response1.totalPages

                    Dim trnRows = response1.searchRowList
                    Dim counter As Long = 0
                    k = 0
                    ' After a dedupe jump, k can equal trnRows.Length. The jump re-enters the Try
                    ' without retesting this condition, so trnRows(k) throws, the outer Catch
                    ' absorbs it, and this test then ends the page.
                    Do While k < trnRows.Length
nexitem:
                        Try
                            Dim row As TransactionSearchRow = trnRows(k)
                            Dim basicRow1 As TransactionSearchRowBasic = row.basic
                            ' A row whose internal id already matches a stored record's orderid is
                            ' skipped by advancing k and jumping back to nexitem. An order that
                            ' comes back on several rows is therefore counted once.
                            For Each mm In newmod.records
                                If Not mm Is Nothing Then
                                    If mm.orderid = basicRow1.internalId(0).searchValue.internalId Then
                                        k += 1
                                        GoTo nexitem
                                    End If
                                End If
                            Next
                            ' ReDim with upper bound Length + 1 grows the array by two elements,
                            ' and only the last one is filled below. Example: 3 elements become 5,
                            ' index 4 receives r, and index 3 stays Nothing. This is why the final
                            ' count ignores Nothing entries.
                            ReDim Preserve newmod.records(newmod.records.Length + 1)
                            Dim r As New ecommerce.record
                            Try
                                ' Each record carries its own copy of the connection settings as a
                                ' JObject with Account, Email, Password and AppId keys.
                                r.account = New JObject()
                                r.account.Add("Account", account)
                                r.account.Add("Email", email)
                                r.account.Add("Password", password)
                                r.account.Add("AppId", appid)

                                ' orderid holds the NetSuite internal id. The dedupe check
                                ' compares against this value, and updatetracking passes it on to
                                ' FulfillSalesOrder.
                                r.orderid = basicRow1.internalId(0).searchValue.internalId
                                Try
                                    ' Each optional column is read in its own Try. A column
                                    ' missing from the row is Nothing and indexing it throws, so
                                    ' the field keeps its default and the record is not abandoned.
                                    r.attn = basicRow1.shipAttention(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.orderdate = basicRow1.dateCreated(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.company = basicRow1.shipAddressee(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    ' When no attention name was read, the addressee stands in for
                                    ' it.
                                    If r.attn = "" Then r.attn = r.company
                                Catch ex As Exception

                                End Try
                                Try
                                    r.address1 = basicRow1.shipAddress1(0).searchValue
                                Catch ex As Exception
                                    ' A row without a first address line still yields a record,
                                    ' with this marker text in address1.
                                    r.address1 = "NO ADDRESS ON ORDER"
                                End Try
                                Try
                                    r.address2 = basicRow1.shipAddress2(0).searchValue
                                Catch ex As Exception

                                End Try
                                ' shipCity has no Try of its own. If it throws, control goes to
                                ' the Catch around all these reads and skips state, zip,
                                ' addressid, source and status. The record's status then stays
                                ' Nothing, so the record is not stored.
                                r.city = basicRow1.shipCity(0).searchValue
                                Try
                                    r.state = basicRow1.shipState(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.zip = basicRow1.shipZip(0).searchValue
                                Catch ex As Exception

                                End Try
                                ' addressid and source are fixed values for every record built
                                ' from NetSuite.
                                r.addressid = "1"
                                r.source = "NetSuite"
                                Try
                                    r.status = basicRow1.status(0).searchValue
                                Catch ex As Exception

                                End Try


                            Catch ex As Exception

                            End Try
                            ' Only records whose status was read are placed in the array.
                            ' Otherwise the new slot stays Nothing and is left out of the count.
                            If Not r.status Is Nothing Then
                                newmod.records(newmod.records.Length - 1) = r
                            End If
                            k += 1
                        Catch

                        End Try
                    Loop
                    If response1.pageIndex < response1.totalPages Then
                        ' Requests page ct + 1 of the same server-side search, so the criteria are
                        ' not sent again.
                        response1 = _service.searchMoreWithId(response1.searchId, ct + 1)
                    End If
                    ct += 1
                    ' ct has already been incremented here, so the message names the next page;
                    ' after the last page it names one past totalPages.
                    Console.WriteLine("processing netsuite page " & ct)
                Loop

            End If
            ' Counts only filled slots. This leaves out the spare slot that each ReDim adds and
            ' any record dropped for lacking a status.
            Return newmod.records.Count(Function(x) x IsNot Nothing)

        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Runs a sales-order search for orders created in the last day and reports only whether
    ''' NetSuite accepted it. No rows are read, and tm plays no part in the criteria.
    ''' </summary>
    Public Function test(ByVal tm As String)
        Dim advsearch As New TransactionSearchAdvanced
        Dim search As New TransactionSearch
        Dim basic As New TransactionSearchBasic


        setSearchPreferences(False, True)

        Dim basicRow As New TransactionSearchRow
        Dim basicRowBasic As New TransactionSearchRowBasic


        'Transaction Type = 'Sales Order'
        Dim typeEnumMultiSearchField As New SearchEnumMultiSelectField
        typeEnumMultiSearchField.operator = SearchEnumMultiSelectFieldOperator.anyOf
        typeEnumMultiSearchField.operatorSpecified = True

        'date after
        basic.dateCreated = New netsuiteWS.SearchDateField
        ' Local time minus one day; onOrAfter makes the bound inclusive.
        basic.dateCreated.searchValue = Now.AddDays(-1)
        basic.dateCreated.operatorSpecified = True
        basic.dateCreated.searchValueSpecified = True
        basic.dateCreated.operator = SearchDateFieldOperator.onOrAfter

        typeEnumMultiSearchField.searchValue = New String() {TRANSACTION_TYPE}
        basic.type = typeEnumMultiSearchField


        Dim nameStringSearchField As SearchStringField = Nothing
        Dim checkedEnumSearchField As SearchMultiSelectField = Nothing

        ' Basic search return columns
        Dim columnStringField(0) As SearchColumnStringField
        columnStringField(0) = New SearchColumnStringField()
        Dim columnDateField(0) As SearchColumnDateField
        columnDateField(0) = New SearchColumnDateField()
        Dim columnDoubleField(0) As SearchColumnDoubleField
        columnDoubleField(0) = New SearchColumnDoubleField()
        Dim columnSelectField(0) As SearchColumnSelectField
        columnSelectField(0) = New SearchColumnSelectField()
        basicRowBasic.internalId = columnSelectField
        basicRowBasic.tranId = columnStringField
        basicRowBasic.dateCreated = columnDateField
        basicRowBasic.total = columnDoubleField
        basicRowBasic.entity = columnSelectField
        basicRowBasic.salesOrder = columnSelectField

        search.basic = basic
        advsearch.criteria = search
        basicRow.basic = basicRowBasic
        advsearch.columns = basicRow

        SetPreferences()
        Dim response1 As SearchResult

        response1 = _service.search(advsearch)

        If response1.status.isSuccess Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Posts the tracking number with r.orderid used as the sales order internal id.
    ''' FulfillSalesOrder reports its own failures in message boxes and catches its own exceptions,
    ''' so this returns True whenever that call comes back. It returns False, with the message
    ''' logged, only if an exception escapes.
    ''' </summary>
    Public Function updatetracking(ByVal r As ecommerce.record, ByVal tracking As String, ByVal carrier As String, ByVal method As String)
        Dim ordernum As String = r.orderid
        Try
            FulfillSalesOrder(ordernum, tracking)
            Return True
        Catch ex As Exception
            modMain.logit(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds an ecommerce holding one record per distinct sales order created on or before
    ''' fromdate that matches the status filter, walking every result page. Row handling follows
    ''' count, except that a record is stored even when reading its status fails. If the search
    ''' fails or finds nothing, the caller gets the ecommerce(0) created at the start.
    ''' </summary>
    Public Function getorders(ByVal fromdate As String) As ecommerce
        Dim newmod As New ecommerce(0)

        Dim response1 As SearchResult

        Dim advsearch As New TransactionSearchAdvanced
        Dim search As New TransactionSearch
        Dim basic As New TransactionSearchBasic


        setSearchPreferences(False, True)

        Dim basicRow As New TransactionSearchRow
        Dim basicRowBasic As New TransactionSearchRowBasic


        'Transaction Type = 'Sales Order'
        Dim typeEnumMultiSearchField As New SearchEnumMultiSelectField
        typeEnumMultiSearchField.operator = SearchEnumMultiSelectFieldOperator.anyOf
        typeEnumMultiSearchField.operatorSpecified = True
        typeEnumMultiSearchField.searchValue = New String() {TRANSACTION_TYPE}
        basic.type = typeEnumMultiSearchField

        basic.dateCreated = New netsuiteWS.SearchDateField
        basic.dateCreated.searchValue = DateTime.Parse(fromdate)
        basic.dateCreated.operatorSpecified = True
        basic.dateCreated.searchValueSpecified = True
        ' fromdate is an upper bound: onOrBefore matches orders created at or before it.
        basic.dateCreated.operator = SearchDateFieldOperator.onOrBefore


        'Status = 'Pending Fulfillment'
        basic.status = New netsuiteWS.SearchEnumMultiSelectField
        basic.status.operator = SearchEnumMultiSelectFieldOperator.anyOf
        basic.status.operatorSpecified = True
        basic.status.searchValue = {"SalesOrd:B"}


        Dim nameStringSearchField As SearchStringField = Nothing
        Dim checkedEnumSearchField As SearchMultiSelectField = Nothing

        ' Basic search return columns
        Dim columnStringField(0) As SearchColumnStringField
        columnStringField(0) = New SearchColumnStringField()
        Dim columnDateField(0) As SearchColumnDateField
        columnDateField(0) = New SearchColumnDateField()
        Dim columnDoubleField(0) As SearchColumnDoubleField
        columnDoubleField(0) = New SearchColumnDoubleField()
        Dim columnSelectField(0) As SearchColumnSelectField
        columnSelectField(0) = New SearchColumnSelectField()
        ' One array instance backs all the address, attention and addressee columns below.
        Dim columnStringField1(0) As SearchColumnStringField
        columnStringField1(0) = New SearchColumnStringField()
        basicRowBasic.internalId = columnSelectField
        basicRowBasic.tranId = columnStringField
        basicRowBasic.dateCreated = columnDateField
        basicRowBasic.total = columnDoubleField
        basicRowBasic.entity = columnSelectField
        basicRowBasic.shipAddress = columnStringField1
        basicRowBasic.shipAddress1 = columnStringField1
        basicRowBasic.shipAddress2 = columnStringField1
        basicRowBasic.shipAddress3 = columnStringField1
        basicRowBasic.shipCity = columnStringField1
        basicRowBasic.shipState = columnStringField1
        basicRowBasic.shipZip = columnStringField1
        basicRowBasic.salesOrder = columnSelectField
        basicRowBasic.item = columnSelectField
        basicRowBasic.shipAttention = columnStringField1
        basicRowBasic.shipAddressee = columnStringField1
        basicRowBasic.status = New SearchColumnEnumSelectField() {New SearchColumnEnumSelectField()}

        search.basic = basic
        advsearch.criteria = search
        ' The same TransactionSearchRowBasic object serves as both the salesOrderJoin and the
        ' basic column sets, so both request the same columns.
        basicRow.salesOrderJoin = basicRowBasic

        basicRow.basic = basicRowBasic

        advsearch.columns = basicRow

        SetPreferences()

        response1 = _service.search(advsearch)
        Dim m As Long = 0
        If response1.status.isSuccess Then
            If response1.totalRecords > 0 Then
                ' i is the 1-based number of the page being processed. Paging works as in count:
                ' page i + 1 is fetched until pageIndex reaches totalPages.
                Dim i As Integer = 1
                newmod = New ecommerce(0)
                Do While Not i > response1.totalPages
                    Dim trnRows = response1.searchRowList
                    m = 0
                    Dim n As Long = 0
                    Console.WriteLine(response1.pageIndex & " of  " & response1.totalPages)
                    Do While m < trnRows.Length
liatr:
                        ' DoEvents lets the WinForms message loop run between rows, so the UI
                        ' keeps responding during long result sets. It also runs on every dedupe
                        ' jump back to liatr.
                        Application.DoEvents()

                        Try
                            Dim row As TransactionSearchRow = trnRows(m)
                            Dim basicRow1 As TransactionSearchRowBasic = row.basic



                            ' Same dedupe as in count: a row whose internal id is already stored
                            ' advances m and jumps back. At the end of a page this makes
                            ' trnRows(m) throw into the outer Catch, and the loop test then stops.
                            For Each mm In newmod.records
                                If Not mm Is Nothing Then
                                    If mm.orderid = basicRow1.internalId(0).searchValue.internalId Then
                                        m += 1
                                        GoTo liatr
                                    End If
                                End If
                            Next

                            ' Grows the array by two elements; the last is filled below and the
                            ' one before it stays Nothing. Callers iterating records must skip
                            ' Nothing entries.
                            ReDim Preserve newmod.records(newmod.records.Length + 1)
                            Dim r As New ecommerce.record
                            Try
                                r.account = New JObject()
                                r.account.Add("Account", account)
                                r.account.Add("Email", email)
                                r.account.Add("Password", password)
                                r.account.Add("AppId", appid)
                                r.orderid = basicRow1.internalId(0).searchValue.internalId
                                Try
                                    r.attn = basicRow1.shipAttention(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.orderdate = basicRow1.dateCreated(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.company = basicRow1.shipAddressee(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    If r.attn = "" Then r.attn = r.company
                                Catch ex As Exception

                                End Try
                                Try
                                    r.address1 = basicRow1.shipAddress1(0).searchValue
                                Catch ex As Exception
                                    r.address1 = "NO ADDRESS ON ORDER"
                                End Try
                                Try
                                    r.address2 = basicRow1.shipAddress2(0).searchValue
                                Catch ex As Exception

                                End Try
                                r.city = basicRow1.shipCity(0).searchValue
                                Try
                                    r.state = basicRow1.shipState(0).searchValue
                                Catch ex As Exception

                                End Try
                                Try
                                    r.zip = basicRow1.shipZip(0).searchValue
                                Catch ex As Exception

                                End Try
                                r.addressid = "1"
                                r.source = "NetSuite"
                                ' status is read without its own Try here. If it throws, the
                                ' remaining steps are skipped but the record is still stored
                                ' below.
                                r.status = basicRow1.status(0).searchValue
                            Catch ex As Exception

                            End Try
                            ' Unlike count, every record that passed the dedupe check is stored,
                            ' whatever fields failed to read.
                            newmod.records(newmod.records.Length - 1) = r

                            m += 1
                        Catch

                        End Try

                    Loop
                    If response1.pageIndex < response1.totalPages Then
                        ' Requests the next page of the same server-side search by its searchId.
                        response1 = _service.searchMoreWithId(response1.searchId, i + 1)
                    End If


                    i += 1
                Loop
            End If
        End If
        ' On success this is the ecommerce rebuilt before the page loop; on failure or zero
        ' records it is the one created at the start.
        Return newmod
    End Function


    ''' <summary>
    ''' Searches sales orders whose tranId equals the trimmed orderid and returns the raw
    ''' SearchResult to getorder. The column list adds type and status to the usual columns and is
    ''' shared by the basic and salesOrderJoin column sets. It sets _pageSize to 10, which stays in
    ''' force for every later SetPreferences call on this object.
    ''' </summary>
    Private Function getTxns(ByVal orderid As String) As SearchResult
        orderid = orderid.Trim
        Dim newmod As New ecommerce(0)
        Dim advsearch As New TransactionSearchAdvanced
        Dim search As New TransactionSearch
        Dim basic As New TransactionSearchBasic
        ' adv is the search that is sent. Its initial columns and criteria are replaced further
        ' down by basicRow and search.
        Dim adv As New TransactionSearchAdvanced
        adv.columns = New TransactionSearchRow
        adv.columns.basic = New TransactionSearchRowBasic
        adv.columns.basic.tranId = {New SearchColumnStringField}
        adv.criteria = New TransactionSearch
        adv.criteria.basic = New TransactionSearchBasic

        Dim basicRow As New TransactionSearchRow
        Dim basicRowBasic As New TransactionSearchRowBasic


        'Transaction Type = 'Sales Order'
        Dim typeEnumMultiSearchField As New SearchEnumMultiSelectField
        typeEnumMultiSearchField.operator = SearchEnumMultiSelectFieldOperator.anyOf
        typeEnumMultiSearchField.operatorSpecified = True
        typeEnumMultiSearchField.searchValue = New String() {TRANSACTION_TYPE}
        basic.type = typeEnumMultiSearchField

        basic.tranId = New SearchStringField
        ' The "is" operator requires an exact tranId match, unlike the contains filter in
        ' SearchSalesOrdersWithAdvSearch.
        basic.tranId.operator = SearchStringFieldOperator.is
        basic.tranId.operatorSpecified = True
        basic.tranId.searchValue = orderid


        Dim checkedEnumSearchField As SearchMultiSelectField = Nothing

        ' Basic search return columns
        Dim columnStringField(0) As SearchColumnStringField
        columnStringField(0) = New SearchColumnStringField()
        Dim columnDateField(0) As SearchColumnDateField
        columnDateField(0) = New SearchColumnDateField()
        Dim columnDoubleField(0) As SearchColumnDoubleField
        columnDoubleField(0) = New SearchColumnDoubleField()
        Dim columnSelectField(0) As SearchColumnSelectField
        columnSelectField(0) = New SearchColumnSelectField()
        Dim columnStringField1(0) As SearchColumnStringField
        columnStringField1(0) = New SearchColumnStringField()
        basicRowBasic.internalId = columnSelectField
        basicRowBasic.tranId = columnStringField
        basicRowBasic.salesOrder = columnSelectField
        basicRowBasic.dateCreated = columnDateField
        basicRowBasic.total = columnDoubleField
        basicRowBasic.entity = columnSelectField
        basicRowBasic.shipAddress = columnStringField1
        basicRowBasic.shipAddress1 = columnStringField1
        basicRowBasic.shipAddress2 = columnStringField1
        basicRowBasic.shipAddress3 = columnStringField1
        basicRowBasic.shipCity = columnStringField1
        basicRowBasic.shipState = columnStringField1
        basicRowBasic.shipZip = columnStringField1
        basicRowBasic.salesOrder = columnSelectField
        basicRowBasic.item = columnSelectField
        basicRowBasic.shipAttention = columnStringField1
        basicRowBasic.shipAddressee = columnStringField1
        basicRowBasic.type = New SearchColumnEnumSelectField() {New SearchColumnEnumSelectField()}
        basicRowBasic.status = New SearchColumnEnumSelectField() {New SearchColumnEnumSelectField()}

        search.basic = basic
        adv.criteria = search
        basicRow.salesOrderJoin = basicRowBasic

        basicRow.basic = basicRowBasic

        adv.columns = basicRow

        ' Must be set before SetPreferences, which copies it into the page size of this search.
        _pageSize = 10
        SetPreferences()

        Dim response As SearchResult
        response = _service.search(adv)

        Return response
    End Function

    ''' <summary>
    ''' Looks up an order by tranId and returns one record with its item details. A failed search
    ''' shows the first status detail in a message box and returns Nothing. If no row's tranId
    ''' equals orderid, the record comes back with every field at its default.
    ''' </summary>
    Public Function getorder(ByVal orderid As String) As ecommerce.record

        Dim response As SearchResult = getTxns(orderid)
        If Not response.status.isSuccess Then
            MsgBox(response.status.statusDetail(0).message)
            Return Nothing
        End If
        Dim r As New ecommerce.record
        Dim trnRows = response.searchRowList


        Dim row As TransactionSearchRow
        ' r is created once before the loop. When several rows match, each one overwrites the same
        ' fields, so the last matching row's values win.
        For Each searchRow In trnRows

            ' Get only the TransactionSearchRowBasic
            row = searchRow
            Dim basicRow As TransactionSearchRowBasic = row.basic
            If basicRow.tranId(0).searchValue = orderid Then


                Try

                    r.account = New JObject()
                    r.account.Add("Account", account)
                    r.account.Add("Email", email)
                    r.account.Add("Password", password)
                    r.account.Add("AppId", appid)
                    ' Here orderid receives the tranId, whereas getorders and count store the
                    ' internal id in it.
                    r.orderid = basicRow.tranId(0).searchValue
                    Try
                        r.attn = basicRow.shipAttention(0).searchValue
                    Catch ex As Exception

                    End Try
                    Try
                        r.orderdate = basicRow.dateCreated(0).searchValue
                    Catch ex As Exception

                    End Try
                    Try
                        r.company = basicRow.shipAddressee(0).searchValue
                    Catch ex As Exception

                    End Try
                    Try
                        If r.attn = "" Then r.attn = r.company
                    Catch ex As Exception

                    End Try
                    Try
                        r.address1 = basicRow.shipAddress1(0).searchValue
                    Catch ex As Exception
                        r.address1 = "NO ADDRESS ON ORDER"
                    End Try
                    Try
                        r.address2 = basicRow.shipAddress2(0).searchValue
                    Catch ex As Exception

                    End Try
                    r.city = basicRow.shipCity(0).searchValue
                    Try
                        r.state = basicRow.shipState(0).searchValue
                    Catch ex As Exception

                    End Try
                    Try
                        r.zip = basicRow.shipZip(0).searchValue
                    Catch ex As Exception

                    End Try
                    r.addressid = "1"
                    r.source = "NetSuite"
                    r.status = basicRow.status(0).searchValue
                    ' Item lines need a separate get keyed by the internal id. If that call
                    ' throws, the Catch below absorbs it and itemdetails is left unset, along with
                    ' nothing else changed.
                    r.itemdetails = getOrderDetails(basicRow.internalId(0).searchValue.internalId)


                Catch

                End Try

            End If
        Next

        Return r


    End Function
    ''' <summary>
    ''' Fetches the full SalesOrder by internal id with _service.get and maps each item line to an
    ''' ecommerce.details entry. prodid and sku both get the item's internal id, desc its name, qty
    ''' the quantity, price the line amount, and ozs is 0. The get and the array sizing are outside
    ''' any Try, so an exception there reaches the caller. The return type is Object, but the value
    ''' is the details array.
    ''' </summary>
    Public Function getOrderDetails(ByVal orderid As String)

        ' Attaches preferences and credentials before the get call.
        SetPreferences()

        Dim searchID As New RecordRef

        searchID.internalId = orderid
        searchID.type = RecordType.salesOrder
        searchID.typeSpecified = True

        Dim theRecord As ReadResponse = _service.get(searchID)
        Dim SO As SalesOrder = theRecord.record

        ' Upper bound Count - 1 gives one slot per line; for example, 3 lines give indices 0 to 2.
        Dim det(SO.itemList.item.Count() - 1) As ecommerce.details

        Dim cc As Long = 0
        Dim i As Integer = 0
        Try
            ' A line that throws outside its per-field Try blocks stops the loop through the outer
            ' Catch. The entries for it and any later lines stay Nothing.
            For Each itm In SO.itemList.item


                det(i) = New ecommerce.details
                Try
                    det(i).prodid = itm.item.internalId
                Catch ex As Exception

                End Try
                Try
                    det(i).sku = itm.item.internalId
                Catch ex As Exception
                    det(i).sku = itm.item.internalId
                End Try

                Try
                    det(i).qty = itm.quantity
                Catch ex As Exception

                End Try

                Try
                    det(i).desc = itm.item.name
                Catch ex As Exception

                End Try
                Try
                    det(i).price = itm.amount
                Catch ex As Exception

                End Try
                det(i).ozs = 0

                Try
                    cc = cc + itm.quantity
                Catch ex As Exception

                End Try
                i += 1

            Next
        Catch

        End Try

        Return det


    End Function
    Private _out
    Private m_Prefs As Preferences
    Private m_SearchPreferences As SearchPreferences
    ''' <summary>
    ''' Prefs and SearchPreferences expose the objects that SetPreferences most recently attached to
    ''' the service; only SetPreferences assigns them.
    ''' </summary>
    Public Property Prefs As Preferences
        Get
            Return m_Prefs
        End Get
        Private Set(value As Preferences)
            m_Prefs = value
        End Set
    End Property
    Public Property SearchPreferences As SearchPreferences
        Get
            Return m_SearchPreferences
        End Get
        Private Set(value As SearchPreferences)
            m_SearchPreferences = value
        End Set
    End Property
    ''' <summary>
    ''' Builds the service for one account. DataCenterAwareNetSuiteService calls getDataCenterUrls
    ''' in its own constructor, so a lookup request is made as soon as this object is created. No
    ''' credentials are attached here: SetPreferences attaches them before each request.
    ''' </summary>
    Public Sub New(acct As String)
        account = acct
        _isAuthenticated = False
        _pageSize = 25
        useTba = "true".Equals(My.Settings.useTba)
        _service = New DataCenterAwareNetSuiteService(account)
        ' Timeout is in milliseconds, so 7,200,000 allows each call up to two hours.
        _service.Timeout = 7200000
        Dim url_ = New Uri("https://webservices.netsuite.com")

        ' The CookieContainer lets the proxy keep cookies returned by the service between calls.
        _service.CookieContainer = New CookieContainer()
    End Sub

    ''' <summary>
    ''' Attaches a newly signed token passport. Each call to createTokenPassport makes a new nonce
    ''' and timestamp.
    ''' </summary>
    Private Sub login()
        ' Prepare token-based passport.
        _service.tokenPassport = createTokenPassport()
    End Sub

    ''' <summary>
    ''' Errors from the logout call are discarded.
    ''' </summary>
    Private Sub logout()
        Try
            _service.logout()
        Catch exception As System.Exception
        End Try
    End Sub
    ''' <summary>
    ''' Creates the service's SearchPreferences if it is absent and sets the two flags on it.
    ''' SetPreferences later assigns a different object to _service.searchPreferences, so these
    ''' settings hold only until it runs.
    ''' </summary>
    Private Sub setSearchPreferences(bodyFieldsOnly As Boolean, returnColumns As Boolean)
        If _service.searchPreferences Is Nothing Then
            _service.searchPreferences = New SearchPreferences()
        End If
        _service.searchPreferences.bodyFieldsOnly = bodyFieldsOnly
        _service.searchPreferences.returnSearchColumns = returnColumns

    End Sub


    ' Advanced search - search with search criteria specified.
    Public Function SearchSalesOrdersWithAdvSearch(
            Optional ByVal nameValue As String = "", Optional ByVal custKeysValue As String = "") As SearchResult
        ' nameValue becomes a tranId contains filter, and custKeysValue a comma-separated list of
        ' customer internal ids for an entity anyOf filter. With neither, every sales order is
        ' searched. ProcessTransactionSearchResponse prints each result page, and the last
        ' response is returned. A failed search logs the status details and returns that response.
        WriteLn(vbLf & "Enter search parameters")

        ' [0] SET ADVANCED SEARCH PREFERENCES
        Dim advsearch As New TransactionSearchAdvanced
        Dim search As New TransactionSearch
        Dim basic As New TransactionSearchBasic
        setSearchPreferences(False, True)

        Dim basicRow As New TransactionSearchRow
        Dim basicRowBasic As New TransactionSearchRowBasic


        'Transaction Type = 'Sales Order'
        Dim typeEnumMultiSearchField As New SearchEnumMultiSelectField
        typeEnumMultiSearchField.operator = SearchEnumMultiSelectFieldOperator.anyOf
        typeEnumMultiSearchField.operatorSpecified = True
        typeEnumMultiSearchField.searchValue = New String() {TRANSACTION_TYPE}
        basic.type = typeEnumMultiSearchField

        ' Name is like value specified...
        Dim nameStringSearchField As SearchStringField = Nothing
        If Not nameValue.Equals("") Then
            nameStringSearchField = New SearchStringField
            nameStringSearchField.operator = SearchStringFieldOperator.contains
            nameStringSearchField.operatorSpecified = True
            nameStringSearchField.searchValue = nameValue
            basic.tranId = nameStringSearchField
        End If

        ' Customer list is any of specified internal ids
        Dim checkedEnumSearchField As SearchMultiSelectField = Nothing
        ' A Nothing or all-blank custKeysValue counts as no customer filter.
        Dim hasCustKeysValue As Boolean = (Not (custKeysValue) Is Nothing) AndAlso (custKeysValue.Trim.Length > 0)
        If hasCustKeysValue Then
            checkedEnumSearchField = New SearchMultiSelectField
            checkedEnumSearchField.operator = SearchMultiSelectFieldOperator.anyOf
            checkedEnumSearchField.operatorSpecified = True

            ' The split does not trim: "12, 34" yields internal ids "12" and " 34", the second
            ' keeping its leading space.
            Dim custKeysList() As String = custKeysValue.Split(",")
            Dim custKeysArray(custKeysList.Length - 1) As RecordRef
            Dim i As Integer = 0
            For i = 0 To custKeysList.Length - 1
                Dim custKey As New RecordRef
                custKey.internalId = custKeysList(i)
                custKeysArray(i) = custKey
            Next
            checkedEnumSearchField.searchValue = custKeysArray
            basic.entity = checkedEnumSearchField
        End If


        ' basic.tranId is set only when nameValue was given, so this test covers the case with no
        ' criteria at all.
        If (basic.tranId Is Nothing) AndAlso (Not hasCustKeysValue) Then
            System.Console.WriteLine(vbLf & "No search criteria was specified. Searching for all records.")
        Else
            System.Console.WriteLine(vbLf & "Searching for sales orders with the following criteria: " & If(nameStringSearchField Is Nothing, "", vbLf & "  tranId=" & basic.tranId.searchValue & ", Operator=" & nameStringSearchField.operator.ToString()) & If(Not hasCustKeysValue,
              "", vbLf & "  customer internal IDs='" & custKeysValue & "', Operator=" & checkedEnumSearchField.operator.ToString()))
        End If

        ' Basic search return columns
        Dim columnStringField(0) As SearchColumnStringField
        columnStringField(0) = New SearchColumnStringField()
        Dim columnDateField(0) As SearchColumnDateField
        columnDateField(0) = New SearchColumnDateField()
        Dim columnDoubleField(0) As SearchColumnDoubleField
        columnDoubleField(0) = New SearchColumnDoubleField()
        Dim columnSelectField(0) As SearchColumnSelectField
        columnSelectField(0) = New SearchColumnSelectField()
        basicRowBasic.internalId = columnSelectField
        basicRowBasic.tranId = columnStringField
        basicRowBasic.dateCreated = columnDateField
        basicRowBasic.total = columnDoubleField
        basicRowBasic.entity = columnSelectField

        search.basic = basic
        advsearch.criteria = search
        basicRow.basic = basicRowBasic
        advsearch.columns = basicRow

        SetPreferences()

        Dim response As SearchResult
        response = _service.search(advsearch)
        If response.status.isSuccess Then
            If response.totalRecords > 0 Then


                ' Process the search results.
                Dim pageCount As Integer = response.totalPages

                ' pageCount is fixed from the first response. Each pass prints the current page,
                ' then fetches page i + 1 unless this is the last page.
                For i As Integer = 1 To pageCount

                    ProcessTransactionSearchResponse(response)

                    ' Get the next pages...
                    If response.pageIndex < response.totalPages Then
                        response = _service.searchMoreWithId(response.searchId, i + 1)
                    End If
                Next
            Else
                Console.WriteLine(vbLf & "Nothing found.")
            End If
        Else
            logit(GetStatusDetails(response.status))
        End If
        Return response
    End Function
    ''' <summary>
    ''' Joins every status detail into lines of the form [Code=n] message, where n is the numeric
    ''' value of the code enum. An empty statusDetail array gives an empty string.
    ''' </summary>
    Public Function GetStatusDetails(ByVal status As Status) As String
        Dim buf As New Text.StringBuilder
        For i As Integer = 0 To status.statusDetail.Length - 1 Step 1
            buf.Append("[Code=" & CInt(status.statusDetail(i).code) & "] " & status.statusDetail(i).message & vbLf)
        Next
        Return buf.ToString()
    End Function

    ''' <summary>
    ''' Prints the page counters, then each row's internal id and tranId, plus whichever of
    ''' customer, amount and created date the row carries. Any exception silently stops the printing
    ''' for the rest of the page.
    ''' </summary>
    Private Sub ProcessTransactionSearchResponse(ByVal response As SearchResult)
        Try
            Console.WriteLine(vbLf & "The search() operation for transaction was run successfully.")
            Console.WriteLine(vbLf & "  Total Records = " & response.totalRecords)
            Console.WriteLine("  Total Pages = " & response.totalPages)
            Console.WriteLine("  Page Size = " & response.pageSize)
            Console.WriteLine("  Current Page Index = " & response.pageIndex)

            ' Get the search results for the page.
            Dim trnRows = response.searchRowList
            ' Start index for the given page.
            Dim index As Integer = 0
            ' Rows are numbered across pages using _pageSize: with pageIndex 3 and _pageSize 25,
            ' the first row prints as Row[50]. The numbers line up only when _pageSize equals the
            ' page size the search ran with.
            Dim rowIndexForCurrentPage As Integer = (response.pageIndex - 1) * _pageSize
            While index < trnRows.Length
                ' Get only the TransactionSearchRowBasic
                Dim row As TransactionSearchRow = trnRows(index)
                Dim basicRow As TransactionSearchRowBasic = row.basic
                Console.WriteLine(vbLf & "  Transaction Return Columns Row[" & rowIndexForCurrentPage & "]: " & vbLf & "    internalId=" & basicRow.internalId(0).searchValue.internalId & vbLf & "    tranId=" & basicRow.tranId(0).searchValue & If(basicRow.entity Is Nothing,
                 "", vbLf & "    customer internalID=" & basicRow.entity(0).searchValue.internalId) & If(basicRow.amount Is Nothing,
                 "", vbLf & "    amount=" & basicRow.amount(0).searchValue) & If(basicRow.dateCreated Is Nothing, "", vbLf & "    createdDate=" & basicRow.dateCreated(0).searchValue.ToShortDateString()))

                index += 1
                rowIndexForCurrentPage += 1
            End While
        Catch e As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Posts an item fulfilment for the sales order whose internal id is soInternalId. The line
    ''' selection comes from the open frmnsShip form and the package weight from myapp, so both have
    ''' to be open. If NetSuite rejects the initialize or the add, the tracking number goes to the
    ''' clipboard and the user is told. Any exception instead ends in the outer Catch, which tells
    ''' the user that nothing was posted.
    ''' </summary>
    Public Sub FulfillSalesOrder(ByVal soInternalId As String, tracking As String)
        'Assign
        Dim myform As frmnsShip

        'Ship
        Try

            ' Attaches preferences and credentials for the initialize request.
            SetPreferences()

            Try
                ' Finds the open ship form by name. If none is open, myform stays Nothing, and the
                ' first use of its list below throws into the outer Catch.
                For Each frm As Form In Application.OpenForms
                    If frm.Name = "frmnsShip" Then
                        myform = frm
                        Exit For
                    End If
                Next
            Catch exception As Exception
            End Try


            ' Initialize Item Fulfillment from Sales Order...
            Dim initItemFulfillment As New InitializeRecord()
            initItemFulfillment.type = InitializeType.itemFulfillment

            Dim referenceSalesOrder As New InitializeRef()
            referenceSalesOrder.typeSpecified = True
            referenceSalesOrder.type = InitializeRefType.salesOrder
            referenceSalesOrder.internalId = soInternalId
            initItemFulfillment.reference = referenceSalesOrder

            ' initialize returns an ItemFulfillment prefilled from the sales order, including its
            ' item lines and their remaining quantities. Nothing is saved by this call.
            Dim readResponse As ReadResponse = _service.initialize(initItemFulfillment)
            If readResponse.status.isSuccess Then
                ' Create the ItemFulfillment Record for Saving...
                Dim sOItemFulfillment As ItemFulfillment = readResponse.record
                ' A new ItemFulfillment is posted instead of the initialized one. Only
                ' createdFrom, the rebuilt item list and the package are set on it.
                Dim itemFulfillment As New ItemFulfillment
                itemFulfillment.createdFrom = sOItemFulfillment.createdFrom

                ' Ensure that the ItemList.ItemFulfillmentItem for Item Fulfillment aligns with that
                ' in the Sales Order being initialized from.
                Dim itemList As ItemFulfillmentItemList = sOItemFulfillment.itemList
                Dim i As Integer
                Dim checkedItemFulfillmentItem As ItemFulfillmentItem()
                ' Collects the initialized lines whose item name equals column 1 of a selected row
                ' in the form's list. A line is added once for each matching selected row.
                For i = 0 To itemList.item.Length - 1 Step 1
                    Dim fulfillmentItem As New ItemFulfillmentItem()
                    fulfillmentItem.item = itemList.item(i).item

                    ' Collect the items that are selected in the ship form's list.
                    For Each lstitem As ListViewItem In myform.lstalldetails.Items
                        If fulfillmentItem.item.name = lstitem.SubItems(1).Text Then
                            If lstitem.Selected Then
                                Try
                                    ' The first ReDim throws because the array is still Nothing,
                                    ' and the Catch creates a one-element array. Later passes
                                    ' extend it by one: length 1 becomes length 2, and the new
                                    ' line goes to index 1.
                                    ReDim Preserve checkedItemFulfillmentItem(checkedItemFulfillmentItem.Count())
                                Catch ex As Exception
                                    ReDim checkedItemFulfillmentItem(0)
                                End Try

                                checkedItemFulfillmentItem(checkedItemFulfillmentItem.Count() - 1) = fulfillmentItem
                            End If
                        End If
                    Next

                Next


                Try
                    ' The form is closed once the selection has been read, before anything is
                    ' posted.
                    myform.Close()
                Catch ex As Exception

                End Try


                Dim arrIFItem(itemList.item.Length - 1) As ItemFulfillmentItem
                Dim rrLocation As New RecordRef
                ' Every line is fulfilled from the location with internal id 1.
                rrLocation.internalId = "1"

                ' Every initialized line is sent back with its orderLine and location. A line
                ' whose name appears among the selected items gets its full quantityRemaining; the
                ' others keep quantity 0.
                For i = 0 To itemList.item.Length - 1 Step 1
                    Dim fulfillmentItem As New ItemFulfillmentItem()
                    fulfillmentItem.item = itemList.item(i).item
                    fulfillmentItem.orderLineSpecified = True
                    fulfillmentItem.orderLine = itemList.item(i).orderLine
                    fulfillmentItem.location = rrLocation

                    Try
                        ' If nothing was selected, the array is still Nothing, so For Each throws
                        ' and the Catch leaves the line at quantity 0.
                        For Each o In checkedItemFulfillmentItem
                            If o.item.name = fulfillmentItem.item.name Then
                                fulfillmentItem.quantity = itemList.item(i).quantityRemaining
                                fulfillmentItem.quantitySpecified = True
                                Exit For

                            End If


                        Next
                    Catch ex As Exception

                    End Try
                    Try
                        ' Setting quantitySpecified for lines left at 0 makes the serializer send
                        ' an explicit zero quantity instead of omitting the field.
                        If fulfillmentItem.quantity = 0 Then fulfillmentItem.quantitySpecified = True
                    Catch ex As Exception

                    End Try


                    arrIFItem(i) = fulfillmentItem
                Next

                ' Set the ItemList.ItemFulfillmentItems[] array on the Item Fulfillment
                Dim itemFulfillmentItemList As New ItemFulfillmentItemList()
                itemFulfillmentItemList.item = arrIFItem
                itemFulfillment.itemList = itemFulfillmentItemList
                ' *** REQUIRED FIELDS *** for package(s)
                Dim package As New ItemFulfillmentPackage()
                ' Both text boxes are converted implicitly. Empty or non-numeric text throws here,
                ' and the outer Catch ends the method before anything is posted or put on the
                ' clipboard, with a message.
                package.packageWeight = myapp.txtLbs.Text + (myapp.txtOzs.Text / 16)
                package.packageWeightSpecified = True
                package.packageTrackingNumber = tracking

                Dim packageList As New ItemFulfillmentPackageList()
                packageList.package = {package}
                itemFulfillment.packageList = packageList

                ' Runs again before add, so the second request gets rebuilt preferences and a new
                ' passport.
                SetPreferences()

                Dim respFulFill As WriteResponse = _service.add(itemFulfillment)

                If respFulFill.status.isSuccess Then
                    Console.WriteLine(vbLf & "Sales order is fulfilled successfully")
                Else
                    Console.WriteLine(GetStatusDetails(respFulFill.status))
                    ' On a rejected add, the tracking number is copied to the clipboard so it can
                    ' be entered by hand.
                    My.Computer.Clipboard.SetText(tracking)
                    MsgBox("Tracking number could not be posted to netSuite:" & respFulFill.status.statusDetail(0).message & vbCrLf & "Please open this order in netsuite and apply the tracking number." & vbCrLf & "The Tracking number has been placed on your clipboard.")
                End If
            Else
                My.Computer.Clipboard.SetText(tracking)
                MsgBox("Tracking number could not be posted to netSuite:" & readResponse.status.statusDetail(0).message & vbCrLf & "Please open this order in netsuite and apply the tracking number." & vbCrLf & "The Tracking number has been placed on your clipboard.")
                Console.WriteLine(GetStatusDetails(readResponse.status))
            End If


            ' The form is closed again at the end. This covers the path where initialize failed
            ' and the earlier Close never ran.
            If Not myform Is Nothing Then
                myform.Close()
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
            MsgBox("Tracking number could not be posted to netSuite:" & ex.Message & vbCrLf & "Please open this order in netsuite and apply the tracking number.")
        End Try


    End Sub

    ''' <summary>
    ''' Wraps appid in the ApplicationInfo object that is sent with each request.
    ''' </summary>
    Private Function CreateApplicationId() As ApplicationInfo
        ' To enable logging with the NetSuite Support team provide your applicationId below.
        Dim applicationId = New ApplicationInfo()
        applicationId.applicationId = appid
        Return applicationId
    End Function

    ''' <summary>
    ''' Attaches request-level credentials: the application id, plus a Passport with email,
    ''' password, account and the role whose internal id is 3. SetPreferences calls this method, so
    ''' every method that calls SetPreferences sends these credentials on its next request.
    ''' </summary>
    Private Sub PrepareLoginPassport()
        _service.applicationInfo = CreateApplicationId()
        Dim pp As New Passport()
        Dim role As New RecordRef()
        pp.email = email
        pp.password = password

        role.internalId = 3

        pp.role = role
        pp.account = account

        _service.passport = pp
    End Sub
    ' ---------------------------- Dynamic Inner Class Hack -------------------------------
    ' CHECK AFTER EVERY REFRESH/REBUILD OF SERVICE REFERENCES
    '--------------------------------------------------------------------------------------
    Public Class DataCenterAwareNetSuiteService
        Inherits NetSuiteService

        ''' <summary>
        ''' Points the proxy at the account's data centre. getDataCenterUrls returns the account's
        ''' webservicesDomain, and the path and query of the proxy's default Url are appended to it,
        ''' so only the scheme and host change. The lookup runs during construction, so a failure
        ''' there throws out of the netsuite constructor.
        ''' </summary>
        Public Sub New(account As String)
            Dim myBaseUri = New Uri(Me.Url)

            Dim dataCenterUrls = getDataCenterUrls(account).dataCenterUrls

            ' Instantiate a URI to describe the correct dataCenter to be redirected to
            Dim myDataCenterUri = New Uri(dataCenterUrls.webservicesDomain + myBaseUri.PathAndQuery)

            ' Set the service url value to our data center specific url path
            Me.Url = myDataCenterUri.ToString()
        End Sub
    End Class
    ' --------------------------  End Dynamic Inner Class Hack -----------------------------
    Public Sub SetPreferences()
        ' Creates new Preferences and SearchPreferences objects on every call and attaches them to
        ' the service before filling them in. Because the service holds these same objects, the
        ' settings below still reach it. warningAsError False keeps warnings from failing a
        ' request, ignoreReadOnlyFields True ignores read-only fields on writes, and the page size
        ' comes from _pageSize.
        Prefs = New Preferences()
        _service.preferences = Prefs
        SearchPreferences = New SearchPreferences()
        _service.searchPreferences = SearchPreferences

        Prefs.warningAsErrorSpecified = True
        Prefs.warningAsError = False
        Prefs.ignoreReadOnlyFieldsSpecified = True
        Prefs.ignoreReadOnlyFields = True
        SearchPreferences.pageSize = CInt(_pageSize)
        SearchPreferences.pageSizeSpecified = True
        SearchPreferences.bodyFieldsOnly = False

        ' Attaching the login passport last means every request made after SetPreferences carries
        ' credentials.
        PrepareLoginPassport()
    End Sub


    ''' <summary>
    ''' The nonce and timestamp placed in the passport are the same values that were signed, so the
    ''' signature covers exactly what is sent.
    ''' </summary>
    Private Function createTokenPassport() As TokenPassport
        Dim nonce As String = computeNonce()
        Dim timestamp As Long = computeTimestamp()
        Dim signature As TokenPassportSignature = computeSignature(account, consumerKey, consumerSecret, tokenId, tokenSecret, nonce, timestamp)

        Dim tokenPassport = New TokenPassport()
        tokenPassport.account = account
        tokenPassport.consumerKey = consumerKey
        tokenPassport.token = tokenId
        tokenPassport.nonce = nonce
        tokenPassport.timestamp = timestamp
        tokenPassport.signature = signature

        Return tokenPassport

    End Function

    Private Function computeNonce() As String
        Dim rng As RNGCryptoServiceProvider = New RNGCryptoServiceProvider()
        ' Twenty random bytes are drawn, but ToInt32 reads only the first four. Abs makes the
        ' value non-negative, so the result is a decimal string of at most ten digits.
        Dim nonceBytes As Byte() = New Byte(19) {}
        rng.GetBytes(nonceBytes)
        ' Choose a smaller nonce to reduce the chance of 64 bit overflow
        Return Abs(BitConverter.ToInt32(nonceBytes, 0)).ToString()
    End Function

    Private Function computeTimestamp() As Long
        ' Whole seconds since the Unix epoch in UTC. CType rounds the fractional part to the
        ' nearest second rather than truncating it.
        Return CType(DateTime.UtcNow.Subtract(New DateTime(1970, 1, 1)).TotalSeconds, Long)
    End Function

    ''' <summary>
    ''' Joins account, consumer key, token id, nonce and timestamp with ampersands, for example
    ''' ACCT&amp;ck&amp;tok&amp;123&amp;456. It signs that string with HMAC-SHA1, keyed by
    ''' consumerSecret&amp;tokenSecret, and returns the Base64 digest tagged as HMAC-SHA1.
    ''' </summary>
    Private Function computeSignature(compId As String, consumerKey As String, consumerSecret As String, tokenId As String, tokenSecret As String, nonce As String, timestamp As Long) As TokenPassportSignature
        ' Construct base string
        Dim baseString = compId + Convert.ToString("&") _
                            + consumerKey + Convert.ToString("&") _
                            + tokenId + Convert.ToString("&") _
                            + nonce + Convert.ToString("&") _
                            & timestamp

        Dim secret = consumerSecret + Convert.ToString("&") + tokenSecret

        ' Compute hash
        Dim hashString As String = ""
        ' ASCII encoding turns any non-ASCII character into a question mark before hashing.
        Dim asciiEncoder As New System.Text.ASCIIEncoding()

        Dim secretBytes As Byte() = asciiEncoder.GetBytes(secret)
        Dim baseBytes As Byte() = asciiEncoder.GetBytes(baseString)
        ' Using disposes the HMAC object as soon as the digest has been converted to Base64.
        Using hasher = New HMACSHA1(secretBytes)
            Dim hash As Byte() = hasher.ComputeHash(baseBytes)
            hashString = Convert.ToBase64String(hash)
        End Using

        ' Set signature credentials and return the signature object

        Dim signature = New TokenPassportSignature()
        signature.algorithm = "HMAC-SHA1"

        signature.Value = hashString
        Return signature
    End Function
End Class
