Imports System.IO

''' <summary>
''' Disk Cleanup and the browsers, played by the stand-in cleanmgr.exe that the tests build beside
''' them (Mono looks for a program in the application's folder first), and the browsers' history
''' files.
''' </summary>
Public Class ProgramTests
    ''' <summary>
    ''' The cleanmgr.exe beside the test assembly; the Chrome test copies it as chrome.exe, so a
    ''' launch of "Chrome" writes its started.log into Chrome's folder.
    ''' </summary>
    Private Shared ReadOnly StandIn As String = Path.Combine(Application.StartupPath, "cleanmgr.exe")

    ''' <summary>The lines that the stand-in wrote in folder within the seconds given.</summary>
    Private Shared Function Started(folder As String, Optional seconds As Integer = 10) As String()
        ' Polls every 50 ms until the log appears or the limit passes; with the default 10 seconds
        ' that is at most about 200 checks.
        Dim log = Path.Combine(folder, "started.log")
        Dim clock = Stopwatch.StartNew
        Do Until File.Exists(log) OrElse clock.Elapsed.TotalSeconds > seconds
            Threading.Thread.Sleep(50)
        Loop
        ' Gives the writer time to finish the file once it exists, so a half-written log is not
        ' read.
        Threading.Thread.Sleep(200)
        ' A timeout gives an empty array, so a check for Empty always waits the full limit.
        Return If(File.Exists(log), File.ReadAllLines(log), {})
    End Function

    <Fact>
    Public Sub DiskCleanupStartsCleanmgr()
        Using driver As New FormDriver("Temp")
            ' Removes a log left by an earlier run, which would otherwise satisfy Started at once.
            File.Delete(Path.Combine(Application.StartupPath, "started.log"))
            Dim form = driver.Start()
            driver.Click(form.Pic2_CleanDisk)
            ' The logged line is the program name, a space, then its arguments; the trailing space
            ' shows an empty argument list.
            Assert.Equal({"cleanmgr.exe "}, Started(Application.StartupPath))
        End Using
    End Sub

    <Fact>
    Public Sub ChromeDataOpensTheClearDataPageWhenChromeIsThere()
        Using driver As New FormDriver("Programs/Google/Chrome/Application")
            Dim form = driver.Start()
            Dim chrome = Path.Combine(driver.Root, "Programs/Google/Chrome/Application")
            ' Set after Start, so the clicks below look for Chrome under the test root; the value
            ' ends in a backslash.
            driver.Form.FolderProgram = Path.Combine(driver.Root, "Programs") & "\"
            driver.Click(form.Pic2_ChromeHistory)
            ' With no chrome.exe yet, nothing may start; the 2-second limit keeps this negative
            ' wait short.
            Assert.Empty(Started(chrome, 2))

            ' Now chrome.exe exists, and the same click must launch it with the clear-data page as
            ' its argument.
            File.Copy(StandIn, Path.Combine(chrome, "chrome.exe"))
            driver.Click(form.Pic2_ChromeHistory)
            Assert.Equal({"chrome.exe https://www.vendor.example/cleardatabrowser.html"}, Started(chrome))
        End Using
    End Sub

    <Theory>
    <InlineData("Local/Google/Chrome/User Data", "Pic2_delChromeH", "Delete the Chrome history?")>
    <InlineData("Local/Microsoft/Edge/User Data", "Pic2_delEdgeH", "Delete the Edge history?")>
    Public Sub DeleteHistoryAsksThenDeletesEveryProfilesHistory(userData As String, button As String, question As String)
        ' Profile 2 was removed: the numbers have a gap.
        Dim profiles = {"Default", "Profile 1", "Profile 3"}
        ' FormDriver creates the given folders under its root, here one per profile.
        Using driver As New FormDriver(profiles.Select(Function(profile) Path.Combine(userData, profile)).ToArray)
            Dim histories = profiles.Select(Function(profile) Path.Combine(driver.Root, userData, profile, "History")).ToArray
            For Each history In histories
                File.WriteAllText(history, "visits")
            Next
            Dim form = driver.Start()
            ' Searching with True also looks inside nested containers; index 0 throws if the name
            ' is not found.
            Dim delete = form.Controls.Find(button, True)(0)

            ' Answering No must show the question yet leave every History file in place.
            driver.Answer = DialogResult.No
            driver.Click(delete)
            Assert.Equal({question}, driver.Messages)
            Assert.True(histories.All(AddressOf File.Exists))

            driver.Answer = DialogResult.Yes
            driver.Click(delete)
            ' Profile 3 is cleared too, so deletion does not stop at the gap after Profile 1.
            Assert.False(histories.Any(AddressOf File.Exists))
        End Using
    End Sub

    <Fact>
    Public Sub WithoutADefaultHistoryItSaysSoAndStillClearsTheProfiles()
        ' Default exists but holds no History file.
        Using driver As New FormDriver("Local/Google/Chrome/User Data/Default", "Local/Google/Chrome/User Data/Profile 1")
            Dim history = Path.Combine(driver.Root, "Local/Google/Chrome/User Data/Profile 1/History")
            File.WriteAllText(history, "visits")
            Dim form = driver.Start()
            driver.Click(form.Pic2_delChromeH)
            Assert.Equal({"Nothing to clean"}, driver.Messages)
            Assert.False(File.Exists(history))
        End Using
    End Sub

    <Fact>
    Public Sub AboutsFailureToOpenThePageIsLogged()
        Using driver As New FormDriver("Temp")
            Dim form = driver.Start()
            ' Clearing the log first means only this click's entries are matched.
            File.Delete(FormDriver.ErrorLog)
            ' The pattern needs a non-blank character after "Error message:", so an empty message
            ' fails.
            driver.Click(form.AboutY_Mnu)
            ' Mono opens no web page through the shell here.
            Assert.Matches("Error section \[ About_Mnu_Click \]\s+Error message:\s+\S", File.ReadAllText(FormDriver.ErrorLog))
        End Using
    End Sub
End Class
