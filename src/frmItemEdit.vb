' Shows one item row's number and description and lets the user change its barcode, either typed
' or scanned, then saves it as the item's MPN through the NetSuite web service. The constructor
' keeps the caller's DataRow. Load fills the controls from that row, hooks the shared scanner's
' read event when the device is "Intermec", and sets the service preferences. Save looks the
' record up first as an inventory item and then as a non-inventory resale item, writes the new
' barcode into the row and sends the update. Closing unhooks the scanner handler again.
Imports Intermec.DataCollection
Imports Valtatia.Torbeno.com.netsuite.webservices
Imports System.ComponentModel

Public Class frmItemEdit


    ''' <summary>
    ''' Points at the shared scanner object; its read handler is attached with AddHandler in
    ''' EnableScanner rather than with a Handles clause.
    ''' </summary>
    Private WithEvents m_intermecScanner As BarcodeReader

    Private Sub Scanner_Ini()
        m_intermecScanner = g_ScannerIntermec
        EnableScanner()
    End Sub

    Private Sub EnableScanner()
        Dim strDevice As String
        strDevice = g_strDevice
        Select Case strDevice
            Case "Intermec"
                ' Only the "Intermec" device gets a handler, so scans do nothing on other devices;
                ' each AddHandler here must be matched by one RemoveHandler in DisableScanner, or
                ' reads keep reaching this form.
                AddHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub DisableScanner()
        Dim strDevice As String
        strDevice = g_strDevice
        Select Case strDevice
            Case "Intermec"
                ' Uses the same device test and method address as EnableScanner, so the handler
                ' added there is the one removed.
                RemoveHandler m_intermecScanner.BarcodeRead, AddressOf IntermecScanner_BarcodeRead
        End Select
    End Sub

    Private Sub IntermecScanner_BarcodeRead(ByVal sender As Object, _
                                           ByVal bre As BarcodeReadEventArgs)
        Dim strData As String
        strData = ""
        Try
            strData = bre.strDataBuffer
            ' A scan replaces the whole text box with the trimmed data; it does not save, so the
            ' user still has to press Save.
            Me.txtBarcode.Text = strData.Trim()
        Catch ex As Exception
            MsgBox("ScannerRead() : " & ex.ToString())
        End Try
    End Sub


    ''' <summary>
    ''' The caller's row object, so setting "Barcode" here also changes the caller's data.
    ''' </summary>
    Dim m_drItem As DataRow
    Public Sub New(ByRef drItem As DataRow)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_drItem = drItem

    End Sub

    Private Sub frmItemEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim strBarcode As String
            Dim strItemNumber As String
            Dim strDescription As String
            strItemNumber = m_drItem("ItemNumber").ToString
            strDescription = m_drItem("Description").ToString
            strBarcode = m_drItem("Barcode").ToString
            Me.lblItemNo.Text = strItemNumber
            Me.lblItemDesc.Text = strDescription
            Me.txtBarcode.Text = strBarcode
            ' With the text selected, the first typed key replaces the old barcode.
            Me.txtBarcode.Focus()
            Me.txtBarcode.SelectAll()
            Scanner_Ini()
            clsNetSuite.SetServicePreferences()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Button1 is Yes, so Enter confirms closing.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, _
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

            Me.Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim strBarcode As String
        strBarcode = Me.txtBarcode.Text.Trim

        Try
            Me.lblStatus.Visible = True
            ' Lets the status label paint before the web calls block the UI thread.
            Application.DoEvents()
            Dim strInternalID As String
            strInternalID = m_drItem("InternalID")
            strBarcode = Me.txtBarcode.Text.Trim
            ' A blank or all-space entry, such as "   ", shows a warning and makes no web call;
            ' Finally still hides the label.
            If strBarcode.Length = 0 Then
                MessageBox.Show("Please enter MPN Barcode.", "Warning")
                Exit Sub
            End If
            Dim objRecord As Record
            ' for inventory item
            objRecord = clsNetSuite.GetItemByInternalID(strInternalID, com.netsuite.webservices.RecordType.inventoryItem)
            If Not objRecord Is Nothing Then
                Dim objInventoryItem As com.netsuite.webservices.InventoryItem
                objInventoryItem = objRecord
                objInventoryItem.mpn = strBarcode
                ' A Specified flag set to False keeps that field out of the serialized update, so
                ' these values fetched with the record are not sent back.
                objInventoryItem.totalValueSpecified = False
                objInventoryItem.averageCostSpecified = False
                objInventoryItem.lastPurchasePriceSpecified = False
                m_drItem("Barcode") = strBarcode
                Dim objResponse As WriteResponse
                objResponse = clsNetSuite.UpdateRecord(objInventoryItem)
                If objResponse.status.isSuccess = True Then
                    MessageBox.Show("Save successfully!", "Information")
                    Me.Close()
                Else
                    ' Only the first status detail is shown, even if the response holds more.
                    MessageBox.Show(objResponse.status.statusDetail(0).message.ToString(), "Information")
                End If
            Else
                ' for non-inventory item
                objRecord = clsNetSuite.GetItemByInternalID(strInternalID, com.netsuite.webservices.RecordType.nonInventoryResaleItem)
                If Not objRecord Is Nothing Then
                    Dim objNonInventoryResaleItem As com.netsuite.webservices.NonInventoryResaleItem
                    objNonInventoryResaleItem = objRecord
                    objNonInventoryResaleItem.mpn = strBarcode
                    m_drItem("Barcode") = strBarcode
                    objNonInventoryResaleItem.cost = 0.5
                    objNonInventoryResaleItem.costSpecified = False
                    objNonInventoryResaleItem.costEstimateSpecified = False
                    objNonInventoryResaleItem.costEstimateTypeSpecified = False
                    objNonInventoryResaleItem.rateSpecified = False
                    objNonInventoryResaleItem.vsoePriceSpecified = False
                    objNonInventoryResaleItem.pricesIncludeTaxSpecified = False
                    objNonInventoryResaleItem.useMarginalRatesSpecified = False
                    objNonInventoryResaleItem.dontShowPriceSpecified = False
                    objNonInventoryResaleItem.receiptAmountSpecified = False
                    objNonInventoryResaleItem.shippingCostSpecified = False
                    objNonInventoryResaleItem.itemCarrierSpecified = False
                    objNonInventoryResaleItem.isTaxableSpecified = False
                    objNonInventoryResaleItem.handlingCostSpecified = False
                    ' Indexing pricing(0) and priceList(0) needs at least one entry in each; an
                    ' empty matrix throws, and the outer Catch reports the error.
                    objNonInventoryResaleItem.pricingMatrix.replaceAll = True
                    objNonInventoryResaleItem.pricingMatrix.pricing(0).priceList(0).valueSpecified = False
                    objNonInventoryResaleItem.pricingMatrix.pricing(0).priceList(0).quantitySpecified = False
                    Dim objResponse As WriteResponse
                    objResponse = clsNetSuite.UpdateRecord(objNonInventoryResaleItem)
                    If objResponse.status.isSuccess = True Then
                        MessageBox.Show("Save successfully!", "Information")
                        Me.Close()
                    Else
                        MessageBox.Show(objResponse.status.statusDetail(0).message.ToString(), "Information")
                    End If
                Else
                    ' Reached only when neither lookup returns a record.
                    MessageBox.Show("Could not find this item. Please try again!", "Error")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Me.lblStatus.Visible = False
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Errors from unhooking are ignored so they can never stop the form from closing.
    ''' </summary>
    Private Sub frmItemEdit_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            DisableScanner()
        Catch ex As Exception

        End Try
    End Sub
End Class
