' Decides which cleaning targets can be selected and drives the cleaning, analysis and browser
' history buttons. VerifyDirectoryExist probes each target folder, marks a missing one by setting
' its DirectoryExistN flag to "0" and counts numbered browser profiles; the shared checkbox click
' handler reads those flags so that a missing target cannot be ticked again. Cleaning needs an
' analysis run first, because Pic2_Analyser_Click is the only place in this file that sets Analyse
' to "on". The clean button then resets the counters and starts Start_Clean on its own thread,
' while the history buttons delete History files after a confirmation.
Imports System.Threading
Imports System.IO
Imports System.Security.AccessControl
Imports System.Media


Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

#Region "Variables"

    ''' <summary>
    ''' Holds the worker thread started by the clean button; each click assigns a new thread, and
    ''' both clean buttons are disabled just before, so they cannot start a second one while they
    ''' stay disabled.
    ''' </summary>
    Public ThreadClean As Thread


#End Region


#Region "Verification Folders Exist"


    ''' <summary>
    ''' For every target folder that does not exist, this unchecks its box and sets the matching
    ''' DirectoryExist to "0". An exception skips the remaining checks and is reported through
    ''' AlertERROR.
    ''' </summary>
    Private Sub VerifyDirectoryExist()
        Try

            ' If the environment variable is not set, GetEnvironmentVariable returns Nothing and
            ' Directory.Exists returns False, so the target is treated as missing.
            If Not Directory.Exists(Environment.GetEnvironmentVariable("temp")) Then
                CheckBox1.Checked = False
                DirectoryExist1 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("AppData") & "\Microsoft\Windows\Recent") Then
                CheckBox2.Checked = False
                DirectoryExist2 = "0"
            End If

            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Windows) & "\Temp") Then
                CheckBox3.Checked = False
                DirectoryExist3 = "0"
            End If

            If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Windows) & "\Prefetch") Then
                CheckBox4.Checked = False
                DirectoryExist4 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\Cache") Then
                CheckBox5.Checked = False
                DirectoryExist5 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\INetCache\IE") Then
                CheckBox6.Checked = False
                DirectoryExist6 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Packages\Microsoft.MicrosoftEdge_8wekyb3d8bbwe\AC\MicrosoftEdge\Cache") Then
                CheckBox7.Checked = False
                DirectoryExist7 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Mozilla\Firefox\Profiles") Then
                CheckBox8.Checked = False
                DirectoryExist8 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\Code Cache") Then
                CheckBox9.Checked = False
                DirectoryExist9 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\Code Cache") Then
                CheckBox10.Checked = False
                DirectoryExist10 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\Cache") Then
                CheckBox11.Checked = False
                DirectoryExist11 = "0"
            End If

            ' CheckBox12 is not unticked here, unlike most targets; only the flag is set, and the
            ' shared click handler clears the box when the user ticks it.
            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\History") Then

                DirectoryExist12 = "0"
            End If


            ' This counts the existing numbered folders, not the highest number, so Profile 1 and
            ' Profile 3 with a gap between them add 2; folders above Profile 10 are never counted.
            For i = 1 To 10
                If Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Profile " & i) Then
                    ProfilCountChrome += 1
                End If

            Next

            For i = 1 To 10
                If Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Profile " & i) Then
                    ProfilCountEdge += 1
                End If

            Next

            ' The label shows the numbered profiles plus the default one, so two numbered profiles
            ' display "3"; if the default cache folder is missing, the label keeps its previous
            ' text.
            If DirectoryExist5 <> "0" Then
                ProfilChrome_Lbl.Text = ProfilCountChrome + 1
            End If
            If DirectoryExist11 <> "0" Then
                ProfilEdge_Lbl.Text = ProfilCountEdge + 1
            End If


            ' As with target 12, CheckBox13 stays as it is here and is only cleared on click
            ' through its flag.
            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\WebCache") Then
                DirectoryExist13 = "0"
            End If


            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\IndexedDB") Then
                CheckBox14.Checked = False
                DirectoryExist14 = "0"
            End If

            If Not Directory.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\IndexedDB") Then
                CheckBox15.Checked = False
                DirectoryExist15 = "0"
            End If
        Catch ex As Exception
            AlertERROR("VerifyDirectoryExist", ex.Message)
        End Try
    End Sub

#End Region

#Region "Change Val Cochbox"

    ''' <summary>
    ''' This one handler serves all fifteen boxes. Click fires after the box has already toggled
    ''' Checked, so setting it back to False undoes a tick on a missing target; ticking a target
    ''' whose flag is not "0" passes through unchanged, and unticking is always allowed.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click, CheckBox5.Click, CheckBox6.Click, CheckBox7.Click, CheckBox8.Click, CheckBox9.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click, CheckBox13.Click, CheckBox15.Click, CheckBox14.Click

        ' sender is read late-bound by its Name, so a renamed control would silently fall through
        ' every case.
        Select Case sender.Name

            Case "CheckBox1"

                If DirectoryExist1 = "0" Then
                    CheckBox1.Checked = False
                End If

            Case "CheckBox2"

                If DirectoryExist2 = "0" Then
                    CheckBox2.Checked = False
                End If

            Case "CheckBox3"

                If DirectoryExist3 = "0" Then
                    CheckBox3.Checked = False
                End If

            Case "CheckBox4"

                If DirectoryExist4 = "0" Then
                    CheckBox4.Checked = False
                End If

            Case "CheckBox5"

                If DirectoryExist5 = "0" Then
                    CheckBox5.Checked = False
                End If

            Case "CheckBox6"

                If DirectoryExist6 = "0" Then
                    CheckBox6.Checked = False
                End If

            Case "CheckBox7"

                If DirectoryExist7 = "0" Then
                    CheckBox7.Checked = False
                End If

            Case "CheckBox8"

                If DirectoryExist8 = "0" Then
                    CheckBox8.Checked = False
                End If

            Case "CheckBox9"

                If DirectoryExist9 = "0" Then
                    CheckBox9.Checked = False
                End If

            Case "CheckBox10"

                If DirectoryExist10 = "0" Then
                    CheckBox10.Checked = False
                End If

            Case "CheckBox11"

                If DirectoryExist11 = "0" Then
                    CheckBox11.Checked = False
                End If

            Case "CheckBox12"

                If DirectoryExist12 = "0" Then
                    CheckBox12.Checked = False
                End If


            Case "CheckBox13"

                If DirectoryExist13 = "0" Then
                    CheckBox13.Checked = False
                End If

            Case "CheckBox14"

                If DirectoryExist14 = "0" Then
                    CheckBox14.Checked = False
                End If

            Case "CheckBox15"

                If DirectoryExist15 = "0" Then
                    CheckBox15.Checked = False
                End If

        End Select

    End Sub

#End Region


#Region "Clean dir and subdir"

    Private Sub Pic2_CleanDir_Click(sender As Object, e As EventArgs) Handles Pic2_CleanDir.Click

        ' This blocks cleaning until an analysis has run, since the analyser button is what sets
        ' Analyse to "on".
        If Analyse = "off" Then
            MessageBox.Show(Trad_Txt_17, "CleaningPrivacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Both the labels and the backing counters are zeroed before the worker starts, so the
        ' counts it reports cover only this run.
        Step_Clean = 0
        NbrFileSuppress_Lbl.Text = 0
        NbrDirSuppress_Lbl.Text = 0
        NbrFileSuppNone_Lbl.Text = 0
        NbrDirSuppNone_Lbl.Text = 0
        NbrFileSupp = 0
        NbrDirSupp = 0
        NbrFileSuppNone = 0
        NbrDirSuppNone = 0
        Pic1_CleanDir.Enabled = False
        Pic2_CleanDir.Enabled = False
        SizeCheck1 = 1
        SizeCheck2 = 1
        SizeCheck3 = 1
        SizeCheck4 = 1
        SizeCheck6 = 1
        SizeCheck7 = 1
        SizeCheck8 = 1
        SizeCheck9 = 1
        SizeCheck10 = 1

        VerifySizeval = 0

        Timeexec_Lbl.Text = 0
        ' KeyValue is reset before VerifyVersion runs; if it is still "0" afterwards, every
        ' browser target (boxes 5 to 11, 14 and 15) is unticked, which leaves only the system and
        ' history folders to clean.
        KeyValue = "0"
        VerifyVersion()

        If KeyValue = "0" Then
            CheckBox5.Checked = False
            CheckBox6.Checked = False
            CheckBox7.Checked = False
            CheckBox8.Checked = False
            CheckBox9.Checked = False
            CheckBox10.Checked = False
            CheckBox11.Checked = False
            CheckBox14.Checked = False
            CheckBox15.Checked = False
        End If

        ' The size scan runs on the UI thread and finishes before the worker thread starts, and
        ' only when VerifyStart is 1.
        If VerifyStart = 1 Then
            VerifySizeDir()
        End If
        ' Start_Clean runs off the UI thread so the form stays responsive; this handler does not
        ' re-enable the two clean buttons.
        ThreadClean = New Thread(AddressOf Start_Clean)
        ThreadClean.Start()

    End Sub

#End Region


#Region "Buttons"

    Private Sub Pic2_CleanDisk_Click(sender As Object, e As EventArgs) Handles Pic2_CleanDisk.Click
        Try
            ' This launches the system disk cleanup tool; if it cannot start, for example because
            ' the executable is not found, the error goes to AlertERROR.
            System.Diagnostics.Process.Start("cleanmgr.exe")
        Catch ex As Exception
            AlertERROR("Pic2_CleanDisk_Click", ex.Message)
        End Try
    End Sub

    Private Sub Pic2_Analyser_Click(sender As Object, e As EventArgs) Handles Pic2_Analyser.Click
        ' All fifteen alternate size labels are cleared so that values from an earlier analysis do
        ' not remain beside the new ones.
        SizeLabel1Alt.Text = ""
        SizeLabel2Alt.Text = ""
        SizeLabel3Alt.Text = ""
        SizeLabel4Alt.Text = ""
        SizeLabel5Alt.Text = ""
        SizeLabel6Alt.Text = ""
        SizeLabel7Alt.Text = ""
        SizeLabel8Alt.Text = ""
        SizeLabel9Alt.Text = ""
        SizeLabel10Alt.Text = ""
        SizeLabel11Alt.Text = ""
        SizeLabel12Alt.Text = ""
        SizeLabel13Alt.Text = ""
        SizeLabel14Alt.Text = ""
        SizeLabel15Alt.Text = ""

        ' The scan runs synchronously, the beep signals that it has finished, and Analyse is set
        ' only after it, which then unlocks the clean button.
        VerifySizeval = 0
        VerifySizeDir()
        My.Computer.Audio.PlaySystemSound(SystemSounds.Beep)
        Analyse = "on"
    End Sub


    Private Sub Pic2_ChromeHistory_Click(sender As Object, e As EventArgs) Handles Pic2_ChromeHistory.Click
        ' The browser is launched with a page only if its executable exists under FolderProgram;
        ' otherwise the click does nothing and gives no message.
        If File.Exists(FolderProgram & "Google\Chrome\Application\chrome.exe") Then

            System.Diagnostics.Process.Start(FolderProgram & "Google\Chrome\Application\chrome.exe",
"https://www.vendor.example/cleardatabrowser.html")
        End If
    End Sub


    Private Sub Pic2_EdgeHistory_Click(sender As Object, e As EventArgs) Handles Pic2_EdgeHistory.Click
        If File.Exists(FolderProgram & "Microsoft\Edge\Application\msedge.exe") Then
            System.Diagnostics.Process.Start(FolderProgram & "Microsoft\Edge\Application\msedge.exe",
    "https://www.vendor.example/cleardatabrowser.html")
        End If

    End Sub

    Private Sub Pic2_delChromeH_Click(sender As Object, e As EventArgs) Handles Pic2_delChromeH.Click

        Try

            ' If the default profile has a History file, answering No cancels the whole operation,
            ' numbered profiles included; if the file is missing, Trad_Txt_6 is shown and the
            ' numbered profiles are still processed without asking.
            If File.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\History") Then

                If MessageBox.Show(Trad_Txt_18, Trad_Txt_20, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    File.Delete(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\History")
                Else
                    Exit Sub
                End If
            Else
                MessageBox.Show(Trad_Txt_6)
            End If

            ' Profiles are walked from 1 to 10, the numbers that VerifyDirectoryExist probes, since a
            ' removed profile leaves a gap in the numbers. If a delete throws, for example while the
            ' browser holds the file open, the profiles after it are skipped and the error is reported.
            If ProfilCountChrome > 0 Then
                For i As Integer = 1 To 10
                    If File.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Profile " & i & "\History") Then
                        File.Delete(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Profile " & i & "\History")
                    End If
                Next
            End If

        Catch ex As Exception
            AlertERROR("Pic2_delChromeH_Click", ex.Message)
        End Try

    End Sub

    Private Sub Pic2_delEdgeH_Click(sender As Object, e As EventArgs) Handles Pic2_delEdgeH.Click
        Try

            ' This follows the same flow as the Chrome handler: No on the default profile stops
            ' everything, while a missing default file only shows Trad_Txt_6 before the numbered
            ' profiles are processed.
            If File.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\History") Then

                If MessageBox.Show(Trad_Txt_19, Trad_Txt_20, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    File.Delete(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\History")
                Else
                    Exit Sub
                End If
            Else
                MessageBox.Show(Trad_Txt_6)
            End If

            ' Profiles are walked from 1 to 10, as for Chrome, and a throwing delete stops the loop
            ' and reports the error.
            If ProfilCountEdge > 0 Then
                For i As Integer = 1 To 10
                    If File.Exists(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Profile " & i & "\History") Then
                        File.Delete(Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Profile " & i & "\History")
                    End If
                Next
            End If

        Catch ex As Exception
            AlertERROR("Pic2_delEdgeH_Click", ex.Message)
        End Try
    End Sub

#End Region

End Class
