' Stand-in for Windows' Disk Cleanup (cleanmgr.exe), and for the browsers when copied as
' chrome.exe or msedge.exe: it prints which program it was started as and its arguments, and
' appends that line to started.log beside it.
Imports System.IO

Module Cleanmgr

    Sub Main(args As String())
        Dim program As String = Reflection.Assembly.GetEntryAssembly().Location
        Dim line As String = Path.GetFileName(program) & " " & String.Join(" ", args)
        Console.WriteLine(line)
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(program), "started.log"), line & Environment.NewLine)
    End Sub

End Module
