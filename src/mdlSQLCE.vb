Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Text

''' <summary>
''' Helpers for the local SQL Server Compact database. Most of them catch errors, show a message box
''' and return a default (0, Nothing or False) instead of throwing, so callers must check results.
''' </summary>
Module mdlSQLCE
    ''' <summary>
    ''' Creates the database and tables only when the file is missing. An existing database is left
    ''' as it is.
    ''' </summary>
    Public Sub CreateDatabase()
        Try
            If File.Exists(g_strDatabaseFile) = False Then
                'Create new database
                SQLCECreateDatabase(g_strDatabaseDirectory, g_strDatabaseFile, g_strConnectionString)
                'Create new tables
                CreateTables()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike most helpers here, this one rethrows with the exception type and message, so a failed
    ''' upgrade stops startup rather than continuing silently.
    ''' </summary>
    Public Sub CheckDatabaseVersion()
        Try
            ' Send database connection string
            mdlUpgrade.DoUpgradeDatabase(g_strConnectionString, modDbUpgrade.g_udUpgrades)
        Catch ex As Exception
            Throw New Exception("Failed to check/upgrade database. " _
                              & vbCrLf & vbCrLf & "Exception: " & ex.GetType.ToString _
                              & vbCrLf & "Message: " & ex.Message)
        End Try
    End Sub

    Private Sub CreateTables()
        CreateTableStocktake()
    End Sub

    ''' <summary>
    ''' The table is created only when the file exists and the table is absent, so a repeated call
    ''' changes nothing. The column defaults apply only when an insert omits RecordID or
    ''' CreatedDate.
    ''' </summary>
    Private Sub CreateTableStocktake()
        Try
            'Create tbStocktake table
            If File.Exists(g_strDatabaseFile) Then
                If SQLCECheckTableExists("tbStocktake", g_strConnectionString) = False Then
                    'Create new table
                    Dim strSQL As String = "CREATE TABLE tbStocktake " & _
                                            "([RecordID] uniqueidentifier PRIMARY KEY DEFAULT newid()," & _
                                             "InternalID NVARCHAR(20)," & _
                                             "Barcode NVARCHAR(50)," & _
                                             "ItemNumber NVARCHAR(50)," & _
                                             "ItemDescription NVARCHAR(250)," & _
                                             "Quantity NVARCHAR(10)," & _
                                             "[CreatedDate] [datetime] DEFAULT getdate() )"
                    SQLCEExecuteSQLStatement(strSQL, g_strConnectionString)
                End If
            End If
        Catch ex As SqlCeException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The parameter g_strConnectionString shadows the global of the same name. Inside these
    ''' helpers the argument is the one used.
    ''' </summary>
    Public Sub SQLCECreateDatabase(ByVal strPath As String, ByVal strNameAndPath As String, ByVal g_strConnectionString As String)
        'add reference = System.Data.SqlServerCe.dll, found on CE device
        'or from this location : C:\Program Files\SDK for Windows Mobile 6 (Pocket PC)\SDKTools

        Dim engine As SqlCeEngine = Nothing
        Try
            If File.Exists(strNameAndPath) Then
                'The database already exists
            Else
                ' CreateDirectory does nothing when the folder already exists.
                ' SqlCeEngine.CreateDatabase fails if the file exists, which is why that check
                ' comes first.
                System.IO.Directory.CreateDirectory(strPath)
                engine = New SqlCeEngine(g_strConnectionString)
                engine.CreateDatabase()
            End If
        Catch ex As SqlCeException
            MessageBox.Show(ex.Message)
        Finally
            ' The engine is disposed whether or not creation succeeded.
            If engine IsNot Nothing Then engine.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when exactly one row matches the name. Single quotes are doubled so a name
    ''' containing ' cannot end the SQL literal early.
    ''' </summary>
    Public Function SQLCECheckTableExists(ByVal strTableName As String, ByVal g_strConnectionString As String) As Boolean
        Dim em As New DataSet
        Try
            'initialize the boolean return value to false
            SQLCECheckTableExists = False

            'sql to check for the table name in the INFORMATION_SCHEMA.TABLES view
            Dim strSQL As String = "SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE TABLE_NAME = '" & strTableName.Replace("'", "''") & "'"

            'pass in the sql string to the SQLCEReturnDataSet subroutine to execute
            em = SQLCEReturnDataSet(strSQL)
            If em Is Nothing Then Exit Function

            Select Case em.Tables(0).Rows.Count()
                Case 1 ' table is found in database
                    'set boolean return value to true
                    SQLCECheckTableExists = True
                    Exit Function
                Case Else 'table NOT found in datbase
                    SQLCECheckTableExists = False
            End Select
        Catch ex As SqlCeException
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Removes all rows but keeps the table definition. Errors are shown by
    ''' SQLCEExecuteSQLStatement rather than here.
    ''' </summary>
    Public Sub SQLCEDeleteTableRecords(ByVal strTableName As String, ByVal g_strConnectionString As String)
        Dim cn As New SqlCeConnection(g_strConnectionString)
        Try
            Dim strSQL As String = "DELETE " & strTableName
            SQLCEExecuteSQLStatement(strSQL, g_strConnectionString)
        Catch ex As SqlCeException
            MessageBox.Show(ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The drop runs only when the database file exists and the table is found. Asking to drop a
    ''' missing table does nothing.
    ''' </summary>
    Public Sub SQLCEDropTable(ByVal strTable As String, ByVal g_strConnectionString As String)
        Try
            'check if the db file exists
            'check if the requested table exists in the database
            If File.Exists(g_strDatabaseFile) And SQLCECheckTableExists(strTable, g_strConnectionString) Then

                'make sure the requested table DOES exist in the datbase
                If SQLCECheckTableExists(strTable, g_strConnectionString) = True Then

                    Dim conn As New SqlCeConnection(g_strConnectionString)
                    Dim cmd As SqlCeCommand = Nothing
                    Try
                        conn.Open()
                        Dim sql As String = "DROP TABLE " & strTable
                        Dim cmdName As String = sql
                        cmd = New SqlCeCommand(cmdName, conn)
                        cmd.CommandType = CommandType.Text
                        cmd.ExecuteNonQuery()
                    Finally
                        If cmd IsNot Nothing Then cmd.Dispose()
                        conn.Close()
                        conn.Dispose()
                    End Try
                End If
            End If
        Catch ex As SqlCeException
            MessageBox.Show(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Returns the count from ExecuteNonQuery. It returns 0 when the database file is missing or
    ''' the statement fails, after showing the message.
    ''' </summary>
    Public Function SQLCEExecuteSQLStatement(ByVal strSQL As String, ByVal g_strConnectionString As String) As Integer
        Dim returnValue As Integer = 0

        Try
            'check if the db file exists
            If File.Exists(g_strDatabaseFile) Then
                ' create new instance of connection object and open
                Dim conn As New SqlCeConnection(g_strConnectionString)
                Dim cmd As SqlCeCommand = Nothing
                Try
                    conn.Open()

                    ' create new instance of the command object
                    cmd = New SqlCeCommand(strSQL, conn)
                    cmd.CommandType = CommandType.Text

                    returnValue = cmd.ExecuteNonQuery()
                Finally
                    If cmd IsNot Nothing Then cmd.Dispose()
                    conn.Close()
                    conn.Dispose()
                End Try
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns Nothing after showing the error when the query fails.
    ''' </summary>
    Public Function SQLCEReturnDataTable(ByVal strSQL As String) As DataTable
        Dim dsData As DataSet = Nothing
        Dim returnValue As DataTable = Nothing

        Try
            'create a new instance of a datatable
            Dim dtData As New DataTable

            ' create a new instance of a connection object
            Dim conn As New SqlCeConnection(g_strConnectionString)
            Dim dataAdapter As SqlCeDataAdapter = Nothing
            Try
                'open the connection
                conn.Open()

                ' create a new instance of a data adapter
                dataAdapter = New SqlCeDataAdapter(strSQL, conn)

                'execute the query and fill the datatable
                dataAdapter.Fill(dtData)
            Finally
                If dataAdapter IsNot Nothing Then dataAdapter.Dispose()
                conn.Close()

                conn.Dispose()
            End Try

            returnValue = dtData

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns Nothing after showing the error when the query fails. On success, the results are in
    ''' Tables(0).
    ''' </summary>
    Public Function SQLCEReturnDataSet(ByVal strSQL As String) As DataSet
        Dim dsData As DataSet = Nothing
        Dim returnValue As DataSet = Nothing

        Try

            'ceate a new instance of a dataset
            Dim dsData2 As New DataSet

            ' create a new instance of a connection object
            Dim conn As New SqlCeConnection(g_strConnectionString)
            Try
                'open the connection
                conn.Open()

                ' create a new instance of a data adapter
                Dim dataAdapter As New SqlCeDataAdapter(strSQL, conn)

                'execute the query and fill the dataset
                dataAdapter.Fill(dsData2)
            Finally
                conn.Close()

                conn.Dispose()
            End Try

            returnValue = dsData2

        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
        Return returnValue
    End Function

    ''' <summary>
    ''' Returns Nothing after showing the error when opening or executing fails. The connection
    ''' stays open, as the result set reads and updates through it.
    ''' </summary>
    Public Function SQLCEReturnResultSet(ByVal strSql As String) As SqlCeResultSet
        ' Open connection to database
        Try
            Dim rs As SqlCeResultSet
            Dim conn As New SqlCeConnection(g_strConnectionString)
            conn.Open()
            Dim cmd As SqlCeCommand = conn.CreateCommand()
            cmd.CommandText = strSql
            rs = cmd.ExecuteResultSet(ResultSetOptions.Scrollable Or ResultSetOptions.Updatable)
            Return rs  'set function return value
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the first column of the last row read. For rows with values 3 and then 7 it returns
    ''' 7, and it returns Nothing when the query yields no rows.
    ''' </summary>
    Public Function SQLCEExecuteReader(ByVal strSQL As String, ByVal g_strConnectionString As String) As Object
        'A data reader returns the result of your query as an incoming stream of data.
        'The data is read a single row at a time, from the very beginning to the end,
        'but otherwise in no guaranteed particular order.Data readers 
        'are sometimes referred to as forward-only, read-only cursors, 
        'meaning that they only read data in one direction. 
        'Querying with the data reader can be a very fast way to read data. 
        'This technique is perfect when you need to quickly read a bunch of data
        'just one time, and are able to process the result in a single pass.
        'For example, loading a drop list or populating a grid. 
        'In summary a data reader "forward-only (orderly, read only)" its job is to get your 
        'dataand make it available to you in the most efficient way possible.

        SQLCEExecuteReader = Nothing
        Dim conn As SqlCeConnection = Nothing
        Dim cmd As SqlCeCommand = Nothing
        Dim rdr As SqlCeDataReader = Nothing

        Try
            ' create and open a connection object
            conn = New SqlCeConnection(g_strConnectionString)
            conn.Open()

            ' create a command object
            cmd = New SqlCeCommand(strSQL, conn)
            cmd.CommandType = CommandType.Text
            ' 2. create a datareader and pass in the sql statement and the connection
            rdr = cmd.ExecuteReader

            While rdr.Read()
                'get value
                SQLCEExecuteReader = rdr.Item(0) 'get first column value or by column name rdr.Item("id")
            End While
        Catch ex As Exception
            If TypeOf ex Is SqlCeException Then
                ShowErrors(CType(ex, SqlCeException))
            Else
                MessageBox.Show(ex.Message)
            End If
        Finally
            ' Each object is released only if it was created, so a failure in Open or
            ' ExecuteReader still cleans up whatever exists.
            If rdr IsNot Nothing Then rdr.Close()
            If cmd IsNot Nothing Then cmd.Dispose()
            If conn IsNot Nothing Then
                conn.Close()
                conn.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Shows the inner exception first, then one message box per SqlCeError in the collection.
    ''' </summary>
    Public Sub ShowErrors(ByVal e As SqlCeException)
        ' Enumerate through errors and display.
        Dim errorCollection As SqlCeErrorCollection = e.Errors
        Dim i As SqlCeError
        Dim str As String
        Dim sb As New StringBuilder

        Dim inner As Exception = e.InnerException
        If inner IsNot Nothing Then
            MessageBox.Show("Inner Exception: " & inner.ToString())
        End If

        Dim num As Integer
        For Each i In errorCollection
            ' HResult is formatted in hexadecimal.
            sb.Append(vbCr & " Error Code: " & i.HResult.ToString("X"))
            sb.Append(vbCr & " Message   : " & i.Message)
            sb.Append(vbCr & " Minor Err.: " & i.NativeError)
            sb.Append(vbCr & " Source    : " & i.Source)

            ' Get parameters
            For Each num In i.NumericErrorParameters
                ' Zero numeric parameters and empty string parameters are unused slots and are
                ' skipped.
                If 0 <> num Then
                    sb.Append(vbCr & " Num. Par. : " & num)
                End If
            Next

            For Each str In i.ErrorParameters
                If String.Empty <> str Then
                    sb.Append(vbCr & " Err. Par. : " & str)
                End If
            Next
            MessageBox.Show(sb.ToString())
            ' The builder is cleared so each message box shows only its own error.
            sb.Remove(0, sb.Length)
        Next
    End Sub
End Module
