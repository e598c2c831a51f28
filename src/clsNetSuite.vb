' Wraps calls on the shared g_netSuiteService so forms can log in, read, search, initialize, add
' and update NetSuite records. SetServicePreferences attaches the page size and warning settings
' that later searches use. The active employee, location and department lists build a search, take
' the first page from SearchRecord, walk the remaining pages through SearchMoreRecord, then map
' and sort the records. Login, SearchRecord, IniRecord, GetRecord, AddRecord and UpdateRecord
' share one loop that repeats a failed call while IsRetry allows. The by-id readers go through
' GetRecord and return Nothing when the read fails.
Imports System.Threading
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Public Class clsNetSuite

    ''' <summary>
    ''' Retries only when the message contains "Only one request" and the count so far is at most
    ''' g_intNetsuiteTranRetryLimited. With a limit of 3, counts 0 through 3 all pass, so a call can
    ''' be made five times in all.
    ''' </summary>
    Private Shared Function IsRetry(ByVal strErrMsg As String, ByVal intCurrRetriedNo As Integer) As Boolean
        If strErrMsg.Contains("Only one request") And intCurrRetriedNo <= g_intNetsuiteTranRetryLimited Then
            ' Waits here, before returning True, so the caller's next attempt comes one second
            ' later; the calling thread is blocked meanwhile.
            Thread.Sleep(1000)
            Return True  'Retry
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Replaces any earlier preferences on the shared service. The service holds these same
    ''' objects, so fields set after the assignment still take effect.
    ''' </summary>
    Public Shared Sub SetServicePreferences()
        Dim theseprefs As com.netsuite.webservices.Preferences = New com.netsuite.webservices.Preferences
        Dim theseprefs2 As com.netsuite.webservices.SearchPreferences = New com.netsuite.webservices.SearchPreferences
        ' Each search page holds at most 5 records, so 12 matches give totalPages 3 and two
        ' SearchMoreRecord calls.
        Dim RESULT_LIMIT As Integer = 5

        g_netSuiteService.preferences = theseprefs
        g_netSuiteService.searchPreferences = theseprefs2

        ' The Specified flag makes the serializer send the value, so warnings are sent as False
        ' and do not fail a request.
        theseprefs.warningAsErrorSpecified = True
        theseprefs.warningAsError = False

        theseprefs2.pageSize = RESULT_LIMIT
        theseprefs2.pageSizeSpecified = True
        ' False asks for sublist data as well as body fields.
        theseprefs2.bodyFieldsOnly = False
    End Sub

    ''' <summary>
    ''' Returns "First Last" strings for active employees that match the custom checkbox, sorted
    ''' with the default string comparison; an empty list on a failed search or no matches.
    ''' </summary>
    Public Shared Function GetEmployeeList() As List(Of String)
        Dim arrList As New List(Of String)

        Dim empSearch As New com.netsuite.webservices.EmployeeSearch()
        Dim empBasic As New com.netsuite.webservices.EmployeeSearchBasic()
        Dim searchCustomField As New com.netsuite.webservices.SearchBooleanCustomField()
        ' The filter is sent with both its internal id and script id and matches only records
        ' where the checkbox is true.
        searchCustomField.internalId = "2647" 'B1-52889
        searchCustomField.scriptId = "custentity_adcobarcodeuser"
        searchCustomField.searchValueSpecified = True
        searchCustomField.searchValue = True
        Dim customFields As New List(Of com.netsuite.webservices.SearchCustomField)
        customFields.Add(searchCustomField)
        empBasic.customFieldList = customFields.ToArray()

        ' searchValue False on isInactive keeps only active records; the same filter is used for
        ' locations and departments.
        Dim notInactive As New com.netsuite.webservices.SearchBooleanField()
        notInactive.searchValueSpecified = True
        notInactive.searchValue = False
        empBasic.isInactive = notInactive
        empSearch.basic = empBasic
        Dim result As com.netsuite.webservices.SearchResult = SearchRecord(empSearch)
        ' A search that still fails after retries ends here as an empty list rather than an error.
        If Not (result.status.isSuccess) OrElse result.totalRecords < 1 Then Return arrList

        ' The bound is read once from the first page. With totalPages 3: i=1 maps page 1 and loads
        ' 2, i=2 maps 2 and loads 3, i=3 maps 3 and loads nothing.
        For i As Integer = 1 To result.totalPages
            Dim recList As com.netsuite.webservices.Record() = result.recordList
            For index As Integer = 0 To recList.Length - 1
                ' Records of any other type are skipped.
                If TypeOf (recList(index)) Is com.netsuite.webservices.Employee Then
                    Dim rec As com.netsuite.webservices.Employee = CType(recList(index), com.netsuite.webservices.Employee)
                    ' VB's & treats Nothing as empty, so a missing last name gives "Ann " rather
                    ' than an error.
                    Dim strName As String = rec.firstName & " " & rec.lastName
                    arrList.Add(strName)
                End If
            Next
            If result.pageIndex < result.totalPages Then
                ' SearchMoreRecord throws on a failed page, so the exception leaves this method
                ' and the partly built list is dropped.
                result = SearchMoreRecord(result.searchId, i + 1)
            End If
        Next

        arrList.Sort()
        Return arrList
    End Function

    ''' <summary>
    ''' Same search and paging pattern as the employee list, mapping each active location to a
    ''' clsLocationEntity.
    ''' </summary>
    Public Shared Function GetLocationList() As List(Of clsLocationEntity)
        Dim arrList As New List(Of clsLocationEntity)

        '-- Locations
        Dim locationSearch As New com.netsuite.webservices.LocationSearch()
        Dim locationBasic As New com.netsuite.webservices.LocationSearchBasic()

        Dim notInactive As New com.netsuite.webservices.SearchBooleanField()
        notInactive.searchValueSpecified = True
        notInactive.searchValue = False
        locationBasic.isInactive = notInactive
        locationSearch.basic = locationBasic

        locationSearch.basic = locationBasic

        Dim result As com.netsuite.webservices.SearchResult = SearchRecord(locationSearch)
        If Not (result.status.isSuccess) OrElse result.totalRecords < 1 Then Return arrList

        For i As Integer = 1 To result.totalPages
            Dim recList As com.netsuite.webservices.Record() = result.recordList
            For index As Integer = 0 To recList.Length - 1
                If TypeOf (recList(index)) Is com.netsuite.webservices.Location Then
                    Dim rec As com.netsuite.webservices.Location = CType(recList(index), com.netsuite.webservices.Location)
                    Dim clsLocation As New clsLocationEntity
                    clsLocation.InternalID = rec.internalId
                    clsLocation.LocationID = rec.internalId
                    clsLocation.LocationName = rec.name

                    arrList.Add(clsLocation)
                End If
            Next
            If result.pageIndex < result.totalPages Then
                result = SearchMoreRecord(result.searchId, i + 1)
            End If
        Next

        ' Sorted on LocationName with String.CompareTo, which is culture-sensitive.
        arrList.Sort(Function(x As clsLocationEntity, y As clsLocationEntity) x.LocationName.CompareTo(y.LocationName))
        Return arrList
    End Function

    ''' <summary>
    ''' Same search and paging pattern, mapping each active department to a clsDepartmentEntity.
    ''' </summary>
    Public Shared Function GetDepartmentList() As List(Of clsDepartmentEntity)
        Dim arrList As New List(Of clsDepartmentEntity)

        '-- Departments
        Dim departmentSearch As New com.netsuite.webservices.DepartmentSearch()
        Dim departmentBasic As New com.netsuite.webservices.DepartmentSearchBasic()

        Dim notInactive As New com.netsuite.webservices.SearchBooleanField()
        notInactive.searchValueSpecified = True
        notInactive.searchValue = False
        departmentBasic.isInactive = notInactive
        departmentSearch.basic = departmentBasic

        Dim result As com.netsuite.webservices.SearchResult = SearchRecord(departmentSearch)
        If Not (result.status.isSuccess) OrElse result.totalRecords < 1 Then Return arrList

        For i As Integer = 1 To result.totalPages
            Dim recList As com.netsuite.webservices.Record() = result.recordList
            For index As Integer = 0 To recList.Length - 1
                If TypeOf (recList(index)) Is com.netsuite.webservices.Department Then
                    Dim rec As com.netsuite.webservices.Department = CType(recList(index), com.netsuite.webservices.Department)
                    Dim clsDepartment As New clsDepartmentEntity
                    clsDepartment.InternalID = rec.internalId
                    clsDepartment.DepartmentID = rec.internalId
                    ' Only the immediate parent's name, as returned on the parent reference, is
                    ' added. Sorting by name then puts "Sales : East" straight after "Sales".
                    If rec.parent Is Nothing Then
                        clsDepartment.DepartmentName = rec.name
                    Else
                        clsDepartment.DepartmentName = rec.parent.name & " : " & rec.name
                    End If

                    arrList.Add(clsDepartment)
                End If
            Next
            If result.pageIndex < result.totalPages Then
                result = SearchMoreRecord(result.searchId, i + 1)
            End If
        Next

        arrList.Sort(Function(x As clsDepartmentEntity, y As clsDepartmentEntity) x.DepartmentName.CompareTo(y.DepartmentName))
        Return arrList
    End Function

    ''' <summary>
    ''' The untyped argument is turned into a string with CStr; returns Nothing when the read fails
    ''' after retries.
    ''' </summary>
    Public Shared Function GetInventoryAdjByInternalID(ByVal strInternalID) As com.netsuite.webservices.InventoryAdjustment
        Dim objInvAdj As com.netsuite.webservices.InventoryAdjustment = Nothing
        Dim objRecRef As New com.netsuite.webservices.RecordRef
        objRecRef.type = com.netsuite.webservices.RecordType.inventoryAdjustment
        objRecRef.typeSpecified = True
        objRecRef.internalId = CStr(strInternalID)
        Dim response As com.netsuite.webservices.ReadResponse = GetRecord(objRecRef)

        If response.status.isSuccess Then
            objInvAdj = response.record
        End If

        Return objInvAdj
    End Function

    ''' <summary>
    ''' Same as the inventory adjustment read, for an item receipt.
    ''' </summary>
    Public Shared Function GetItemReceiptByInternalID(ByVal strInternalID) As com.netsuite.webservices.ItemReceipt
        Dim objItemRec As com.netsuite.webservices.ItemReceipt = Nothing
        Dim objRecRef As New com.netsuite.webservices.RecordRef
        objRecRef.type = com.netsuite.webservices.RecordType.itemReceipt
        objRecRef.typeSpecified = True
        objRecRef.internalId = CStr(strInternalID)
        Dim response As com.netsuite.webservices.ReadResponse = GetRecord(objRecRef)

        If response.status.isSuccess Then
            objItemRec = response.record
        End If

        Return objItemRec
    End Function

    ''' <summary>
    ''' The caller picks the record type and gets the base Record back to cast; Nothing on failure.
    ''' </summary>
    Public Shared Function GetItemByInternalID(ByVal strInternalID As String, ByVal recType As com.netsuite.webservices.RecordType) As com.netsuite.webservices.Record
        Dim objItem As com.netsuite.webservices.Record = Nothing
        Dim objRecRef As New com.netsuite.webservices.RecordRef
        objRecRef.type = recType
        objRecRef.typeSpecified = True
        objRecRef.internalId = strInternalID
        Dim response As com.netsuite.webservices.ReadResponse = GetRecord(objRecRef)

        If response.status.isSuccess Then
            objItem = response.record
        End If

        Return objItem
    End Function

    ''' <summary>
    ''' Repeats the login while IsRetry allows and returns the last response, success or not, so
    ''' callers must check its status.
    ''' </summary>
    Public Shared Function Login(ByVal passport As com.netsuite.webservices.Passport) As com.netsuite.webservices.SessionResponse
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.SessionResponse

        While True
            response = g_netSuiteService.login(passport)
            If response.status.isSuccess Then
                Exit While
            Else
                ' Only the first status detail's message decides whether to retry.
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

    ''' <summary>
    ''' Returns only the first page. Callers fetch later pages with SearchMoreRecord.
    ''' </summary>
    Public Shared Function SearchRecord(ByVal objSearch As com.netsuite.webservices.SearchRecord) As com.netsuite.webservices.SearchResult
        ' Counts retries already made and is passed to IsRetry, which compares it with the limit.
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.SearchResult

        ' Leaves on success or when IsRetry says no; either way the caller receives the last
        ' response.
        While True
            response = g_netSuiteService.search(objSearch)
            If response.status.isSuccess Then
                Exit While
            Else
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

    ''' <summary>
    ''' Fetches a later page of a search. A page that fails ends the search with an error, so a
    ''' list is never shown with pages missing.
    ''' </summary>
    Public Shared Function SearchMoreRecord(ByVal strSearchId As String, ByVal intPageIndex As Integer) As com.netsuite.webservices.SearchResult
        ' No retry loop here, so a "Only one request" failure on a later page throws at once.
        Dim response As com.netsuite.webservices.SearchResult = g_netSuiteService.searchMoreWithId(strSearchId, intPageIndex)
        If response Is Nothing OrElse response.status Is Nothing OrElse Not response.status.isSuccess Then
            Throw New Exception("The search could not load all result pages. Please try again.")
        End If
        Return response
    End Function

    ''' <summary>
    ''' Runs the service's initialize call with the same retry loop; the returned response may be a
    ''' failure.
    ''' </summary>
    Public Shared Function IniRecord(ByVal objRecord As com.netsuite.webservices.InitializeRecord) As com.netsuite.webservices.ReadResponse
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.ReadResponse

        While True
            response = g_netSuiteService.initialize(objRecord)
            If response.status.isSuccess Then
                Exit While
            Else
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

    ''' <summary>
    ''' Shared by the by-id readers, which look only at status.isSuccess on the result.
    ''' </summary>
    Public Shared Function GetRecord(ByVal objRecord As com.netsuite.webservices.BaseRef) As com.netsuite.webservices.ReadResponse
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.ReadResponse

        While True
            response = g_netSuiteService.get(objRecord)
            If response.status.isSuccess Then
                Exit While
            Else
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

    ''' <summary>
    ''' Repeats the add only after a failed response, with the same retry rule as the other calls.
    ''' </summary>
    Public Shared Function AddRecord(ByVal objRecord As com.netsuite.webservices.Record) As com.netsuite.webservices.WriteResponse
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.WriteResponse

        While True
            response = g_netSuiteService.add(objRecord)
            If response.status.isSuccess Then
                Exit While
            Else
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

    ''' <summary>
    ''' Same retry loop as AddRecord, using the service's update call.
    ''' </summary>
    Public Shared Function UpdateRecord(ByVal objRecord As com.netsuite.webservices.Record) As com.netsuite.webservices.WriteResponse
        Dim intRetryCnt As Integer = 0
        Dim response As com.netsuite.webservices.WriteResponse

        While True
            response = g_netSuiteService.update(objRecord)
            If response.status.isSuccess Then
                Exit While
            Else
                Dim strError As String = response.status.statusDetail(0).message
                If IsRetry(strError, intRetryCnt) = True Then
                    intRetryCnt += 1
                Else
                    Exit While
                End If
            End If
        End While

        Return response
    End Function

End Class
