' Stands in for the NetSuite SOAP web services (the 2016_1 endpoint) that the program calls. A
' console program: NetSuiteStandIn.exe PORT [DATAFILE] serves getDataCenterUrls, login, search,
' searchMoreWithId, get, initialize, add and update over HTTP on 127.0.0.1:PORT. Each request is
' read and each answer written with the program's own proxy classes and XmlSerializer. The login
' and the records come from the data file (data.xml beside the program unless named) and are kept
' in memory while it runs; nothing is written back to the file.

''' <summary>
''' The data file: the passports that may log in and the records, each record written by
''' XmlSerializer with its xsi:type.
''' </summary>
<XmlRoot("netSuiteStandInData")>
Public Class StandInData
    <XmlArray("logins"), XmlArrayItem("passport")>
    Public logins As Passport()
    <XmlArray("records"), XmlArrayItem("record")>
    Public records As Record()
End Class

Public Module NetSuiteStandIn

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const MessagesNs As String = "urn:messages_2016_1.platform.webservices.netsuite.com"
    Private Const CoreNs As String = "urn:core_2016_1.platform.webservices.netsuite.com"

    Private m_strAddress As String
    Private m_data As StandInData
    Private m_lstRecords As List(Of Record)
    Private m_intNextId As Integer
    Private ReadOnly m_dicSerializers As New Dictionary(Of String, XmlSerializer)
    ''' <summary>Found records by searchId, with the page size the search asked for.</summary>
    Private ReadOnly m_dicSearches As New Dictionary(Of String, KeyValuePair(Of Integer, List(Of Record)))
    ''' <summary>
    ''' Item receipts handed out by initialize, by the internalId they are added under: their
    ''' purchase order and the PO line of each receipt line.
    ''' </summary>
    Private ReadOnly m_dicInitialized As New Dictionary(Of String, KeyValuePair(Of PurchaseOrder, List(Of PurchaseOrderItem)))

    Sub Main(ByVal args() As String)
        Dim strDataFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.xml")
        If args.Length > 1 Then strDataFile = args(1)
        Using sr As New StreamReader(strDataFile)
            m_data = CType(New XmlSerializer(GetType(StandInData)).Deserialize(sr), StandInData)
        End Using
        m_lstRecords = New List(Of Record)(m_data.records)
        For Each rec As Object In m_lstRecords
            m_intNextId = Math.Max(m_intNextId, CInt(rec.internalId) + 1)
        Next

        m_strAddress = "http://127.0.0.1:" & CInt(args(0))
        Dim listener As New HttpListener
        listener.Prefixes.Add(m_strAddress & "/")
        listener.Start()
        Console.WriteLine("NetSuite stand-in at " & m_strAddress & "/ with " & m_lstRecords.Count & " records from " & strDataFile)
        While True
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim abytAnswer As Byte()
            Try
                abytAnswer = Serve(ctx.Request.InputStream)
            Catch ex As Exception
                Console.WriteLine(ex.ToString)
                abytAnswer = Fault(ex.Message)
                ctx.Response.StatusCode = 500
            End Try
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.ContentLength64 = abytAnswer.Length
            ctx.Response.OutputStream.Write(abytAnswer, 0, abytAnswer.Length)
            ctx.Response.Close()
        End While
    End Sub

    ''' <summary>
    ''' Reads the envelope, runs the operation named by the body's element and answers with the
    ''' response element the proxy's SoapDocumentMethod expects.
    ''' </summary>
    Private Function Serve(ByVal stmRequest As Stream) As Byte()
        Dim doc As New XmlDocument
        doc.Load(stmRequest)
        Dim nsm As New XmlNamespaceManager(doc.NameTable)
        nsm.AddNamespace("soap", SoapNs)
        Dim elOperation As XmlElement = CType(doc.SelectSingleNode("/soap:Envelope/soap:Body/*", nsm), XmlElement)
        Dim elPreferences As XmlElement = CType(doc.SelectSingleNode("/soap:Envelope/soap:Header/*[local-name()='searchPreferences']", nsm), XmlElement)
        Console.WriteLine(elOperation.LocalName)

        ' Except for login, every operation here runs without checking for a logged-in session or
        ' a passport, unlike NetSuite, which rejects requests that are not authenticated.
        Select Case elOperation.LocalName
            Case "getDataCenterUrls"
                Dim result As New GetDataCenterUrlsResult
                result.dataCenterUrls = New DataCenterUrls
                ' Every request gets this stub's own address as its webservices domain, whatever
                ' account it names, unlike NetSuite, which answers with the data center that hosts
                ' that account.
                result.dataCenterUrls.webservicesDomain = m_strAddress
                Return Answer("getDataCenterUrls", "getDataCenterUrlsResult", CoreNs, result)
            Case "login"
                Dim response As New SessionResponse
                response.status = Login(Argument(Of Passport)(elOperation, "passport"))
                Return Answer("login", "sessionResponse", MessagesNs, response)
            Case "search"
                ' NetSuite's page size when the searchPreferences header names none.
                Dim intPageSize As Integer = 1000
                If elPreferences IsNot Nothing Then
                    Dim prefs As SearchPreferences = Read(Of SearchPreferences)(elPreferences)
                    If prefs.pageSizeSpecified Then intPageSize = prefs.pageSize
                End If
                Return Answer("search", "searchResult", CoreNs, Search(Argument(Of SearchRecord)(elOperation, "searchRecord"), intPageSize))
            Case "searchMoreWithId"
                Return Answer("searchMoreWithId", "searchResult", CoreNs, Page(Argument(Of String)(elOperation, "searchId"), Argument(Of Integer)(elOperation, "pageIndex")))
            Case "get"
                Return Answer("get", "readResponse", MessagesNs, GetRecord(CType(Argument(Of BaseRef)(elOperation, "baseRef"), RecordRef)))
            Case "initialize"
                Return Answer("initialize", "readResponse", MessagesNs, Initialize(Argument(Of InitializeRecord)(elOperation, "initializeRecord")))
            Case "add"
                Return Answer("add", "writeResponse", MessagesNs, Add(Argument(Of Record)(elOperation, "record")))
            Case "update"
                Return Answer("update", "writeResponse", MessagesNs, Update(Argument(Of Record)(elOperation, "record")))
        End Select
        Throw New NotSupportedException("The stand-in does not serve " & elOperation.LocalName & ".")
    End Function

#Region "Reading and writing with XmlSerializer"

    ''' <summary>One serializer per type and element, as each one built with a root is a new assembly.</summary>
    Private Function Serializer(ByVal typ As Type, ByVal strName As String, ByVal strNs As String) As XmlSerializer
        Dim strKey As String = typ.FullName & " " & strNs & " " & strName
        If Not m_dicSerializers.ContainsKey(strKey) Then
            Dim root As New XmlRootAttribute(strName)
            root.Namespace = strNs
            m_dicSerializers(strKey) = New XmlSerializer(typ, root)
        End If
        Return m_dicSerializers(strKey)
    End Function

    ''' <summary>
    ''' Reads through a navigator: Mono's XmlNodeReader leaves an xsi:type without a prefix (as
    ''' in xsi:type="SearchBooleanCustomField") unrecognized.
    ''' </summary>
    Private Function Read(Of T)(ByVal el As XmlElement) As T
        Return CType(Serializer(GetType(T), el.LocalName, el.NamespaceURI).Deserialize(el.CreateNavigator.ReadSubtree()), T)
    End Function

    Private Function Argument(Of T)(ByVal elOperation As XmlElement, ByVal strName As String) As T
        For Each node As XmlNode In elOperation.ChildNodes
            If node.NodeType = XmlNodeType.Element AndAlso node.LocalName = strName Then Return Read(Of T)(CType(node, XmlElement))
        Next
        Throw New ArgumentException(elOperation.LocalName & " needs " & strName & ".")
    End Function

    Private Function Answer(ByVal strOperation As String, ByVal strName As String, ByVal strNs As String, ByVal objResult As Object) As Byte()
        Dim ms As New MemoryStream
        Using w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            w.WriteStartElement(strOperation & "Response", MessagesNs)
            Serializer(objResult.GetType, strName, strNs).Serialize(w, objResult)
            w.WriteEndDocument()
        End Using
        Return ms.ToArray
    End Function

    Private Function Fault(ByVal strMessage As String) As Byte()
        Dim ms As New MemoryStream
        Using w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            w.WriteStartElement("soap", "Fault", SoapNs)
            w.WriteElementString("faultcode", "soap:Server")
            w.WriteElementString("faultstring", strMessage)
            w.WriteEndDocument()
        End Using
        Return ms.ToArray
    End Function

    Private Function Succeeded() As Status
        Dim st As New Status
        st.isSuccess = True
        st.isSuccessSpecified = True
        Return st
    End Function

    Private Function Failed(ByVal code As StatusDetailCodeType, ByVal strMessage As String) As Status
        Dim st As New Status
        st.isSuccess = False
        st.isSuccessSpecified = True
        Dim detail As New StatusDetail
        detail.code = code
        detail.message = strMessage
        st.statusDetail = New StatusDetail() {detail}
        Return st
    End Function

#End Region

#Region "Records"

    ''' <summary>A record type's name as RecordType and the search type filter spell it: inventoryItem.</summary>
    Private Function RecordTypeName(ByVal rec As Record) As String
        Dim strName As String = rec.GetType.Name
        Return Char.ToLowerInvariant(strName(0)) & strName.Substring(1)
    End Function

    Private Function Find(ByVal strType As String, ByVal strInternalId As String) As Record
        For Each rec As Object In m_lstRecords
            If RecordTypeName(rec) = strType AndAlso rec.internalId = strInternalId Then Return rec
        Next
        Return Nothing
    End Function

    Private Function RefTo(ByVal rec As Object) As RecordRef
        Dim ref As New RecordRef
        ref.internalId = rec.internalId
        If [Enum].IsDefined(GetType(RecordType), RecordTypeName(rec)) Then
            ref.type = CType([Enum].Parse(GetType(RecordType), RecordTypeName(rec)), RecordType)
            ref.typeSpecified = True
        End If
        Return ref
    End Function

    ''' <summary>
    ''' An inventory item's quantities at a location, added to the item when it has none there yet.
    ''' Nothing when the item is no inventory item or the location does not exist.
    ''' </summary>
    Private Function Stock(ByVal refItem As RecordRef, ByVal refLocation As RecordRef) As InventoryItemLocations
        Dim item As InventoryItem = CType(Find("inventoryItem", refItem.internalId), InventoryItem)
        If item Is Nothing OrElse refLocation Is Nothing Then Return Nothing
        Dim location As Location = CType(Find("location", refLocation.internalId), Location)
        If location Is Nothing Then Return Nothing
        If item.locationsList Is Nothing Then item.locationsList = New InventoryItemLocationsList
        Dim lstLocations As New List(Of InventoryItemLocations)
        If item.locationsList.locations IsNot Nothing Then lstLocations.AddRange(item.locationsList.locations)
        For Each itemLocation As InventoryItemLocations In lstLocations
            If itemLocation.locationId.internalId = location.internalId Then Return itemLocation
        Next
        Dim newLocation As New InventoryItemLocations
        newLocation.locationId = New RecordRef
        newLocation.locationId.internalId = location.internalId
        newLocation.locationId.name = location.name
        newLocation.quantityOnHandSpecified = True
        newLocation.quantityOnOrderSpecified = True
        lstLocations.Add(newLocation)
        item.locationsList.locations = lstLocations.ToArray
        Return newLocation
    End Function

#End Region

#Region "Operations"

    Private Function Login(ByVal passport As Passport) As Status
        For Each known As Passport In m_data.logins
            If String.Equals(known.email, passport.email, StringComparison.OrdinalIgnoreCase) AndAlso known.password = passport.password Then
                If known.account <> passport.account Then
                    Return Failed(StatusDetailCodeType.INVALID_LOGIN, "You have entered an invalid account number: " & passport.account & ".")
                End If
                ' A passport that names no role fails here, unlike NetSuite, which logs the user
                ' in with their default role.
                If passport.role Is Nothing OrElse known.role.internalId <> passport.role.internalId Then
                    Return Failed(StatusDetailCodeType.INVALID_LOGIN, "Your login does not have the role you asked for. Please check the role.")
                End If
                Return Succeeded()
            End If
        Next
        Return Failed(StatusDetailCodeType.INVALID_LOGIN_CREDENTIALS, "You have entered an invalid email address or password. Please try again.")
    End Function

    ''' <summary>
    ''' Finds the records of the kind the search basic names (EmployeeSearchBasic: Employee;
    ''' ItemSearchBasic: every item; TransactionSearchBasic: every transaction) whose fields match
    ''' each filter that is set, keeps them under a new searchId and answers with the first page.
    ''' A search record such as EmployeeSearch is searched by its basic.
    ''' </summary>
    Private Function Search(ByVal objSearch As Object, ByVal intPageSize As Integer) As SearchResult
        Dim objBasic As Object = objSearch
        If objSearch.GetType.GetProperty("basic") IsNot Nothing Then objBasic = objSearch.basic
        Dim strKind As String = objBasic.GetType.Name.Replace("SearchBasic", "")
        Dim lstFound As New List(Of Record)
        For Each rec As Record In m_lstRecords
            Dim blnKind As Boolean
            Select Case strKind
                Case "Item"
                    blnKind = rec.GetType.Name.EndsWith("Item")
                Case "Transaction"
                    blnKind = rec.GetType.GetProperty("tranId") IsNot Nothing
                Case Else
                    blnKind = rec.GetType.Name = strKind
            End Select
            If blnKind AndAlso Matches(rec, objBasic) Then lstFound.Add(rec)
        Next
        Dim strSearchId As String = "WEBSERVICES_" & Guid.NewGuid.ToString("N")
        m_dicSearches(strSearchId) = New KeyValuePair(Of Integer, List(Of Record))(intPageSize, lstFound)
        Return Page(strSearchId, 1)
    End Function

    Private Function Matches(ByVal rec As Record, ByVal objBasic As Object) As Boolean
        For Each prop As Reflection.PropertyInfo In objBasic.GetType.GetProperties
            Dim objFilter As Object = prop.GetValue(objBasic, Nothing)
            If objFilter Is Nothing OrElse prop.Name.EndsWith("Specified") Then Continue For
            Dim objValue As Object = Nothing
            Dim propRecord As Reflection.PropertyInfo = rec.GetType.GetProperty(prop.Name)
            If propRecord IsNot Nothing Then objValue = propRecord.GetValue(rec, Nothing)

            If TypeOf objFilter Is SearchBooleanField Then
                If CBool(objValue) <> objFilter.searchValue Then Return False
            ElseIf TypeOf objFilter Is SearchStringField Then
                If Not TextMatches(CStr(objValue), objFilter.operator.ToString, objFilter.searchValue) Then Return False
            ElseIf prop.Name = "type" AndAlso TypeOf objFilter Is SearchEnumMultiSelectField Then
                ' The transaction type, anyOf: "_purchaseOrder", "_itemReceipt", ...
                If Array.IndexOf(objFilter.searchValue, "_" & RecordTypeName(rec)) < 0 Then Return False
            ElseIf prop.Name = "customFieldList" Then
                For Each filter As SearchCustomField In objFilter
                    If Not CustomFieldMatches(objValue, filter) Then Return False
                Next
            Else
                ' A filter on any other field ends the request with a fault, unlike NetSuite,
                ' which searches on many more fields; TextMatches and CustomFieldMatches likewise
                ' fault on operators and custom field types they do not handle.
                Throw New NotSupportedException("The stand-in does not search by " & prop.Name & ".")
            End If
        Next
        Return True
    End Function

    ''' <summary>is, startsWith, and hasKeywords (every word searched starts a word of the field), ignoring case.</summary>
    Private Function TextMatches(ByVal strValue As String, ByVal strOperator As String, ByVal strSearch As String) As Boolean
        strValue = If(strValue, "").ToLowerInvariant
        strSearch = If(strSearch, "").ToLowerInvariant
        Select Case strOperator
            Case "is"
                Return strValue = strSearch
            Case "startsWith"
                Return strValue.StartsWith(strSearch)
            Case "hasKeywords"
                Dim astrWords() As String = Regex.Split(strValue, "\W+")
                For Each strKeyword As String In Regex.Split(strSearch, "\W+")
                    If strKeyword.Length > 0 AndAlso Not astrWords.Any(Function(w As String) w.StartsWith(strKeyword)) Then Return False
                Next
                Return True
        End Select
        Throw New NotSupportedException("The stand-in does not search with " & strOperator & ".")
    End Function

    ''' <summary>A boolean custom field of the record (by scriptId; False when the record lacks it) against the searched value.</summary>
    Private Function CustomFieldMatches(ByVal aFields As Object, ByVal filter As SearchCustomField) As Boolean
        If Not TypeOf filter Is SearchBooleanCustomField Then
            Throw New NotSupportedException("The stand-in does not search custom fields of type " & filter.GetType.Name & ".")
        End If
        Dim blnValue As Boolean = False
        If aFields IsNot Nothing Then
            For Each field As Object In aFields
                If TypeOf field Is BooleanCustomFieldRef AndAlso field.scriptId = filter.scriptId Then blnValue = field.value
            Next
        End If
        Return blnValue = CType(filter, SearchBooleanCustomField).searchValue
    End Function

    Private Function Page(ByVal strSearchId As String, ByVal intPageIndex As Integer) As SearchResult
        Dim result As New SearchResult
        If Not m_dicSearches.ContainsKey(strSearchId) Then
            result.status = Failed(StatusDetailCodeType.USER_ERROR, "The search " & strSearchId & " does not exist.")
            Return result
        End If
        Dim intPageSize As Integer = m_dicSearches(strSearchId).Key
        Dim lstFound As List(Of Record) = m_dicSearches(strSearchId).Value
        result.status = Succeeded()
        result.searchId = strSearchId
        result.totalRecords = lstFound.Count
        result.totalRecordsSpecified = True
        result.pageSize = intPageSize
        result.pageSizeSpecified = True
        result.totalPages = CInt(Math.Ceiling(lstFound.Count / intPageSize))
        result.totalPagesSpecified = True
        result.pageIndex = intPageIndex
        result.pageIndexSpecified = True
        result.recordList = lstFound.Skip((intPageIndex - 1) * intPageSize).Take(intPageSize).ToArray
        Return result
    End Function

    Private Function GetRecord(ByVal ref As RecordRef) As ReadResponse
        Dim response As New ReadResponse
        response.record = Find(ref.type.ToString, ref.internalId)
        If response.record Is Nothing Then
            response.status = Failed(StatusDetailCodeType.RCRD_DSNT_EXIST, "That record does not exist.")
        Else
            response.status = Succeeded()
        End If
        Return response
    End Function

    ''' <summary>
    ''' An item receipt from a purchase order: one line to receive for each PO line with quantity
    ''' still to come, at the PO's location. The receipt gets the internalId it will be added
    ''' under, which ties the add back to the PO.
    ''' </summary>
    Private Function Initialize(ByVal init As InitializeRecord) As ReadResponse
        Dim response As New ReadResponse
        Dim po As PurchaseOrder = Nothing
        If init.type.ToString = "itemReceipt" AndAlso init.reference IsNot Nothing AndAlso init.reference.type.ToString = "purchaseOrder" Then
            po = CType(Find("purchaseOrder", init.reference.internalId), PurchaseOrder)
        End If
        If po Is Nothing Then
            response.status = Failed(StatusDetailCodeType.INVALID_KEY_OR_REF, "The stand-in initializes item receipts from existing purchase orders only.")
            Return response
        End If

        Dim lstLines As New List(Of ItemReceiptItem)
        Dim lstPOLines As New List(Of PurchaseOrderItem)
        For Each poLine As PurchaseOrderItem In po.itemList.item
            If poLine.quantity > poLine.quantityReceived Then
                Dim line As New ItemReceiptItem
                line.item = poLine.item
                line.quantity = poLine.quantity - poLine.quantityReceived
                line.quantitySpecified = True
                line.itemReceive = True
                line.itemReceiveSpecified = True
                line.location = po.location
                lstLines.Add(line)
                lstPOLines.Add(poLine)
            End If
        Next
        If lstLines.Count = 0 Then
            response.status = Failed(StatusDetailCodeType.INVALID_KEY_OR_REF, "You can not initialize itemreceipt: invalid reference " & po.internalId & ".")
            Return response
        End If

        Dim receipt As New ItemReceipt
        receipt.internalId = CStr(m_intNextId)
        m_intNextId += 1
        receipt.tranDate = DateTime.Now
        receipt.tranDateSpecified = True
        receipt.itemList = New ItemReceiptItemList
        receipt.itemList.item = lstLines.ToArray
        m_dicInitialized(receipt.internalId) = New KeyValuePair(Of PurchaseOrder, List(Of PurchaseOrderItem))(po, lstPOLines)
        response.status = Succeeded()
        response.record = receipt
        Return response
    End Function

    ''' <summary>
    ''' Stores an inventory adjustment, inventory transfer or item receipt under a new internalId
    ''' and tranId, after applying its effect on the stock (and, for a receipt, on its PO).
    ''' </summary>
    Private Function Add(ByVal rec As Record) As WriteResponse
        Dim response As New WriteResponse
        Dim strPrefix As String
        If TypeOf rec Is InventoryAdjustment Then
            response.status = AddAdjustment(CType(rec, InventoryAdjustment))
            strPrefix = "ADJ"
        ElseIf TypeOf rec Is InventoryTransfer Then
            response.status = AddTransfer(CType(rec, InventoryTransfer))
            strPrefix = "TRF"
        ElseIf TypeOf rec Is ItemReceipt Then
            response.status = AddReceipt(CType(rec, ItemReceipt))
            strPrefix = "IR"
        Else
            response.status = Failed(StatusDetailCodeType.INVALID_RCRD_TYPE, "The stand-in does not add " & rec.GetType.Name & " records.")
        End If
        If response.status IsNot Nothing Then Return response

        Dim objRecord As Object = rec
        ' An item receipt keeps the internalId initialize gave it.
        If Not TypeOf rec Is ItemReceipt Then
            objRecord.internalId = CStr(m_intNextId)
            m_intNextId += 1
        End If
        objRecord.tranId = strPrefix & objRecord.internalId
        m_lstRecords.Add(rec)
        response.status = Succeeded()
        response.baseRef = RefTo(rec)
        Return response
    End Function

    Private Function AddAdjustment(ByVal adjustment As InventoryAdjustment) As Status
        Dim lstStock As New List(Of InventoryItemLocations)
        For Each line As InventoryAdjustmentInventory In adjustment.inventoryList.inventory
            Dim refLocation As RecordRef = If(line.location, adjustment.adjLocation)
            lstStock.Add(Stock(line.item, refLocation))
            If lstStock.Last Is Nothing Then Return BadLine(line.item, refLocation)
        Next
        For i As Integer = 0 To lstStock.Count - 1
            lstStock(i).quantityOnHand += adjustment.inventoryList.inventory(i).adjustQtyBy
            lstStock(i).quantityOnHandSpecified = True
        Next
        Return Nothing
    End Function

    Private Function AddTransfer(ByVal transfer As InventoryTransfer) As Status
        Dim lstFrom As New List(Of InventoryItemLocations)
        Dim lstTo As New List(Of InventoryItemLocations)
        For Each line As InventoryTransferInventory In transfer.inventoryList.inventory
            lstFrom.Add(Stock(line.item, transfer.location))
            If lstFrom.Last Is Nothing Then Return BadLine(line.item, transfer.location)
            lstTo.Add(Stock(line.item, transfer.transferLocation))
            If lstTo.Last Is Nothing Then Return BadLine(line.item, transfer.transferLocation)
        Next
        For i As Integer = 0 To lstFrom.Count - 1
            lstFrom(i).quantityOnHand -= transfer.inventoryList.inventory(i).adjustQtyBy
            lstFrom(i).quantityOnHandSpecified = True
            lstTo(i).quantityOnHand += transfer.inventoryList.inventory(i).adjustQtyBy
            lstTo(i).quantityOnHandSpecified = True
        Next
        Return Nothing
    End Function

    Private Function BadLine(ByVal refItem As RecordRef, ByVal refLocation As RecordRef) As Status
        Dim strLocation As String = "none"
        If refLocation IsNot Nothing Then strLocation = refLocation.internalId
        Return Failed(StatusDetailCodeType.INVALID_KEY_OR_REF, "Invalid item or location reference key: item " & refItem.internalId & ", location " & strLocation & ".")
    End Function

    ''' <summary>
    ''' Receives the lines marked itemReceive: adds the quantity to the PO line's received
    ''' quantity and, for inventory items, to the quantity on hand at the line's location (taking
    ''' it off the quantity on order there). Then sets the PO's status.
    ''' </summary>
    Private Function AddReceipt(ByVal receipt As ItemReceipt) As Status
        If receipt.internalId Is Nothing OrElse Not m_dicInitialized.ContainsKey(receipt.internalId) Then
            Return Failed(StatusDetailCodeType.INVALID_KEY_OR_REF, "The stand-in adds only item receipts that initialize made from a purchase order.")
        End If
        Dim po As PurchaseOrder = m_dicInitialized(receipt.internalId).Key
        Dim lstPOLines As List(Of PurchaseOrderItem) = m_dicInitialized(receipt.internalId).Value
        Dim lstReceived As New List(Of Integer)
        Dim lstStock As New List(Of InventoryItemLocations)
        For i As Integer = 0 To Math.Min(receipt.itemList.item.Length, lstPOLines.Count) - 1
            Dim line As ItemReceiptItem = receipt.itemList.item(i)
            If line.itemReceive AndAlso line.quantity > 0 Then
                lstReceived.Add(i)
                Dim refLocation As RecordRef = If(line.location, po.location)
                Dim itemStock As InventoryItemLocations = Nothing
                If Find("inventoryItem", lstPOLines(i).item.internalId) IsNot Nothing Then
                    itemStock = Stock(lstPOLines(i).item, refLocation)
                    If itemStock Is Nothing Then Return BadLine(lstPOLines(i).item, refLocation)
                End If
                lstStock.Add(itemStock)
            End If
        Next
        If lstReceived.Count = 0 Then Return Failed(StatusDetailCodeType.USER_ERROR, "You must enter at least one line item for this transaction.")

        For j As Integer = 0 To lstReceived.Count - 1
            Dim dblQuantity As Double = receipt.itemList.item(lstReceived(j)).quantity
            Dim poLine As PurchaseOrderItem = lstPOLines(lstReceived(j))
            poLine.quantityReceived += dblQuantity
            poLine.quantityReceivedSpecified = True
            If lstStock(j) IsNot Nothing Then
                lstStock(j).quantityOnHand += dblQuantity
                lstStock(j).quantityOnHandSpecified = True
                lstStock(j).quantityOnOrder = Math.Max(0, lstStock(j).quantityOnOrder - dblQuantity)
                lstStock(j).quantityOnOrderSpecified = True
            End If
        Next
        po.status = "Pending Bill"
        For Each poLine As PurchaseOrderItem In po.itemList.item
            If poLine.quantityReceived < poLine.quantity Then po.status = "Partially Received"
        Next
        m_dicInitialized.Remove(receipt.internalId)
        Return Nothing
    End Function

    ''' <summary>Changes the text fields the update sends (such as an item's mpn) on the stored record.</summary>
    Private Function Update(ByVal rec As Object) As WriteResponse
        Dim response As New WriteResponse
        Dim stored As Record = Find(RecordTypeName(rec), rec.internalId)
        If stored Is Nothing Then
            response.status = Failed(StatusDetailCodeType.RCRD_DSNT_EXIST, "That record does not exist.")
            Return response
        End If
        For Each prop As Reflection.PropertyInfo In rec.GetType.GetProperties
            ' Only string properties the update sets are copied. Numbers, booleans, references and
            ' lists in the update are ignored, unlike NetSuite, which changes every field the
            ' request sets.
            If prop.PropertyType Is GetType(String) AndAlso prop.GetValue(rec, Nothing) IsNot Nothing Then
                prop.SetValue(stored, prop.GetValue(rec, Nothing), Nothing)
            End If
        Next
        response.status = Succeeded()
        response.baseRef = RefTo(stored)
        Return response
    End Function

#End Region

End Module
