Imports System.IO

''' <summary>
''' Each test makes the named folders under driver.Root, starts Main_Frm through FormDriver, clicks
''' its controls and checks label texts, the form's fields, or count.txt in the program's ctn
''' folder. FormDriver deletes count.txt and turns every target off before each test, so each saved
''' count starts from nothing. All tests share one collection, so they run one at a time; this
''' matters because FormDriver sets process-wide environment variables and shares one ctn folder.
''' </summary>
Public Class CleanerTests
    ''' <summary>
    ''' AppData points to Root/Roaming, so this is the Recent folder under it.
    ''' </summary>
    Private Const Recent As String = "Roaming/Microsoft/Windows/Recent"

    <Fact>
    Public Sub AnalyseShowsSizesAndMarksAnEmptiedFolder()
        Using driver As New FormDriver("Temp", Recent)
            File.WriteAllText(Path.Combine(driver.Root, Recent, "old.lnk"), "123")
            Dim form = driver.Start()
            ' "123" is three bytes, and the form measures its folders as soon as it starts.
            Assert.Equal("3 octets", form.SizeLabel2.Text)

            File.Delete(Path.Combine(driver.Root, Recent, "old.lnk"))
            ' New Byte(2047) holds 2048 bytes, which the next analysis shows as "2 Ko". The Recent
            ' folder is now empty, so it shows "Nothing to clean" and its SizeCheck2 field drops
            ' to 0.
            File.WriteAllBytes(Path.Combine(driver.Root, "Temp", "big.tmp"), New Byte(2047) {})
            driver.Click(form.Pic2_Analyser)

            Assert.Equal("2 Ko", form.SizeLabel1.Text)
            Assert.Equal("Nothing to clean", form.SizeLabel2.Text)
            Assert.Equal(0, driver.Field("SizeCheck2"))
            Assert.Equal("on", driver.Field("Analyse"))
        End Using
    End Sub

    <Fact>
    Public Sub CleanEmptiesATickedFolderCountsAndSavesTheUsageCount()
        ' Creating Temp/sub also creates Temp, so there are two files and one folder to delete, 3
        ' items in all.
        Using driver As New FormDriver("Temp/sub")
            Dim temp = Path.Combine(driver.Root, "Temp")
            File.WriteAllText(Path.Combine(temp, "a.tmp"), "a")
            File.WriteAllText(Path.Combine(temp, "sub", "b.tmp"), "b")
            Dim form = driver.Start()
            form.CheckBox1.Checked = True
            ' Ticked as the system group's "all" link ticks it, with its folder missing: the step is passed.
            form.CheckBox12.Checked = True
            driver.Click(form.Pic2_Analyser)

            driver.Click(form.Pic2_CleanDir)
            ' Waits up to ten seconds for the clean button to be enabled again, which the test
            ' treats as the end of cleaning.
            driver.WaitFor(Function() form.Pic2_CleanDir.Enabled)

            Assert.Empty(Directory.GetFileSystemEntries(temp))
            Assert.Equal({"2", "1", "0", "0"}, {form.NbrFileSuppress_Lbl.Text, form.NbrDirSuppress_Lbl.Text, form.NbrFileSuppNone_Lbl.Text, form.NbrDirSuppNone_Lbl.Text})
            Assert.NotEqual("0", form.Timeexec_Lbl.Text)
            ' The prefix comes from the English language file; 3 is the two files plus the one
            ' folder.
            Assert.Equal("Cleaning done, total items deleted > 3", form.NbreCtnsupress_Lbl.Text)
            Assert.Equal("3", File.ReadAllText(Path.Combine(FormDriver.AppDir, "count.txt")))
            Assert.Equal("Nothing to clean", form.SizeLabel1Alt.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LockedFilesAndTheirFolderAreCountedOnceAsRemaining()
        Using driver As New FormDriver("Temp/s1", "Temp/s2", "Temp/s3")
            Dim temp = Path.Combine(driver.Root, "Temp")
            ' Five files sit in Temp and one sits in each subfolder. With c.tmp and s2/y locked, 6
            ' files and the folders s1 and s3 are deleted. s2 remains because it still holds y,
            ' and the saved count is 6 + 2 = 8.
            For Each name In {"a.tmp", "b.tmp", "c.tmp", "d.tmp", "e.tmp", "s1/x", "s2/y", "s3/z"}
                File.WriteAllText(Path.Combine(temp, name), name)
            Next
            ' An immutable file can't be deleted, even by root, as a file held open on Windows.
            Dim locked = Path.Combine(temp, "c.tmp") & " " & Path.Combine(temp, "s2", "y")
            Process.Start("chattr", "+i " & locked).WaitForExit()
            Try
                Dim form = driver.Start()
                form.CheckBox1.Checked = True
                driver.Click(form.Pic2_Analyser)

                driver.Click(form.Pic2_CleanDir)
                driver.WaitFor(Function() form.Pic2_CleanDir.Enabled)

                Assert.Equal({"6", "2", "2", "1"}, {form.NbrFileSuppress_Lbl.Text, form.NbrFileSuppNone_Lbl.Text, form.NbrDirSuppress_Lbl.Text, form.NbrDirSuppNone_Lbl.Text})
                Assert.Equal("8", File.ReadAllText(Path.Combine(FormDriver.AppDir, "count.txt")))
            Finally
                ' The flag must be cleared here, or Dispose could not delete Root.
                Process.Start("chattr", "-i " & locked).WaitForExit()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AMissingFoldersBoxCannotBeTickedAndTheLinksTickTheirGroup()
        Using driver As New FormDriver("Temp")
            Dim form = driver.Start()
            ' Only Temp exists, so clicking CheckBox2 leaves it unticked, while CheckBox1 ticks
            ' normally.
            driver.Click(form.CheckBox2)
            driver.Click(form.CheckBox1)
            Assert.Equal({True, False}, {form.CheckBox1.Checked, form.CheckBox2.Checked})

            driver.Click(form.Toutsystem_Lbl)
            ' The "all" link ticks all six boxes in the system group, including those whose
            ' folders are missing.
            Assert.True({form.CheckBox1, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox12, form.CheckBox13}.All(Function(box) box.Checked))
            driver.Click(form.Aucunsystem_Lbl)
            Assert.False({form.CheckBox1, form.CheckBox2, form.CheckBox3, form.CheckBox4, form.CheckBox12, form.CheckBox13}.Any(Function(box) box.Checked))
        End Using
    End Sub

    <Theory>
    <InlineData("Option_Btn", "Panel_Selectrep", "Label24")>
    <InlineData("HelpY_Mnu", "Panel_Help", "Label27")>
    <InlineData("Cleaner_Btn", "Panel_Btn", "Label23")>
    Public Sub AMenuButtonShowsItsPanelAlone(button As String, panel As String, label As String)
        Using driver As New FormDriver("Temp")
            Dim form = driver.Start()
            driver.Click(form.Controls.Find(button, True)(0))
            Dim panels = {"Panel_Btn", "Panel_Selectrep", "Panel_Admin", "Panel_Help"}
            Assert.Equal(panels.Select(Function(name) name = panel), panels.Select(Function(name) form.Controls.Find(name, True)(0).Visible))
            Dim labels = {"Label23", "Label24", "Label26", "Label27"}
            Assert.Equal(labels.Select(Function(name) If(name = label, Color.Red, Color.White)), labels.Select(Function(name) form.Controls.Find(name, True)(0).ForeColor))
        End Using
    End Sub
End Class
