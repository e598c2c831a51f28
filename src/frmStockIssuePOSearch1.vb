' Looks up a NetSuite purchase order by its transaction ID and lists its inventory lines in a
' grid, where the ID is typed, entered through a dialog or scanned with an Intermec reader. Load
' builds the item table, sets the service preferences and attaches the barcode handler. A scan
' fills the PO box and runs the same search as the button. The search fills m_tbPOItemList and the
' status, location and department labels. Issue All hands the PO number and that table to
' frmStockIssuePO. The barcode handler is detached while a modal dialog is open and when the form
' closes.
Imports Intermec.DataCollection
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmStockIssuePOSearch1

    ''' <summary>
    ''' Points to the shared global reader. Although declared WithEvents, its BarcodeRead handler is
    ''' attached and detached by hand through EnableScanner and DisableScanner.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader
    ''' <summary>
    ''' Created in Load with all columns typed String. Its rows are rebuilt on each search, and the
    ''' same table is bound to the grid and passed to the issue form.
    ''' </summary>
    Private m_tbPOItemList As DataTable
    Private m_strPONumber As String
    ''' <summary>
    ''' Holds the first record of the last successful search, and stays Nothing when a search fails
    ''' or finds no match.
    ''' </summary>
    Private m_netsuitePO As PurchaseOrder
    Private m_blnExpanded As Boolean = False

    ''' <summary>
    ''' Must run after the global reader is set up, because it copies g_ScannerIntermec before
    ''' attaching the handler.
    ''' </summary>
    Private Sub Scanner_Ini()
        'Init the intermec scanner object    
        m_intermecScanner = g_ScannerIntermec
        'Enable the scanner
        Call EnableScanner()
    End Sub

    ''' <summary>
    ''' Does nothing unless g_strDevice is "Intermec". Each AddHandler adds one more delegate, so
    ''' every call should be matched by a DisableScanner, or one scan would run the search more than
    ''' once.
    ''' </summary>
    Private Sub EnableScanner()
        Select Case g_strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub DisableScanner()
        Select Case g_strDevice
            Case "Intermec"
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    ' When a Barcode is read, the text is put in the PO box and the PO is searched.
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)
        Dim strBarcode As String = ""
        Try
            'the scanned data
            strBarcode = bre.strDataBuffer

            txtPoNumber.Text = strBarcode

            ' The handler is detached for the duration of the search so that a scan read while the
            ' search runs does not start a second search.
            Call DisableScanner()
            ' Sender and args are passed as Nothing, which the search handler never reads.
            Call btnSearchPO_Click(Nothing, Nothing)
            Call EnableScanner()
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString)
        End Try
    End Sub

    Private Sub btnSearchPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try
            lblStatus.Visible = True
            lblPOStatus.Text = ""

            ' Lets the status label paint before the blocking web service calls.
            Windows.Forms.Application.DoEvents()

            ' Old results are cleared before the input is checked, so an empty PO box still leaves
            ' an empty grid.
            m_tbPOItemList.Rows.Clear()
            m_netsuitePO = Nothing
            lblLocation.Text = ""
            lblDepartment.Text = ""


            Dim strPONumber As String = txtPoNumber.Text.Trim
            ' On empty input the method exits, and the Finally block still hides the status label.
            If strPONumber.Length = 0 Then
                MessageBox.Show("Please enter PO Number.", "Warning")
                Exit Sub
            Else
                m_strPONumber = strPONumber
                ' The search matches records of type "_purchaseOrder" whose tranId equals the
                ' input exactly.
                Dim s As TransactionSearch = New TransactionSearch()


                Dim f1 As SearchEnumMultiSelectField = New SearchEnumMultiSelectField
                f1.operator = SearchEnumMultiSelectFieldOperator.anyOf
                f1.operatorSpecified = True
                Dim lstpartValues(0) As String
                lstpartValues(0) = "_purchaseOrder"
                f1.searchValue = lstpartValues

                Dim fld1 As SearchStringField = New SearchStringField
                fld1.operator = SearchStringFieldOperator.is
                fld1.operatorSpecified = True
                fld1.searchValue = strPONumber

                Dim tsb As New TransactionSearchBasic()
                tsb.type = f1
                tsb.tranId = fld1
                s.basic = tsb

                Dim sr As SearchResult = clsNetSuite.SearchRecord(s)

                ' Only the first record is used. If the search fails or finds nothing, the table
                ' stays empty and the code below shows "No Items".
                If sr.status.isSuccess AndAlso sr.totalRecords > 0 Then
                    Dim rl As Record() = sr.recordList

                    m_netsuitePO = CType(rl(0), PurchaseOrder)
                    ' Each line's item is fetched by internal ID, and lines whose lookup returns
                    ' Nothing are left out of the table.
                    For Each _item As PurchaseOrderItem In m_netsuitePO.itemList.item

                        Dim internalID As String = _item.item.internalId
                        Dim objItem As InventoryItem = CType(clsNetSuite.GetItemByInternalID(internalID, RecordType.inventoryItem), InventoryItem)
                        If objItem IsNot Nothing Then
                            Dim dr As DataRow = m_tbPOItemList.NewRow
                            dr("InternalID") = _item.item.internalId
                            ' Barcode and ItemNumber both take the item's name.
                            dr("Barcode") = _item.item.name
                            dr("ItemNumber") = _item.item.name
                            dr("Description") = _item.description
                            dr("Quantity") = _item.quantity
                            dr("Received") = _item.quantityReceived
                            ' For example, a quantity of 10 with 4 received gives 6, which is
                            ' stored as text because the column is String.
                            dr("Remaining") = _item.quantity - _item.quantityReceived
                            m_tbPOItemList.Rows.Add(dr)
                        End If
                    Next
                    lblPOStatus.Text = m_netsuitePO.status

                    Dim objLocation As RecordRef = m_netsuitePO.location
                    If objLocation Is Nothing Then
                        lblLocation.Text = "N/A"
                    Else
                        lblLocation.Text = objLocation.name
                    End If


                    Dim objDepartment As RecordRef = m_netsuitePO.department
                    If objDepartment Is Nothing Then
                        lblDepartment.Text = "N/A"
                    Else
                        lblDepartment.Text = objDepartment.name
                    End If


                End If

                gridView.DataSource = m_tbPOItemList
                lblTotalRecord.Text = m_tbPOItemList.Rows.Count.ToString

                ' A count of zero overwrites the PO status with "No Items" and disables Issue All.
                If lblTotalRecord.Text = "0" Then
                    lblPOStatus.Text = "No Items"
                    btnIssueAll.Enabled = False
                Else
                    btnIssueAll.Enabled = True
                End If

            End If

        Catch ex As Exception
            ' If an exception occurs partway through the search, any rows already added stay in
            ' the table.
            MessageBox.Show(ex.Message, "Error")
        Finally
            lblStatus.Visible = False
            Windows.Forms.Application.DoEvents()
        End Try

    End Sub

    Private Sub btnInputPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputPO.Click
        Call DisableScanner()
        ' The dialog opens with the current text. Cancel keeps the old value, and OK only sets the
        ' box without running a search.
        Using form As New frmInputValue("Please enter PO #:", txtPoNumber.Text)
            If form.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtPoNumber.Text = form.InputValue
            End If
        End Using
        Call EnableScanner()
    End Sub


    Private Sub frmStockIssuePOSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            m_tbPOItemList = New DataTable("tbPOItemList")
            m_tbPOItemList.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("Barcode", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("Description", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("Quantity", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("Received", GetType(String)))
            m_tbPOItemList.Columns.Add(New DataColumn("Remaining", GetType(String)))

            'INITIALISE THE SERVICE
            Call clsNetSuite.SetServicePreferences()

            'SHOW THE SCANNER
            Call Scanner_Ini()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub


    Private Sub btnIssueAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIssueAll.Click

        ' The check is a text match on the status label. Issuing is refused until the PO shows
        ' neither pending nor partial receipt.
        If lblPOStatus.Text.Contains("Pending Receipt") Or lblPOStatus.Text.Contains("Partially Received") Then
            MessageBox.Show("This PO has not been fully received." & vbNewLine & "Please do Receive PO from the main menu first.", "Error")
        Else
            ' If the issue form returns OK, this form closes; otherwise the scanner handler is
            ' attached again.
            Using _issueForm As New frmStockIssuePO(m_strPONumber, m_tbPOItemList)
                Call DisableScanner()
                If _issueForm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Me.Close()
                Else
                    Call EnableScanner()
                End If
            End Using

        End If
    End Sub


    ''' <summary>
    ''' Errors from detaching are swallowed so the form can still close.
    ''' </summary>
    Private Sub frmPOSearch_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            Call DisableScanner()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Toggles between two grid layouts that share a bottom edge: expanded places the grid at y 29
    ''' with height 262, and collapsed places it at y 169 with height 122, so both end at 291.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If m_blnExpanded Then
            'Collapse
            btnExpand.Location = New Point(219, 145)
            btnExpand.Text = "^"
            gridView.Location = New Point(5, 169)
            gridView.Size = New Size(232, 122)
            gridView.BringToFront()
            m_blnExpanded = False
        Else
            'Expand
            btnExpand.Location = New Point(219, 3)
            btnExpand.Text = "v"
            gridView.Location = New Point(5, 29)
            gridView.Size = New Size(232, 262)
            gridView.BringToFront()
            m_blnExpanded = True
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
