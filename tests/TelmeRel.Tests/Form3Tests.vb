''' <summary>
''' Tests the repair window, which is opened from the main window's Button12. The tests check the
''' help text shown when hovering over each button and which files its repair buttons delete from
''' the working folder.
''' </summary>
Public Class Form3Tests
    Inherits LauncherTest

    Private Function OpenRepair() As Global.TelmeRel.Form3
        Start().Button12.PerformClick()
        ' Button12 shows the default Form3 instance, so the form returned here is the same one the
        ' click opened.
        Return Forms.Form3
    End Function

    <Test>
    Public Sub Hover_ExplainsEachButton_AndExitCloses()
        Dim repair = OpenRepair()
        Dim texts = {"File Corruption (Fix)", "Offlinemode Stuck (Fix)", "Reset (Action)", "will do nothing"}
        Dim buttons = {repair.Button1, repair.Button2, repair.Button3, repair.Button4}
        ' The texts and buttons are paired by index. Only the start of each text is compared.
        For i = 0 To 3
            Raise(buttons(i), "OnMouseEnter", EventArgs.Empty)
            Assert.That(repair.RichTextBox1.Text, Does.StartWith(texts(i)))
        Next
        repair.Button4.PerformClick()
        Assert.That(repair.IsDisposed)
    End Sub

    <Test>
    Public Sub FileCorruption_DeletesTheProgramsOnly()
        Dim repair = OpenRepair()
        For Each name In {"QualeVex.exe", "Updater.exe", "user.ini"}
            File.WriteAllText(name, "")
        Next
        repair.Button1.PerformClick()
        ' The launcher writes LauncherVersion.txt at start, so that file is expected alongside the
        ' kept user.ini.
        Assert.That(Directory.GetFiles(".").Select(Function(f) Path.GetFileName(f)), [Is].EquivalentTo({"LauncherVersion.txt", "user.ini"}))
    End Sub

    <Test>
    Public Sub Reset_DeletesTheLaunchersFiles_ButNotFolders()
        Dim repair = OpenRepair()
        For Each name In {"QualeVex.exe", "Updater.exe", "user.ini", "skin.png", "arm.png", "World1", "World5", "skin.ini", "opts.ini"}
            File.WriteAllText(name, "")
        Next
        ' The folder checks that the reset removes only files and leaves folders in place, even
        ' one named like the World files.
        Directory.CreateDirectory("World2")
        repair.Button3.PerformClick()
        Assert.That(Directory.GetFiles(".").Select(Function(f) Path.GetFileName(f)), [Is].EquivalentTo({"LauncherVersion.txt"}))
        Assert.That(Directory.Exists("World2"))
    End Sub
End Class
