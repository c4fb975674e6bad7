Imports System.IO
Imports System.Net
Imports System.Management
Imports System.Net.Http

Imports Microsoft.Win32.Registry
Imports Microsoft.Win32

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

#Region "Variables & Class"

    ''' <summary>
    ''' Activates the full version and checks for updates. Activation sends the typed key to a web
    ''' service and accepts it only if the reply body repeats the key exactly. It then builds an
    ''' 8-character encryption key from the first physical memory serial reported by WMI. The key,
    ''' and the key followed by the serial, are written to timestamped plain files, encrypted into
    ''' key1.key and key.key, and the plain files are deleted. VerifyUPDT compares versionNow with
    ''' the text fetched from updtOnlineFile.
    ''' </summary>
    Friend WithEvents Pic1_delChromeH As PictureBox
    Friend WithEvents Pic2_delChromeH As PictureBox
    Friend WithEvents Pic1_delEdgeH As PictureBox
    Friend WithEvents Pic2_delEdgeH As PictureBox
    Private WithEvents Conf_Lst As ListBox


#Region "Events Suppression"

    ''' <summary>
    ''' These delegates let the cleaning chain call its steps through Invoke, and Process_Directory
    ''' carries the folder to walk.
    ''' </summary>
    Public Delegate Sub Suppress_Files()
    Public Delegate Sub Suppress_Directory()

    Public Delegate Sub ErrSuppress_Files()
    Public Delegate Sub ErrSuppress_Directory()

    Public Delegate Sub Open_Files()
    Public Delegate Sub Process_Directory(targetDirectory As String)

#End Region

#End Region

    Private Async Sub ActiveFullVersionY_Mnu_Click(sender As Object, e As EventArgs) Handles ActiveFullVersionY_Mnu.Click
        ' Activation stops only when both key files exist, so with just one present it runs again
        ' and overwrites that file.
        If File.Exists(App_Dir & "key.key") And File.Exists(App_Dir & "key1.key") Then
            MessageBox.Show(Trad_Txt_11, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The suffix is the time digits followed by the culture-formatted date with slashes
        ' removed, which keeps the temporary file names of separate runs apart.
        Dim dateNow As String = TimeString
        Dim dateNowD As String = Date.Today
        dateNowD = Replace(dateNowD, "/", "")
        dateNow = Replace(dateNow, ":", "")
        dateNow = dateNow & dateNowD

        Dim clekey As String = ""
        Dim serialNumber As String = "", KeySoftSend As String

        KeySoftSend = KeySoftSend_Txt.Text
        If KeySoftSend = "" Then Exit Sub

        If File.Exists(FolderTemp & dateNow) Then File.Delete(FolderTemp & dateNow)

        Try

            Dim client As New HttpClient()
            Dim response As HttpResponseMessage = Await client.GetAsync("https://keys.example/2016/k1/" & Uri.EscapeDataString(KeySoftSend) & ".html")
            Dim responseBODY As String = Await response.Content.ReadAsStringAsync()

            ' Any reply that differs from the key, even by a trailing newline, counts as a
            ' rejected key.
            If responseBODY = KeySoftSend Then

                Dim searcher As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT SerialNumber FROM Win32_PhysicalMemory")
                Dim collection As ManagementObjectCollection = searcher.Get()
                For Each drive As ManagementObject In collection
                    Serial_Lst.Items.Add(Convert.ToString(drive("SerialNumber")))
                Next

                ' Only the first listed module's serial is used; if WMI lists none, Items(0)
                ' throws and the general handler reports it.
                serialNumber = Serial_Lst.Items(0).ToString
                serialNumber = Replace(serialNumber, " ", "")
                ' A serial under 8 characters after removing spaces uses the fixed key. Otherwise
                ' its first 8 characters are used, so "ABCD1234XYZ" gives "ABCD1234".
                If serialNumber.Length < 8 Then
                    clekey = "8CvBfgD4"
                Else
                    clekey = clekey & serialNumber.Substring(0, 8)
                End If

                Process.Start("https://keys.example/2016/k1/spk.php?nFiledel=" & Uri.EscapeDataString(KeySoftSend & ".html"))

                Dim sw As New StreamWriter(App_Dir & "key1" & dateNow)
                sw.Write(KeySoftSend)
                sw.Close()

                ' key.key stores the key plus the whole serial, while key1.key stores only the
                ' key.
                KeySoftSend = KeySoftSend & serialNumber
                sw = New StreamWriter(App_Dir & "key" & dateNow)
                sw.Write(KeySoftSend)
                sw.Close()

                ' Both files are encrypted with the same clekey, and the plain files are removed
                ' only after both encryptions succeed.
                EncryptFile(App_Dir & "key" & dateNow, App_Dir & "key.key", clekey)
                EncryptFile(App_Dir & "key1" & dateNow, App_Dir & "key1.key", clekey)
                File.Delete(App_Dir & "key" & dateNow)
                File.Delete(App_Dir & "key1" & dateNow)
                MessageBox.Show(Trad_Txt_10, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(Trad_Txt_9, "Cleaning Privacy", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            Serial_Lst.Items.Clear()
        Catch ex As WebException
            AlertERROR("The key not exist!", ex.Message)
        Catch ex As Exception
            AlertERROR("ActiveFullVersion_Mnu_Click", ex.Message)
        End Try
    End Sub

    Private Async Sub VerifyUPDT(softName As String, annoncE As Integer)
        Dim versionOnline As String

        Try

            Dim client As New HttpClient()
            Dim response As HttpResponseMessage = Await client.GetAsync(updtOnlineFile)
            Dim responseBODY As String = Await response.Content.ReadAsStringAsync()

            versionOnline = responseBODY
            ' Any string difference, older or newer, announces an update. When the versions match,
            ' the message appears only if annoncE is 1.
            If versionNow <> versionOnline Then
                AnnonceUpdate()
            Else
                If annoncE = 1 Then
                    MessageBox.Show(messageUPDT, softName)
                End If
            End If

        Catch ex As Exception
            Call AlertERROR("VerifyUPDT", ex.Message)
        End Try
    End Sub

End Class
