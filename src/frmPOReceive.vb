' Shows a purchase order's lines that still have quantity left to receive and lets the user set a
' quantity for each, then posts them to the web service as one item receipt. Load copies the
' caller's PO item table into a string-typed receive list and attaches the shared scanner handler.
' A scan or a tap on the Select column opens frmPOItemReceive on one list row. Save builds the
' receipt from the PO, fills each receipt line from the list, adds it, and closes the form with
' OK. The scanner handler is detached while any modal dialog is open and attached again
' afterwards, so Enable and Disable calls must stay paired.
Imports Intermec.DataCollection
Imports System.Collections.Generic

Public Class frmPOReceive

    '//Barcode Reader
    Private WithEvents m_intermecScanner As BarcodeReader

    ''' <summary>
    ''' Supplied by the caller and only read here; each row must have Remaining, InternalID,
    ''' Barcode, ItemNumber, Description and Received.
    ''' </summary>
    Private m_tbPOItemList As DataTable 'List of PO Items
    ''' <summary>
    ''' Built in Load; Quantity holds the amount to receive now, starts at "0", and is the only
    ''' value Save reads back.
    ''' </summary>
    Private m_tbPOItemReceiveList As DataTable 'List of PO Receive Items
    Private m_strPONumber As String
    ''' <summary>
    ''' Only its internalId is used, as the reference when the item receipt is initialised.
    ''' </summary>
    Private m_netsuitePO As com.netsuite.webservices.PurchaseOrder
    ''' <summary>
    ''' True while the grid fills the upper part of the form; btnExpand_Click flips it.
    ''' </summary>
    Private m_blnExpanded As Boolean = False
    Private m_strMemo As String = ""
    Private m_strLocationID As String = ""
    ''' <summary>
    ''' Guards btnSave_Click against re-entry, since its DoEvents calls can process a second click
    ''' while the web calls run.
    ''' </summary>
    Private m_blnSaving As Boolean = False

#Region "Procedure/Function Manage Scanner Control"
    ''' <summary>
    ''' Uses the scanner object shared through g_ScannerIntermec and attaches this form's handler to
    ''' it; Closing detaches it again.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec
        EnableScanner()

    End Sub

    ''' <summary>
    ''' Finds the scanned item in the receive list and opens the receive dialog on the first
    ''' matching row.
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)

        Dim strBarcode As String = ""
        Dim rowPOItem As DataRow()
        Dim blnScannerOff As Boolean = False

        Try
            strBarcode = bre.strDataBuffer

            ' Blank scans are ignored without touching the handler, so blnScannerOff stays False
            ' and Finally does not attach a second handler.
            If strBarcode.Trim.Length > 0 Then
                ' Detached while the dialog is open so scans in between do not re-enter this
                ' handler; Finally reattaches it.
                DisableScanner()
                blnScannerOff = True

                'check if item is belong to this PO
                rowPOItem = m_tbPOItemReceiveList.Select("Barcode ='" & Replace(strBarcode, "'", "''") & "' AND Barcode <>''")

                ' Falls back to a prefix match on ItemNumber; scanning "AB1" would match both
                ' "AB100" and "AB1X", and the first row in table order wins.
                If rowPOItem.Length = 0 Then
                    rowPOItem = m_tbPOItemReceiveList.Select("ItemNumber LIKE '" & Replace(strBarcode, "'", "''") & "*'")
                End If

                If rowPOItem.Length > 0 Then
                    Using frmPOItemReceive As New frmPOItemReceive(m_strPONumber, rowPOItem(0), m_strLocationID)
                        frmPOItemReceive.ShowDialog()
                        gridView.Refresh()
                    End Using
                Else
                    MessageBox.Show("Item does not belong to this PO")
                End If
            End If
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString)
        Finally
            ' Reattaches only if this call detached; an extra AddHandler would make each later
            ' scan run the handler twice.
            If blnScannerOff Then EnableScanner()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each call adds one subscription, and devices other than "Intermec" get no handler at all, so
    ''' scans do nothing there.
    ''' </summary>
    Private Sub EnableScanner()
        Select Case g_strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, New BarcodeReadEventHandler(AddressOf IntermecScanner_BarcodeRead)
            Case Else
                'Do nothing
        End Select

    End Sub

    Private Sub DisableScanner()
        Select Case g_strDevice
            Case "Intermec"
                ' A new delegate to the same method on the same instance compares equal to the
                ' attached one, so RemoveHandler finds and removes it.
                RemoveHandler Me.m_intermecScanner.BarcodeRead, New BarcodeReadEventHandler(AddressOf IntermecScanner_BarcodeRead)
            Case Else
                'Do nothing
        End Select
    End Sub
#End Region

#Region "Form Managerment"
    ''' <summary>
    ''' InitializeComponent must run before the fields are set; the list table is not built until
    ''' Load.
    ''' </summary>
    Public Sub New(ByVal strPONumber As String, ByVal tbPOItemList As DataTable, ByRef netsuitePO As com.netsuite.webservices.PurchaseOrder, ByVal strLocationID As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_tbPOItemList = tbPOItemList
        m_strPONumber = strPONumber
        m_netsuitePO = netsuitePO
        m_strLocationID = strLocationID
    End Sub

    ''' <summary>
    ''' Any exception here, such as a non-numeric Remaining, stops the copy part way and leaves the
    ''' rows added so far.
    ''' </summary>
    Private Sub frmPOReceive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rowPOItem As DataRow
        Dim iTotalRemainingQty As Integer
        Dim rowTemp As DataRow

        Try
            dtpTranDate.Value = DateTime.Now

            Cursor.Current = Cursors.WaitCursor

            m_tbPOItemReceiveList = New DataTable("tbPOItemList")
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("ReceiveCol", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("Barcode", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("Description", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("Quantity", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("Received", GetType(String)))
            m_tbPOItemReceiveList.Columns.Add(New DataColumn("Remaining", GetType(String)))

            Scanner_Ini()

            'Fill data for PO item receive
            For Each rowPOItem In m_tbPOItemList.Rows
                ' CInt rounds a fractional remaining quantity; only lines above zero are listed,
                ' so fully received lines are left out.
                iTotalRemainingQty = CInt(rowPOItem("Remaining"))

                If iTotalRemainingQty > 0 Then
                    rowTemp = m_tbPOItemReceiveList.NewRow

                    rowTemp("ReceiveCol") = "Select"
                    rowTemp("InternalID") = rowPOItem("InternalID")
                    rowTemp("Barcode") = rowPOItem("Barcode")
                    rowTemp("ItemNumber") = rowPOItem("ItemNumber")
                    rowTemp("Description") = rowPOItem("Description")
                    ' Zero means the line is not received in this transaction unless the dialog or
                    ' Receive All changes it.
                    rowTemp("Quantity") = 0
                    rowTemp("Received") = rowPOItem("Received")
                    rowTemp("Remaining") = rowPOItem("Remaining")

                    m_tbPOItemReceiveList.Rows.Add(rowTemp)
                End If
            Next

            ' Mono's read-only grid fails to take the focus while its list is empty (every line
            ' received) unless the list refuses new rows; it never gets new rows here.
            m_tbPOItemReceiveList.DefaultView.AllowNew = False
            gridView.DataSource = m_tbPOItemReceiveList
            ' Mono's grid puts an edit box over the current cell, which would take the tap on
            ' Select; the handheld's grid has none, so it is kept hidden.
            AddHandler colReceive.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False
            ' Counts only the lines listed, that is those with quantity still remaining.
            lblTotalRecord.Text = m_tbPOItemReceiveList.Rows.Count
            lblPONumber.Text = m_strPONumber
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub
#End Region

#Region "Procedure Grid View Manage"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
            ' Setting DialogResult closes the modal form, which runs Closing and detaches the
            ' scanner.
            DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    ''' <summary>
    ''' Taps outside the first column, or on headers, do nothing.
    ''' </summary>
    Private Sub gridView_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridView.MouseDown

        Dim hitTestInfo As DataGrid.HitTestInfo = gridView.HitTest(e.X, e.Y)

        If hitTestInfo.Type = DataGrid.HitTestType.Cell And hitTestInfo.Column = 0 Then
            DisableScanner()

            ' The grid row index is used directly on the table rows, which holds only while the
            ' bound view stays unsorted and unfiltered.
            Using frmPOItemReceive As New frmPOItemReceive(m_strPONumber, m_tbPOItemReceiveList.Rows(hitTestInfo.Row), m_strLocationID)
                frmPOItemReceive.ShowDialog()
                gridView.Refresh()
            End Using

            EnableScanner()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If m_blnSaving Then Exit Sub
        m_blnSaving = True
        Try
            Dim drResponse As com.netsuite.webservices.ReadResponse
            Dim ns_initRecord As com.netsuite.webservices.InitializeRecord
            Dim ns_initRef As com.netsuite.webservices.InitializeRef
            Dim ns_itemReceipt As com.netsuite.webservices.ItemReceipt
            Dim ns_writeResponse As com.netsuite.webservices.WriteResponse
            Dim i As Integer
            Dim rdLocation As com.netsuite.webservices.RecordRef
            Dim ns_itemReceiptItem As com.netsuite.webservices.ItemReceiptItem
            Dim rowItemRecieves() As DataRow
            Dim strInternalID As String
            Dim strDeliveryNo As String
            Dim newItemReceipt As com.netsuite.webservices.ItemReceipt
            Dim lstUsedRows As New List(Of DataRow)
            Dim rowUsed As DataRow

            Try
                'Check delivery no
                strDeliveryNo = txtDeliveryNumber.Text.Trim

                ' Exit Sub here still runs the outer Finally, which hides the status label and
                ' clears the re-entry flag.
                If strDeliveryNo.Length = 0 Then
                    MessageBox.Show("Please enter Delivery no for this Receive PO", "Information")
                    Exit Sub
                End If

                lblStatus.Visible = True
                ' Lets the status label paint before the blocking web calls start.
                Application.DoEvents()

                'Creating initialize item receipt
                ns_initRecord = New com.netsuite.webservices.InitializeRecord
                ns_initRecord.type = com.netsuite.webservices.InitializeType.itemReceipt

                'Ref to purchase order
                ns_initRef = New com.netsuite.webservices.InitializeRef
                ns_initRef.typeSpecified = True
                ns_initRef.type = com.netsuite.webservices.InitializeRefType.purchaseOrder
                ns_initRef.internalId = m_netsuitePO.internalId
                ns_initRecord.reference = ns_initRef

                'Send request create initialize item receipt
                drResponse = clsNetSuite.IniRecord(ns_initRecord)

                If drResponse.status.isSuccess = True Then
                    ns_itemReceipt = drResponse.record

                    ' These preferences are set on the shared service object and this form does
                    ' not reset them afterwards.
                    g_netSuiteService.preferences.ignoreReadOnlyFields = True
                    g_netSuiteService.preferences.ignoreReadOnlyFieldsSpecified = True

                    For i = 0 To ns_itemReceipt.itemList.item.Count - 1
                        ns_itemReceiptItem = ns_itemReceipt.itemList.item(i)
                        strInternalID = ns_itemReceiptItem.item.internalId

                        'Find quantity to receive
                        ' The receipt's lines follow the PO lines still to receive, as the list
                        ' does, so an item on two lines takes its list rows in turn.
                        rowItemRecieves = m_tbPOItemReceiveList.Select("InternalID='" & Replace(strInternalID, "'", "''") & "'")
                        ' Each list row is used at most once across the whole receipt. Example:
                        ' item 55 on two PO lines with list rows R1 (Quantity 3) and R2 (Quantity
                        ' 0); the first receipt line for 55 takes R1 and receives 3, the second
                        ' takes R2 and is not received.
                        rowUsed = Nothing
                        For Each rowCandidate As DataRow In rowItemRecieves
                            If Not lstUsedRows.Contains(rowCandidate) Then
                                rowUsed = rowCandidate
                                lstUsedRows.Add(rowUsed)
                                Exit For
                            End If
                        Next

                        ns_itemReceiptItem.itemReceiveSpecified = True
                        rdLocation = New com.netsuite.webservices.RecordRef
                        ' Every line gets the form's location, whether or not it is received.
                        rdLocation.internalId = m_strLocationID
                        ns_itemReceiptItem.location = rdLocation

                        ' A receipt line with no unused list row, or with Quantity zero, is sent
                        ' as not received. Quantity is a string, so CDbl converts it.
                        If rowUsed IsNot Nothing AndAlso CDbl(rowUsed("Quantity")) > 0 Then
                            'If employee want to receive this item
                            ns_itemReceiptItem.quantity = CDbl(rowUsed("Quantity"))
                            ns_itemReceiptItem.itemReceive = True
                        Else
                            'If employee does not want to receive this item
                            ns_itemReceiptItem.quantity = 0
                            ns_itemReceiptItem.itemReceive = False
                        End If
                    Next i

                    ns_itemReceipt.tranDateSpecified = True
                    ' The picked date is sent converted to UTC.
                    ns_itemReceipt.tranDate = dtpTranDate.Value.ToUniversalTime
                    ns_itemReceipt.itemList.replaceAll = True
                    ' The memo records the delivery number and the employee name held in
                    ' g_strEmployeeName.
                    ns_itemReceipt.memo = "Delivery #: " & strDeliveryNo & ". Received By: " & g_strEmployeeName

                    'Sending request to add item receipt record
                    ns_writeResponse = clsNetSuite.AddRecord(ns_itemReceipt)

                    If ns_writeResponse.status.isSuccess = True Then
                        Dim refItemReceipt As com.netsuite.webservices.RecordRef = ns_writeResponse.baseRef

                        ' The add response gives only a reference, so the receipt is read back to
                        ' show its transaction number.
                        newItemReceipt = clsNetSuite.GetItemReceiptByInternalID(refItemReceipt.internalId)

                        MessageBox.Show("Save successfully!" & ControlChars.CrLf & ControlChars.CrLf & _
                                        "ITEM RECEIPT #: " & newItemReceipt.tranId, "Information")

                        Me.DialogResult = Windows.Forms.DialogResult.OK
                    Else
                        ' Only the first status detail is shown.
                        MessageBox.Show(ns_writeResponse.status.statusDetail(0).message.ToString, "Error")
                    End If
                Else
                    MessageBox.Show(drResponse.status.statusDetail(0).message.ToString, "Error")
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Finally
            lblStatus.Visible = False
            m_blnSaving = False
            Application.DoEvents()
        End Try
    End Sub

    Private Sub frmPOReceive_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            ' Exceptions are swallowed so a detach failure cannot block closing.
            DisableScanner()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves every listed line's remaining quantity into Quantity, then saves.
    ''' </summary>
    Private Sub btnReceiveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceiveAll.Click

        Dim rowPOItem As DataRow
        Dim iTotalQty As Integer
        Dim iRemainQty As Integer
        Dim strDeliveryNo As String

        'Check delivery no
        strDeliveryNo = txtDeliveryNumber.Text.Trim

        ' Checked here as well so the confirmation is not shown when Save would refuse anyway.
        If strDeliveryNo.Length = 0 Then
            MessageBox.Show("Please enter delivery no for this PO", "Information")
            Exit Sub
        End If

        If MessageBox.Show("WARNING!!!" & ControlChars.CrLf & _
                           ControlChars.CrLf & "Are you sure you want to receive all?", "Receive all?" _
                           , MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            'Update all record to received
            For Each rowPOItem In m_tbPOItemReceiveList.Rows
                iTotalQty = Integer.Parse(rowPOItem("Quantity"))
                iRemainQty = Integer.Parse(rowPOItem("Remaining"))

                ' Example: Quantity "2" and Remaining "5" become "7" and 0. The rows stay changed
                ' if the save fails, and a second press leaves them as they are because Remaining
                ' is now 0.
                rowPOItem("Quantity") = (iTotalQty + iRemainQty).ToString
                rowPOItem("Remaining") = 0
            Next

            'Save PO
            btnSave_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub btnInputDeliveryNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputDeliveryNo.Click
        ' The handler is detached so scans cannot open a receive dialog over the input dialog.
        DisableScanner()

        Using frmInputValue As New frmInputValue("Please enter Delivery #:", txtDeliveryNumber.Text)
            If frmInputValue.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtDeliveryNumber.Text = frmInputValue.InputValue
            End If
        End Using

        EnableScanner()
    End Sub

    ''' <summary>
    ''' Both layouts end the grid at the same bottom edge, y 291: collapsed it starts at 137 with
    ''' height 154, expanded at 29 with height 262.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If m_blnExpanded = True Then
            btnExpand.Location = New Point(219, 110)
            btnExpand.Text = "^"

            gridView.Location = New Point(5, 137)
            gridView.Size = New Size(232, 154)
            gridView.BringToFront()
            m_blnExpanded = False
        Else
            btnExpand.Location = New Point(218, 3)
            btnExpand.Text = "v"

            gridView.Location = New Point(5, 29)
            gridView.Size = New Size(232, 262)
            gridView.BringToFront()
            m_blnExpanded = True
        End If
    End Sub

#End Region
End Class
