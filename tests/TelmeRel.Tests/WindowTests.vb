''' <summary>
''' Tests the snapshots and product-list windows offline. It checks that snapshot labels refuse with
''' a restart request, and it drives each window's custom title bar: dragging, maximising,
''' minimising and closing.
''' </summary>
Public Class WindowTests
    Inherits LauncherTest

    <Test>
    Public Sub Snapshots_Offline_AskForARestart()
        Start().Button8.PerformClick()
        Dim snapshots = Forms.SnapshotsTab
        For Each label In {snapshots.Label1, snapshots.Label2, snapshots.Label3}
            Raise(label, "OnClick", EventArgs.Empty)
        Next
        ' Skip(1) drops the offline notice that Start produces. Each of the three labels then
        ' gives the same request.
        Assert.That(Said.Skip(1), [Is].EqualTo(Enumerable.Repeat("please restart the Launcher to disable offlinemode", 3)))
        Assert.That(Directory.GetFiles(".", "QualeVexsnapshot*"), [Is].Empty)
    End Sub

    <Test>
    Public Sub SnapshotsTitleBar_Drags_Maximises_Minimises_AndCloses()
        Start().Button8.PerformClick()
        Dim window = Forms.SnapshotsTab
        CheckTitleBar(window, window.TitlebarThing, window.BMax, window.BHide, window.BHome)
    End Sub

    <Test>
    Public Sub ProductListTitleBar_Drags_Maximises_Minimises_AndCloses()
        Start().Button7.PerformClick()
        Dim window = Forms.FL
        CheckTitleBar(window, window.TitlebarThing, window.BMax, window.BHide, window.BHome)
    End Sub

    ''' <summary>
    ''' The controls are passed in separately because each window has its own title bar and button
    ''' fields.
    ''' </summary>
    Private Shared Sub CheckTitleBar(window As Form, bar As Control, max As Control, hide As Control, close As Control)
        Dim before = window.Location
        ' Pressing at (10,10) and moving to (30,25) with the left button held must shift the
        ' window by (20,15).
        Raise(bar, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(bar, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 25, 0))
        Assert.That(window.Location, [Is].EqualTo(before + New Size(20, 15)))
        ' Mono's WindowState keeps saying Normal after the window manager maximised the window, so
        ' the window's size tells, and the second click (back to Normal) can't be seen here.
        Raise(max, "OnClick", EventArgs.Empty)
        Assert.That(Settled(Function() window.Size = Screen.FromControl(window).WorkingArea.Size))
        Raise(hide, "OnClick", EventArgs.Empty)
        Assert.That(Settled(Function() window.WindowState = FormWindowState.Minimized))
        ' A minimised window still counts as visible. It is not hidden.
        Assert.That(window.Visible)
        Raise(close, "OnClick", EventArgs.Empty)
        Assert.That(window.IsDisposed)
    End Sub
End Class
