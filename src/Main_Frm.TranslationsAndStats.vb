' Loads the main form's interface text from a language XML file, and keeps a cleanup counter in a
' count.txt file in the application folder. TraductionsAll reads the XML once. It stores message
' strings in the form fields declared here and writes control captions directly, copying some
' captions to paired labels or checkboxes so both show the same text. LoadingStats reads the
' counter from count.txt and shows it after the Trad_Txt_1 prefix, so the prefix is empty until
' TraductionsAll has run. SaveStats writes the counter back to the same file. Both stats routines
' report failures through AlertERROR instead of throwing.
Imports System.Xml
Imports System.IO

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

#Region "Declare Var"
    ''' <summary>
    ''' Each field is filled by TraductionsAll from the element named Trad_ followed by the field
    ''' name, for example Trad_Trad_Txt_3 for Trad_Txt_3. There is no Trad_Txt_2. A field whose
    ''' element is missing from the file keeps its previous value, which is Nothing before the first
    ''' load.
    ''' </summary>
    Dim Trad_Txt_1 As String
    Dim Trad_Txt_3 As String
    Dim Trad_Txt_4 As String
    Dim Trad_Txt_5 As String
    Dim Trad_Txt_6 As String
    Dim Trad_Txt_7 As String
    Dim Trad_Txt_8 As String
    Dim Trad_Txt_9 As String
    Dim Trad_Txt_10 As String
    Dim Trad_Txt_11 As String
    Dim Trad_Txt_12 As String
    Dim Trad_Txt_13 As String
    Dim Trad_Txt_14 As String
    Dim Trad_Txt_15 As String
    Dim Trad_Txt_16 As String
    Dim Trad_Txt_17 As String
    Dim Trad_Txt_18 As String
    Dim Trad_Txt_19 As String
    Dim Trad_Txt_20 As String
    ''' <summary>
    ''' Loaded from the Trad_messageUPDT, Trad_messageUPDTerror, Trad_message, Trad_caption and
    ''' Trad_messageVerifUpdt elements. mmessage is read from the element named Trad_message.
    ''' </summary>
    Dim messageUPDT As String
    Dim messageUPDTerror As String
    Dim mmessage As String
    Dim caption As String
    Dim messageVerifUpdt As String
#End Region

    ''' <summary>
    ''' Declared WithEvents so this partial class can handle their events. TraductionsAll sets their
    ''' captions from the Trad_..._Mnu elements.
    ''' </summary>
    Friend WithEvents VerifyUpdateY_Mnu As System.Windows.Forms.Button
    Friend WithEvents SaveKeyY_Mnu As System.Windows.Forms.Button
    Friend WithEvents ActiveFullVersionY_Mnu As System.Windows.Forms.Button
    Friend WithEvents BuyFullVersionY_Mnu As System.Windows.Forms.Button

#Region "Traductions Panel"
    ''' <summary>
    ''' Errors are not caught here. A missing or unreadable LanguageFile, or malformed XML, throws
    ''' from Create or Read to the caller. Using closes the reader on every exit, including the
    ''' early return below.
    ''' </summary>
    Private Sub TraductionsAll(ByVal LanguageFile As String)

        Using reader As XmlReader = XmlReader.Create(LanguageFile)

            ' Read visits every node in document order. Elements can appear in any order and at
            ' any depth, except where the French early return applies.
            Do While reader.Read()

                ' IsStartElement skips whitespace and comments, then reports whether the reader is
                ' on a start tag. End tags and text nodes are passed over.
                If reader.IsStartElement() Then

                    ' Names are matched exactly and case-sensitively. Unknown elements match no
                    ' case and are ignored, so a language file may carry extra entries. If an
                    ' element appears twice, the later value wins.
                    Select Case reader.Name
                        Case "Trad_Trad_Txt_1"
                            ' ReadString returns the element's text content, or an empty string
                            ' for an empty element. The caption or field then becomes blank rather
                            ' than keeping its old text.
                            Trad_Txt_1 = reader.ReadString()
                        Case "Trad_Trad_Txt_3"
                            Trad_Txt_3 = reader.ReadString()
                        Case "Trad_Trad_Txt_4"
                            Trad_Txt_4 = reader.ReadString()
                        Case "Trad_Trad_Txt_5"
                            Trad_Txt_5 = reader.ReadString()
                        Case "Trad_Trad_Txt_6"
                            Trad_Txt_6 = reader.ReadString()
                        Case "Trad_Trad_Txt_7"
                            Trad_Txt_7 = reader.ReadString()
                        Case "Trad_Trad_Txt_8"
                            Trad_Txt_8 = reader.ReadString()
                            ' The same translated string is also placed in KeySoftSend_Txt as its
                            ' text. Any text already in that box is replaced on every load.
                            KeySoftSend_Txt.Text = Trad_Txt_8
                        Case "Trad_Trad_Txt_9"
                            Trad_Txt_9 = reader.ReadString()
                        Case "Trad_Trad_Txt_10"
                            Trad_Txt_10 = reader.ReadString()
                        Case "Trad_Trad_Txt_11"
                            Trad_Txt_11 = reader.ReadString()
                        Case "Trad_Trad_Txt_12"
                            Trad_Txt_12 = reader.ReadString()
                        Case "Trad_Trad_Txt_13"
                            Trad_Txt_13 = reader.ReadString()
                        Case "Trad_Trad_Txt_14"
                            Trad_Txt_14 = reader.ReadString()
                        Case "Trad_Trad_Txt_15"
                            Trad_Txt_15 = reader.ReadString()
                        Case "Trad_Trad_Txt_16"
                            Trad_Txt_16 = reader.ReadString()
                        Case "Trad_Trad_Txt_17"
                            Trad_Txt_17 = reader.ReadString()
                        Case "Trad_Trad_Txt_18"
                            Trad_Txt_18 = reader.ReadString()
                        Case "Trad_Trad_Txt_19"
                            Trad_Txt_19 = reader.ReadString()
                        Case "Trad_Trad_Txt_20"
                            Trad_Txt_20 = reader.ReadString()

                        Case "Trad_messageUPDT"
                            messageUPDT = reader.ReadString()
                        Case "Trad_messageUPDTerror"
                            messageUPDTerror = reader.ReadString()
                        Case "Trad_message"
                            mmessage = reader.ReadString()
                        Case "Trad_caption"
                            caption = reader.ReadString()
                        Case "Trad_messageVerifUpdt"
                            messageVerifUpdt = reader.ReadString()
                            ' When the French file is being read, loading stops at this element.
                            ' Any elements that come after Trad_messageVerifUpdt in that file are
                            ' never applied, so those controls keep the text they already had.
                            ' Other language files are read to the end.
                            If LanguageFile = App_Dir & FileLangueFR Then
                                Return
                            End If

                        Case "Trad_ToolsTask_Mnu"
                            ' The menu captions come from elements named Trad_ plus the control
                            ' name without the Y. For example, Trad_ToolsTask_Mnu sets
                            ' ToolsTaskY_Mnu.
                            ToolsTaskY_Mnu.Text = reader.ReadString()
                        Case "Trad_ToolsTache_Mnu"
                            ToolsTacheY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsObservateur_Mnu"
                            ToolsObservateurY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsAnalyseur_Mnu"
                            ToolsAnalyseurY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsMonitor_Mnu"
                            ToolsMonitorY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsDevices_Mnu"
                            ToolsDevicesY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsCmd_Mnu"
                            ToolsCmdY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsServices_Mnu"
                            ToolsServicesY_Mnu.Text = reader.ReadString()

                        Case "Trad_ToolsReg_Mnu"
                            ToolsRegY_Mnu.Text = reader.ReadString()
                        Case "Trad_ToolsInfos_Mnu"
                            ToolsInfosY_Mnu.Text = reader.ReadString()

                        Case "Trad_Label3"
                            Label3.Text = reader.ReadString()
                        Case "Trad_Label9"
                            Label9.Text = reader.ReadString()
                        Case "Trad_Label11"
                            Label11.Text = reader.ReadString()
                        Case "Trad_Label5"
                            Label5.Text = reader.ReadString()
                        Case "Trad_Label4"
                            Label4.Text = reader.ReadString()
                        Case "Trad_Label8"
                            Label8.Text = reader.ReadString()
                        Case "Trad_Label2"
                            Label2.Text = reader.ReadString()
                        Case "Trad_Label1"
                            Label1.Text = reader.ReadString()
                        Case "Trad_Label10"
                            Label10.Text = reader.ReadString()
                        Case "Trad_Label6"
                            Label6.Text = reader.ReadString()
                        Case "Trad_Label7"
                            Label7.Text = reader.ReadString()
                        Case "Trad_Label20"
                            Label20.Text = reader.ReadString()
                        Case "Trad_SaveKey_Mnu"
                            ' These four buttons are the WithEvents fields declared above. They
                            ' get their text here like the other controls.
                            SaveKeyY_Mnu.Text = reader.ReadString()
                        Case "Trad_ActiveFullVersion_Mnu"
                            ActiveFullVersionY_Mnu.Text = reader.ReadString()
                        Case "Trad_BuyFullVersion_Mnu"
                            BuyFullVersionY_Mnu.Text = reader.ReadString()
                        Case "Trad_VerifyUpdate_Mnu"
                            VerifyUpdateY_Mnu.Text = reader.ReadString()
                        Case "Trad_Label23"
                            Label23.Text = reader.ReadString()
                        Case "Trad_Label24"
                            Label24.Text = reader.ReadString()
                        Case "Trad_Label25"
                            Label25.Text = reader.ReadString()
                            ' CheckBox11 has no element of its own and always shows the same text
                            ' as Label25.
                            CheckBox11.Text = Label25.Text
                        Case "Trad_Label26"
                            Label26.Text = reader.ReadString()

                        Case "Trad_Label27"
                            Label27.Text = reader.ReadString()
                        Case "Trad_RepTemp_Mnu"
                            ' Each Trad_Rep..._Mnu element supplies one string shared by a
                            ' checkbox and a label: CheckBox1 to CheckBox8 pair with Label12 to
                            ' Label19 in order. Changing one element renames both controls.
                            CheckBox1.Text = reader.ReadString()
                            Label12.Text = CheckBox1.Text
                        Case "Trad_RepRecent_Mnu"
                            CheckBox2.Text = reader.ReadString()
                            Label13.Text = CheckBox2.Text
                        Case "Trad_RepWintemp_Mnu"
                            CheckBox3.Text = reader.ReadString()
                            Label14.Text = CheckBox3.Text
                        Case "Trad_RepPrefetch_Mnu"
                            CheckBox4.Text = reader.ReadString()
                            Label15.Text = CheckBox4.Text
                        Case "Trad_RepChrome_Mnu"
                            CheckBox5.Text = reader.ReadString()
                            Label16.Text = CheckBox5.Text
                        Case "Trad_RepIE_Mnu"
                            CheckBox6.Text = reader.ReadString()
                            Label17.Text = CheckBox6.Text
                        Case "Trad_RepEdge_Mnu"
                            CheckBox7.Text = reader.ReadString()
                            Label18.Text = CheckBox7.Text
                        Case "Trad_RepFirefox_Mnu"
                            CheckBox8.Text = reader.ReadString()
                            Label19.Text = CheckBox8.Text

                        Case "Trad_Toutsystem_Lbl"
                            ' The system and internet select-all labels share one translation. The
                            ' select-none pair below works the same way.
                            Toutsystem_Lbl.Text = reader.ReadString()
                            Toutinternet_Lbl.Text = Toutsystem_Lbl.Text
                        Case "Trad_Aucunsystem_Lbl"
                            Aucunsystem_Lbl.Text = reader.ReadString()
                            Aucuninternet_Lbl.Text = Aucunsystem_Lbl.Text

                        Case "Trad_Label39"
                            ' Here the element named after the label actually feeds the checkbox
                            ' first, and the label copies it. Trad_Label40 does the same for
                            ' CheckBox13 and Label40.
                            CheckBox12.Text = reader.ReadString()
                            Label39.Text = CheckBox12.Text
                        Case "Trad_Label40"
                            CheckBox13.Text = reader.ReadString()
                            Label40.Text = CheckBox13.Text
                    End Select
                End If

            Loop
        End Using
    End Sub
#End Region

#Region "Function StatsCleaner"

    ''' <summary>
    ''' Restores the counter saved by SaveStats. If count.txt does not exist, nothing happens: the
    ''' counter and NbreCtnsupress_Lbl keep their current values.
    ''' </summary>
    Private Sub LoadingStats()

        Try

            If File.Exists(App_Dir & "count.txt") Then
                Using lecteur As New StreamReader(App_Dir & "count.txt")
                    ' The file text is converted to Integer implicitly. Empty or non-numeric text, or
                    ' a value outside the Integer range, throws here and is reported below, leaving
                    ' the previous count in place. Using closes the file either way.
                    CounterSuppress = lecteur.ReadToEnd
                    ' For example, a file holding 42 with Trad_Txt_1 set to Deleted shows "Deleted
                    ' > 42".
                    NbreCtnsupress_Lbl.Text = Trad_Txt_1 & " > " & CounterSuppress.ToString
                End Using
            End If

        Catch ex As Exception

            ' Read and conversion errors are shown to the user rather than thrown, so a bad
            ' count.txt does not stop the caller.
            AlertERROR("LoadingStats", ex.Message)

        End Try

    End Sub


    ''' <summary>
    ''' Creating a StreamWriter on the path overwrites any existing count.txt, or creates it if
    ''' missing. The file then holds only the counter's digits, which is the form LoadingStats
    ''' expects to read back.
    ''' </summary>
    Private Sub SaveStats()

        Try

            Dim writer As StreamWriter
            writer = New StreamWriter(App_Dir & "count.txt")
            ' No newline is written after the number, so the file holds exactly the text that
            ' LoadingStats converts.
            writer.Write(CounterSuppress.ToString)
            writer.Close()

        Catch ex As Exception

            ' Write failures, such as an application folder the process cannot write to, are
            ' reported and swallowed. The file on disk keeps its old content or stays missing.
            AlertERROR("SaveStats", ex.Message)

        End Try

    End Sub

#End Region

End Class
