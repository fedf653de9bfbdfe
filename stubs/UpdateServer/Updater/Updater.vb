' Stand-in for DISCo's Update.exe: instead of updating anything it appends a line with the time
' to update-ran.txt beside itself, so a run can see that Software Update started it.
Imports System.IO

Module Updater
    Sub Main()
        ' DISCo starts it by a Windows path (dir & "\Update.exe"); under Mono the backslashes
        ' stay in the path, so they are made separators before taking the folder.
        Dim folder As String = Path.GetDirectoryName(GetType(Updater).Assembly.Location.Replace("\"c, "/"c))
        File.AppendAllText(Path.Combine(folder, "update-ran.txt"), "Update ran " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & Environment.NewLine)
    End Sub
End Module
