<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOReceive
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
        Me.lblTitle = New System.Windows.Forms.Label
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.colReceive = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colItem = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colQuantity = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colRemaining = New System.Windows.Forms.DataGridTextBoxColumn
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnReceiveAll = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblPONumber = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpTranDate = New System.Windows.Forms.DateTimePicker
        Me.btnSave = New System.Windows.Forms.Button
        Me.lblStatus = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDeliveryNumber = New System.Windows.Forms.TextBox
        Me.btnInputDeliveryNo = New System.Windows.Forms.Button
        Me.btnExpand = New System.Windows.Forms.Button
        Me.lblTotalRecord = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitle.Location = New System.Drawing.Point(3, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 20)
        Me.lblTitle.Text = ">>PO Receive"
        '
        'gridView
        '
        Me.gridView.AllowSorting = False
        Me.gridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.gridView.Location = New System.Drawing.Point(5, 137)
        Me.gridView.Name = "gridView"
        Me.gridView.PreferredRowHeight = 60
        Me.gridView.ReadOnly = True
        Me.gridView.RowHeadersVisible = False
        Me.gridView.Size = New System.Drawing.Size(234, 154)
        Me.gridView.TabIndex = 50
        Me.gridView.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colReceive)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colItem)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colQuantity)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colRemaining)
        Me.DataGridTableStyle1.MappingName = "tbPOItemList"
        '
        'colReceive
        '
        Me.colReceive.Format = ""
        Me.colReceive.FormatInfo = Nothing
        Me.colReceive.MappingName = "ReceiveCol"
        Me.colReceive.NullText = "Receive"
        '
        'colItem
        '
        Me.colItem.Format = ""
        Me.colItem.FormatInfo = Nothing
        Me.colItem.HeaderText = "Item"
        Me.colItem.MappingName = "ItemNumber"
        Me.colItem.NullText = ""
        Me.colItem.Width = 120
        '
        'colQuantity
        '
        Me.colQuantity.Format = ""
        Me.colQuantity.FormatInfo = Nothing
        Me.colQuantity.HeaderText = "Quantity"
        Me.colQuantity.MappingName = "Quantity"
        Me.colQuantity.Width = 70
        '
        'colRemaining
        '
        Me.colRemaining.Format = ""
        Me.colRemaining.FormatInfo = Nothing
        Me.colRemaining.HeaderText = "Remaining"
        Me.colRemaining.MappingName = "Remaining"
        Me.colRemaining.Width = 70
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(5, 297)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 20)
        Me.btnClose.TabIndex = 51
        Me.btnClose.Text = "Close"
        '
        'btnReceiveAll
        '
        Me.btnReceiveAll.Location = New System.Drawing.Point(5, 111)
        Me.btnReceiveAll.Name = "btnReceiveAll"
        Me.btnReceiveAll.Size = New System.Drawing.Size(113, 20)
        Me.btnReceiveAll.TabIndex = 52
        Me.btnReceiveAll.Text = "Receive All"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(5, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.Text = "PO #:"
        '
        'lblPONumber
        '
        Me.lblPONumber.Location = New System.Drawing.Point(77, 31)
        Me.lblPONumber.Name = "lblPONumber"
        Me.lblPONumber.Size = New System.Drawing.Size(160, 20)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(5, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.Text = "Date:"
        '
        'dtpTranDate
        '
        Me.dtpTranDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpTranDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTranDate.Location = New System.Drawing.Point(77, 54)
        Me.dtpTranDate.Name = "dtpTranDate"
        Me.dtpTranDate.Size = New System.Drawing.Size(136, 22)
        Me.dtpTranDate.TabIndex = 55
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(124, 297)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(113, 20)
        Me.btnSave.TabIndex = 51
        Me.btnSave.Text = "Save"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(124, 6)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(89, 18)
        Me.lblStatus.Text = "Please wait..."
        Me.lblStatus.Visible = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(5, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 20)
        Me.Label2.Text = "Delivery #:"
        '
        'txtDeliveryNumber
        '
        Me.txtDeliveryNumber.Location = New System.Drawing.Point(77, 82)
        Me.txtDeliveryNumber.Name = "txtDeliveryNumber"
        Me.txtDeliveryNumber.Size = New System.Drawing.Size(136, 21)
        Me.txtDeliveryNumber.TabIndex = 61
        '
        'btnInputDeliveryNo
        '
        Me.btnInputDeliveryNo.Location = New System.Drawing.Point(219, 82)
        Me.btnInputDeliveryNo.Name = "btnInputDeliveryNo"
        Me.btnInputDeliveryNo.Size = New System.Drawing.Size(18, 20)
        Me.btnInputDeliveryNo.TabIndex = 62
        Me.btnInputDeliveryNo.Text = "i"
        '
        'btnExpand
        '
        Me.btnExpand.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnExpand.Location = New System.Drawing.Point(219, 110)
        Me.btnExpand.Name = "btnExpand"
        Me.btnExpand.Size = New System.Drawing.Size(17, 20)
        Me.btnExpand.TabIndex = 69
        Me.btnExpand.Text = "^"
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(182, 114)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(31, 17)
        Me.lblTotalRecord.Text = "0"
        '
        'frmPOReceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.btnExpand)
        Me.Controls.Add(Me.btnInputDeliveryNo)
        Me.Controls.Add(Me.txtDeliveryNumber)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.dtpTranDate)
        Me.Controls.Add(Me.lblPONumber)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReceiveAll)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.lblTitle)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmPOReceive"
        Me.Text = "PO Receipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReceiveAll As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents colItem As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colQuantity As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colRemaining As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPONumber As System.Windows.Forms.Label
    Friend WithEvents colReceive As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpTranDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDeliveryNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnInputDeliveryNo As System.Windows.Forms.Button
    Friend WithEvents btnExpand As System.Windows.Forms.Button
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label

End Class
