Imports System.IO
Imports Valtatia.Torbeno

''' <summary>Jobs 1-3: start-up, settings, log in / menu / log out.</summary>
<Collection("Program")>
Public Class StartupLoginTests

    ''' <summary>
    ''' Reads the stored schema version from its single row in the version table.
    ''' </summary>
    Private Const DB_VERSION_SQL As String = "SELECT [Value] FROM [tbDBVersion] WHERE [Property] = 'DatabaseVersion'"

    <Fact>
    Public Sub StartUpCreatesTheDatabaseLogsInAndLoadsTheLists()
        Ui.Run(Sub()
                   ' Deleting the file makes StartUp build the database from scratch. An empty
                   ' result means start-up reported nothing.
                   File.Delete(g_AppSettings.DatabaseFile)
                   Assert.Empty(Program.StartUp())

                   Assert.True(SQLCECheckTableExists("tbStocktake", g_strConnectionString))
                   ' A newly created database is stamped at the latest version, 1.0.19.0.
                   Assert.Equal("1.0.19.0", SQLCEExecuteReader(DB_VERSION_SQL, g_strConnectionString))
                   Assert.Equal(3, SQLCEReturnDataTable("SELECT LocationName, DepartmentName, Price FROM tbStocktake").Columns.Count)
                   Assert.Contains(TestData.BarcodeUser, g_listEmployee)
                   Assert.DoesNotContain(TestData.OtherEmployee, g_listEmployee)
                   ' The location list starts with the "Select..." entry ahead of the real
                   ' locations.
                   Assert.Equal("Select...", g_listLocation(0).LocationName)
                   Assert.Contains(g_listLocation, Function(l) l.LocationName = TestData.Location)
                   Assert.Contains(g_listDepartment, Function(d) d.DepartmentName = TestData.SubDepartment)
               End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseLeftAtAnOlderVersionIsUpgraded()
        Ui.Run(Sub()
                   Program.LoadConfiguration()
                   File.Delete(g_strDatabaseFile)
                   CreateDatabase()
                   ' The version table is created here by hand, so the freshly created tables are
                   ' treated as version 1.0.4.0.
                   SQLCEExecuteSQLStatement("CREATE TABLE tbDBVersion (Property NVARCHAR(50) PRIMARY KEY, Value NVARCHAR(200))", g_strConnectionString)
                   SQLCEExecuteSQLStatement("INSERT INTO tbDBVersion (Property, Value) VALUES ('DatabaseVersion', '1.0.4.0')", g_strConnectionString)

                   CheckDatabaseVersion()

                   Assert.Equal("1.0.19.0", SQLCEExecuteReader(DB_VERSION_SQL, g_strConnectionString))
                   Assert.NotNull(SQLCEReturnDataTable("SELECT Price FROM tbStocktake"))
                   ' Only the versions above the stored one are applied.
                   Using d As New Dialogs
                       ' The failing query returns Nothing, and the error shown in the dialog
                       ' names the missing column.
                       Assert.Null(SQLCEReturnDataTable("SELECT LocationName FROM tbStocktake"))
                       Assert.Contains("LocationName", d.LastMessage)
                   End Using
                   ' The check is run once more, this time on a freshly created database.
                   File.Delete(g_strDatabaseFile)
                   CreateDatabase()
                   CheckDatabaseVersion()
               End Sub)
    End Sub

    <Fact>
    Public Sub FailedStartUpLoginLeadsToSettingsAndTriesAgain()
        Ui.Run(Sub()
                   ' The wrong password makes the splash login fail. The handlers then go through
                   ' the admin password, the settings NetSuite tab and the password input, and
                   ' Save. The splash tries again with the new password.
                   g_AppSettings.NetSuiteLoginPass = "wrong"
                   Using d As New Dialogs
                       d.On(Of frmAdminPass)(Sub(f)
                                                 f.txtPassword.Text = "92270088"
                                                 f.btnOk.PerformClick()
                                             End Sub)
                       d.On(Of frmSettings)(Sub(f)
                                                ' This handler is registered inside the settings
                                                ' handler, so it serves only the input dialog opened
                                                ' by btnInputNetSuitePass.
                                                d.On(Of frmInputValue)(Sub(i)
                                                                           i.txtInputValue.Text = ProgramEnvironment.Password
                                                                           i.btnOk.PerformClick()
                                                                       End Sub)
                                                f.tabControlMain.SelectedTab = f.tabNetSuite
                                                f.btnInputNetSuitePass.PerformClick()
                                                f.btnSave.PerformClick()
                                            End Sub)
                       Program.LoadConfiguration()
                       Using splash As New frmSplash
                           splash.ShowDialog()
                       End Using
                       Assert.Equal(TestData.WrongLoginMessage, d.Messages(0))
                       Assert.Equal("Saved successfully!", d.Messages(1))
                       ' Exactly two messages confirm that the retry logged in without another
                       ' error.
                       Assert.Equal(2, d.Messages.Count)
                   End Using
                   Assert.Equal(ProgramEnvironment.Password, clsSettings.LoadSettings().NetSuiteLoginPass)
                   Assert.Contains(TestData.BarcodeUser, g_listEmployee)
               End Sub)
    End Sub

    <Fact>
    Public Sub AdminPasswordIsChecked()
        Ui.Run(Sub()
                   Program.LoadConfiguration()
                   Using d As New Dialogs, f As New frmAdminPass
                       f.Show()
                       f.txtPassword.Text = "1234"
                       f.btnOk.PerformClick()
                       Assert.Equal("Wrong password.", d.LastMessage)
                       ' DialogResult None keeps the form open after a wrong password.
                       Assert.Equal(DialogResult.None, f.DialogResult)
                       ' The surrounding spaces are ignored, so the entry is matched after
                       ' trimming.
                       f.txtPassword.Text = " 92270088 "
                       f.btnOk.PerformClick()
                       Assert.Equal(DialogResult.OK, f.DialogResult)
                   End Using
                   ' The password is the AdminPassword setting, so it can be changed without a rebuild.
                   g_AppSettings.AdminPassword = "5150"
                   Program.LoadConfiguration()
                   Try
                       Using d As New Dialogs, f As New frmAdminPass
                           f.Show()
                           f.txtPassword.Text = "92270088"
                           f.btnOk.PerformClick()
                           Assert.Equal("Wrong password.", d.LastMessage)
                           f.txtPassword.Text = "5150"
                           f.btnOk.PerformClick()
                           Assert.Equal(DialogResult.OK, f.DialogResult)
                       End Using
                   Finally
                       ' The setting is restored and reloaded even if an assertion fails, so later
                       ' tests see the usual password again.
                       g_AppSettings.AdminPassword = "92270088"
                       Program.LoadConfiguration()
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub InputValueChecksRequiredAndNumericValues()
        Ui.Run(Sub()
                   Using f As New frmInputValue("Limit:", "", True, True)
                       f.Show()
                       ' Input made only of spaces counts as empty.
                       f.txtInputValue.Text = "  "
                       f.btnOk.PerformClick()
                       Assert.Equal("Please enter a value. It cannot be empty!", f.lblMessage.Text)
                       f.txtInputValue.Text = "ten"
                       f.btnOk.PerformClick()
                       Assert.Equal("Please enter a numeric.", f.lblMessage.Text)
                       Assert.Equal(DialogResult.None, f.DialogResult)
                       ' Padding around a number is accepted and trimmed, so InputValue returns
                       ' "12".
                       f.txtInputValue.Text = " 12 "
                       f.btnOk.PerformClick()
                       Assert.Equal(DialogResult.OK, f.DialogResult)
                       Assert.Equal("12", f.InputValue)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusesANonNumericLimit()
        Ui.Run(Sub()
                   Program.LoadConfiguration()
                   Dim dtBefore As Date = File.GetLastWriteTime(clsSettings.SettingsFile)
                   Using d As New Dialogs, f As New frmSettings
                       f.Show()
                       f.txtStocktakeItemLimited.Text = "ten"
                       ' The FormatException escapes the click before any message is shown. The
                       ' unchanged write time of the settings file shows that nothing was saved.
                       Assert.Throws(Of FormatException)(Sub() f.btnSave.PerformClick())
                       Assert.Empty(d.Messages)
                   End Using
                   Assert.Equal(dtBefore, File.GetLastWriteTime(clsSettings.SettingsFile))
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInShowsTheMenuAndLogOutReturnsToTheLogin()
        Ui.Run(Sub()
                   Dim intLogins As Integer = 0
                   Using d As New Dialogs
                       ' mdlStartup.main runs the whole cycle: login, menu, logout back to login,
                       ' then Cancel, which ends main.
                       d.On(Of frmLogin)(Sub(f) Program.LogInAs(f, TestData.Location))
                       d.On(Of frmMenu)(Sub(m)
                                            Assert.Equal(TestData.BarcodeUser, m.lblEmployee.Text)
                                            Assert.Equal(TestData.Location, m.lblLocation.Text)
                                            m.btnLogout.PerformClick()
                                        End Sub)
                       d.On(Of frmLogin)(Sub(f)
                                             ' After logout the employee list holds "Select..."
                                             ' exactly once, so returning to the login does not
                                             ' add the placeholder a second time.
                                             Assert.Equal(1, f.cboEmployee.Items.Cast(Of String).Count(Function(s) s = "Select..."))
                                             f.btnCancel.PerformClick()
                                         End Sub)
                       mdlStartup.main()
                       Assert.Empty(d.Messages)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub LogInAsksForEmployeeAndLocationAndReportsAWrongPassword()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmLogin
                       f.Show()
                       f.btnOK.PerformClick()
                       Assert.Equal("Please select an Employee.", d.LastMessage)
                       ' Index 1 is the first real employee after the "Select..." entry.
                       f.cboEmployee.SelectedIndex = 1
                       f.btnOK.PerformClick()
                       Assert.Equal("Please select a Location.", d.LastMessage)
                       f.cboLocation.SelectedIndex = f.cboLocation.FindStringExact(TestData.Location)
                       ' The global password is changed only around this click and restored in
                       ' Finally, so the failed login does not affect later tests.
                       g_strNetSuiteLoginPassword = "wrong"
                       Try
                           f.btnOK.PerformClick()
                       Finally
                           g_strNetSuiteLoginPassword = ProgramEnvironment.Password
                       End Try
                       Assert.Equal(TestData.WrongLoginMessage, d.LastMessage)
                       Assert.Equal(DialogResult.None, f.DialogResult)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshReloadsTheLists()
        Ui.Run(Sub()
                   Program.LogIn(TestData.Location)
                   Using d As New Dialogs, f As New frmLogin
                       f.Show()
                       Dim oldLocations = g_listLocation
                       ' The department list is cleared so that Refresh can be seen rebuilding it
                       ' with the placeholder first.
                       g_listDepartment = Nothing
                       f.btnRefresh.PerformClick()
                       Assert.Empty(d.Messages)
                       ' Refresh builds a new location list and binds that list to the location
                       ' combo.
                       Assert.NotSame(oldLocations, g_listLocation)
                       Assert.Same(g_listLocation, f.cboLocation.DataSource)
                       Assert.Equal("Select...", g_listDepartment(0).DepartmentName)
                       Assert.Equal("Select...", f.cboEmployee.Items(0))
                       Assert.Contains(TestData.BarcodeUser, f.cboEmployee.Items.Cast(Of String))
                   End Using
               End Sub)
    End Sub
End Class
