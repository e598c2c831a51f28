Imports System.IO
Imports System.Net
Imports System.Threading
Imports Valtatia.Torbeno

''' <summary>The start-up's software update check (frmSoftwareUpdate).</summary>
<Collection("Program")>
Public Class SoftwareUpdateTests

    <Fact>
    Public Sub ANewerUpdateIsOfferedDownloadedAndThenNoLongerOffered()
        ' A local HTTP server answers every request with the body "update" and a fixed
        ' Last-Modified date. The update URL is pointed at this server for the whole test.
        Ui.Run(Sub()
                   Program.LoadConfiguration()
                   Dim dtFile As New Date(2026, 3, 1, 8, 30, 0, DateTimeKind.Utc)
                   Dim listener As New HttpListener
                   listener.Prefixes.Add("http://127.0.0.1:" & (ProgramEnvironment.FreePort()) & "/")
                   listener.Start()
                   Dim server As New Thread(Sub()
                                                ' GetContext blocks until a request arrives. Once
                                                ' the listener is stopped it throws, and the empty
                                                ' Catch ends the thread.
                                                Try
                                                    Do
                                                        Dim ctx As HttpListenerContext = listener.GetContext()
                                                        ' The "R" format writes the date in RFC 1123 form as
                                                        ' GMT. dtFile is already UTC, so the header carries
                                                        ' the same instant.
                                                        ctx.Response.Headers.Add("Last-Modified", dtFile.ToString("R"))
                                                        Dim body As Byte() = Text.Encoding.ASCII.GetBytes("update")
                                                        ctx.Response.OutputStream.Write(body, 0, body.Length)
                                                        ctx.Response.Close()
                                                    Loop
                                                Catch ex As Exception
                                                End Try
                                            End Sub)
                   ' As a background thread, the server cannot keep the test process alive.
                   server.IsBackground = True
                   server.Start()
                   Dim strUrl As String = listener.Prefixes.First() & "Setup.CAB"
                   Dim strOldUrl As String = g_AppSettings.SoftwareUpdateURL
                   g_AppSettings.SoftwareUpdateURL = strUrl
                   Try
                       Using d As New Dialogs, f As New frmSoftwareUpdate(True)
                           f.ShowDialog()
                           Assert.Equal("A software update is available. Download it now?", d.Messages(0))
                           ' The second message names where the downloaded file was written.
                           Assert.Contains(g_strDatabaseDirectory & "Setup.CAB", d.Messages(1))
                       End Using
                       Assert.Equal("update", File.ReadAllText(g_strDatabaseDirectory & "Setup.CAB"))
                       ' The saved update date equals the server's Last-Modified. The comparison
                       ' is made in UTC, so the local time zone does not matter.
                       Assert.Equal(dtFile, clsSettings.LoadSettings().SoftwareUpdateDate.ToUniversalTime())

                       ' The same file again is not offered; nor is anything when no server answers.
                       For Each blnServer As Boolean In {True, False}
                           ' On the first pass the server is still answering with the saved date,
                           ' so no update is offered. On the second pass nothing answers, and the
                           ' check stays silent.
                           If Not blnServer Then listener.Stop()
                           Using d As New Dialogs, f As New frmSoftwareUpdate(True)
                               f.ShowDialog()
                               Assert.Empty(d.Messages)
                           End Using
                       Next
                   Finally
                       ' The URL is put back and saved even if an assertion fails.
                       g_AppSettings.SoftwareUpdateURL = strOldUrl
                       g_AppSettings.SaveSettings()
                   End Try
               End Sub)
    End Sub
End Class
