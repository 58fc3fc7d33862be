''' <summary>
''' Gives a window with its own title bar for moving, resizing, minimizing and closing, plus three
''' labels that each fetch and launch one snapshot program. Dragging works by storing the press
''' point in loc on MouseDown and moving the form by the pointer's movement on MouseMove. Each label
''' handler checks the shared Form2.offlinemode string first. It then downloads to a side file,
''' replaces the old executable with it and starts it, all by paths relative to the process's
''' current directory.
''' </summary>
Public Class SnapshotsTab
    ''' <summary>
    ''' Pointer position within TitlebarThing at the moment the left button went down.
    ''' </summary>
    Private loc As Point
    Private Sub BHome_Click(sender As Object, e As EventArgs) Handles BHome.Click, BHome.Click
        Me.Close()
    End Sub
    Private Sub TitlebarThing_MouseDown(sender As Object, e As MouseEventArgs) Handles TitlebarThing.MouseDown
        If e.Button = MouseButtons.Left Then loc = e.Location
    End Sub
    Private Sub TitlebarThing_MouseMove(sender As Object, e As MouseEventArgs) Handles TitlebarThing.MouseMove
        ' Shifts the form by how far the pointer moved from the press point: pressed at (10,5),
        ' now at (14,8), so the form moves by (4,3).
        If e.Button = MouseButtons.Left Then Me.Location += e.Location - loc
    End Sub
    Private Sub BMax_Click(sender As Object, e As EventArgs) Handles BMax.Click
        ' Any state other than Normal, Maximized or Minimized, goes back to Normal.
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub
    Private Sub BHide_Click(sender As Object, e As EventArgs) Handles BHide.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' The check is on the exact lowercase string "false"; any other value shows the restart
        ' message instead of downloading.
        If Form2.offlinemode = "false" Then
            Try
                ' Downloads to a ".new" side file so an existing copy is not lost when the
                ' transfer fails: no credentials, no progress dialog, a 100000 ms timeout, and any
                ' old ".new" file is overwritten. Only WebException is caught here.
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot.exe", "QualeVexsnapshot.exe.new", "", "", False, 100000, True)
            Catch ex As Net.WebException
                MsgBox("Unable to download QualeVexsnapshot.exe: " + ex.Message)
                Exit Sub
            End Try
            ' MoveFile without an overwrite flag fails if the target exists, so the old copy is
            ' removed first.
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot.exe") Then
                My.Computer.FileSystem.DeleteFile("QualeVexsnapshot.exe")
            End If
            My.Computer.FileSystem.MoveFile("QualeVexsnapshot.exe.new", "QualeVexsnapshot.exe")
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot.exe") Then
                Process.Start("QualeVexsnapshot.exe")
            Else
                ' Retries straight to the final name with default timeout, and does not start the
                ' program.
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot.exe", "QualeVexsnapshot.exe")
            End If
        Else
            MsgBox("please restart the Launcher to disable offlinemode")
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        If Form2.offlinemode = "false" Then
            Try
                ' Same flow as Label1_Click for the second snapshot file.
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot2.exe", "QualeVexsnapshot2.exe.new", "", "", False, 100000, True)
            Catch ex As Net.WebException
                MsgBox("Unable to download QualeVexsnapshot2.exe: " + ex.Message)
                Exit Sub
            End Try
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot2.exe") Then
                My.Computer.FileSystem.DeleteFile("QualeVexsnapshot2.exe")
            End If
            My.Computer.FileSystem.MoveFile("QualeVexsnapshot2.exe.new", "QualeVexsnapshot2.exe")
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot2.exe") Then
                Process.Start("QualeVexsnapshot2.exe")
            Else
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot2.exe", "QualeVexsnapshot2.exe")
            End If
        Else
            MsgBox("please restart the Launcher to disable offlinemode")
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        If Form2.offlinemode = "false" Then
            Try
                ' Same flow as Label1_Click for the third snapshot file.
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot3.exe", "QualeVexsnapshot3.exe.new", "", "", False, 100000, True)
            Catch ex As Net.WebException
                MsgBox("Unable to download QualeVexsnapshot3.exe: " + ex.Message)
                Exit Sub
            End Try
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot3.exe") Then
                My.Computer.FileSystem.DeleteFile("QualeVexsnapshot3.exe")
            End If
            My.Computer.FileSystem.MoveFile("QualeVexsnapshot3.exe.new", "QualeVexsnapshot3.exe")
            If My.Computer.FileSystem.FileExists("QualeVexsnapshot3.exe") Then
                Process.Start("QualeVexsnapshot3.exe")
            Else
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "store/QualeVexsnapshot3.exe", "QualeVexsnapshot3.exe")
            End If
        Else
            MsgBox("please restart the Launcher to disable offlinemode")
        End If
    End Sub
End Class
