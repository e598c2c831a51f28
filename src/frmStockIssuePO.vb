' The form posts one NetSuite inventory adjustment for the items handed in at construction,
' turning each row's quantity into a negative adjustment. Load copies those rows into a private
' table, binds the location and department combos to global lists, and then sets the default
' location, which narrows the departments by name prefix. Customer and job come from pick dialogs
' that store internal IDs in fields. A job is accepted only if its department is in the department
' list currently shown. Save refuses combo index 0, builds one adjustment line per row with a
' shared location and department, and sends it through clsNetSuite.AddRecord.
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmStockIssuePO

    Dim m_tbIssueItemList As DataTable
    ''' <summary>
    ''' Only read during Load, to copy its rows into m_tbIssueItemList; later edits and the save use
    ''' the private copy.
    ''' </summary>
    Dim m_tbItemList As DataTable '--Warning!!! This datatable should be carefully used, it is a shared datatable
    ''' <summary>
    ''' Selects the receive account instead of the issue account in btnSave_Click.
    ''' </summary>
    Dim m_blnStockReceive As Boolean

    Dim m_strCustomerInternalID As String = ""
    Dim m_strJobInternalID As String = ""
    Dim m_blnExpanded As Boolean = False
    ''' <summary>
    ''' True while the location combo's DataSource is assigned, so that
    ''' cboLocation_SelectedIndexChanged ignores the events binding raises before DisplayMember and
    ''' ValueMember are set.
    ''' </summary>
    Dim m_blnLocationIsBinding As Boolean = False
    Dim m_strDepartmentIDRelateToJob As String = ""
    Dim m_strPONumber As String = ""

    ''' <summary>
    ''' strPONumber becomes the memo of every adjustment line. tbItemList must have InternalID,
    ''' ItemNumber, Description and Quantity columns.
    ''' </summary>
    Public Sub New(ByVal strPONumber As String, ByVal tbItemList As DataTable)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        Me.m_tbItemList = tbItemList
        m_strPONumber = strPONumber
    End Sub

    Private Sub frmStockIssuePO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.dtpTranDate.Value = DateTime.Now
            clsNetSuite.SetServicePreferences()

            m_tbIssueItemList = New DataTable("tbItemList")

            m_tbIssueItemList.Columns.Add(New DataColumn("InternalID", GetType(System.String)))
            m_tbIssueItemList.Columns.Add(New DataColumn("ItemNumber", GetType(System.String)))
            m_tbIssueItemList.Columns.Add(New DataColumn("Description", GetType(System.String)))
            ' Kept as text because Load builds the value by prefixing a minus sign; btnSave_Click
            ' converts it back with CDbl.
            m_tbIssueItemList.Columns.Add(New DataColumn("AdjustQtyBy", GetType(System.String)))


            Dim r As DataRow

            'Location combo box binding here
            m_blnLocationIsBinding = True
            cboLocation.DataSource = mdlDeclaration.g_listLocation
            cboLocation.DisplayMember = "LocationName"
            cboLocation.ValueMember = "InternalID"
            m_blnLocationIsBinding = False

            'By default, department combo box will shows all the Department
            cboDepartment.DataSource = mdlDeclaration.g_listDepartment
            cboDepartment.DisplayMember = "DepartmentName"
            cboDepartment.ValueMember = "InternalID"
            ' Department starts at index 0. Setting the location on the next line fires
            ' SelectedIndexChanged with the binding flag already off, so the department list is
            ' refiltered for that location.
            cboDepartment.SelectedIndex = 0
            cboLocation.SelectedValue = mdlDeclaration.g_strLocationInteralID
            For Each r In m_tbItemList.Rows
                ' A Quantity of 5 becomes the text "-5", which the save turns into adjustQtyBy -5.
                m_tbIssueItemList.Rows.Add(r("InternalID"), r("ItemNumber"), r("Description"), "-" & r("Quantity"))
            Next
            gridView.DataSource = m_tbIssueItemList
            ' The row count is an Integer assigned to Text and relies on implicit conversion.
            lblTotalRecord.Text = m_tbIssueItemList.Rows.Count

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnInputCust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputCust.Click
        Using fCusList As New frmCustomerList(True)
            If fCusList.ShowDialog = Windows.Forms.DialogResult.OK Then
                m_strCustomerInternalID = fCusList.InternalID
                txtCustomerNumber.Text = fCusList.CustomerName
            End If
        End Using
    End Sub

    Private Sub btnInputJobNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputJobNo.Click
        Using fProject As New frmProjectList(True)
            If (fProject.ShowDialog = Windows.Forms.DialogResult.OK) Then
                ' This is whatever list the department combo holds now, so after a location change
                ' it is the prefix-filtered list, not the full global list.
                Dim tmpList As List(Of clsDepartmentEntity) = CType(cboDepartment.DataSource, List(Of clsDepartmentEntity))
                Dim tmpDepartmentList As New List(Of clsDepartmentEntity)
                tmpDepartmentList = tmpList.FindAll(Function(col As clsDepartmentEntity) col.InternalID = fProject.DepartmentID)
                ' No match means the job's department was filtered out by the chosen location. The
                ' job is then not stored, and any earlier job choice is kept.
                If tmpDepartmentList.Count = 0 Then
                    MessageBox.Show("The department " & fProject.DepartmentName & " relates to this job does not belong to selected location. Please change the location first.", "Error")
                    Exit Sub
                Else
                    m_strJobInternalID = fProject.InternalID
                    txtJobNo.Text = fProject.JobName
                    cboDepartment.SelectedValue = fProject.DepartmentID
                End If
            End If
        End Using
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim strToID As String
            Dim strFromID As String
            strToID = Me.m_strCustomerInternalID
            strFromID = Me.m_strJobInternalID
            lblStatus.Visible = True
            ' Lets the status label paint before the blocking web call. An Exit Sub inside the Try
            ' still runs the Finally, which hides it again.
            Windows.Forms.Application.DoEvents()

            ' Index 0 in either combo counts as no choice. A location outside the handled names
            ' disables the department combo and forces it to 0, so such a save stops at the
            ' department check.
            If Me.cboLocation.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Location.", "Warning")
                Exit Sub
            End If

            If Me.cboDepartment.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Department.", "Warning")
                Exit Sub
            End If

            Dim objInventoryAdjustment As New com.netsuite.webservices.InventoryAdjustment
            objInventoryAdjustment.tranDateSpecified = True
            ' The picker value is local time and is converted to UTC before sending.
            objInventoryAdjustment.tranDate = CDate(Me.dtpTranDate.Value).ToUniversalTime()
            '======Account ==== Start =======
            Dim objRecordRef As New com.netsuite.webservices.RecordRef
            objRecordRef.typeSpecified = True
            objRecordRef.type = com.netsuite.webservices.RecordType.account
            If m_blnStockReceive Then
                objRecordRef.internalId = g_strNetSuiteAdjInventotyStockReceiveAccID
            Else
                objRecordRef.internalId = g_strNetSuiteAdjInventotyStockIssueAccID
            End If

            objInventoryAdjustment.account = objRecordRef
            '======Account ==== END =========
            '======Custome List START========
            Dim jobNumber As New com.netsuite.webservices.SelectCustomFieldRef
            jobNumber.internalId = "2629"
            jobNumber.scriptId = "custbody_torbeno_boajobno"
            Dim valCHK As New com.netsuite.webservices.ListOrRecordRef
            valCHK.internalId = strFromID
            valCHK.typeId = "-7"
            jobNumber.value = valCHK
            Dim customFieldList As New List(Of com.netsuite.webservices.CustomFieldRef)
            customFieldList.Add(jobNumber)
            objInventoryAdjustment.customFieldList = customFieldList.ToArray()
            '======Custome List END========
            '======To == START ==
            If strToID.Length > 0 Then
                Dim objRecordRef4 As New com.netsuite.webservices.RecordRef
                objRecordRef4.internalId = strToID
                objRecordRef4.type = com.netsuite.webservices.RecordType.customer
                objRecordRef4.typeSpecified = True
                objInventoryAdjustment.customer = objRecordRef4
            End If

            ' These location and department reference objects are reused by every line and by the
            ' header, so all lines post to the same place.
            Dim objRecordRef3 As New com.netsuite.webservices.RecordRef
            objRecordRef3.type = com.netsuite.webservices.RecordType.location
            objRecordRef3.typeSpecified = True
            objRecordRef3.internalId = Me.cboLocation.SelectedValue

            Dim objRecordRef30 As New com.netsuite.webservices.RecordRef
            objRecordRef30.type = com.netsuite.webservices.RecordType.department
            objRecordRef30.typeSpecified = True
            objRecordRef30.internalId = Me.cboDepartment.SelectedValue
            '==== To END=====

            Dim lstAdjList As New Generic.List(Of com.netsuite.webservices.InventoryAdjustmentInventory)
            For Each objRow As DataRow In Me.m_tbIssueItemList.Rows
                Dim objInventoryAdjustmentInventory As New com.netsuite.webservices.InventoryAdjustmentInventory
                Dim objRecordRef1 As New com.netsuite.webservices.RecordRef
                objRecordRef1.type = com.netsuite.webservices.RecordType.inventoryItem

                objRecordRef1.typeSpecified = True
                ' The item is always sent as an inventoryItem, whatever kind of item the row came
                ' from.
                objRecordRef1.internalId = objRow("InternalID")

                objInventoryAdjustmentInventory.item = objRecordRef1
                objInventoryAdjustmentInventory.location = objRecordRef3
                objInventoryAdjustmentInventory.department = objRecordRef30
                objInventoryAdjustmentInventory.adjustQtyBySpecified = True
                ' CDbl throws on text that does not parse, and the Catch below reports it; nothing
                ' is sent in that case.
                objInventoryAdjustmentInventory.adjustQtyBy = CDbl(objRow("AdjustQtyBy"))
                objInventoryAdjustmentInventory.memo = m_strPONumber

                lstAdjList.Add(objInventoryAdjustmentInventory)
            Next

            Dim objInventoryAdjustmentInventoryList As New com.netsuite.webservices.InventoryAdjustmentInventoryList
            ' An empty item table gives an empty line array. The request is still sent.
            objInventoryAdjustmentInventoryList.inventory = lstAdjList.ToArray


            objInventoryAdjustment.adjLocation = objRecordRef3
            objInventoryAdjustment.department = objRecordRef30
            objInventoryAdjustment.inventoryList = objInventoryAdjustmentInventoryList
            objInventoryAdjustment.memo = "Created By: " & g_strEmployeeName


            ' On success, setting DialogResult to OK closes the form when it is shown with
            ' ShowDialog, and the caller sees OK. On failure the form stays open so the user can
            ' retry.
            Dim objWriteResponse As WriteResponse = clsNetSuite.AddRecord(objInventoryAdjustment)
            If objWriteResponse.status.isSuccess = True Then
                MessageBox.Show("Save successfully!", "Information")
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                ' Only the first status detail is shown, even when the response carries several.
                MessageBox.Show(objWriteResponse.status.statusDetail(0).message.ToString(), "Information")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            lblStatus.Visible = False
            Windows.Forms.Application.DoEvents()
        End Try
    End Sub

    Private Sub frmStockIssuePO_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Toggles between two grid layouts that both end at y 291. Collapsed runs from 192 + 99, with
    ''' the button just above the grid. Expanded runs from 29 + 262, with the button moved to the
    ''' top. BringToFront keeps the enlarged grid over the controls it covers.
    ''' </summary>
    Private Sub btnExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        If m_blnExpanded = True Then
            btnExpand.Location = New Point(219, 167)
            btnExpand.Text = "^"
            gridView.Location = New Point(5, 192)
            gridView.Size = New Size(232, 99)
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

    Private Sub cboLocation_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboLocation.SelectedIndexChanged
        'Modify Items
        If m_blnLocationIsBinding = False Then
            Dim lngIndex As Integer = 0
            Dim lstDepartment As New Generic.List(Of clsDepartmentEntity) 'Need list for department combo box
            ' Chooses the department filter by the location's display text, so renaming a location
            ' in the global list changes which branch runs.
            Select Case cboLocation.Text
                Case "TORBENO Red"
                    ' The entry with InternalID "-1" is kept in every filtered list alongside the
                    ' prefix matches.
                    lstDepartment = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("X") Or col.InternalID = "-1")
                    Me.cboDepartment.Enabled = True
                    lngIndex = 1
                Case "Commercial"
                    lstDepartment = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("C") Or col.InternalID = "-1")
                    Me.cboDepartment.Enabled = True
                    lngIndex = 1
                Case "Perth"
                    ' Perth keeps every department not starting with "A" and leaves lngIndex at 0,
                    ' so the user must pick a department before saving.
                    lstDepartment = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) (Not col.DepartmentName.StartsWith("A")) Or col.InternalID = "-1")
                    Me.cboDepartment.Enabled = True
                Case "Residential"
                    lstDepartment = g_listDepartment.FindAll(Function(col As clsDepartmentEntity) col.DepartmentName.StartsWith("R") Or col.InternalID = "-1")
                    Me.cboDepartment.Enabled = True
                    lngIndex = 3
                Case Else
                    ' This branch leaves the previous DataSource in place and only resets and
                    ' disables the combo.
                    Me.cboDepartment.SelectedIndex = 0
                    Me.cboDepartment.Enabled = False
                    Exit Sub
            End Select
            ' Rebinding resets the selection, so SelectedIndex is set after the members. The
            ' filtered list must hold more than lngIndex entries; Residential, for example, needs
            ' at least four, or setting the index throws.
            cboDepartment.DataSource = lstDepartment
            cboDepartment.DisplayMember = "DepartmentName"
            cboDepartment.ValueMember = "InternalID"
            cboDepartment.SelectedIndex = lngIndex
        End If
    End Sub

End Class
