<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerList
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
        Me.btnInputCustName = New System.Windows.Forms.Button
        Me.lblTotalRecord = New System.Windows.Forms.Label
        Me.lblStatus = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSelect = New System.Windows.Forms.Button
        Me.dgItem = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.colInternalID = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colCustomerNumber = New System.Windows.Forms.DataGridTextBoxColumn
        Me.colCustomerName = New System.Windows.Forms.DataGridTextBoxColumn
        Me.txtCustName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCustNo = New System.Windows.Forms.TextBox
        Me.btnInputCustNo = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnInputCustName
        '
        Me.btnInputCustName.Location = New System.Drawing.Point(218, 36)
        Me.btnInputCustName.Name = "btnInputCustName"
        Me.btnInputCustName.Size = New System.Drawing.Size(18, 20)
        Me.btnInputCustName.TabIndex = 4
        Me.btnInputCustName.Text = "i"
        '
        'lblTotalRecord
        '
        Me.lblTotalRecord.ForeColor = System.Drawing.Color.Red
        Me.lblTotalRecord.Location = New System.Drawing.Point(5, 64)
        Me.lblTotalRecord.Name = "lblTotalRecord"
        Me.lblTotalRecord.Size = New System.Drawing.Size(31, 17)
        Me.lblTotalRecord.Text = "0"
        '
        'lblStatus
        '
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(148, 63)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 18)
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
        Me.dgItem.AllowSorting = False
        Me.dgItem.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dgItem.Location = New System.Drawing.Point(4, 88)
        Me.dgItem.Name = "dgItem"
        Me.dgItem.Size = New System.Drawing.Size(232, 203)
        Me.dgItem.TabIndex = 30
        Me.dgItem.TableStyles.Add(Me.DataGridTableStyle1)
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colInternalID)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colCustomerNumber)
        Me.DataGridTableStyle1.GridColumnStyles.Add(Me.colCustomerName)
        Me.DataGridTableStyle1.MappingName = "tbCustomer"
        Me.DataGridTableStyle1.ReadOnly = True
        '
        'colInternalID
        '
        Me.colInternalID.Format = ""
        Me.colInternalID.FormatInfo = Nothing
        Me.colInternalID.HeaderText = "ItemID"
        Me.colInternalID.MappingName = "InternalID"
        Me.colInternalID.Width = 0
        '
        'colCustomerNumber
        '
        Me.colCustomerNumber.Format = ""
        Me.colCustomerNumber.FormatInfo = Nothing
        Me.colCustomerNumber.HeaderText = "Customer Number"
        Me.colCustomerNumber.MappingName = "CustomerNumber"
        Me.colCustomerNumber.NullText = ""
        Me.colCustomerNumber.Width = 100
        '
        'colCustomerName
        '
        Me.colCustomerName.Format = ""
        Me.colCustomerName.FormatInfo = Nothing
        Me.colCustomerName.HeaderText = "Name"
        Me.colCustomerName.MappingName = "CustomerName"
        Me.colCustomerName.NullText = ""
        Me.colCustomerName.Width = 150
        '
        'txtCustName
        '
        Me.txtCustName.Location = New System.Drawing.Point(67, 35)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Size = New System.Drawing.Size(145, 21)
        Me.txtCustName.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(4, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 20)
        Me.Label1.Text = "Name:"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(4, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 20)
        Me.Label3.Text = "Cust No:"
        '
        'txtCustNo
        '
        Me.txtCustNo.Location = New System.Drawing.Point(67, 8)
        Me.txtCustNo.Name = "txtCustNo"
        Me.txtCustNo.Size = New System.Drawing.Size(145, 21)
        Me.txtCustNo.TabIndex = 1
        '
        'btnInputCustNo
        '
        Me.btnInputCustNo.Location = New System.Drawing.Point(218, 8)
        Me.btnInputCustNo.Name = "btnInputCustNo"
        Me.btnInputCustNo.Size = New System.Drawing.Size(18, 20)
        Me.btnInputCustNo.TabIndex = 2
        Me.btnInputCustNo.Text = "i"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(67, 62)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 20)
        Me.btnSearch.TabIndex = 34
        Me.btnSearch.Text = "Search"
        '
        'frmCustomerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnInputCustNo)
        Me.Controls.Add(Me.btnInputCustName)
        Me.Controls.Add(Me.lblTotalRecord)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.dgItem)
        Me.Controls.Add(Me.txtCustName)
        Me.Controls.Add(Me.txtCustNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmCustomerList"
        Me.Text = "frmItemList"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnInputCustName As System.Windows.Forms.Button
    Friend WithEvents lblTotalRecord As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents dgItem As System.Windows.Forms.DataGrid
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCustNo As System.Windows.Forms.TextBox
    Friend WithEvents btnInputCustNo As System.Windows.Forms.Button
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents colCustomerNumber As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colCustomerName As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents colInternalID As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents btnSearch As System.Windows.Forms.Button
End Class
