Imports System.Data
Imports System.Reflection
Imports Valtatia.Torbeno
Imports Valtatia.Torbeno.com.netsuite.webservices

''' <summary>Jobs 4 and 10: item lookup with barcode edit, and stocktake.</summary>
<Collection("Program")>
Public Class LookupStocktakeTests

    ''' <summary>
    ''' ConduitBarcode is the item's original barcode, written back in the Finally block of the
    ''' lookup test.
    ''' </summary>
    Private Const ConduitID As String = "111"
    Private Const ConduitBarcode As String = "9310004000014"

    <Fact>
    Public Sub ItemLookupShowsTheLocationsStockAndEditSavesANewBarcode()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   ' Quantities are read before the UI opens, for comparison with the grid's text
                   ' columns.
                   Dim stock As InventoryItemLocations = StockAt(ConduitID, TestData.LocationID)
                   Try
                       Using d As New Dialogs, m As New frmMenu
                           d.On(Of frmItemList)(Sub(f)
                                                    f.txtItemNo.Text = "CONDUIT-20"
                                                    f.btnSearch.PerformClick()
                                                    ' Searching by code must return exactly one row,
                                                    ' with Qty and QtyOnOrder shown as the string form
                                                    ' of the location's quantities.
                                                    Dim row As DataRow = Rows(f.dgItem).Single()
                                                    Assert.Equal(CStr(stock.quantityOnHand), row("Qty"))
                                                    Assert.Equal(CStr(stock.quantityOnOrder), row("QtyOnOrder"))
                                                    ' Select opens frmItemEdit, which is handled below.
                                                    ' After its save, control returns to this list,
                                                    ' where the new barcode is searched.
                                                    f.btnSelect.PerformClick()
                                                    f.txtItemNo.Text = "9310004999999"
                                                    f.btnSearch.PerformClick()
                                                    ' The new barcode now finds the same item by its
                                                    ' item number.
                                                    Assert.Equal("CONDUIT-20-GRY", Rows(f.dgItem).Single()("ItemNumber"))
                                                    f.btnClose.PerformClick()
                                                End Sub)
                           d.On(Of frmItemEdit)(Sub(f)
                                                    f.txtBarcode.Text = "9310004999999"
                                                    f.btnSave.PerformClick()
                                                End Sub)
                           m.Show()
                           m.btnItemLookup.PerformClick()
                           Assert.Contains("Save successfully!", d.Messages)
                       End Using
                       ' The barcode is stored in the item's mpn field.
                       Assert.Equal("9310004999999", StandInItem(ConduitID).mpn)
                   Finally
                       ' This runs even when an assertion fails, so later scans of the original
                       ' barcode still find the item.
                       Dim item As InventoryItem = StandInItem(ConduitID)
                       item.mpn = ConduitBarcode
                       clsNetSuite.UpdateRecord(item)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub StocktakeKeepsAnAddedItemsCountInTheDatabase()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   ' Clearing tbStocktake first lets the Single checks see only this test's row.
                   SQLCEDeleteTableRecords("tbStocktake", g_strConnectionString)
                   Using d As New Dialogs, m As New frmMenu
                       ' There are two frmStocktake handlers, one for each menu tap. The first
                       ' adds an item and closes, and the second checks that the row was reloaded.
                       d.On(Of frmStocktake)(Sub(f)
                                                 f.btnAddItem.PerformClick()
                                                 f.btnClose.PerformClick()
                                             End Sub)
                       d.On(Of frmItemList)(Sub(f)
                                                f.txtItemNo.Text = "CABLE-TIE-200"
                                                f.btnSearch.PerformClick()
                                                f.btnSelect.PerformClick()
                                            End Sub)
                       d.On(Of frmStocktakeItem)(Sub(f)
                                                     f.txtQtyCount.Text = "7"
                                                     f.btnSave.PerformClick()
                                                 End Sub)
                       d.On(Of frmStocktake)(Sub(f)
                                                 Assert.Equal("CABLE-TIE-200", Rows(f.dgMain).Single()("ItemNumber"))
                                                 f.btnClose.PerformClick()
                                             End Sub)
                       m.Show()
                       m.btnStocktake.PerformClick()
                       ' The saved row must hold the count, the login location name, and the
                       ' item's cost as its price, each stored as text.
                       Dim row As DataRow = clsDBStocktake.GetStocktake().Rows.Cast(Of DataRow).Single()
                       Assert.Equal("7", row("Quantity"))
                       Assert.Equal(TestData.Location, row("LocationName"))
                       Assert.Equal(CStr(StandInItem("106").cost), row("Price"))
                       m.btnStocktake.PerformClick()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TypedCodesNeedFiveCharactersAndMatchByPrefixScansMatchExactlyBothFallBackToTheBarcode()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmItemList(False, TestData.LocationID)
                       f.Show()
                       Try
                           ' Five characters are enough, and the prefix finds both items sharing
                           ' it.
                           f.txtItemNo.Text = "GPO-D"
                           f.btnSearch.PerformClick()
                           Assert.Equal({"GPO-DBL-WHT", "GPO-DBL-WHT-10PK"}, ItemNumbers(f.dgItem))
                           ' Four characters give the refusal message.
                           f.txtItemNo.Text = "GPO-"
                           f.btnSearch.PerformClick()
                           Assert.Equal("Please enter at least five characters for Code:", d.LastMessage)
                           ' A scanned item number matches exactly, so the longer variant is left
                           ' out.
                           g_ScannerIntermec.Scan("GPO-DBL-WHT")
                           Assert.Equal({"GPO-DBL-WHT"}, ItemNumbers(f.dgItem))
                           ' A digit string that matches no item number falls back to a barcode
                           ' prefix search.
                           f.txtItemNo.Text = "931000400"
                           f.btnSearch.PerformClick()
                           Assert.Equal({"CONDUIT-20-GRY"}, ItemNumbers(f.dgItem))
                           ' The same partial barcode, when scanned, finds nothing, because a scan
                           ' needs the full barcode.
                           g_ScannerIntermec.Scan("931000400")
                           Assert.Empty(ItemNumbers(f.dgItem))
                           ' A full barcode shared by two items lists both.
                           g_ScannerIntermec.Scan("9310003000017")
                           Assert.Equal({"GPO-DBL-WHT", "GPO-DBL-WHT-10PK"}, ItemNumbers(f.dgItem))
                       Finally
                           f.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LookupShowsTheChosenLocationsQuantitiesAndRefusesToEditANonInventoryItem()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmItemList(False, TestData.LocationID)
                       f.Show()
                       Try
                           ' The grid is checked at two locations, and each time it must show the
                           ' selected location's quantities.
                           For Each strLocationID As String In {"1", TestData.LocationID}
                               ' The location is changed before the scan, so the search uses the
                               ' new location.
                               f.cboLocation.SelectedValue = strLocationID
                               g_ScannerIntermec.Scan("GPO-DBL-WHT")
                               Dim stock As InventoryItemLocations = StockAt("109", strLocationID)
                               Assert.Equal(CStr(stock.quantityOnHand), Rows(f.dgItem).Single()("Qty"))
                               Assert.Equal(CStr(stock.quantityOnOrder), Rows(f.dgItem).Single()("QtyOnOrder"))
                           Next
                           ' A non-inventory item is listed with its NonInventory flag set, and
                           ' Select refuses to edit it.
                           g_ScannerIntermec.Scan("9319001000020")
                           Assert.True(CBool(Rows(f.dgItem).Single()("NonInventory")))
                           f.btnSelect.PerformClick()
                           Assert.Equal("Non Inventory item is not allowed to edit.", d.LastMessage)
                       Finally
                           f.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub TappingAndTypingIntoTheItemListChangesNoItem()
        ' Tapping into cells and typing a character must change neither the listed item numbers
        ' nor the row count, and must raise no message.
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmItemList(True, TestData.LocationID)
                       f.Show()
                       Try
                           f.txtItemNo.Text = "CABLE"
                           f.btnSearch.PerformClick()
                           Dim items As String() = ItemNumbers(f.dgItem)
                           ' A tap on a cell opens Mono's edit box there; a key typed into it arrives
                           ' as WM_CHAR (&H102).
                           Dim box As TextBox = CType(f.dgItem.TableStyles(0).GridColumnStyles(3), DataGridTextBoxColumn).TextBox
                           ' Row 0 is an existing line. Row items.Length is the position just past
                           ' the last line.
                           For Each intRow As Integer In {0, items.Length}
                               Tap(f.dgItem, intRow, 3)
                               ' WndProc is protected, so it is invoked through reflection to
                               ' deliver the character straight to the cell's edit box.
                               GetType(TextBox).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance) _
                                   .Invoke(box, New Object() {System.Windows.Forms.Message.Create(box.Handle, &H102, New IntPtr(AscW("7"c)), IntPtr.Zero)})
                               ' DoEvents lets the grid process the typed character before the
                               ' next tap.
                               Application.DoEvents()
                           Next
                           ' Tapping another cell ends any editing in progress before the
                           ' comparison.
                           Tap(f.dgItem, 0, 1)
                           Application.DoEvents()
                           Assert.Equal(items, ItemNumbers(f.dgItem))
                           Assert.Empty(d.Messages)
                       Finally
                           f.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub StocktakeRefusesANegativeCountAndItsEditsAndRemovalsReachTheDatabase()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   SQLCEDeleteTableRecords("tbStocktake", g_strConnectionString)
                   Using d As New Dialogs, f As New frmStocktake
                       f.Show()
                       ' countNext registers a handler that answers the next frmStocktakeItem with
                       ' the given count and saves.
                       Dim countNext As Action(Of String) = Sub(strCount)
                                                             d.On(Of frmStocktakeItem)(Sub(i)
                                                                                           i.txtQtyCount.Text = strCount
                                                                                           i.btnSave.PerformClick()
                                                                                       End Sub)
                                                         End Sub
                       Try
                           ' The first save with -1 must leave DialogResult at None, which keeps
                           ' the dialog open. The second save with 5 is accepted.
                           d.On(Of frmStocktakeItem)(Sub(i)
                                                         i.txtQtyCount.Text = "-1"
                                                         i.btnSave.PerformClick()
                                                         Assert.Equal(DialogResult.None, i.DialogResult)
                                                         i.txtQtyCount.Text = "5"
                                                         i.btnSave.PerformClick()
                                                     End Sub)
                           g_ScannerIntermec.Scan("SUNDRY-FIXINGS")
                           ' The rejection message is still the last one recorded after the dialog
                           ' closes with 5.
                           Assert.Equal("Quantity has to be equal or greater than 0.", d.LastMessage)
                           countNext("6")
                           g_ScannerIntermec.Scan("9319001000037")
                           ' The grid does not follow scan order: the second scanned item is
                           ' listed first.
                           Assert.Equal({"HIRE-EWP-DAY", "SUNDRY-FIXINGS"}, ItemNumbers(f.dgMain))
                           Assert.Equal(New Dictionary(Of String, String) From {{"SUNDRY-FIXINGS", "5"}, {"HIRE-EWP-DAY", "6"}}, Counts())

                           ' A scan of a listed item and the grid's Edit both change its count.
                           countNext("8")
                           ' Scanning a listed item opens its count dialog again, and the new 8
                           ' replaces the old value in the database.
                           g_ScannerIntermec.Scan("SUNDRY-FIXINGS")
                           Assert.Equal("8", Counts()("SUNDRY-FIXINGS"))
                           countNext("9")
                           ' Row 1, column 2 is Edit on SUNDRY-FIXINGS. The 9 entered there
                           ' reaches the database as well.
                           Tap(f.dgMain, 1, 2)
                           Assert.Equal("9", Counts()("SUNDRY-FIXINGS"))

                           ' Remove takes the tapped row, not the grid's current one.
                           Tap(f.dgMain, 0, 3)
                           ' Remove asks for confirmation. Afterwards only the untapped item
                           ' remains, keeping its count of 9.
                           Assert.StartsWith("Remove Item?", d.LastMessage)
                           Assert.Equal(New Dictionary(Of String, String) From {{"SUNDRY-FIXINGS", "9"}}, Counts())

                           ' An unknown code reports "Item not found!".
                           g_ScannerIntermec.Scan("NO-SUCH-ITEM")
                           Assert.Equal("Item not found!", d.LastMessage)
                       Finally
                           f.Close()
                       End Try
                   End Using
               End Sub)
    End Sub

    Private Shared Function StandInItem(ByVal strInternalID As String) As InventoryItem
        Return CType(clsNetSuite.GetItemByInternalID(strInternalID, RecordType.inventoryItem), InventoryItem)
    End Function

    ''' <summary>The stand-in's quantities of an item at a location.</summary>
    Private Shared Function StockAt(ByVal strItemID As String, ByVal strLocationID As String) As InventoryItemLocations
        ' Single also requires exactly one stock entry for the location.
        Return StandInItem(strItemID).locationsList.locations.Single(Function(l) l.locationId.internalId = strLocationID)
    End Function

    Private Shared Function Rows(ByVal grid As DataGrid) As IEnumerable(Of DataRow)
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)()
    End Function

    Private Shared Function ItemNumbers(ByVal grid As DataGrid) As String()
        Return Rows(grid).Select(Function(r) CStr(r("ItemNumber"))).ToArray()
    End Function

    ''' <summary>The counts of tbStocktake by item number.</summary>
    Private Shared Function Counts() As Dictionary(Of String, String)
        ' ToDictionary throws on a repeated item number, so this also checks that each item has
        ' one row.
        Return clsDBStocktake.GetStocktake().Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("ItemNumber")), Function(r) CStr(r("Quantity")))
    End Function
End Class
