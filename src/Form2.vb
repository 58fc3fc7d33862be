Imports System.Net
Imports System.IO
Imports CefSharp
Imports CefSharp.WinForms
''' <summary>
''' Main launcher window, which on load checks internet reachability, fetches a changelog, compares
''' local and server version text files for the launcher and the QualeVex game, and restores the
''' saved user name. The string field offlinemode, set only during load, decides whether the later
''' update and download buttons touch the network. Game and updater binaries are replaced by
''' downloading to a ".new" file, deleting the old file and renaming. The Skins form is embedded in
''' Panel5 each time the window is activated and closed when it is deactivated. A Chromium browser
''' control is created in the constructor and disposed by the exit button.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Mirrors TBGamePath's text; it is refreshed on load and on every text change.
    ''' </summary>
    Dim path As String
    Dim UserName As String
    ''' <summary>
    ''' Holds the text "true" or "false" rather than a Boolean, and every check compares strings, so
    ''' any other value matches neither branch.
    ''' </summary>
    Public offlinemode As String
    Dim goldcode As String
    ''' <summary>
    ''' Set to 1 when gold is unlocked, either because Gold.flg exists at load or through Goldify.
    ''' </summary>
    Public goldp As Integer
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Overwrites user.ini with the prefix "[User]" + TEnter.Text + "user=" before the name;
        ' Form2_Load strips exactly this prefix, so TEnter's text must be the same at save and
        ' load for the name to come back clean.
        Dim writer As New System.IO.StreamWriter("user.ini", False)
        writer.Write("[User]" + TEnter.Text + "user=" + TBUser.Text)
        writer.Close()
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Gold status persists only through the existence of Gold.flg; its contents are never
        ' read.
        If My.Computer.FileSystem.FileExists("Gold.flg") = True Then
            goldp = 1
            Label6.Visible = True
        End If

        Try
            ' An exception from the ping or the changelog request lands in the Catch below, which
            ' switches to offline mode.
            If My.Computer.Network.Ping(My.Settings.PingHost) Then
                Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer + "changelog.txt")
                Dim response As HttpWebResponse = request.GetResponse
                Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                Dim newstext As String = sr.ReadToEnd()
                sr.Close()
                ' Appends to whatever the RichTextBox already holds instead of replacing it.
                RichTextBox1.Text = RichTextBox1.Text + newstext
                ' This is the only assignment of "false".
                offlinemode = "false"
            Else
                RichTextBox1.Text = RichTextBox1.Text + "can't load due to Offlinemode"
            End If
        Catch ex As Exception
            Dim message As String = "No Intenet connection has been made because: 'YOUARENOTCONNECTEDTOAINTERNETCONNECTION' Launcher launching in offline mode ERRORCODE: 0x0001e"
            MsgBox(message)
            offlinemode = "true"
        End Try

        Dim launcherVersion As String
        ' The empty Then branch means offline mode skips the launcher update check entirely.
        If offlinemode = "true" Then
        Else
            ' If the file is missing, launcherVersion stays Nothing, and VB's Select Case treats
            ' Nothing as equal to "", so the comparison below is skipped.
            If (My.Computer.FileSystem.FileExists("LauncherVersion.txt")) Then
                Dim reader As New System.IO.StreamReader("LauncherVersion.txt")
                launcherVersion = reader.ReadToEnd()
                reader.Close()
            End If
            ' A file named noautoupdates turns off the automatic launcher update check.
            If My.Computer.FileSystem.FileExists("noautoupdates") Then
            Else
                If offlinemode = "false" Then
                    'Launcher Updater
                    Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer + "LauncherVersion.txt")
                    Dim response As HttpWebResponse = request.GetResponse
                    Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                    Dim latestLauncherVersion As String = sr.ReadToEnd()
                    sr.Close()

                    ' The "" case does nothing, so an empty local version file never triggers an
                    ' update prompt.
                    Select Case launcherVersion
                        Case ""

                        Case Else
                            ' Both sides are trimmed so a trailing newline in either file does not
                            ' count as a mismatch, e.g. "1.2" followed by a newline equals "1.2".
                            If latestLauncherVersion.Trim() = launcherVersion.Trim() Then
                            Else
                                Dim message As String = "There Is a new update for the Launcher (" + latestLauncherVersion + " is out NOW!! )"
                                MsgBox(message)
                                ' An existing Updater.exe is started directly; otherwise it is
                                ' downloaded first.
                                If My.Computer.FileSystem.FileExists("Updater.exe") Then
                                    Process.Start("Updater.exe")
                                Else
                                    Try
                                        My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "Updater.exe", "Updater.exe")
                                        ' If the first download left no file, the download is
                                        ' repeated once and the updater is started without
                                        ' checking again.
                                        If File.Exists("Updater.exe") = True Then
                                            Process.Start("Updater.exe")
                                        Else
                                            My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "Updater.exe", "Updater.exe")
                                            Process.Start("Updater.exe")
                                        End If
                                        Dim doneMessage As String = "Done! Updated to" + latestLauncherVersion + "!"
                                        MsgBox(doneMessage)
                                        ' Closing here, during Load, ends the launcher so the
                                        ' started updater can run on its own.
                                        Me.Close()
                                    Catch ex As WebException
                                        MsgBox("Unable to Update: " + ex.Message)
                                    End Try
                                End If
                            End If
                    End Select
                End If
            End If
        End If
        If offlinemode = "false" Then
            'Updater
            Dim gameVersion As String = "none"
            If (My.Computer.FileSystem.FileExists("QualeVex.exe")) Then
                If (My.Computer.FileSystem.FileExists("version.txt")) Then
                    Dim reader As New System.IO.StreamReader("version.txt")
                    gameVersion = reader.ReadToEnd()
                    reader.Close()
                End If
            End If
            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer + "Version.txt")
            Dim response As HttpWebResponse = request.GetResponse
            Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
            Dim latestVersion As String = sr.ReadToEnd()
            sr.Close()
            Select Case gameVersion
                Case ""

                Case Else
                    If latestVersion.Trim() = gameVersion.Trim() Then
                        If My.Computer.FileSystem.FileExists("QualeVex.exe") Then
                            LVerNot.Visible = False
                        End If
                    Else
                        If My.Computer.FileSystem.FileExists("QualeVex.exe") Then
                            LVerNot.Visible = True
                        End If
                    End If
            End Select
        End If
        ' Runs after the checks above, so they compared against the version recorded on the
        ' previous run; this then records the current ProductVersion for the next run.
        Dim writer As New System.IO.StreamWriter("LauncherVersion.txt", False)
        writer.Write(Application.ProductVersion)
        writer.Close()
        path = TBGamePath.Text
        'Checking User.ini FileUse
        If My.Computer.FileSystem.FileExists("user.ini") Then
            Dim reader As New System.IO.StreamReader("user.ini")
            Dim UserText As String
            UserText = reader.ReadToEnd()
            TBUser.Text = UserText
            reader.Close()
            ' Removes the prefix written by Button3_Click and trims, e.g. "[User]" + TEnter.Text +
            ' "user=Alice" becomes "Alice".
            UserName = TBUser.Text.Replace("[User]" + TEnter.Text + "user=", "").Trim
            TBUser.Text = UserName
        End If
    End Sub
    Private Sub TBGamePath_TextChanged(sender As Object, e As EventArgs) Handles TBGamePath.TextChanged
        path = TBGamePath.Text
    End Sub
    ''' <summary>
    ''' Starts the game if present; otherwise it only downloads it, so the user must click again to
    ''' launch.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If File.Exists("QualeVex.exe") = True Then
            Process.Start("QualeVex.exe")
        ElseIf offlinemode = "false" Then
            Try
                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "QualeVex.exe", "QualeVex.exe")
            Catch ex As WebException
                MsgBox("Unable to download QualeVex: " + ex.Message)
            End Try
        Else
            MsgBox("You have Offlinemode enabled and you don't have QualeVex downloaded and is unable to download!")
        End If
    End Sub

    ''' <summary>
    ''' Manual game update: reads the local version, fetches the server version, and replaces
    ''' QualeVex.exe when they differ after trimming.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If (My.Computer.FileSystem.FileExists("QualeVex.exe")) Then
            Dim gameVersion As String = "none"
            If (My.Computer.FileSystem.FileExists("version.txt")) Then
                Dim reader As New System.IO.StreamReader("version.txt")
                gameVersion = reader.ReadToEnd()
                reader.Close()
            End If
            If offlinemode = "false" Then
                Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer + "Version.txt")
                Dim response As HttpWebResponse
                Try
                    response = request.GetResponse
                Catch ex As WebException
                    MsgBox("Unable to Update: " + ex.Message)
                    Exit Sub
                End Try
                Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
                Dim latestVersion As String = sr.ReadToEnd()
                sr.Close()
                Select Case gameVersion
                    Case ""

                    Case Else
                        If latestVersion.Trim() = gameVersion.Trim() Then
                            MsgBox("You're uptodate!")
                        Else
                            Try
                                ' This overload passes empty credentials, no progress UI, a 100000
                                ' ms timeout and overwrite on, and writes to a ".new" file so the
                                ' current exe survives a failed download.
                                My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "QualeVex.exe", "QualeVex.exe.new", "", "", False, 100000, True)
                            Catch ex As WebException
                                MsgBox("Unable to Update: " + ex.Message)
                                Exit Sub
                            End Try
                            ' The old exe is deleted only after a successful download, then the
                            ' new one takes its name.
                            My.Computer.FileSystem.DeleteFile("QualeVex.exe")
                            If (My.Computer.FileSystem.FileExists("version.txt")) Then
                                ' Removing version.txt makes later checks read the default "none".
                                My.Computer.FileSystem.DeleteFile("version.txt")
                            End If
                            My.Computer.FileSystem.MoveFile("QualeVex.exe.new", "QualeVex.exe")
                            MsgBox("your QualeVex has been updated To the latest version!")
                            LVerNot.Visible = False
                        End If
                End Select
            Else
                MsgBox("Unable to Update due to offlinemode!")
            End If
        Else
            MsgBox("You seem not to have QualeVex Downloaded! Download QualeVex and try another time!")
        End If
    End Sub

    ''' <summary>
    ''' Closes the embedded Skins form and disposes the browser before closing this window.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Skins.Close()
        browser.Dispose()
        Close()
    End Sub
    Private Sub WorkshopOpen()
        ' TopLevel must be False before a Form can be added to a control collection; WinForms
        ' rejects adding a top-level form as a child.
        Skins.TopLevel = False
        Skins.TopMost = True
        Me.Panel5.Controls.Add(Skins)
        Skins.Show()
        ' Sized after Show so the embedded form fills Panel5.
        Skins.Size = Panel5.Size
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        WorkshopOpen()
        Panel5.BringToFront()
    End Sub

    ''' <summary>
    ''' Manual launcher update: compares LauncherVersion.txt with the server copy and, on a
    ''' mismatch, installs and starts a fresh Updater.exe, then closes the launcher.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim launcherVersion As String
        If (My.Computer.FileSystem.FileExists("LauncherVersion.txt")) Then
            Dim reader As New System.IO.StreamReader("LauncherVersion.txt")
            launcherVersion = reader.ReadToEnd()
            reader.Close()
        End If
        If offlinemode = "false" Then
            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.UpdateServer + "LauncherVersion.txt")
            Dim response As HttpWebResponse
            Try
                response = request.GetResponse
            Catch ex As WebException
                MsgBox("Unable to Update: " + ex.Message)
                Exit Sub
            End Try
            Dim sr As StreamReader = New StreamReader(response.GetResponseStream())
            Dim latestLauncherVersion As String = sr.ReadToEnd()
            sr.Close()

            ' As on load, a missing file leaves Nothing, which matches Case "" and skips the
            ' update.
            Select Case launcherVersion
                Case ""

                Case Else
                    If latestLauncherVersion.Trim() = launcherVersion.Trim() Then
                        MsgBox("Your Launcher is on it's LatestVersion!")
                    Else
                        Try
                            ' Downloaded to "Updater.exe.new" so an existing Updater.exe is
                            ' removed only after the download succeeds.
                            My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "Updater.exe", "Updater.exe.new", "", "", False, 100000, True)
                        Catch ex As WebException
                            MsgBox("Unable to Update: " + ex.Message)
                            Exit Sub
                        End Try
                        If (My.Computer.FileSystem.FileExists("Updater.exe")) Then
                            My.Computer.FileSystem.DeleteFile("Updater.exe")
                        End If
                        My.Computer.FileSystem.MoveFile("Updater.exe.new", "Updater.exe")
                        ' If the rename somehow left no Updater.exe, it is downloaded again but
                        ' not started, and the launcher still closes.
                        If File.Exists("Updater.exe") = True Then
                            Process.Start("Updater.exe")
                        Else
                            My.Computer.Network.DownloadFile(My.Settings.DownloadServer + "Updater.exe", "Updater.exe")
                        End If
                        Me.Close()
                    End If
            End Select
        Else
            MsgBox("Unable to Update due to offlinemode!")
        End If
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        FL.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        SnapshotsTab.Show()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If (My.Computer.FileSystem.FileExists("user.ini")) Then
            My.Computer.FileSystem.DeleteFile("user.ini")
        End If
    End Sub
    ''' <summary>
    ''' Sets the in-memory flag, writes Gold.flg so the next load sees gold status, and shows the
    ''' gold label.
    ''' </summary>
    Private Sub Goldify()
        goldp = 1
        Dim writerV12 As New System.IO.StreamWriter("Gold.flg", False)
        writerV12.Write("This User has Gold. This file should not be shared")
        writerV12.Close()
        Label6.Visible = True
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' InputBox returns "" on cancel, which matches no case, so nothing changes.
        goldcode = InputBox("Gold Code:")
        Select Case goldcode
            Case "GOLD_CODE_PLACEHOLDER"
                Goldify()
                Label6.Text = "GOLD PROFILE (Crack by my dudes)"
            Case "Sample Tester"
                ' The second code unlocks only when the user name box also holds the same text.
                If TBUser.Text = "Sample Tester" Then
                    Goldify()
                    Label6.Text = "GOLD PROFILE (Error Hunter Reward)"
                End If
        End Select
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Process.Start("https://community.example/invite")
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form3.Show()
    End Sub
    Private Sub TabPage1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Panel4.BringToFront()
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Panel3.BringToFront()
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub

    Private Sub LVerNot_Click(sender As Object, e As EventArgs) Handles LVerNot.Click

    End Sub

    ''' <summary>
    ''' Keeps the embedded Skins form the same size as Panel5 as the window resizes.
    ''' </summary>
    Private Sub Form2_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Skins.Size = Panel5.Size
    End Sub

    Private Sub Form2_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate
        ' Skins is the VB default form instance, which My.Forms recreates after it is closed, so
        ' the next activation embeds a fresh instance.
        Skins.Close()
    End Sub

    Private Sub Form2_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Skins.Size = Panel5.Size
        ' Re-embeds Skins on every activation, undoing the close done on deactivation.
        WorkshopOpen()
    End Sub
    'Browser
    Private WithEvents browser As ChromiumWebBrowser

    ''' <summary>
    ''' Builds the designer controls first, because BrowserWeb must exist before the browser is
    ''' added to it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Dim cefSettings = New CefSharp.WinForms.CefSettings()
        ' CefSharp allows Cef.Initialize only once per process, so initialization is skipped while
        ' Form3 is visible.
        If Form3.Visible = True Then
        Else
            Cef.Initialize(cefSettings)
        End If
        browser = New ChromiumWebBrowser("https://launcher.example/qualevex")
        BrowserWeb.Controls.Add(browser)
    End Sub

    ''' <summary>
    ''' Button8 also has Button8_Click, so one click both shows SnapshotsTab and brings BrowserWeb
    ''' to the front.
    ''' </summary>
    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        BrowserWeb.BringToFront()
    End Sub
End Class
