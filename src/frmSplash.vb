''' <summary>
''' Splash form that runs the app's startup sequence and puts the shared NetSuite connection and
''' lookup lists in global variables. Load shows version text and starts a short timer, and its tick
''' does the slow work in order: database setup, a software update dialog, scanner enable, then
''' NetSuite connection and login. Login then loads employee, location and department lists before
''' closing. A failed login leads through an admin password dialog and a settings dialog, retrying
''' from the connection step. Cancelling either dialog exits the application.
''' </summary>
Public Class frmSplash

    Private Function CreateApplicationID() As com.netsuite.webservices.ApplicationInfo

        Dim applicationId As String = "YOUR-NETSUITE-APPLICATION-ID"

        Dim appInfo As New com.netsuite.webservices.ApplicationInfo

        'Obtain Application ID from the "Setup > Integration > Web Services Preferences" page.
        appInfo.applicationId = applicationId

        Return appInfo

    End Function

    'Initial NetSuiteService Object
    Private Function NetSuiteServiceIni() As Boolean
        Try
            g_netSuiteService = New clsDataCenterAwareNetSuiteService(g_strNetSuiteLoginAccount)
            ' Timeout is in milliseconds: 7 * 24 * 60 * 60 * 1000 = 604,800,000, seven days, which
            ' still fits in an Integer.
            g_netSuiteService.Timeout = 7 * 24 * 60 * 60 * 1000

            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message & ". Please check your internet access on this device.", "Error")
            Return False
        End Try
    End Function

    'Login 
    Private Function NetSuiteLogin() As Boolean

        'Login
        Try

            ' Rebuilds the service on every login attempt, so a retry after the settings dialog
            ' uses the current account.
            Call NetSuiteServiceIni()

            g_netSuiteService.applicationInfo = CreateApplicationID()
            Dim passport As New com.netsuite.webservices.Passport
            Dim sessionResponse As com.netsuite.webservices.SessionResponse
            Dim rrRole As New com.netsuite.webservices.RecordRef

            'Set User Passport with Email, Password and Role
            passport.email = g_strNetSuiteLoginEmail
            passport.password = g_strNetSuiteLoginPassword
            rrRole.internalId = g_strNetSuiteLoginRoleID
            passport.role = rrRole
            passport.account = g_strNetSuiteLoginAccount

            ' The passport is set on the service as well as passed to login.
            g_netSuiteService.passport = passport

            'Call login to confirm the right login information of user.
            sessionResponse = g_netSuiteService.login(passport)

            ' On failure only the first status detail message is shown; if statusDetail is empty,
            ' indexing it throws and the Catch below reports that instead.
            If sessionResponse.status.isSuccess Then
                Return True
            Else
                MessageBox.Show(sessionResponse.status.statusDetail(0).message)
                Return False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
            Return False
        End Try

    End Function

    Private Function NetSuiteGetEmployee()
        g_listEmployee = clsNetSuite.GetEmployeeList
        ' Sorts in place by the element type's default comparison.
        g_listEmployee.Sort()
    End Function

    Private Function NetSuiteGetLocation()
        g_listLocation = clsNetSuite.GetLocationList

        ' The "Select..." entry with ID "-1" goes in at index 0, ahead of every fetched location.
        Dim location As New clsLocationEntity
        location.LocationName = "Select..."
        location.InternalID = "-1"
        g_listLocation.Insert(0, location)

    End Function

    Private Function NetSuiteGetDepartment()
        g_listDepartment = clsNetSuite.GetDepartmentList

        ' Same index 0 "Select..." entry with ID "-1" as the location list.
        Dim DEPARTMENT As New clsDepartmentEntity
        DEPARTMENT.DepartmentName = "Select..."
        DEPARTMENT.InternalID = "-1"
        g_listDepartment.Insert(0, DEPARTMENT)

    End Function

    Private Sub frmSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            InputPanel1.Enabled = False
            lblVersion.Text = g_strAssemblyVersion
            lblCopyright.Text = g_strAssemblyCopyright

            ' The 100 ms delay lets the form appear before the blocking startup work begins on the
            ' UI thread.
            tmrStartup.Interval = 100
            tmrStartup.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Application.Exit()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Application.Exit()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The timer is disabled first so the DoEvents calls below cannot fire this tick again while it
    ''' is still running.
    ''' </summary>
    Private Sub tmrStartup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles tmrStartup.Tick
        ' Disable the timer for the time being
        tmrStartup.Enabled = False

        Try
            ' Database Setup

            ' Create database if necessary
            CreateDatabase()
            ' Update to latest version of database if necessary
            lblStatus.Text = "Checking database..."
            ' Work runs on the UI thread, so DoEvents is needed for the status label to repaint.
            Application.DoEvents()

            CheckDatabaseVersion()

            ' Scanner Setup

            Using f As New frmSoftwareUpdate(True)
                ' The update dialog is modal, so scanner setup waits until it closes.
                f.ShowDialog()
            End Using

            lblStatus.Text = "Initializing scanner..."
            Application.DoEvents()
            clsIntermec.EnableScanner()

            'Network setting
Start:      lblStatus.Text = "Connecting to NetSuite..."
            Application.DoEvents()
            If Not NetSuiteServiceIni() Then
                Application.Exit()
                ' Application.Exit does not end this method, so Return stops the rest of startup
                ' from running.
                Application.DoEvents()
                Return
            End If

            lblStatus.Text = "Logging to NetSuite..."
            Application.DoEvents()
            If Not NetSuiteLogin() Then

                Using f As New frmAdminPass

                    If f.ShowDialog() = DialogResult.OK Then
                        Using fSetting As New frmSettings
                            If fSetting.ShowDialog() = DialogResult.OK Then
                                ' Jumps back to the connection step with the new settings; this
                                ' repeats until login succeeds or a dialog is cancelled.
                                GoTo Start
                            Else
                                Application.Exit()
                                Exit Sub
                            End If

                        End Using
                    Else
                        Application.Exit()
                        Exit Sub

                    End If

                End Using

            End If


            ' NetSuite Setup
            lblStatus.Text = "Loading Employee List..." & vbCrLf & "Please allow up to 1 minute for this initial data"
            Application.DoEvents()
            ' The three lists load in order into globals, and the form closes only after all of
            ' them succeed.
            NetSuiteGetEmployee()

            lblStatus.Text = "Loading Location List..."
            Application.DoEvents()
            NetSuiteGetLocation()

            lblStatus.Text = "Loading Department List..."
            Application.DoEvents()
            NetSuiteGetDepartment()

            Application.DoEvents()

            tmrStartup.Dispose()
            Me.Close()

        Catch ex As Exception
            ' ToString includes the stack trace along with the message, and any failure during
            ' startup ends the application.
            MessageBox.Show(ex.ToString, "Error")
            Application.Exit()
        End Try
    End Sub

End Class
