' Handles a set of menu actions on the main form and measures the disk space held by a fixed list
' of temporary, history and cache folders. The key-backup handler copies two key files from the
' application folder into a folder the user picks. The tool handlers each start one built-in
' Windows utility, and each reports failures to AlertERROR with a label of its own. VerifySizeDir
' walks folder indexes 0 to 14 through the shared counter CntIncre, sizes each folder with the
' recursive DirSize, formats the total with GetSizeName and writes it to one of two label sets
' chosen by VerifySizeval. When the walk reaches the end it resets CntIncre to 0 and sets Analyse
' to "on".
#Region "Imports"

Imports System.IO

#End Region

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

#Region "Variables"

    'Langues
#End Region

#Region "Contrôles"
#End Region

#Region "incruste"
#Region "Sauvegarde_Clée"
    ''' <summary>
    ''' Exports both key files together: nothing is copied unless both exist in App_Dir, and when
    ''' either is missing the user gets the Trad_Txt_13 message instead of the folder dialog.
    ''' </summary>
    Private Sub SaveKeyY_Mnu_Click(sender As Object, e As EventArgs) Handles SaveKeyY_Mnu.Click
        Try
            If System.IO.File.Exists(App_Dir & "key.key") And System.IO.File.Exists(App_Dir & "key1.key") = True Then
                Using folderDlg As New FolderBrowserDialog
                    folderDlg.RootFolder = System.Environment.SpecialFolder.Desktop
                    folderDlg.Description = Trad_Txt_12
                    folderDlg.ShowDialog()
                    ' The dialog result itself is not checked, so cancelling is caught only when
                    ' SelectedPath comes back empty, which ends the handler without copying
                    ' anything and without a message.
                    If String.IsNullOrEmpty(folderDlg.SelectedPath) Then Return
                    ' Earlier copies in the target folder are removed first because File.Copy
                    ' without the overwrite flag throws when the destination exists, which would
                    ' send control to the Catch and skip the success message.
                    If File.Exists(folderDlg.SelectedPath & "\key.key") Then
                        File.Delete(folderDlg.SelectedPath & "\key.key")
                    End If

                    If File.Exists(folderDlg.SelectedPath & "\key1.key") Then
                        File.Delete(folderDlg.SelectedPath & "\key1.key")
                    End If

                    ' If the first copy succeeds and the second throws, key.key stays in the
                    ' target folder and the error is reported through AlertERROR; the first copy
                    ' is not undone.
                    File.Copy(App_Dir & "key.key", folderDlg.SelectedPath & "\key.key")
                    File.Copy(App_Dir & "key1.key", folderDlg.SelectedPath & "\key1.key")
                    MessageBox.Show(Trad_Txt_14, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End Using
            Else
                MessageBox.Show(Trad_Txt_13, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Reports the failure message with a fixed label instead of rethrowing, so the form
            ' stays open after a failed export.
            AlertERROR("SaveKey_Mnu_Click", ex.Message)
        End Try
    End Sub
#End Region

#Region "VerifyUpdate_Mnu"
    Private Sub VerifyUpdateY_Mnu_Click(sender As Object, e As EventArgs) Handles VerifyUpdateY_Mnu.Click
        VerifyUPDT("Ostium", 1)
    End Sub
#End Region

#Region "About_Mnu"
    Private Sub AboutY_Mnu_Click(sender As Object, e As EventArgs) Handles AboutY_Mnu.Click
        Try
            ' Process.Start hands the address to the shell, so it opens in whatever handler the
            ' system associates with web addresses; a failure to launch is reported rather than
            ' thrown.
            Process.Start("https://publisher.example/")
        Catch ex As Exception
            AlertERROR("About_Mnu_Click", ex.Message)
        End Try
    End Sub
#End Region

#Region "Outils"

    ''' <summary>
    ''' Each handler in this region starts one Windows utility by its program name and relies on the
    ''' system path and file associations to resolve it. A missing tool or a declined elevation
    ''' prompt surfaces as an exception, which is reported to AlertERROR with the handler's name.
    ''' </summary>
    Private Sub ToolsTaskY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsTaskY_Mnu.Click
        Try
            Process.Start("taskmgr")
        Catch ex As Exception
            AlertERROR("ToolsTaskY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsTacheY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsTacheY_Mnu.Click
        Try
            ' Names ending in .msc are console snap-in files, which Process.Start opens through
            ' their file association rather than running them as executables.
            Process.Start("Taskschd.msc")
        Catch ex As Exception
            AlertERROR("ToolsTacheY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsObservateurY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsObservateurY_Mnu.Click
        Try
            Process.Start("eventvwr.exe")
        Catch ex As Exception
            AlertERROR("ToolsObservateurY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsAnalyseurY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsAnalyseurY_Mnu.Click
        Try
            Process.Start("perfmon.exe")
        Catch ex As Exception
            AlertERROR("ToolsAnalyseurY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsMonitorY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsMonitorY_Mnu.Click
        Try
            Process.Start("resmon.exe")
        Catch ex As Exception
            AlertERROR("ToolsMonitorY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsDevicesY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsDevicesY_Mnu.Click
        Try
            Process.Start("devmgmt.msc")
        Catch ex As Exception
            AlertERROR("ToolsDevicesY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsCmdY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsCmdY_Mnu.Click
        Try
            Process.Start("cmd")
        Catch ex As Exception
            AlertERROR("ToolsCmdY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsServicesY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsServicesY_Mnu.Click
        Try
            Process.Start("services.msc")
        Catch ex As Exception
            AlertERROR("ToolsServicesY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsRegY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsRegY_Mnu.Click
        Try
            Process.Start("regedit")
        Catch ex As Exception
            AlertERROR("ToolsRegY_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Sub ToolsInfosY_Mnu_Click(sender As Object, e As EventArgs) Handles ToolsInfosY_Mnu.Click
        Try
            Process.Start("msinfo32")
        Catch ex As Exception
            AlertERROR("ToolsInfosY_Mnu_Click", ex.Message)
        End Try
    End Sub

#End Region


#End Region


    ''' <summary>
    ''' Measures each folder in turn and shows its size on the form, starting from the current
    ''' CntIncre rather than from zero so that a retry after a failure continues where the previous
    ''' pass stopped.
    ''' </summary>
    Private Sub VerifySizeDir()
        Dim TempPath As String = ""
        Try
            ' The upper bound is read once when the loop starts, and i and CntIncre both advance
            ' by one per pass, so the Select blocks can key on CntIncre; entered with CntIncre =
            ' 3, the loop covers indexes 3 to 14.
            For i As Integer = CntIncre To 14
                Select Case CntIncre
                    Case 0
                        'Temporaire
                        TempPath = Environment.GetEnvironmentVariable("temp")
                    Case 1
                        'Les récents Windows
                        TempPath = Environment.GetEnvironmentVariable("AppData") & "\Microsoft\Windows\Recent"
                    Case 2

                        'Temporaire Windows
                        TempPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Windows) & "\Temp"
                    Case 3
                        'Prefetch
                        TempPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Windows) & "\Prefetch"
                    Case 4
                        'Cache google
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\Cache"
                    Case 5
                        'Cache IE
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\INetCache\IE"
                    Case 6
                        'Cache Edge
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Packages\Microsoft.MicrosoftEdge_8wekyb3d8bbwe\AC\MicrosoftEdge\Cache"
                    ' Index 7 points at the profiles root rather than at one cache folder, so its
                    ' total covers every profile's files, not only cached ones.
                    Case 7
                        'Cache Firefox
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Mozilla\Firefox\Profiles"
                    Case 8
                        'CodeCache Chrome
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\Code Cache"
                    Case 9
                        'CodeCache MicrosoftEdge
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\Code Cache"
                    Case 10
                        'Cache MicrosoftEdge
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\Cache"
                    Case 11
                        'Historique IE
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\History"
                    Case 12
                        'Windows cache
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\WebCache"
                    Case 13
                        'Windows Index Chrome
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\IndexedDB"
                    Case 14
                        'Windows Index MicrosoftEdge
                        TempPath = System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\IndexedDB"
                End Select

                ' DirSize throws when the folder does not exist or cannot be read, which skips the
                ' label update for this index and sends control to the Catch below.
                Dim folderSize As Long = DirSize(New System.IO.DirectoryInfo(TempPath))
                ' VerifySizeval 0 selects the primary labels and any other value selects the Alt
                ' set, so the same pass can fill either set of labels.
                Select Case CntIncre
                    Case 0
                        If VerifySizeval = 0 Then
                            SizeLabel1.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel1Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 1
                        If VerifySizeval = 0 Then
                            SizeLabel2.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel2Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 2
                        If VerifySizeval = 0 Then
                            SizeLabel3.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel3Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 3
                        If VerifySizeval = 0 Then
                            SizeLabel4.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel4Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 4
                        If VerifySizeval = 0 Then
                            SizeLabel5.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel5Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 5
                        If VerifySizeval = 0 Then
                            SizeLabel6.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel6Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 6
                        If VerifySizeval = 0 Then
                            SizeLabel7.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel7Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 7
                        If VerifySizeval = 0 Then
                            SizeLabel8.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel8Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 8
                        If VerifySizeval = 0 Then
                            SizeLabel9.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel9Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 9
                        If VerifySizeval = 0 Then
                            SizeLabel10.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel10Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 10
                        If VerifySizeval = 0 Then
                            SizeLabel11.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel11Alt.Text = GetSizeName(folderSize)
                        End If
                    ' From index 11 on, the labels are not in index order: 11 and 12 fill
                    ' SizeLabel14 and SizeLabel15, while 13 and 14 fill SizeLabel12 and
                    ' SizeLabel13.
                    Case 11
                        If VerifySizeval = 0 Then
                            SizeLabel14.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel14Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 12
                        If VerifySizeval = 0 Then
                            SizeLabel15.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel15Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 13
                        If VerifySizeval = 0 Then
                            SizeLabel12.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel12Alt.Text = GetSizeName(folderSize)
                        End If
                    Case 14
                        If VerifySizeval = 0 Then
                            SizeLabel13.Text = GetSizeName(folderSize)
                        Else
                            SizeLabel13Alt.Text = GetSizeName(folderSize)
                        End If
                End Select
                CntIncre += 1
            Next
            ' Resetting here makes the next call start from the first folder; Analyse is set only
            ' after a pass reaches the end of the list.
            CntIncre = 0
            Analyse = "on"
        Catch ex As Exception
            ' Skips the folder that failed and recurses to resume at the next index. A failure at
            ' index 14 makes CntIncre 15, so the recursive call runs no iterations and goes
            ' straight to the reset. Each failed folder adds one stack frame.
            CntIncre += 1
            VerifySizeDir()
        End Try
    End Sub

    ''' <summary>
    ''' Définit la taille du dossier
    ''' </summary>
    ''' <param name="d">défini la variable du dossier à vérifier.</param>
    Public Shared Function DirSize(ByVal d As DirectoryInfo) As Long
        ' Adds the lengths of the files in this folder, then the recursive total of each
        ' subfolder, so the result is the byte size of the whole tree. An unreadable subfolder
        ' throws out of the entire call rather than being skipped.
        Dim Size As Long = 0
        ' Add file sizes.

        For Each fi As FileInfo In d.GetFiles
            Size += fi.Length
        Next
        ' Add subdirectory sizes.
        For Each di As DirectoryInfo In d.GetDirectories
            Size += DirSize(di)
        Next
        Return Size
    End Function

    ''' <summary>
    ''' Obtient le nom correct suivant la taille
    ''' </summary>
    Function GetSizeName(ByVal lValue As Long) As String
        ' Turns a byte count into a short text with a unit from octets up to To, dividing by 1024
        ' while the value stays above 1024.
        Dim strRet As String

        ' Espace vide.
        If lValue = 0 Or lValue = 1 Then
            ' Values 0 and 1 take the singular unit and skip the division.
            strRet = lValue.ToString & " octet"
            ' octet.
        ElseIf lValue < 0 Then
            ' A negative count gives an empty string.
            strRet = String.Empty
        Else
            Dim nRet As Double
            Dim nIdent As Integer

            ' Tableau des valeurs.
            Dim strSize() As String = {"octets", "Ko", "Mo", "Go", "To"}
            nRet = CDbl(lValue)
            ' nIdent starts at the array's lower bound, 0, so it points at "octets" until the
            ' first division.
            nIdent = strSize.GetLowerBound(0)

            ' Effectue la conversion.
            While nRet > 1024
                ' The loop test is strictly greater than, so exactly 1024 bytes shows as "1024
                ' octets". 1536 divides once to 1.5 and shows as "1.5 Ko", and 5,000,000 divides
                ' twice to about 4.768 and shows as "4.768 Mo".
                nRet /= 1024
                nIdent += 1
            End While

            ' Rounds to three decimals; String.Format uses the current culture, so the decimal
            ' separator may be a comma.
            strRet = String.Format("{0} {1}", Math.Round(nRet, 3), strSize(nIdent))
            strSize = Nothing
        End If

        Return strRet
    End Function
End Class
