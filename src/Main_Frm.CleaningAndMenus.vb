' Runs the form's cleaning pass and drives its menus and hover graphics. Start_Clean walks
' Step_Clean from 0 to 15, picks one folder for each checked option, and hands it to
' DataOpen_FilesDir. DataOpen_FilesDir queues files in FilesSuppress_Lst and folders in
' DirectorySuppress_Lst. DataSuppress_Files and then DataSuppress_Directory delete the queued
' entries, and the directory stage moves Step_Clean on and re-enters Start_Clean. Each stage calls
' the next through Invoke, so one run is a single nested call chain that shares Dir_Maintenance,
' ProfilClean and List_Index. The rest swaps paired images on hover and shows one panel per menu.
#Region "Imports"

Imports System.IO
Imports System.Management
Imports Microsoft.VisualBasic.Devices
Imports System.Security.Permissions
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Net.Http
Imports System.IO.Compression
Imports System.Globalization.CultureInfo
Imports System.Resources.ResXResourceReader
Imports System.Reflection.Assembly
#End Region


Partial Public Class Main_Frm
    Inherits Form

#Region "Supression de fichiers"

    '' SUPRESSION Directory

    '' 1 Initialisation
    Private Sub Start_Clean()
        ' Start_Clean is re-entered once per step, either by a skipped case below or at the end of
        ' the deletion chain. Each call handles only the step held in Step_Clean.
        Try
            ' Past step 15 the run is finished. Step_Clean stays above 15 here, so another run
            ' needs it set back to 0 before Start_Clean is called.
            If Step_Clean > 15 Then
                Timegeneration.Stop()
                ' The elapsed time covers every step, because the stopwatch is started only on the
                ' first entry of the run.
                Timeexec_Lbl.Text = Timegeneration.Elapsed.ToString
                Pic1_CleanDir.Enabled = True
                Pic2_CleanDir.Enabled = True
                My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Beep)
                NbreCtnsupress_Lbl.Text = Trad_Txt_4 + " > " + CounterSuppress.ToString
                SaveStats()
                ' VerifySizeval is set to 1 before VerifySizeDir is called, so that call sees the
                ' run as done.
                VerifySizeval = 1
                VerifySizeDir()
                ' Resetting the flag to "0" lets the next run restart the stopwatch and suspend
                ' layout again.
                VerifyTimerStart = "0"
                VerifyStart = 1
                ' This pairs with the SuspendLayout made on the first entry of the run.
                Me.ResumeLayout()
                Exit Sub
            End If
            ' The flag keeps the timer reset and SuspendLayout to the first call of a run, since
            ' Start_Clean is entered again for every step.
            If VerifyTimerStart = "0" Then
                Me.SuspendLayout()
                Timegeneration.Reset()
                Timegeneration.Start()
                VerifyTimerStart = "1"
            End If
            ' Each case either sets Dir_Maintenance and falls through to the Invoke after the
            ' Select, or moves to the next step by recursion. Example: with CheckBox1 unchecked,
            ' step 0 adds 1 and calls Start_Clean, which handles step 1 at once.
            Select Case Step_Clean
                Case 0 ''Temp
                    ' The single-folder steps need both their checkbox and their SizeCheck flag
                    ' equal to 1. Any other SizeCheck value skips the folder.
                    If CheckBox1.Checked = True And SizeCheck1 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("temp")
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 1 ''Recent
                    If CheckBox2.Checked = True And SizeCheck2 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("AppData") + "\Microsoft\Windows\Recent"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 2 ''Windows Temp
                    If CheckBox3.Checked = True And SizeCheck3 = 1 Then
                        Dir_Maintenance = Environment.GetFolderPath(Environment.SpecialFolder.Windows) + "\Temp"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 3 ''Windows Prefetch
                    If CheckBox4.Checked = True And SizeCheck4 = 1 Then
                        Dir_Maintenance = Environment.GetFolderPath(Environment.SpecialFolder.Windows) + "\Prefetch"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 4 ''Chrome Cache
                    ' The per-profile steps (4, 9, 10, 11, 14, 15) are gated only by their
                    ' checkbox and take no SizeCheck flag.
                    If CheckBox5.Checked = True Then
                        If ProfilCountChrome > 0 Then
                            For j As Integer = 1 To 10
                                ' ProfilClean "1" stops the deletion chain and the missing-folder
                                ' branch from advancing Step_Clean, so control comes back to this
                                ' loop after each profile.
                                ProfilClean = "1"
                                ' Profiles 1 to 10 are tried, since their numbers can have gaps;
                                ' a missing one is passed. Example: with "Profile 1" and
                                ' "Profile 3", both are cleaned in the loop, then Default.
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Profile " & j & "\Cache"
                                ' Each call runs the whole queue, delete and retry chain for one
                                ' profile folder before the loop goes on.
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ' Back to "0" for Default. Its chain, started by the Invoke after the
                        ' Select, is the one that advances the step.
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Default\Cache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 5 ''IE Cache
                    If CheckBox6.Checked = True And SizeCheck6 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Windows\INetCache\IE"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 6 ''Edge Cache
                    If CheckBox7.Checked = True And SizeCheck7 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Packages\Microsoft.MicrosoftEdge_8wekyb3d8bbwe\AC\MicrosoftEdge\Cache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 7 ''Firefox Cache
                    If CheckBox8.Checked = True And SizeCheck8 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Mozilla\Firefox\Profiles"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 8
                    ' Step 8 sets no folder and always passes straight to step 9.
                    Step_Clean += 1
                    Start_Clean()
                    Exit Sub
                Case 9 ''Chrome Code
                    If CheckBox9.Checked = True Then
                        If ProfilCountChrome > 0 Then
                            ' The same profile loop as step 4, over the Code Cache folder of
                            ' numbered profiles 1 to 10.
                            For j As Integer = 1 To 10
                                ProfilClean = "1"
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Profile " & j & "\Code Cache"
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Default\Code Cache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 10 ''Edge Code
                    If CheckBox10.Checked = True Then
                        ' Edge profiles are tried only when ProfilCountEdge is above zero.
                        ' Otherwise only the Default folder is cleaned.
                        If ProfilCountEdge > 0 Then
                            For j As Integer = 1 To 10
                                ProfilClean = "1"
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Profile " & j & "\Code Cache"
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Default\Code Cache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 11 ''Edge Cache
                    If CheckBox11.Checked = True Then
                        If ProfilCountEdge > 0 Then
                            For j As Integer = 1 To 10
                                ProfilClean = "1"
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Profile " & j & "\Cache"
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Default\Cache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 12 ''Windows History
                    If CheckBox12.Checked = True And SizeCheck9 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Windows\History"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 13 ''Windows WebCache
                    If CheckBox13.Checked = True And SizeCheck10 = 1 Then
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Windows\WebCache"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 14 ''Chrome IndexedDB  
                    If CheckBox14.Checked = True Then
                        If ProfilCountChrome > 0 Then
                            For j As Integer = 1 To 10
                                ProfilClean = "1"
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Profile " & j & "\IndexedDB"
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Default\IndexedDB"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
                Case 15 ''Edge IndexedDB
                    If CheckBox15.Checked = True Then
                        If ProfilCountEdge > 0 Then
                            For j As Integer = 1 To 10
                                ProfilClean = "1"
                                Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Profile " & j & "\IndexedDB"
                                Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
                            Next
                        End If
                        ProfilClean = "0"
                        Dir_Maintenance = Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Default\IndexedDB"
                    Else
                        Step_Clean += 1
                        Start_Clean()
                        Exit Sub
                    End If
            End Select
            ' Starts the chain for the folder chosen above. The step is advanced deep inside this
            ' chain, so Start_Clean has already been re-entered, and possibly the whole run
            ' finished, before this call returns.
            Invoke(New Open_Files(AddressOf DataOpen_FilesDir))
        Catch ex As Exception
            ' An exception here ends the run at the current step, because nothing after it
            ' advances Step_Clean.
            AlertERROR("Start_Clean", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Queues what lies under Dir_Maintenance, then starts deletion. When the folder is missing and
    ''' ProfilClean is "1", nothing happens, so the calling profile loop simply tries the next
    ''' number.
    ''' </summary>
    Private Sub DataOpen_FilesDir()
        Dim ListoFile() As String
        If Directory.Exists(Dir_Maintenance) Then
            ' This listing sits outside the inner Try, so an error while reading the folder itself
            ' is not reported under "DataOpen_Files".
            ListoFile = Directory.GetFileSystemEntries(Dir_Maintenance)
            Try

                ' Only the first level is read here. Files are queued directly, and each subfolder
                ' is walked by ProcessDirectory before the subfolder itself is queued.
                For Each itm In ListoFile
                    If System.IO.File.Exists(itm) Then
                        FilesSuppress_Lst.Items.Add(itm)

                        '' Appel du traitement de repertoire de dossier
                    ElseIf System.IO.Directory.Exists(itm) Then
                        ' Queuing the folder after ProcessDirectory returns puts nested folders
                        ' ahead of their parents in DirectorySuppress_Lst.
                        Invoke(New Process_Directory(AddressOf ProcessDirectory),
                        New Object() {itm})
                        DirectorySuppress_Lst.Items.Add(itm)
                    End If
                Next
                ' This runs even when both lists are empty. The two delete loops then do nothing,
                ' and the directory stage still advances the step when ProfilClean is "0".
                Invoke(New Suppress_Files(AddressOf DataSuppress_Files))
            Catch ex As Exception
                AlertERROR("DataOpen_Files", ex.Message)

            End Try
        ElseIf ProfilClean = "0" Then
            ' A missing folder has nothing to delete, so its step ends here.
            Step_Clean += 1
            Start_Clean()
        End If
    End Sub


    '' Traitement des repertoires

    Public Sub ProcessDirectory(targetDirectory As String)
        ' Walks depth first: a folder's files are queued, then each subfolder is walked and queued
        ' after its own contents. Example: A holding f1 and subfolder B with f2 gives files f1, f2
        ' and folders B, then A from the caller.
        Try
            Dim fileEntries As String() = Directory.GetFiles(targetDirectory)
            For Each fileName In fileEntries
                FilesSuppress_Lst.Items.Add(fileName)
            Next

            Dim subdirectoryEntries As String() = Directory.GetDirectories(targetDirectory)
            For Each subdirectory In subdirectoryEntries
                ProcessDirectory(subdirectory)
                DirectorySuppress_Lst.Items.Add(subdirectory)
            Next
        Catch ex As Exception
            ' An error stops the walk of this folder only. The caller keeps the entries already
            ' queued and goes on with its next item.
            AlertERROR("ProcessDirectory", ex.Message)
        End Try
    End Sub

    '' 3 Supppression des fichiers

    Private Sub DataSuppress_Files()
        ' Deletes the queued files in list order. The first SecurityException,
        ' UnauthorizedAccessException or IOException sends control to ErrorSuppress_Files, which
        ' uses List_Index to know how far the pass got.
        Try
            For Lf As Integer = 0 To FilesSuppress_Lst.Items.Count - 1

                ' List_Index keeps the index being deleted so that ErrorSuppress_Files can drop
                ' the entry that threw and the ones deleted before it.
                List_Index = Lf
                ' File.Delete raises no error when the file is already gone, so such an entry is
                ' still counted as deleted.
                System.IO.File.Delete(FilesSuppress_Lst.Items(Lf).ToString)
                NbrFileSupp += 1
                NbrFileSuppress_Lbl.Text = NbrFileSupp.ToString
                ' Mise a jour compteur executions
                CounterSuppress += 1
            Next
            ' The list is cleared only after every entry succeeds, so the directory stage always
            ' starts once the file queue is empty.
            FilesSuppress_Lst.Items.Clear()

            Invoke(New Suppress_Directory(AddressOf DataSuppress_Directory))
        Catch ex1 As Security.SecurityException
            Invoke(New ErrSuppress_Files(AddressOf ErrorSuppress_Files))
        Catch ex3 As UnauthorizedAccessException
            Invoke(New ErrSuppress_Files(AddressOf ErrorSuppress_Files))
        Catch ex2 As IO.IOException
            Invoke(New ErrSuppress_Files(AddressOf ErrorSuppress_Files))
        Catch ex As Exception
            ' Any other exception is only reported. The chain stops there, with the queues left as
            ' they are and no step advance.
            AlertERROR("Suppress_Files", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each call counts exactly one failed file, the entry at List_Index, before the remaining
    ''' queue is tried again.
    ''' </summary>
    Private Sub ErrorSuppress_Files()
        Try
            NbrFileSuppNone += 1
            NbrFileSuppNone_Lbl.Text = NbrFileSuppNone
            For Lf As Integer = 0 To List_Index
                FilesSuppress_Lst.Items.RemoveAt(0)
            Next
            FilesSuppress_Lst.Refresh()
            ' The entries before List_Index were deleted in this pass, so they leave the list with
            ' the one that threw, and the pass restarts from index 0 over the files not yet tried.
            ' Example: with 5 queued files and the third locked, the first two are deleted, the
            ' third is counted in NbrFileSuppNone, and the new pass walks the last 2.
            Invoke(New Suppress_Files(AddressOf DataSuppress_Files))
        Catch ex As Exception
            AlertERROR("ErrorSuppress_Files", ex.Message)
        End Try
    End Sub

    '' 4 Supppression des repertoires



    Private Sub DataSuppress_Directory()
        Try
            For Lf As Integer = 0 To DirectorySuppress_Lst.Items.Count - 1
                List_Index = Lf
                ' Recursive delete also removes any files still inside, such as ones added after
                ' the listing.
                System.IO.Directory.Delete(DirectorySuppress_Lst.Items(Lf).ToString, True)
                NbrDirSupp += 1
                NbrDirSuppress_Lbl.Text = NbrDirSupp.ToString
                ' Mise a jour compteur executions
                CounterSuppress += 1
            Next
            DirectorySuppress_Lst.Items.Clear()
            ' Only the Default or single-folder pass advances the step. A numbered-profile pass
            ' returns to the loop in Start_Clean instead.
            If ProfilClean = "0" Then
                Step_Clean += 1
                Start_Clean()
            End If
        Catch ex1 As UnauthorizedAccessException
            ' An UnauthorizedAccessException, ArgumentException or IOException (which includes a
            ' folder not found) on a folder goes to the retry path.
            Invoke(New ErrSuppress_Directory(AddressOf ErrorSuppress_Directory))
        Catch ex2 As ArgumentException
            Invoke(New ErrSuppress_Directory(AddressOf ErrorSuppress_Directory))
        Catch ex3 As IO.IOException
            Invoke(New ErrSuppress_Directory(AddressOf ErrorSuppress_Directory))
        Catch ex As Exception
            ' Other exceptions are only reported. The step is not advanced, so the run stops here.
            AlertERROR("Suppress_Directory", ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Counts one folder that could not be deleted for each call.
    ''' </summary>
    Private Sub ErrorSuppress_Directory()
        Try
            NbrDirSuppNone += 1
            NbrDirSuppNone_Lbl.Text = NbrDirSuppNone
            ' Removes List_Index + 1 entries from the front: the folders deleted in this pass and
            ' the one that failed.
            For Lf As Integer = 0 To List_Index
                DirectorySuppress_Lst.Items.RemoveAt(0)
            Next
            DirectorySuppress_Lst.Refresh()
            ' Same retry as for files: the failing folder and the ones deleted before it leave
            ' DirectorySuppress_Lst, and the list is walked again from index 0.
            Invoke(New Suppress_Directory(AddressOf DataSuppress_Directory))
        Catch ex As Exception
            AlertERROR("ErrorSuppress_Directory", ex.Message)
        End Try
    End Sub

#End Region

#Region "Graphic"

#Region "Buttons"

    ''' <summary>
    ''' Each hover pair places two images over each other. Entering Pic1 hides it and shows Pic2,
    ''' and leaving Pic2 swaps them back, so leave is handled on the second image, not the first.
    ''' The caption label turns orange while hovered.
    ''' </summary>
    Private Sub Pic1_CleanDir_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_CleanDir.MouseEnter
        Pic1_CleanDir.Visible = False
        Pic2_CleanDir.Visible = True
        Label4.ForeColor = Color.DarkOrange
    End Sub

    Private Sub Pic2_CleanDir_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_CleanDir.MouseLeave
        Pic1_CleanDir.Visible = True
        Pic2_CleanDir.Visible = False
        Label4.ForeColor = Color.Black
    End Sub

    Private Sub Pic1_CleanDisk_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_CleanDisk.MouseEnter
        Pic1_CleanDisk.Visible = False
        Pic2_CleanDisk.Visible = True
        Label5.ForeColor = Color.DarkOrange
    End Sub

    Private Sub Pic2_CleanDisk_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_CleanDisk.MouseLeave
        Pic1_CleanDisk.Visible = True
        Pic2_CleanDisk.Visible = False
        Label5.ForeColor = Color.Black
    End Sub

    Private Sub Pic1_Analyser_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_Analyser.MouseEnter
        Pic1_Analyser.Visible = False
        Pic2_Analyser.Visible = True
        Label30.ForeColor = Color.DarkOrange
    End Sub

    Private Sub Pic2_Analyser_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_Analyser.MouseLeave
        Pic1_Analyser.Visible = True
        Pic2_Analyser.Visible = False
        Label30.ForeColor = Color.Black
    End Sub

    Private Sub Pic1_ChromeHistory_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_ChromeHistory.MouseEnter
        Pic1_ChromeHistory.Visible = False
        Pic2_ChromeHistory.Visible = True
        Label31.ForeColor = Color.DarkOrange
    End Sub

    Private Sub Pic2_ChromeHistory_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_ChromeHistory.MouseLeave
        Pic1_ChromeHistory.Visible = True
        Pic2_ChromeHistory.Visible = False
        Label31.ForeColor = Color.Black
    End Sub

    Private Sub Pic1_EdgeHistory_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_EdgeHistory.MouseEnter
        Pic1_EdgeHistory.Visible = False
        Pic2_EdgeHistory.Visible = True
        Label32.ForeColor = Color.DarkOrange
    End Sub

    Private Sub Pic2_EdgeHistory_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_EdgeHistory.MouseLeave
        Pic1_EdgeHistory.Visible = True
        Pic2_EdgeHistory.Visible = False
        Label32.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' For menu buttons the names are reversed: Cleaner2_Btn is the idle image and Cleaner_Btn the
    ''' hovered one, which also takes the click.
    ''' </summary>
    Private Sub Cleaner2_Btn_MouseEnter(sender As Object, e As EventArgs) Handles Cleaner2_Btn.MouseEnter
        Cleaner2_Btn.Visible = False
        Cleaner_Btn.Visible = True
    End Sub

    Private Sub Cleaner_Btn_MouseLeave(sender As Object, e As EventArgs) Handles Cleaner_Btn.MouseLeave
        Cleaner2_Btn.Visible = True
        Cleaner_Btn.Visible = False
    End Sub

    Private Sub ModAdminY2_Mnu_MouseEnter(sender As Object, e As EventArgs) Handles ModAdminY2_Mnu.MouseEnter
        ModAdminY2_Mnu.Visible = False
        ModAdminY_Mnu.Visible = True
    End Sub

    Private Sub ModAdminY_Mnu_MouseLeave(sender As Object, e As EventArgs) Handles ModAdminY_Mnu.MouseLeave
        ModAdminY2_Mnu.Visible = True
        ModAdminY_Mnu.Visible = False
    End Sub

    Private Sub Option2_Btn_MouseEnter(sender As Object, e As EventArgs) Handles Option2_Btn.MouseEnter
        Option2_Btn.Visible = False
        Option_Btn.Visible = True
    End Sub

    Private Sub Option_Btn_MouseLeave(sender As Object, e As EventArgs) Handles Option_Btn.MouseLeave
        Option2_Btn.Visible = True
        Option_Btn.Visible = False
    End Sub

    Private Sub HelpY2_Mnu_MouseEnter(sender As Object, e As EventArgs) Handles HelpY2_Mnu.MouseEnter
        HelpY2_Mnu.Visible = False
        HelpY_Mnu.Visible = True
    End Sub

    Private Sub HelpY_Mnu_MouseLeave(sender As Object, e As EventArgs) Handles HelpY_Mnu.MouseLeave
        HelpY2_Mnu.Visible = True
        HelpY_Mnu.Visible = False
    End Sub

    ''' <summary>
    ''' Moving over the split container puts all four menu buttons back to their idle image,
    ''' whatever leave events were received.
    ''' </summary>
    Private Sub SplitContainer1_MouseMove(sender As Object, e As EventArgs) Handles SplitContainer1.MouseMove
        Cleaner2_Btn.Visible = True
        Cleaner_Btn.Visible = False

        ModAdminY2_Mnu.Visible = True
        ModAdminY_Mnu.Visible = False

        Option2_Btn.Visible = True
        Option_Btn.Visible = False

        HelpY2_Mnu.Visible = True
        HelpY_Mnu.Visible = False
    End Sub

    ''' <summary>
    ''' The history delete buttons swap images on hover with no label highlight.
    ''' </summary>
    Private Sub Pic1_delChromeH_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_delChromeH.MouseEnter
        Pic1_delChromeH.Visible = False
        Pic2_delChromeH.Visible = True
    End Sub

    Private Sub Pic2_delChromeH_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_delChromeH.MouseLeave
        Pic1_delChromeH.Visible = True
        Pic2_delChromeH.Visible = False
    End Sub

    Private Sub Pic1_delEdgeH_MouseEnter(sender As Object, e As EventArgs) Handles Pic1_delEdgeH.MouseEnter
        Pic1_delEdgeH.Visible = False
        Pic2_delEdgeH.Visible = True
    End Sub

    Private Sub Pic2_delEdgeH_MouseLeave(sender As Object, e As EventArgs) Handles Pic2_delEdgeH.MouseLeave
        Pic1_delEdgeH.Visible = True
        Pic2_delEdgeH.Visible = False
    End Sub

#End Region

#Region "MenuClick"


    ''' <summary>
    ''' The admin panel opens only when KeyValue reads "1" after VerifyVersion. KeyValue is cleared
    ''' first, so a value left from an earlier check cannot let it through.
    ''' </summary>
    Private Sub ModAdminY_Mnu_Click(sender As Object, e As EventArgs) Handles ModAdminY_Mnu.Click
        Try
            KeyValue = "0"
            VerifyVersion()
            If KeyValue = "1" Then

                Panel_Btn.Visible = False
                Panel_Selectrep.Visible = False
                Panel_Admin.Visible = True
                ' Each menu shows one panel docked to fill and hides the other three. The red
                ' label marks the active menu: Label23 cleaner, Label24 options, Label26 admin,
                ' Label27 help.
                Panel_Admin.Dock = DockStyle.Fill
                Panel_Help.Visible = False
                Label23.ForeColor = Color.White
                Label24.ForeColor = Color.White
                Label26.ForeColor = Color.Red
                Label27.ForeColor = Color.White
                ' Cleared again so that the next admin click has to pass VerifyVersion anew.
                KeyValue = "0"
            Else
                Dim result = MessageBox.Show(Trad_Txt_16, "Cleaning Privacy", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' Answering Yes opens URLbuyProduct through the shell. Answering No leaves the
                ' current panel as it is.
                If result = DialogResult.Yes Then Process.Start(URLbuyProduct)
            End If
        Catch ex As Exception
            AlertERROR("ModAdmin_Mnu_Click", ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the cleaning panel and marks Label23 red.
    ''' </summary>
    Private Sub Cleaner_Btn_Click(sender As Object, e As EventArgs) Handles Cleaner_Btn.Click

        Panel_Btn.Visible = True
        Panel_Btn.Dock = DockStyle.Fill
        Panel_Selectrep.Visible = False
        Panel_Admin.Visible = False
        Panel_Help.Visible = False
        Label23.ForeColor = Color.Red
        Label24.ForeColor = Color.White
        Label26.ForeColor = Color.White
        Label27.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows the folder selection panel and marks Label24 red.
    ''' </summary>
    Private Sub Option_Btn_Click(sender As Object, e As EventArgs) Handles Option_Btn.Click

        Panel_Btn.Visible = False
        Panel_Selectrep.Visible = True
        Panel_Selectrep.Dock = DockStyle.Fill
        Panel_Admin.Visible = False
        Panel_Help.Visible = False
        Label23.ForeColor = Color.White
        Label24.ForeColor = Color.Red
        Label26.ForeColor = Color.White
        Label27.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Shows the help panel and marks Label27 red.
    ''' </summary>
    Private Sub HelpY_Mnu_Click(sender As Object, e As EventArgs) Handles HelpY_Mnu.Click

        Panel_Btn.Visible = False
        Panel_Selectrep.Visible = False
        Panel_Admin.Visible = False
        Panel_Help.Visible = True
        Panel_Help.Dock = DockStyle.Fill
        Label23.ForeColor = Color.White
        Label24.ForeColor = Color.White
        Label26.ForeColor = Color.White
        Label27.ForeColor = Color.Red
    End Sub

#End Region

#Region "Menu Droit"

    ''' <summary>
    ''' Uses the same KeyValue check as the admin menu. When the check fails, nothing is shown.
    ''' </summary>
    Private Sub AdminModY_Mnu_Click(sender As Object, e As EventArgs) Handles AdminModY_Mnu.Click
        Try
            KeyValue = "0"
            VerifyVersion()
            If KeyValue = "1" Then
                ' Opens the existing desktop folder with this exact name through the shell. The
                ' folder is created only when it is missing and the user answers Yes.
                If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\CleaningPrivacy.{ED7BA470-8E54-465E-825C-99712043E01C}") Then
                    Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\CleaningPrivacy.{ED7BA470-8E54-465E-825C-99712043E01C}")
                Else
                    If MessageBox.Show(Trad_Txt_3, "Admin Mode", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = vbYes Then
                        ' Declining the prompt creates nothing, so the question comes back on the
                        ' next click.
                        System.IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\CleaningPrivacy.{ED7BA470-8E54-465E-825C-99712043E01C}")
                        MessageBox.Show(Trad_Txt_15, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If

                ' KeyValue is reset so that each use runs VerifyVersion again.
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("AdminMod_Mnu_Click", ex.Message)
        End Try

    End Sub

#End Region

#End Region

End Class
