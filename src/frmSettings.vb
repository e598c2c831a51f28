''' <summary>
''' Lets the user view and edit the device name, NetSuite login details, stock adjustment account
''' IDs and two integer limits, then save them. On load, the form fills its controls from the shared
''' globals and from g_AppSettings. Each Input button opens frmInputValue to edit one field. Save
''' copies the controls into the globals, mirrors them into g_AppSettings and calls SaveSettings.
''' Cancel only closes the form.
''' </summary>
Public Class frmSettings

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a modally shown form; no global or setting is touched, so
        ' edits made in the boxes are discarded.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Values move in a fixed order: controls to globals, globals to g_AppSettings, then
        ' SaveSettings. The device text is taken untrimmed, while every other field is trimmed.
        g_strDevice = cboDevice.Text
        g_strNetSuiteLoginEmail = txtNetSuiteEmail.Text.Trim
        g_strNetSuiteLoginPassword = txtNetSuitePass.Text.Trim
        g_strNetSuiteLoginRoleID = txtNetSuiteRoleID.Text.Trim
        g_strNetSuiteLoginAccount = txtNetSuiteAppAcc.Text.Trim
        g_strNetSuiteAdjInventotyStockReceiveAccID = txtStockReceiveAccID.Text.Trim
        g_strNetSuiteAdjInventotyStockIssueAccID = txtStockIssueAccID.Text.Trim
        ' Integer.Parse throws on empty or non-integer text, such as "ten"; " 25 " parses as 25
        ' after Trim. The string globals above are already assigned by then, so a throw here
        ' leaves them changed while g_AppSettings and the saved settings keep their old values.
        g_intStockTakeItemLineLimited = Integer.Parse(txtStocktakeItemLimited.Text.Trim)
        g_intNetsuiteTranRetryLimited = Integer.Parse(txtTranRetryNoLimited.Text.Trim)

        ' The receive and issue account IDs are stored under the StockIn and StockOut properties.
        g_AppSettings.Device = g_strDevice
        g_AppSettings.NetSuiteLoginEmail = g_strNetSuiteLoginEmail
        g_AppSettings.NetSuiteLoginPass = g_strNetSuiteLoginPassword
        g_AppSettings.NetSuiteLoginRole = g_strNetSuiteLoginRoleID
        g_AppSettings.NetSuiteAccount = g_strNetSuiteLoginAccount
        g_AppSettings.NetSuiteAdjInventotyStockInAccID = g_strNetSuiteAdjInventotyStockReceiveAccID
        g_AppSettings.NetSuiteAdjInventotyStockOutAccID = g_strNetSuiteAdjInventotyStockIssueAccID
        g_AppSettings.StockTakeItemLineLimited = g_intStockTakeItemLineLimited
        g_AppSettings.NetsuiteTranRetryLimited = g_intNetsuiteTranRetryLimited
        ' Persisting happens only after every property has been copied, so the saved settings
        ' match what the form showed.
        g_AppSettings.SaveSettings()

        MessageBox.Show("Saved successfully!")
        ' OK tells the caller that a save happened, as opposed to the Cancel path.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InputPanel1.Enabled = False

        ' The device, account IDs and limits are read from the globals, while the four login
        ' fields come from g_AppSettings. Save writes both places, so any new field needs the same
        ' pairing on both sides.
        cboDevice.Text = g_strDevice
        txtNetSuiteEmail.Text = g_AppSettings.NetSuiteLoginEmail
        txtNetSuitePass.Text = g_AppSettings.NetSuiteLoginPass
        txtNetSuiteRoleID.Text = g_AppSettings.NetSuiteLoginRole
        txtNetSuiteAppAcc.Text = g_AppSettings.NetSuiteAccount
        txtStockReceiveAccID.Text = g_strNetSuiteAdjInventotyStockReceiveAccID
        txtStockIssueAccID.Text = g_strNetSuiteAdjInventotyStockIssueAccID
        txtStocktakeItemLimited.Text = g_intStockTakeItemLineLimited.ToString
        txtTranRetryNoLimited.Text = g_intNetsuiteTranRetryLimited.ToString
    End Sub

    Private Sub btnInputNetSuiteEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputNetSuiteEmail.Click
        ' Each Input handler seeds the dialog with the box's current text and writes back only on
        ' OK, so cancelling leaves the box unchanged. Using disposes the dialog afterwards.
        Using frm As New frmInputValue("Please enter NetSuite Email:", txtNetSuiteEmail.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtNetSuiteEmail.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputNetSuitePass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputNetSuitePass.Click
        Using frm As New frmInputValue("Please enter NetSuite Pass:", txtNetSuitePass.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtNetSuitePass.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputNetSuiteRoleID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputNetSuiteRoleID.Click
        Using frm As New frmInputValue("Please enter NetSuite Role ID:", txtNetSuiteRoleID.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtNetSuiteRoleID.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputNetSuiteAppAcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputNetSuiteAppAcc.Click
        Using frm As New frmInputValue("Please enter NetSuite Account:", txtNetSuiteAppAcc.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtNetSuiteAppAcc.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputStockReceiveAdjAccID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputStockReceiveAdjAccID.Click
        Using frm As New frmInputValue("Please enter NetSuite Stock Receive Adjustment Account:", txtStockReceiveAccID.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtStockReceiveAccID.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputStockIssueAdjAccID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputStockIssueAdjAccID.Click
        Using frm As New frmInputValue("Please enter NetSuite Stock Issue Adjustment Account:", txtStockIssueAccID.Text)
            If frm.ShowDialog = DialogResult.OK Then
                txtStockIssueAccID.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputStocktakeItemLimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputStocktakeItemLimited.Click
        ' Numeric fields pass two extra True arguments. Whatever the dialog returns must still
        ' parse as an integer when Save runs.
        Using frm As New frmInputValue("Please enter Stocktake Item line limited::", txtStocktakeItemLimited.Text, True, True)
            If frm.ShowDialog = DialogResult.OK Then
                txtStocktakeItemLimited.Text = frm.InputValue
            End If
        End Using
    End Sub

    Private Sub btnInputTranRetryNoLimited_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputTranRetryNoLimited.Click
        ' Like the stocktake limit, this value is parsed by Integer.Parse on save.
        Using frm As New frmInputValue("Please enter Transaction Retry no limited::", txtTranRetryNoLimited.Text, True, True)
            If frm.ShowDialog = DialogResult.OK Then
                txtTranRetryNoLimited.Text = frm.InputValue
            End If
        End Using
    End Sub

End Class
