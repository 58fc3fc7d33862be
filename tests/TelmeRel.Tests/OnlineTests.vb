''' <summary>The jobs that need the update server, against one that the test serves on 127.0.0.1.</summary>
Public Class OnlineTests
    Inherits LauncherTest
    ''' <summary>A server address on this machine where nothing listens.</summary>
    Private Const Unreachable As String = "http://127.0.0.1:1/"

    ''' <summary>
    ''' NUnit runs the base SetUp first, so the working folder exists before GoOnline names its
    ''' served folder after it.
    ''' </summary>
    <SetUp>
    Public Sub ServeTheUpdates()
        GoOnline()
        Serve("changelog.txt", "QualeVex 1.0: news")
        ' The served launcher version matches the one the launcher writes locally, so a fresh
        ' start finds nothing to update.
        Serve("LauncherVersion.txt", "0.1.0")
        Serve("Version.txt", "1.0")
    End Sub

    <Test>
    Public Sub Start_Online_AppendsTheServedChangelogToTheNews()
        Dim main = Start()
        Assert.That(main.offlinemode, [Is].EqualTo("false"))
        Assert.That(main.RichTextBox1.Text, Does.EndWith("QualeVex 1.0: news"))
        Assert.That(Said, [Is].Empty)
    End Sub

    <Test>
    Public Sub Start_WithAnOlderLauncher_DownloadsAndStartsTheUpdater_AndCloses_OrSaysWhyItCannot()
        ' The working address is kept so that the second half of the test can restore it after the
        ' failed first start.
        Dim reachable = Settings("DownloadServer")
        Settings("DownloadServer") = Unreachable
        File.WriteAllText("LauncherVersion.txt", "0.0.9")
        Assert.That(Start().Visible)
        Assert.That(Said.Last(), Does.StartWith("Unable to Update: "))
        ' Closing disposes this window, so the next Forms.Form2 is a new one that goes through
        ' startup again.
        Forms.Form2.Close()
        Said.Clear()
        Settings("DownloadServer") = reachable
        ' The older version is written again, so the second start also begins behind the served
        ' one.
        File.WriteAllText("LauncherVersion.txt", "0.0.9")
        Dim main = Forms.Form2
        ' The window is shown inside Started so that the updater's output is captured while
        ' startup downloads and runs it.
        Assert.That(Started("Updater.exe", Sub() main.Show()))
        ' The two boxes must appear in this order with exactly this wording, spacing included.
        Assert.That(Said, [Is].EqualTo({"There Is a new update for the Launcher (0.1.0 is out NOW!! )", "Done! Updated to0.1.0!"}))
        Assert.That(File.ReadAllBytes("Updater.exe"), [Is].EqualTo(Served("Updater.exe")))
        Assert.That(main.IsDisposed)
    End Sub

    <Test>
    Public Sub UpdateLauncher_SaysLatest_OrStartsTheNewUpdaterAndCloses_OrSaysWhyItCannot()
        Dim main = Start()
        main.Button6.PerformClick()
        Assert.That(Said.Last(), [Is].EqualTo("Your Launcher is on it's LatestVersion!"))
        ' Raising the served version makes Button6 find an update.
        Serve("LauncherVersion.txt", "0.2.0")
        File.WriteAllText("Updater.exe", "old")
        Dim reachable = Settings("DownloadServer")
        ' Each server is made unreachable in turn. Each failure must leave the old Updater.exe
        ' untouched before the address is restored.
        For Each server In {"UpdateServer", "DownloadServer"}
            Settings(server) = Unreachable
            main.Button6.PerformClick()
            Assert.That(Said.Last(), Does.StartWith("Unable to Update: "), server)
            Assert.That(File.ReadAllText("Updater.exe"), [Is].EqualTo("old"))
            Settings(server) = reachable
        Next
        Assert.That(Started("Updater.exe", Sub() main.Button6.PerformClick()))
        Assert.That(File.ReadAllBytes("Updater.exe"), [Is].EqualTo(Served("Updater.exe")))
        Assert.That(main.IsDisposed)
    End Sub

    <Test>
    Public Sub Start_WithAnOlderGame_ShowsOutdated()
        File.WriteAllText("QualeVex.exe", "")
        File.WriteAllText("version.txt", "0.9")
        ' The local version 0.9 is older than the served 1.0, so the outdated label shows. With
        ' 1.0 it stays hidden.
        Assert.That(Start().LVerNot.Visible)
        Forms.Form2.Close()
        File.WriteAllText("version.txt", "1.0")
        Assert.That(Start().LVerNot.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Play_DownloadsTheMissingGame_ThenStartsIt_OrSaysWhyItCannot()
        Dim main = Start()
        Dim reachable = Settings("DownloadServer")
        Settings("DownloadServer") = Unreachable
        main.Button1.PerformClick()
        Assert.That(Said.Last(), Does.StartWith("Unable to download QualeVex: "))
        Settings("DownloadServer") = reachable
        ' With the game missing, this press only downloads it. The next press starts it.
        main.Button1.PerformClick()
        Assert.That(File.ReadAllBytes("QualeVex.exe"), [Is].EqualTo(Served("QualeVex.exe")))
        Assert.That(Started("QualeVex.exe", Sub() main.Button1.PerformClick()))
    End Sub

    <Test>
    Public Sub UpdateQualeVex_SaysUpToDate_OrReplacesAnOlderGame_OrKeepsItWhenItCannot()
        File.WriteAllText("QualeVex.exe", "old")
        File.WriteAllText("version.txt", "1.0")
        Dim main = Start()
        main.Button4.PerformClick()
        Assert.That(Said.Last(), [Is].EqualTo("You're uptodate!"))
        File.WriteAllText("version.txt", "0.9")
        ' The label is set visible by hand so that the test can see a successful update hide it.
        main.LVerNot.Visible = True
        main.Button4.PerformClick()
        Assert.That(Said.Last(), [Is].EqualTo("your QualeVex has been updated To the latest version!"))
        Assert.That(File.ReadAllBytes("QualeVex.exe"), [Is].EqualTo(Served("QualeVex.exe")))
        ' After updating, the local version file is removed.
        Assert.That(File.Exists("version.txt"), [Is].False)
        Assert.That(main.LVerNot.Visible, [Is].False)
        File.WriteAllText("version.txt", "0.9")
        ' Neither failing server may touch the game or the local version file.
        For Each server In {"DownloadServer", "UpdateServer"}
            Settings(server) = Unreachable
            main.Button4.PerformClick()
            Assert.That(Said.Last(), Does.StartWith("Unable to Update: "), server)
            Assert.That(File.ReadAllBytes("QualeVex.exe"), [Is].EqualTo(Served("QualeVex.exe")))
            Assert.That(File.ReadAllText("version.txt"), [Is].EqualTo("0.9"))
        Next
    End Sub

    <Test>
    Public Sub Snapshots_EachLabelDownloadsAndStartsItsSnapshot_AndKeepsItWhenTheDownloadFails()
        Start().Button8.PerformClick()
        Dim snapshots = Forms.SnapshotsTab
        ' An existing first snapshot checks that a download replaces it with the served copy.
        File.WriteAllText("QualeVexsnapshot.exe", "old")
        Dim labels = {(snapshots.Label1, "QualeVexsnapshot.exe"), (snapshots.Label2, "QualeVexsnapshot2.exe"), (snapshots.Label3, "QualeVexsnapshot3.exe")}
        For Each pair In labels
            ' Each label is paired with the file it must download and start, taken from the served
            ' store folder.
            Assert.That(Started(pair.Item2, Sub() Raise(pair.Item1, "OnClick", EventArgs.Empty)), pair.Item2)
            Assert.That(File.ReadAllBytes(pair.Item2), [Is].EqualTo(Served("store/" & pair.Item2)))
        Next
        ' Once the download server is unreachable, each label must report the failure and keep the
        ' file already downloaded.
        Settings("DownloadServer") = Unreachable
        For Each pair In labels
            Raise(pair.Item1, "OnClick", EventArgs.Empty)
            Assert.That(Said.Last(), Does.StartWith("Unable to download " & pair.Item2))
            Assert.That(File.ReadAllBytes(pair.Item2), [Is].EqualTo(Served("store/" & pair.Item2)))
        Next
    End Sub
End Class
