' Stand-in for Windows' Disk Cleanup (cleanmgr.exe), and for the browsers when copied as
' chrome.exe or msedge.exe: it prints which program it was started as and its arguments, and
' appends that line to started.log beside it.
Imports System.IO

Module Cleanmgr

    Sub Main(args As String())
        ' Started by a Windows path such as "\Google\Chrome\Application\chrome.exe", Mono joins it
        ' to the current folder ("/home/\Google\..."): the part from that backslash is where it is.
        Dim program As String = Reflection.Assembly.GetEntryAssembly().Location
        If program.Contains("/\") Then program = program.Substring(program.IndexOf("/\") + 1)
        program = program.Replace("\"c, "/"c)
        Dim line As String = Path.GetFileName(program) & " " & String.Join(" ", args)
        Console.WriteLine(line)
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(program), "started.log"), line & Environment.NewLine)
    End Sub

End Module
