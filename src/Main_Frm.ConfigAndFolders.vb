' Manages the form's size labels, its saved check box settings and its folder shortcuts. When a
' size label shows a zero size, its text is swapped for a translated text, and some labels also
' clear a matching SizeCheck counter. OpnConfig and SaveConfig read and write conf.cnf in App_Dir
' as fifteen ON or OFF lines, one per check box in the same order, so both must keep that order.
' Each label click handler opens one folder in the shell, gated by its DirectoryExist flag and by
' the shared KeyValue flag, which is set before VerifyVersion runs and read after it.
Imports System.Environment
Imports System.IO
Partial Public Class Main_Frm
    Inherits Form

    ''' <summary>
    ''' One handler serves all thirty size labels, and it acts only when the new text is exactly "0
    ''' octet" or "0". Setting a label's text inside the handler raises TextChanged again, but that
    ''' second call reaches Exit Sub at once as long as the replacement text is neither zero form.
    ''' </summary>
    Private Sub SizeLabels_TextChanged(sender As Object, e As EventArgs) Handles SizeLabel1.TextChanged, SizeLabel1Alt.TextChanged, SizeLabel2.TextChanged, SizeLabel2Alt.TextChanged, SizeLabel3.TextChanged, SizeLabel3Alt.TextChanged, SizeLabel4.TextChanged, SizeLabel4Alt.TextChanged, SizeLabel5.TextChanged, SizeLabel5Alt.TextChanged, SizeLabel6.TextChanged, SizeLabel6Alt.TextChanged, SizeLabel7.TextChanged, SizeLabel7Alt.TextChanged, SizeLabel8.TextChanged, SizeLabel8Alt.TextChanged, SizeLabel9.TextChanged, SizeLabel9Alt.TextChanged, SizeLabel10.TextChanged, SizeLabel10Alt.TextChanged, SizeLabel11.TextChanged, SizeLabel11Alt.TextChanged, SizeLabel12.TextChanged, SizeLabel12Alt.TextChanged, SizeLabel13.TextChanged, SizeLabel13Alt.TextChanged, SizeLabel14.TextChanged, SizeLabel14Alt.TextChanged, SizeLabel15.TextChanged, SizeLabel15Alt.TextChanged
        Dim VTxT As String
        ' "0 octet" takes Trad_Txt_6 and a bare "0" takes Trad_Txt_7. For example, SizeLabel3
        ' changing to "0" gets the text Trad_Txt_7 and sets SizeCheck3 to 0.
        If sender.Text = "0 octet" Then
            VTxT = Trad_Txt_6
        ElseIf sender.Text = "0" Then
            VTxT = Trad_Txt_7
        Else
            Exit Sub
        End If
        ' sender is typed Object, so Text and Name are resolved late at run time. Dispatch goes by
        ' the Name string, so renaming a label in the designer makes the handler skip it without
        ' any error.
        Select Case CStr(sender.Name)
            Case "SizeLabel1"
                ' This test repeats the zero check above, so it always holds here. Only labels 1
                ' to 4, 6 to 8, 14 and 15 clear a counter.
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck1 = 0
                SizeLabel1.Text = VTxT
            Case "SizeLabel2"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck2 = 0
                SizeLabel2.Text = VTxT
            Case "SizeLabel3"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck3 = 0
                SizeLabel3.Text = VTxT
            Case "SizeLabel4"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck4 = 0
                SizeLabel4.Text = VTxT
            Case "SizeLabel5"
                ' SizeLabel5, SizeLabel9 to SizeLabel13 and every Alt label only get their text
                ' replaced, and no SizeCheck value changes.
                SizeLabel5.Text = VTxT
            Case "SizeLabel6"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck6 = 0
                SizeLabel6.Text = VTxT
            Case "SizeLabel7"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck7 = 0
                SizeLabel7.Text = VTxT
            Case "SizeLabel8"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck8 = 0
                SizeLabel8.Text = VTxT
            Case "SizeLabel9"
                SizeLabel9.Text = VTxT
            Case "SizeLabel10"
                SizeLabel10.Text = VTxT
            Case "SizeLabel11"
                SizeLabel11.Text = VTxT
            Case "SizeLabel12"
                SizeLabel12.Text = VTxT
            Case "SizeLabel13"
                SizeLabel13.Text = VTxT
            Case "SizeLabel14"
                ' Counter numbers stop following label numbers here: SizeLabel14 clears SizeCheck9
                ' and SizeLabel15 clears SizeCheck10.
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck9 = 0
                SizeLabel14.Text = VTxT
            Case "SizeLabel15"
                If sender.Text = "0 octet" Or sender.Text = "0" Then SizeCheck10 = 0
                SizeLabel15.Text = VTxT
            Case "SizeLabel1Alt"
                SizeLabel1Alt.Text = VTxT
            Case "SizeLabel2Alt"
                SizeLabel2Alt.Text = VTxT
            Case "SizeLabel3Alt"
                SizeLabel3Alt.Text = VTxT
            Case "SizeLabel4Alt"
                SizeLabel4Alt.Text = VTxT
            Case "SizeLabel5Alt"
                SizeLabel5Alt.Text = VTxT
            Case "SizeLabel6Alt"
                SizeLabel6Alt.Text = VTxT
            Case "SizeLabel7Alt"
                SizeLabel7Alt.Text = VTxT
            Case "SizeLabel8Alt"
                SizeLabel8Alt.Text = VTxT
            Case "SizeLabel9Alt"
                SizeLabel9Alt.Text = VTxT
            Case "SizeLabel10Alt"
                SizeLabel10Alt.Text = VTxT
            Case "SizeLabel11Alt"
                SizeLabel11Alt.Text = VTxT
            Case "SizeLabel12Alt"
                SizeLabel12Alt.Text = VTxT
            Case "SizeLabel13Alt"
                SizeLabel13Alt.Text = VTxT
            Case "SizeLabel14Alt"
                SizeLabel14Alt.Text = VTxT
            Case "SizeLabel15Alt"
                SizeLabel15Alt.Text = VTxT
        End Select
    End Sub
    ''' <summary>
    ''' Lines are appended to Conf_Lst, not swapped in, so indexes 0 to 14 match the file's first
    ''' fifteen lines only when the list starts empty. A file with fewer than fifteen lines throws
    ''' at the first missing index, after the earlier boxes have already been set.
    ''' </summary>
    Private Sub OpnConfig()
        Try
            Conf_Lst.Items.AddRange(File.ReadAllLines(App_Dir + "conf.cnf"))
            ' Any line other than exactly "ON", such as "OFF" or a blank line, leaves its box
            ' unchecked.
            If Conf_Lst.Items.Item(0).ToString = "ON" Then CheckBox1.Checked = True Else CheckBox1.Checked = False
            If Conf_Lst.Items.Item(1).ToString = "ON" Then CheckBox2.Checked = True Else CheckBox2.Checked = False
            If Conf_Lst.Items.Item(2).ToString = "ON" Then CheckBox3.Checked = True Else CheckBox3.Checked = False
            If Conf_Lst.Items.Item(3).ToString = "ON" Then CheckBox4.Checked = True Else CheckBox4.Checked = False
            If Conf_Lst.Items.Item(4).ToString = "ON" Then CheckBox5.Checked = True Else CheckBox5.Checked = False
            If Conf_Lst.Items.Item(5).ToString = "ON" Then CheckBox6.Checked = True Else CheckBox6.Checked = False
            If Conf_Lst.Items.Item(6).ToString = "ON" Then CheckBox7.Checked = True Else CheckBox7.Checked = False
            If Conf_Lst.Items.Item(7).ToString = "ON" Then CheckBox8.Checked = True Else CheckBox8.Checked = False
            If Conf_Lst.Items.Item(8).ToString = "ON" Then CheckBox9.Checked = True Else CheckBox9.Checked = False
            If Conf_Lst.Items.Item(9).ToString = "ON" Then CheckBox10.Checked = True Else CheckBox10.Checked = False
            If Conf_Lst.Items.Item(10).ToString = "ON" Then CheckBox11.Checked = True Else CheckBox11.Checked = False
            If Conf_Lst.Items.Item(11).ToString = "ON" Then CheckBox12.Checked = True Else CheckBox12.Checked = False
            If Conf_Lst.Items.Item(12).ToString = "ON" Then CheckBox13.Checked = True Else CheckBox13.Checked = False
            If Conf_Lst.Items.Item(13).ToString = "ON" Then CheckBox14.Checked = True Else CheckBox14.Checked = False
            If Conf_Lst.Items.Item(14).ToString = "ON" Then CheckBox15.Checked = True Else CheckBox15.Checked = False

        Catch ex As Exception
            ' AlertERROR gets the method name and the exception text, so a missing or short
            ' conf.cnf is reported rather than stopping the form.
            AlertERROR("OpnConfig", ex.Message)
        End Try
    End Sub
    Private Sub SaveConfig()
        Try
            ' Opening the writer this way replaces any existing conf.cnf. Each box then writes ON
            ' or OFF plus a line break, which gives the fifteen-line layout that OpnConfig reads
            ' back by index.
            Dim _ConfEcr As New System.IO.StreamWriter(App_Dir + "conf.cnf")
            If CheckBox1.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox2.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox3.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox4.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox5.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox6.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox7.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox8.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox9.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox10.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox11.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox12.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox13.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox14.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            If CheckBox15.Checked = True Then _ConfEcr.Write("ON") Else _ConfEcr.Write("OFF")
            _ConfEcr.WriteLine()
            ' Close flushes the buffered text to disk. Without it, the file could be left empty or
            ' partly written.
            _ConfEcr.Close()
        Catch ex As Exception
            AlertERROR("SaveConfig", ex.Message)
        End Try
    End Sub
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Try
            ' A DirectoryExist1 of "0" turns the click into a no-op. KeyValue is set to "1" before
            ' VerifyVersion, and the folder opens only if it is still "1" afterwards.
            If Not DirectoryExist1 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' The per-user TEMP folder is taken from the environment. If that variable is
                    ' missing, Process.Start fails and the catch reports the error through
                    ' AlertERROR.
                    Process.Start(GetEnvironmentVariable("temp"))
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label12_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as Label12_Click but gated by DirectoryExist2. KeyValue goes back to "0" after
    ''' every attempt, so each click starts from a known state.
    ''' </summary>
    Private Sub Label13_Click(sender As Object, e As EventArgs) Handles Label13.Click
        Try
            If Not DirectoryExist2 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' AppData points to the roaming profile, and the Recent folder under it holds
                    ' the Windows recent-items shortcuts.
                    Process.Start(GetEnvironmentVariable("AppData") + "\Microsoft\Windows\Recent")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label13_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label14_Click(sender As Object, e As EventArgs) Handles Label14.Click
        Try
            If Not DirectoryExist3 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' GetFolderPath(SpecialFolder.Windows) returns the Windows directory, so this
                    ' opens the machine-wide Temp folder, not the per-user one from Label12.
                    Process.Start(GetFolderPath(SpecialFolder.Windows) + "\Temp")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label14_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        Try
            If Not DirectoryExist4 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' Opens the Prefetch folder under the Windows directory, gated by
                    ' DirectoryExist4.
                    Process.Start(GetFolderPath(SpecialFolder.Windows) + "\Prefetch")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label15_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Try
            If Not DirectoryExist5 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' The path is built from LOCALAPPDATA and names only the Default browser
                    ' profile. Other profiles are not reached by this shortcut.
                    Process.Start(Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Default\Cache")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label16_Click", ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The DirectoryExist numbers do not follow the label numbers. Label21 uses DirectoryExist9,
    ''' Label22 uses DirectoryExist10 and Label25 uses DirectoryExist11.
    ''' </summary>
    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click
        Try
            If Not DirectoryExist9 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' Opens the code cache folder next to the cache folder that Label16 opens, but
                    ' it is gated by DirectoryExist9 rather than by a flag numbered after the
                    ' label.
                    Process.Start(Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Google\Chrome\User Data\Default\Code Cache")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label21_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label25_Click(sender As Object, e As EventArgs) Handles Label25.Click
        Try
            If Not DirectoryExist11 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' Opens a second browser's Default profile cache under LOCALAPPDATA, gated by
                    ' DirectoryExist11.
                    Process.Start(Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Default\Cache")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label25_Click", ex.Message)
        End Try
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Try
            If Not DirectoryExist10 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' Opens that same browser's code cache, gated by DirectoryExist10, so Label22
                    ' and Label25 use their flags in reverse numeric order.
                    Process.Start(Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Edge\User Data\Default\Code Cache")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label22_Click", ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Label17 follows the label-to-flag order of Label12 to Label16 and uses DirectoryExist6.
    ''' </summary>
    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click
        Try
            If Not DirectoryExist6 = "0" Then
                KeyValue = "1" : VerifyVersion()
                If KeyValue = "1" Then
                    ' Opens the IE subfolder of INetCache under LOCALAPPDATA. The folder must
                    ' already exist, or Process.Start fails into the catch.
                    Process.Start(Environment.GetEnvironmentVariable("LOCALAPPDATA") + "\Microsoft\Windows\INetCache\IE")
                End If : KeyValue = "0" 'éeinitialisation
            End If
        Catch ex As Exception
            AlertERROR("Label17_Click", ex.Message)
        End Try
    End Sub
End Class
