Option Explicit On
''' <summary>
''' Modal prompt for one value; the caller reads InputValue after ShowDialog returns OK.
''' </summary>
Public Class frmInputValue
    Private m_strTitle As String = ""
    Private m_strInputValue As String = ""
    Private m_blnRequired As Boolean = False
    Private m_blnIsNumeric As Boolean = False

    Property TitleMsg()
        Get
            Return m_strTitle
        End Get
        Set(ByVal Value)
            m_strTitle = Value
        End Set
    End Property

    Property InputValue()
        Get
            Return m_strInputValue
        End Get
        Set(ByVal Value)
            m_strInputValue = Value
        End Set
    End Property

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    Sub New(ByVal strTitle As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_strTitle = strTitle

    End Sub

    Sub New(ByVal strTitle As String, ByVal strInputValue As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_strTitle = strTitle
        m_strInputValue = strInputValue
    End Sub
    Sub New(ByVal strTitle As String, ByVal strInputValue As String, ByVal blnRequired As Boolean, ByVal blnIsNumeric As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_strTitle = strTitle
        m_strInputValue = strInputValue
        m_blnRequired = blnRequired
        m_blnIsNumeric = blnIsNumeric
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        lblMessage.Text = ""
        ' InputValue is overwritten with the trimmed text before validation, so it may hold
        ' rejected input after a later Cancel.
        Me.InputValue = txtInputValue.Text.Trim()
        If m_blnRequired = True And InputValue.ToString.Trim.Length = 0 Then
            lblMessage.Text = "Please enter a value. It cannot be empty!"
            Exit Sub
        End If
        ' IsNumeric("") is False, so numeric mode also rejects an empty value even when not
        ' required.
        If m_blnIsNumeric = True And IsNumeric(InputValue) = False Then
            lblMessage.Text = "Please enter a numeric."
            Exit Sub
        End If
        ' Setting DialogResult closes the modal form; the early exits above leave it open showing
        ' the message.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub


    Private Sub txtInputValue_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtInputValue.GotFocus
        InputPanel3.Enabled = True
    End Sub

    Private Sub frmInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = m_strTitle
        ' A default of Nothing throws here; a whitespace-only default is not shown.
        If m_strInputValue.Trim.Length > 0 Then
            txtInputValue.Text = m_strInputValue
            txtInputValue.SelectAll()
            txtInputValue.Focus()
        End If
    End Sub

    Private Sub frmInputValue_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Hide the on-screen keyboard so it does not stay up after the dialog closes.
        InputPanel3.Enabled = False

    End Sub

    Private Sub frmInputValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Up Then
            'su kien lenh len
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Down Then
            'su kien lenh xung
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Left Then
            'su kien lenh sang trai
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Right Then
            'su kien lenh sang phai
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            ' KeyPreview lets the form see Enter typed in the text box, so Enter runs the same
            ' checks as OK.
            btnOk_Click(Nothing, Nothing)
        End If
    End Sub
End Class
