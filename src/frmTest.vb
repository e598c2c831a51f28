' Searches inventory items through the NetSuite web service by exact item number and/or barcode,
' then lists the matches in a grid. When the form is opened as a picker, it hands the chosen row
' back to the caller through its public properties. Load builds the six-column result table,
' starts the Intermec scanner when the device is set to that, and sets the service preferences.
' The search button fills the table page by page, and the select button copies the current grid
' row into the backing fields. Closing the form disposes the scanner.
Imports System.ComponentModel
Imports Intermec.DataCollection

Public Class frmTest

    ''' <summary>
    ''' Declared WithEvents so that BarcodeRead is wired up through Handles; it is created only in
    ''' Scanner_Ini, so it stays Nothing on any other device.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader
    ''' <summary>
    ''' Built once in Load and reused by every search; all six columns are String, and
    ''' btnSelect_Click reads them back by position 0 to 5.
    ''' </summary>
    Private m_tbStock As DataTable
    ''' <summary>
    ''' These backing fields are filled only by btnSelect_Click, so they hold Nothing or 0 until a
    ''' row is selected.
    ''' </summary>
    Private m_strItemInternalID As String
    Private m_strItemBarcode As String
    Private m_strItemNumber As String
    Private m_strItemDescription As String
    Private m_decItemCost As Decimal
    Private m_intQtyOnHand As Integer

#Region " Scanner "
    Private Sub Scanner_Ini()

        m_intermecScanner = New BarcodeReader("AllScanners")
        m_intermecScanner.ThreadedRead(True)
        m_intermecScanner.symbology.Code39.Enable = True 'Default Data Logic mobile 9700 have to enable the Code39
        ' Enables Code 39, Code 128 and Interleaved 2 of 5 decoding on the reader before any scan
        ' is handled.
        m_intermecScanner.symbology.Code128.Enable = True
        m_intermecScanner.symbology.Interleaved2Of5.Enable = True
        m_intermecScanner.symbology.Code39.Enable = True
    End Sub

    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs) Handles m_intermecScanner.BarcodeRead

        Dim _strBarcode As String = ""

        Try

            _strBarcode = bre.strDataBuffer

            ' Routes the scan by focus: it goes to the barcode box only when that box has focus,
            ' so a scan made while the grid or a button has focus fills Item No.
            If txtBarcode.Focused = True Then
                txtBarcode.Text = _strBarcode
            Else
                txtItemNo.Text = _strBarcode
            End If


        Catch ex As Exception

            ' Any failure while handling the scan is shown in a message instead of leaving the
            ' event handler.
            MsgBox("ScannerRead() : " & ex.ToString)
        End Try

    End Sub

#End Region

    Public Property ItemInternalID() As String
        Get
            Return m_strItemInternalID
        End Get
        Set(ByVal value As String)
            m_strItemInternalID = value
        End Set
    End Property

    Public Property ItemBarcode() As String
        Get
            Return m_strItemBarcode
        End Get
        Set(ByVal value As String)
            m_strItemBarcode = value
        End Set
    End Property

    Public Property ItemNumber() As String
        Get
            Return m_strItemNumber
        End Get
        Set(ByVal value As String)
            m_strItemNumber = value
        End Set
    End Property

    Public Property ItemDescription() As String
        Get
            Return m_strItemDescription
        End Get
        Set(ByVal value As String)
            m_strItemDescription = value
        End Set
    End Property

    Public Property ItemCost() As Decimal
        Get
            Return m_decItemCost
        End Get
        Set(ByVal value As Decimal)
            m_decItemCost = value
        End Set
    End Property

    Public Property ItemQtyOnHand() As Integer
        Get
            Return m_intQtyOnHand
        End Get
        Set(ByVal value As Integer)
            m_intQtyOnHand = value
        End Set
    End Property

    Private Sub EnableScanner()

        ' Only the "Intermec" device value creates a scanner; for any other value, input comes
        ' only from typing or the input dialogs.
        Select Case g_strDevice
            Case "Intermec"
                Scanner_Ini()
            Case Else
        End Select
    End Sub

    Private Sub DisableScanner()

        Select Case g_strDevice
            Case "Intermec"
                ' Releases the reader created in Scanner_Ini; it is called from the Closing
                ' handler.
                m_intermecScanner.Dispose()
            Case Else
        End Select
    End Sub


    ''' <summary>
    ''' blnViewOnly decides whether the Select button is shown, and that button is the only way the
    ''' form returns a chosen item to its caller.
    ''' </summary>
    Public Sub New(ByVal blnViewOnly As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        btnSelect.Visible = blnViewOnly
    End Sub

    Private Sub frmItemList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim _itemClass As New com.netsuite.webservices.InventoryItem

            Cursor.Current = Cursors.WaitCursor

            'Create data table
            m_tbStock = New DataTable("tbStock")
            ' The order of these columns fixes the grid indexes 0 to 5 read in btnSelect_Click;
            ' Cost and Qty are stored as strings and converted back there.
            m_tbStock.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Barcode", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Description", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Cost", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Qty", GetType(String)))

            'Initialize scanner
            EnableScanner()

            'Set netsuite
            clsNetSuite.SetServicePreferences()

        Catch ex As Exception
            ' Setup errors are shown and the form stays open; the Finally block restores the
            ' cursor either way.
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnSearchItemCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchItemCode.Click

        Try
            ' Shows the status label, and DoEvents lets it paint before the web call blocks the
            ' form.
            lblStatus.Visible = True
            Application.DoEvents()

            'Clear result
            m_tbStock.Rows.Clear()

            'Validate


            Dim _strBarcode As String = txtBarcode.Text.Trim
            ' Both inputs are trimmed, so an entry made only of spaces counts as empty.
            Dim _strItemCode As String = txtItemNo.Text.Trim

            ' At least one criterion is required; the grid has already been cleared, and Exit Sub
            ' still runs the Finally block that hides the label.
            If _strBarcode.Length = 0 And _strItemCode.Length = 0 Then
                MessageBox.Show("Please enter at least Barcode or Item No.", "Warning")
                Exit Sub
            End If

            'Search
            Dim _row As DataRow
            Dim _itemSearch As New com.netsuite.webservices.ItemSearch
            Dim _ssfItemCode As New com.netsuite.webservices.SearchStringField()
            ' Both fields use the exact-match "is" operator, so a partial number or barcode finds
            ' nothing.
            _ssfItemCode.operator = com.netsuite.webservices.SearchStringFieldOperator.is
            _ssfItemCode.operatorSpecified = True
            _ssfItemCode.searchValue = _strItemCode
            Dim _ssfBarcode As New com.netsuite.webservices.SearchStringField()
            _ssfBarcode.operator = com.netsuite.webservices.SearchStringFieldOperator.is
            _ssfBarcode.operatorSpecified = True
            _ssfBarcode.searchValue = _strBarcode
            '---
            Dim _itemSearchBasic As New com.netsuite.webservices.ItemSearchBasic
            ' Only non-empty criteria are attached; when both are given, the search carries itemId
            ' and mpn together, with the barcode matched against the mpn field.
            If _strItemCode.Length > 0 Then _itemSearchBasic.itemId = _ssfItemCode
            If _strBarcode.Length > 0 Then _itemSearchBasic.mpn = _ssfBarcode
            _itemSearch.basic = _itemSearchBasic
            '---
            Dim _srResp As com.netsuite.webservices.SearchResult
            _srResp = g_netSuiteService.search(_itemSearch)

            ' A failed status or zero totalRecords skips straight to binding, which shows an empty
            ' table and a total of 0.
            If _srResp.status.isSuccess = True AndAlso _srResp.totalRecords > 0 Then 'Have record matchs

                Dim _intPage As Integer
                Dim _intRecord As Integer

                'Get record List
                For _intPage = 1 To _srResp.totalPages
                    ' recordList is read again from _srResp on each pass, because the end of each
                    ' pass replaces _srResp with the next page.
                    Dim _netSuiteRecord() As com.netsuite.webservices.Record = _srResp.recordList
                    For _intRecord = 0 To _netSuiteRecord.Length - 1

                        ' Records that are not InventoryItem are skipped, so they never reach the
                        ' table.
                        If TypeOf (_netSuiteRecord(_intRecord)) Is com.netsuite.webservices.InventoryItem Then

                            Dim _netSuiteItem As com.netsuite.webservices.InventoryItem = _netSuiteRecord(_intRecord)

                            'Add DataTable
                            _row = m_tbStock.NewRow
                            _row("InternalID") = _netSuiteItem.internalId
                            _row("Barcode") = _netSuiteItem.mpn
                            _row("ItemNumber") = _netSuiteItem.itemId
                            _row("Description") = _netSuiteItem.displayName
                            _row("Cost") = _netSuiteItem.cost
                            _row("Qty") = _netSuiteItem.quantityOnHand

                            m_tbStock.Rows.Add(_row)
                        End If
                    Next _intRecord
                    ' With totalPages 3, pass 1 reads page 1 and fetches page 2, and pass 2
                    ' fetches page 3. On pass 3 pageIndex is 3, which is not below 3, so nothing
                    ' more is fetched.
                    If _srResp.pageIndex < _srResp.totalPages Then
                        ' Continues the same server-side search by searchId, asking for the page
                        ' after the current pass.
                        _srResp = clsNetSuite.SearchMoreRecord(_srResp.searchId, _intPage + 1)
                    End If

                Next _intPage
            End If

            'Set data grid
            dgItem.DataSource = m_tbStock
            ' Shows the number of rows actually added, which leaves out skipped non-inventory
            ' records, rather than totalRecords.
            lblTotalRecord.Text = m_tbStock.Rows.Count.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            lblStatus.Visible = False
            Application.DoEvents()
        End Try

    End Sub

    Private Sub btnInputBarcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputBarcode.Click

        ' The dialog starts with the current text; Cancel leaves the box unchanged, and Using
        ' disposes the dialog after it closes.
        Using _frm As New frmInputValue("Please enter Item Barcode:", txtBarcode.Text)

            If _frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtBarcode.Text = _frm.InputValue
            End If

        End Using
    End Sub

    Private Sub btnInputItemID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputItemID.Click

        Using _frm As New frmInputValue("Please enter Item No:", txtItemNo.Text)

            If _frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtItemNo.Text = _frm.InputValue
            End If

        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Closes only on Yes; the Closing handler then disposes the scanner.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        ' CurrentRowIndex is negative when the grid has no current row, for example before any
        ' search has been run.
        If dgItem.CurrentRowIndex < 0 Then Exit Sub

        Try
            m_strItemInternalID = dgItem(dgItem.CurrentRowIndex, 0).ToString
            m_strItemBarcode = dgItem(dgItem.CurrentRowIndex, 1).ToString
            m_strItemNumber = dgItem(dgItem.CurrentRowIndex, 2).ToString
            m_strItemDescription = dgItem(dgItem.CurrentRowIndex, 3).ToString
            ' Cost and Qty come back from the grid as strings; if CDec or CInt fails, the error is
            ' shown and DialogResult is not set, so the form stays open.
            m_decItemCost = CDec(dgItem(dgItem.CurrentRowIndex, 4))
            m_intQtyOnHand = CInt(dgItem(dgItem.CurrentRowIndex, 5))

            ' Setting DialogResult closes the modal form and returns OK to the ShowDialog caller,
            ' which can then read the Item properties.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub frmItemList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Errors from disposing the scanner are ignored so that they cannot stop the form from
        ' closing.
        Try
            'Disable scanner
            DisableScanner()

        Catch ex As Exception

        End Try
    End Sub
End Class
