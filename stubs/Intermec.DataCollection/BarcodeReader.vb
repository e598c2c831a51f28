' Stand-in for the Intermec.DataCollection scanner library of the handheld (a device that does not
' exist here). Each line read from the program's standard input is one scan, raised on the thread
' that created the reader; Scan raises one scan from code (tests).
Imports System.Threading

Public Delegate Sub BarcodeReadEventHandler(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)

Public Class BarcodeReadEventArgs
    Inherits EventArgs

    Public ReadOnly strDataBuffer As String

    Public Sub New(ByVal strData As String)
        strDataBuffer = strData
    End Sub
End Class

Public Class SymbologyOption
    Public Enable As Boolean
End Class

Public Class Symbology
    Public ReadOnly Code39 As New SymbologyOption
    Public ReadOnly Code128 As New SymbologyOption
    Public ReadOnly Interleaved2Of5 As New SymbologyOption
End Class

Public Class BarcodeReader
    Implements IDisposable

    Public Event BarcodeRead As BarcodeReadEventHandler

    Public ReadOnly symbology As New Symbology
    Private ReadOnly m_context As SynchronizationContext
    Private m_disposed As Boolean

    Public Sub New(ByVal strReaderName As String)
        m_context = SynchronizationContext.Current
    End Sub

    ''' <summary>Starts reading scans (lines of standard input) in the background.</summary>
    Public Sub ThreadedRead(ByVal blnStart As Boolean)
        If Not blnStart Then Return
        Dim reader As New Thread(AddressOf ReadInput)
        reader.IsBackground = True
        reader.Start()
    End Sub

    Private Sub ReadInput()
        Dim strLine As String = Console.In.ReadLine()
        While strLine IsNot Nothing AndAlso Not m_disposed
            If m_context Is Nothing Then
                Scan(strLine)
            Else
                m_context.Post(AddressOf PostScan, strLine)
            End If
            strLine = Console.In.ReadLine()
        End While
    End Sub

    Private Sub PostScan(ByVal state As Object)
        Scan(CStr(state))
    End Sub

    ''' <summary>Raises BarcodeRead for one scanned code, on the calling thread.</summary>
    Public Sub Scan(ByVal strData As String)
        If m_disposed Then Return
        RaiseEvent BarcodeRead(Me, New BarcodeReadEventArgs(strData.Trim()))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_disposed = True
    End Sub
End Class
