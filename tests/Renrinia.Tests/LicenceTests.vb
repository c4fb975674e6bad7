Imports System.IO

''' <summary>
''' With no key files, what the full version offers stays closed.
''' </summary>
Public Class LicenceTests
    <Fact>
    Public Sub ATargetsFolderDoesNotOpen()
        Using driver As New FormDriver("Temp", "Local/Microsoft/Windows/History")
            Dim form = driver.Start()
            File.Delete(FormDriver.ErrorLog)
            driver.Click(form.Label12)
            driver.Click(form.Label39)
            ' Each click sets KeyValue "1" before VerifyVersion. Mono opens no folder through the
            ' shell: a folder that the licence let through would end in a logged failure.
            Assert.False(File.Exists(FormDriver.ErrorLog))
        End Using
    End Sub

    <Fact>
    Public Sub AdminModeAsksToBuyAndStaysClosed()
        Using driver As New FormDriver("Temp") With {.Answer = DialogResult.No}
            Dim form = driver.Start()
            driver.Click(form.ModAdminY_Mnu)
            driver.WaitFor(Function() driver.Messages.Any)
            Assert.Equal({"This needs the full version. Open the purchase page?"}, driver.Messages)
            Assert.False(form.Panel_Admin.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub BuyAsksThenGoesToThePurchasePage()
        Using driver As New FormDriver("Temp") With {.Answer = DialogResult.Yes}
            Dim form = driver.Start()
            File.Delete(FormDriver.ErrorLog)
            driver.Click(form.BuyFullVersionY_Mnu)
            Assert.Equal({"This needs the full version. Open the purchase page?"}, driver.Messages)
            ' Mono opens no web page through the shell here; the failure is logged.
            Assert.Contains("Error section [ BuyFullVersion_Mnu_Click ]", File.ReadAllText(FormDriver.ErrorLog))
        End Using
    End Sub

    <Fact>
    Public Sub SaveKeyWithoutKeyFilesSaysSo()
        Using driver As New FormDriver("Temp")
            Dim form = driver.Start()
            driver.Click(form.SaveKeyY_Mnu)
            Assert.Equal({"There are no key files to save."}, driver.Messages)
        End Using
    End Sub
End Class
