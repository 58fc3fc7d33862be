''' <summary>
''' Gives the form its own window controls: close, maximize/restore, minimize, and dragging by
''' TitlebarThing, where MouseDown must store the grab point in loc before MouseMove uses it.
''' </summary>
Public Class FL
    Private Sub BHome_Click(sender As Object, e As EventArgs) Handles BHome.Click, BHome.Click
        Me.Close()
    End Sub

    Dim loc As Point
    Private Sub TitlebarThing_MouseDown(sender As Object, e As MouseEventArgs) Handles TitlebarThing.MouseDown
        If e.Button = MouseButtons.Left Then
            loc = e.Location
        End If
    End Sub

    Private Sub TitlebarThing_MouseMove(sender As Object, e As MouseEventArgs) Handles TitlebarThing.MouseMove
        If e.Button = MouseButtons.Left Then
            ' Adds the cursor's shift from the grab point; grab at (10,5), cursor at (14,5), so
            ' the form moves 4 pixels right.
            Me.Location = (Me.Location + (e.Location - loc))
        End If
    End Sub

    Private Sub BMax_Click(sender As Object, e As EventArgs) Handles BMax.Click
        If Me.WindowState = FormWindowState.Normal Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If
    End Sub

    Private Sub BHide_Click(sender As Object, e As EventArgs) Handles BHide.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
