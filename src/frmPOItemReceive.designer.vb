<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPOItemReceive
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
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblPOStatus = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblPONumber = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblItem = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblRemaining = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtReceiveQty = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitle.Location = New System.Drawing.Point(3, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(152, 20)
        Me.lblTitle.Text = ">>PO Item Receive"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(5, 297)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(113, 20)
        Me.btnClose.TabIndex = 51
        Me.btnClose.Text = "Close"
        '
        'lblPOStatus
        '
        Me.lblPOStatus.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPOStatus.Location = New System.Drawing.Point(5, 90)
        Me.lblPOStatus.Name = "lblPOStatus"
        Me.lblPOStatus.Size = New System.Drawing.Size(195, 31)
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(4, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.Text = "PO #:"
        '
        'lblPONumber
        '
        Me.lblPONumber.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPONumber.Location = New System.Drawing.Point(46, 31)
        Me.lblPONumber.Name = "lblPONumber"
        Me.lblPONumber.Size = New System.Drawing.Size(145, 20)
        Me.lblPONumber.Text = "PO-Test10"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(124, 297)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(113, 20)
        Me.btnSave.TabIndex = 52
        Me.btnSave.Text = "OK"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(5, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 20)
        Me.Label1.Text = "Item:"
        '
        'lblItem
        '
        Me.lblItem.Location = New System.Drawing.Point(46, 60)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(191, 89)
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label4.Location = New System.Drawing.Point(5, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 20)
        Me.Label4.Text = "Remaining: "
        '
        'lblRemaining
        '
        Me.lblRemaining.Location = New System.Drawing.Point(82, 149)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(71, 20)
        Me.lblRemaining.Text = "0"
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(5, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 20)
        Me.Label6.Text = "Quantity:"
        '
        'txtReceiveQty
        '
        Me.txtReceiveQty.ForeColor = System.Drawing.Color.Red
        Me.txtReceiveQty.Location = New System.Drawing.Point(82, 180)
        Me.txtReceiveQty.Name = "txtReceiveQty"
        Me.txtReceiveQty.Size = New System.Drawing.Size(118, 21)
        Me.txtReceiveQty.TabIndex = 66
        Me.txtReceiveQty.Text = "0"
        '
        'frmPOItemReceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtReceiveQty)
        Me.Controls.Add(Me.lblPONumber)
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.lblRemaining)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblPOStatus)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmPOItemReceive"
        Me.Text = "PO Receipt"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblPOStatus As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblPONumber As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblRemaining As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtReceiveQty As System.Windows.Forms.TextBox
End Class
