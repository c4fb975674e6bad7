Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub StartRestoresTargetsMeasuresAndShowsTheCount()
        Using driver As New FormDriver("Temp", "Local/Microsoft/Windows/History")
            File.WriteAllText(Path.Combine(driver.Root, "Temp", "a.txt"), "12345")
            ' Recent (line 2) is missing, Chrome's cache (line 5) needs the full version, and only
            ' an exact "ON" ticks a box (line 12).
            File.WriteAllLines(Path.Combine(FormDriver.AppDir, "conf.cnf"),
                {"ON", "ON", "OFF", "OFF", "ON", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "on", "ON", "OFF", "OFF"})
            File.WriteAllText(Path.Combine(FormDriver.AppDir, "count.txt"), "12")
            Dim form = driver.Start()

            ' Each CheckBox n reads line n of conf.cnf.
            Assert.Equal({True, False, False, True}, {form.CheckBox1.Checked, form.CheckBox2.Checked, form.CheckBox12.Checked, form.CheckBox13.Checked})
            ' Records that the Recent folder was found absent.
            Assert.Equal("0", driver.Field("DirectoryExist2"))
            Assert.False(form.CheckBox5.Checked)
            Assert.False(form.Toutinternet_Lbl.Enabled)
            Assert.Equal("5 octets", form.SizeLabel1.Text)
            Assert.Equal("Total items deleted > 12", form.NbreCtnsupress_Lbl.Text)

            ' Digits and dots only, so in the default culture the decimal separator is a point.
            Assert.Matches("^[0-9.]+ Go RAM$", form.Ram_Lbl.Text)
            ' "PRETTY_NAME=" is 12 characters long; Substring(12) drops it and Trim strips the
            ' quotes.
            Assert.Equal(File.ReadLines("/etc/os-release").First(Function(line) line.StartsWith("PRETTY_NAME=")).Substring(12).Trim(""""c), form.OSplateform_Lbl.Text)
            Assert.Equal(Environment.OSVersion.ToString, form.OSversion_Lbl.Text)
            Assert.Equal("64 bits", form.Processor_Lbl.Text)
            Assert.Equal(FormDriver.ProcessorName, form.Processortype_Lbl.Text)
            Assert.Matches("^Cleaning Privacy \d+\.\d+\.\d+\.\d+$", form.Text)

            ' In a culture with a decimal comma, the RAM keeps its decimals.
            form.Close()
            driver.Culture = "fr-FR"
            Dim ram = driver.Start().Ram_Lbl.Text
            ' The second field of the MemTotal line, in kilobytes.
            Dim memTotal = CLng(File.ReadLines("/proc/meminfo").First(Function(line) line.StartsWith("MemTotal:")).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(1))
            Assert.EndsWith(" Go RAM", ram)
            ' Kilobytes over 1024 twice give gigabytes: 16384000 kB is 15.625, rounded to 15.63,
            ' which the fr-FR label must show as "15,63".
            Assert.Equal(Math.Round(memTotal / 1024 / 1024, 2), Math.Round(Double.Parse(ram.Replace(" Go RAM", ""), New Globalization.CultureInfo("fr-FR")), 2))
        End Using
    End Sub

    ''' <summary>
    ''' it-IT expects the English texts.
    ''' </summary>
    <Theory>
    <InlineData("fr-FR", "Nettoyer", "Rien à nettoyer")>
    <InlineData("de-DE", "Reinigen", "Nichts zu reinigen")>
    <InlineData("it-IT", "Clean", "Nothing to clean")>
    Public Sub TheCulturePicksTheLanguageFile(culture As String, cleanerLabel As String, emptyFolderText As String)
        Using driver As New FormDriver("Temp") With {.Culture = culture}
            Dim form = driver.Start()
            Assert.Equal(cleanerLabel, form.Label23.Text)
            Assert.Equal(emptyFolderText, form.SizeLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenTargetsAreSavedOnCloseAndRestoredAtTheNextStart()
        Using driver As New FormDriver("Temp", "Roaming/Microsoft/Windows/Recent", "Local/Microsoft/Windows/WebCache")
            Dim form = driver.Start()
            driver.Click(form.Aucunsystem_Lbl)
            driver.Click(form.CheckBox2)
            driver.Click(form.CheckBox13)
            ' Closing the form writes conf.cnf.
            form.Close()
            Assert.Equal({"OFF", "ON", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "OFF", "ON", "OFF", "OFF"},
                         File.ReadAllLines(Path.Combine(FormDriver.AppDir, "conf.cnf")))

            ' A second start reads the saved file back; CheckBox2 now stays ticked because the
            ' Recent folder exists.
            form = driver.Start()
            Assert.Equal({False, True, False, True}, {form.CheckBox1.Checked, form.CheckBox2.Checked, form.CheckBox12.Checked, form.CheckBox13.Checked})
        End Using
    End Sub
End Class
