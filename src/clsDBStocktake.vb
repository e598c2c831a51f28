' Shared data-access routines for the tbStocktake table in the local SQL Server Compact database.
' Each call opens its own connection from g_strConnectionString, runs one statement and closes it,
' so no connection or transaction is shared between calls, and g_strConnectionString must be set
' before any of them run. Rows are identified by a caller-supplied RecordID Guid: InsertStock
' stores it, and UpdateStock and DeleteStock find the row by it. Failures are rethrown with the
' method name in the message, so callers must catch exceptions rather than test return values.
Imports System.Data
Imports System.Data.SqlServerCe

Public Class clsDBStocktake
    ''' <summary>
    ''' Loads all rows with no filter or paging, so the table size sets the memory used; ordering by
    ''' CreatedDate DESC puts the most recently inserted scan at row 0. Errors come back as an
    ''' ApplicationException that keeps the original as InnerException.
    ''' </summary>
    Public Shared Function GetStocktake() As DataTable
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "SELECT RecordID, InternalID, Barcode, ItemNumber, ItemDescription, Quantity, LocationName, DepartmentName, Price FROM tbStocktake " & _
                                   " ORDER BY CreatedDate DESC"

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    ' Create data adapter for filling table
                    Using da As New SqlCeDataAdapter(cmd)
                        ' Assigning to the function name sets the return value; if Fill throws,
                        ' the catch rethrows and no table is returned.
                        GetStocktake = New DataTable("Stocktake")
                        da.Fill(GetStocktake)
                    End Using
                End Using
                ' Close database connection
                conn.Close()
            End Using
        Catch ex As Exception
            ' Handle exceptions
            Throw New ApplicationException("clsDBStocktake.GetStocktake: Error retrieving data from table ""Stocktake"": " & ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Quantity and Price arrive as strings and are bound as string parameters; CreatedDate is not
    ''' passed in but taken from the device clock at insert time. A Guid already in the table breaks
    ''' the RecordID primary key and surfaces as an exception.
    ''' </summary>
    Public Shared Sub InsertStock(ByVal guidRecordID As Guid, _
                                  ByVal strInternalID As String, _
                                  ByVal strBarcode As String, _
                                  ByVal strItemNumber As String, _
                                  ByVal strItemDescription As String, _
                                  ByVal strQuantity As String, _
                                  ByVal strLocationName As String, _
                                  ByVal strDepartmentName As String, _
                                  ByVal strPrice As String)
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "INSERT INTO [tbStocktake] ([RecordID] ,[InternalID] ,[Barcode] ,[ItemNumber] ,[ItemDescription] ,[Quantity] ,[CreatedDate] ,[LocationName] ,[DepartmentName] ,[Price]) " & _
                                   "VALUES (  @RecordID ,@InternalID ,@Barcode ,@ItemNumber ,@ItemDescription ,@Quantity ,@CreatedDate ,@LocationName ,@DepartmentName,@Price); "

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    With cmd
                        .Parameters.Add(New SqlCeParameter("@RecordID", guidRecordID))
                        .Parameters.Add(New SqlCeParameter("@InternalID", strInternalID))
                        .Parameters.Add(New SqlCeParameter("@Barcode", strBarcode))
                        .Parameters.Add(New SqlCeParameter("@ItemNumber", strItemNumber))
                        .Parameters.Add(New SqlCeParameter("@ItemDescription", strItemDescription))
                        .Parameters.Add(New SqlCeParameter("@Quantity", strQuantity))
                        .Parameters.Add(New SqlCeParameter("@CreatedDate", Date.Now))
                        .Parameters.Add(New SqlCeParameter("@LocationName", strLocationName))
                        .Parameters.Add(New SqlCeParameter("@DepartmentName", strDepartmentName))
                        .Parameters.Add(New SqlCeParameter("@Price", strPrice))
                    End With
                    ' The affected-row count is not checked; any failure is rethrown as a plain
                    ' Exception whose message names the method, without the original kept as
                    ' InnerException.
                    cmd.ExecuteNonQuery()
                End Using
                ' Close database connection
                conn.Close()
            End Using
        Catch ex As Exception
            ' Handle exceptions
            Throw New Exception("clsDBStocktake - InsertStock: " & ex.Message)
        End Try
    End Sub

    Friend Shared Sub UpdateStock(ByVal guidID As Guid, ByVal ParamArray aspParams() As SqlCeParameter)
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "SELECT * FROM tbStocktake WHERE RecordID=@RecordID"

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    ' Add parameter to the command object to retrieve record
                    ' for updating
                    cmd.Parameters.AddWithValue("@RecordID", guidID)
                    ' Open data adapter for updating
                    Using adp As New SqlCeDataAdapter(cmd)
                        ' Create command builder
                        Using cb As New SqlCeCommandBuilder(adp)
                            ' Create table object
                            Dim dtb As New DataTable("Stocktake")
                            ' Fill table object with record to update
                            adp.Fill(dtb)
                            ' Make sure we found a record to update
                            If dtb.Rows.Count > 0 Then
                                ' Loop through parameters, setting new values for fields
                                For Each spParam As SqlCeParameter In aspParams
                                    ' A Value of Nothing clears the column to NULL instead of
                                    ' leaving it unchanged; an unknown column name throws here and
                                    ' aborts the whole update before anything is written.
                                    If spParam.Value Is Nothing Then
                                        dtb.Rows(0)(spParam.ParameterName.Trim("@"c)) = DBNull.Value
                                    Else
                                        dtb.Rows(0)(spParam.ParameterName.Trim("@"c)) = spParam.Value
                                    End If
                                Next
                                ' Update database
                                adp.Update(dtb)
                            Else
                                ' No records to update
                                Throw New ApplicationException("Record not found in table ""Stocktake"".")
                            End If
                        End Using
                    End Using
                End Using
                ' Close database connection
                conn.Close()
            End Using
        Catch ex As Exception
            ' Handle exceptions
            Throw New ApplicationException("clsDBStocktake.UpdateStock: Error updating record in table ""Stocktake"": " & ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deleting a RecordID that does not exist is silent because the row count from ExecuteNonQuery
    ''' is discarded, unlike UpdateStock, which throws when the row is missing.
    ''' </summary>
    Friend Shared Sub DeleteStock(ByVal guidID As Guid)
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "DELETE tbStocktake WHERE RecordID=@RecordID"

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    cmd.Parameters.Add(New SqlCeParameter("@RecordID", guidID))
                    cmd.ExecuteNonQuery()
                End Using
                ' Close database connection
                conn.Close()
            End Using
        Catch ex As Exception
            ' Handle exceptions
            Throw New ApplicationException("clsDBStocktake.DeleteStock: " & ex.Message, ex)
        End Try
    End Sub

End Class
