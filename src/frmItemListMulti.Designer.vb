<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemListMulti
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
        Me.lblTotalRecord = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.coldItemID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colBarcode = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colItemNumber = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colDescription = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colCost = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colQty = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(205, 47)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(31, 17)
        Me.lblTotalRecord.Text = "0"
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
        Me.dgItem.AllowSorting = False
        Me.dgItem.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgItem.Location = New System.Drawing.Point(4, 67)
        Me.dgItem.Name = "dgItem"
        Me.dgItem.Size = New System.Drawing.Size(232, 224)
        Me.dgItem.TabIndex = 30
        Me.dgItem.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.coldItemID)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colBarcode)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colItemNumber)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colDescription)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colCost)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colQty)
        Me.DataGridTableStyle1.MappingName = "tbStock"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'coldItemID
        '
        Me.coldItemID.Format = ""
        Me.coldItemID.FormatInfo = Nothing
        Me.coldItemID.HeaderText = "ItemID"
        Me.coldItemID.MappingName = "InternalID"
        Me.coldItemID.Width = 0
        '
        'colBarcode
        '
        Me.colBarcode.Format = ""
        Me.colBarcode.FormatInfo = Nothing
        Me.colBarcode.HeaderText = "Barcode"
        Me.colBarcode.MappingName = "Barcode"
        Me.colBarcode.NullText = ""
        Me.colBarcode.Width = 70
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
        'colCost
        '
        Me.colCost.Format = ""
        Me.colCost.FormatInfo = Nothing
        Me.colCost.HeaderText = "Cost"
        Me.colCost.MappingName = "Cost"
        Me.colCost.NullText = "0"
        '
        'colQty
        '
        Me.colQty.Format = ""
        Me.colQty.FormatInfo = Nothing
        Me.colQty.HeaderText = "Qty"
        Me.colQty.MappingName = "Qty"
        Me.colQty.NullText = "0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 38)
        Me.Label1.Text = "There are multiple items for this scan. Please select the correct one:"
        '
        'frmItemListMulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgItem)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmItemListMulti"
        Me.Text = "frmItemList"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgItem As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents colBarcode As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colItemNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colDescription As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colCost As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colQty As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents coldItemID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
