Imports System

Imports System.Data.SqlServerCe
Imports System.Reflection

Module mdlStartup
    Private Sub GetAssemblyVersion()
        Dim executingAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim assemblyFullName As String = executingAssembly.FullName
        Dim strVersion() As String = assemblyFullName.Split(New [Char]() {","c})
        g_strAssemblyVersion = strVersion(0)

        g_strAssemblyVersion = strVersion(1)
        g_strAssemblyVersion = g_strAssemblyVersion.Replace("=", " ")

        Dim copyright() As AssemblyCopyrightAttribute = CType(Assembly.GetExecutingAssembly.GetCustomAttributes(GetType(AssemblyCopyrightAttribute), False), AssemblyCopyrightAttribute())
        If CType(copyright, System.Array).Length > 0 Then
            g_strAssemblyCopyright = copyright(0).Copyright
        End If
    End Sub

    Private Sub LoadConfiguration()
        ' Retrieve values from the typed application settings
        g_strDatabaseDirectory = g_AppSettings.DatabaseDirectory
        g_strDatabaseFile = g_AppSettings.DatabaseFile
        g_strConnectionString = g_AppSettings.ConnectionString
        g_strDevice = g_AppSettings.Device

        'NetSuite
        g_strNetSuiteLoginEmail = g_AppSettings.NetSuiteLoginEmail
        g_strNetSuiteLoginPassword = g_AppSettings.NetSuiteLoginPass
        g_strNetSuiteLoginRoleID = g_AppSettings.NetSuiteLoginRole
        g_strNetSuiteLoginAccount = g_AppSettings.NetSuiteAccount
        g_strNetSuiteURL = g_AppSettings.NetSuiteURL

        g_strNetSuiteAdjInventotyStockReceiveAccID = g_AppSettings.NetSuiteAdjInventotyStockInAccID
        g_strNetSuiteAdjInventotyStockIssueAccID = g_AppSettings.NetSuiteAdjInventotyStockOutAccID
        g_intStockTakeItemLineLimited = g_AppSettings.StockTakeItemLineLimited

        g_intNetsuiteTranRetryLimited = g_AppSettings.NetsuiteTranRetryLimited

        g_dtSoftwareUpdateDate = g_AppSettings.SoftwareUpdateDate
        g_AdminPassword = g_AppSettings.AdminPassword

    End Sub

    Sub main()
        Try

            ' Installs clsMyPolicy as the process-wide certificate policy before any form can make
            ' a network call.
            System.Net.ServicePointManager.CertificatePolicy = New clsMyPolicy

            'Assembly information
            GetAssemblyVersion()

            'Load configuration settings
            LoadConfiguration()

            'Splash Screen
            Using frmSplash As New frmSplash
                frmSplash.ShowDialog()
            End Using

            'Display Login screen
            While True
                ' Cancelling the menu disposes it and returns to a fresh login screen; any other
                ' menu result, or closing login without OK, calls Application.Exit and leaves the
                ' loop.
                Using frmLogin As New frmLogin
                    If frmLogin.ShowDialog() = DialogResult.OK Then
                        Using frmMenu As New frmMenu
                            If frmMenu.ShowDialog() = DialogResult.Cancel Then
                                Continue While
                            Else
                                'Close all forms
                                Application.Exit()
                                Exit While
                            End If
                        End Using
                    Else
                        'Close all forms
                        Application.Exit()
                        Exit While
                    End If
                End Using
            End While

        Catch ex As Exception
            'Display any exceptions
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Module
