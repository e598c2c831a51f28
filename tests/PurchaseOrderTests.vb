Imports System.Data
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports Valtatia.Torbeno
Imports Valtatia.Torbeno.com.netsuite.webservices

''' <summary>Jobs 5 and 8: receive a purchase order, and stock issue from a PO.</summary>
<Collection("Program")>
Public Class PurchaseOrderTests

    ''' <summary>
    ''' Drives the receive path from the menu. The PO search fills the status, location and
    ''' department labels, and Receive opens the receive form. There each line is picked either by a
    ''' scan or by a tap on a grid row, and Save posts an item receipt. Each d.On handler is set up
    ''' before the click that opens its form.
    ''' </summary>
    <Fact>
    Public Sub ReceivingAPOAddsAnItemReceiptForTheQuantitiesPickedByScanAndTap()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, m As New frmMenu
                       d.On(Of frmPOSearch)(Sub(f)
                                                f.txtPoNumber.Text = "PO1001"
                                                f.btnSearch.PerformClick()
                                                Assert.Equal("Pending Receipt", f.lblPOStatus.Text)
                                                Assert.Equal(TestData.Location, f.lblLocation.Text)
                                                Assert.Equal("Maintenance", f.lblDepartment.Text)
                                                f.btnReceive.PerformClick()
                                            End Sub)
                       d.On(Of frmPOReceive)(Sub(f)
                                                 ' Each PickNext is registered just before the action
                                                 ' that opens an item dialog. The scan of
                                                 ' CABLE-2.5-RED gets quantity 2, and the tap on row
                                                 ' 1 gets quantity 3.
                                                 PickNext(d, "2")
                                                 g_ScannerIntermec.Scan("CABLE-2.5-RED")
                                                 PickNext(d, "3")
                                                 Tap(f.gridView, 1, 0)
                                                 f.txtDeliveryNumber.Text = "DN-5001"
                                                 ' Save tapped twice: the second tap arrives while the first saves.
                                                 f.BeginInvoke(New Action(AddressOf f.btnSave.PerformClick))
                                                 ' The queued click runs when the message loop next
                                                 ' pumps, which happens while the direct click is
                                                 ' saving. The final counts of 2 and 3 show that the
                                                 ' receipt was posted once.
                                                 f.btnSave.PerformClick()
                                             End Sub)
                       m.Show()
                       m.btnReceivePO.PerformClick()
                       ' The pattern must match the whole message: "Save successfully!", any
                       ' whitespace including a line break, then the receipt number after "IR".
                       ' Group 1 keeps only the digits. For example, "Save successfully!\r\nITEM
                       ' RECEIPT #: IR42" yields "42", which is then used as the receipt's
                       ' internal ID.
                       Dim match As Match = Regex.Match(d.LastMessage, "^Save successfully!\s+ITEM RECEIPT #: IR(\d+)$")
                       Assert.True(match.Success, d.LastMessage)
                       ' The memo joins the delivery number typed on the receive form with the
                       ' logged-in employee's name.
                       Assert.Equal("Delivery #: DN-5001. Received By: " & g_strEmployeeName, clsNetSuite.GetItemReceiptByInternalID(match.Groups(1).Value).memo)
                   End Using
                   ' A fresh search reads the counts from the saved PO, not from the receive grid.
                   ' The third line was never picked, so it stays at 0.
                   Assert.Equal({"2", "3", "0"}, Column(SearchPO("PO1001"), "Received"))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiveRefusesMissingNumbersLeavesOutReceivedLinesAndReceiveAllTakesTheRest()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmPOSearch
                       f.Show()
                       f.txtPoNumber.Text = "PO1001"
                       f.btnSearch.PerformClick()
                       ' PO1001 is searched first so the labels hold values. The empty search must
                       ' then clear them and disable Receive, not just show a message.
                       f.txtPoNumber.Text = ""
                       f.btnSearch.PerformClick()
                       Assert.Equal("Please enter PO Number.", d.LastMessage)
                       Assert.False(f.btnReceive.Enabled)
                       Assert.Equal("", f.lblLocation.Text)
                       f.txtPoNumber.Text = "PO9999"
                       f.btnSearch.PerformClick()
                       ' An unknown number is reported in the status label, and Receive stays
                       ' disabled.
                       Assert.Equal("PO Number Not found!", f.lblPOStatus.Text)
                       Assert.False(f.btnReceive.Enabled)

                       ' PO1002 has three lines, as the final search shows, but the receive grid
                       ' lists only two items. The line that is already fully received is left
                       ' out.
                       f.txtPoNumber.Text = "PO1002"
                       f.btnSearch.PerformClick()
                       d.On(Of frmPOReceive)(Sub(r)
                                                 Dim tbReceive As DataTable = CType(r.gridView.DataSource, DataTable)
                                                 Assert.Equal({"CABLE-4.0-RED", "CABLE-CUSTOM-CUT"}, Column(tbReceive, "ItemNumber"))
                                                 ' A tap below the lines (the grid shows no new-row line) picks nothing.
                                                 Tap(r.gridView, 2, 0)
                                                 ' With no delivery number, Save and Receive All are
                                                 ' each refused with their own wording. Quantity
                                                 ' stays 0 on both lines, so neither refused action
                                                 ' picked anything.
                                                 r.btnSave.PerformClick()
                                                 Assert.Equal("Please enter Delivery no for this Receive PO", d.LastMessage)
                                                 r.btnReceiveAll.PerformClick()
                                                 Assert.Equal("Please enter delivery no for this PO", d.LastMessage)
                                                 Assert.Equal({"0", "0"}, Column(tbReceive, "Quantity"))
                                                 r.txtDeliveryNumber.Text = "DN-5002"
                                                 ' Once a delivery number is present, Receive All
                                                 ' takes every remaining quantity. The final search
                                                 ' shows Remaining at 0 on all three lines.
                                                 r.btnReceiveAll.PerformClick()
                                             End Sub)
                       ' This click opens the receive form, which the handler registered above
                       ' then drives.
                       f.btnReceive.PerformClick()
                       Assert.StartsWith("Save successfully!", d.LastMessage)
                   End Using
                   Dim tbPO As DataTable = SearchPO("PO1002")
                   Assert.Equal({"10", "6", "50"}, Column(tbPO, "Received"))
                   Assert.Equal({"0", "0", "0"}, Column(tbPO, "Remaining"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnItemOnTwoPOLinesIsReceivedOnTheLineItWasPickedOn()
        ' PO1006 lists the same item on two lines. The pick is made by tapping row 1, so the
        ' quantity of 3 lands on the second line only, which gives {"0", "3"}.
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmPOSearch
                       f.Show()
                       f.txtPoNumber.Text = "PO1006"
                       f.btnSearch.PerformClick()
                       d.On(Of frmPOReceive)(Sub(r)
                                                 PickNext(d, "3")
                                                 Tap(r.gridView, 1, 0)
                                                 r.txtDeliveryNumber.Text = "DN-5006"
                                                 r.btnSave.PerformClick()
                                             End Sub)
                       f.btnReceive.PerformClick()
                       Assert.StartsWith("Save successfully!", d.LastMessage)
                   End Using
                   Assert.Equal({"0", "3"}, Column(SearchPO("PO1006"), "Received"))
               End Sub)
    End Sub

    <Fact>
    Public Sub AnItemsQuantityMustBeAboveZeroAndNotAboveWhatRemains()
        Ui.Run(Sub()
                   ' Builds a single row shaped like the receive grid so the item dialog can be
                   ' driven without a PO search. The row has Quantity 0, Received 4 and Remaining
                   ' 6.
                   Dim tb As New DataTable
                   For Each strColumn As String In {"InternalID", "ItemNumber", "Quantity", "Received", "Remaining"}
                       tb.Columns.Add(strColumn, GetType(String))
                   Next
                   Dim row As DataRow = tb.Rows.Add("101", "CABLE-2.5-RED", "0", "4", "6")
                   Using d As New Dialogs, f As New frmPOItemReceive("PO1001", row, TestData.LocationID)
                       f.Show()
                       ' 7 is above Remaining 6, so it is refused, and 0 is refused with a
                       ' different message. After both refusals the row still reads 0, 4, 6.
                       f.txtReceiveQty.Text = "7"
                       f.btnSave.PerformClick()
                       Assert.Equal("Quantity has to be equal or less than remaining.", d.LastMessage)
                       f.txtReceiveQty.Text = "0"
                       f.btnSave.PerformClick()
                       Assert.Equal("Please enter receive quantity.", d.LastMessage)
                       Assert.Equal({"0", "4", "6"}, {CStr(row("Quantity")), CStr(row("Received")), CStr(row("Remaining"))})
                       ' 6 equals what remains, so it is accepted. Quantity becomes 6, Received
                       ' becomes 4 + 6 = 10, and Remaining becomes 6 - 6 = 0.
                       f.txtReceiveQty.Text = "6"
                       f.btnSave.PerformClick()
                       Assert.Equal(DialogResult.OK, f.DialogResult)
                       Assert.Equal({"6", "10", "0"}, {CStr(row("Quantity")), CStr(row("Received")), CStr(row("Remaining"))})
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub IssueFromAPOLeavesOutNonInventoryLinesRefusesAZeroLineAndPostsThePOInTheMemo()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   ' Adjustments from earlier runs may already carry this PO in their memo, so the
                   ' test checks for growth by exactly one rather than an absolute count.
                   Dim intBefore As Integer = AdjustmentsFor("PO1003").Count
                   Using d As New Dialogs, m As New frmMenu
                       d.On(Of frmStockIssuePOSearch)(Sub(f)
                                                          ' Scanning the PO number loads its lines. The flags
                                                          ' False, True, True mark one inventory line and two
                                                          ' non-inventory lines.
                                                          g_ScannerIntermec.Scan("PO1003")
                                                          Assert.Equal({"False", "True", "True"}, Column(CType(f.gridView.DataSource, DataTable), "NonInventory"))
                                                          f.btnIssue.PerformClick()
                                                      End Sub)
                       d.On(Of frmStockAdjustment)(Sub(f)
                                                       Dim tbItems As DataTable = CType(f.gridView.DataSource, DataTable)
                                                       ' Only the inventory line reaches the adjustment
                                                       ' form, and its AdjustQtyBy starts at 0.
                                                       Assert.Equal({"CABLE-4.0-BLK"}, Column(tbItems, "ItemNumber"))
                                                       Assert.Equal({"0"}, Column(tbItems, "AdjustQtyBy"))
                                                       f.cboDepartment.SelectedIndex = 1
                                                       f.btnSave.PerformClick()
                                                       ' This handler is registered after the first save,
                                                       ' which is refused on the zero line, so it serves
                                                       ' only the quantity dialog that the scan opens.
                                                       d.On(Of frmInputValue)(Sub(i)
                                                                                  i.txtInputValue.Text = "2"
                                                                                  i.btnOk.PerformClick()
                                                                              End Sub)
                                                       g_ScannerIntermec.Scan("CABLE-4.0-BLK")
                                                       f.btnSave.PerformClick()
                                                   End Sub)
                       m.Show()
                       m.btnStockIssueForPO.PerformClick()
                       ' Exactly three messages must appear, in this order: the non-inventory
                       ' warning, the refusal of the zero line, and the success.
                       Assert.Equal({"This PO contains Non-Inventory items. It will be removed from the Stock Issue Out List.",
                                     "Item Cable TPS 4mm Black 100m has 0 in Adjust Qty. Please remove or enter the quantity for it.",
                                     "Save successfully!"}, d.Messages)
                   End Using
                   Dim adjustments As List(Of InventoryAdjustment) = AdjustmentsFor("PO1003")
                   Assert.Equal(intBefore + 1, adjustments.Count)
                   Dim line As InventoryAdjustmentInventory = adjustments.Last.inventoryList.inventory.Single()
                   ' The posted line is item 104 at the logged-in location. The 2 entered for the
                   ' issue is stored as an adjustment of -2.
                   Assert.Equal({"104", TestData.LocationID, "-2"}, {line.item.internalId, line.location.internalId, CStr(line.adjustQtyBy)})
               End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyPOListTakesAndLosesTheFocus()
        ' Takes both search forms through an empty list, with no search made, and through an
        ' unfound PO. Each time focus moves onto the grid and back, and the test only requires
        ' that no exception is raised along the way.
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmPOSearch, g As New frmStockIssuePOSearch
                       f.Show()
                       g.Show()
                       Try
                           For Each strPONumber As String In {"", "PO9999"}
                               f.txtPoNumber.Text = strPONumber
                               g.txtPoNumber.Text = strPONumber
                               ' In a single-line If, both calls after Then are inside the
                               ' condition, so the empty number is never searched.
                               If strPONumber <> "" Then f.btnSearch.PerformClick() : g.btnSearch.PerformClick()
                               f.gridView.Focus()
                               f.txtPoNumber.Focus()
                               g.gridView.Focus()
                               g.txtPoNumber.Focus()
                           Next
                           Assert.Equal("PO Number Not found!", f.lblPOStatus.Text)
                       Finally
                           ' Both forms are closed even if a focus change throws.
                           f.Close()
                           g.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    ''' <summary>Enters the quantity in the next PO item dialog that opens.</summary>
    Private Shared Sub PickNext(ByVal d As Dialogs, ByVal strQuantity As String)
        ' This only registers the handler, so call it before the scan or tap that opens the item
        ' dialog.
        d.On(Of frmPOItemReceive)(Sub(i)
                                      i.txtReceiveQty.Text = strQuantity
                                      i.btnSave.PerformClick()
                                  End Sub)
    End Sub

    ''' <summary>The PO's lines as the Receive PO screen finds them.</summary>
    Private Shared Function SearchPO(ByVal strPONumber As String) As DataTable
        ' The grid's table is read before the form closes. It is returned as a snapshot of the
        ' PO's current lines.
        Using f As New frmPOSearch
            f.Show()
            f.txtPoNumber.Text = strPONumber
            f.btnSearch.PerformClick()
            Dim tb As DataTable = CType(f.gridView.DataSource, DataTable)
            f.Close()
            Return tb
        End Using
    End Function

    Private Shared Function Column(ByVal tb As DataTable, ByVal strColumn As String) As String()
        ' Cells are returned as strings in row order, so they can be compared with literal arrays
        ' such as {"2", "3", "0"}.
        Return tb.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(strColumn))).ToArray()
    End Function

    ''' <summary>The stand-in's inventory adjustments whose memo ends with the PO number.</summary>
    Private Shared Function AdjustmentsFor(ByVal strPONumber As String) As List(Of InventoryAdjustment)
        Dim search As New TransactionSearchBasic
        ' Limits the search to inventory adjustments; the memo filter is applied on the client
        ' below.
        search.type = New SearchEnumMultiSelectField With {.operator = SearchEnumMultiSelectFieldOperator.anyOf, .operatorSpecified = True, .searchValue = {"_inventoryAdjustment"}}
        Dim result As SearchResult = clsNetSuite.SearchRecord(search)
        Dim found As New List(Of InventoryAdjustment)
        ' The first page comes from the initial search, and each later page is fetched with the
        ' search ID. If totalPages is 0, the loop never runs and the list is empty.
        For intPage As Integer = 1 To result.totalPages
            If intPage > 1 Then result = g_netSuiteService.searchMoreWithId(result.searchId, intPage)
            ' Concatenating with "" turns a missing memo into an empty string, so EndsWith is
            ' never called on Nothing.
            found.AddRange(result.recordList.OfType(Of InventoryAdjustment).Where(Function(a) ("" & a.memo).EndsWith("PO: " & strPONumber)))
        Next
        Return found
    End Function
End Class
