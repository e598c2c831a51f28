' Builds an inventory transfer between two locations on a handheld. Items reach the in-memory
' table m_tbItemList either by scanning or by picking from a list, and their quantities are edited
' in a grid bound to that table. btnSave_Click then sends every row as one InventoryTransfer
' through the NetSuite web services. A scan that matches a row already in the table only reopens
' its quantity dialog. An unknown code goes to ProceedBarcode for a web search, and the chosen
' item reaches UpdateGrid, which either edits the matching row or appends a new one.
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmStockTransfer

    ''' <summary>
    ''' Shared reader taken from g_ScannerIntermec in Scanner_Ini; its handler is attached and
    ''' detached with AddHandler/RemoveHandler, not a Handles clause.
    ''' </summary>
    Private WithEvents m_intermecScanner As Intermec.DataCollection.BarcodeReader

    ''' <summary>
    ''' One row per item to transfer, with its columns created in frmStockTransfer_Load. AdjustQtyBy
    ''' is kept as a string and parsed back with Integer.Parse whenever its dialog reopens.
    ''' gridView_MouseDown reads cells by position, so it depends on the column order set in Load.
    ''' </summary>
    Private m_tbItemList As DataTable
    Private m_strCustomerInternalID As String = ""
    Private m_strJobInternalID As String = ""

    ''' <summary>
    ''' Tells btnExpand_Click which of its two fixed grid layouts is showing; False is the short
    ''' layout the form starts with.
    ''' </summary>
    Private m_blnExpanded As Boolean = False

#Region "Barocode Scanner"
    ''' <summary>
    ''' Must run before any scan can arrive, since it both stores the reader and attaches the
    ''' handler.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec
        EnableScanner()
    End Sub

    ''' <summary>
    ''' Attaches only when g_strDevice is "Intermec"; any other device string leaves scanning off.
    ''' Each call adds one more handler, so every call has to be paired with DisableScanner or one
    ''' scan would be handled twice.
    ''' </summary>
    Private Sub EnableScanner()
        Dim strDevice As String = g_strDevice
        Select Case strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select

    End Sub
    ''' <summary>
    ''' Mirrors EnableScanner; the same device check decides whether anything is removed.
    ''' </summary>
    Private Sub DisableScanner()
        Dim strDevice As String = g_strDevice
        Select Case strDevice
            Case "Intermec"
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub
    ''' <summary>
    ''' Handles one scan: a code already in the table reopens that row's quantity dialog, and any
    ''' other code is looked up on the server. A blank or whitespace-only scan does nothing.
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs)
        Dim strBuff As String = ""
        Dim blnDisabled As Boolean = False
        Try
            strBuff = bre.strDataBuffer
            If strBuff.Trim.Length > 0 Then
                ' The handler is detached while a quantity dialog or web search runs, so a second
                ' scan cannot re-enter. It is attached again in Finally.
                DisableScanner()
                blnDisabled = True

                ' Single quotes are doubled so a code such as AB'C becomes 'AB''C' inside the
                ' filter expression instead of ending the string early.
                Dim drList() As DataRow = m_tbItemList.Select("Barcode ='" & strBuff.Replace("'", "''") & "'")
                If drList.Length = 0 Then
                    ' A code that matches no Barcode is tried as an item number, so typed or
                    ' printed item IDs also find their row.
                    drList = m_tbItemList.Select("ItemNumber ='" & strBuff.Replace("'", "''") & "'")
                End If

                If drList.Length > 0 Then
                    Dim dr As DataRow = drList(0)
                    ' The dialog opens with the current quantity as a positive number; a cell that
                    ' is not an integer string makes Integer.Parse throw, which the Catch below
                    ' reports.
                    Dim intQty As Integer = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
                    Using frmInputQty As New frmInputValue("Please enter Qty. To Transfer:", intQty, True, True)
                        If frmInputQty.ShowDialog = Windows.Forms.DialogResult.OK Then
                            dr("AdjustQtyBy") = frmInputQty.InputValue
                        End If
                    End Using
                Else
                    ' The handler stays detached for the whole web search and any dialogs it
                    ' opens, since EnableScanner only runs in Finally.
                    ProceedBarcode(strBuff)
                End If
            End If
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString())
        Finally
            ' Re-attaches only when this call detached it, so a blank scan does not add a second
            ' handler.
            If blnDisabled Then EnableScanner()
            Windows.Forms.Cursor.Current = Windows.Forms.Cursors.Default
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Merges one chosen item into the table: an existing row has its quantity edited, otherwise a
    ''' new row is added after the quantity dialog is confirmed. Cancelling either dialog leaves the
    ''' table unchanged.
    ''' </summary>
    Private Sub UpdateGrid(ByVal strInternalID As String, ByVal strItemBarcode As String, ByVal strItemNumber As String, ByVal strItemDesc As String, ByVal strQtyOnHand As String)
        ' The extra "<> ''" tests stop an empty value from matching. For example, an item with no
        ' mpn arrives with strItemBarcode "", which would otherwise hit the first row with an
        ' empty Barcode and edit the wrong item.
        Dim drList() As DataRow = m_tbItemList.Select("Barcode ='" & strItemBarcode.Replace("'", "''") & "' AND Barcode <>''")
        If drList.Length = 0 Then
            drList = m_tbItemList.Select("ItemNumber ='" & strItemNumber.Replace("'", "''") & "' AND ItemNumber <> ''")
        End If

        If drList.Length > 0 Then
            Dim dr As DataRow = drList(0)
            Dim intQty As Integer = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
            Using frmInputQty As New frmInputValue("Please enter Qty. To Transfer:", intQty, True, True)
                If frmInputQty.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim strQty As String = frmInputQty.InputValue
                    dr("AdjustQtyBy") = strQty
                End If
            End Using
        Else
            ' A new item starts its dialog at 0, and no row is created if the user cancels.
            Using frmInputQty As New frmInputValue("Please enter Qty. To Transfer:", 0, True, True)
                If frmInputQty.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim strQty As String = frmInputQty.InputValue
                    Dim dr As DataRow
                    dr = m_tbItemList.NewRow
                    dr("InternalID") = strInternalID
                    dr("EditCol") = "Edit"
                    dr("RemoveCol") = "Remove"
                    dr("Barcode") = strItemBarcode
                    dr("ItemNumber") = strItemNumber
                    dr("Description") = strItemDesc
                    dr("QtyOnHand") = strQtyOnHand
                    dr("AdjustQtyBy") = strQty
                    m_tbItemList.Rows.Add(dr)

                    ' The source is set again and the row count refreshed so the grid and label
                    ' show the new row; btnSave follows whether the table has any rows.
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
    ''' Searches the server for an item whose mpn equals the scanned code, then by itemId if none is
    ''' found. It keeps only inventory items stocked at the From location, each with that location's
    ''' on-hand quantity. Several candidates go to a picker, one is taken directly, and none ends in
    ''' "Item not found!".
    ''' </summary>
    Private Sub ProceedBarcode(ByVal strItem As String)
        ' The label is shown and DoEvents pumps messages so it paints before the blocking web
        ' calls start.
        lblStatus.Visible = True
        Application.DoEvents()

        Dim strInternalID As String = ""
        Dim strBarcode As String = ""
        Dim strItemNumber As String = ""
        Dim strDescription As String = ""
        Dim strQty As String = ""

        ' Local candidate list passed to frmItemListMulti when more than one item qualifies.
        Dim tbStock As New DataTable("tbStock")
        tbStock.Columns.Add(New DataColumn("InternalID", GetType(System.String)))
        tbStock.Columns.Add(New DataColumn("Barcode", GetType(System.String)))
        tbStock.Columns.Add(New DataColumn("ItemNumber", GetType(System.String)))
        tbStock.Columns.Add(New DataColumn("Description", GetType(System.String)))
        tbStock.Columns.Add(New DataColumn("Cost", GetType(System.String)))
        tbStock.Columns.Add(New DataColumn("Qty", GetType(System.String)))

        Dim is1 As New ItemSearch
        Dim sfName As New SearchStringField
        sfName.operator = SearchStringFieldOperator.is
        sfName.operatorSpecified = True
        sfName.searchValue = strItem

        Dim sfMpn As New SearchStringField
        sfMpn.operator = SearchStringFieldOperator.is
        sfMpn.operatorSpecified = True
        sfMpn.searchValue = strItem
        Dim ib As New ItemSearchBasic
        If strItem.Length > 0 Then ib.mpn = sfMpn
        is1.basic = ib
        ' Both lookups use the "is" operator, so only exact matches count. The first goes through
        ' clsNetSuite.SearchRecord, the fallback straight through g_netSuiteService.
        Dim sr As SearchResult = clsNetSuite.SearchRecord(ib)
        If sr.status.isSuccess Then
            ' The itemId search runs only when the mpn search succeeded with zero hits; a failed
            ' first search skips both branches and ends at the not-found message.
            If sr.totalRecords = 0 Then
                ib = New ItemSearchBasic
                ib.itemId = sfName
                is1.basic = ib
                sr = g_netSuiteService.search(ib)
            End If

            If sr.totalRecords > 0 Then
                ' Walks every result page. With totalPages 3, page 1 is processed and page 2
                ' fetched by searchId, then page 2 is processed and page 3 fetched; on page 3,
                ' pageIndex equals totalPages, so nothing more is requested.
                For searchPage As Integer = 1 To sr.totalPages
                    Dim list() As Record = sr.recordList
                    For i As Integer = 0 To list.Length - 1
                        Dim item As InventoryItem
                        ' Records of any other type, such as non-inventory items, are skipped.
                        If TypeOf list(i) Is InventoryItem Then
                            item = CType(list(i), InventoryItem)
                            Dim il1 As InventoryItemLocations
                            ' Only the first location entry matching the From combo's value is
                            ' used per item; items not stocked there produce no row.
                            For Each il1 In item.locationsList.locations
                                If il1.locationId.internalId = cboLocationFrom.SelectedValue Then
                                    Dim drStock As DataRow
                                    drStock = tbStock.NewRow
                                    drStock("InternalID") = item.internalId
                                    drStock("Barcode") = item.mpn
                                    drStock("ItemNumber") = item.itemId
                                    drStock("Description") = item.displayName
                                    drStock("Cost") = item.cost
                                    drStock("Qty") = il1.quantityOnHand

                                    ' Inserting at index 0 lists candidates in reverse of the
                                    ' server's order.
                                    tbStock.Rows.InsertAt(drStock, 0)
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                    If sr.pageIndex < sr.totalPages Then
                        sr = clsNetSuite.SearchMoreRecord(sr.searchId, searchPage + 1)
                    End If
                Next

                ' With several candidates the user chooses one; cancelling leaves strInternalID
                ' empty.
                If tbStock.Rows.Count > 1 Then
                    Using frmItemListMulti As New frmItemListMulti(tbStock)
                        If frmItemListMulti.ShowDialog = Windows.Forms.DialogResult.OK Then
                            strInternalID = frmItemListMulti.ItemInternalID
                            strBarcode = frmItemListMulti.ItemBarcode
                            strItemNumber = frmItemListMulti.ItemNumber
                            strDescription = frmItemListMulti.ItemDescription
                            strQty = frmItemListMulti.ItemQtyOnHand
                        End If
                    End Using
                Else
                    If tbStock.Rows.Count = 1 Then
                        ' Appending "" turns a DBNull cell into an empty string instead of
                        ' throwing.
                        strInternalID = tbStock.Rows(0)("InternalID") & ""
                        strBarcode = tbStock.Rows(0)("Barcode") & ""
                        strItemNumber = tbStock.Rows(0)("ItemNumber") & ""
                        strDescription = tbStock.Rows(0)("Description") & ""
                        strQty = tbStock.Rows(0)("Qty") & ""
                    End If
                End If
            End If
        End If

        ' An empty ID covers both no match and a cancelled picker, so both show the same warning.
        If strInternalID.Trim <> "" Then
            UpdateGrid(strInternalID, strBarcode, strItemNumber, strDescription, strQty)
        Else
            MessageBox.Show("Item not found!", "Warning")
        End If
        lblStatus.Visible = False
        Application.DoEvents()
    End Sub

    Private Sub frmStockTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dtpTranDate.Value = DateTime.Now

            'Set the prefrence for service
            clsNetSuite.SetServicePreferences()
            Scanner_Ini()

            ' Every column is a string, including both quantities; numeric handling happens only
            ' where values are parsed or sent.
            m_tbItemList = New DataTable("tbItemList")
            m_tbItemList.Columns.Add(New DataColumn("InternalID", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("EditCol", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("RemoveCol", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("Barcode", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("ItemNumber", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("Description", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("QtyOnHand", GetType(System.String)))
            m_tbItemList.Columns.Add(New DataColumn("AdjustQtyBy", GetType(System.String)))
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            gridView.DataSource = m_tbItemList
            ' Mono's grid puts an edit box over the current cell, which would take the next tap on
            ' Edit or Remove; the handheld's grid has none, so it is kept hidden.
            AddHandler colEdit.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False
            AddHandler colRemove.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False

            ' SelectedValue of each combo is a location internal ID, which the search filter and
            ' the saved record both use.
            cboLocationFrom.DataSource = g_listLocation
            cboLocationFrom.DisplayMember = "LocationName"
            cboLocationFrom.ValueMember = "InternalID"
            cboLocationFrom.SelectedValue = g_strLocationInteralID

            ' The To combo gets its own list copy. Two combos bound to the same list object share
            ' one binding position, so changing one would move the other.
            Dim tmpList As New System.Collections.Generic.List(Of clsLocationEntity)
            tmpList.AddRange(g_listLocation.ToArray)
            cboLocationTo.DataSource = tmpList
            cboLocationTo.DisplayMember = "LocationName"
            cboLocationTo.ValueMember = "InternalID"

            ' Index 0 is what btnSave_Click rejects as "no location", so the user has to choose a
            ' destination.
            cboLocationTo.SelectedIndex = 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing triggers frmStockTransfer_Closing, which detaches the scanner.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The scanner is detached while the item picker is open so a scan cannot run UpdateGrid at the
    ''' same time. The picker receives the From location's ID.
    ''' </summary>
    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        DisableScanner()

        Using frmItemList As New frmItemList(True, cboLocationFrom.SelectedValue)
            If frmItemList.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Only inventory items can be added to a transfer.
                If frmItemList.InventoryItem = True Then
                    UpdateGrid(frmItemList.ItemInternalID, frmItemList.ItemBarcode, frmItemList.ItemNumber, frmItemList.ItemDescription, frmItemList.ItemQtyOnHand)
                Else
                    MessageBox.Show("Non Inventory is not allowed. Please select different one", "Warning")
                End If
            End If
        End Using

        EnableScanner()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            lblStatus.Visible = True
            Application.DoEvents()

            ' Index 0 is refused for both combos, so the first entry of g_listLocation can never
            ' be either end of a transfer. The Finally block still hides the status label on these
            ' early exits.
            If cboLocationFrom.SelectedIndex = 0 Then
                MessageBox.Show("Please select From Location.", "Warning")
                Exit Sub
            End If
            If cboLocationTo.SelectedIndex = 0 Then
                MessageBox.Show("Please select To Location.", "Warning")
                Exit Sub
            End If

            ' Comparing indices works because the To list is a copy of the From list in the same
            ' order.
            If cboLocationFrom.SelectedIndex = cboLocationTo.SelectedIndex Then
                MessageBox.Show("From Location and To Location are the same. Please select difference one.", "Warning")
                Exit Sub
            End If

            Dim invTransfer As New InventoryTransfer
            invTransfer.tranDateSpecified = True
            ' The chosen date is converted to UTC before it is sent.
            invTransfer.tranDate = dtpTranDate.Value.ToUniversalTime

            Dim fromLocation As New RecordRef
            fromLocation.typeSpecified = True
            fromLocation.type = RecordType.location
            fromLocation.internalId = cboLocationFrom.SelectedValue

            Dim toLocation As New RecordRef
            toLocation.typeSpecified = True
            toLocation.type = RecordType.location
            toLocation.internalId = cboLocationTo.SelectedValue

            Dim listTran As New System.Collections.Generic.List(Of InventoryTransferInventory)
            Dim drItem As DataRow
            ' Each table row becomes one transfer line holding the item reference and its
            ' quantity.
            For Each drItem In m_tbItemList.Rows
                Dim invItem As New InventoryTransferInventory
                Dim itemRef As New RecordRef
                itemRef.type = RecordType.inventoryItem
                itemRef.typeSpecified = True
                itemRef.internalId = drItem("InternalID")
                invItem.item = itemRef

                invItem.adjustQtyBySpecified = True
                ' The string cell is converted implicitly to the line's quantity type; text that
                ' is not a number throws and is reported by the Catch.
                invItem.adjustQtyBy = drItem("AdjustQtyBy")

                listTran.Add(invItem)
            Next

            With invTransfer
                Dim iln As New InventoryTransferInventoryList
                iln.inventory = listTran.ToArray
                .inventoryList = iln
                .location = fromLocation
                .transferLocation = toLocation
                ' The memo records which employee created the transfer.
                .memo = "Created By: " & g_strEmployeeName
            End With

            Dim response As WriteResponse = clsNetSuite.AddRecord(invTransfer)

            If response.status.isSuccess() Then
                MessageBox.Show("Save successfully!", "Information")
                ' Setting DialogResult closes the form when it was shown as a dialog, so the user
                ' lands back on the caller after a successful save.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                ' Only the first status detail from the server is shown.
                MessageBox.Show(response.status.statusDetail(0).message.ToString, "Information")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            lblStatus.Visible = False
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' A tap in column 1 (EditCol) edits that row's quantity, and a tap in column 2 (RemoveCol)
    ''' offers to remove it. The grid row index is used directly as the table row index.
    ''' </summary>
    Private Sub gridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridView.MouseDown
        Dim hti As DataGrid.HitTestInfo = gridView.HitTest(e.X, e.Y)
        If hti.Type = DataGrid.HitTestType.Cell And hti.Column = 1 Then
            'Update Qty
            Dim dr As DataRow = m_tbItemList.Rows(hti.Row)
            Dim intQty As Integer = Math.Abs(Integer.Parse(dr("AdjustQtyBy")))
            Using frmInputValue As New frmInputValue("Please enter Qty. To Transfer:", intQty, True, True)
                If frmInputValue.ShowDialog = Windows.Forms.DialogResult.OK Then
                    dr("AdjustQtyBy") = frmInputValue.InputValue
                End If
            End Using

        ElseIf hti.Type = DataGrid.HitTestType.Cell And hti.Column = 2 Then
            'Remove Item
            Try
                ' The grid moves its current row to the tapped one only after MouseDown.
                gridView.CurrentRowIndex = hti.Row
                Dim intRowIndex As Integer = hti.Row
                If intRowIndex >= 0 Then

                    ' Internal ID, item number and description are read by grid position (columns
                    ' 0, 3 and 4) only to build the confirmation text.
                    Dim strInternalID As String = gridView.Item(intRowIndex, 0).ToString
                    Dim strItemNumber As String = gridView.Item(intRowIndex, 3).ToString
                    Dim strDescription As String = gridView.Item(intRowIndex, 4).ToString

                    If MessageBox.Show("Remove Item?" & vbCrLf & vbCrLf & strItemNumber & " - " & strDescription, "Remove Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                        Dim dt As DataTable = gridView.DataSource
                        ' The row is deleted through the table the grid is bound to, then the
                        ' grid, count label and Save button are refreshed.
                        dt.Rows(intRowIndex).Delete()
                        gridView.Refresh()
                        lblTotalRecord.Text = dt.Rows.Count
                        If dt.Rows.Count > 0 Then
                            btnSave.Enabled = True
                        Else
                            btnSave.Enabled = False
                        End If
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Detaching the scanner here stops scans reaching a closed form; any error is ignored so the
    ''' form always closes.
    ''' </summary>
    Private Sub frmStockTransfer_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles MyBase.Closing
        Try
            DisableScanner()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Switches between two fixed layouts. Expanding moves the grid up from y 139 to 29 and grows
    ''' it from 152 to 262, the same 110-pixel gain, so its bottom edge stays at 291. BringToFront
    ''' keeps it above the controls it then covers.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If m_blnExpanded Then
            'shrink
            Me.btnExpand.Location = New Point(219, 113)
            Me.btnExpand.Text = "^"
            Me.gridView.Location = New Point(5, 139)
            Me.gridView.Size = New Size(232, 152)
            Me.gridView.BringToFront()
            m_blnExpanded = False
        Else
            'expand
            Me.btnExpand.Location = New Point(219, 3)
            Me.btnExpand.Text = "v"
            Me.gridView.Location = New Point(5, 29)
            Me.gridView.Size = New Size(232, 262)
            Me.gridView.BringToFront()
            m_blnExpanded = True
        End If
    End Sub
End Class
