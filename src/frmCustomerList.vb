' Searches customer records through the NetSuite web service by customer number, name or both, and
' lists the active matches in a grid backed by a three-column DataTable. A search starts either
' from the Search button or from a barcode read; a read puts the scanned text in the number box,
' clears the name box and calls the same click handler. Load builds the table and hooks the shared
' scanner, and Closing unhooks it. When the constructor shows the Select button, picking a row
' stores its three values in the public properties and sets DialogResult to OK.
Imports Intermec.DataCollection

Public Class frmCustomerList

    ''' <summary>
    ''' Declared WithEvents, but its handler is attached with AddHandler in EnableScanner rather
    ''' than with a Handles clause.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader

    Dim m_tbSource As DataTable
    Dim m_strInternalID As String
    Dim m_strCustomerNumber As String
    Dim m_strCustomerName As String
#Region " Scanner "
    ''' <summary>
    ''' Points the field at the shared g_ScannerIntermec reader before attaching the handler; Load
    ''' calls this once.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec

        EnableScanner()
    End Sub

    ''' <summary>
    ''' The name box is cleared first, so a scan always searches by customer number alone.
    ''' </summary>
    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, ByVal bre As Intermec.DataCollection.BarcodeReadEventArgs)
        Dim strBarCode As String = ""
        Try
            strBarCode = bre.strDataBuffer
            txtCustName.Text = ""
            txtCustNo.Text = strBarCode
            ' Passing Nothing is harmless because btnSearch_Click reads only the text boxes.
            btnSearch_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox("ScannerRead() : " + ex.ToString)
        End Try
    End Sub
#End Region

    Public Property InternalID() As String
        Get
            Return m_strInternalID
        End Get
        Set(ByVal Value As String)
            m_strInternalID = Value
        End Set
    End Property

    Public Property CustomerNumber() As String
        Get
            Return m_strCustomerNumber
        End Get
        Set(ByVal Value As String)
            m_strCustomerNumber = Value
        End Set
    End Property

    Public Property CustomerName() As String
        Get
            Return m_strCustomerName
        End Get
        Set(ByVal Value As String)
            m_strCustomerName = Value
        End Set
    End Property

    ''' <summary>
    ''' Attaches the handler only when g_strDevice is "Intermec"; on any other device scans are not
    ''' handled. Each AddHandler must be undone by DisableScanner, or the shared reader keeps
    ''' calling into this form after it closes.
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

    ''' <summary>
    ''' blnSelect controls only whether the Select button is visible.
    ''' </summary>
    Sub New(ByVal blnSelect As Boolean)
        InitializeComponent()
        btnSelect.Visible = blnSelect
    End Sub
    Private Sub frmCustomerList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

            m_tbSource = New DataTable("tbCustomer")
            m_tbSource.Columns.Add(New DataColumn("InternalID", GetType(System.String)))
            m_tbSource.Columns.Add(New DataColumn("CustomerNumber", GetType(System.String)))
            m_tbSource.Columns.Add(New DataColumn("CustomerName", GetType(System.String)))
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            dgItem.DataSource = m_tbSource

            Scanner_Ini()

            clsNetSuite.SetServicePreferences()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' lblStatus is shown and DoEvents is called so the label paints before the blocking web call.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            lblStatus.Visible = True
            System.Windows.Forms.Application.DoEvents()

            ' Rows are cleared before input is checked, so an empty search also empties the grid.
            m_tbSource.Rows.Clear()
            Dim strCustomerNo As String
            Dim strCustomerName As String
            strCustomerNo = txtCustNo.Text.Trim
            strCustomerName = txtCustName.Text.Trim
            If strCustomerNo.Length = 0 And strCustomerName.Length = 0 Then
                MessageBox.Show("Please enter at least Customer No or Name.", "Warning")
                Exit Sub
            End If

            Dim search As New com.netsuite.webservices.CustomerSearch

            Dim companyNameSearchField As New com.netsuite.webservices.SearchStringField
            companyNameSearchField.operator = com.netsuite.webservices.SearchStringFieldOperator.hasKeywords
            companyNameSearchField.operatorSpecified = True
            companyNameSearchField.searchValue = strCustomerName

            Dim customerNoSearchField As New com.netsuite.webservices.SearchStringField
            customerNoSearchField.operator = com.netsuite.webservices.SearchStringFieldOperator.hasKeywords
            customerNoSearchField.operatorSpecified = True
            customerNoSearchField.searchValue = strCustomerNo

            Dim notInactiveSearchField As New com.netsuite.webservices.SearchBooleanField
            notInactiveSearchField.searchValueSpecified = True
            ' isInactive is always set to False, so inactive customers never come back.
            notInactiveSearchField.searchValue = False

            Dim customerSearchBasic As New com.netsuite.webservices.CustomerSearchBasic
            customerSearchBasic.isInactive = notInactiveSearchField

            ' Only criteria that were typed are attached; with both filled, both must match.
            If strCustomerName.Length > 0 Then
                customerSearchBasic.companyName = companyNameSearchField
            End If

            If strCustomerNo.Length > 0 Then
                customerSearchBasic.entityId = customerNoSearchField
            End If

            search.basic = customerSearchBasic


            Dim searchResult As com.netsuite.webservices.SearchResult = clsNetSuite.SearchRecord(customerSearchBasic)

            If searchResult.status.isSuccess Then
                If searchResult.totalRecords > 0 Then
                    ' Page i's records are already in searchResult, and the next page is fetched
                    ' at the end of each pass. With totalPages = 3, pages 1, 2 and 3 are read, and
                    ' the fetch runs after pages 1 and 2 only, because pageIndex equals totalPages
                    ' on the last page.
                    For i As Integer = 1 To searchResult.totalPages

                        For Each record As Valtatia.Torbeno.com.netsuite.webservices.Record In searchResult.recordList
                            ' Records that are not Customer objects are skipped without any
                            ' message.
                            If (TypeOf record Is Valtatia.Torbeno.com.netsuite.webservices.Customer) Then
                                Dim oCustomer As Valtatia.Torbeno.com.netsuite.webservices.Customer = record
                                Dim tr As DataRow = m_tbSource.NewRow
                                tr.Item("InternalID") = oCustomer.internalId
                                tr.Item("CustomerNumber") = oCustomer.entityId
                                tr.Item("CustomerName") = oCustomer.companyName
                                m_tbSource.Rows.Add(tr)
                            End If
                        Next

                        If searchResult.pageIndex < searchResult.totalPages Then
                            searchResult = clsNetSuite.SearchMoreRecord(searchResult.searchId, i + 1)
                        End If
                    Next
                End If
            Else
                MessageBox.Show("The customer search was not successful.", "Error")
            End If

            ' lblTotalRecord shows the row count after the search, summed across every page read.
            dgItem.DataSource = m_tbSource
            lblTotalRecord.Text = m_tbSource.Rows.Count.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            ' Finally also runs after the early Exit Sub, so the label is hidden on every path.
            lblStatus.Visible = False
            System.Windows.Forms.Application.DoEvents()
        End Try
    End Sub

    Private Sub btnInputCustNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputCustNo.Click
        ' Using disposes the input dialog, and the text box changes only when that dialog returns
        ' OK.
        Using f As New frmInputValue("Please enter Customer No:", txtCustNo.Text)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtCustNo.Text = f.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputCustName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputCustName.Click
        Using f As New frmInputValue("Please enter Customer Name:", txtCustName.Text)
            If f.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtCustName.Text = f.InputValue
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Button1, Yes, is the default, so confirming takes a single key press.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' CurrentRowIndex is -1 when no row is current, and in that case nothing is selected.
        If dgItem.CurrentRowIndex < 0 Then
            Exit Sub
        End If
        Try
            ' Grid columns 0 to 2 follow the column order of the table built in Load.
            m_strInternalID = dgItem.Item(dgItem.CurrentRowIndex, 0).ToString
            m_strCustomerNumber = dgItem.Item(dgItem.CurrentRowIndex, 1).ToString
            m_strCustomerName = dgItem.Item(dgItem.CurrentRowIndex, 2).ToString
            ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
            ' caller.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception from unhooking the scanner is swallowed so that it cannot stop the form from
    ''' closing.
    ''' </summary>
    Private Sub frmItemList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            DisableScanner()
        Catch ex As Exception

        End Try
    End Sub
End Class
