Imports System.IO

''' <summary>
''' The update check and the key activation, answered by the web stand-in that stubs/start.sh
''' starts; STUB_WWW is the folder that it serves the update host's files from.
''' </summary>
Public Class ServerTests
    ''' <summary>
    ''' Shared, so an unset STUB_WWW makes Path.Combine throw in the type initializer and every test
    ''' in the class fails.
    ''' </summary>
    Private Shared ReadOnly VersionFile As String = Path.Combine(Environment.GetEnvironmentVariable("STUB_WWW"), "vendor.example/2x24/sft/updt/updt_cleaningprivacy.html")

    <Theory>
    <InlineData("17", "You have the latest version.")>
    <InlineData("18", "A new version is available. Open its page?")>
    Public Sub VerifyUpdateComparesTheServedVersion(served As String, shown As String)
        ' Answering No keeps the newer-version case from opening a page.
        Using driver As New FormDriver("Temp") With {.Answer = DialogResult.No}
            ' Written before Start so the check reads the served version.
            File.WriteAllText(VersionFile, served)
            Dim form = driver.Start()
            driver.Click(form.VerifyUpdateY_Mnu)
            driver.WaitFor(Function() driver.Messages.Any)
            ' Restored to "17" before asserting, so a failed assert does not leave "18" for later
            ' tests.
            File.WriteAllText(VersionFile, "17")
            Assert.Equal({shown}, driver.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub ATypedKeyIsRefusedAndAnEmptyBoxSendsNothing()
        Using driver As New FormDriver("Temp")
            Dim form = driver.Start()
            form.KeySoftSend_Txt.Text = "ABCD-1234"
            driver.Click(form.ActiveFullVersionY_Mnu)
            driver.WaitFor(Function() driver.Messages.Any)
            Assert.Equal({"This key is not valid."}, driver.Messages)
            ' A refused key leaves no file starting with "key" in the application folder.
            Assert.Empty(Directory.GetFiles(FormDriver.AppDir, "key*"))

            driver.Messages.Clear()
            form.KeySoftSend_Txt.Text = ""
            driver.Click(form.ActiveFullVersionY_Mnu)
            ' No message is expected here, so the wait is limited to 2 seconds.
            driver.WaitFor(Function() driver.Messages.Any, 2)
            Assert.Empty(driver.Messages)
        End Using
    End Sub
End Class
