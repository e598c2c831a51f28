Imports System.Data.SqlServerCe
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports Intermec.DataCollection

Public Class frmStocktake
    Private WithEvents m_intermecScanner As BarcodeReader

    Private m_tbItemList As DataTable
    Private m_blnExpanded As Boolean = False

    Private m_strMemo As String = ""
    Private m_blnLocationIsBinding As Boolean = False

    Private m_strDepartmentIDRelateToJob As String = ""

    Private m_intItemLimited As Integer = 10

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Scanner"
    ' Initialize Device Scanner
    Private Sub Scanner_Ini()
        m_intermecScanner = mdlDeclaration.g_ScannerIntermec

        EnableScanner()

    End Sub

    Private Sub EnableScanner()

        ' Only "Intermec" attaches a handler. Any other device value leaves scanning off on this
        ' form.
        Select Case mdlDeclaration.g_strDevice
            Case "Intermec"
                ' AddHandler attaches again on every call. EnableScanner and DisableScanner must
                ' stay paired, or each scan is handled more than once.
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select

    End Sub

    Private Sub DisableScanner()

        Select Case mdlDeclaration.g_strDevice
            Case "Intermec"
                ' RemoveHandler on a handler that is not attached does nothing, so calling this
                ' twice (for example from Closing) is harmless.
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select

    End Sub

    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)
        Dim strValue As String = ""

        Try
            ' Scanning stays off while the lookup and dialogs run, so a second scan cannot
            ' re-enter this handler. The Finally block turns it back on, including after Exit Try.
            DisableScanner()

            strValue = bre.strDataBuffer
            If (strValue.Trim.Length > 0) Then
                ' Single quotes are doubled so the value can sit inside a DataTable.Select string
                ' literal.
                Dim strFilterValue As String = Replace(strValue, "'", "''")

                'Check if item barcode is existing in arritem of GRN
                Dim drow() As DataRow = m_tbItemList.Select("Barcode ='" + strFilterValue + "' AND Barcode <> ''")

                'Check if Item number is existing in arritem of GRN
                If drow.Length = 0 Then
                    ' If no barcode matches, the scanned value is tried as an item number. The <>
                    ' '' test keeps rows with a blank field from matching.
                    drow = m_tbItemList.Select("ItemNumber ='" + strFilterValue + "' AND ItemNumber <> ''")
                End If

                If drow.Length > 0 Then

                    Using edititem As New frmStocktakeItem(drow(0))
                        Select Case edititem.ShowDialog()
                            Case Windows.Forms.DialogResult.OK
                                clsDBStocktake.UpdateStock(New Guid(drow(0)("RecordID").ToString), New SqlCeParameter("@Quantity", drow(0)("Quantity")))
                        End Select
                    End Using

                    Exit Try
                End If

                ' The online lookup runs only when the scanned item is not already in the list.
                ProceedBarcode(strValue)
            End If

        Catch err As Exception
            ' err.ToString includes the stack trace, not just the message.
            MsgBox("ScannerRead() : " + err.ToString)
        Finally
            Cursor.Current = Cursors.Default
            Me.EnableScanner()
        End Try

    End Sub


    ' Update the grid after scanning item via scanner
    Private Sub UpdateGrid(ByVal strInternalID As String, _
                            ByVal strItemBarcode As String, _
                            ByVal strItemNumber As String, _
                            ByVal strItemDesc As String, _
                            ByVal strPrice As String)

        'Check if item is existing in arritem
        Dim drow() As DataRow = m_tbItemList.Select("Barcode ='" + Replace(strItemBarcode, "'", "''") + "' AND Barcode <> ''")

        If drow.Length = 0 Then 'If item not existing then check again by Item number
            drow = m_tbItemList.Select("ItemNumber ='" + Replace(strItemNumber, "'", "''") + "' AND ItemNumber <> ''")
        End If

        If drow.Length > 0 Then 'Modify the quantity if the item is existing in the arritem
            Dim drowItem As DataRow = drow(0)

            'Show the Edit Item Screen
            Using frm As New frmStocktakeItem(drowItem)
                Select Case frm.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        ' RecordID is held as text and parsed back to a Guid. A non-GUID value
                        ' throws FormatException.
                        Dim strRecordID As New Guid(drowItem("RecordID").ToString) 'Get the record id of the item
                        Dim arrParam As New List(Of SqlCeParameter)
                        ' The quantity is read after the dialog closes, so it is whatever the row
                        ' holds at that point.
                        arrParam.Add(New SqlCeParameter("@Quantity", drowItem("Quantity")))
                        clsDBStocktake.UpdateStock(strRecordID, arrParam.ToArray)

                End Select
            End Using

        Else 'If the item is not existing in arritem then add new

            ' The same GUID keys both the grid row and the database record, and later edits and
            ' deletes find it by this value.
            Dim strRecordID As Guid = Guid.NewGuid 'Record ID set to default 
            Dim newrow As DataRow = m_tbItemList.NewRow
            newrow("RecordID") = strRecordID
            newrow("InternalID") = strInternalID
            newrow("EditCol") = "Edit"
            newrow("RemoveCol") = "Remove"
            newrow("Barcode") = strItemBarcode
            newrow("ItemNumber") = strItemNumber
            newrow("ItemDescription") = strItemDesc
            newrow("Quantity") = "0"
            newrow("Price") = strPrice

            ' NewRow creates a detached row. It joins the table only on OK, so Cancel leaves both
            ' the list and the database unchanged.
            Using frm As New frmStocktakeItem(newrow)
                Select Case frm.ShowDialog
                    Case Windows.Forms.DialogResult.OK
                        'Add new row into arritem table
                        m_tbItemList.Rows.InsertAt(newrow, 0)

                        'Bind the arritem into the datagrid
                        dgMain.DataSource = m_tbItemList

                        ' Location and department are stored by their display text, not by
                        ' internal ID.
                        clsDBStocktake.InsertStock(strRecordID, strInternalID, strItemBarcode, strItemNumber, strItemDesc, CStr(newrow("Quantity")), cboLocation.Text, cboDepartment.Text, strPrice)
                End Select
            End Using
        End If

        'Display the number of records in arritem at the lblTotalRecord field
        lblTotalRecord.Text = CStr(m_tbItemList.Rows.Count)

        'Enabled the Done button if there is record in arritem
        If m_tbItemList.Rows.Count > 0 Then
            ' Done is enabled only while the list has at least one row.
            btnDone.Enabled = True
        Else
            btnDone.Enabled = False
        End If

    End Sub

    ' Proceed barcode
    Private Sub ProceedBarcode(ByVal strItem As String)
        lblStatus.Visible = True
        ' DoEvents lets the "Please wait" label paint before the blocking web service call.
        Application.DoEvents()

        Dim strItemInternaID As String = ""
        Dim strItemBarcode As String = ""
        Dim strItemDesc As String = ""
        Dim strItemNumber As String = ""
        Dim strPrice As String = ""

        'Declare the table for storing the value
        Dim tbStock As New DataTable("tbStock")
        tbStock.Columns.Add(New DataColumn("InternalID", GetType(String)))
        tbStock.Columns.Add(New DataColumn("Barcode", GetType(String)))
        tbStock.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
        tbStock.Columns.Add(New DataColumn("Description", GetType(String)))
        tbStock.Columns.Add(New DataColumn("Price", GetType(String)))


        'Declare the search record 
        Dim isearch As ItemSearch = New ItemSearch 'Declare searchRecord
        Dim strItemNumCondition As SearchStringField = New SearchStringField 'Declare the search item number condition
        strItemNumCondition.operator = SearchStringFieldOperator.is
        strItemNumCondition.operatorSpecified = True

        strItemNumCondition.searchValue = strItem

        Dim strKeywordCondition As SearchStringField = New SearchStringField
        strKeywordCondition.operator = SearchStringFieldOperator.is
        strKeywordCondition.operatorSpecified = True
        strKeywordCondition.searchValue = strItem

        Dim strActiveOnly As SearchBooleanField = New SearchBooleanField
        strActiveOnly.searchValueSpecified = True
        ' isInactive = False restricts both searches to active items.
        strActiveOnly.searchValue = False

        Dim bitem As ItemSearchBasic = New ItemSearchBasic 'Declare the searchBasic for NetSuite
        If strItem.Length > 0 Then
            bitem.mpn = strKeywordCondition
            bitem.isInactive = strActiveOnly
        End If
        isearch.basic = bitem 'Set the condition into the searchRecord

        'Select the record from the NetSuite
        Dim result As SearchResult = clsNetSuite.SearchRecord(bitem)

        ' When the search fails, no internal ID is set, and the user sees "Item not found!".
        If result.status.isSuccess Then

            ' The first search matches the scanned value against mpn (the barcode). If nothing is
            ' found, it retries against itemId with a fresh search basic.
            If result.totalRecords = 0 Then
                bitem = New ItemSearchBasic
                bitem.itemId = strItemNumCondition
                bitem.isInactive = strActiveOnly
                isearch.basic = bitem 'Set the condition into the searchRecord
                result = mdlDeclaration.g_netSuiteService.search(bitem) 'Select the record from the NetSuite
            End If

            If result.totalRecords > 0 Then

                'NetSuite Pages start with index 1 and loop all the page
                For index As Integer = 1 To result.totalPages

                    ' Pages are 1-based. Each pass reads the current page, then fetches the next
                    ' one. Exit For leaves only the inner loop, so every page is still read.
                    Dim recordList As Record() = result.recordList
                    For i As Integer = 0 To recordList.Length - 1
                        ' Only NonInventoryResaleItem records are taken. Any other item type is
                        ' treated as not found.
                        If TypeOf (recordList(i)) Is NonInventoryResaleItem Then 'Check the item type
                            Dim item As NonInventoryResaleItem = CType(recordList(i), NonInventoryResaleItem)

                            Dim drow As DataRow = tbStock.NewRow
                            drow("InternalID") = item.internalId
                            drow("Barcode") = item.mpn
                            drow("ItemNumber") = item.itemId
                            drow("Description") = item.displayName
                            drow("Price") = item.cost
                            ' Rows are inserted at the top, so if several pages hold a match, the
                            ' one from the last page ends up in Rows(0).
                            tbStock.Rows.InsertAt(drow, 0)


                            Exit For 'Just one item because the item is Unique
                        End If
                    Next


                    'do while the page 
                    If result.pageIndex < result.totalPages Then
                        'Go to next page 
                        result = clsNetSuite.SearchMoreRecord(result.searchId, index + 1)
                    End If
                Next

                If tbStock.Rows.Count > 0 Then
                    ' Concatenating with "" turns a DBNull or Nothing field into an empty string.
                    strItemInternaID = tbStock.Rows(0)("InternalID") & ""
                    strItemBarcode = tbStock.Rows(0)("Barcode") & ""
                    strItemNumber = tbStock.Rows(0)("ItemNumber") & ""
                    strItemDesc = tbStock.Rows(0)("Description") & ""
                    strPrice = tbStock.Rows(0)("Price") & ""
                End If
            End If
        End If


        'If item found
        If strItemInternaID.Trim <> "" Then
            'Display it on datagrid
            UpdateGrid(strItemInternaID, strItemBarcode, strItemNumber, strItemDesc, strPrice)
        Else
            MessageBox.Show("Item not found!", "Warning")
        End If

        lblStatus.Visible = False
        Application.DoEvents()

    End Sub

#End Region

    ' Event when the form load
    Private Sub frmStocktake_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            dtpTranDate.Value = Date.Now

            'Netsuite method for storing the preferences
            Call clsNetSuite.SetServicePreferences()

            'Initial the scanner
            Scanner_Ini()

            'Prepare the table with the column name
            m_tbItemList = New DataTable("tbItemList")
            m_tbItemList.Columns.Add(New DataColumn("RecordID", GetType(String)))

            m_tbItemList.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("EditCol", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("RemoveCol", GetType(String)))

            m_tbItemList.Columns.Add(New DataColumn("Barcode", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("ItemDescription", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("Quantity", GetType(String)))
            m_tbItemList.Columns.Add(New DataColumn("Price", GetType(String)))


            ' Counts saved earlier are reloaded in database order. Items added later go to the
            ' top.
            Dim tbStocktake As DataTable = clsDBStocktake.GetStocktake
            'Looping the data and insert to the m_tbItemlist
            For Each dr As DataRow In tbStocktake.Rows
                Dim drow As DataRow = m_tbItemList.NewRow
                drow("RecordID") = dr("RecordID")
                drow("InternalID") = dr("InternalID")
                drow("EditCol") = "Edit"
                drow("RemoveCol") = "Remove"
                drow("Barcode") = dr("Barcode")
                drow("ItemNumber") = dr("ItemNumber")
                drow("ItemDescription") = dr("ItemDescription")
                drow("Quantity") = dr("Quantity")
                drow("Price") = dr("Price")
                m_tbItemList.Rows.Add(drow)
            Next

            'Bind the table to the datagrid
            dgMain.DataSource = m_tbItemList
            ' Mono's grid puts an edit box over the current cell, which would take the next tap on
            ' Edit or Remove; the handheld's grid has none, so it is kept hidden.
            AddHandler colEdit.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False
            AddHandler colRemove.TextBox.VisibleChanged, Sub(box As Object, args As EventArgs) CType(box, Control).Visible = False
            lblTotalRecord.Text = m_tbItemList.Rows.Count.ToString

            ' Assigning DataSource raises SelectedIndexChanged. The flag makes the handler ignore
            ' it until ValueMember is set.
            m_blnLocationIsBinding = True

            cboLocation.DataSource = mdlDeclaration.g_listLocation
            cboLocation.DisplayMember = "LocationName"
            cboLocation.ValueMember = "InternalID"

            m_blnLocationIsBinding = False

            ' This runs with the flag cleared, so the department list is built for the saved
            ' location.
            cboLocation.SelectedValue = mdlDeclaration.g_strLocationInteralID

            'Set the memo
            m_strMemo = "Stocktake - Created By: " + mdlDeclaration.g_strEmployeeName

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub


    'Event when the form is closing
    Private Sub frmStocktake_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Errors are ignored so that closing the form is never blocked.
            Me.DisableScanner()
        Catch exp As Exception

        End Try
    End Sub


    'Event clicking the datagrid
    Private Sub dgMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgMain.MouseDown
        'Prepare the hittest
        Dim hit As DataGrid.HitTestInfo = dgMain.HitTest(e.X, e.Y)

        ' Column indexes follow the table style order set in the designer: 0 RecordID, 1
        ' InternalID, 2 EditCol, 3 RemoveCol, 4 Quantity, 5 ItemNumber, 6 ItemDescription.
        ' Reordering the column styles breaks this test and the dgMain.Item reads below.
        If hit.Type = DataGrid.HitTestType.Cell And hit.Column = 2 Then 'Clicking Edit Field
            'Open the Item screen for modifying the quantity count

            Using edititem As New frmStocktakeItem(m_tbItemList.Rows(hit.Row))
                Select Case edititem.ShowDialog()
                    Case Windows.Forms.DialogResult.OK
                        clsDBStocktake.UpdateStock(New Guid(m_tbItemList.Rows(hit.Row)("RecordID").ToString), New SqlCeParameter("@Quantity", m_tbItemList.Rows(hit.Row)("Quantity")))
                End Select
            End Using

        ElseIf hit.Type = DataGrid.HitTestType.Cell And hit.Column = 3 Then 'Clicking Remove Field
            'Remove the entire Item from the table

            Try
                ' The grid may move its current row only after this event, so the tapped row is
                ' made current first.
                dgMain.CurrentRowIndex = hit.Row
                ' CurrentRowIndex is negative when the grid has no current row.
                Dim intCurRowIndex As Integer = dgMain.CurrentRowIndex
                If intCurRowIndex < 0 Then
                    Exit Sub
                End If

                ' Column 0 is RecordID. It is hidden (width 0) but still readable, and it must
                ' parse as a GUID for DeleteStock.
                Dim strRecordID As String = dgMain.Item(dgMain.CurrentRowIndex, 0).ToString
                Dim strItemNumber As String = dgMain.Item(dgMain.CurrentRowIndex, 1).ToString
                Dim strItemCode As String = dgMain.Item(dgMain.CurrentRowIndex, 5).ToString
                Dim strItemDesc As String = dgMain.Item(dgMain.CurrentRowIndex, 6).ToString

                If (MessageBox.Show("Remove Item?" & vbCrLf & vbCrLf & strItemCode & " - " & strItemDesc, "Remove Item", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes) Then
                    Dim tbmain As DataTable = DirectCast(dgMain.DataSource, DataTable)

                    ' Rows here are added without AcceptChanges, so they are in the Added state.
                    ' Delete on an Added row removes it from Rows outright, which keeps the count
                    ' below in step.
                    tbmain.Rows(intCurRowIndex).Delete()    'Remove the Item from the current table

                    Dim strFormRecordID As New Guid(strRecordID)
                    clsDBStocktake.DeleteStock(strFormRecordID)
                    dgMain.Refresh()

                    lblTotalRecord.Text = CStr(tbmain.Rows.Count)

                    If tbmain.Rows.Count > 0 Then
                        btnDone.Enabled = True
                    Else
                        btnDone.Enabled = False
                    End If

                End If
            Catch exp As Exception
                MessageBox.Show(exp.Message)
            End Try
        End If
    End Sub

    'Event clicking the Close button
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        If MessageBox.Show("Are you sure you want to close?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub


    'Event clicking the Add Item
    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        ' The scanner is off while the item picker is open, so a scan cannot open a second dialog
        ' over it.
        DisableScanner()

        Using frm As New frmItemList(True, CStr(cboLocation.SelectedValue))
            Select Case frm.ShowDialog
                Case Windows.Forms.DialogResult.OK
                    UpdateGrid(frm.ItemInternalID, frm.ItemBarcode, frm.ItemNumber, frm.ItemDescription, CStr(frm.ItemCost))
            End Select
        End Using

        EnableScanner()

    End Sub


    'Event when press the Done button 
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click

        If MessageBox.Show("Are you sure you want to finihed?", "Finished?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If


    End Sub


    'Event clicking the Expand button
    Private Sub btnExpand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExpand.Click

        ' Both layouts keep the grid's bottom edge at 291 (139 + 152 collapsed, 29 + 262
        ' expanded), just above the buttons at 297. BringToFront lets the expanded grid cover the
        ' location, department and date controls.
        If m_blnExpanded = True Then 'If the program is in expand mode then shrink the datagrid

            'Change the location and size of the objects
            btnExpand.Location = New Point(219, 113)
            btnExpand.Text = "^"
            dgMain.Location = New Point(5, 139)
            dgMain.Size = New Size(232, 152)
            dgMain.BringToFront()
            m_blnExpanded = False  'Set the program to shrink mode

        Else
            'If the program is in shrink mode then expand the datagrid
            btnExpand.Location = New Point(219, 3)
            btnExpand.Text = "v"
            dgMain.Location = New Point(5, 29)
            dgMain.Size = New Size(232, 262)
            dgMain.BringToFront()
            m_blnExpanded = True 'Set the program to expand mode
        End If

    End Sub

    'Event changing the Location ComboBox
    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged

        If Not m_blnLocationIsBinding Then
            Dim defaultIndex As Integer = 0
            Dim tbDepartment As New List(Of clsDepartmentEntity)

            ' Departments are filtered by the location's display text, so renaming a location
            ' changes which branch applies. The entry with InternalID "-1" is kept in every list.
            Select Case cboLocation.Text
                Case "TORBENO Red"
                    tbDepartment = mdlDeclaration.g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("X") Or col.InternalID = "-1")
                    cboDepartment.Enabled = True
                    defaultIndex = 1
                Case "Commercial"
                    tbDepartment = mdlDeclaration.g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("C") Or col.InternalID = "-1")
                    cboDepartment.Enabled = True
                    defaultIndex = 1

                Case "Perth"
                    ' Perth keeps every department whose name does not start with "A". StartsWith
                    ' is case-sensitive.
                    tbDepartment = mdlDeclaration.g_listDepartment.FindAll(Function(col As clsDepartmentEntity) Not col.DepartmentName.StartsWith("A") Or col.InternalID = "-1")
                    cboDepartment.Enabled = True

                Case "Residential"
                    tbDepartment = mdlDeclaration.g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("R") Or col.InternalID = "-1")
                    cboDepartment.Enabled = True
                    defaultIndex = 3

                Case Else ' Blank
                    ' This path leaves the department list as it is and only resets and disables
                    ' the box.
                    cboDepartment.SelectedIndex = 0
                    cboDepartment.Enabled = False
                    Exit Sub
            End Select

            cboDepartment.DataSource = tbDepartment
            cboDepartment.DisplayMember = "DepartmentName"
            cboDepartment.ValueMember = "InternalID"
            ' defaultIndex must be lower than the number of filtered departments, or setting
            ' SelectedIndex throws. Perth keeps index 0.
            cboDepartment.SelectedIndex = defaultIndex

        End If

    End Sub

End Class
