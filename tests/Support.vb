Imports System.IO
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a test body on its own STA thread, as the program runs its forms, and hands back any
''' failure to the test.
''' </summary>
Public Module Ui
    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then
            Throw New TimeoutException("The test's forms did not finish.")
        End If
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message, failure)
        End If
    End Sub
End Module

''' <summary>
''' Answers the dialogs the program opens while a test runs: message boxes are read and closed
''' (Yes for a question unless told otherwise), and each form a test expects is handed to its
''' handler once, when it shows.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Private ReadOnly m_timer As New System.Windows.Forms.Timer
    Private ReadOnly m_handlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly m_seen As New HashSet(Of Form)
    Private ReadOnly m_failures As New List(Of Exception)
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes

    Public Sub New()
        m_timer.Interval = 50
        AddHandler m_timer.Tick, AddressOf Tick
        m_timer.Start()
    End Sub

    ''' <summary>Hands the next form of type T that shows to the handler.</summary>
    Public Sub [On](Of T As Form)(ByVal handler As Action(Of T))
        m_handlers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) handler(CType(f, T))))
    End Sub

    Public ReadOnly Property LastMessage As String
        Get
            If Messages.Count = 0 Then Return Nothing
            Return Messages(Messages.Count - 1)
        End Get
    End Property

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If m_seen.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                m_seen.Add(f)
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                f.DialogResult = If(buttons = MessageBoxButtons.YesNo, Answer, DialogResult.OK)
                Continue For
            End If
            For i As Integer = 0 To m_handlers.Count - 1
                If m_handlers(i).Key Is f.GetType() Then
                    Dim handler As Action(Of Form) = m_handlers(i).Value
                    m_handlers.RemoveAt(i)
                    m_seen.Add(f)
                    ' Run after this tick, so that the dialogs the handler opens are answered too.
                    f.BeginInvoke(New Action(Sub()
                                                 Try
                                                     handler(f)
                                                 Catch ex As Exception
                                                     m_failures.Add(ex)
                                                     f.Close()
                                                 End Try
                                             End Sub))
                    Exit For
                End If
            Next
        Next
    End Sub

    ''' <summary>Stops answering; a check that failed in a form's handler fails the test here.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_timer.Stop()
        m_timer.Dispose()
        If m_failures.Count > 0 Then Throw New Exception(m_failures(0).Message, m_failures(0))
    End Sub
End Class

''' <summary>
''' The program as the README starts it: the NetSuite stand-in on a free loopback port, and an
''' AppSettings.xml beside the program that points at it and at a fresh database folder.
''' Started once for all tests; the program's settings module reads the file at first use.
''' </summary>
Public Class ProgramEnvironment
    Implements IDisposable

    Public Const Email As String = "stock.user@example.com"
    Public Const Password As String = "Scan2016"
    Public Const Account As String = "TSTDRV1234567"

    Public ReadOnly Port As Integer
    Public ReadOnly DataDirectory As String
    Private ReadOnly m_server As Process

    Public Sub New()
        Port = FreePort()

        DataDirectory = Path.Combine(Path.GetTempPath(), "torbeno-tests-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(DataDirectory)

        Dim settings As New Valtatia.Torbeno.clsSettings
        settings.DatabaseDirectory = DataDirectory
        settings.DatabaseFile = DataDirectory & "Data.sdf"
        settings.ConnectionString = "Data Source = " & settings.DatabaseFile
        settings.NetSuiteURL = "http://127.0.0.1:" & Port & "/services/NetSuitePort_2016_1"
        settings.NetSuiteAccount = Account
        settings.NetSuiteLoginEmail = Email
        settings.NetSuiteLoginPass = Password
        settings.SoftwareUpdateURL = "http://127.0.0.1:9/Valtatia.Torbeno.Setup.CAB"
        settings.SaveSettings()

        m_server = Process.Start(New ProcessStartInfo("mono", """" & StandInExe & """ " & Port) With {.UseShellExecute = False})
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do
            Try
                Using client As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException
                If Date.Now > deadline Then Throw
                Thread.Sleep(200)
            End Try
        Loop
    End Sub

    Public Shared Function FreePort() As Integer
        Dim listener As New TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Public Shared ReadOnly Property StandInExe As String
        Get
            Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(ProgramEnvironment).Assembly.Location), "../../../../stubs/NetSuite/bin/Debug/net48/NetSuiteStandIn.exe"))
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not m_server.HasExited Then m_server.Kill()
        Directory.Delete(DataDirectory, True)
    End Sub
End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramEnvironment)
End Class

''' <summary>
''' Steps of the program's own start, for tests that need a started, logged-in program.
''' </summary>
Public Module Program
    Private m_blnStarted As Boolean

    ''' <summary>Copies the settings into the globals, as Sub main does first.</summary>
    Public Sub LoadConfiguration()
        GetType(Valtatia.Torbeno.clsSettings).Assembly.GetType("Valtatia.Torbeno.mdlStartup") _
            .GetMethod("LoadConfiguration", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
    End Sub

    ''' <summary>Runs the splash screen's start-up; returns the messages it showed.</summary>
    Public Function StartUp() As List(Of String)
        LoadConfiguration()
        Using d As New Dialogs, f As New Valtatia.Torbeno.frmSplash
            f.ShowDialog()
            m_blnStarted = True
            Return d.Messages
        End Using
    End Function

    ''' <summary>Starts the program once, then logs in with the first employee at the location.</summary>
    Public Sub LogIn(ByVal strLocation As String)
        If Not m_blnStarted Then StartUp()
        Using d As New Dialogs, f As New Valtatia.Torbeno.frmLogin
            f.Show()
            LogInAs(f, strLocation)
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
    End Sub

    ''' <summary>Picks the barcode user and the location on a login screen and presses OK.</summary>
    Public Sub LogInAs(ByVal f As Valtatia.Torbeno.frmLogin, ByVal strLocation As String)
        f.cboEmployee.SelectedIndex = f.cboEmployee.FindStringExact(TestData.BarcodeUser)
        f.cboLocation.SelectedIndex = f.cboLocation.FindStringExact(strLocation)
        f.btnOK.PerformClick()
    End Sub

    ''' <summary>
    ''' Taps a cell of a grid bound to a table, as a stylus does; a row past the last taps where the
    ''' next line would be, and row -1 taps the column's header.
    ''' </summary>
    Public Sub Tap(ByVal grid As DataGrid, ByVal intRow As Integer, ByVal intColumn As Integer)
        Dim intLast As Integer = Math.Min(intRow, CType(grid.DataSource, DataTable).Rows.Count - 1)
        Dim cell As Rectangle = grid.GetCellBounds(Math.Max(intLast, 0), intColumn)
        Dim intY As Integer = If(intRow < 0, cell.Y - 3, cell.Y + (intRow - intLast) * cell.Height + cell.Height \ 2)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(grid, New Object() {New MouseEventArgs(MouseButtons.Left, 1, cell.X + cell.Width \ 2, intY, 0)})
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a picture.</summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
    End Sub
End Module
