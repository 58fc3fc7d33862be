' Stand-in for the game (QualeVex.exe), its updater (Updater.exe) and its snapshots
' (QualeVexsnapshot*.exe): the update server serves copies of this one program under those names.
' It prints which file was started and exits.
Module Program
    Sub Main()
        System.Console.WriteLine("Started " & System.IO.Path.GetFileName(System.Reflection.Assembly.GetEntryAssembly().Location))
    End Sub
End Module
