' A dialog for recording receipt against one purchase-order line held in a DataRow that the caller
' supplies. Load copies the row's item, remaining and quantity values into the controls. Save
' checks the typed quantity and writes the new Quantity, Received and Remaining values back into
' that same row object, so the caller sees the change once the dialog returns OK.
Option Explicit On
Option Strict On

Public Class frmPOItemReceive

#Region "Declare variables"

    Private m_drPOItem As DataRow
    Private m_strPONumber As String
    Private m_strLocation As String

#End Region


#Region "Constructors"

    Public Sub New(ByVal strPONumber As String, ByRef drPOItem As DataRow, ByVal strLocation As String)
        InitializeComponent()
        Me.m_drPOItem = drPOItem
        Me.m_strPONumber = strPONumber
        Me.m_strLocation = strLocation
    End Sub

#End Region

#Region "Form events"

    Private Sub frmPOItemReceive_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblPONumber.Text = Me.m_strPONumber

        Dim strItem As String = m_drPOItem.Item("ItemNumber").ToString()
        Dim strRemaining As String = m_drPOItem.Item("Remaining").ToString()
        Dim strQuantity As String = m_drPOItem.Item("Quantity").ToString()

        lblItem.Text = strItem
        ' Save later parses this label text, so the remaining count is taken as it stood when the
        ' form opened.
        lblRemaining.Text = strRemaining
        txtReceiveQty.Text = strQuantity

        txtReceiveQty.Focus()
        txtReceiveQty.SelectAll()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim strQty As String = txtReceiveQty.Text.Trim()

        Try
            Cursor.Current = Cursors.WaitCursor
            Dim nQuantity As Integer
            ' Parse failures from either Integer.Parse land in the Catch below, which shows the
            ' message and leaves the form open.
            Dim nRemaining As Integer = Integer.Parse(lblRemaining.Text)
            Dim strPOItemInternalID As String = CType(Me.m_drPOItem.Item("InternalID"), String)
            nQuantity = Integer.Parse(strQty)

            ' Both early exits leave DialogResult unset, so a modally shown dialog stays open for
            ' another try.
            If nQuantity > nRemaining Then
                MessageBox.Show("Quantity has to be equal or less than remaining.", "Warning")
                Return
            End If

            If nQuantity = 0 Then
                MessageBox.Show("Please enter receive quantity.", "Warning")
                Exit Sub
            End If

            Dim nReceived As Integer = CType(m_drPOItem.Item("Received"), Integer)

            ' For example, Received 5, Remaining 10 and an entry of 4 give Received 9 and
            ' Remaining 6.
            Dim nNewReceived As Integer = nQuantity + nReceived

            m_drPOItem.Item("Quantity") = nQuantity
            m_drPOItem.Item("Received") = nNewReceived
            m_drPOItem.Item("Remaining") = nRemaining - nQuantity

            ' Set only after the row is updated, so OK signals a completed write.
            Me.DialogResult = Windows.Forms.DialogResult.OK


        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error")
        Finally
            ' Runs on the early Return paths as well.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Control events"

    Private Sub txtReceiveQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtReceiveQty.KeyPress
        ' Enter (13) and Backspace (8) always pass; any other key that fails IsNumeric is
        ' discarded.
        If Asc(e.KeyChar) <> 13 AndAlso Asc(e.KeyChar) <> 8 Then
            If Not IsNumeric(e.KeyChar) Then
                e.Handled = True
            End If
        End If
    End Sub

#End Region

End Class
