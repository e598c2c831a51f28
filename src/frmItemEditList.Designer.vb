<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemEditList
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
        Me.btnInputItemNo = New System.Windows.Forms.Button
        Me.lblTotalRecord = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.coldItemID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colQty = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colQtyOnOrder = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colItemNumber = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colDescription = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colManufacture = New System.Windows.Forms.DataGridTextBoxColumn
        Me.txtItemNo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboLocation = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSearch = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnInputItemNo
        '
        Me.btnInputItemNo.Location = New System.Drawing.Point(218, 36)
        Me.btnInputItemNo.Name = "btnInputItemNo"
        Me.btnInputItemNo.Size = New System.Drawing.Size(18, 20)
        Me.btnInputItemNo.TabIndex = 4
        Me.btnInputItemNo.Text = "i"
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(3, 63)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(31, 17)
        Me.lblTotalRecord.Text = "0"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(157, 63)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(77, 18)
        Me.lblStatus.Text = "Please wait..."
        Me.lblStatus.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(5, 297)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 20)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(124, 297)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(113, 20)
        Me.btnSelect.TabIndex = 7
        Me.btnSelect.Text = "Select"
        '
        'dgItem
        '
        Me.dgItem.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgItem.Location = New System.Drawing.Point(4, 88)
        Me.dgItem.Name = "dgItem"
        Me.dgItem.PreferredRowHeight = 32
        Me.dgItem.Size = New System.Drawing.Size(232, 203)
        Me.dgItem.TabIndex = 30
        Me.dgItem.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.coldItemID)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colQty)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colQtyOnOrder)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colItemNumber)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colDescription)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colManufacture)
        Me.DataGridTableStyle1.MappingName = "tbStock"
        '
        'coldItemID
        '
        Me.coldItemID.Format = ""
        Me.coldItemID.FormatInfo = Nothing
        Me.coldItemID.HeaderText = "ItemID"
        Me.coldItemID.MappingName = "InternalID"
        Me.coldItemID.Width = 0
        '
        'colQty
        '
        Me.colQty.Format = ""
        Me.colQty.FormatInfo = Nothing
        Me.colQty.HeaderText = "Qty"
        Me.colQty.MappingName = "Qty"
        Me.colQty.NullText = "0"
        '
        'colQtyOnOrder
        '
        Me.colQtyOnOrder.Format = ""
        Me.colQtyOnOrder.FormatInfo = Nothing
        Me.colQtyOnOrder.HeaderText = "Qty. On Order"
        Me.colQtyOnOrder.MappingName = "QtyOnOrder"
        Me.colQtyOnOrder.NullText = "0"
        Me.colQtyOnOrder.Width = 90
        '
        'colItemNumber
        '
        Me.colItemNumber.Format = ""
        Me.colItemNumber.FormatInfo = Nothing
        Me.colItemNumber.HeaderText = "Item Number"
        Me.colItemNumber.MappingName = "ItemNumber"
        Me.colItemNumber.NullText = ""
        Me.colItemNumber.Width = 100
        '
        'colDescription
        '
        Me.colDescription.Format = ""
        Me.colDescription.FormatInfo = Nothing
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.MappingName = "Description"
        Me.colDescription.NullText = ""
        Me.colDescription.Width = 150
        '
        'colManufacture
        '
        Me.colManufacture.Format = ""
        Me.colManufacture.FormatInfo = Nothing
        Me.colManufacture.HeaderText = "Manufacturer"
        Me.colManufacture.MappingName = "Manufacturer"
        Me.colManufacture.NullText = ""
        Me.colManufacture.Width = 120
        '
        'txtItemNo
        '
        Me.txtItemNo.Location = New System.Drawing.Point(74, 35)
        Me.txtItemNo.Name = "txtItemNo"
        Me.txtItemNo.Size = New System.Drawing.Size(138, 21)
        Me.txtItemNo.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(4, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 20)
        Me.Label1.Text = "Item Code:"
        '
        'cboLocation
        '
        Me.cboLocation.ForeColor = System.Drawing.Color.Red
        Me.cboLocation.Location = New System.Drawing.Point(74, 7)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(138, 22)
        Me.cboLocation.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(4, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 20)
        Me.Label2.Text = "Location:"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(74, 62)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 20)
        Me.btnSearch.TabIndex = 42
        Me.btnSearch.Text = "Search"
        '
        'frmItemList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.cboLocation)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnInputItemNo)
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgItem)
        Me.Controls.Add(Me.txtItemNo)
        Me.Controls.Add(Me.Label1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmItemList"
        Me.Text = "frmItemList"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnInputItemNo As System.Windows.Forms.Button
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgItem As System.Windows.Forms.DataGrid
    Friend WithEvents txtItemNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents colItemNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colQty As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents coldItemID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colManufacture As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colQtyOnOrder As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
End Class
