<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.components = New System.ComponentModel.Container()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.cboDevice = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tabControlMain = New System.Windows.Forms.TabControl()
        Me.tabGeneral = New System.Windows.Forms.TabPage()
        Me.btnInputStocktakeItemLimited = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtStocktakeItemLimited = New System.Windows.Forms.TextBox()
        Me.tabNetSuite = New System.Windows.Forms.TabPage()
        Me.btnInputStockIssueAdjAccID = New System.Windows.Forms.Button()
        Me.btnInputStockReceiveAdjAccID = New System.Windows.Forms.Button()
        Me.btnInputNetSuiteAppAcc = New System.Windows.Forms.Button()
        Me.btnInputNetSuiteRoleID = New System.Windows.Forms.Button()
        Me.btnInputNetSuitePass = New System.Windows.Forms.Button()
        Me.btnInputNetSuiteEmail = New System.Windows.Forms.Button()
        Me.txtStockIssueAccID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNetSuiteAppAcc = New System.Windows.Forms.TextBox()
        Me.txtNetSuiteRoleID = New System.Windows.Forms.TextBox()
        Me.txtNetSuitePass = New System.Windows.Forms.TextBox()
        Me.txtNetSuiteEmail = New System.Windows.Forms.TextBox()
        Me.txtStockReceiveAccID = New System.Windows.Forms.TextBox()
        Me.InputPanel1 = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.btnInputTranRetryNoLimited = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTranRetryNoLimited = New System.Windows.Forms.TextBox()
        Me.tabControlMain.SuspendLayout()
        Me.tabGeneral.SuspendLayout()
        Me.tabNetSuite.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label3.Location = New System.Drawing.Point(18, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 32)
        Me.Label3.Text = "SETTINGS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(5, 297)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(113, 20)
        Me.btnCancel.TabIndex = 53
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(124, 297)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(113, 20)
        Me.btnSave.TabIndex = 54
        Me.btnSave.Text = "Save"
        '
        'cboDevice
        '
        Me.cboDevice.Items.Add("Intermec")
        Me.cboDevice.Location = New System.Drawing.Point(110, 3)
        Me.cboDevice.Name = "cboDevice"
        Me.cboDevice.Size = New System.Drawing.Size(115, 22)
        Me.cboDevice.TabIndex = 56
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(4, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 20)
        Me.Label6.Text = "Device Model:"
        '
        'tabControlMain
        '
        Me.tabControlMain.Controls.Add(Me.tabGeneral)
        Me.tabControlMain.Controls.Add(Me.tabNetSuite)
        Me.tabControlMain.Dock = System.Windows.Forms.DockStyle.None
        Me.tabControlMain.Location = New System.Drawing.Point(5, 46)
        Me.tabControlMain.Name = "tabControlMain"
        Me.tabControlMain.SelectedIndex = 0
        Me.tabControlMain.Size = New System.Drawing.Size(232, 245)
        Me.tabControlMain.TabIndex = 67
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.btnInputTranRetryNoLimited)
        Me.tabGeneral.Controls.Add(Me.Label10)
        Me.tabGeneral.Controls.Add(Me.txtTranRetryNoLimited)
        Me.tabGeneral.Controls.Add(Me.btnInputStocktakeItemLimited)
        Me.tabGeneral.Controls.Add(Me.Label9)
        Me.tabGeneral.Controls.Add(Me.txtStocktakeItemLimited)
        Me.tabGeneral.Controls.Add(Me.cboDevice)
        Me.tabGeneral.Controls.Add(Me.Label6)
        Me.tabGeneral.Location = New System.Drawing.Point(0, 0)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(232, 222)
        Me.tabGeneral.Text = "General"
        '
        'btnInputStocktakeItemLimited
        '
        Me.btnInputStocktakeItemLimited.Location = New System.Drawing.Point(207, 54)
        Me.btnInputStocktakeItemLimited.Name = "btnInputStocktakeItemLimited"
        Me.btnInputStocktakeItemLimited.Size = New System.Drawing.Size(18, 20)
        Me.btnInputStocktakeItemLimited.TabIndex = 72
        Me.btnInputStocktakeItemLimited.Text = "i"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(5, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(213, 20)
        Me.Label9.Text = "Stocktake Item line limited:"
        '
        'txtStocktakeItemLimited
        '
        Me.txtStocktakeItemLimited.Location = New System.Drawing.Point(61, 54)
        Me.txtStocktakeItemLimited.Name = "txtStocktakeItemLimited"
        Me.txtStocktakeItemLimited.Size = New System.Drawing.Size(140, 21)
        Me.txtStocktakeItemLimited.TabIndex = 67
        '
        'tabNetSuite
        '
        Me.tabNetSuite.Controls.Add(Me.btnInputStockIssueAdjAccID)
        Me.tabNetSuite.Controls.Add(Me.btnInputStockReceiveAdjAccID)
        Me.tabNetSuite.Controls.Add(Me.btnInputNetSuiteAppAcc)
        Me.tabNetSuite.Controls.Add(Me.btnInputNetSuiteRoleID)
        Me.tabNetSuite.Controls.Add(Me.btnInputNetSuitePass)
        Me.tabNetSuite.Controls.Add(Me.btnInputNetSuiteEmail)
        Me.tabNetSuite.Controls.Add(Me.txtStockIssueAccID)
        Me.tabNetSuite.Controls.Add(Me.Label2)
        Me.tabNetSuite.Controls.Add(Me.Label8)
        Me.tabNetSuite.Controls.Add(Me.Label7)
        Me.tabNetSuite.Controls.Add(Me.Label5)
        Me.tabNetSuite.Controls.Add(Me.Label4)
        Me.tabNetSuite.Controls.Add(Me.Label1)
        Me.tabNetSuite.Controls.Add(Me.txtNetSuiteAppAcc)
        Me.tabNetSuite.Controls.Add(Me.txtNetSuiteRoleID)
        Me.tabNetSuite.Controls.Add(Me.txtNetSuitePass)
        Me.tabNetSuite.Controls.Add(Me.txtNetSuiteEmail)
        Me.tabNetSuite.Controls.Add(Me.txtStockReceiveAccID)
        Me.tabNetSuite.Location = New System.Drawing.Point(0, 0)
        Me.tabNetSuite.Name = "tabNetSuite"
        Me.tabNetSuite.Size = New System.Drawing.Size(224, 219)
        Me.tabNetSuite.Text = "NetSuite"
        '
        'btnInputStockIssueAdjAccID
        '
        Me.btnInputStockIssueAdjAccID.Location = New System.Drawing.Point(204, 182)
        Me.btnInputStockIssueAdjAccID.Name = "btnInputStockIssueAdjAccID"
        Me.btnInputStockIssueAdjAccID.Size = New System.Drawing.Size(18, 20)
        Me.btnInputStockIssueAdjAccID.TabIndex = 71
        Me.btnInputStockIssueAdjAccID.Text = "i"
        '
        'btnInputStockReceiveAdjAccID
        '
        Me.btnInputStockReceiveAdjAccID.Location = New System.Drawing.Point(204, 135)
        Me.btnInputStockReceiveAdjAccID.Name = "btnInputStockReceiveAdjAccID"
        Me.btnInputStockReceiveAdjAccID.Size = New System.Drawing.Size(18, 20)
        Me.btnInputStockReceiveAdjAccID.TabIndex = 71
        Me.btnInputStockReceiveAdjAccID.Text = "i"
        '
        'btnInputNetSuiteAppAcc
        '
        Me.btnInputNetSuiteAppAcc.Location = New System.Drawing.Point(204, 84)
        Me.btnInputNetSuiteAppAcc.Name = "btnInputNetSuiteAppAcc"
        Me.btnInputNetSuiteAppAcc.Size = New System.Drawing.Size(18, 20)
        Me.btnInputNetSuiteAppAcc.TabIndex = 71
        Me.btnInputNetSuiteAppAcc.Text = "i"
        '
        'btnInputNetSuiteRoleID
        '
        Me.btnInputNetSuiteRoleID.Location = New System.Drawing.Point(204, 57)
        Me.btnInputNetSuiteRoleID.Name = "btnInputNetSuiteRoleID"
        Me.btnInputNetSuiteRoleID.Size = New System.Drawing.Size(18, 20)
        Me.btnInputNetSuiteRoleID.TabIndex = 71
        Me.btnInputNetSuiteRoleID.Text = "i"
        '
        'btnInputNetSuitePass
        '
        Me.btnInputNetSuitePass.Location = New System.Drawing.Point(204, 30)
        Me.btnInputNetSuitePass.Name = "btnInputNetSuitePass"
        Me.btnInputNetSuitePass.Size = New System.Drawing.Size(18, 20)
        Me.btnInputNetSuitePass.TabIndex = 71
        Me.btnInputNetSuitePass.Text = "i"
        '
        'btnInputNetSuiteEmail
        '
        Me.btnInputNetSuiteEmail.Location = New System.Drawing.Point(204, 3)
        Me.btnInputNetSuiteEmail.Name = "btnInputNetSuiteEmail"
        Me.btnInputNetSuiteEmail.Size = New System.Drawing.Size(18, 20)
        Me.btnInputNetSuiteEmail.TabIndex = 71
        Me.btnInputNetSuiteEmail.Text = "i"
        '
        'txtStockIssueAccID
        '
        Me.txtStockIssueAccID.Location = New System.Drawing.Point(66, 181)
        Me.txtStockIssueAccID.Name = "txtStockIssueAccID"
        Me.txtStockIssueAccID.Size = New System.Drawing.Size(131, 21)
        Me.txtStockIssueAccID.TabIndex = 66
        Me.txtStockIssueAccID.Text = "473"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 158)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 20)
        Me.Label2.Text = "Stock Issue Adjust. Acc Internal ID:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(4, 84)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 20)
        Me.Label8.Text = "App Acc:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(4, 57)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 20)
        Me.Label7.Text = "Role ID:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(4, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 20)
        Me.Label5.Text = "Pass:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(4, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 20)
        Me.Label4.Text = "Email:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 20)
        Me.Label1.Text = "Stock Receive Adjust. Acc Internal ID:"
        '
        'txtNetSuiteAppAcc
        '
        Me.txtNetSuiteAppAcc.Location = New System.Drawing.Point(66, 84)
        Me.txtNetSuiteAppAcc.Name = "txtNetSuiteAppAcc"
        Me.txtNetSuiteAppAcc.Size = New System.Drawing.Size(131, 21)
        Me.txtNetSuiteAppAcc.TabIndex = 65
        '
        'txtNetSuiteRoleID
        '
        Me.txtNetSuiteRoleID.Location = New System.Drawing.Point(66, 57)
        Me.txtNetSuiteRoleID.Name = "txtNetSuiteRoleID"
        Me.txtNetSuiteRoleID.Size = New System.Drawing.Size(131, 21)
        Me.txtNetSuiteRoleID.TabIndex = 65
        '
        'txtNetSuitePass
        '
        Me.txtNetSuitePass.Location = New System.Drawing.Point(66, 30)
        Me.txtNetSuitePass.Name = "txtNetSuitePass"
        Me.txtNetSuitePass.Size = New System.Drawing.Size(131, 21)
        Me.txtNetSuitePass.TabIndex = 65
        '
        'txtNetSuiteEmail
        '
        Me.txtNetSuiteEmail.Location = New System.Drawing.Point(66, 3)
        Me.txtNetSuiteEmail.Name = "txtNetSuiteEmail"
        Me.txtNetSuiteEmail.Size = New System.Drawing.Size(131, 21)
        Me.txtNetSuiteEmail.TabIndex = 65
        '
        'txtStockReceiveAccID
        '
        Me.txtStockReceiveAccID.Location = New System.Drawing.Point(66, 134)
        Me.txtStockReceiveAccID.Name = "txtStockReceiveAccID"
        Me.txtStockReceiveAccID.Size = New System.Drawing.Size(131, 21)
        Me.txtStockReceiveAccID.TabIndex = 65
        Me.txtStockReceiveAccID.Text = "473"
        '
        'btnInputTranRetryNoLimited
        '
        Me.btnInputTranRetryNoLimited.Location = New System.Drawing.Point(207, 102)
        Me.btnInputTranRetryNoLimited.Name = "btnInputTranRetryNoLimited"
        Me.btnInputTranRetryNoLimited.Size = New System.Drawing.Size(18, 20)
        Me.btnInputTranRetryNoLimited.TabIndex = 77
        Me.btnInputTranRetryNoLimited.Text = "i"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(5, 78)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(213, 20)
        Me.Label10.Text = "Transaction retry no limited:"
        '
        'txtTranRetryNoLimited
        '
        Me.txtTranRetryNoLimited.Location = New System.Drawing.Point(61, 101)
        Me.txtTranRetryNoLimited.Name = "txtTranRetryNoLimited"
        Me.txtTranRetryNoLimited.Size = New System.Drawing.Size(140, 21)
        Me.txtTranRetryNoLimited.TabIndex = 76
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.tabControlMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label3)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Name = "frmSettings"
        Me.Text = "Settings"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabControlMain.ResumeLayout(False)
        Me.tabGeneral.ResumeLayout(False)
        Me.tabNetSuite.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents cboDevice As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tabControlMain As System.Windows.Forms.TabControl
    Friend WithEvents tabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents tabNetSuite As System.Windows.Forms.TabPage
    Friend WithEvents txtStockIssueAccID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtStockReceiveAccID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNetSuiteEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnInputStockIssueAdjAccID As System.Windows.Forms.Button
    Friend WithEvents btnInputStockReceiveAdjAccID As System.Windows.Forms.Button
    Friend WithEvents btnInputNetSuitePass As System.Windows.Forms.Button
    Friend WithEvents btnInputNetSuiteEmail As System.Windows.Forms.Button
    Friend WithEvents txtNetSuitePass As System.Windows.Forms.TextBox
    Friend WithEvents btnInputNetSuiteRoleID As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNetSuiteRoleID As System.Windows.Forms.TextBox
    Friend WithEvents btnInputNetSuiteAppAcc As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNetSuiteAppAcc As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtStocktakeItemLimited As System.Windows.Forms.TextBox
    Friend WithEvents btnInputStocktakeItemLimited As System.Windows.Forms.Button
    Friend WithEvents InputPanel1 As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents btnInputTranRetryNoLimited As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTranRetryNoLimited As System.Windows.Forms.TextBox
End Class
