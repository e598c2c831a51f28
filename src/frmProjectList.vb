' Lets the user look up jobs by job number or name, typed in, entered through a prompt dialog, or
' read from an Intermec barcode scan. Load builds an empty five-column table bound to the grid,
' hooks the shared scanner and sets the service preferences. A scan or the Search button then
' refills that table from a paged NetSuite job search. Select copies the current grid row into the
' public properties and closes the dialog with OK. Closing detaches the scan handler from the
' shared reader.
Imports Intermec.DataCollection
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmProjectList

#Region "Class variables"

    ''' <summary>
    ''' Points at the shared global reader, not a reader owned by this form, so the form must detach
    ''' its handler when it closes.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader

    ''' <summary>
    ''' Holds the search results shown in the grid; btnSelect_Click reads the grid by column
    ''' position in the order these columns are added on load.
    ''' </summary>
    Private m_tbSource As DataTable

    ''' <summary>
    ''' These hold the values of the chosen row and stay Nothing unless Select succeeds, so callers
    ''' should read them only after a DialogResult of OK.
    ''' </summary>
    Private m_strInternalID As String
    Private m_strJobNumber As String
    Private m_strJobName As String
    Private m_strDepartmentID As String
    Private m_strDepartmentName As String

#End Region

#Region "Scanner Functions"

    ''' <summary>
    ''' Must run before any scan can reach this form.
    ''' </summary>
    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec

        EnableScanner()

    End Sub

    Private Sub EnableScanner()
        ' Only the "Intermec" device gets a handler; any other device value leaves the form with
        ' no scanner input.
        Select Case g_strDevice
            Case "Intermec"
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select

    End Sub

    Private Sub DisableScanner()
        Select Case g_strDevice
            Case "Intermec"
                ' Pairs with the AddHandler in EnableScanner; without it the shared reader would
                ' keep invoking this form's handler after it closes.
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, _
            ByVal bre As BarcodeReadEventArgs)

        Dim strBarcodeData As String = ""

        Try
            strBarcodeData = bre.strDataBuffer

            ' Clearing the name makes the search use the scanned value as an exact job number
            ' only.
            txtJobName.Text = ""
            txtJobNo.Text = strBarcodeData

            ' Runs the search directly; the handler ignores its sender and event arguments, so
            ' passing Nothing is harmless.
            btnSearch_Click(Nothing, Nothing)

        Catch ex As Exception
            MsgBox("ScannerRead() : " + ex.ToString)
        End Try

    End Sub

#End Region

#Region "Get/Set Properties"

    Public Property InternalID() As String
        Get
            Return m_strInternalID
        End Get
        Set(ByVal v As String)
            m_strInternalID = v
        End Set
    End Property

    Public Property JobNumber() As String
        Get
            Return m_strJobNumber
        End Get
        Set(ByVal v As String)
            m_strJobNumber = v
        End Set
    End Property

    Public Property JobName() As String
        Get
            Return m_strJobName
        End Get
        Set(ByVal v As String)
            m_strJobName = v
        End Set
    End Property

    Public Property DepartmentID() As String
        Get
            Return m_strDepartmentID
        End Get
        Set(ByVal v As String)
            m_strDepartmentID = v
        End Set
    End Property

    Public Property DepartmentName() As String
        Get
            Return m_strDepartmentName
        End Get
        Set(ByVal v As String)
            m_strDepartmentName = v
        End Set
    End Property
#End Region

#Region "Search Item"

    ''' <summary>
    ''' The Select button is shown only when the argument is True.
    ''' </summary>
    Public Sub New(ByVal blnViewOnly As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        btnSelect.Visible = blnViewOnly
    End Sub

    Private Sub frmProjectList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Cursor.Current = Cursors.WaitCursor

            m_tbSource = New DataTable("tbJob")

            m_tbSource.Columns.Add(New DataColumn("InternalID", GetType(String)))
            m_tbSource.Columns.Add(New DataColumn("JobNumber", GetType(String)))
            m_tbSource.Columns.Add(New DataColumn("JobName", GetType(String)))
            m_tbSource.Columns.Add(New DataColumn("DepartmentID", GetType(String)))
            m_tbSource.Columns.Add(New DataColumn("DepartmentName", GetType(String)))
            ' Bound while empty: a grid with no data source throws under Mono when it loses focus.
            dgItem.DataSource = m_tbSource

            Scanner_Ini()

            ' Called once per form load, before any search goes through the clsNetSuite helpers.
            clsNetSuite.SetServicePreferences()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        Try
            lblStatus.Visible = True
            ' Lets the status label paint before the search call blocks the UI thread.
            Application.DoEvents()
            ' Clearing first means a failed or empty search leaves the grid empty and the count at
            ' 0.
            m_tbSource.Rows.Clear()

            Dim strJobNumber As String = txtJobNo.Text.Trim
            Dim strJobName As String = txtJobName.Text.Trim

            ' Exit Try still runs the Finally block, so the status label is hidden again.
            If strJobNumber.Length = 0 And strJobName.Length = 0 Then
                MessageBox.Show("Please enter at least Job No or Name.", "Warning")
                Exit Try
            End If

            Dim netsuiteJobSearch As New JobSearch()

            Dim nameSearch As New SearchStringField()
            nameSearch.operator = SearchStringFieldOperator.hasKeywords
            nameSearch.operatorSpecified = True
            nameSearch.searchValue = strJobName

            Dim jobNumberSearch As New SearchStringField()
            jobNumberSearch.operator = SearchStringFieldOperator.is
            jobNumberSearch.operatorSpecified = True
            jobNumberSearch.searchValue = strJobNumber

            Dim fIsInactive As New SearchBooleanField
            fIsInactive.searchValueSpecified = True
            fIsInactive.searchValue = False

            Dim jobSearchBasic As New JobSearchBasic
            jobSearchBasic.isInactive = fIsInactive

            ' When both fields are filled, the job-number field replaces the name field on the
            ' next line. The search then matches the exact number and ignores the name.
            If strJobName.Length > 0 Then jobSearchBasic.entityId = nameSearch
            If strJobNumber.Length > 0 Then jobSearchBasic.entityId = jobNumberSearch

            netsuiteJobSearch.basic = jobSearchBasic

            ' Inactive jobs are filtered out by the isInactive = False criterion set above.
            Dim srJob As SearchResult = clsNetSuite.SearchRecord(jobSearchBasic)
            If srJob.status.isSuccess AndAlso srJob.totalRecords > 0 Then
                Dim i, j As Integer

                ' Pages are handled in order. After page i's records are added, page i + 1 is
                ' fetched into srJob, so the next pass reads the new recordList. For example, with
                ' totalPages = 3, pages 2 and 3 are fetched after passes 1 and 2, and pass 3
                ' fetches nothing.
                For i = 1 To srJob.totalPages
                    Dim recordList As Record() = srJob.recordList

                    For j = 0 To recordList.Length - 1
                        ' Records of any other type in the list are skipped.
                        If TypeOf recordList(j) Is Job Then
                            Dim netsuiteJob As Job = CType(recordList(j), Job)
                            Dim myRow As DataRow = m_tbSource.NewRow()

                            myRow("InternalID") = netsuiteJob.internalId
                            myRow("JobNumber") = netsuiteJob.entityId
                            myRow("JobName") = netsuiteJob.companyName

                            ' "-1" and an empty name stand for no department when the job has no
                            ' matching custom field.
                            myRow("DepartmentID") = "-1"
                            myRow("DepartmentName") = ""

                            If Not (netsuiteJob.customFieldList Is Nothing) Then
                                For Each netsuiteCustomFieldRef As CustomFieldRef In netsuiteJob.customFieldList
                                    Dim netsuiteCustomField As SelectCustomFieldRef = TryCast(netsuiteCustomFieldRef, SelectCustomFieldRef)
                                    ' The script id is compared after trimming and lower-casing,
                                    ' so case and surrounding spaces do not matter. Only the first
                                    ' matching select field is used.
                                    If Not (netsuiteCustomField Is Nothing) AndAlso netsuiteCustomField.scriptId.Trim.ToLower = "custentity_department" Then
                                        myRow("DepartmentID") = netsuiteCustomField.value.internalId
                                        myRow("DepartmentName") = netsuiteCustomField.value.name
                                        Exit For
                                    End If
                                Next
                            End If

                            m_tbSource.Rows.Add(myRow)

                        End If
                    Next
                    If srJob.pageIndex < srJob.totalPages Then
                        srJob = clsNetSuite.SearchMoreRecord(srJob.searchId, i + 1)
                    End If
                Next
            ElseIf Not srJob.status.isSuccess Then
                MessageBox.Show("The job search was not successful.", "Error")
            End If

            ' Re-assigning the same table makes the grid show the refreshed rows.
            dgItem.DataSource = m_tbSource
            lblTotalRecord.Text = m_tbSource.Rows.Count.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            lblStatus.Visible = False
            Application.DoEvents()
        End Try
    End Sub

    Private Sub btnInputJobNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputJobNo.Click
        Using frm As New frmInputValue("Please enter Job No:", txtJobNo.Text)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtJobNo.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputJobName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputJobName.Click
        Using frm As New frmInputValue("Please enter Job Name:", txtJobName.Text)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtJobName.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' A negative index means no row is current, for example when the grid is empty.
        If dgItem.CurrentRowIndex < 0 Then
            Exit Sub
        End If
        Try
            ' Column indexes 0 to 4 follow the column order built in the Load handler; reordering
            ' those columns would fill the wrong properties.
            m_strInternalID = dgItem.Item(dgItem.CurrentRowIndex, 0).ToString
            m_strJobNumber = dgItem.Item(dgItem.CurrentRowIndex, 1).ToString
            m_strJobName = dgItem.Item(dgItem.CurrentRowIndex, 2).ToString
            m_strDepartmentID = dgItem.Item(dgItem.CurrentRowIndex, 3).ToString
            m_strDepartmentName = dgItem.Item(dgItem.CurrentRowIndex, 4).ToString
            ' Setting DialogResult closes a modal dialog and tells the caller the properties are
            ' filled.
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#End Region

    Private Sub frmItemList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Errors are swallowed so that a failure to detach never stops the form from closing.
            DisableScanner()
        Catch ex As Exception
        End Try
    End Sub

End Class
