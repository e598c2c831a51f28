' Shows a caller-supplied item table in a grid and lets the user pick one row, whose values the
' caller then reads back through the public properties. The constructor stores the table, the Load
' handler binds it and shows the row count, and the Select handler copies the current row's six
' columns by position before returning OK. The Close button asks for confirmation and closes
' without setting an OK result.
Imports System.Data.SqlServerCe

Public Class frmItemListMulti

    Private WithEvents m_intermecScanner As Intermec.DataCollection.BarcodeReader
    ''' <summary>
    ''' Table passed in by the constructor; the grid binds to it directly, so its column order must
    ''' match the positional reads in btnSelect_Click.
    ''' </summary>
    Private m_tbStock As DataTable
    Private m_strItemInternalID As String
    Private m_strItemBarcode As String
    Private m_strItemNumber As String
    Private m_strItemDescription As String
    Private m_decItemCost As Decimal
    Private m_intQtyOnHand As Integer

    Public Property ItemInternalID() As String
        Get
            Return m_strItemInternalID
        End Get
        Set(ByVal value As String)
            m_strItemInternalID = value
        End Set
    End Property
    Public Property ItemBarcode() As String
        Get
            Return m_strItemBarcode
        End Get
        Set(ByVal value As String)
            m_strItemBarcode = value
        End Set
    End Property
    Public Property ItemNumber() As String
        Get
            Return m_strItemNumber
        End Get
        Set(ByVal value As String)
            m_strItemNumber = value
        End Set
    End Property
    Public Property ItemDescription() As String
        Get
            Return m_strItemDescription
        End Get
        Set(ByVal value As String)
            m_strItemDescription = value
        End Set
    End Property
    Public Property ItemCost() As Decimal
        Get
            Return m_decItemCost
        End Get
        Set(ByVal value As Decimal)
            m_decItemCost = value
        End Set
    End Property
    Public Property ItemQtyOnHand() As Integer
        Get
            Return m_intQtyOnHand
        End Get
        Set(ByVal value As Integer)
            m_intQtyOnHand = value
        End Set
    End Property

    ''' <summary>
    ''' Only stores the table; binding waits until the form loads.
    ''' </summary>
    Public Sub New(ByVal tbItem As DataTable)
        MyBase.New()

        'This call is required by the Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        m_tbStock = tbItem
    End Sub

    Private Sub frmItemList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            'setup the datagrid
            dgItem.DataSource = m_tbStock
            ' A Nothing table passes the binding line but throws here, and the Catch reports it.
            lblTotalRecord.Text = m_tbStock.Rows.Count.ToString
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "Error")
        Finally
            ' The Finally restores the normal cursor even when binding fails.
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Only a Yes answer closes the form, and DialogResult is not set to OK on this path.
        If MessageBox.Show("Are you sure?", "Close?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        'make sure the current row is in the scope
        If dgItem.CurrentRowIndex < 0 Then Exit Sub
        ' An index below zero, as with an empty table, exits before this point with nothing
        ' selected. Columns are read by position: 0 internal ID, 1 barcode, 2 number, 3
        ' description, 4 cost, 5 quantity. A DBNull cost or quantity makes CDec or CInt throw, so
        ' the message is shown and no OK result is set, though fields assigned before the failure
        ' keep their new values.
        Try
            m_strItemInternalID = dgItem.Item(dgItem.CurrentRowIndex, 0).ToString()
            m_strItemBarcode = dgItem.Item(dgItem.CurrentRowIndex, 1).ToString()
            m_strItemNumber = dgItem.Item(dgItem.CurrentRowIndex, 2).ToString()
            m_strItemDescription = dgItem.Item(dgItem.CurrentRowIndex, 3).ToString()
            m_decItemCost = CDec(dgItem.Item(dgItem.CurrentRowIndex, 4))
            m_intQtyOnHand = CInt(dgItem.Item(dgItem.CurrentRowIndex, 5))
            ' Setting OK closes the modal dialog and tells the caller that the properties now hold
            ' the chosen row.
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
