' Looks up a NetSuite purchase order by its transaction ID and lists its lines in a grid. The ID
' can be typed, entered through an input dialog or scanned. Load builds the shared m_tbPOItemList
' schema, attaches the scanner and styles the grid. Each search refills that table and
' m_netsuitePO, and flags lines whose item does not resolve as an inventory item; those lines are
' drawn in red. The read handler is detached around modal dialogs and on closing. Issue hands the
' PO number and table to frmStockAdjustment.
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports Intermec.DataCollection
Imports DataGridCustomColumns

Public Class frmStockIssuePOSearch

#Region "Declaration"

    ''' <summary>
    ''' Handle the Intermec Scanner
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents m_intermecScanner As BarcodeReader

    ''' <summary>
    ''' Contain tbPOItemList
    ''' </summary>
    ''' <remarks></remarks>
    Private m_tbPOItemList As DataTable
    ''' <summary>
    ''' PO number from the last search that passed the blank check. It is set before the web call,
    ''' so it holds the typed text even when nothing is found.
    ''' </summary>
    Private m_strPONumber As String
    ''' <summary>
    ''' First record returned by the last successful search. It supplies the line items, status,
    ''' location and department.
    ''' </summary>
    Private m_netsuitePO As PurchaseOrder
    ''' <summary>
    ''' True while the grid uses the enlarged layout; btnExpand_Click toggles it.
    ''' </summary>
    Private m_blnExpanded As Boolean = False
    ''' <summary>
    ''' Reset at the start of each search and set when any line's inventory lookup returns Nothing.
    ''' btnIssueAll_Click reads it to warn.
    ''' </summary>
    Private m_blnHasNonInvItem As Boolean = False

    ' Styles for datagrid
    Private WithEvents m_colItemNumber As New DataGridCustomColumns.FormattableTextBoxColumn
    Private WithEvents m_colReceived As New DataGridCustomColumns.FormattableTextBoxColumn
    Private WithEvents m_colQuantity As New DataGridCustomColumns.FormattableTextBoxColumn
    Private WithEvents m_colRemaining As New DataGridCustomColumns.FormattableTextBoxColumn
    Private WithEvents m_colNonInventoryItem As New DataGridCustomColumns.FormattableTextBoxColumn

#End Region

    ''' <summary>
    ''' Takes the shared global reader and attaches this form's read handler; Load calls it once.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec
        Me.EnableScanner()
    End Sub

    ''' <summary>
    ''' The handler is attached only when g_strDevice is "Intermec"; on other devices this form gets
    ''' no scan input. Each call is meant to pair with a DisableScanner call.
    ''' </summary>
    Private Sub EnableScanner()
        Select Case g_strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, AddressOf Me.IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub DisableScanner()
        Select Case g_strDevice
            Case "Intermec"
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf Me.IntermecScanner_BarcodeRead
        End Select
    End Sub

    ''' <summary>
    ''' A scan replaces the PO text and runs the same search as the button. The handler stays
    ''' detached for the whole search, including its DoEvents pumps, so reads arriving meanwhile are
    ''' not handled here.
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)
        Dim strBarcode As String = ""
        Try


            strBarcode = bre.strDataBuffer
            Me.txtPoNumber.Text = strBarcode
            Me.DisableScanner()
            ' Passes Nothing for sender and args; the search handler uses neither.
            btnSearchPO_Click(Nothing, Nothing)
            Me.EnableScanner()
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Styles are appended in display order, and each MappingName must match a column name created
    ''' in Load. Only these five columns get a style here.
    ''' </summary>
    Private Sub InitialDataGridStyle()
        ' ItemNumber
        Me.m_colItemNumber.MappingName = "ItemNumber"
        Me.m_colItemNumber.HeaderText = "Item"
        Me.m_colItemNumber.NullText = " "
        Me.m_colItemNumber.Width = 120
        DataGridTableStyle1.GridColumnStyles.Add(Me.m_colItemNumber)

        ' Received
        Me.m_colReceived.MappingName = "Received"
        Me.m_colReceived.HeaderText = "Received"
        Me.m_colReceived.NullText = " "
        Me.m_colReceived.Width = 70
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colReceived)

        ' Quantity
        Me.m_colQuantity.MappingName = "Quantity"
        Me.m_colQuantity.HeaderText = "Quantity"
        Me.m_colQuantity.NullText = " "
        Me.m_colQuantity.Width = 70
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colQuantity)

        ' Remaining
        Me.m_colRemaining.MappingName = "Remaining"
        Me.m_colRemaining.HeaderText = "Remaining"
        Me.m_colRemaining.NullText = " "
        Me.m_colRemaining.Width = 70
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colRemaining)

        ' NonInventoryItem
        Me.m_colNonInventoryItem.MappingName = "NonInventory"
        Me.m_colNonInventoryItem.HeaderText = "NonInventory Item"
        Me.m_colNonInventoryItem.NullText = True
        Me.m_colNonInventoryItem.Width = 120
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colNonInventoryItem)

    End Sub

    Private Sub btnSearchPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try
            Me.m_blnHasNonInvItem = False
            Me.lblStatus.Visible = True
            Me.lblPOStatus.Text = ""
            Me.lblLocation.Text = ""
            Me.lblDepartment.Text = ""
            ' Repaints so the status label shows before the blocking web call.
            Application.DoEvents()
            ' Clears the previous PO's rows first. On blank input the method exits with the grid
            ' empty, and Finally still hides the status label.
            Me.m_tbPOItemList.Rows.Clear()
            Dim strPONumber As String = txtPoNumber.Text.Trim()
            If strPONumber.Length = 0 Then
                MessageBox.Show("Please enter PO Number.", "Warning")
                Exit Sub
            End If
            Me.m_strPONumber = strPONumber

            ' ----- *************** Create search object ************ ----'
            Dim search As New TransactionSearch()
            Dim multiSelectFieldType As New SearchEnumMultiSelectField()
            multiSelectFieldType.operatorSpecified = True
            multiSelectFieldType.operator = SearchEnumMultiSelectFieldOperator.anyOf
            multiSelectFieldType.searchValue = New String(1) {"_purchaseOrder", Nothing}

            Dim field As New SearchStringField()
            field.operatorSpecified = True
            field.operator = SearchStringFieldOperator.is
            field.searchValue = strPONumber

            Dim searchBasic As New TransactionSearchBasic()
            searchBasic.type = multiSelectFieldType
            searchBasic.tranId = field

            search.basic = searchBasic

            ' ----- Execute search ----- '
            Dim result As SearchResult = clsNetSuite.SearchRecord(search)
            ' A failed call or zero hits skips filling, leaving the table empty. Only the first
            ' record is used when several match.
            If result.status.isSuccess AndAlso result.totalRecords > 0 Then
                Dim records As Record() = result.recordList
                Me.m_netsuitePO = records(0)

                Dim po As PurchaseOrderItem
                ' Makes one web lookup per line. A line whose item does not come back as an
                ' inventoryItem is flagged NonInventory.
                For Each po In Me.m_netsuitePO.itemList.item
                    ' ----- Search data of this item in Inventory Items ----- //
                    Dim strInternalID As String = po.item.internalId
                    Dim inventoryItem As Valtatia.Torbeno.com.netsuite.webservices.InventoryItem = clsNetSuite.GetItemByInternalID(strInternalID, Valtatia.Torbeno.com.netsuite.webservices.RecordType.inventoryItem)

                    Dim row As DataRow = Me.m_tbPOItemList.NewRow
                    row("InternalID") = po.item.internalId
                    row("Barcode") = po.item.name
                    row("ItemNumber") = po.item.name
                    row("Description") = po.description
                    row("Quantity") = po.quantity
                    row("Received") = po.quantityReceived
                    ' For example, quantity 10 with 4 received gives Remaining 6, stored as text
                    ' because the column type is String.
                    row("Remaining") = po.quantity - po.quantityReceived

                    ' Check is this an inventory item. When NonInventory --> color change
                    If Not inventoryItem Is Nothing Then
                        row("NonInventory") = False
                    Else
                        row("NonInventory") = True
                        Me.m_blnHasNonInvItem = True
                    End If
                    Me.m_tbPOItemList.Rows.Add(row)
                Next

                ' Set PO status
                lblPOStatus.Text = Me.m_netsuitePO.status

                ' Set location
                Dim netLocation As RecordRef = Me.m_netsuitePO.location
                ' A PO with no location or department shows "N/A" instead of a blank label.
                If netLocation Is Nothing Then
                    Me.lblLocation.Text = "N/A"
                Else
                    Me.lblLocation.Text = netLocation.name
                End If

                ' Set department
                Dim netDepartment As RecordRef = Me.m_netsuitePO.department
                If netDepartment Is Nothing Then
                    Me.lblDepartment.Text = "N/A"
                Else
                    Me.lblDepartment.Text = netDepartment.name
                End If
            End If

            ' Rebinds even when empty. A count of "0" covers both no hits and a PO without lines;
            ' it shows "No Items" and disables Issue.
            Me.gridView.DataSource = Me.m_tbPOItemList
            Me.lblTotalRecord.Text = Me.m_tbPOItemList.Rows.Count.ToString
            If Me.lblTotalRecord.Text = "0" Then
                Me.lblPOStatus.Text = "No Items"
                Me.btnIssue.Enabled = False
            Else
                Me.btnIssue.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Me.lblStatus.Visible = False
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' Detaches scanning while the dialog is open so a scan cannot overwrite the text behind it.
    ''' The entered value only fills the text box; no search runs.
    ''' </summary>
    Private Sub btnInputPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputPO.Click
        Me.DisableScanner()
        Using frmPO As New frmInputValue("Please enter PO #:", Me.txtPoNumber.Text)
            If frmPO.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.txtPoNumber.Text = frmPO.InputValue
            End If
        End Using
        Me.EnableScanner()
    End Sub

    ''' <summary>
    ''' Creates the table schema before the grid styling and binding that depend on its column
    ''' names. The Boolean NonInventory column is what SetCellFormat reads.
    ''' </summary>
    Private Sub frmStockIssuePOSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.m_tbPOItemList = New DataTable("tbPOItemList")
            Me.m_tbPOItemList.Columns.Add(New DataColumn("InternalID", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("Barcode", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("Description", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("Quantity", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("Received", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("Remaining", GetType(String)))
            Me.m_tbPOItemList.Columns.Add(New DataColumn("NonInventory", GetType(Boolean)))
            ' Set preferences for NetSuite web services
            clsNetSuite.SetServicePreferences()

            ' Setting up scanner
            Me.Scanner_Ini()

            ' Set up datagrid
            Me.InitialDataGridStyle()
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            Me.gridView.DataSource = Me.m_tbPOItemList
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            ' Restores the default cursor whether or not setup failed.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only a Yes answer closes; No leaves the form unchanged.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnIssueAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssue.Click
        ' The message is shown only as information. The table is passed to frmStockAdjustment as
        ' it stands, flagged rows included.
        If Me.m_blnHasNonInvItem = True Then
            MessageBox.Show("This PO contains Non-Inventory items. It will be removed from the Stock Issue Out List.", "Information")
        End If

        Using frmStockAdjustment As New frmStockAdjustment(False, Me.m_strPONumber, Me.m_tbPOItemList)
            Me.DisableScanner()
            ' OK closes this form, and its Closing handler detaches the scanner. Any other result
            ' re-attaches scanning for another search.
            If frmStockAdjustment.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.Close()
            Else
                Me.EnableScanner()
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Detaches the read handler on close. Exceptions are swallowed so a scanner problem cannot
    ''' stop the form from closing.
    ''' </summary>
    Private Sub frmPOSearch_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            Me.DisableScanner()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Expanding moves the grid to y=29 with height 262, covering the labels above it; collapsing
    ''' restores y=169 with height 122. Both layouts end at the same bottom edge, 29+262 = 169+122 =
    ''' 291.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If Me.m_blnExpanded Then
            Me.btnExpand.Location = New Point(219, 145)
            Me.btnExpand.Text = "^"
            Me.gridView.Location = New Point(5, 169)
            Me.gridView.Size = New Size(232, 122)
            Me.gridView.BringToFront()
            Me.m_blnExpanded = False
        Else
            Me.btnExpand.Location = New Point(219, 3)
            Me.btnExpand.Text = "v"
            Me.gridView.Location = New Point(5, 29)
            Me.gridView.Size = New Size(232, 262)
            Me.gridView.BringToFront()
            Me.m_blnExpanded = True
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Handles four of the five styled columns; Remaining is not hooked. It reads NonInventory from
    ''' the table row at the cell's row index and paints flagged rows red. Other rows keep the
    ''' default brush.
    ''' </summary>
    Private Sub m_colNonInventoryItem_SetCellFormat(ByVal sender As Object, ByVal e As DataGridCustomColumns.DataGridFormatCellEventArgs) Handles m_colItemNumber.SetCellFormat, m_colReceived.SetCellFormat, m_colQuantity.SetCellFormat, m_colNonInventoryItem.SetCellFormat
        Dim blnNonInventory As Boolean = Me.m_tbPOItemList.Rows(e.Row).Item("NonInventory")
        If blnNonInventory Then
            e.ForeBrush = New SolidBrush(Color.Red)
        End If
    End Sub
End Class
