''' <summary>
''' Runs a repair dialog for the launcher: hovering over a button writes its description into
''' RichTextBox1, and clicking it runs the action. The repair and reset actions delete files by bare
''' name, so they resolve against the process's current working directory, not a fixed install
''' folder. The offline fix restarts Form2 through its default instance, and Button4 simply closes
''' this dialog. The form keeps no state of its own between clicks.
''' </summary>
Public Class Form3
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        ' Assigning Text replaces the contents rather than appending, so the box only ever shows
        ' the description of the last button hovered.
        RichTextBox1.Text = ("File Corruption (Fix):   all '.exe'-Files will get deleted so they can be properly reinstalled.")
    End Sub
    Private Sub Button2_MouseEnter(sender As Object, e As EventArgs) Handles Button2.MouseEnter
        RichTextBox1.Text = ("Offlinemode Stuck (Fix):   The Launcher will close and retry to connect to our servers.")
    End Sub
    Private Sub Button3_MouseEnter(sender As Object, e As EventArgs) Handles Button3.MouseEnter
        RichTextBox1.Text = ("Reset (Action):   all '.exe'-Files will get deleted and the Launcher will cleanup everything in the QualeVex Folder.")
    End Sub
    Private Sub Button4_MouseEnter(sender As Object, e As EventArgs) Handles Button4.MouseEnter
        RichTextBox1.Text = ("will do nothing and return to the launcher.")
    End Sub
    Private Sub Button5_MouseEnter(sender As Object, e As EventArgs)
        RichTextBox1.Text = ("not recommended to turn on, may cause errors in the launcher.")
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Each delete is guarded by FileExists, so a file that is already gone is skipped instead
        ' of making DeleteFile throw. Other failures, such as a locked or read-only file, still
        ' raise an exception and stop the deletes that follow.
        If My.Computer.FileSystem.FileExists("QualeVex.exe") Then
            My.Computer.FileSystem.DeleteFile("QualeVex.exe")
        End If
        If My.Computer.FileSystem.FileExists("Updater.exe") Then
            My.Computer.FileSystem.DeleteFile("Updater.exe")
        End If
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Close disposes the default Form2 instance, so the later reference to Form2 creates a new
        ' instance, and Show runs its load handling again from scratch.
        Form2.Close()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Deletes the same two executables as Button1, then user settings, a flag file, skin images,
    ''' five world entries and option files. FileExists is false for directories, so a folder named
    ''' World1 would be left in place.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If My.Computer.FileSystem.FileExists("QualeVex.exe") Then
            My.Computer.FileSystem.DeleteFile("QualeVex.exe")
        End If
        If My.Computer.FileSystem.FileExists("Updater.exe") Then
            My.Computer.FileSystem.DeleteFile("Updater.exe")
        End If
        If My.Computer.FileSystem.FileExists("user.ini") Then
            My.Computer.FileSystem.DeleteFile("user.ini")
        End If
        If My.Computer.FileSystem.FileExists("Gold.flg") Then
            My.Computer.FileSystem.DeleteFile("Gold.flg")
        End If
        If My.Computer.FileSystem.FileExists("skin.png") Then
            My.Computer.FileSystem.DeleteFile("skin.png")
        End If
        If My.Computer.FileSystem.FileExists("arm.png") Then
            My.Computer.FileSystem.DeleteFile("arm.png")
        End If
        If My.Computer.FileSystem.FileExists("World1") Then
            My.Computer.FileSystem.DeleteFile("World1")
        End If
        If My.Computer.FileSystem.FileExists("World2") Then
            My.Computer.FileSystem.DeleteFile("World2")
        End If
        If My.Computer.FileSystem.FileExists("World3") Then
            My.Computer.FileSystem.DeleteFile("World3")
        End If
        If My.Computer.FileSystem.FileExists("World4") Then
            My.Computer.FileSystem.DeleteFile("World4")
        End If
        If My.Computer.FileSystem.FileExists("World5") Then
            My.Computer.FileSystem.DeleteFile("World5")
        End If
        If My.Computer.FileSystem.FileExists("skin.ini") Then
            My.Computer.FileSystem.DeleteFile("skin.ini")
        End If
        If My.Computer.FileSystem.FileExists("opts.ini") Then
            My.Computer.FileSystem.DeleteFile("opts.ini")
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs)
        Form2.offlinemode = "False"
    End Sub
End Class
