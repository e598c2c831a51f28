' Looks up a purchase order by number through the NetSuite web service, shows its item lines and
' header details, and passes them on to a receiving form. The item table is built once in Load.
' Each search, whether started by the button or by a barcode scan, clears the table's rows and
' refills them. The scan handler is detached while a dialog or a search runs and reattached
' afterwards. The receive form is given the same table, PO record, PO number and location id.
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports System.ComponentModel

Public Class frmPOSearch

  ''' <summary>
  ''' Assigned from the shared reader in Scanner_Ini; its BarcodeRead handler is attached by hand,
  ''' and only when the device is "Intermec".
  ''' </summary>
  Private WithEvents m_intermecScanner As Intermec.DataCollection.BarcodeReader
  Private Sub Scanner_Ini()
    m_intermecScanner = g_ScannerIntermec

    Call EnableScanner()
  End Sub

  ''' <summary>
  ''' The scanned text becomes the PO number and runs the same search as the button. The handler is
  ''' removed for the search so that a scan picked up while DoEvents pumps messages cannot start a
  ''' nested search.
  ''' </summary>
  Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs)
    Dim strBarcodeData As String = ""

    Try
      strBarcodeData = bre.strDataBuffer

      txtPoNumber.Text = strBarcodeData

      Call DisableScanner()
      Call btnSearch_Click(Nothing, Nothing)
      Call EnableScanner()
    Catch ex As Exception
      MsgBox("ScannerRead() : " & ex.ToString)
    End Try
  End Sub

  ''' <summary>
  ''' Calls must alternate with DisableScanner: each call adds one more subscription, so two calls
  ''' in a row would make one scan run the handler twice.
  ''' </summary>
  Private Sub EnableScanner()
    Dim m_strDevice As String = g_strDevice

    If m_strDevice = "Intermec" Then
      AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
    End If
  End Sub
  Private Sub DisableScanner()
    Dim m_strDevice As String = g_strDevice

    If m_strDevice = "Intermec" Then
      RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
    End If
  End Sub

  ''' <summary>
  ''' Created in Load with all-string columns; the same instance is bound to the grid and handed to
  ''' frmPOReceive.
  ''' </summary>
  Private m_tbPOItemList As System.Data.DataTable
  ''' <summary>
  ''' Both are set only when a search finds a record; a failed search leaves the previous values in
  ''' place.
  ''' </summary>
  Private m_strPONumber As String
  Private m_netsuitePO As PurchaseOrder

  Private m_blnExpanded As Boolean = False

  Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
    Try
      lblStatus.Visible = True
      lblPOStatus.Text = ""
      lblLocation.Text = ""
      lblDepartment.Text = ""
      Application.DoEvents()

      ' Rows are cleared before the empty-input check, so a blank PO number leaves an empty grid
      ' and Receive disabled.
      m_tbPOItemList.Rows.Clear()
      btnReceive.Enabled = False

      Dim strPoNumber As String = txtPoNumber.Text.Trim
      If strPoNumber.Length = 0 Then
        MessageBox.Show("Please enter PO Number.", "Warning")
        Exit Sub
      End If
      m_strPONumber = strPoNumber

      Dim tranSearch As New TransactionSearch()

      Dim typeSearch As New SearchEnumMultiSelectField()
      typeSearch.operator = SearchEnumMultiSelectFieldOperator.anyOf
      typeSearch.operatorSpecified = True
      Dim strTypes(0) As String
      strTypes(0) = "_purchaseOrder"
      typeSearch.searchValue = strTypes

      Dim poSearch As New SearchStringField()
      poSearch.operator = SearchStringFieldOperator.is
      poSearch.operatorSpecified = True
      poSearch.searchValue = strPoNumber

      Dim tranBasic As New TransactionSearchBasic()
      tranBasic.type = typeSearch
      tranBasic.tranId = poSearch

      tranSearch.basic = tranBasic

      Dim sr As SearchResult = clsNetSuite.SearchRecord(tranSearch)

      ' A failed search or zero hits skips the fill, and the row-count check below then reports
      ' not found. Only the first returned record is used.
      If sr.status.isSuccess = True AndAlso sr.totalRecords > 0 Then
        Dim records() As Record = sr.recordList

        Dim po As PurchaseOrder
        po = records(0)
        m_netsuitePO = po

        For Each item As PurchaseOrderItem In po.itemList.item
          Dim iRow As DataRow = m_tbPOItemList.NewRow
          iRow("InternalID") = item.item.internalId
          iRow("Barcode") = item.item.name
          iRow("ItemNumber") = item.item.name
          iRow("Description") = item.description
          iRow("Quantity") = item.quantity
          iRow("Received") = item.quantityReceived
          ' Remaining is the ordered quantity minus the received quantity, for example 10 ordered
          ' and 4 received gives 6, stored as text.
          iRow("Remaining") = item.quantity - item.quantityReceived
          m_tbPOItemList.Rows.Add(iRow)
        Next

        lblPOStatus.Text = po.status

        Dim loc As RecordRef = m_netsuitePO.location
        If loc Is Nothing Then
          lblLocation.Text = "N/A"
          ' A PO without a location still passes an id of "1" to the receive form.
          lblLocationID.Text = "1"
        Else
          lblLocation.Text = loc.name
          lblLocationID.Text = loc.internalId
        End If

        Dim dept As RecordRef = m_netsuitePO.department
        If dept Is Nothing Then
          lblDepartment.Text = "N/A"
        Else
          lblDepartment.Text = dept.name
        End If
      End If

      gridView.DataSource = m_tbPOItemList
      lblTotalRecord.Text = m_tbPOItemList.Rows.Count.ToString

      ' Not-found is judged by the row count, so a PO that is found but has no item lines also
      ' shows "PO Number Not found!".
      If lblTotalRecord.Text = "0" Then
        lblPOStatus.Text = "PO Number Not found!"
        btnReceive.Enabled = False
      Else
        btnReceive.Enabled = True
      End If
    Catch ex As Exception
      MessageBox.Show(ex.Message, "Error")
    Finally
      lblStatus.Visible = False
      Application.DoEvents()
    End Try
  End Sub

  Private Sub btnInputPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputPO.Click
    Call DisableScanner()

    ' Only copies the entered value into the text box on OK; no search is run.
    Dim objForm As New frmInputValue("Please enter PO #:", txtPoNumber.Text)
    Try
      If objForm.ShowDialog = DialogResult.OK Then
        txtPoNumber.Text = objForm.InputValue
      End If
    Finally
      objForm.Dispose()
      objForm = Nothing
    End Try

    Call EnableScanner()
  End Sub

  Private Sub frmPOSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      '-- [tbPOItemList]
      m_tbPOItemList = New System.Data.DataTable("tbPOItemList")
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("InternalID", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("Barcode", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("ItemNumber", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("Description", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("Quantity", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("Received", GetType(System.String)))
      m_tbPOItemList.Columns.Add(New System.Data.DataColumn("Remaining", GetType(System.String)))
      ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
      gridView.DataSource = m_tbPOItemList

      Call clsNetSuite.SetServicePreferences()
      ' Runs last in Load, so the scan handler is attached only after the table and the service
      ' preferences are ready.
      Call Scanner_Ini()
    Catch ex As Exception
      MessageBox.Show(ex.Message, "Error")
    Finally
      Cursor.Current = Cursors.Default
    End Try
  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
      Me.Close()
    End If
  End Sub

  Private Sub btnReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceive.Click
    Call DisableScanner()
    ' The location id is read from the label, which holds the value set by the last successful
    ' search.
    Dim objForm As New frmPOReceive(m_strPONumber, m_tbPOItemList, m_netsuitePO, lblLocationID.Text.Trim)
    Try
      '-- show modal form.
      If objForm.ShowDialog = DialogResult.OK Then
        Me.Close()
      Else
        Call EnableScanner()
      End If
    Finally
      '-- release resource.
      objForm.Dispose()
      objForm = Nothing
    End Try
  End Sub

  Private Sub frmPOSearch_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
    Try
      ' Errors are swallowed so that detaching the handler can never block the form from closing.
      Call DisableScanner()
    Catch ex As Exception
    End Try
  End Sub

  Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
    ' Toggles between a collapsed grid (122 high at y 169) and an expanded grid (262 high at y
    ' 29), moving the toggle button with it.
    If m_blnExpanded = True Then
      btnExpand.Location = New Point(219, 145)
      btnExpand.Text = "^"
      gridView.Location = New Point(5, 169)
      gridView.Size = New Size(232, 122)
      gridView.BringToFront()
      m_blnExpanded = False
    Else
      btnExpand.Location = New Point(219, 3)
      btnExpand.Text = "v"
      gridView.Location = New Point(5, 29)
      gridView.Size = New Size(232, 262)
      gridView.BringToFront()
      m_blnExpanded = True
    End If
  End Sub
End Class
