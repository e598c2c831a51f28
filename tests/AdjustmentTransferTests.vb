Imports Valtatia.Torbeno
Imports Valtatia.Torbeno.com.netsuite.webservices

''' <summary>Jobs 6, 7 and 9: stock issue, stock receive (frmStockAdjustment) and stock transfer.</summary>
<Collection("Program")>
Public Class AdjustmentTransferTests

    ''' <summary>
    ''' PERTH follows TestData.LocationID, the location that every test in this class logs in to
    ''' except the department filter test. Each save is checked against these internal IDs by
    ''' reading on-hand quantities before and after it.
    ''' </summary>
    Private Const PERTH As String = TestData.LocationID
    Private Const BRISBANE As String = "5"
    Private Const CABLE_RED As String = "101"
    Private Const CABLE_BLK As String = "102"
    Private Const CONDUIT As String = "111"
    Private Const GPO As String = "109"

    ''' <summary>
    ''' Issue mode (constructor argument False) picks a customer and a job through their list
    ''' dialogs. It adds two lines by scan and one through the item list, removes the second line,
    ''' then checks the stored adjustment and that stock at PERTH fell by exactly the quantities
    ''' kept.
    ''' </summary>
    <Fact>
    Public Sub StockIssuePostsNegativeQuantitiesWithCustomerAndJobToTheIssueAccount()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   ' The issue account ID is a global that the save reads. The test sets it here
                   ' and calls Program.LoadConfiguration at the end, so later tests start from the
                   ' configured value again.
                   g_strNetSuiteAdjInventotyStockIssueAccID = "475"
                   ' Baselines are read before the form opens, so the assertions check changes in
                   ' stock rather than absolute amounts that other tests also move.
                   Dim dblRed As Double = OnHand(CABLE_RED, PERTH), dblConduit As Double = OnHand(CONDUIT, PERTH)
                   Using d As New Dialogs
                       ' The handlers are registered in the order the dialogs are expected to
                       ' open: customer list, job list, two quantity prompts for the two scans,
                       ' then the item list and its quantity prompt.
                       d.On(Of frmCustomerList)(Sub(f)
                                                    ' Focusing the grid before it has rows, then the
                                                    ' search button, checks that a tap on an empty list
                                                    ' raises nothing.
                                                    TapEmptyList(f.dgItem, f.btnSearch)
                                                    f.txtCustNo.Text = "C1004"
                                                    f.btnSearch.PerformClick()
                                                    f.btnSelect.PerformClick()
                                                End Sub)
                       d.On(Of frmProjectList)(Sub(f)
                                                   TapEmptyList(f.dgItem, f.btnSearch)
                                                   f.txtJobNo.Text = "J2005"
                                                   f.btnSearch.PerformClick()
                                                   f.btnSelect.PerformClick()
                                               End Sub)
                       ' A quantity of 2 goes with the first scanned line. A quantity of 4 goes
                       ' with the second, which is removed before the save, so it never posts.
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "2"))
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "4"))
                       d.On(Of frmItemList)(Sub(f)
                                                f.txtItemNo.Text = "CONDUIT-20"
                                                f.btnSearch.PerformClick()
                                                f.btnSelect.PerformClick()
                                            End Sub)
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "10"))
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    TapEmptyList(f.gridView, f.btnInputCust)
                                    f.btnInputCust.PerformClick()
                                    f.btnInputJobNo.PerformClick()
                                    ' Once the customer and job are picked, the department combo
                                    ' is expected to hold "51". That same value must come back as
                                    ' the adjustment's department.
                                    Assert.Equal("51", f.cboDepartment.SelectedValue)
                                    Scan("9310001000011")
                                    Scan("9310001000028")
                                    f.btnAddItem.PerformClick()
                                    ' Remove tapped on the second line while the first is current.
                                    Tap(f.gridView, 1, 2)
                                    ' The removal confirmation is the first recorded message, and
                                    ' its text ends with the item number and description of the
                                    ' tapped line, not the current one.
                                    Assert.EndsWith("CABLE-2.5-BLK - Cable TPS 2.5mm Black 100m", d.Messages(0))
                                    f.btnSave.PerformClick()
                                End Sub)
                       ' LastMessage is used because the removal confirmation was recorded earlier
                       ' in the same session.
                       Assert.Equal("Save successfully!", d.LastMessage)
                   End Using
                   ' The adjustment read back must carry the issue account, the customer and job
                   ' internal IDs that C1004 and J2005 are expected to resolve to, the login
                   ' location and the department.
                   Dim ia As InventoryAdjustment = LastAdjustment()
                   Assert.Equal("475", ia.account.internalId)
                   Assert.Equal("404", ia.customer.internalId)
                   ' The job is carried as the first entry of customFieldList, a select reference,
                   ' not as a standard field of the adjustment.
                   Assert.Equal("505", CType(ia.customFieldList(0), SelectCustomFieldRef).value.internalId)
                   Assert.Equal(PERTH, ia.adjLocation.internalId)
                   Assert.Equal("51", ia.department.internalId)
                   ' Issue negates the entered quantities in line order: entries 2 and 10 post as
                   ' -2 and -10, and the removed line adds nothing.
                   Assert.Equal(New Double() {-2, -10}, ia.inventoryList.inventory.Select(Function(l) l.adjustQtyBy).ToArray)
                   Assert.Equal(dblRed - 2, OnHand(CABLE_RED, PERTH))
                   Assert.Equal(dblConduit - 10, OnHand(CONDUIT, PERTH))
                   Program.LoadConfiguration()
               End Sub)
    End Sub

    ''' <summary>
    ''' Receive mode (constructor argument True) hides the customer button, posts positive
    ''' quantities to the receive account and leaves the customer unset.
    ''' </summary>
    <Fact>
    Public Sub StockReceivePostsPositiveQuantitiesToTheReceiveAccountWithoutCustomer()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   ' The receive account global is set here and restored by LoadConfiguration at
                   ' the end of the test, the same as the issue account.
                   g_strNetSuiteAdjInventotyStockReceiveAccID = "476"
                   Dim dblBefore As Double = OnHand(CABLE_BLK, PERTH)
                   Using d As New Dialogs
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "3"))
                       WithForm(New frmStockAdjustment(True),
                                Sub(f)
                                    Assert.False(f.btnInputCust.Visible)
                                    ' Index 0 is the "Select..." placeholder, which the save
                                    ' refuses, so index 1 is the first real department.
                                    f.cboDepartment.SelectedIndex = 1
                                    Scan("9310001000028")
                                    f.btnSave.PerformClick()
                                End Sub)
                       ' Comparing the whole message list proves the receive save raised no other
                       ' message.
                       Assert.Equal({"Save successfully!"}, d.Messages)
                   End Using
                   Dim ia As InventoryAdjustment = LastAdjustment()
                   Assert.Equal("476", ia.account.internalId)
                   Assert.Null(ia.customer)
                   ' Single also proves exactly one line was posted. The 3 that was entered posts
                   ' as +3.
                   Assert.Equal(3.0, ia.inventoryList.inventory.Single.adjustQtyBy)
                   Assert.Equal(dblBefore + 3, OnHand(CABLE_BLK, PERTH))
                   Program.LoadConfiguration()
               End Sub)
    End Sub

    ''' <summary>
    ''' The first scanned code matches two items, so the multi-pick list appears. A second line is
    ''' added and then removed, and the save must move 4 units of the picked item from PERTH to
    ''' BRISBANE while red cable stock stays the same.
    ''' </summary>
    <Fact>
    Public Sub StockTransferMovesTheQuantityBetweenTheLocations()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Dim dblFrom As Double = OnHand(GPO, PERTH), dblTo As Double = OnHand(GPO, BRISBANE), dblRed As Double = OnHand(CABLE_RED, PERTH)
                   Using d As New Dialogs
                       ' The barcode is shared by two items: the pick list offers both.
                       d.On(Of frmItemListMulti)(Sub(f)
                                                     Dim tb As DataTable = f.dgItem.DataSource
                                                     Assert.Equal(2, tb.Rows.Count)
                                                     ' The row is found by ItemNumber through
                                                     ' DataTable.Select, so the pick does not depend on
                                                     ' the order in which the two matches are listed.
                                                     f.dgItem.CurrentRowIndex = tb.Rows.IndexOf(tb.Select("ItemNumber = 'GPO-DBL-WHT'")(0))
                                                     f.btnSelect.PerformClick()
                                                 End Sub)
                       ' 4 answers the prompt for the picked item and 1 answers the prompt for the
                       ' second scan, whose line is removed before the save.
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "4"))
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "1"))
                       WithForm(New frmStockTransfer,
                                Sub(f)
                                    TapEmptyList(f.gridView, f.btnAddItem)
                                    Scan("9310003000017")
                                    Scan("9310001000011")
                                    Tap(f.gridView, 1, 2)
                                    ' The destination is chosen by its display text. The source
                                    ' stays at the login location.
                                    f.cboLocationTo.SelectedIndex = f.cboLocationTo.FindStringExact("Brisbane Warehouse")
                                    f.btnSave.PerformClick()
                                End Sub)
                       ' The removal confirmation names the red cable line, which was tapped in
                       ' row 1 while row 0 held the picked item.
                       Assert.EndsWith("CABLE-2.5-RED - Cable TPS 2.5mm Red 100m", d.Messages(0))
                       Assert.Equal("Save successfully!", d.Messages(1))
                   End Using
                   ' Unchanged red cable stock proves the removed line was not transferred.
                   Assert.Equal(dblRed, OnHand(CABLE_RED, PERTH))
                   ' The transfer is checked at both ends: the source drops and the destination
                   ' rises by the same 4.
                   Assert.Equal(dblFrom - 4, OnHand(GPO, PERTH))
                   Assert.Equal(dblTo + 4, OnHand(GPO, BRISBANE))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLocationFiltersItsDepartments()
        ' The department list is expected to depend on the selected location, and the combo is
        ' disabled when the location is not one of those that have departments.
        Ui.Run(Sub()
                   ' Opened at a location outside the four, the screen loads with the list disabled.
                   Program.LogIn("Brisbane Warehouse")
                   Using d As New Dialogs
                       WithForm(New frmStockAdjustment(True),
                                Sub(f)
                                    ' No message appears even though the login location has no
                                    ' departments of its own.
                                    Assert.Empty(d.Messages)
                                    Assert.Equal(">>Stock Receive", f.lblTitle.Text)
                                    ' AssertDepartments checks, in order, the enabled state, the
                                    ' shown text, and the full list of names with the placeholder
                                    ' first. Here only the placeholder is present.
                                    AssertDepartments(f, False, "Select...", "Select...")
                                    ' Each AssertLocation selects a location by text and expects a
                                    ' preselected department that differs per location. For
                                    ' Residential it is "Residential : North", not the first
                                    ' entry.
                                    AssertLocation(f, "TORBENO Red", "Xpress Installations", "Select...", "Xpress Installations", "Xpress Installations : Service")
                                    AssertLocation(f, "Commercial", "Commercial Projects", "Select...", "Commercial Projects", "Commercial Projects : Fitout")
                                    AssertLocation(f, "Residential", "Residential : North", "Select...", "Renovations", "Residential", "Residential : North", "Residential : South")
                                    ' Perth is expected to start on the placeholder with a list
                                    ' two entries shorter than g_listDepartment. No name in that
                                    ' list starts with "A", so the Administration departments are
                                    ' left out.
                                    f.cboLocation.SelectedIndex = f.cboLocation.FindStringExact("Perth")
                                    Assert.Equal("Select...", f.cboDepartment.Text)
                                    Dim lstNames = Names(f)
                                    Assert.Equal(g_listDepartment.Count - 2, lstNames.Count)
                                    Assert.DoesNotContain(lstNames, Function(s) s.StartsWith("A"))
                                    ' Moving back to a location without departments disables the
                                    ' combo and returns it to the placeholder alone.
                                    f.cboLocation.SelectedIndex = f.cboLocation.FindStringExact("Sydney Store")
                                    AssertDepartments(f, False, "Select...", "Select...")
                                End Sub)
                       ' Switching locations back and forth is expected to raise no message
                       ' either.
                       Assert.Empty(d.Messages)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Save checks run in a fixed order (location, then department, then zero quantities), and each
    ''' refused save leaves stock untouched.
    ''' </summary>
    <Fact>
    Public Sub SaveNeedsLocationDepartmentAndNonZeroQuantities()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Dim dblBefore As Double = OnHand(CABLE_RED, PERTH)
                   Using d As New Dialogs
                       ' Answering 0 leaves a line whose quantity is zero. Only the third save
                       ' gets far enough to report it.
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "0"))
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    Scan("9310001000011")
                                    ' Index 0 is the location placeholder, which produces the
                                    ' first message.
                                    f.cboLocation.SelectedIndex = 0
                                    f.btnSave.PerformClick()
                                    ' A real location passes the first check, but the department
                                    ' is still on its placeholder.
                                    f.cboLocation.SelectedValue = PERTH
                                    f.btnSave.PerformClick()
                                    f.cboDepartment.SelectedIndex = 1
                                    f.btnSave.PerformClick()
                                End Sub)
                       ' The messages arrive in the order the checks fail. The quantity message
                       ' names the item by its description, not its number.
                       Assert.Equal({"Please select a Location.", "Please select a Department.",
                                     "Item Cable TPS 2.5mm Red 100m has 0 in Adjust Qty. Please remove or enter the quantity for it."}, d.Messages)
                   End Using
                   ' None of the three attempts reached the service, so on-hand stock is
                   ' unchanged.
                   Assert.Equal(dblBefore, OnHand(CABLE_RED, PERTH))
               End Sub)
    End Sub

    <Fact>
    Public Sub AJobWhoseDepartmentIsNotTheLocationsIsRefused()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs
                       d.On(Of frmProjectList)(Sub(f)
                                                   f.txtJobNo.Text = "J2006"
                                                   f.btnSearch.PerformClick()
                                                   f.btnSelect.PerformClick()
                                               End Sub)
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    f.btnInputJobNo.PerformClick()
                                    Assert.Equal("", f.txtJobNo.Text)
                                    Assert.Equal(0, f.cboDepartment.SelectedIndex)
                                End Sub)
                       Assert.Equal({"The department Administration : Accounts relates to this job does not belong to selected location. Please change the location first."}, d.Messages)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CustomerAndJobSearchesNeedANumberOrName()
        ' Searching with both fields empty shows a message and a total of 0. A name fragment alone
        ' is enough to find one customer, and the job list applies the same empty-field check.
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs
                       WithForm(New frmCustomerList(True),
                                Sub(f)
                                    f.btnSearch.PerformClick()
                                    Assert.Equal("0", f.lblTotalRecord.Text)
                                    f.txtCustName.Text = "harbour"
                                    f.btnSearch.PerformClick()
                                    Assert.Equal("1", f.lblTotalRecord.Text)
                                End Sub)
                       WithForm(New frmProjectList(True), Sub(f) f.btnSearch.PerformClick())
                       Assert.Equal({"Please enter at least Customer No or Name.", "Please enter at least Job No or Name."}, d.Messages)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' Transfer checks run in the order To location, then same From and To, then From location.
    ''' Stock stays unchanged after all three refusals.
    ''' </summary>
    <Fact>
    Public Sub TransferNeedsTwoDifferentLocations()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Dim dblBefore As Double = OnHand(CABLE_RED, PERTH)
                   Using d As New Dialogs
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "1"))
                       WithForm(New frmStockTransfer,
                                Sub(f)
                                    Scan("9310001000011")
                                    f.btnSave.PerformClick()
                                    ' From starts at the login location, so setting To to PERTH
                                    ' triggers the same-location message.
                                    f.cboLocationTo.SelectedValue = PERTH
                                    f.btnSave.PerformClick()
                                    ' Index 0 of the From combo is its placeholder, which triggers
                                    ' the last message.
                                    f.cboLocationFrom.SelectedIndex = 0
                                    f.btnSave.PerformClick()
                                End Sub)
                       Assert.Equal({"Please select To Location.", "From Location and To Location are the same. Please select difference one.",
                                     "Please select From Location."}, d.Messages)
                   End Using
                   Assert.Equal(dblBefore, OnHand(CABLE_RED, PERTH))
               End Sub)
    End Sub

    ''' <summary>
    ''' Scanning a listed item again prompts with its current quantity and replaces that quantity
    ''' instead of adding a second line, in both the adjustment form and the transfer form.
    ''' </summary>
    <Fact>
    Public Sub ScanningAListedItemAgainChangesItsQuantity()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "5"))
                       d.On(Of frmInputValue)(Sub(f)
                                                  ' The second prompt is expected to be prefilled with
                                                  ' the line's current 5.
                                                  Assert.Equal("5", f.txtInputValue.Text)
                                                  Answer(f, "3")
                                              End Sub)
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    Scan("9310001000028")
                                    ' The item number, scanned as text, resolves to the same item
                                    ' as the barcode, so there is still a single line.
                                    Scan("CABLE-2.5-BLK")
                                    Dim tb As DataTable = f.gridView.DataSource
                                    ' Issue stores the negated entry as text: entering 3 gives
                                    ' "-3". The transfer form stores "2" unsigned.
                                    Assert.Equal("-3", tb.Rows.Cast(Of DataRow).Single()("AdjustQtyBy"))
                                End Sub)
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "5"))
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "2"))
                       WithForm(New frmStockTransfer,
                                Sub(f)
                                    Scan("9310001000028")
                                    Scan("9310001000028")
                                    Dim tb As DataTable = f.gridView.DataSource
                                    Assert.Equal("2", tb.Rows.Cast(Of DataRow).Single()("AdjustQtyBy"))
                                End Sub)
                       ' Neither repeated scan raises a duplicate warning or any other message.
                       Assert.Empty(d.Messages)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' A code containing an apostrophe is looked up and reported as "Item not found!" rather than
    ''' breaking the scan. The following barcode scan is still handled and adds its line.
    ''' </summary>
    <Fact>
    Public Sub ACodeWithAQuoteIsLookedUpAndScanningGoesOn()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "2"))
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    Scan("O'NEIL-10")
                                    Scan("9310001000028")
                                    Dim tb As DataTable = f.gridView.DataSource
                                    ' Only the second scan added a line, with its 2 negated.
                                    Assert.Equal("-2", tb.Rows.Cast(Of DataRow).Single()("AdjustQtyBy"))
                                End Sub)
                       Assert.Equal({"Item not found!"}, d.Messages)
                   End Using
               End Sub)
    End Sub

    ''' <summary>
    ''' After the column header is tapped, row 0 must still be the first scanned item.
    ''' </summary>
    <Fact>
    Public Sub ATappedColumnHeaderLeavesTheLinesInTheOrderTheyWereScanned()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs
                       ' 3 and 5 answer the prompts for the two scans. The third prompt comes from
                       ' Edit on row 0, is expected to be prefilled with 3, and is cancelled.
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "3"))
                       d.On(Of frmInputValue)(Sub(f) Answer(f, "5"))
                       d.On(Of frmInputValue)(Sub(f)
                                                  Assert.Equal("3", f.txtInputValue.Text)
                                                  f.btnCancel.PerformClick()
                                              End Sub)
                       WithForm(New frmStockAdjustment(False),
                                Sub(f)
                                    Scan("9310002000010")
                                    Scan("9310001000028")
                                    ' The Item Number header, then Edit on the first line.
                                    Tap(f.gridView, -1, 3)
                                    ' Column 3 of row 0 still holds the first scanned item's
                                    ' number after the header tap.
                                    Assert.Equal("SWITCH-1G-WHT", f.gridView(0, 3))
                                    ' Column 1 is Edit. Its prefilled 3, checked in the third
                                    ' handler, confirms the row order again.
                                    Tap(f.gridView, 0, 1)
                                End Sub)
                   End Using
               End Sub)
    End Sub

#Region "Helpers"

    ''' <summary>Shows the form and closes it afterwards, which unhooks its handler from the shared scanner.</summary>
    Private Shared Sub WithForm(Of T As Form)(ByVal f As T, ByVal body As Action(Of T))
        ' Close and Dispose sit in Finally, so a failed assertion inside body still releases the
        ' form before the next test runs.
        Try
            f.Show()
            body(f)
        Finally
            f.Close()
            f.Dispose()
        End Try
    End Sub

    Private Shared Sub Scan(ByVal strCode As String)
        ' The code goes through the shared scanner object, so it reaches whichever open form is
        ' currently listening to it.
        g_ScannerIntermec.Scan(strCode)
    End Sub

    Private Shared Sub Answer(ByVal f As frmInputValue, ByVal strValue As String)
        ' Text is set before OK is pressed, so the form reads the value as if it had been typed.
        f.txtInputValue.Text = strValue
        f.btnOk.PerformClick()
    End Sub

    ''' <summary>A tap on a list that is still empty, then on another control.</summary>
    Private Shared Sub TapEmptyList(ByVal grid As DataGrid, ByVal nextControl As Control)
        ' The grid takes focus, then the next control takes it away.
        grid.Focus()
        nextControl.Focus()
    End Sub

    Private Shared Function OnHand(ByVal strItem As String, ByVal strLocation As String) As Double
        ' The item is fetched again on every call, so each reading reflects saves made since.
        ' First throws if the item has no entry for the location.
        Dim item As InventoryItem = CType(clsNetSuite.GetItemByInternalID(strItem, RecordType.inventoryItem), InventoryItem)
        Return item.locationsList.locations.First(Function(l) l.locationId.internalId = strLocation).quantityOnHand
    End Function

    ''' <summary>The newest inventory adjustment the stand-in holds (one page, without the program's page size).</summary>
    Private Shared Function LastAdjustment() As InventoryAdjustment
        Dim basic As New TransactionSearchBasic
        ' The search is limited to the inventory adjustment transaction type.
        basic.type = New SearchEnumMultiSelectField With {.operator = SearchEnumMultiSelectFieldOperator.anyOf, .operatorSpecified = True, .searchValue = {"_inventoryAdjustment"}}
        g_netSuiteService.searchPreferences = Nothing
        ' The last record in the returned list is taken as the newest, which assumes results come
        ' back in creation order.
        Return CType(clsNetSuite.SearchRecord(basic).recordList.Last, InventoryAdjustment)
    End Function

    Private Shared Function Names(ByVal f As frmStockAdjustment) As List(Of String)
        ' The combo's DataSource is cast back to the department list, and the names include the
        ' placeholder entry.
        Return CType(f.cboDepartment.DataSource, List(Of clsDepartmentEntity)).Select(Function(x) x.DepartmentName).ToList
    End Function

    Private Shared Sub AssertDepartments(ByVal f As frmStockAdjustment, ByVal blnEnabled As Boolean, ByVal strSelected As String, ByVal ParamArray astrNames() As String)
        Assert.Equal(blnEnabled, f.cboDepartment.Enabled)
        Assert.Equal(strSelected, f.cboDepartment.Text)
        Assert.Equal(astrNames, Names(f))
    End Sub

    Private Shared Sub AssertLocation(ByVal f As frmStockAdjustment, ByVal strLocation As String, ByVal strSelected As String, ByVal ParamArray astrNames() As String)
        ' Changing SelectedIndex is what makes the department combo reload for the chosen
        ' location.
        f.cboLocation.SelectedIndex = f.cboLocation.FindStringExact(strLocation)
        AssertDepartments(f, True, strSelected, astrNames)
    End Sub

#End Region

End Class
