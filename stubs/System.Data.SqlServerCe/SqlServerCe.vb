' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which exists only on Windows. It offers
' the classes and members the program calls and hands the work to SQLite through Mono.Data.Sqlite.
' The database file is the one named by "Data Source = ..." in the connection string. The program's
' SQL stays as written: the few SQL Server forms it sends that SQLite does not take are translated
' on the way in (see SqlCeCommand.Translate), and SQLite's errors come back as SqlCeException.
Imports System.Collections
Imports System.Data
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Module SqlCeShared
    ''' <summary>
    ''' SQLite connection string for the file named by "Data Source = ..." in a SQL Server Compact
    ''' connection string. SQLite opens the file itself, outside Mono's MONO_IOMAP, so backslashes
    ''' become slashes here as Mono maps them for the program's own file calls. Opening fails when
    ''' the file is missing unless blnCreate is set; GUIDs are stored as text.
    ''' </summary>
    Friend Function SqliteConnectionString(ByVal strConnectionString As String, ByVal blnCreate As Boolean) As String
        Dim csb As New SqliteConnectionStringBuilder
        csb.DataSource = DatabaseFile(strConnectionString)
        csb.FailIfMissing = Not blnCreate
        csb.BinaryGUID = False
        Return csb.ToString
    End Function

    Friend Function DatabaseFile(ByVal strConnectionString As String) As String
        For Each strPart As String In strConnectionString.Split(";"c)
            Dim intEquals As Integer = strPart.IndexOf("="c)
            If intEquals > 0 AndAlso String.Compare(strPart.Substring(0, intEquals).Trim, "Data Source", True) = 0 Then
                Return strPart.Substring(intEquals + 1).Trim.Replace("\"c, "/"c)
            End If
        Next
        Throw New ArgumentException("The connection string names no Data Source.")
    End Function
End Module

Public Class SqlCeEngine
    Implements IDisposable

    Private ReadOnly m_strConnectionString As String

    Public Sub New(ByVal connectionString As String)
        m_strConnectionString = connectionString
    End Sub

    ''' <summary>
    ''' Creates the empty database file. Like SQL Server Compact, it fails when the file exists.
    ''' </summary>
    Public Sub CreateDatabase()
        Dim strFile As String = DatabaseFile(m_strConnectionString)
        If System.IO.File.Exists(strFile) Then
            Throw New SqlCeException(New SqlCeError(SqlCeException.E_FAIL, "The database file already exists: " & strFile, 0, "System.Data.SqlServerCe"))
        End If
        Try
            Using conn As New SqliteConnection(SqliteConnectionString(m_strConnectionString, True))
                conn.Open()
            End Using
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The engine holds nothing open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class SqlCeConnection
    Implements IDisposable

    Friend ReadOnly Inner As SqliteConnection

    Public Sub New(ByVal connectionString As String)
        Inner = New SqliteConnection(SqliteConnectionString(connectionString, False))
    End Sub

    Public Sub Open()
        Try
            Inner.Open()
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Sub

    Public Sub Close()
        Inner.Close()
    End Sub

    Public Function CreateCommand() As SqlCeCommand
        Return New SqlCeCommand(Nothing, Me)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Class SqlCeCommand
    Implements IDisposable

    Friend ReadOnly Inner As New SqliteCommand
    Private m_strCommandText As String
    Private ReadOnly m_Parameters As SqlCeParameterCollection

    ' A GUID-formatted text (8-4-4-4-12 hexadecimal digits) for newid().
    Private Const GUID_SQL As String = "(lower(hex(randomblob(4))) || '-' || lower(hex(randomblob(2))) || '-' || lower(hex(randomblob(2))) || '-' || lower(hex(randomblob(2))) || '-' || lower(hex(randomblob(6))))"
    ' The local time for getdate(), written the way Mono.Data.Sqlite writes a DateTime parameter.
    Private Const NOW_SQL As String = "(strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime'))"
    ' The INFORMATION_SCHEMA views the program reads, over SQLite's catalogue. Names compare
    ' without regard to case, as they do in SQL Server Compact.
    Private Const TABLES_SQL As String = "(SELECT name COLLATE NOCASE AS TABLE_NAME, 'TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type = 'table')"
    Private Const COLUMNS_SQL As String = "(SELECT m.name COLLATE NOCASE AS TABLE_NAME, c.name COLLATE NOCASE AS COLUMN_NAME FROM sqlite_master AS m JOIN pragma_table_info(m.name) AS c WHERE m.type = 'table')"

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        Inner.Connection = connection.Inner
        Me.CommandText = commandText
        m_Parameters = New SqlCeParameterCollection(Inner.Parameters)
    End Sub

    ''' <summary>
    ''' SQL Server forms the program sends that SQLite does not take: DELETE without FROM,
    ''' INFORMATION_SCHEMA.TABLES and .COLUMNS, newid() and getdate(). The rest (square-bracket
    ''' names, uniqueidentifier, nvarchar(n), datetime, ALTER TABLE ... ADD) SQLite takes as it is.
    ''' </summary>
    Friend Shared Function Translate(ByVal strSQL As String) As String
        If strSQL Is Nothing Then Return Nothing
        strSQL = Regex.Replace(strSQL, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
        strSQL = Regex.Replace(strSQL, "\bINFORMATION_SCHEMA\s*\.\s*TABLES\b", TABLES_SQL, RegexOptions.IgnoreCase)
        strSQL = Regex.Replace(strSQL, "\bINFORMATION_SCHEMA\s*\.\s*COLUMNS\b", COLUMNS_SQL, RegexOptions.IgnoreCase)
        strSQL = Regex.Replace(strSQL, "\bnewid\s*\(\s*\)", GUID_SQL, RegexOptions.IgnoreCase)
        strSQL = Regex.Replace(strSQL, "\bgetdate\s*\(\s*\)", NOW_SQL, RegexOptions.IgnoreCase)
        Return strSQL
    End Function

    Public Property CommandText() As String
        Get
            Return m_strCommandText
        End Get
        Set(ByVal value As String)
            m_strCommandText = value
            Inner.CommandText = Translate(value)
        End Set
    End Property

    Public Property CommandType() As CommandType
        Get
            Return Inner.CommandType
        End Get
        Set(ByVal value As CommandType)
            Inner.CommandType = value
        End Set
    End Property

    Public ReadOnly Property Parameters() As SqlCeParameterCollection
        Get
            Return m_Parameters
        End Get
    End Property

    Public Function ExecuteNonQuery() As Integer
        Try
            Return Inner.ExecuteNonQuery()
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Public Function ExecuteScalar() As Object
        Try
            Return Inner.ExecuteScalar()
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Public Function ExecuteReader() As SqlCeDataReader
        Return New SqlCeDataReader(ExecuteSqliteReader())
    End Function

    ''' <summary>
    ''' The result set reads forward, row by row, like a data reader; the program neither scrolls
    ''' nor updates through it.
    ''' </summary>
    Public Function ExecuteResultSet(ByVal options As ResultSetOptions) As SqlCeResultSet
        Return New SqlCeResultSet(ExecuteSqliteReader())
    End Function

    Private Function ExecuteSqliteReader() As SqliteDataReader
        Try
            Return Inner.ExecuteReader()
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

Public Class SqlCeParameter
    Friend ReadOnly Inner As SqliteParameter

    ''' <summary>
    ''' The name keeps its "@", as the SQL names it. A Guid value is stored as its text.
    ''' </summary>
    Public Sub New(ByVal parameterName As String, ByVal value As Object)
        Inner = New SqliteParameter(parameterName, value)
    End Sub

    Public ReadOnly Property ParameterName() As String
        Get
            Return Inner.ParameterName
        End Get
    End Property

    Public ReadOnly Property Value() As Object
        Get
            Return Inner.Value
        End Get
    End Property
End Class

Public Class SqlCeParameterCollection
    Private ReadOnly m_Inner As SqliteParameterCollection

    Friend Sub New(ByVal inner As SqliteParameterCollection)
        m_Inner = inner
    End Sub

    Public Function Add(ByVal value As SqlCeParameter) As SqlCeParameter
        m_Inner.Add(value.Inner)
        Return value
    End Function

    Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As SqlCeParameter
        Return Add(New SqlCeParameter(parameterName, value))
    End Function
End Class

Public Class SqlCeDataReader
    Private ReadOnly m_Inner As SqliteDataReader

    Friend Sub New(ByVal inner As SqliteDataReader)
        m_Inner = inner
    End Sub

    Public Function Read() As Boolean
        Try
            Return m_Inner.Read()
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
        Get
            Return m_Inner.Item(ordinal)
        End Get
    End Property

    Public Sub Close()
        m_Inner.Close()
    End Sub
End Class

Public Class SqlCeResultSet
    Inherits SqlCeDataReader

    Friend Sub New(ByVal inner As SqliteDataReader)
        MyBase.New(inner)
    End Sub
End Class

<Flags()> _
Public Enum ResultSetOptions
    Updatable = 1
    Scrollable = 2
End Enum

Public Class SqlCeDataAdapter
    Implements IDisposable

    Friend ReadOnly Inner As SqliteDataAdapter

    Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlCeConnection)
        Me.New(New SqlCeCommand(selectCommandText, selectConnection))
    End Sub

    Public Sub New(ByVal selectCommand As SqlCeCommand)
        Inner = New SqliteDataAdapter(selectCommand.Inner)
    End Sub

    Public Function Fill(ByVal dataTable As DataTable) As Integer
        Try
            Return Inner.Fill(dataTable)
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Public Function Fill(ByVal dataSet As DataSet) As Integer
        Try
            Return Inner.Fill(dataSet)
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    ''' <summary>
    ''' Writes the table's changes back through the commands a SqlCeCommandBuilder made.
    ''' </summary>
    Public Function Update(ByVal dataTable As DataTable) As Integer
        Try
            Return Inner.Update(dataTable)
        Catch ex As SqliteException
            Throw New SqlCeException(ex)
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Inner.Dispose()
    End Sub
End Class

''' <summary>
''' Makes the adapter's INSERT, UPDATE and DELETE commands from its SELECT and the table's primary
''' key. Rows are found by the key alone: a datetime read back from SQLite's text does not always
''' write back as the same text, so comparing every original value could miss the row.
''' </summary>
Public Class SqlCeCommandBuilder
    Implements IDisposable

    Private ReadOnly m_Inner As SqliteCommandBuilder

    Public Sub New(ByVal adapter As SqlCeDataAdapter)
        m_Inner = New SqliteCommandBuilder(adapter.Inner)
        m_Inner.ConflictOption = ConflictOption.OverwriteChanges
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Inner.Dispose()
    End Sub
End Class

Public Class SqlCeException
    Inherits DbException

    Friend Const E_FAIL As Integer = &H80004005

    Private ReadOnly m_Errors As SqlCeErrorCollection

    ''' <summary>
    ''' One SqlCeError carrying SQLite's message, its result code as the native error, and the
    ''' HResult and source of SQLite's exception.
    ''' </summary>
    Friend Sub New(ByVal ex As SqliteException)
        Me.New(New SqlCeError(ex.HResult, ex.Message, CInt(ex.ErrorCode), ex.Source))
    End Sub

    Friend Sub New(ByVal err As SqlCeError)
        MyBase.New(err.Message, err.HResult)
        m_Errors = New SqlCeErrorCollection(err)
    End Sub

    Public ReadOnly Property Errors() As SqlCeErrorCollection
        Get
            Return m_Errors
        End Get
    End Property
End Class

Public Class SqlCeErrorCollection
    Implements IEnumerable

    Private ReadOnly m_Errors As SqlCeError()

    Friend Sub New(ByVal ParamArray errors() As SqlCeError)
        m_Errors = errors
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return m_Errors.GetEnumerator()
    End Function
End Class

''' <summary>
''' SQLite reports no error parameters, so both parameter lists are empty.
''' </summary>
Public Class SqlCeError
    Private ReadOnly m_intHResult As Integer
    Private ReadOnly m_strMessage As String
    Private ReadOnly m_intNativeError As Integer
    Private ReadOnly m_strSource As String

    Friend Sub New(ByVal intHResult As Integer, ByVal strMessage As String, ByVal intNativeError As Integer, ByVal strSource As String)
        m_intHResult = intHResult
        m_strMessage = strMessage
        m_intNativeError = intNativeError
        m_strSource = strSource
    End Sub

    Public ReadOnly Property HResult() As Integer
        Get
            Return m_intHResult
        End Get
    End Property

    Public ReadOnly Property Message() As String
        Get
            Return m_strMessage
        End Get
    End Property

    Public ReadOnly Property NativeError() As Integer
        Get
            Return m_intNativeError
        End Get
    End Property

    Public ReadOnly Property Source() As String
        Get
            Return m_strSource
        End Get
    End Property

    Public ReadOnly Property NumericErrorParameters() As Integer()
        Get
            Return New Integer() {}
        End Get
    End Property

    Public ReadOnly Property ErrorParameters() As String()
        Get
            Return New String() {}
        End Get
    End Property
End Class
