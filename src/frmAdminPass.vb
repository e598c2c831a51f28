''' <summary>
''' Admin password dialog. OK closes it with DialogResult.OK only when the entry matches
''' g_AdminPassword; Cancel closes it with Cancel.
''' </summary>
Public Class frmAdminPass

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Leading and trailing spaces in the entry are ignored before comparing. A mismatch leaves
        ' DialogResult unset, so the dialog stays open for another try.
        If Me.txtPassword.Text.Trim = g_AdminPassword Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            MessageBox.Show("Wrong password.")
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmAdminPass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
        End If

        If e.KeyCode = Keys.Down Then
        End If

        If e.KeyCode = Keys.Left Then
        End If

        If e.KeyCode = Keys.Right Then
        End If

        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

    Private Sub txtPassword_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.GotFocus
        ' Enabling the input panel brings up the on-screen keyboard for typing the password.
        Me.InputPanel3.Enabled = True
    End Sub

    Private Sub frmAdminPass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strLocX As String = Me.txtPassword.Location.X
        Dim strLocY As String = Me.txtPassword.Location.Y

    End Sub
End Class
