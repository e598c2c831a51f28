' Replacement for the DataGridCustomColumns column library: a DataGridTextBoxColumn that asks its
' SetCellFormat handlers for the brushes of each cell it paints, for the rows its list holds.
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Public Class DataGridFormatCellEventArgs
    Inherits EventArgs

    Public ReadOnly Row As Integer
    Public ForeBrush As Brush

    Public Sub New(ByVal intRow As Integer, ByVal foreBrush As Brush)
        Row = intRow
        Me.ForeBrush = foreBrush
    End Sub
End Class

Public Delegate Sub FormatCellEventHandler(ByVal sender As Object, ByVal e As DataGridFormatCellEventArgs)

Public Class FormattableTextBoxColumn
    Inherits DataGridTextBoxColumn

    Public Event SetCellFormat As FormatCellEventHandler

    Protected Overrides Sub Paint(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal source As CurrencyManager, ByVal rowNum As Integer, ByVal backBrush As Brush, ByVal foreBrush As Brush, ByVal alignToRight As Boolean)
        Dim e As New DataGridFormatCellEventArgs(rowNum, foreBrush)
        ' Mono's grid also paints rows its list does not hold: its new-row line, the unsaved row it
        ' adds when that line is tapped, and rows of a list that has just been emptied.
        Dim blnHeld As Boolean = rowNum < source.Count
        If blnHeld AndAlso TypeOf source.List(rowNum) Is DataRowView Then blnHeld = Not CType(source.List(rowNum), DataRowView).IsNew
        If blnHeld Then RaiseEvent SetCellFormat(Me, e)
        MyBase.Paint(g, bounds, source, rowNum, backBrush, e.ForeBrush, alignToRight)
    End Sub
End Class
