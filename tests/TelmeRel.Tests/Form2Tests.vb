''' <summary>
''' Tests the launcher's main window with no update server. Each test shows the default Form2
''' through Start, presses its buttons with PerformClick, and then checks three things: the texts
''' that Said collected from the answered boxes, which panel sits in front, and which files the
''' temporary working folder holds. The base setup points the ping host at a name that cannot
''' resolve, so these tests run in offline mode.
''' </summary>
Public Class Form2Tests
    Inherits LauncherTest

    <Test>
    Public Sub Start_OpensForm2Offline_AndRunsUntilTheLastFormCloses()
        ' The stepper runs these only while no message or input box is open. They open the repair
        ' window, press two of its buttons and then press Form2's exit button, which ends the
        ' message loop.
        Steps = New Queue(Of Action)({
            Sub() Forms.Form2.Button12.PerformClick(),
            Sub() Forms.Form3.Button2.PerformClick(),
            Sub() Forms.Form3.Button4.PerformClick(),
            Sub() Forms.Form2.Button2.PerformClick()})
        Dim program As New Global.TelmeRel.My.MyApplication()
        ' Run goes through the application's own startup and returns only after the last form
        ' closes, so the test blocks here until the queued steps are done.
        program.Run(New String() {})
        Assert.That(Steps, [Is].Empty)
        ' The offline notice must come exactly twice across this whole sequence, not once.
        Assert.That(Said.Where(Function(s) s.Contains("Launcher launching in offline mode")).Count(), [Is].EqualTo(2))
        ' The launcher writes its own version file even when offline.
        Assert.That(File.ReadAllText("LauncherVersion.txt"), [Is].EqualTo("0.1.0"))
    End Sub

    <Test>
    Public Sub NewsAndQualeVexButtons_BringTheirPanelsForward()
        Dim main = Start()
        Assert.That(main.offlinemode, [Is].EqualTo("true"))
        main.Button14.PerformClick()
        ' Child index 0 is the top of the z-order, so the panel is drawn in front of its siblings.
        Assert.That(main.Controls.GetChildIndex(main.Panel3), [Is].EqualTo(0))
        main.Button13.PerformClick()
        Assert.That(main.Controls.GetChildIndex(main.Panel4), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub Offline_UpdateAndPlayButtonsSayWhyTheyCannot()
        Dim main = Start()
        main.Button6.PerformClick()
        Assert.That(Said.Last(), [Is].EqualTo("Unable to Update due to offlinemode!"))
        main.Button1.PerformClick()
        Assert.That(Said.Last(), Does.StartWith("You have Offlinemode enabled"))
        main.Button4.PerformClick()
        Assert.That(Said.Last(), Does.StartWith("You seem not to have QualeVex Downloaded!"))
        ' An empty file is enough for the game to count as present. The next press then fails on
        ' offline mode instead, and the file stays.
        File.WriteAllText("QualeVex.exe", "")
        main.Button4.PerformClick()
        Assert.That(Said.Last(), [Is].EqualTo("Unable to Update due to offlinemode!"))
        Assert.That(File.Exists("QualeVex.exe"))
    End Sub

    <Test>
    Public Sub Profile_IsSaved_ReadBackAtStart_AndDeleted()
        Dim main = Start()
        main.TBUser.Text = "Alice"
        main.Button3.PerformClick()
        main.Close()
        ' Closing disposed the first window, so Forms.Form2 builds a new one. The name can only
        ' come back from what Button3 saved.
        main = Start()
        Assert.That(main.TBUser.Text, [Is].EqualTo("Alice"))
        main.Button9.PerformClick()
        Assert.That(File.Exists("user.ini"), [Is].False)
    End Sub

    <Test>
    Public Sub GoGold_WithoutTheCode_ChangesNothing()
        Dim main = Start()
        ' The first try has no user name and a wrong code. The second has a name and another code.
        ' The Gold Code box is shown both times, and neither try grants gold.
        Answer = "not the code"
        main.Button10.PerformClick()
        main.TBUser.Text = "Alice"
        Answer = "Sample Tester"
        main.Button10.PerformClick()
        Assert.That(Said.Where(Function(s) s = "Gold Code:").Count(), [Is].EqualTo(2))
        Assert.That(main.goldp, [Is].EqualTo(0))
        Assert.That(File.Exists("Gold.flg"), [Is].False)
    End Sub

    <Test>
    Public Sub Workshop_ShowsTheSkinsInPanel5_AndAClickSavesSkinPng()
        Dim main = Start()
        main.Button5.PerformClick()
        Assert.That(Forms.Skins.Parent, [Is].SameAs(main.Panel5))
        Assert.That(Forms.Skins.Size, [Is].EqualTo(main.Panel5.Size))
        Assert.That(main.Controls.GetChildIndex(main.Panel5), [Is].EqualTo(0))
        ' A PictureBox has no PerformClick, so its protected OnClick is called directly.
        Raise(Forms.Skins.PBSkin3, "OnClick", EventArgs.Empty)
        ' Image.FromFile keeps the file open until disposal, and teardown must be able to delete
        ' the folder.
        Using saved = Image.FromFile("skin.png")
            Assert.That(saved.Size, [Is].EqualTo(Forms.Skins.PBSkin3.Image.Size))
        End Using
    End Sub

    <Test>
    Public Sub QualeVexPage_ShowsTheLauncherPage_AndTheSnapshotsWindow()
        Dim main = Start()
        main.Button8.PerformClick()
        Assert.That(main.Controls.GetChildIndex(main.BrowserWeb), [Is].EqualTo(0))
        ' The browser control is BrowserWeb's first child and keeps the address it was given as
        ' its Text.
        Assert.That(main.BrowserWeb.Controls(0).Text, [Is].EqualTo("https://launcher.example/qualevex"))
        Assert.That(Forms.SnapshotsTab.Visible)
    End Sub

    <Test>
    Public Sub Exit_ClosesTheWorkshopTheBrowserAndTheLauncher()
        Dim main = Start()
        main.Button5.PerformClick()
        ' These are taken before exiting, because afterwards Forms.Skins would hand out a fresh
        ' instance.
        Dim workshop = Forms.Skins
        Dim browser = main.BrowserWeb.Controls(0)
        main.Button2.PerformClick()
        Assert.That(workshop.IsDisposed And browser.IsDisposed And main.IsDisposed)
    End Sub
End Class
