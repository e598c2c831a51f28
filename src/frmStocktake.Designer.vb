Imports System.Data.SqlServerCe
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStocktake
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnAddItem = New System.Windows.Forms.Button()
        Me.dtpTranDate = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.dgMain = New System.Windows.Forms.DataGrid()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.colInternalID = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colEdit = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colRemove = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colQtyCount = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colItemNumber = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colDescription = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.colPrice = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.btnDone = New System.Windows.Forms.Button()
        Me.lblTotalRecord = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cboLocation = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboDepartment = New System.Windows.Forms.ComboBox()
        Me.btnExpand = New System.Windows.Forms.Button()
        Me.colRecordID = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitle.Location = New System.Drawing.Point(3, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(124, 20)
        Me.lblTitle.Text = ">>Stocktake"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(5, 297)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 20)
        Me.btnClose.TabIndex = 51
        Me.btnClose.Text = "Close"
        '
        'btnAddItem
        '
        Me.btnAddItem.Location = New System.Drawing.Point(79, 113)
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.Size = New System.Drawing.Size(134, 20)
        Me.btnAddItem.TabIndex = 52
        Me.btnAddItem.Text = "Add Item"
        '
        'dtpTranDate
        '
        Me.dtpTranDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpTranDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTranDate.Location = New System.Drawing.Point(79, 85)
        Me.dtpTranDate.Name = "dtpTranDate"
        Me.dtpTranDate.Size = New System.Drawing.Size(134, 22)
        Me.dtpTranDate.TabIndex = 59
        '
        'lblDate
        '
        Me.lblDate.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblDate.Location = New System.Drawing.Point(5, 87)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(68, 20)
        Me.lblDate.Text = "Date:"
        '
        'dgMain
        '
        Me.dgMain.AllowSorting = False
        Me.dgMain.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgMain.Location = New System.Drawing.Point(5, 139)
        Me.dgMain.Name = "dgMain"
        Me.dgMain.PreferredRowHeight = 40
        Me.dgMain.RowHeadersVisible = False
        Me.dgMain.Size = New System.Drawing.Size(232, 152)
        Me.dgMain.TabIndex = 61
        Me.dgMain.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colRecordID)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colInternalID)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colEdit)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colRemove)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colQtyCount)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colItemNumber)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colDescription)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colPrice)
        Me.DataGridTableStyle1.MappingName = "tbItemList"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'colInternalID
        '
        Me.colInternalID.Format = ""
        Me.colInternalID.FormatInfo = Nothing
        Me.colInternalID.HeaderText = "InternalID"
        Me.colInternalID.MappingName = "InternalID"
        Me.colInternalID.Width = 0
        '
        'colEdit
        '
        Me.colEdit.Format = ""
        Me.colEdit.FormatInfo = Nothing
        Me.colEdit.MappingName = "EditCol"
        '
        'colRemove
        '
        Me.colRemove.Format = ""
        Me.colRemove.FormatInfo = Nothing
        Me.colRemove.MappingName = "RemoveCol"
        '
        'colQtyCount
        '
        Me.colQtyCount.Format = ""
        Me.colQtyCount.FormatInfo = Nothing
        Me.colQtyCount.HeaderText = "Qty. Count"
        Me.colQtyCount.MappingName = "Quantity"
        Me.colQtyCount.NullText = "0"
        Me.colQtyCount.Width = 70
        '
        'colItemNumber
        '
        Me.colItemNumber.Format = ""
        Me.colItemNumber.FormatInfo = Nothing
        Me.colItemNumber.HeaderText = "Item Number"
        Me.colItemNumber.MappingName = "ItemNumber"
        Me.colItemNumber.NullText = ""
        Me.colItemNumber.Width = 70
        '
        'colDescription
        '
        Me.colDescription.Format = ""
        Me.colDescription.FormatInfo = Nothing
        Me.colDescription.HeaderText = "Description"
        Me.colDescription.MappingName = "ItemDescription"
        Me.colDescription.NullText = ""
        Me.colDescription.Width = 200
        '
        'colPrice
        '
        Me.colPrice.Format = ""
        Me.colPrice.FormatInfo = Nothing
        Me.colPrice.HeaderText = "Price"
        Me.colPrice.MappingName = "Price"
        Me.colPrice.NullText = "0"
        Me.colPrice.Width = 80
        '
        'btnDone
        '
        Me.btnDone.Enabled = False
        Me.btnDone.Location = New System.Drawing.Point(123, 297)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(113, 20)
        Me.btnDone.TabIndex = 52
        Me.btnDone.Text = "Done"
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(5, 114)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(34, 17)
        Me.lblTotalRecord.Text = "0"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(133, 8)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(80, 18)
        Me.lblStatus.Text = "Please wait..."
        Me.lblStatus.Visible = False
        '
        'cboLocation
        '
        Me.cboLocation.ForeColor = System.Drawing.Color.Red
        Me.cboLocation.Location = New System.Drawing.Point(79, 29)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(134, 22)
        Me.cboLocation.TabIndex = 67
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(4, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 20)
        Me.Label4.Text = "Location:"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label5.Location = New System.Drawing.Point(4, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 20)
        Me.Label5.Text = "Department:"
        '
        'cboDepartment
        '
        Me.cboDepartment.Enabled = False
        Me.cboDepartment.ForeColor = System.Drawing.Color.Red
        Me.cboDepartment.Location = New System.Drawing.Point(79, 57)
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Size = New System.Drawing.Size(134, 22)
        Me.cboDepartment.TabIndex = 67
        '
        'btnExpand
        '
        Me.btnExpand.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnExpand.Location = New System.Drawing.Point(219, 113)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(17, 20)
        Me.btnExpand.TabIndex = 76
        Me.btnExpand.Text = "^"
        '
        'colRecordID
        '
        Me.colRecordID.Format = ""
        Me.colRecordID.FormatInfo = Nothing
        Me.colRecordID.HeaderText = "RecordID"
        Me.colRecordID.MappingName = "RecordID"
        Me.colRecordID.Width = 0
        '
        'frmStocktake
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExpand)
        Me.Controls.Add(Me.cboDepartment)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboLocation)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.dgMain)
        Me.Controls.Add(Me.dtpTranDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDone)
        Me.Controls.Add(Me.btnAddItem)
        Me.Controls.Add(Me.lblTitle)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmStocktake"
        Me.Text = "PO Receipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnAddItem As System.Windows.Forms.Button
    Friend WithEvents dtpTranDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents dgMain As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents btnDone As System.Windows.Forms.Button
    Friend WithEvents colInternalID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colEdit As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colItemNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colPrice As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colQtyCount As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cboLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboDepartment As System.Windows.Forms.ComboBox
    Friend WithEvents colRemove As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents colRecordID As System.Windows.Forms.DataGridTextBoxColumn
End Class
