Imports System.IO
Imports System.Net

''' <summary>
''' Compares the date of the update file at SoftwareUpdateURL with the date of the last update
''' taken, and offers to download a newer one into the database directory. With blnAutoCheck the
''' check runs on its own and the form closes when it is done, whatever the outcome.
''' </summary>
Public Class frmSoftwareUpdate

    Private m_blnAutoCheck As Boolean

    Public Sub New(ByVal blnAutoCheck As Boolean)
        InitializeComponent()
        m_blnAutoCheck = blnAutoCheck
    End Sub

    Private Sub frmSoftwareUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The check runs from the timer so the form paints before the blocking web calls.
        tmrCheck.Enabled = m_blnAutoCheck
    End Sub

    Private Sub tmrCheck_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrCheck.Tick
        tmrCheck.Enabled = False
        CheckForUpdate()
        Me.Close()
    End Sub

    ''' <summary>
    ''' A server that cannot be reached, or a file no newer than the last update, ends the check
    ''' without a message.
    ''' </summary>
    Private Sub CheckForUpdate()
        Try
            Dim strUrl As String = g_AppSettings.SoftwareUpdateURL
            Dim dtFileDate As Date

            Dim request As WebRequest = WebRequest.Create(strUrl)
            request.Method = "HEAD"
            request.Timeout = 10000
            Using response As HttpWebResponse = CType(request.GetResponse(), HttpWebResponse)
                dtFileDate = response.LastModified
            End Using

            If dtFileDate <= g_dtSoftwareUpdateDate Then Exit Sub

            If MessageBox.Show("A software update is available. Download it now?", "Software Update", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.Yes Then
                Exit Sub
            End If

            lblStatus.Text = "Downloading software update..."
            Application.DoEvents()

            Directory.CreateDirectory(g_strDatabaseDirectory)
            Dim strFile As String = g_strDatabaseDirectory & Path.GetFileName(New Uri(strUrl).LocalPath)
            Using client As New WebClient
                client.DownloadFile(strUrl, strFile)
            End Using

            g_dtSoftwareUpdateDate = dtFileDate
            g_AppSettings.SoftwareUpdateDate = dtFileDate
            g_AppSettings.SaveSettings()

            MessageBox.Show("The software update has been saved to " & strFile & ". Run it to install the new version.", "Software Update")
        Catch ex As Exception
            ' No update server: the start-up goes on.
        End Try
    End Sub

End Class
