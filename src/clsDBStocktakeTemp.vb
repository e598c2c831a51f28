' Shared routines for the tbStocktakeTemp table, which holds InternalID and Quantity pairs with a
' creation time. Like the main stocktake routines, each call opens and closes its own connection
' from g_strConnectionString and rethrows any failure with a prefixed message.
Imports System.Data
Imports System.Data.SqlServerCe

Public Class clsDBStocktakeTemp
    ''' <summary>
    ''' Returns every InternalID and Quantity row with no ordering, so callers must not rely on row
    ''' order; errors come back as an ApplicationException with the original as InnerException.
    ''' </summary>
    Public Shared Function GetStocktakeTemp(ByVal strInvernalID As String) As DataTable
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "SELECT  InternalID, Quantity FROM tbStocktakeTemp "

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    ' Create data adapter for filling table
                    Using da As New SqlCeDataAdapter(cmd)
                        GetStocktakeTemp = New DataTable("StocktakeTemp")
                        da.Fill(GetStocktakeTemp)
                    End Using
                End Using
                ' Close database connection
                conn.Close()
            End Using
        Catch ex As Exception
            ' Handle exceptions
            Throw New ApplicationException("GetStocktakeTemp.GetStocktakeTemp: Error retrieving data from table ""StocktakeTemp"": " & ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' No record id is supplied, so the routines here cannot address rows one by one; CreatedDate
    ''' comes from the device clock at insert time. Failures are rethrown as a plain Exception
    ''' carrying only the message text.
    ''' </summary>
    Public Shared Sub InsertStock(ByVal strInternalID As String, _
                                  ByVal strQuantity As String)
        Try
            ' Place your SQL in this string
            Dim strSQL As String = "INSERT INTO [tbStocktakeTemp] ([InternalID] ,[Quantity] ,[CreatedDate]) " & _
                                   "VALUES (  @InternalID ,@Quantity ,@CreatedDate); "

            ' Open connection to database
            Using conn As New SqlCeConnection(g_strConnectionString)
                conn.Open()
                ' Open command object
                Using cmd As New SqlCeCommand(strSQL, conn)
                    With cmd
                        .Parameters.Add(New SqlCeParameter("@InternalID", strInternalID))
                        .Parameters.Add(New SqlCeParameter("@Quantity", strQuantity))
                        .Parameters.Add(New SqlCeParameter("@CreatedDate", Date.Now))
                    End With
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
End Class
