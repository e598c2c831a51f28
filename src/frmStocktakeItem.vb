' Lets the user correct the counted quantity of one stocktake data row. The constructor keeps the
' row; Load shows its item number and description and pre-fills the quantity; Save validates the
' entry, writes it back into that same row and returns OK so the caller can read the change; Close
' asks first.
Public Partial Class frmStocktakeItem

    Dim m_drItem As DataRow

    Public Sub New(ByRef drPOItem As DataRow)

        InitializeComponent()
        
        m_drItem = drPOItem
    End Sub

    Private Sub frmStocktakeItem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strItemNo As String
        Dim strItemDescription As String
        Dim strOrderQty As String

        strItemNo = m_drItem("ItemNumber").ToString
        strItemDescription = m_drItem("ItemDescription").ToString
        strOrderQty = m_drItem("Quantity").ToString

        lblItemNo.Text = strItemNo
        lblItemDesc.Text = strItemDescription
        Me.txtQtyCount.Text = strOrderQty
        ' Selecting the pre-filled quantity means the first keystroke replaces it.
        txtQtyCount.Focus()
        txtQtyCount.SelectAll()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, _
             MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Dim strQty As String = Me.txtQtyCount.Text.Trim

        Try
            Cursor.Current = Cursors.WaitCursor

            Dim lngInternalID As String = m_drItem("InternalID")
            Dim lngQty As Integer

            ' Empty or non-integer text makes Parse throw, so the Catch shows the message and the
            ' form stays open with the row unchanged.
            lngQty = Integer.Parse(strQty)

            If lngQty < 0 Then
                MessageBox.Show("Quantity has to be equal or greater than 0.", "Warning")
                Exit Sub
            End If

            ' The value goes straight into the caller's row, not a copy.
            m_drItem("Quantity") = lngQty

            ' Setting DialogResult closes the modal form.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub txttxtQtyCount_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQtyCount.KeyPress
        ' Enter (13) and Backspace (8) pass through, and so do digits; every other key is
        ' swallowed.
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 AndAlso Not IsNumeric(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

End Class
