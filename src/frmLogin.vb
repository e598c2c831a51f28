' Runs a login dialog: the user picks an employee and a location, then the form signs into
' NetSuite with the stored account credentials and role. Load binds the combo boxes to shared
' global lists, and Refresh reloads those lists from NetSuite. Each list gets a "Select..." entry
' at index 0, and OK rejects that index. The chosen employee name, location name and location ID
' are saved to globals before the login call. The settings dialog opens only after the admin
' password dialog returns OK.
Imports Valtatia.Torbeno.com.netsuite.webservices

Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
       
        lblMessage.Visible = False
        'set app version to the label display
        lblVersion.Text = g_strAssemblyVersion

        lblCopyright.Text = g_strAssemblyCopyright

        ' The list is kept between logins, so the placeholder is added only once.
        If Not g_listEmployee.Contains("Select...") Then g_listEmployee.Insert(0, "Select...")
        cboEmployee.DataSource = g_listEmployee

        cboLocation.DataSource = g_listLocation
        ' The combo box displays LocationName, and SelectedValue returns InternalID, which is read
        ' as the location ID when OK is clicked.
        cboLocation.DisplayMember = "LocationName"
        cboLocation.ValueMember = "InternalID"

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
       
        Application.Exit()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            Dim passport As com.netsuite.webservices.Passport = New com.netsuite.webservices.Passport
            Dim loginResponse As com.netsuite.webservices.SessionResponse
            Dim recordRef As RecordRef = New RecordRef
            
            ' Shows the busy label and pumps pending messages so the label paints before the
            ' blocking web call.
            lblMessage.Visible = True
            Application.DoEvents()

            ' Index 0 is the "Select..." placeholder. Exit Sub still runs the Finally block, so
            ' the busy label is hidden again.
            If cboEmployee.SelectedIndex = 0 Then
                MessageBox.Show("Please select an Employee.", "Warning")
                Exit Sub
            End If

            If cboLocation.SelectedIndex = 0 Then
                MessageBox.Show("Please select a Location.", "Warning")
                Exit Sub
            End If

            g_strEmployeeName = cboEmployee.Text
            g_strLocationInteralID = CStr(cboLocation.SelectedValue)
            g_strLocationName = cboLocation.Text

            ' Set the passport object, which is included in the Header of every request.
            passport.email = g_strNetSuiteLoginEmail
            passport.password = g_strNetSuiteLoginPassword

            ' The role is sent as a RecordRef whose internalId is the configured role ID.
            recordRef.internalId = g_strNetSuiteLoginRoleID

            passport.role = recordRef

            passport.account = g_strNetSuiteLoginAccount

            ' Assign the passport object to the API service
            g_netSuiteService.passport = passport

            loginResponse = clsNetSuite.Login(passport)
            ' Setting DialogResult closes the modal dialog with OK. On failure, only the first
            ' status detail message is shown and the dialog stays open.
            If loginResponse.status.isSuccess Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MessageBox.Show(loginResponse.status.statusDetail(0).message)
                Exit Sub
            End If

        Catch ex As Exception
            ' Any exception from validation or the web call is shown, and the dialog stays open
            ' for another try.
            MessageBox.Show(ex.Message(), "Error")
        Finally
            lblMessage.Visible = False
            Application.DoEvents()
        End Try

    End Sub

    Private Sub pbSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSetting.Click

        ' Both forms are disposed when their Using blocks end.
        Using frmAP As New frmAdminPass
            If frmAP.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Using objfrmSetting As New frmSettings
                    objfrmSetting.ShowDialog()
                End Using

            End If
        End Using

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Try
            lblMessage.Visible = True
            Application.DoEvents()
            g_listEmployee = clsNetSuite.GetEmployeeList()
            ' Sorting happens before the placeholder is inserted, so "Select..." stays at index 0.
            g_listEmployee.Sort()
            g_listEmployee.Insert(0, "Select...")
            cboEmployee.DataSource = g_listEmployee

            g_listLocation = clsNetSuite.GetLocationList()

            Dim objLocationEntity As New clsLocationEntity
            objLocationEntity.LocationName = "Select..."
            ' "-1" is the ID the placeholder carries if it is ever read as a SelectedValue.
            objLocationEntity.InternalID = "-1"
            g_listLocation.Insert(0, objLocationEntity)

            cboLocation.DataSource = g_listLocation
            cboLocation.DisplayMember = "LocationName"
            cboLocation.ValueMember = "InternalID"

            ' The department list gets a placeholder but is only stored in the global list; no
            ' control on this form is bound to it.
            g_listDepartment = clsNetSuite.GetDepartmentList()
            Dim objDepartmentEntity As New clsDepartmentEntity
            objDepartmentEntity.DepartmentName = "Select..."
            objDepartmentEntity.InternalID = "-1"
            g_listDepartment.Insert(0, objDepartmentEntity)

        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error")
        Finally
            lblMessage.Visible = False
            Application.DoEvents()
        End Try

    End Sub
End Class
