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

    ''' <summary>Shows the launcher's main window as its default instance and lets it settle.</summary>
    Friend Shared Function Start() As Global.TelmeRel.Form2
        Forms.Form2.Show()
        Application.DoEvents()
        Return Forms.Form2
    End Function

    ''' <summary>Raises a control's protected event method, such as OnClick or OnMouseEnter.</summary>
    Protected Shared Sub Raise(target As Control, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
        Application.DoEvents()
    End Sub
End Class
