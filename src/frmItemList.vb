' Lets the user find items in NetSuite by a typed prefix or a scanned code, and lists them in a
' grid for the location chosen in the combo box. The chosen item is then either handed back to the
' caller or opened for editing. Load builds the in-memory table, binds the combo box and grid,
' subscribes to the shared Intermec reader and sets service preferences, so it must run before any
' search. Typed searches and scans both go through DoSearchItem, which fills m_tbStock page by
' page. btnSelect_Click then reads the current row back into the fields behind the public
' properties. The scanner handler is attached on load, and detached while the edit form is open
' and on closing.
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports DataGridCustomColumns
Imports Intermec.DataCollection
Imports System.ComponentModel
Public Class frmItemList


    '=================================================
    'Class-level Function Variables
    '=================================================
    Private m_tbStock As DataTable
    ''' <summary>
    ''' These item fields are written only by btnSelect_Click in select mode, from the current grid
    ''' row. The caller reads them back through the public properties after the dialog returns OK.
    ''' </summary>
    Private m_strItemInternalID As String
    Private m_strItemBarcode As String
    Private m_strItemNumber As String
    Private m_strItemDescription As String
    Private m_decItemCost As Decimal
    Private m_intQtyOnHand As Integer
    Private m_intQtyOnOrder As Integer
    Private m_strItemManufacturer As String
    ''' <summary>
    ''' Location internal ID passed to the constructor, which Load uses as the combo box's initial
    ''' SelectedValue. In select mode the combo box is disabled, so it stays the location every
    ''' search filters on.
    ''' </summary>
    Private m_strDefaultLocationID As String
    Private m_blnInventoryItem As Boolean
    ''' <summary>
    ''' True when the form was opened to pick an item for the caller, False when it opens items for
    ''' editing. It is set once in the constructor and checked by btnSelect_Click.
    ''' </summary>
    Private m_blnSelect As Boolean = False
    ''' <summary>
    ''' Foreground brush that the SetCellFormat handler applies to every cell of a non-inventory
    ''' row, so those rows show in red.
    ''' </summary>
    Private m_brushNonInventory As New SolidBrush(Color.Red)

    '=================================================
    'DataGrid Columns
    '=================================================
    Private WithEvents m_colItemID As New FormattableTextBoxColumn
    ''' <summary>
    ''' Each column raises SetCellFormat, which one handler at the end of the class serves for all
    ''' eight columns. InitialDataGridStyle adds them to the grid in an order that btnSelect_Click
    ''' relies on.
    ''' </summary>
    Private WithEvents m_colQty As New FormattableTextBoxColumn
    Private WithEvents m_colQtyOnOrder As New FormattableTextBoxColumn
    Private WithEvents m_colItemNumber As New FormattableTextBoxColumn
    Private WithEvents m_colDescription As New FormattableTextBoxColumn
    Private WithEvents m_colManufacture As New FormattableTextBoxColumn
    Private WithEvents m_colBarcode As New FormattableTextBoxColumn
    Private WithEvents m_colNonInventoryItem As New FormattableTextBoxColumn

    '=================================================
    'Scanner Control Object
    '=================================================
    Private WithEvents m_intermecScanner As Intermec.DataCollection.BarcodeReader

    '=================================================
    'private procedure Scanner_Ini
    '=================================================
    'This procedure initializes the scanner, call it once in form load event. 
    '=================================================
    Private Sub Scanner_Ini()
        ' The reader object is the global g_ScannerIntermec, shared with the rest of the program.
        ' This form never creates or disposes it; it only attaches and detaches its own
        ' BarcodeRead handler.
        Me.m_intermecScanner = g_ScannerIntermec
        ' Subscribing here means every read while this form is open runs a search, until
        ' DisableScanner detaches the handler.
        Me.EnableScanner()

    End Sub

    '=================================================
    'Private procedure IntermecScanner_BarcodeRead
    '=================================================
    'This procedure gets called when a scan is read from the Intermec 760 module. 
    '=================================================
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, _
    ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs)
        Dim strBarcode As String = ""
        Try
            ' The scanned data serves as both item number and barcode, and passing True makes
            ' DoSearchItem use an exact match. Unlike a typed code, a scan skips the
            ' five-character minimum.
            strBarcode = bre.strDataBuffer
            DoSearchItem(strBarcode, strBarcode, True)

        Catch excError As Exception
            ' Errors are reported here rather than rethrown, so a failed search does not escape
            ' the reader's event.
            MsgBox("ScannerRead() : " & excError.ToString)
        Finally
        End Try

    End Sub
    '=====================================================
    'Property of Item name, ID, desc, Cost, QtyOnHand
    '=====================================================
    Public Property ItemInternalID() As String
        Get
            ItemInternalID = m_strItemInternalID
        End Get
        Set(ByVal Value As String)
            m_strItemInternalID = Value
        End Set
    End Property
    Public Property ItemBarcode() As String
        Get
            ItemBarcode = m_strItemBarcode
        End Get
        Set(ByVal Value As String)
            m_strItemBarcode = Value
        End Set
    End Property
    Public Property ItemNumber() As String
        Get
            ItemNumber = m_strItemNumber
        End Get
        Set(ByVal Value As String)
            m_strItemNumber = Value
        End Set
    End Property
    Public Property ItemDescription() As String
        Get
            ItemDescription = Me.m_strItemDescription
        End Get
        Set(ByVal Value As String)
            m_strItemDescription = Value
        End Set
    End Property
    Public Property ItemCost() As Decimal
        Get
            ItemCost = m_decItemCost
        End Get
        Set(ByVal Value As Decimal)
            m_decItemCost = Value
        End Set
    End Property
    Public Property ItemQtyOnHand() As Integer
        Get
            ItemQtyOnHand = m_intQtyOnHand
        End Get
        Set(ByVal Value As Integer)
            m_intQtyOnHand = Value
        End Set
    End Property
    Public Property ItemQtyOnOrder() As Integer
        Get
            ItemQtyOnOrder = m_intQtyOnOrder
        End Get
        Set(ByVal Value As Integer)
            m_intQtyOnOrder = Value
        End Set
    End Property
    Public Property ItemManufacturer() As String
        Get
            ItemManufacturer = m_strItemManufacturer
        End Get
        Set(ByVal Value As String)
            m_strItemManufacturer = Value
        End Set
    End Property
    Public Property InventoryItem() As Boolean
        Get
            ' True unless the selected row was flagged NonInventory, since btnSelect_Click stores
            ' the inverse of grid column 7.
            Return m_blnInventoryItem
        End Get
        Set(ByVal Value As Boolean)
            m_blnInventoryItem = Value
        End Set
    End Property
    '====================================================
    'Procedure Name: EnableScanner
    'Purpose: Enable Scanner
    '====================================================
    Private Sub EnableScanner()
        ' Select register handler based on type of device
        Select Case g_strDevice
            ' Intermec 
            Case "Intermec"
                ' Only the "Intermec" device string registers a handler; for any other g_strDevice
                ' value the form receives no scans. Each call adds one more subscription, so calls
                ' must stay paired with DisableScanner or a single scan would run the search
                ' twice.
                AddHandler m_intermecScanner.BarcodeRead, New BarcodeReadEventHandler(AddressOf Me.IntermecScanner_BarcodeRead)

        End Select

    End Sub

    '====================================================
    'Procedure Name: DisableScanner
    'Purpose: Disable Scanner
    '====================================================
    Private Sub DisableScanner()
        ' Select register handler based on type of device
        Select Case g_strDevice

            Case "Intermec"
                ' Removing by a new delegate works because delegates with the same target object
                ' and method are equal, so this detaches the subscription added in EnableScanner.
                RemoveHandler m_intermecScanner.BarcodeRead, New BarcodeReadEventHandler(AddressOf Me.IntermecScanner_BarcodeRead)

        End Select
    End Sub
    '====================================================
    'Procedure Name: InitialDataGridStyle
    'Purpose: Initialise DataGrid Style
    ' 
    '====================================================
    Private Sub InitialDataGridStyle()
        ' Grid columns are added in this order, which fixes the indexes btnSelect_Click reads: 0
        ' InternalID, 1 Qty, 2 QtyOnOrder, 3 ItemNumber, 4 Description, 5 Manufacturer, 6 Barcode,
        ' 7 NonInventory. Cost has no grid column, so it is read from the table instead.
        With m_colItemID
            .MappingName = "InternalID"
            .HeaderText = "ItemID"
            ' Width 0 keeps the internal ID out of sight while it still holds index 0 for
            ' btnSelect_Click.
            .Width = 0
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colItemID)

        With m_colQty
            .MappingName = "Qty"
            .HeaderText = "Qty"
            ' An empty quantity shows as 0; non-inventory rows also store 0 explicitly.
            .NullText = 0
            .Width = 50
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colQty)

        With m_colQtyOnOrder
            .MappingName = "QtyOnOrder"
            .HeaderText = "Qty. OnOrder"
            .NullText = 0
            .Width = 100
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colQtyOnOrder)

        With m_colItemNumber
            .MappingName = "ItemNumber"
            .HeaderText = "Item Number"
            .NullText = " "
            .Width = 90
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colItemNumber)

        With m_colDescription
            .MappingName = "Description"
            .HeaderText = "Description"
            .NullText = " "
            .Width = 150
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colDescription)

        With m_colManufacture
            .MappingName = "Manufacturer"
            .HeaderText = "Manufacturer"
            .NullText = " "
            .Width = 120
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colManufacture)

        With m_colBarcode
            .MappingName = "Barcode"
            .HeaderText = "Barcode"
            .NullText = " "
            .Width = 120
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colBarcode)

        With m_colNonInventoryItem
            .MappingName = "NonInventory"
            .HeaderText = "NonInventory Item"
            .NullText = True
            .Width = 120
        End With
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.m_colNonInventoryItem)

    End Sub

    '=================================================
    'Private Sub DoSearchItem(String, String, Boolean)
    '=================================================
    'This procedure will search item from NetSuite DB.
    '=================================================
    Private Sub DoSearchItem(ByVal strBarcode As String, _
                             ByVal strItemNumber As String, _
                             ByVal blnIsScanned As Boolean)

        Dim srch As ItemSearch
        Dim basic As ItemSearchBasic
        Dim result As SearchResult
        Dim nSearchPage As Integer
        Dim nSearchRow As Integer

        Dim invItem As InventoryItem
        Dim invLocations As InventoryItemLocations

        Dim drNew As DataRow
        Dim nonInvItem As NonInventoryResaleItem
        Dim strOperator As SearchStringFieldOperator
        Dim searchText As SearchStringField
        Dim searchBarcode As SearchStringField
        ' Set once the barcode retry has started, so the fallback search on mpn runs at most once
        ' per call.
        Dim blnRedo As Boolean = False


        Try
            ' Showing the status label and pumping messages lets it paint before the blocking web
            ' service call.
            Me.lblStatus.Visible = True
            Application.DoEvents()

            ' Cleared before the location check, so returning for a missing location still leaves
            ' the grid empty.
            Me.m_tbStock.Rows.Clear()

            ' Index 0 of the location list counts as no location chosen.
            If cboLocation.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Location.", "Warning")
                Return
            End If

            '-----------------------------------------------------
            'Step 1 : Set Search Pattern
            '-----------------------------------------------------
            If blnIsScanned Then
                ' A scan must match the whole item ID or mpn. A typed code matches any item whose
                ' value starts with it, for example "ABC12" finds both "ABC123" and "ABC12-X".
                strOperator = SearchStringFieldOperator.is
            Else
                strOperator = SearchStringFieldOperator.startsWith
            End If

            '=================================================
            'Step 2 : Search By Barcode or Item No
            '-------------------------------------------------
            '
            '=================================================
            '''#Search by Barcode or Item No
            srch = New ItemSearch
            searchText = New SearchStringField
            searchText.operator = strOperator
            searchText.operatorSpecified = True
            searchText.searchValue = strItemNumber

            searchBarcode = New SearchStringField
            searchBarcode.operator = strOperator
            searchBarcode.operatorSpecified = True
            searchBarcode.searchValue = strBarcode

            ' Both the item ID search and the mpn retry carry this filter, so only active items
            ' come back.
            Dim blnIsInActive As New SearchBooleanField
            blnIsInActive.searchValueSpecified = True
            blnIsInActive.searchValue = False

            basic = New ItemSearchBasic
            If strItemNumber.Length > 0 Then
                basic.itemId = searchText
                basic.isInactive = blnIsInActive
            End If
            srch.basic = basic

LoopPoint:
            ' The first pass searches on itemId; on the retry the same call runs with the mpn
            ' criteria that replaced srch.basic.
            result = clsNetSuite.SearchRecord(srch)

            ' A failed search shows a message and jumps to the display step. The table was already
            ' cleared, so the grid shows no rows and the count shows 0.
            If Not result.status.isSuccess Then
                MessageBox.Show("The item search was not successful.", "Error")
                GoTo ShowResult
            End If

            ' A retry happens only when the item ID search found nothing, no retry has run yet,
            ' and a barcode was given. For example, a scan with no itemId match repeats the search
            ' on mpn; if that also returns 0 records, blnRedo is True and control falls through to
            ' show the empty table.
            If result.totalRecords = 0 And Not (blnRedo) Then
                basic = New ItemSearchBasic
                If strBarcode.Length > 0 Then
                    ' The barcode is matched against the item's mpn field, which is also what
                    ' fills the Barcode column below.
                    basic.mpn = searchBarcode
                    basic.isInactive = blnIsInActive
                    srch.basic = basic
                    blnRedo = True
                    GoTo LoopPoint
                End If

            End If

            If result.totalRecords > 0 Then
                ' Each pass reads the current page's recordList, then fetches the next page into
                ' result. With totalPages 3, page 1's rows are added and page 2 fetched, then page
                ' 3; on the third pass pageIndex 3 is not below 3, so nothing more is fetched.
                For nSearchPage = 1 To result.totalPages

                    For nSearchRow = 0 To result.recordList.Length - 1

                        ' Inventory items and non-inventory resale items become rows; any other
                        ' record type in the results is skipped.
                        If TypeOf result.recordList(nSearchRow) Is InventoryItem Then
                            '------------------------------------------------------------------------------
                            'This Search Result is InventoryStockItem

                            invItem = DirectCast(result.recordList(nSearchRow), InventoryItem)

                            ' Only the stock line for the selected location is used, and Exit For
                            ' stops at the first match. An inventory item with no line for that
                            ' location adds no row at all.
                            For Each invLocations In invItem.locationsList.locations
                                If invLocations.locationId.internalId = Me.cboLocation.SelectedValue Then

                                    drNew = m_tbStock.NewRow
                                    drNew("InternalID") = invItem.internalId
                                    drNew("Barcode") = invItem.mpn
                                    drNew("ItemNumber") = invItem.itemId
                                    drNew("Description") = invItem.displayName
                                    drNew("Cost") = invItem.cost
                                    drNew("Qty") = invLocations.quantityOnHand
                                    drNew("QtyOnOrder") = invLocations.quantityOnOrder
                                    drNew("Manufacturer") = invItem.manufacturer
                                    ' NonInventory drives the red text in SetCellFormat and
                                    ' decides in btnSelect_Click whether the row may be edited.
                                    drNew("NonInventory") = False
                                    'Add New row to the Table
                                    m_tbStock.Rows.Add(drNew)
                                    Exit For
                                End If

                            Next

                        ElseIf TypeOf result.recordList(nSearchRow) Is NonInventoryResaleItem Then
                            '------------------------------------------------------------------------------
                            'This Search Result is NonInventoryItem

                            nonInvItem = DirectCast(result.recordList(nSearchRow), NonInventoryResaleItem)

                            drNew = m_tbStock.NewRow
                            drNew("InternalID") = nonInvItem.internalId
                            drNew("Barcode") = nonInvItem.mpn
                            drNew("ItemNumber") = nonInvItem.itemId
                            drNew("Description") = nonInvItem.displayName
                            drNew("Cost") = nonInvItem.cost
                            ' Non-inventory items carry no per-location stock here, so they are
                            ' listed for every location with both quantities 0.
                            drNew("Qty") = 0
                            drNew("QtyOnOrder") = 0
                            drNew("Manufacturer") = nonInvItem.manufacturer
                            drNew("NonInventory") = True
                            m_tbStock.Rows.Add(drNew)

                        End If
                    Next

                    If result.pageIndex < result.totalPages Then
                        ' Page numbers here are 1-based like nSearchPage, so page nSearchPage + 1
                        ' is the one after the page just processed.
                        result = clsNetSuite.SearchMoreRecord(result.searchId, _
                                                                  nSearchPage + 1)
                    End If

                Next

            End If

ShowResult:
            ' Reassigning the data source refreshes the grid with the rows added above, and the
            ' label shows the row count.
            Me.dgItem.DataSource = m_tbStock
            Me.lblTotalRecord.Text = Me.m_tbStock.Rows.Count.ToString

        Catch excError As Exception
            ' Any exception, including one from the service call, is shown and ends the search
            ' with whatever rows were already added to the table. Finally still hides the status
            ' label.
            MessageBox.Show(excError.Message, "Error")
        Finally
            Me.lblStatus.Visible = False
            Application.DoEvents()
        End Try
    End Sub


    ''' <summary>
    ''' The form opens in one of two modes. Select mode returns an item to the caller and locks the
    ''' location to strDefaultLocationID; edit mode lets the user change location and opens items in
    ''' frmItemEdit.
    ''' </summary>
    Public Sub New(ByVal blnSelect As Boolean, ByVal strDefaultLocationID As String)
        MyBase.New()
        InitializeComponent()
        Me.m_strDefaultLocationID = strDefaultLocationID
        Me.m_blnSelect = blnSelect
        If blnSelect Then
            Me.btnSelect.Text = "Select"
        Else
            Me.btnSelect.Text = "Edit"
        End If

        ' The location is locked in select mode, so the quantities returned belong to the default
        ' location.
        Me.cboLocation.Enabled = Not blnSelect

    End Sub

    Private Sub frmItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor

            '=================================================
            'Step 1 : Set Location ComboBox
            '-------------------------------------------------
            '
            '=================================================
            Me.cboLocation.DataSource = g_listLocation
            ' Location entries are shown by LocationName and identified by InternalID, which is
            ' the value DoSearchItem compares against each stock line's location.
            Me.cboLocation.DisplayMember = "LocationName"
            Me.cboLocation.ValueMember = "InternalID"
            ' Setting SelectedValue needs the data source and ValueMember already in place, so
            ' this comes last.
            Me.cboLocation.SelectedValue = Me.m_strDefaultLocationID

            '=================================================
            'Step 2 : Initialize Item List DataGrid
            '-------------------------------------------------
            'Declare in-memory data table.
            'Assign data table as DataGrid data source
            '=================================================
            m_tbStock = New DataTable("tbStock")
            ' The names must match the MappingName values in InitialDataGridStyle. Every column
            ' except NonInventory holds strings, so Cost and the quantities are stored as text and
            ' converted back when btnSelect_Click reads them.
            Me.m_tbStock.Columns.Add(New DataColumn("InternalID", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("Barcode", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("Description", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("Cost", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("Qty", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("QtyOnOrder", GetType(String)))
            Me.m_tbStock.Columns.Add(New DataColumn("Manufacturer", GetType(String)))
            ' Boolean so that SetCellFormat can test it with CBool and btnSelect_Click can invert
            ' it.
            Me.m_tbStock.Columns.Add(New DataColumn("NonInventory", GetType(Boolean)))

            '=================================================
            'Step 3 : Scanner Init
            '-------------------------------------------------
            Me.Scanner_Ini()

            '=================================================
            'Step 4 : DataGrid Setting
            '-------------------------------------------------
            Me.InitialDataGridStyle()
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            Me.dgItem.DataSource = m_tbStock

            '=================================================
            'Step 5 : Initialise Connection to NetSuite
            '-------------------------------------------------
            clsNetSuite.SetServicePreferences()

        Catch excError As Exception
            MessageBox.Show(excError.Message, "Error")

        Finally
            ' Restored in Finally so the wait cursor clears even if setup fails.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim strCode As String
        Try

            ' The code is trimmed before validation, so "  1234 " counts as 4 characters and is
            ' rejected.
            strCode = txtItemNo.Text.Trim
            '===========================================
            'Validate User Input Item No 
            '-------------------------------------------
            'Check Item No must have at least 5 characters
            '===========================================
            If strCode.Length < 5 Then
                MessageBox.Show("Please enter at least five characters for Code:", "Warning")
                Exit Sub
            End If

            ' The typed code goes in as both item number and barcode, and False gives a
            ' starts-with search.
            DoSearchItem(strCode, strCode, False)


        Catch excError As Exception
            MessageBox.Show(excError.Message, "Error")
        Finally
        End Try
    End Sub

    Private Sub btnInputItemID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputItemNo.Click
        ' The dialog opens prefilled with the current text, and only OK copies its value back.
        ' Using disposes it either way, and no search starts here.
        Using frmInput As New frmInputValue("Please enter Item No or Barcode:", txtItemNo.Text)
            If frmInput.ShowDialog = DialogResult.OK Then
                txtItemNo.Text = frmInput.InputValue
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing requires confirmation; answering No leaves the form open.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, _
            MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Dim blnScannerDisabled As Boolean = False

        ' CurrentRowIndex is -1 when the grid has no current row, such as after an empty search,
        ' so nothing happens.
        If Me.dgItem.CurrentRowIndex < 0 Then
            Exit Sub
        End If
        If m_blnSelect Then
            'Return the selected item and quantity on hand.
            'Close the form.
            Try
                ' Indexes follow the grid column order set in InitialDataGridStyle. The quantities
                ' are stored as strings and are converted to Integer on assignment.
                m_strItemInternalID = dgItem.Item(dgItem.CurrentRowIndex, 0).ToString
                m_intQtyOnHand = dgItem.Item(dgItem.CurrentRowIndex, 1)
                m_intQtyOnOrder = dgItem.Item(dgItem.CurrentRowIndex, 2)
                m_strItemNumber = dgItem.Item(dgItem.CurrentRowIndex, 3).ToString
                m_strItemDescription = dgItem.Item(dgItem.CurrentRowIndex, 4).ToString
                ' Cost is read from the table row at the same index because it has no grid column,
                ' and its string value is converted to Decimal.
                m_decItemCost = m_tbStock.Rows.Item(dgItem.CurrentRowIndex).Item("Cost")
                m_strItemManufacturer = dgItem.Item(dgItem.CurrentRowIndex, 5).ToString
                m_strItemBarcode = dgItem.Item(dgItem.CurrentRowIndex, 6).ToString
                ' NonInventory is inverted, so InventoryItem is True for rows that came from
                ' InventoryItem records.
                m_blnInventoryItem = Not dgItem.Item(dgItem.CurrentRowIndex, 7)

                ' Setting DialogResult closes the modally shown form and gives the caller OK to
                ' read the properties. Any failure above skips this and keeps the form open.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Catch excError As Exception
                MessageBox.Show(excError.Message)
            End Try

        Else
            Try


                ' Edit mode opens only inventory items; non-inventory rows get a warning instead.
                m_blnInventoryItem = Not dgItem.Item(dgItem.CurrentRowIndex, 7)
                'Edit item.
                'Call the Edit Form ... 
                If m_blnInventoryItem Then
                    ' The scanner is detached while the edit form is open, so scans are not turned
                    ' into searches on this form behind it. The flag makes Finally re-enable only
                    ' what was disabled here.
                    DisableScanner()
                    blnScannerDisabled = True
                    ' frmItemEdit receives the DataRow itself from m_tbStock, found by the grid's
                    ' current row index.
                    Using frm As New frmItemEdit(m_tbStock.Rows.Item(dgItem.CurrentRowIndex))
                        frm.ShowDialog()
                    End Using

                Else
                    MessageBox.Show("Non Inventory item is not allowed to edit.", "Warning")
                End If

            Catch excError As Exception
                MessageBox.Show(excError.Message)
            Finally
                If blnScannerDisabled Then
                    EnableScanner()
                End If

            End Try

        End If

    End Sub

    Private Sub frmItemList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Detaches this form's handler from the shared reader so later scans do not reach a
            ' closed form. Any error here is ignored, so closing is never blocked.
            DisableScanner()
        Catch excError As Exception

        End Try
    End Sub
    Private Sub m_colNonInventoryItem_SetCellFormat(ByVal sender As Object, ByVal e As DataGridCustomColumns.DataGridFormatCellEventArgs) Handles m_colNonInventoryItem.SetCellFormat, m_colBarcode.SetCellFormat, m_colItemNumber.SetCellFormat, m_colDescription.SetCellFormat, m_colItemID.SetCellFormat, m_colManufacture.SetCellFormat, m_colQty.SetCellFormat, m_colQtyOnOrder.SetCellFormat
        ' One handler serves all eight columns, so every cell in a row whose NonInventory value is
        ' True is drawn with the red brush, while other rows keep the default. e.Row is used as an
        ' index into m_tbStock.
        If CBool(Me.m_tbStock.Rows.Item(e.Row).Item("NonInventory")) Then
            e.ForeBrush = m_brushNonInventory
        End If
    End Sub

End Class
