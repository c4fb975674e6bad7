Imports System.Net
Imports System.Text
Imports System.Security.Cryptography
Imports System.Management
Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    Public NotifERROR As String
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each folder-opening handler follows the same steps. A DirectoryExist value of "0" makes the
    ''' click do nothing. KeyValue is preset to "1" because VerifyVersion overwrites it only on the
    ''' paths that reach its key comparison. The folder opens only if KeyValue is still "1"
    ''' afterwards.
    ''' </summary>
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Try
            If DirectoryExist7 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    ' Process.Start with a folder path opens that folder in the shell. This one is
                    ' a cache folder inside an app package folder under LOCALAPPDATA. A missing
                    ' folder throws, and the Catch logs it.
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Packages\Microsoft.MicrosoftEdge_8wekyb3d8bbwe\AC\MicrosoftEdge\Cache")
                End If
                ' The reset runs whether or not the folder opened, so KeyValue is back at "0"
                ' between checks.
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("Label18_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label19.Click
        Try
            If DirectoryExist8 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    ' This opens the folder that holds every browser profile, not the cache of a
                    ' single profile.
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Mozilla\Firefox\Profiles")
                End If
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("Label19_Click", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' DirectoryExist numbers do not follow label numbers here either. Label38 uses 14, Label39
    ''' uses 12, Label40 uses 13 and Label41 uses 15.
    ''' </summary>
    Private Sub Label38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label38.Click
        Try
            If DirectoryExist14 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Google\Chrome\User Data\Default\IndexedDB")
                End If
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("Label38_Click", ex.Message)
        End Try
    End Sub
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        Try
            If DirectoryExist12 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\History")
                End If
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("Label39_Click", ex.Message)
        End Try
    End Sub
    Private Sub Label40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label40.Click
        Try
            If DirectoryExist13 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Windows\WebCache")
                End If
                KeyValue = "0"
            End If

        Catch ex As Exception
            AlertERROR("Label40_Click", ex.Message)
        End Try
    End Sub
    Private Sub Label41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label41.Click
        Try
            If DirectoryExist15 <> "0" Then
                KeyValue = "1"
                VerifyVersion()
                If KeyValue = "1" Then
                    Call System.Diagnostics.Process.Start(System.Environment.GetEnvironmentVariable("LOCALAPPDATA") & "\Microsoft\Edge\User Data\Default\IndexedDB")
                End If
                KeyValue = "0"
            End If
        Catch ex As Exception
            AlertERROR("Label41_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ticks the system group, which is boxes 1 to 4, 12 and 13. Unlike the internet group, it
    ''' checks no DirectoryExist value first.
    ''' </summary>
    Private Sub Toutsystem_Lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toutsystem_Lbl.Click
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox12.Checked = True
        CheckBox13.Checked = True
    End Sub

    ''' <summary>
    ''' Unticks the same six boxes that Toutsystem_Lbl_Click ticks.
    ''' </summary>
    Private Sub Aucunsystem_Lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aucunsystem_Lbl.Click
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
    End Sub

    ''' <summary>
    ''' Here CheckBox n pairs with DirectoryExist n. A box whose folder flag is "0" is left in its
    ''' current state rather than cleared. Example: with DirectoryExist8 = "0" and CheckBox8 already
    ''' ticked, CheckBox8 stays ticked.
    ''' </summary>
    Private Sub Toutinternet_Lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Toutinternet_Lbl.Click
        If DirectoryExist5 <> "0" Then CheckBox5.Checked = True
        If DirectoryExist6 <> "0" Then CheckBox6.Checked = True
        If DirectoryExist7 <> "0" Then CheckBox7.Checked = True
        If DirectoryExist8 <> "0" Then CheckBox8.Checked = True
        If DirectoryExist9 <> "0" Then CheckBox9.Checked = True
        If DirectoryExist10 <> "0" Then CheckBox10.Checked = True
        If DirectoryExist11 <> "0" Then CheckBox11.Checked = True
        If DirectoryExist14 <> "0" Then CheckBox14.Checked = True
        If DirectoryExist15 <> "0" Then CheckBox15.Checked = True
    End Sub

    ''' <summary>
    ''' Clears the same nine boxes without any folder check. Fullversion enables these nine boxes
    ''' together with the two group labels.
    ''' </summary>
    Private Sub Aucuninternet_Lbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aucuninternet_Lbl.Click
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox14.Checked = False
        CheckBox15.Checked = False
    End Sub

    ''' <summary>
    ''' "Already activated" is decided here only by both key files existing. VerifyVersion is not
    ''' run, so unmatched key files still produce this message. The And operator evaluates both
    ''' File.Exists calls.
    ''' </summary>
    Private Sub BuyFullVersionY_Mnu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyFullVersionY_Mnu.Click
        Try
            If System.IO.File.Exists(App_Dir & "key.key") = True And System.IO.File.Exists(App_Dir & "key1.key") = True Then
                MessageBox.Show(Trad_Txt_11, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return
            End If
            Dim result As DialogResult = MessageBox.Show(Trad_Txt_16, "Cleaning Privacy", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                System.Diagnostics.Process.Start(URLbuyProduct)
            End If
        Catch ex As Exception
            ' The log tag is "BuyFullVersion_Mnu_Click", without the Y in the method name.
            AlertERROR("BuyFullVersion_Mnu_Click", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds an 8-character DES key from the first memory module serial, then decrypts key.key and
    ''' key1.key into temporary plain files. It reads and deletes those files and requires key.key's
    ''' text to equal key1's text followed by the full serial. On a match, KeyValue becomes "1" and
    ''' the online check runs; otherwise KeyValue becomes "0".
    ''' </summary>
    Private Sub VerifyVersion()
        Try
            Dim serialbios As String = ""
            Dim serial2 As String = ""
            Dim serial3 As String = ""
            ' The WMI query lists every memory module. Each serial is appended to Serial_Lst. The
            ' list is cleared only at the end of the Try, so after an exception the earlier
            ' entries remain and Items(0) keeps its old value.
            Dim searcher = New ManagementObjectSearcher("SELECT SerialNumber FROM Win32_PhysicalMemory")
            Dim collection As ManagementObjectCollection = searcher.Get
            For Each InfoAV As ManagementObject In collection
                Serial_Lst.Items.Add(Convert.ToString(InfoAV("SerialNumber")))
            Next
            ' Only the first module's serial is used. With no modules, Items(0) throws and the
            ' Catch logs it.
            Dim SerialN As String = Serial_Lst.Items(0).ToString
            SerialN = Replace(SerialN, " ", "")
            ' Serials shorter than 8 characters fall back to a fixed 8-character key. DES needs
            ' exactly 8 key bytes.
            If SerialN.Length < 8 Then
                serialbios = "8CvBfgD4"
            Else
                Dim serialNum As String = SerialN
                serialbios = serialbios & serialNum.Substring(0, 8)
            End If
            ' DecryptFile writes the plain text to App_Dir & "key", which is read back and then
            ' deleted. File.Delete does not throw when the file is absent.
            If System.IO.File.Exists(App_Dir & "key.key") Then
                DecryptFile(App_Dir & "key.key", App_Dir & "key", serialbios)
                Dim reader3 As New System.IO.StreamReader(App_Dir & "key")
                serial2 = reader3.ReadToEnd()
                reader3.Close()
            End If
            System.IO.File.Delete(App_Dir & "key")
            If System.IO.File.Exists(App_Dir & "key1.key") Then
                DecryptFile(App_Dir & "key1.key", App_Dir & "key1", serialbios)
                Dim reader1 As New System.IO.StreamReader(App_Dir & "key1")
                serial3 = reader1.ReadToEnd()
                reader1.Close()
            End If
            System.IO.File.Delete(App_Dir & "key1")
            ' KeyValidate keeps key1's text before the serial is appended. That text names the
            ' file VerifyKeyValidity downloads.
            KeyValidate = serial3
            ' This comparison uses the whole spaceless serial, not the 8-character prefix.
            ' Example: key1 holds "ABC" and SerialN is "1A2B3C4D5E", so key.key must decrypt to
            ' "ABC1A2B3C4D5E".
            serial3 = serial3 & SerialN
            If serial3 = serial2 Then
                KeyValue = "1"
                VerifyKeyValidity(KeyValidate)
            Else
                KeyValue = "0"
            End If
            Serial_Lst.Items.Clear()
        Catch ex As Exception
            AlertERROR("VerifyVersion", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the internet group only when both key files exist and VerifyVersion sets KeyValue to
    ''' "1". KeyValue is preset to "0" so that a non-matching key leaves it at "0". When the files
    ''' exist but do not match, no control is changed.
    ''' </summary>
    Private Sub Fullversion()
        Try
            If System.IO.File.Exists(App_Dir & "key.key") = True And System.IO.File.Exists(App_Dir & "key1.key") = True Then
                KeyValue = "0"
                VerifyVersion()
                If KeyValue = "1" Then
                    Pic1_CleanDisk.Enabled = True
                    Pic2_CleanDisk.Enabled = True
                    Label5.Enabled = True
                    CheckBox5.Enabled = True
                    CheckBox6.Enabled = True
                    CheckBox7.Enabled = True
                    CheckBox8.Enabled = True
                    CheckBox9.Enabled = True
                    CheckBox10.Enabled = True
                    CheckBox11.Enabled = True
                    CheckBox14.Enabled = True
                    CheckBox15.Enabled = True
                    Toutinternet_Lbl.Enabled = True
                    Aucuninternet_Lbl.Enabled = True
                    Me.Text = "Cleaning Privacy [full version]"
                    ' KeyValue returns to "0" so later handlers start from a known value.
                    KeyValue = "0"
                End If
            Else
                ' Without both key files, the internet boxes are unticked and their group labels
                ' are disabled. The boxes themselves keep their Enabled state.
                CheckBox5.Checked = False
                CheckBox6.Checked = False
                CheckBox7.Checked = False
                CheckBox8.Checked = False
                CheckBox9.Checked = False
                CheckBox10.Checked = False
                CheckBox11.Checked = False
                CheckBox14.Checked = False
                CheckBox15.Checked = False
                Toutinternet_Lbl.Enabled = False
                Aucuninternet_Lbl.Enabled = False
            End If
        Catch ex As Exception
            AlertERROR("Fullversion", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes any stale copy, downloads a text file named after the key into FolderTemp, reads it
    ''' and deletes it. If the content is exactly "OFF", End terminates the program. FolderTemp must
    ''' end with a path separator.
    ''' </summary>
    Private Sub VerifyKeyValidity(ByVal ValidateKey As String)
        ' This Delete sits outside the Try. If it fails, the exception reaches VerifyVersion's
        ' Catch.
        If System.IO.File.Exists(FolderTemp & ValidateKey & ".txt") Then System.IO.File.Delete(FolderTemp & ValidateKey & ".txt")
        Try
            My.Computer.Network.DownloadFile("https://licensing.example/2016/k1/bk/" & ValidateKey & ".txt", FolderTemp & ValidateKey & ".txt")
            Dim reader As New System.IO.StreamReader((FolderTemp & ValidateKey & ".txt"), System.Text.Encoding.Default)
            Dim totalfile As String = reader.ReadToEnd()
            reader.Close()
            If System.IO.File.Exists(FolderTemp & ValidateKey & ".txt") Then System.IO.File.Delete(FolderTemp & ValidateKey & ".txt")
            ' The comparison is exact and case-sensitive, so "off" or "OFF" followed by a line
            ' break does not end the program.
            If totalfile = "OFF" Then
                End
            End If
        Catch ex As WebException
        Catch ex As Exception
        End Try
    End Sub

    Private Sub KeySoftSend_Txt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeySoftSend_Txt.Click
        ' A click clears only the placeholder text Trad_Txt_8. A double-click clears any text.
        If KeySoftSend_Txt.Text = Trad_Txt_8 Then
            KeySoftSend_Txt.Text = ""
        End If
    End Sub

    Private Sub KeySoftSend_Txt_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeySoftSend_Txt.DoubleClick
        KeySoftSend_Txt.Text = ""
    End Sub
    ''' <summary>
    ''' Key and IV are both the bytes of sKey under Encoding.Default. sKey must therefore encode to
    ''' exactly 8 bytes, or setting DES.Key throws and the Catch ends the program. The whole input
    ''' is read in one Read call into a buffer of its full length.
    ''' </summary>
    Private Sub EncryptFile(ByVal sInputFilename As String, ByVal sOutputFilename As String, ByVal sKey As String)
        Try
            Dim fsInput As New System.IO.FileStream(sInputFilename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim fsEncrypted As New System.IO.FileStream(sOutputFilename, IO.FileMode.Create, IO.FileAccess.Write)
            Dim DES As New DESCryptoServiceProvider
            Dim sDesEncrypt As ICryptoTransform
            Dim sDesStream As CryptoStream
            Dim Buffer() As Byte
            DES.Key = Encoding.Default.GetBytes(sKey)
            DES.IV = Encoding.Default.GetBytes(sKey)
            sDesEncrypt = DES.CreateEncryptor()
            sDesStream = New CryptoStream(fsEncrypted, sDesEncrypt, CryptoStreamMode.Write)
            ' CInt of Length - 1 overflows for inputs beyond Integer range. A zero-length file
            ' gives ReDim Buffer(-1), an empty array.
            ReDim Buffer(CInt(fsInput.Length - 1))
            Call fsInput.Read(Buffer, 0, Buffer.Length)
            Call sDesStream.Write(Buffer, 0, Buffer.Length)
            ' Closing the CryptoStream writes the final padded block into fsEncrypted, so it must
            ' come before fsEncrypted.Close.
            Call sDesStream.Close()
            Call fsInput.Close()
            Call fsEncrypted.Close()
        Catch exp As Exception
            ' End terminates the whole program after the message, so callers never see the
            ' failure.
            MessageBox.Show(exp.Message & " Error 1977", "Error 1977", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End Try
    End Sub

    ''' <summary>
    ''' Reverses EncryptFile with the same key and IV derivation. A wrong key or a corrupt file
    ''' makes decryption throw, which shows the message and ends the program. VerifyVersion
    ''' therefore never reaches its mismatch branch for a key file encrypted under another key.
    ''' </summary>
    Private Sub DecryptFile(ByVal sInputFilename As String, ByVal sOutputFilename As String, ByVal sKey As String)
        Try
            Dim DES As New DESCryptoServiceProvider
            DES.Key = Encoding.Default.GetBytes(sKey)
            DES.IV = Encoding.Default.GetBytes(sKey)
            Dim fsread As New System.IO.FileStream(sInputFilename, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Dim desdencrypt As ICryptoTransform = DES.CreateDecryptor()
            Dim cryptostreamDecr As New CryptoStream(fsread, desdencrypt, CryptoStreamMode.Read)
            ' The output is written as text through a StreamWriter, so the decrypted bytes are
            ' decoded and re-encoded rather than copied as they are.
            Dim fsDecrypted As New System.IO.StreamWriter(sOutputFilename)
            fsDecrypted.Write(New System.IO.StreamReader(cryptostreamDecr).ReadToEnd)
            fsDecrypted.Flush()
            fsDecrypted.Close()
        Catch exp As Exception
            MessageBox.Show(exp.Message & " Error 1978", "Error 1978", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End
        End Try
    End Sub
    ''' <summary>
    ''' On each of these menu items, hovering moves the image to the left and leaving moves it back
    ''' to the right.
    ''' </summary>
    Private Sub AboutY_Mnu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutY_Mnu.MouseEnter
        AboutY_Mnu.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub AboutY_Mnu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutY_Mnu.MouseLeave
        AboutY_Mnu.ImageAlign = ContentAlignment.MiddleRight
    End Sub
    Private Sub VerifyUpdateY_Mnu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifyUpdateY_Mnu.MouseEnter
        VerifyUpdateY_Mnu.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub VerifyUpdateY_Mnu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifyUpdateY_Mnu.MouseLeave
        VerifyUpdateY_Mnu.ImageAlign = ContentAlignment.MiddleRight
    End Sub
    Private Sub SaveKeyY_Mnu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveKeyY_Mnu.MouseEnter
        SaveKeyY_Mnu.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub SaveKeyY_Mnu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveKeyY_Mnu.MouseLeave
        SaveKeyY_Mnu.ImageAlign = ContentAlignment.MiddleRight
    End Sub
    Private Sub BuyFullVersionY_Mnu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyFullVersionY_Mnu.MouseEnter
        BuyFullVersionY_Mnu.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub BuyFullVersionY_Mnu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyFullVersionY_Mnu.MouseLeave
        BuyFullVersionY_Mnu.ImageAlign = ContentAlignment.MiddleRight
    End Sub
    Private Sub ActiveFullVersionY_Mnu_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveFullVersionY_Mnu.MouseEnter
        ActiveFullVersionY_Mnu.ImageAlign = ContentAlignment.MiddleLeft
    End Sub

    Private Sub ActiveFullVersionY_Mnu_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActiveFullVersionY_Mnu.MouseLeave
        ActiveFullVersionY_Mnu.ImageAlign = ContentAlignment.MiddleRight
    End Sub


    Private Sub AnnonceUpdate()
        ' The dialog is shown outside the Try. On Yes, Environment.Exit ends the process right
        ' after opening WebPageUpdate. If Process.Start throws, Exit is skipped and the error is
        ' logged instead.
        Dim result As DialogResult = MessageBox.Show(mmessage, caption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Try
            If result = DialogResult.Yes Then
                System.Diagnostics.Process.Start(WebPageUpdate)
                Environment.Exit(0)
            End If
        Catch ex As Exception
            AlertERROR("AnnonceUpdate", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one block to errorFile.log in the executable's folder, which is
    ''' Application.StartupPath, not App_Dir. The block holds a separator, the time, the section tag
    ''' and the message. A dialog is shown only when DebugAPP is 1. The function returns numERROR
    ''' unchanged. If the log cannot be written, the exception goes to the caller.
    ''' </summary>
    Public Function AlertERROR(ByVal numERROR As String, ByVal NotifERROR As String) As String
        Dim messboxerror As String = Trad_Txt_5 & " " & numERROR
        Dim errFil As IO.StreamWriter = IO.File.AppendText(Application.StartupPath & "\errorFile.log")
        ' PadRight on an empty string yields a line of 82 dashes.
        errFil.Write("".PadRight(82, "-"c))
        errFil.WriteLine()
        errFil.Write("Date: [ " & CStr(Date.Now) & " ] | Cleaning Privacy - Main_Frm")
        errFil.WriteLine()
        errFil.Write("Error section [ " & numERROR & " ]")
        errFil.WriteLine()
        ' vbCrLf puts the message on its own line under the heading.
        errFil.Write("Error message:" & vbCrLf & NotifERROR)
        errFil.WriteLine()
        errFil.Write("".PadRight(82, "-"c))
        errFil.WriteLine()
        errFil.Close()
        If DebugAPP = 1 Then MessageBox.Show(messboxerror, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Return numERROR
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if components.Dispose throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
