' Support for the tests: the SQL Server stand-in started once per run on a free port with a fresh data folder,
' a UI thread for each test, and the answering of the message boxes and input boxes the program shows.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport

    Private server As Process
    Private ReadOnly startLock As New Object

    ''' <summary>The repository's root folder (the one holding stubs/ and src/).</summary>
    Public ReadOnly Property RepoRoot As String
        Get
            Dim dir = New DirectoryInfo(Path.GetDirectoryName(GetType(Dialogs).Assembly.Location))
            While dir IsNot Nothing AndAlso Not Directory.Exists(Path.Combine(dir.FullName, "stubs"))
                dir = dir.Parent
            End While
            Return dir.FullName
        End Get
    End Property

    ''' <summary>The file where the host stand-ins (Access, Outlook, the shell opener) record what they were asked.</summary>
    Public ReadOnly HostLog As String = UseHostLog(Path.Combine(Path.GetTempPath(), "realestate-host-standins-" & Guid.NewGuid().ToString("N") & ".log"))

    Private Function UseHostLog(file As String) As String
        Environment.SetEnvironmentVariable("HOST_STANDINS_LOG", file)
        Return file
    End Function

    ''' <summary>The lines the host stand-ins recorded so far.</summary>
    Public Function HostLogLines() As String()
        Return If(File.Exists(HostLog), File.ReadAllLines(HostLog), New String() {})
    End Function

    ''' <summary>Starts the SQL Server stand-in (once) and points the program's connection setting at it.</summary>
    Public Sub EnsureDatabase()
        SyncLock startLock
            If server IsNot Nothing Then Return
            Dim listener As New TcpListener(IPAddress.Loopback, 0)
            listener.Start()
            Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
            listener.Stop()
            Dim dataFolder = Path.Combine(Path.GetTempPath(), "realestate-tests-" & Guid.NewGuid().ToString("N"))
            Directory.CreateDirectory(dataFolder)
            Dim dll = Directory.GetFiles(Path.Combine(RepoRoot, "stubs", "SqlServer", "bin"), "SqlServer.dll", SearchOption.AllDirectories).OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
            Dim schema = Path.Combine(RepoRoot, "src", "Database", "schema.sql")
            Dim info As New ProcessStartInfo("dotnet", $"""{dll}"" {port} ""{dataFolder}"" ""{schema}""") With {
                .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
            server = Process.Start(info)
            Dim ready As New ManualResetEvent(False)
            AddHandler server.OutputDataReceived, Sub(s, e)
                                                      If e.Data IsNot Nothing AndAlso e.Data.Contains("listening") Then ready.Set()
                                                  End Sub
            AddHandler server.ErrorDataReceived, Sub(s, e)
                                                     If e.Data IsNot Nothing Then Console.Error.WriteLine("[sql stand-in] " & e.Data)
                                                 End Sub
            server.BeginOutputReadLine()
            server.BeginErrorReadLine()
            If Not ready.WaitOne(60000) Then Throw New InvalidOperationException("the SQL Server stand-in did not start")
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(s, e)
                                                                If Not server.HasExited Then server.Kill()
                                                            End Sub
            SetConnectionString($"Data Source=127.0.0.1,{port};Initial Catalog=「街の不動産屋さん」SQL;User ID=sa;Password=standin")
        End SyncLock
    End Sub

    ''' <summary>The program's connection setting, as My.MySettings reads it.</summary>
    Public Property ConnectionString As String

    Public Sub SetConnectionString(value As String)
        ConnectionString = value
        SetSetting("_街の不動産屋さん_SQLConnectionString", value)
    End Sub

    ''' <summary>Sets one of the program's settings, as its configuration file (src/app.config) does.</summary>
    Public Sub SetSetting(name As String, value As String)
        Dim settingsType = GetType(臨時メニュー).Assembly.GetType("RealEstateAgent.My.MySettings")
        Dim settings = CType(settingsType.GetProperty("Default").GetValue(Nothing), System.Configuration.ApplicationSettingsBase)
        settings(name) = value
    End Sub

    ''' <summary>Runs one SQL statement on the test database (to prepare or read back rows).</summary>
    Public Function Sql(statement As String, ParamArray values() As Object) As DataTable
        EnsureDatabase()
        Using cn As New SqlClient.SqlConnection(ConnectionString), cmd As New SqlClient.SqlCommand(statement, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            cn.Open()
            Dim table As New DataTable
            Using reader = cmd.ExecuteReader()
                table.Load(reader)
            End Using
            Return table
        End Using
    End Function

    ''' <summary>Runs a test body on its own UI thread, as the program's forms run, and closes what it left open.</summary>
    Public Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     ' A dialog no test answers is closed after a while with No, Cancel or OK, so that it cannot hang the run
                                     Dim seen As New Dictionary(Of Form, DateTime)
                                     Dim watchdog As New System.Windows.Forms.Timer With {.Interval = 500}
                                     AddHandler watchdog.Tick, Sub()
                                                                   For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                                                       If Not seen.ContainsKey(dialog) Then seen(dialog) = DateTime.Now
                                                                       If DateTime.Now - seen(dialog) < TimeSpan.FromSeconds(5) Then Continue For
                                                                       Console.Error.WriteLine("[test] closing an unanswered dialog: " & dialog.Text)
                                                                       Dim buttons = dialog.Controls.OfType(Of Button)().ToList()
                                                                       Dim button = If(buttons.FirstOrDefault(Function(b) b.DialogResult = DialogResult.No OrElse b.DialogResult = DialogResult.Cancel OrElse b.Text.Replace("&", "") = "No" OrElse b.Text.Replace("&", "") = "Cancel"), buttons.FirstOrDefault())
                                                                       If button IsNot Nothing Then button.PerformClick() Else dialog.Close()
                                                                   Next
                                                               End Sub
                                     watchdog.Start()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("the test's UI thread did not finish")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the open forms handle their pending messages (timers, painting).</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>A part of a form (control, component, tool strip or menu item) by its field name.</summary>
    Public Function P(form As Object, name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(form)
    End Function

    ''' <summary>Raises a control's event as Windows Forms does, through its protected On… method.</summary>
    Public Sub Raise(control As Object, method As String, args As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
        Pump(50)
    End Sub

    ''' <summary>All that the host stand-ins recorded so far.</summary>
    Public Function HostLogText() As String
        Return If(File.Exists(HostLog), File.ReadAllText(HostLog), "")
    End Function

    ''' <summary>Runs an action and returns the lines the host stand-ins logged meanwhile.</summary>
    Public Function Logged(action As Action) As List(Of String)
        Dim before = HostLogLines().Length
        action()
        Pump()
        Return HostLogLines().Skip(before).ToList()
    End Function

    ''' <summary>Finds a control of a form by name, wherever it sits.</summary>
    Public Function Find(Of T As Control)(form As Control, name As String) As T
        Return CType(form.Controls.Find(name, True).First(), T)
    End Function

    ''' <summary>The open form of a type, as the program showed it.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function
End Module

''' <summary>
''' Answers the message boxes and input boxes that the program shows while it is in use, in order,
''' and records their texts. An answer is a DialogResult for a message box or a String for an input box.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Shown As New List(Of String)
    Private ReadOnly answers As Queue(Of Object)
    Private WithEvents Timer As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Sub New(ParamArray answers() As Object)
        Me.answers = New Queue(Of Object)(answers)
        Timer.Start()
    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick
        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim textField = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim answer As Object = If(answers.Count > 0, answers.Dequeue(), Nothing)
            If textField IsNot Nothing Then
                Shown.Add(CStr(textField.GetValue(dialog)))
                Dim wanted = If(answer Is Nothing, DialogResult.OK, CType(answer, DialogResult))
                Dim buttons = dialog.Controls.OfType(Of Button)().ToList()
                Dim button = If(If(buttons.FirstOrDefault(Function(b) b.Text.Replace("&", "") = wanted.ToString()), buttons.FirstOrDefault(Function(b) b.DialogResult = wanted)), buttons.First())
                button.PerformClick()
            Else
                Shown.Add(dialog.Text)
                Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                If box IsNot Nothing Then box.Text = If(TypeOf answer Is String, CStr(answer), "")
                Dim ok = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text = "OK")
                If ok IsNot Nothing Then ok.PerformClick() Else dialog.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Timer.Dispose()
    End Sub
End Class
