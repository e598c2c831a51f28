' Looks up inventory items through the NetSuite web service, either from a typed code or a scanned
' barcode, and lists the items held at the chosen location. Load builds the location list and the
' m_tbStock table, then hooks the scanner. The Search button or a scan runs DoSearchItem, which
' refills m_tbStock and binds it to dgItem. Select copies the current row into the private fields,
' where the caller reads them through the properties, and sets DialogResult. Closing unhooks the
' scanner. Load has to run before any search, because DoSearchItem clears m_tbStock without
' checking it.
Imports Intermec.DataCollection
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmItemEditList

    ''' <summary>
    ''' Declared WithEvents but wired by hand through AddHandler, so scans reach this form only
    ''' after EnableScanner finds the device is "Intermec".
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader

    ''' <summary>
    ''' Built in Load with eight String columns. Each search clears and refills it, and dgItem shows
    ''' it.
    ''' </summary>
    Private m_tbStock As DataTable
    Private m_strItemInternalID As String
    Private m_strItemBarcode As String
    Private m_strItemNumber As String
    Private m_strItemDescription As String
    Private m_decItemCost As Decimal
    Private m_intQtyOnHand As Integer
    Private m_intQtyOnOrder As Integer
    Private m_strItemManufacturer As String
    ''' <summary>
    ''' Passed to the constructor and used in Load to preselect the location in cboLocation.
    ''' </summary>
    Private m_strDefaultLocationID As String

#Region "Scanner"

    ''' <summary>
    ''' Uses the shared reader g_ScannerIntermec. This runs in Load after m_tbStock exists, because
    ''' a scan goes straight to DoSearchItem, which clears that table.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec
        EnableScanner()
    End Sub

    ''' <summary>
    ''' The scanned text is passed as both item number and barcode, with exact matching. The search
    ''' tries the itemId first and falls back to the mpn field.
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As System.Object, ByVal bre As BarcodeReadEventArgs)
        Dim strBarcode As String = ""
        Try
            strBarcode = bre.strDataBuffer
            DoSearchItem(strBarcode, strBarcode, True)

        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString)
        End Try
    End Sub

#End Region

#Region "Parameters"

    ''' <summary>
    ''' Get or set the selected Item Internal ID
    ''' </summary>
    Public Property ItemInternalID() As String
        Get
            Return m_strItemInternalID
        End Get
        Set(ByVal Value As String)
            m_strItemInternalID = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the Barcode value of the selected row in btnSelect_Click.
    ''' </summary>
    Public Property ItemBarcode() As String
        Get
            Return m_strItemBarcode
        End Get
        Set(ByVal Value As String)
            m_strItemBarcode = Value
        End Set
    End Property


    ''' <summary>
    ''' Get or set the selected Item Nummer
    ''' </summary>
    Public Property ItemNumber() As String
        Get
            Return m_strItemNumber
        End Get
        Set(ByVal Value As String)
            m_strItemNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Get or set the Item's Description
    ''' </summary>
    Public Property ItemDescription() As String
        Get
            Return m_strItemDescription
        End Get
        Set(ByVal Value As String)
            m_strItemDescription = Value
        End Set
    End Property

    ''' <summary> 
    ''' Get or set the Item's cost
    ''' </summary>
    Public Property ItemCost() As Decimal
        Get
            Return m_decItemCost
        End Get
        Set(ByVal Value As Decimal)
            m_decItemCost = Value
        End Set
    End Property

    ''' <summary>
    ''' Get or set the Item's quantity On_Hand
    ''' </summary>
    Public Property ItemQtyOnHand() As Integer
        Get
            Return m_intQtyOnHand
        End Get
        Set(ByVal Value As Integer)
            m_intQtyOnHand = Value
        End Set
    End Property

    ''' <summary>
    ''' Get or set the Item's quantity On_Order
    ''' </summary>
    Public Property ItemQtyOnOrder() As Integer
        Get
            Return m_intQtyOnOrder
        End Get
        Set(ByVal Value As Integer)
            m_intQtyOnOrder = Value
        End Set
    End Property

    ''' <summary>
    ''' Get or set the Item's manufacturer
    ''' </summary>
    Public Property ItemManufacturer() As String
        Get
            Return m_strItemManufacturer
        End Get
        Set(ByVal Value As String)
            m_strItemManufacturer = Value
        End Set
    End Property
#End Region

#Region "Barcode"
    ''' <summary>
    ''' Any device name other than "Intermec" leaves no handler attached. Calling this twice adds
    ''' the handler twice, so each scan would run two searches; it must stay paired with
    ''' DisableScanner.
    ''' </summary>
    Private Sub EnableScanner()
        Dim strDevice As String = g_strDevice
        Select Case strDevice
            Case "Intermec"
                AddHandler Me.m_intermecScanner.BarcodeRead, AddressOf Me.IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub DisableScanner()
        Dim strDevice As String = g_strDevice
        Select Case strDevice
            Case "Intermec"
                RemoveHandler Me.m_intermecScanner.BarcodeRead, AddressOf Me.IntermecScanner_BarcodeRead
        End Select
    End Sub

    ''' <summary>
    ''' Fills m_tbStock with active items at the selected location. The first query matches itemId
    ''' against strItemNumber. If that finds nothing and strBarcode is not empty, a second query
    ''' matches mpn against strBarcode. Scans use "is" and typed codes use "startsWith". For
    ''' example, typing "ABC12" first asks for itemIds starting with ABC12, and then for mpns
    ''' starting with ABC12.
    ''' </summary>
    Private Sub DoSearchItem(ByVal strBarcode As String, ByVal strItemNumber As String, ByVal blnIsScanned As Boolean)
        Dim blnIsSearchedBarCode As Boolean = False
        Dim blnIsInactive As SearchBooleanField
        Dim SearchRecord As SearchResult
        Dim iPage As Integer
        Dim i As Integer
        Dim Rec() As Record
        Dim item As InventoryItem
        Dim itemLocation As InventoryItemLocations
        Dim newRow As DataRow

        Try
            Try
                ' Display please wait...
                lblStatus.Visible = True
                Application.DoEvents()

                ' Cleared before the location check, so the bound grid is emptied even when the
                ' search stops there.
                m_tbStock.Rows.Clear()

                ' Index 0 means no location has been picked. Exit Sub still passes through the
                ' outer Finally, which hides lblStatus.
                If cboLocation.SelectedIndex = 0 Then
                    MessageBox.Show("Please select a Location.", "Warning")
                    Exit Sub
                End If

                ' Search for the Inventory Item by Barcode or Item Number
                Dim ItemSearchBasic As ItemSearchBasic
                Dim Search As New ItemSearch
                Dim oSearchStringMPN As SearchStringField
                Dim oSearchStringItemNumber As SearchStringField
                Dim oSearchStringFieldOperator As SearchStringFieldOperator

                If blnIsScanned = True Then
                    oSearchStringFieldOperator = SearchStringFieldOperator.is
                Else
                    oSearchStringFieldOperator = SearchStringFieldOperator.startsWith
                End If

                oSearchStringItemNumber = New SearchStringField
                oSearchStringItemNumber.operator = oSearchStringFieldOperator
                oSearchStringItemNumber.searchValue = strItemNumber
                oSearchStringItemNumber.operatorSpecified = True

                oSearchStringMPN = New SearchStringField
                oSearchStringMPN.operator = oSearchStringFieldOperator
                oSearchStringMPN.searchValue = strBarcode
                oSearchStringMPN.operatorSpecified = True

                ' Both query passes attach this filter, so inactive items are never returned.
                blnIsInactive = New SearchBooleanField
                blnIsInactive.searchValue = False
                blnIsInactive.searchValueSpecified = True

                ItemSearchBasic = New ItemSearchBasic
                If strItemNumber.Length > 0 Then
                    ItemSearchBasic.itemId = oSearchStringItemNumber
                    ItemSearchBasic.isInactive = blnIsInactive
                End If

                Search.basic = ItemSearchBasic

                ' At most two calls are made. The mpn retry sets blnIsSearchedBarCode, so an empty
                ' second result leaves the loop through the Else branch. A failed status, a
                ' non-empty result, or an empty barcode also ends the loop.
                Do
                    SearchRecord = clsNetSuite.SearchRecord(Search)
                    If SearchRecord.status.isSuccess = False Then
                        MessageBox.Show("The item search was not successful.", "Error")
                        Exit Do
                    Else
                        'If SearchRecord is nothing by StrItemNumber, try to search by strBarcode
                        If SearchRecord.totalRecords = 0 And blnIsSearchedBarCode = False Then
                            ItemSearchBasic = New ItemSearchBasic
                            If strBarcode.Length > 0 Then
                                ItemSearchBasic.mpn = oSearchStringMPN
                                ' Search.basic holds the same object that the next line changes,
                                ' so isInactive still takes effect when it is set after the
                                ' assignment.
                                Search.basic = ItemSearchBasic
                                ItemSearchBasic.isInactive = blnIsInactive
                                blnIsSearchedBarCode = True
                            Else
                                Exit Do
                            End If
                        Else
                            Exit Do
                        End If
                    End If
                Loop

                ' Goes through every result page. With totalPages = 3, page 1 is read and page 2
                ' fetched, page 2 is read and page 3 fetched, and page 3 is read with no further
                ' fetch because pageIndex equals totalPages.
                If SearchRecord.status.isSuccess AndAlso SearchRecord.totalRecords > 0 Then
                    For iPage = 1 To SearchRecord.totalPages
                        Rec = SearchRecord.recordList
                        For i = 0 To Rec.Length - 1
                            ' Other record types in the result are skipped.
                            If TypeOf Rec(i) Is InventoryItem Then
                                item = Rec(i)
                                ' Only the first location whose internalId equals
                                ' cboLocation.SelectedValue adds a row; Exit For stops after it.
                                ' Each item gives at most one row, and an item not stocked at that
                                ' location gives none.
                                For Each itemLocation In item.locationsList.locations
                                    If itemLocation.locationId.internalId = cboLocation.SelectedValue Then
                                        newRow = m_tbStock.NewRow
                                        newRow("InternalID") = item.internalId
                                        newRow("Barcode") = item.mpn
                                        newRow("ItemNumber") = item.itemId
                                        newRow("Description") = item.displayName
                                        newRow("Cost") = item.cost
                                        newRow("Qty") = itemLocation.quantityOnHand
                                        newRow("QtyOnOrder") = itemLocation.quantityOnOrder
                                        newRow("Manufacturer") = item.manufacturer

                                        m_tbStock.Rows.Add(newRow)
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                        If (SearchRecord.pageIndex < SearchRecord.totalPages) Then
                            SearchRecord = clsNetSuite.SearchMoreRecord(SearchRecord.searchId, iPage + 1)
                        End If
                    Next
                End If

                ' lblTotalRecord shows the row count after the location filter, which can be lower
                ' than SearchRecord.totalRecords.
                dgItem.DataSource = m_tbStock
                lblTotalRecord.Text = m_tbStock.Rows.Count.ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error")
            End Try
        Finally
            ' Runs on every path, including errors and the early Exit Sub. DoEvents repaints so
            ' the hidden label disappears at once.
            lblStatus.Visible = False
            Application.DoEvents()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' strDefaultLocationID is only stored here. It is applied to the combobox in Load, once the
    ''' list is bound.
    ''' </summary>
    Public Sub New(ByVal strDefaultLocationID As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        m_strDefaultLocationID = strDefaultLocationID
    End Sub

    Private Sub frmItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor

            ' Bind locations to combobox
            cboLocation.DataSource = g_listLocation
            cboLocation.DisplayMember = "LocationName"
            cboLocation.ValueMember = "InternalID"
            ' Set after DataSource and ValueMember so that the value is matched against each
            ' location's InternalID.
            cboLocation.SelectedValue = m_strDefaultLocationID

            m_tbStock = New DataTable("tbStock")
            m_tbStock.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Barcode", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("ItemNumber", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Description", GetType(String)))
            ' Cost and the quantities are stored as String. btnSelect_Click converts them back
            ' with CType, which throws if a value is empty or not numeric.
            m_tbStock.Columns.Add(New DataColumn("Cost", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Qty", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("QtyOnOrder", GetType(String)))
            m_tbStock.Columns.Add(New DataColumn("Manufacturer", GetType(String)))

            ' Comes after m_tbStock is created, so the first scan finds the table ready.
            Scanner_Ini()

            clsNetSuite.SetServicePreferences()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim strItemNumber As String

        Try
            strItemNumber = txtItemNo.Text.Trim
            ' The trimmed text must have at least five characters. Exit Try skips the search, and
            ' the same text is used for both itemId and mpn with prefix matching.
            If strItemNumber.Length < 5 Then
                MessageBox.Show("Please enter at least five characters for Code:", "Warning")
                Exit Try
            End If
            DoSearchItem(strItemNumber, strItemNumber, False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub btnInputItemID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputItemNo.Click
        ' The dialog opens with the current text filled in, and only OK replaces it. Using
        ' disposes the dialog either way.
        Using frm As New frmInputValue("Please enter Item No or Barcode:", txtItemNo.Text)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtItemNo.Text = CType(frm.InputValue, String)
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim intResponse As Integer

        ' Answering Yes closes the form, which raises Closing and unhooks the scanner.
        intResponse = MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If intResponse = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' CurrentRowIndex is negative when the grid has no current row.
        If dgItem.CurrentRowIndex < 0 Then Exit Sub

        Try
            ' These indexes follow the grid's displayed columns, not the column order of
            ' m_tbStock, where column 1 is Barcode. Any change to the grid's column layout must be
            ' matched here.
            m_strItemInternalID = dgItem.Item(dgItem.CurrentRowIndex, 0).ToString
            m_intQtyOnHand = CType(dgItem.Item(dgItem.CurrentRowIndex, 1), Integer)
            m_intQtyOnOrder = CType(dgItem.Item(dgItem.CurrentRowIndex, 2), Integer)
            m_strItemNumber = dgItem.Item(dgItem.CurrentRowIndex, 3).ToString
            m_strItemDescription = dgItem.Item(dgItem.CurrentRowIndex, 4).ToString
            m_strItemManufacturer = dgItem.Item(dgItem.CurrentRowIndex, 5).ToString
            ' Barcode and Cost have no grid column, so they are read from the bound table's view.
            m_strItemBarcode = m_tbStock.DefaultView(dgItem.CurrentRowIndex)("Barcode").ToString
            ' If this or any earlier conversion throws, the error is shown and DialogResult is not
            ' set, so the form stays open.
            m_decItemCost = CType(m_tbStock.DefaultView(dgItem.CurrentRowIndex)("Cost"), Decimal)

            ' Setting DialogResult closes a form shown with ShowDialog. The caller then reads the
            ' chosen item through the properties.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes this form's handler from the shared reader, so later scans no longer call into it.
    ''' Errors are swallowed so they cannot block the close.
    ''' </summary>
    Private Sub frmItemList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            DisableScanner()
        Catch ex As Exception
        End Try
    End Sub
End Class
