<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>
''' Base of the launcher's tests: each test runs in a new temporary working folder, with the
''' program's own form instances (My.Forms). A timer answers every message box and input box the
''' launcher opens; another runs the test's queued steps one at a time (a Mono timer does not tick
''' again while its own handler runs, so one timer can't do both).
''' </summary>
Public MustInherit Class LauncherTest
    Private home As String
    Private folder As String
    Private WithEvents Answerer As Timer
    Private WithEvents Stepper As Timer
    ''' <summary>The texts of the message and input boxes answered so far.</summary>
    Protected Said As List(Of String)
    ''' <summary>What the next input box is answered with.</summary>
    Protected Answer As String
    ''' <summary>Steps run by the stepper, one a tick, while no box is open.</summary>
    Protected Steps As Queue(Of Action)
    Private servedFolder As String
    Private server As Process
    Private Declare Function open Lib "libc" (path As String, flags As Integer, mode As Integer) As Integer
    Private Declare Function dup Lib "libc" (fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (fd As Integer, fd2 As Integer) As Integer
    Private Declare Function close Lib "libc" (fd As Integer) As Integer

    Friend Shared ReadOnly Property Forms As Global.TelmeRel.My.MyProject.MyForms
        Get
            Return Global.TelmeRel.My.MyProject.Forms
        End Get
    End Property

    <SetUp>
    Public Sub EnterFolder()
        home = Environment.CurrentDirectory
        folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Said = New List(Of String)
        Answer = ""
        Steps = New Queue(Of Action)
        Settings("PingHost") = "offline.invalid"
        Answerer = New Timer With {.Interval = 50, .Enabled = True}
        Stepper = New Timer With {.Interval = 200, .Enabled = True}
    End Sub

    <TearDown>
    Public Sub LeaveFolder()
        For Each window In Application.OpenForms.Cast(Of Form)().ToArray()
            window.Close()
        Next
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.Skins = Nothing
        Forms.FL = Nothing
        Forms.SnapshotsTab = Nothing
        Answerer.Dispose()
        Stepper.Dispose()
        If server IsNot Nothing Then
            server.Kill()
            server = Nothing
            Directory.Delete(servedFolder, True)
        End If
        Settings.Reload()
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub

    Private Sub Answerer_Tick(sender As Object, e As EventArgs) Handles Answerer.Tick
        For Each box In Application.OpenForms.Cast(Of Form)().ToArray()
            If box.GetType().Name = "MessageBoxForm" Then
                Said.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            ElseIf box.GetType() Is GetType(Form) Then
                Said.Add(box.Controls.OfType(Of Label)().First().Text)
                box.Controls.OfType(Of TextBox)().First().Text = Answer
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    Private Sub Stepper_Tick(sender As Object, e As EventArgs) Handles Stepper.Tick
        If Steps.Count > 0 AndAlso Application.OpenForms.Cast(Of Form)().All(Function(f) f.GetType().Namespace = "TelmeRel") Then
            Steps.Dequeue()()
        End If
    End Sub

    Friend Shared ReadOnly Property Settings As Global.TelmeRel.My.MySettings
        Get
            Return Global.TelmeRel.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Starts the stand-in update server, Python's http.server, on 127.0.0.1 over a folder
    ''' that holds the stand-in game under its served names, and points the launcher's ping host and
    ''' server settings there.</summary>
    Protected Sub GoOnline()
        servedFolder = folder & ".served"
        Directory.CreateDirectory(Path.Combine(servedFolder, "store"))
        For Each name In {"QualeVex.exe", "Updater.exe", "store/QualeVexsnapshot.exe", "store/QualeVexsnapshot2.exe", "store/QualeVexsnapshot3.exe"}
            File.Copy(Path.Combine(TestContext.CurrentContext.TestDirectory, "QualeVex.exe"), Path.Combine(servedFolder, name))
        Next
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        server = Process.Start(New ProcessStartInfo("python3", $"-m http.server {port} -p HTTP/1.1 --bind 127.0.0.1 --directory ""{servedFolder}""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        Assert.That(Settled(Function() Listening(port), 10000), "the stand-in update server did not start")
        Settings("PingHost") = "127.0.0.1"
        Settings("UpdateServer") = $"http://127.0.0.1:{port}/"
        Settings("DownloadServer") = $"http://127.0.0.1:{port}/"
    End Sub

    Private Shared Function Listening(port As Integer) As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch refused As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    ''' <summary>Puts a text file on the update server.</summary>
    Protected Sub Serve(name As String, content As String)
        File.WriteAllText(Path.Combine(servedFolder, name), content)
    End Sub

    ''' <summary>The bytes of a file that the update server serves.</summary>
    Protected Function Served(name As String) As Byte()
        Return File.ReadAllBytes(Path.Combine(servedFolder, name))
    End Function

    ''' <summary>Runs a step and tells whether the stand-in game then printed that it was started
    ''' under the given name. The programs the launcher starts write to this process's standard
    ''' output, which goes to a file meanwhile.</summary>
    Protected Shared Function Started(name As String, stepToRun As Action) As Boolean
        Dim log = Path.GetTempFileName()
        Dim saved = dup(1)
        Dim capture = open(log, 1 Or 512, 0)
        dup2(capture, 1)
        close(capture)
        Try
            stepToRun()
            Return Settled(Function() File.ReadAllText(log).Contains("Started " & name), 30000)
        Finally
            dup2(saved, 1)
            close(saved)
            File.Delete(log)
        End Try
    End Function

    ''' <summary>Shows the launcher's main window as its default instance and lets it settle.</summary>
    Friend Shared Function Start() As Global.TelmeRel.Form2
        Forms.Form2.Show()
        Application.DoEvents()
        Return Forms.Form2
    End Function

    ''' <summary>Waits, handling the window's events, until done says so or the time is up.</summary>
    Protected Shared Function Settled(done As Func(Of Boolean), Optional milliseconds As Integer = 2000) As Boolean
        Dim clock = Stopwatch.StartNew()
        While Not done() AndAlso clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

    ''' <summary>Raises a control's protected event method, such as OnClick or OnMouseEnter.</summary>
    Protected Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
        Application.DoEvents()
    End Sub
End Class
