<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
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
        Me.btnStocktake = New System.Windows.Forms.Button
        Me.btnStockReceive = New System.Windows.Forms.Button
        Me.btnStockIssue = New System.Windows.Forms.Button
        Me.btnItemLookup = New System.Windows.Forms.Button
        Me.btnReceivePO = New System.Windows.Forms.Button
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblTitle2 = New System.Windows.Forms.Label
        Me.btnStockTransfer = New System.Windows.Forms.Button
        Me.btnLogout = New System.Windows.Forms.Button
        Me.btnStockIssueForPO = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblEmployee = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnStocktake
        '
        Me.btnStocktake.Location = New System.Drawing.Point(124, 230)
        Me.btnStocktake.Name = "btnStocktake"
        Me.btnStocktake.Size = New System.Drawing.Size(112, 35)
        Me.btnStocktake.TabIndex = 5
        Me.btnStocktake.Text = "Stocktake"
        '
        'btnStockReceive
        '
        Me.btnStockReceive.Location = New System.Drawing.Point(124, 148)
        Me.btnStockReceive.Name = "btnStockReceive"
        Me.btnStockReceive.Size = New System.Drawing.Size(112, 35)
        Me.btnStockReceive.TabIndex = 3
        Me.btnStockReceive.Text = "Stock Receive"
        '
        'btnStockIssue
        '
        Me.btnStockIssue.Location = New System.Drawing.Point(4, 148)
        Me.btnStockIssue.Name = "btnStockIssue"
        Me.btnStockIssue.Size = New System.Drawing.Size(112, 35)
        Me.btnStockIssue.TabIndex = 4
        Me.btnStockIssue.Text = "Stock Issue"
        '
        'btnItemLookup
        '
        Me.btnItemLookup.Location = New System.Drawing.Point(4, 107)
        Me.btnItemLookup.Name = "btnItemLookup"
        Me.btnItemLookup.Size = New System.Drawing.Size(112, 35)
        Me.btnItemLookup.TabIndex = 1
        Me.btnItemLookup.Text = "Item Lookup"
        '
        'btnReceivePO
        '
        Me.btnReceivePO.Location = New System.Drawing.Point(124, 107)
        Me.btnReceivePO.Name = "btnReceivePO"
        Me.btnReceivePO.Size = New System.Drawing.Size(112, 35)
        Me.btnReceivePO.TabIndex = 2
        Me.btnReceivePO.Text = "Receive PO"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.lblVersion.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblVersion.Location = New System.Drawing.Point(4, 35)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(232, 18)
        Me.lblVersion.Text = "(Version 1.0.1)"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTitle2
        '
        Me.lblTitle2.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle2.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitle2.Location = New System.Drawing.Point(4, 10)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(232, 25)
        Me.lblTitle2.Text = "Main Menu"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnStockTransfer
        '
        Me.btnStockTransfer.Location = New System.Drawing.Point(4, 230)
        Me.btnStockTransfer.Name = "btnStockTransfer"
        Me.btnStockTransfer.Size = New System.Drawing.Size(112, 35)
        Me.btnStockTransfer.TabIndex = 4
        Me.btnStockTransfer.Text = "Stock Transfer"
        '
        'btnLogout
        '
        Me.btnLogout.Location = New System.Drawing.Point(124, 282)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(112, 35)
        Me.btnLogout.TabIndex = 4
        Me.btnLogout.Text = "LogOut"
        '
        'btnStockIssueForPO
        '
        Me.btnStockIssueForPO.Location = New System.Drawing.Point(4, 189)
        Me.btnStockIssueForPO.Name = "btnStockIssueForPO"
        Me.btnStockIssueForPO.Size = New System.Drawing.Size(232, 35)
        Me.btnStockIssueForPO.TabIndex = 4
        Me.btnStockIssueForPO.Text = "Stock Issue From PO"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(4, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 20)
        Me.Label1.Text = "Location:"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label2.Location = New System.Drawing.Point(4, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 20)
        Me.Label2.Text = "Employee:"
        '
        'lblEmployee
        '
        Me.lblEmployee.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblEmployee.Location = New System.Drawing.Point(81, 83)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(155, 20)
        '
        'lblLocation
        '
        Me.lblLocation.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblLocation.ForeColor = System.Drawing.Color.Red
        Me.lblLocation.Location = New System.Drawing.Point(81, 61)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(155, 20)
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblEmployee)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnStocktake)
        Me.Controls.Add(Me.btnStockReceive)
        Me.Controls.Add(Me.btnLogout)
        Me.Controls.Add(Me.btnStockIssueForPO)
        Me.Controls.Add(Me.btnStockTransfer)
        Me.Controls.Add(Me.btnStockIssue)
        Me.Controls.Add(Me.btnItemLookup)
        Me.Controls.Add(Me.btnReceivePO)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblTitle2)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmMenu"
        Me.Text = "Menu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStocktake As System.Windows.Forms.Button
    Friend WithEvents btnStockReceive As System.Windows.Forms.Button
    Friend WithEvents btnStockIssue As System.Windows.Forms.Button
    Friend WithEvents btnItemLookup As System.Windows.Forms.Button
    Friend WithEvents btnReceivePO As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents btnStockTransfer As System.Windows.Forms.Button
    Friend WithEvents btnLogout As System.Windows.Forms.Button
    Friend WithEvents btnStockIssueForPO As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
End Class
