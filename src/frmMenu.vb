' Main menu that shows the version, employee and location from shared globals when it loads, then
' opens each stock and purchase-order task as a modal dialog. Each button handler creates its
' dialog in a Using block, so the dialog is disposed once ShowDialog returns and control comes
' back to this menu. Logout ends the menu by setting its DialogResult.
Imports System.Windows.Forms

Public Class frmMenu

    Private Sub frmMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These globals must be set before the menu loads. The version is wrapped in parentheses,
        ' so 1.2 shows as (1.2).
        Me.lblVersion.Text = "(" & g_strAssemblyVersion & ")"
        Me.lblEmployee.Text = g_strEmployeeName
        Me.lblLocation.Text = g_strLocationName
    End Sub

    Private Sub btnItemLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemLookup.Click

        ' The lookup gets False and the global location internal ID, the same location whose name
        ' the menu shows.
        Using poItemList As New frmItemList(False, g_strLocationInteralID)
            poItemList.ShowDialog()
        End Using

    End Sub

    Private Sub btnReceivePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReceivePO.Click

        Using frmPO As New frmPOSearch()
            frmPO.ShowDialog()
        End Using

    End Sub

    Private Sub btnStockIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockIssue.Click

        ' This opens the same form as the receive button, but constructs it with False instead of
        ' True.
        Using frmStockAdjust As New frmStockAdjustment(False)
            frmStockAdjust.ShowDialog()
        End Using

    End Sub

    Private Sub btnStockbtnStockReceive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockReceive.Click

        Using frmStockAdjust As New frmStockAdjustment(True)
            frmStockAdjust.ShowDialog()
        End Using

    End Sub

    Private Sub btnStockIssueForPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockIssueForPO.Click

        Using frmPO As New frmStockIssuePOSearch
            frmPO.ShowDialog()
        End Using

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Using frmTest As New frmTest(False)
            frmTest.ShowDialog()
        End Using

    End Sub

    Private Sub btnStocktake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStocktake.Click

        Using frmStocktake As New frmStocktake()
            frmStocktake.ShowDialog()
        End Using

    End Sub

    Private Sub btnStockTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStockTransfer.Click

        Using frmStockTransfer As New frmStockTransfer
            frmStockTransfer.ShowDialog()
        End Using

    End Sub

    Private Sub btnLogout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogout.Click

        ' When this menu is shown with ShowDialog, setting DialogResult closes it and returns
        ' Cancel to the caller.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

End Class
