' Process-wide globals shared by every module and form: database location and connection string,
' NetSuite login and account settings, the signed-in employee's location and department, the
' barcode reader and lookup lists. Most initial values are defaults that start-up code in
' mdlStartup overwrites, so nothing should read them before main has loaded the configuration.
Imports System.Collections.Generic

Module mdlDeclaration
    'Current assembly information
    Public g_strAssemblyVersion As String = ""
    Public g_strAssemblyCopyright As String = ""

    ''' <summary>
    ''' Default retry count for NetSuite transactions, replaced at start-up from the
    ''' NetsuiteTranRetryLimited setting.
    ''' </summary>
    Public g_intNetsuiteTranRetryLimited As Integer = 5

    'Databases
    Public g_strDatabaseDirectory As String
    Public g_strDatabaseFile As String
    ''' <summary>
    ''' Empty until LoadConfiguration runs; every database routine builds its connection from it.
    ''' </summary>
    Public g_strConnectionString As String
    'NetSuite
    Public g_strNetSuiteLoginEmail As String = "netsuite.user@company.example"
    Public g_strNetSuiteLoginPassword As String = "<NETSUITE_PASSWORD>"
    Public g_strNetSuiteLoginRoleID As String = "1013"
    Public g_strNetSuiteLoginAccount As String = "<NETSUITE_ACCOUNT_ID>"
    Public g_strNetSuiteURL As String = "https://webservices.netsuite.com/services/NetSuitePort_2016_1"

    Public g_strNetSuiteAdjInventotyStockReceiveAccID As String = "473"
    Public g_strNetSuiteAdjInventotyStockIssueAccID As String = "473"
    ''' <summary>
    ''' Default limit on stocktake item lines, replaced at start-up from the
    ''' StockTakeItemLineLimited setting.
    ''' </summary>
    Public g_intStockTakeItemLineLimited As Integer = 10

    Public g_netSuiteService As com.netsuite.webservices.NetSuiteService


    'Misc
    Public g_strEmployeeName As String = ""
    Public g_strLocationName As String = ""
    Public g_strLocationInteralID As String = ""
    Public g_strDepartmentName As String = ""
    Public g_strDepartmentInteralID As String = ""
    'Barcode Scanner
    Public g_ScannerIntermec As Intermec.DataCollection.BarcodeReader
    Public g_strDevice As String
    Public g_listEmployee As List(Of String)
    Public g_listLocation As List(Of clsLocationEntity)
    Public g_listDepartment As List(Of clsDepartmentEntity)


    Public g_dtSoftwareUpdateDate As Date

    'Constants
    Public Const g_AppSettingFileName As String = "AppSettings.xml"
    ''' <summary>
    ''' Default only; LoadConfiguration overwrites it from the AdminPassword setting.
    ''' </summary>
    Public g_AdminPassword As String = "<ADMIN_PASSWORD>"

End Module
