' Handheld form that builds a list of stock items and posts it to NetSuite as one inventory
' adjustment, either receiving stock (positive quantities) or issuing it (negative quantities).
' Items reach the grid's backing table by barcode scan, through the item picker, or preloaded from
' a purchase order's lines. A scan is first matched against rows already in the table, and only
' otherwise looked up on the server by ProceedBarcode, which passes its single chosen item to
' UpdateGrid. UpdateGrid and the grid's Edit cell both prompt for a quantity, show its magnitude
' and prefix a minus sign in issue mode. Save checks the location, the department and every
' quantity, then sends one adjustment with one line per row.
Imports Intermec.DataCollection
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports netsuite = Valtatia.Torbeno.com.netsuite.webservices

Public Class frmStockAdjustment
    ''' <summary>
    ''' Holds the shared reader g_ScannerIntermec. The BarcodeRead handler is attached and removed
    ''' by hand through EnableScanner and DisableScanner rather than by a Handles clause, so each
    ''' Enable must be matched by a Disable, or each scan would run the handler more than once.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader
    ''' <summary>
    ''' Backing table of the grid: one row per item, every column a string. AdjustQtyBy holds a
    ''' signed integer as text, for example "-5" when issuing five. The table is created in Load,
    ''' and Save turns each row into one adjustment line.
    ''' </summary>
    Private m_tbItemList As DataTable
    ''' <summary>
    ''' Purchase order lines passed in by the second constructor. They are read only in Load, and
    ''' only in issue mode, where rows with NonInventory False are copied into m_tbItemList.
    ''' </summary>
    Private m_tbPOItemList As DataTable
    ''' <summary>
    ''' True for receive, False for issue. It decides the sign put on every quantity the user
    ''' enters, the adjustment account used in Save, the memo text and the layout.
    ''' </summary>
    Private m_blnStockReceive As Boolean
    Private m_strCustomerInternalID As String = ""
    Private m_strJobInternalID As String = ""
    ''' <summary>
    ''' Tracks whether btnExpand has stretched the grid over the header fields.
    ''' </summary>
    Private m_blnExpanded As Boolean = False
    Private m_strMemo As String = ""
    ''' <summary>
    ''' Set while cboLocation is being data bound, so that its SelectedIndexChanged handler skips
    ''' rebuilding the department list until binding is complete.
    ''' </summary>
    Private m_blnLocationIsBinding As Boolean = False
    Private m_strDepartmentIDRelateToJob As String = ""
    ''' <summary>
    ''' A nonempty value puts an issue form into purchase order mode in Load.
    ''' </summary>
    Private m_strPONo As String = ""

    ''' <summary>
    ''' Used for a plain receive or issue: the item list starts empty and items come from scans or
    ''' the picker.
    ''' </summary>
    Public Sub New(ByVal blnStockReceive As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_blnStockReceive = blnStockReceive
    End Sub

    ''' <summary>
    ''' Used to issue stock against a purchase order. strPONo and tbPOItemList take effect only when
    ''' blnStockReceive is False, because Load reads them only in its issue branch.
    ''' </summary>
    Public Sub New(ByVal blnStockReceive As Boolean, ByVal strPONo As String, ByVal tbPOItemList As DataTable)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_blnStockReceive = blnStockReceive
        m_strPONo = strPONo
        m_tbPOItemList = tbPOItemList
    End Sub

    ''' <summary>
    ''' Initialize for Intermec Scanner
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Scanner_Ini()
        ' The reader object is shared across the application, so this form only borrows it and
        ' must detach its handler before it goes away.
        m_intermecScanner = g_ScannerIntermec

        EnableScanner()
    End Sub

    Private Sub EnableScanner()
        ' Only the Intermec device has a handler to attach. For any other g_strDevice value this
        ' does nothing, and scans never reach the form.
        Select Case g_strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub DisableScanner()
        Select Case g_strDevice
            Case "Intermec"
                ' RemoveHandler with a delegate that is not attached leaves the event unchanged,
                ' so the Closing handler can call this even after a dialog path has already
                ' detached it.
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    ''' <summary>
    ''' Handles one scan. It first looks for the code among rows already in the list, by Barcode and
    ''' then by ItemNumber, and if found only asks for a new quantity; otherwise it hands the code
    ''' to ProceedBarcode for a server lookup. Example: scanning a code already in an issue list
    ''' with AdjustQtyBy "-4" opens the prompt at 4, and entering 6 stores "-6".
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)
        Dim strBarcode As String = ""
        Dim blnScannerDisabled As Boolean = False
        Try
            strBarcode = bre.strDataBuffer
            ' Blank reads are ignored without detaching the scanner.
            If strBarcode.Trim.Length > 0 Then
                ' The handler is detached for the whole lookup, so a second scan cannot start
                ' another prompt or server search on top of this one. The flag tells Finally to
                ' reattach the handler only in that case.
                DisableScanner()
                blnScannerDisabled = True
                ' Single quotes are doubled so the code forms a valid DataTable.Select string
                ' literal. A code such as AB'12 would otherwise end the literal early.
                Dim selectedRows() As DataRow = m_tbItemList.Select("Barcode ='" & strBarcode.Replace("'", "''") & "'")
                If selectedRows.Length = 0 Then
                    selectedRows = m_tbItemList.Select("ItemNumber ='" & strBarcode.Replace("'", "''") & "'")
                End If
                If selectedRows.Length > 0 Then
                    Dim dr As DataRow = selectedRows(0)
                    Dim strInputValue As String
                    Dim intQty As Integer
                    ' The prompt always shows the magnitude and the sign is put back below from
                    ' the mode, so stored values stay positive for receive and negative for issue.
                    intQty = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
                    Using frm As New frmInputValue("Please enter Adjust Qty. By:", intQty, True, True)
                        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                            strInputValue = frm.InputValue
                            If Not m_blnStockReceive Then
                                strInputValue = "-" & strInputValue
                            End If
                            dr("AdjustQtyBy") = strInputValue
                        End If
                    End Using
                    ' Exit Sub inside Try still runs Finally, so the scanner is reattached on this
                    ' path too.
                    Exit Sub
                End If
                ProceedBarcode(strBarcode)
            End If
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString)
        Finally
            If blnScannerDisabled Then EnableScanner()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Adds an item to the list or, if it is already there, edits its quantity. It is called with
    ''' the result of a barcode lookup or of the item picker. Matching is by Barcode first, then by
    ''' ItemNumber, and a new row is added only if the quantity prompt is confirmed.
    ''' </summary>
    Private Sub UpdateGrid(ByVal strInternalID As String, ByVal strItemBarcode As String, ByVal strItemNumber As String, _
                           ByVal strItemDesc As String, ByVal strQtyOnHand As String)
        ' The extra clause stops an item that has no barcode from matching another row whose
        ' barcode is also blank. The & "" turns Nothing into an empty string before Replace runs.
        Dim selectedRows() As DataRow = m_tbItemList.Select("Barcode ='" & (strItemBarcode & "").Replace("'", "''") & "' AND Barcode <>''")
        If selectedRows.Length = 0 Then
            selectedRows = m_tbItemList.Select("ItemNumber ='" & (strItemNumber & "").Replace("'", "''") & "' AND ItemNumber <> ''")
        End If
        If selectedRows.Length > 0 Then
            Dim dr As DataRow = selectedRows(0)
            Dim strInputValue As String
            Dim intQty As Integer
            intQty = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
            Using frm As New frmInputValue("Please enter Adjust Qty. By:", intQty, True, True)
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    strInputValue = frm.InputValue
                    If Not m_blnStockReceive Then
                        strInputValue = "-" & strInputValue
                    End If
                    dr("AdjustQtyBy") = strInputValue
                End If
            End Using
        Else
            ' The prompt for a new item starts at 0, and cancelling it adds nothing.
            Using frm As New frmInputValue("Please enter Adjust Qty. By:", "0", True, True)
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim strInputValue As String = frm.InputValue
                    Dim dr As DataRow
                    If Not m_blnStockReceive Then
                        strInputValue = "-" & strInputValue
                    End If

                    dr = m_tbItemList.NewRow()
                    dr("InternalID") = strInternalID
                    dr("EditCol") = "Edit"
                    dr("RemoveCol") = "Remove"
                    dr("Barcode") = strItemBarcode
                    dr("ItemNumber") = strItemNumber
                    dr("Description") = strItemDesc
                    dr("QtyOnHand") = strQtyOnHand
                    dr("AdjustQtyBy") = strInputValue
                    m_tbItemList.Rows.Add(dr)

                    ' Rebinding and recounting keep the row label and the Save button in step with
                    ' the table. The remove paths in gridView_MouseDown and btnRemoveItem_Click
                    ' repeat the same steps.
                    gridView.DataSource = m_tbItemList
                    lblTotalRecord.Text = m_tbItemList.Rows.Count
                    If m_tbItemList.Rows.Count > 0 Then
                        btnSave.Enabled = True
                    Else
                        btnSave.Enabled = False
                    End If
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Looks a scanned code up on NetSuite and narrows the hits to a single item for UpdateGrid.
    ''' Only inventory items stocked at the selected location become candidates, each giving one row
    ''' of dt with its on-hand quantity there. Several candidates open a picker and exactly one is
    ''' taken directly; no candidates, or a cancelled picker, ends in the "Item not found!" warning.
    ''' </summary>
    Private Sub ProceedBarcode(ByVal strItem As String)
        lblStatus.Visible = True
        ' DoEvents lets the status label paint before the blocking web service calls below.
        System.Windows.Forms.Application.DoEvents()

        Dim strItemInternalID As String = ""
        Dim strItemBarcode As String = ""
        Dim strItemDesc As String = ""
        Dim strItemNumber As String = ""
        Dim strItemQtyOnHand As String = ""

        Dim dt As New DataTable("tbStock")
        dt.Columns.Add(New DataColumn("InternalID", System.Type.GetType("System.String")))
        dt.Columns.Add(New DataColumn("Barcode", System.Type.GetType("System.String")))
        dt.Columns.Add(New DataColumn("ItemNumber", System.Type.GetType("System.String")))
        dt.Columns.Add(New DataColumn("Description", System.Type.GetType("System.String")))
        dt.Columns.Add(New DataColumn("Cost", System.Type.GetType("System.String")))
        dt.Columns.Add(New DataColumn("Qty", System.Type.GetType("System.String")))

        Dim srh As ItemSearch = New ItemSearch()
        Dim searchBarcodeValue As SearchStringField = New SearchStringField()
        searchBarcodeValue.operator = netsuite.SearchStringFieldOperator.[is]
        searchBarcodeValue.operatorSpecified = True
        searchBarcodeValue.searchValue = strItem

        Dim itemBarcode As SearchStringField = New SearchStringField()
        itemBarcode.operator = netsuite.SearchStringFieldOperator.[is]
        itemBarcode.operatorSpecified = True
        itemBarcode.searchValue = strItem
        Dim isInactive As SearchBooleanField = New SearchBooleanField()
        isInactive.searchValueSpecified = True
        isInactive.searchValue = False

        Dim itemBasic As ItemSearchBasic = New ItemSearchBasic()
        ' Filters are set only for a nonempty code; with an empty code the search carries no
        ' criteria.
        If (strItem.Length > 0) Then
            itemBasic.mpn = itemBarcode
            itemBasic.isInactive = isInactive
        End If
        srh.basic = itemBasic
        ' The first search matches the code against the mpn field and leaves out inactive items.
        ' Only when it finds nothing is a second search made against itemId, with the same
        ' inactive filter.
        Dim searchResult As SearchResult = clsNetSuite.SearchRecord(itemBasic)
        If searchResult.status.isSuccess Then

            If searchResult.totalRecords = 0 Then
                itemBasic = New netsuite.ItemSearchBasic()
                itemBasic.itemId = searchBarcodeValue
                itemBasic.isInactive = isInactive
                srh.basic = itemBasic
                searchResult = g_netSuiteService.search(itemBasic)
            End If

            If searchResult.totalRecords > 0 Then
                ' Pages are walked from 1 to totalPages. After each page is read, the next one is
                ' fetched through SearchMoreRecord using the searchId, so searchResult holds page
                ' i while the loop body runs.
                For i As Integer = 1 To searchResult.totalPages
                    Dim records As netsuite.Record() = searchResult.recordList()

                    Dim j As Integer = 0
                    While (j < records.Length)
                        If TypeOf records(j) Is InventoryItem Then
                            Dim it As InventoryItem = DirectCast(records(j), InventoryItem)
                            ' Exit For stops at the matching location entry, so an item yields at
                            ' most one row. Items not stocked at the selected location are skipped
                            ' entirely.
                            For Each locationList As netsuite.InventoryItemLocations In it.locationsList.locations
                                If locationList.locationId.internalId = cboLocation.SelectedValue Then
                                    Dim dr As DataRow

                                    dr = dt.NewRow()
                                    dr("InternalID") = it.internalId
                                    dr("Barcode") = it.mpn
                                    dr("ItemNumber") = it.itemId
                                    dr("Description") = it.displayName
                                    dr("Cost") = it.cost
                                    dr("Qty") = locationList.quantityOnHand
                                    ' InsertAt 0 puts each new candidate first, so the picker
                                    ' lists candidates in reverse search order.
                                    dt.Rows.InsertAt(dr, 0)
                                    Exit For
                                End If
                            Next
                        End If
                        j = j + 1
                    End While

                    If (searchResult.pageIndex < searchResult.totalPages) Then
                        searchResult = clsNetSuite.SearchMoreRecord(searchResult.searchId, i + 1)
                    End If
                Next

                ' With two or more candidates the user chooses. If they cancel, the fields stay
                ' empty and the not-found warning below is shown.
                If dt.Rows.Count > 1 Then
                    Using frm As New frmItemListMulti(dt)
                        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                            strItemInternalID = frm.ItemInternalID
                            strItemBarcode = frm.ItemBarcode
                            strItemNumber = frm.ItemNumber
                            strItemDesc = frm.ItemDescription
                            strItemQtyOnHand = frm.ItemQtyOnHand
                        End If
                    End Using
                End If
                If dt.Rows.Count = 1 Then
                    strItemInternalID = dt.Rows(0)("InternalID") & ""
                    strItemBarcode = dt.Rows(0)("Barcode") & ""
                    strItemNumber = dt.Rows(0)("ItemNumber") & ""
                    strItemDesc = dt.Rows(0)("Description") & ""
                    strItemQtyOnHand = dt.Rows(0)("Qty") & ""
                End If
            End If
        End If

        ' An empty internal ID covers both cases: no candidates, and a cancelled picker.
        If strItemInternalID.Trim <> "" Then
            UpdateGrid(strItemInternalID, strItemBarcode, strItemNumber, strItemDesc, strItemQtyOnHand)
        Else
            MessageBox.Show("Item not found!", "Warning")
        End If

        lblStatus.Visible = False
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Builds and binds the item table, prepares the location and department lists, then lays the
    ''' form out for receive, plain issue or purchase order issue. Any exception is shown, and the
    ''' form stays open with whatever was set up up to that point.
    ''' </summary>
    Private Sub frmStockAdjustment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            dtpTranDate.Value = DateTime.Now

            ' Service preferences are set here, before any search or save this form makes.
            Call clsNetSuite.SetServicePreferences()
            Call Scanner_Ini()

            m_tbItemList = New DataTable("tbItemList")
            m_tbItemList.Columns.Add(New DataColumn("InternalID", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("EditCol", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("RemoveCol", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("Barcode", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("ItemNumber", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("Description", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("QtyOnHand", System.Type.GetType("System.String")))
            m_tbItemList.Columns.Add(New DataColumn("AdjustQtyBy", System.Type.GetType("System.String")))
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            gridView.DataSource = m_tbItemList
            ' Mono's grid puts an edit box over the current cell, which would take the next tap on
            ' Edit or Remove; the handheld's grid has none, so it is kept hidden.
            AddHandler colEdit.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False
            AddHandler colRemove.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False

            ' Binding the DataSource raises SelectedIndexChanged, and the flag makes that pass do
            ' nothing. The SelectedValue assignment made after the flag clears can then raise the
            ' event that fills the department list for the default location.
            m_blnLocationIsBinding = True
            cboLocation.DataSource = g_listLocation
            cboLocation.DisplayMember = "LocationName"
            cboLocation.ValueMember = "InternalID"
            m_blnLocationIsBinding = False
            cboLocation.SelectedValue = g_strLocationInteralID

            ' Receive mode hides the customer and job inputs and moves the date, counter, add and
            ' expand controls up. These positions match the collapsed layout that btnExpand
            ' restores in receive mode.
            If m_blnStockReceive Then
                m_strMemo = "Stock Received By: " & g_strEmployeeName
                lblTitle.Text = ">>Stock Receive"
                lblCustomer.Visible = False
                lblJobNo.Visible = False
                txtCustomerNumber.Visible = False
                txtJobNo.Visible = False
                btnInputCust.Visible = False
                btnInputJobNo.Visible = False
                lblDate.Location = New Drawing.Point(5, 85)
                dtpTranDate.Location = New Drawing.Point(79, 85)
                lblTotalRecord.Location = New Drawing.Point(5, 113)
                btnAddItem.Location = New Drawing.Point(79, 113)
                btnExpand.Location = New Drawing.Point(219, 111)
                gridView.Location = New Drawing.Point(5, 140)
                gridView.Size = New Drawing.Size(232, 151)
            Else
                lblTitle.Text = ">>Stock Issue"
                m_strMemo = "Stock Issued By: " & g_strEmployeeName

                If m_strPONo <> "" Then
                    btnClose.Text = "Go Back"
                    ' The order number is added to the memo, which Save writes on the header and
                    ' on every line.
                    m_strMemo = m_strMemo & " - PO: " & m_strPONo
                    lblTitle.Text = ">>Stock Issue From PO " & m_strPONo
                    For Each dr As DataRow In m_tbPOItemList.Rows
                        If dr("NonInventory") = False Then
                            ' In purchase order mode only inventory lines are copied, and
                            ' QtyOnHand carries the order's Quantity. AdjustQtyBy starts at "0",
                            ' so Save refuses until each row has been edited or removed. Values
                            ' are passed in m_tbItemList column order.
                            m_tbItemList.Rows.Add(dr("InternalID"), "Edit", "Remove", dr("Barcode"), dr("ItemNumber"), dr("Description"), dr("Quantity"), "0")
                        End If
                    Next
                    ' With the add button hidden, the list cannot grow beyond the order's lines.
                    btnAddItem.Visible = False
                    gridView.DataSource = m_tbItemList
                    lblTotalRecord.Text = m_tbItemList.Rows.Count
                    If m_tbItemList.Rows.Count > 0 Then
                        btnSave.Enabled = True
                    Else
                        btnSave.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing raises the Closing event, whose handler detaches the scanner.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnInputCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputCust.Click
        ' The scanner is detached while the customer list is open, so scans cannot reach the item
        ' list behind it.
        DisableScanner()

        Using frmCustList As New frmCustomerList(True)
            If frmCustList.ShowDialog = Windows.Forms.DialogResult.OK Then
                m_strCustomerInternalID = frmCustList.InternalID
                txtCustomerNumber.Text = frmCustList.CustomerName
            End If
        End Using

        EnableScanner()
    End Sub

    ''' <summary>
    ''' Accepts a job only if its department is in the department list currently bound for the
    ''' selected location. Otherwise the job is rejected and the previous job stays. Example: a job
    ''' whose department is filtered out by the location's prefix rule gives y.Count = 0 and the
    ''' error message.
    ''' </summary>
    Private Sub btnInputJobNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputJobNo.Click
        DisableScanner()

        Using frmproj As New frmProjectList(True)
            If frmproj.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' x is the list that cboLocation_SelectedIndexChanged bound, so it reflects the
                ' current location's filter.
                Dim x As List(Of clsDepartmentEntity) = CType(cboDepartment.DataSource, List(Of clsDepartmentEntity))
                Dim y As New List(Of clsDepartmentEntity)
                y = x.FindAll(Function(col As clsDepartmentEntity)
                                  Return (col.InternalID = frmproj.DepartmentID)
                              End Function)
                If y.Count = 0 Then
                    MessageBox.Show("The department " & frmproj.DepartmentName & " relates to this job does not belong to selected location. Please change the location first.", "Error")
                Else
                    m_strJobInternalID = frmproj.InternalID
                    txtJobNo.Text = frmproj.JobName

                    'Set the department reported in the Job
                    cboDepartment.SelectedValue = frmproj.DepartmentID
                End If
            End If
        End Using

        EnableScanner()
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        DisableScanner()

        ' The picker is given the selected location, and only items it reports as inventory reach
        ' UpdateGrid.
        Using frmItem As New frmItemList(True, cboLocation.SelectedValue)
            If frmItem.ShowDialog = Windows.Forms.DialogResult.OK Then
                If frmItem.InventoryItem = True Then
                    UpdateGrid(frmItem.ItemInternalID, frmItem.ItemBarcode, frmItem.ItemNumber, frmItem.ItemDescription, frmItem.ItemQtyOnHand)
                Else
                    MessageBox.Show("Non Inventory is not allowed. Please select different one", "Warning")
                End If
            End If
        End Using

        EnableScanner()
    End Sub

    ''' <summary>
    ''' Turns the whole list into one inventory adjustment and sends it in a single add call. Three
    ''' checks run first, and each exits before anything is sent: placeholder location, placeholder
    ''' department, or any row with a zero quantity. On success DialogResult becomes OK; on failure
    ''' the first status detail message is shown and the list is kept for another try.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        Dim strCustomerInternalID As String = m_strCustomerInternalID
        Dim strJobInternalID As String = m_strJobInternalID
        Try
            lblStatus.Visible = True
            System.Windows.Forms.Application.DoEvents()

            'Check Location
            If cboLocation.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Location.", "Warning")
                Exit Sub
            End If

            'Check Department
            If cboDepartment.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Department.", "Warning")
                Exit Sub
            End If

            Dim ia As New netsuite.InventoryAdjustment
            ia.tranDateSpecified = True
            ' The picker value is local time and is converted to UTC before it is sent.
            ia.tranDate = dtpTranDate.Value.ToUniversalTime()

            Dim account As New netsuite.RecordRef
            account.typeSpecified = True
            account.type = netsuite.RecordType.account
            ' The offsetting account depends on the mode and uses one of two globally configured
            ' account IDs.
            If m_blnStockReceive Then
                account.internalId = g_strNetSuiteAdjInventotyStockReceiveAccID
            Else
                account.internalId = g_strNetSuiteAdjInventotyStockIssueAccID
            End If
            ia.account = account

            'Set Job No
            Dim c As New netsuite.SelectCustomFieldRef
            ' The job custom field is attached whether or not a job was picked. Its internalId
            ' comes from the job chosen in btnInputJobNo_Click.
            c.internalId = "2629"
            c.scriptId = "custbody_torbeno_boajobno"
            Dim jobIntId As New netsuite.ListOrRecordRef
            jobIntId.internalId = strJobInternalID
            jobIntId.typeId = "-7"
            c.value = jobIntId
            Dim lc As New List(Of netsuite.CustomFieldRef)
            lc.Add(c)
            ia.customFieldList = lc.ToArray

            ' Customer is sent only when one has been chosen. Receive mode hides the customer
            ' button, so a customer can be set only on issue.
            If strCustomerInternalID.Length > 0 Then
                Dim customer As New netsuite.RecordRef
                customer.internalId = strCustomerInternalID
                customer.type = netsuite.RecordType.customer
                customer.typeSpecified = True
                ia.customer = customer
            End If

            ' One location reference and one department reference are shared by the header and
            ' every line, so all lines post to the same location and department.
            Dim location As New netsuite.RecordRef
            location.type = netsuite.RecordType.location
            location.typeSpecified = True
            location.internalId = cboLocation.SelectedValue()

            Dim department As New netsuite.RecordRef
            department.type = netsuite.RecordType.department
            department.typeSpecified = True
            department.internalId = cboDepartment.SelectedValue()

            Dim iaiList As New List(Of netsuite.InventoryAdjustmentInventory)
            Dim dr As DataRow
            Dim strInventoryItemInternalID As String
            Dim intQty As Integer
            Dim strItemDesc As String
            Dim iaiDetail As netsuite.InventoryAdjustmentInventory
            For Each dr In m_tbItemList.Rows
                ' AdjustQtyBy is text, and VB's implicit conversion parses it, so "-5" becomes -5.
                intQty = dr("AdjustQtyBy")
                strItemDesc = dr("Description")
                If Math.Abs(intQty) = 0 Then
                    ' A zero on any row aborts the whole save before the request is built.
                    MessageBox.Show("Item " & strItemDesc & " has 0 in Adjust Qty. Please remove or enter the quantity for it.", "Information")
                    Exit Sub
                End If

                iaiDetail = New netsuite.InventoryAdjustmentInventory()
                Dim item As New netsuite.RecordRef
                item.type = netsuite.RecordType.inventoryItem
                item.typeSpecified = True
                strInventoryItemInternalID = dr("InternalID")
                item.internalId = strInventoryItemInternalID
                iaiDetail.item = item
                iaiDetail.location = location
                iaiDetail.adjustQtyBySpecified = True
                ' The line quantity is the signed value from the table: positive adds stock on
                ' receive, negative removes it on issue.
                iaiDetail.adjustQtyBy = dr("AdjustQtyBy")
                iaiDetail.memo = m_strMemo
                iaiDetail.department = department
                iaiList.Add(iaiDetail)
            Next

            Dim iaiList1 As netsuite.InventoryAdjustmentInventoryList = New netsuite.InventoryAdjustmentInventoryList
            iaiList1.inventory = iaiList.ToArray
            ia.adjLocation = location
            ia.department = department
            ia.inventoryList = iaiList1
            ia.memo = m_strMemo

            Dim result As netsuite.WriteResponse = clsNetSuite.AddRecord(ia)
            If result.status.isSuccess() Then
                MessageBox.Show("Save successfully!", "Information")
                ' Setting DialogResult closes the form when it was shown with ShowDialog, which
                ' tells the caller the save succeeded.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MessageBox.Show(result.status.statusDetail(0).message.ToString, "Information")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            ' Finally also runs on the early Exit Sub paths, so the status label is always hidden
            ' again.
            lblStatus.Visible = False
            System.Windows.Forms.Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Routes taps on the grid: a cell in column 1 edits that row's quantity, and a cell in column
    ''' 2 removes the row after confirmation. Acting on MouseDown makes the tap take effect without
    ''' the row having to be selected first.
    ''' </summary>
    Private Sub gridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridView.MouseDown
        Dim hti As DataGrid.HitTestInfo = gridView.HitTest(e.X, e.Y)

        If hti.Type = DataGrid.HitTestType.Cell And hti.Column = 1 Then
            'Edit
            Try
                ' The hit row is used as the table row index, and the same sign rule as UpdateGrid
                ' applies: the prompt shows the magnitude and issue mode adds a minus.
                Dim dr As DataRow = m_tbItemList.Rows(hti.Row)
                Dim strInputValue As String
                Dim intQty As Integer
                intQty = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
                Using frm As New frmInputValue("Please enter Adjust Qty. By:", intQty, True, True)
                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        strInputValue = frm.InputValue
                        If Not m_blnStockReceive Then
                            strInputValue = "-" & strInputValue
                        End If
                        dr("AdjustQtyBy") = strInputValue
                    End If
                End Using
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
        If hti.Type = DataGrid.HitTestType.Cell And hti.Column = 2 Then
            'Remove current row
            Try
                ' The grid moves its current row to the tapped one only after MouseDown.
                gridView.CurrentRowIndex = hti.Row
                Dim iCurrentRowIndex As Integer = gridView.CurrentRowIndex
                If iCurrentRowIndex < 0 Then Exit Sub
                ' Cells 3 and 4 of the current row supply the text shown in the confirmation.
                Dim strInternalID As String = gridView(gridView.CurrentRowIndex, 0).ToString()
                Dim strName As String = gridView(gridView.CurrentRowIndex, 3).ToString()
                Dim strItemDescription As String = gridView(gridView.CurrentRowIndex, 4).ToString()
                If MessageBox.Show("Remove Item?" + ControlChars.NewLine + ControlChars.NewLine + strName + " - " + strItemDescription, "Remove Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    Dim dt As DataTable = CType(gridView.DataSource, DataTable)
                    ' Rows added in this form were never accepted, so Delete removes them from the
                    ' table outright and Rows.Count drops at once.
                    dt.Rows(iCurrentRowIndex).Delete()
                    gridView.Refresh()
                    lblTotalRecord.Text = dt.Rows.Count
                    If dt.Rows.Count > 0 Then
                        btnSave.Enabled = True
                    Else
                        btnSave.Enabled = False
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Removes the grid's current row after confirmation, taking the confirmation text from cells 2
    ''' and 3. Unlike the Remove cell in gridView_MouseDown, it relies on the row already being
    ''' current.
    ''' </summary>
    Private Sub btnRemoveItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim x As Integer = gridView.CurrentRowIndex
        If x < 0 Then Exit Sub
        Try
            Dim strInternalID As String = gridView(gridView.CurrentRowIndex, 0).ToString()
            Dim strName As String = gridView(gridView.CurrentRowIndex, 2).ToString()
            Dim strItemDescription As String = gridView(gridView.CurrentRowIndex, 3).ToString()

            If MessageBox.Show("Remove Item?" + ControlChars.NewLine + ControlChars.NewLine + strName + " - " + strItemDescription, "Remove Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                Dim dt As DataTable = CType(gridView.DataSource, DataTable)
                dt.Rows(x).Delete()
                gridView.Refresh()
                lblTotalRecord.Text = dt.Rows.Count
                If dt.Rows.Count > 0 Then
                    btnSave.Enabled = True
                Else
                    btnSave.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Detaches the scanner handler so the shared reader stops calling into this form once it
    ''' closes. Any error is swallowed, so it never cancels the close.
    ''' </summary>
    Private Sub frmStockAdjustment_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            DisableScanner()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toggles the grid between covering most of the form and its normal place below the header.
    ''' The collapsed position differs by mode because issue mode shows customer and job rows above
    ''' the grid. Example: the collapsed issue grid starts at y 192 and is 99 high; expanded, it
    ''' starts at 29 and is 262 high, and both end at 291.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If m_blnExpanded Then
            If m_blnStockReceive Then
                btnExpand.Location = New Drawing.Point(219, 111)
                btnExpand.Text = "^"
                gridView.Location = New Drawing.Point(5, 140)
                gridView.Size = New Drawing.Size(232, 151)
            Else
                btnExpand.Location = New Drawing.Point(219, 166)
                btnExpand.Text = "^"
                gridView.Location = New Drawing.Point(5, 192)
                gridView.Size = New Drawing.Size(232, 99)
            End If
            gridView.BringToFront()
            m_blnExpanded = False
        Else
            btnExpand.Location = New Drawing.Point(219, 3)
            btnExpand.Text = "v"
            gridView.Location = New Drawing.Point(5, 29)
            gridView.Size = New Drawing.Size(232, 262)
            gridView.BringToFront()
            m_blnExpanded = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the department list for the chosen location by filtering g_listDepartment on the
    ''' first letter of each department name, always keeping the "-1" entry, then selects a default
    ''' index.
    ''' </summary>
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        If m_blnLocationIsBinding Then Exit Sub

        Dim intDefaultIndexDepartment As Integer = 0
        Dim listDept As New List(Of clsDepartmentEntity)
        Select Case cboLocation.Text
            Case "TORBENO Red"
                ' For this location and the next, the default is index 1, the first matching
                ' department after the placeholder.
                listDept = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("X") Or col.InternalID = "-1")
                cboDepartment.Enabled = True
                intDefaultIndexDepartment = 1
            Case "Commercial"
                listDept = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("C") Or col.InternalID = "-1")
                cboDepartment.Enabled = True
                intDefaultIndexDepartment = 1
            Case "Perth"
                ' This location inverts the test, keeping every department whose name does not
                ' start with A. It leaves the default at 0, so the user must pick a department
                ' before Save accepts the form.
                listDept = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) Not col.DepartmentName.StartsWith("A") Or col.InternalID = "-1")
                cboDepartment.Enabled = True
            Case "Residential"
                listDept = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("R") Or col.InternalID = "-1")
                cboDepartment.Enabled = True
                ' Index 3 selects the third matching department after the placeholder; the
                ' filtered list needs at least four entries for this assignment to succeed.
                intDefaultIndexDepartment = 3
            ' Any other location leaves only the "-1" entry at index 0, which Save rejects.
            Case Else
                listDept = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.InternalID = "-1")
                cboDepartment.Enabled = False
        End Select
        ' Rebinding replaces the previous location's list, so a department chosen earlier,
        ' including one set from a job, gives way to the default index.
        cboDepartment.DataSource = listDept
        cboDepartment.DisplayMember = "DepartmentName"
        cboDepartment.ValueMember = "InternalID"
        cboDepartment.SelectedIndex = intDefaultIndexDepartment
    End Sub


    Private Sub txtJobNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJobNo.TextChanged
        ' Clearing the job text also clears the stored department ID for the job.
        If txtJobNo.Text.Trim = "" Then
            m_strDepartmentIDRelateToJob = ""
        End If
    End Sub
End Class
