<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStocktakeOffline
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnEnter = New System.Windows.Forms.Button
        Me.txtQuantity = New System.Windows.Forms.TextBox
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.btnDone = New System.Windows.Forms.Button
        Me.lblBarcode = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.lblItemDesc = New System.Windows.Forms.Label
        Me.btnInputItemID = New System.Windows.Forms.Button
        Me.lblTotalRecord = New System.Windows.Forms.Label
        Me.StockTake = New System.Windows.Forms.DataGridTableStyle
        Me.RecordID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.InternalID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Barcode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ItemNumber = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Quantity = New System.Windows.Forms.DataGridTextBoxColumn
        Me.ItemDesc = New System.Windows.Forms.DataGridTextBoxColumn
        Me.gridview = New System.Windows.Forms.DataGrid
        Me.btnExit = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblItemNumber = New System.Windows.Forms.Label
        Me.txtBarcode = New System.Windows.Forms.TextBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnExpand = New System.Windows.Forms.Button
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.LocationName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.SuspendLayout()
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnEnter.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnEnter.Location = New System.Drawing.Point(190, 136)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(46, 20)
        Me.btnEnter.TabIndex = 4
        Me.btnEnter.Text = "Add"
        '
        'txtQuantity
        '
        Me.txtQuantity.ForeColor = System.Drawing.Color.Red
        Me.txtQuantity.Location = New System.Drawing.Point(75, 135)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(109, 21)
        Me.txtQuantity.TabIndex = 3
        Me.txtQuantity.Text = "0"
        '
        'btnDone
        '
        Me.btnDone.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDone.Location = New System.Drawing.Point(5, 297)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(113, 20)
        Me.btnDone.TabIndex = 6
        Me.btnDone.Text = "Done"
        '
        'lblBarcode
        '
        Me.lblBarcode.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblBarcode.Location = New System.Drawing.Point(5, 35)
        Me.lblBarcode.Name = "lblBarcode"
        Me.lblBarcode.Size = New System.Drawing.Size(57, 20)
        Me.lblBarcode.Text = "Barcode:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(5, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 20)
        Me.Label2.Text = "Count Qty:"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(75, 114)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(84, 18)
        Me.lblStatus.Text = "Please wait..."
        Me.lblStatus.Visible = False
        '
        'lblItemDesc
        '
        Me.lblItemDesc.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblItemDesc.Location = New System.Drawing.Point(6, 88)
        Me.lblItemDesc.Name = "lblItemDesc"
        Me.lblItemDesc.Size = New System.Drawing.Size(230, 44)
        Me.lblItemDesc.Text = "Desc: Unknown"
        '
        'btnInputItemID
        '
        Me.btnInputItemID.Location = New System.Drawing.Point(219, 34)
        Me.btnInputItemID.Name = "btnInputItemID"
        Me.btnInputItemID.Size = New System.Drawing.Size(18, 20)
        Me.btnInputItemID.TabIndex = 23
        Me.btnInputItemID.Text = "i"
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(6, 166)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(50, 17)
        Me.lblTotalRecord.Text = "0"
        '
        'StockTake
        '
        Me.StockTake.GridColumnStyles.Add(Me.RecordID)
        Me.StockTake.GridColumnStyles.Add(Me.InternalID)
        Me.StockTake.GridColumnStyles.Add(Me.Barcode)
        Me.StockTake.GridColumnStyles.Add(Me.ItemNumber)
        Me.StockTake.GridColumnStyles.Add(Me.Quantity)
        Me.StockTake.GridColumnStyles.Add(Me.ItemDesc)
        Me.StockTake.GridColumnStyles.Add(Me.LocationName)
        Me.StockTake.MappingName = "tbStocktake"
        '
        'RecordID
        '
        Me.RecordID.Format = ""
        Me.RecordID.FormatInfo = Nothing
        Me.RecordID.MappingName = "RecordID"
        Me.RecordID.Width = 0
        '
        'InternalID
        '
        Me.InternalID.Format = ""
        Me.InternalID.FormatInfo = Nothing
        Me.InternalID.HeaderText = "InternalID"
        Me.InternalID.MappingName = "InternalID"
        Me.InternalID.Width = 0
        '
        'Barcode
        '
        Me.Barcode.Format = ""
        Me.Barcode.FormatInfo = Nothing
        Me.Barcode.HeaderText = "Barcode"
        Me.Barcode.MappingName = "Barcode"
        Me.Barcode.NullText = """"""
        Me.Barcode.Width = 90
        '
        'ItemNumber
        '
        Me.ItemNumber.Format = ""
        Me.ItemNumber.FormatInfo = Nothing
        Me.ItemNumber.HeaderText = "Item"
        Me.ItemNumber.MappingName = "ItemNumber"
        Me.ItemNumber.Width = 100
        '
        'Quantity
        '
        Me.Quantity.Format = ""
        Me.Quantity.FormatInfo = Nothing
        Me.Quantity.HeaderText = "Count Qty"
        Me.Quantity.MappingName = "Quantity"
        Me.Quantity.Width = 70
        '
        'ItemDesc
        '
        Me.ItemDesc.Format = ""
        Me.ItemDesc.FormatInfo = Nothing
        Me.ItemDesc.HeaderText = "Description"
        Me.ItemDesc.MappingName = "ItemDescription"
        Me.ItemDesc.NullText = """"""
        Me.ItemDesc.Width = 250
        '
        'gridview
        '
        Me.gridview.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gridview.Location = New System.Drawing.Point(5, 187)
        Me.gridview.Name = "gridview"
        Me.gridview.Size = New System.Drawing.Size(232, 104)
        Me.gridview.TabIndex = 8
        Me.gridview.TableStyles.Add(Me.StockTake)
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnExit.Location = New System.Drawing.Point(123, 297)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(113, 20)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Exit"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(6, 60)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 20)
        Me.Label3.Text = "Item:"
        '
        'lblItemNumber
        '
        Me.lblItemNumber.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblItemNumber.Location = New System.Drawing.Point(49, 60)
        Me.lblItemNumber.Name = "lblItemNumber"
        Me.lblItemNumber.Size = New System.Drawing.Size(187, 20)
        '
        'txtBarcode
        '
        Me.txtBarcode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBarcode.Location = New System.Drawing.Point(75, 34)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(137, 21)
        Me.txtBarcode.TabIndex = 2
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.Location = New System.Drawing.Point(75, 162)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(109, 20)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "Remove Item"
        '
        'btnExpand
        '
        Me.btnExpand.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnExpand.Location = New System.Drawing.Point(219, 162)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(17, 20)
        Me.btnExpand.TabIndex = 37
        Me.btnExpand.Text = "^"
        '
        'cboLocation
        '
        Me.cboLocation.ForeColor = System.Drawing.Color.Red
        Me.cboLocation.Location = New System.Drawing.Point(75, 5)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(137, 22)
        Me.cboLocation.TabIndex = 69
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(5, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 20)
        Me.Label4.Text = "Location:"
        '
        'LocationName
        '
        Me.LocationName.Format = ""
        Me.LocationName.FormatInfo = Nothing
        Me.LocationName.HeaderText = "Location"
        Me.LocationName.MappingName = "LocationName"
        Me.LocationName.NullText = """"""
        Me.LocationName.Width = 100
        '
        'frmStocktakeOffline
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.cboLocation)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnExpand)
        Me.Controls.Add(Me.btnInputItemID)
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblItemDesc)
        Me.Controls.Add(Me.lblItemNumber)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblBarcode)
        Me.Controls.Add(Me.gridview)
        Me.Controls.Add(Me.txtQuantity)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEnter)
        Me.Controls.Add(Me.txtBarcode)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmStocktake"
        Me.Text = "Scan Items"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents lblBarcode As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblItemDesc As System.Windows.Forms.Label
    Friend WithEvents btnInputItemID As System.Windows.Forms.Button
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label
    Friend WithEvents StockTake As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents RecordID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents InternalID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Barcode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Quantity As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ItemNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents gridview As System.Windows.Forms.DataGrid
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblItemNumber As System.Windows.Forms.Label
    Friend WithEvents txtBarcode As System.Windows.Forms.TextBox
    Friend WithEvents ItemDesc As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LocationName As System.Windows.Forms.DataGridTextBoxColumn
End Class
