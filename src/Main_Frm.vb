' The main window fills its labels with system details and, on load, picks the interface language
' from the current culture. On load it calls its setup routines in a fixed order, language first
' and system details last; on close it saves the configuration. System details come from a WMI
' query on Win32_OperatingSystem, from Environment and from the registry. Each routine catches its
' own exceptions and passes the routine name and message to AlertERROR, so a failure stops only
' that routine.
Imports System.IO
Imports System.Linq.Expressions
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading

Partial Public Class Main_Frm
    Inherits System.Windows.Forms.Form

    Public DebugAPP As Object = 0                   '' Enable Debug
    ''' <summary>
    ''' Language files are found in the "ctn" folder under the startup path; the file names below
    ''' are appended straight to this path.
    ''' </summary>
    Private App_Dir As String = Application.StartupPath & "\ctn\" '' where file lang is
    ''' <summary>
    ''' The trailing backslash lets a file or folder name be appended directly.
    ''' </summary>
    Public FolderTemp As String = Environment.GetEnvironmentVariable("temp") & "\"
    Public FolderProgram As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & "\"
    Private Timegeneration As New Stopwatch         '' Timer optimiz
    ''' <summary>
    ''' These flags are strings holding "0" or "1" rather than Booleans.
    ''' </summary>
    Private VerifyTimerStart As String = "0"        '' Verify valid timer
    Private VerifyStart As Integer = 0              '' Verif Optimisator
    Private List_Index As Integer = 0               '' Index of the entry being deleted from a list
    Private Step_Clean As Integer = 0               '' Count step for verify start
    Private Dir_Maintenance As String = ""
    Private NbrFileSupp As Integer = 0
    Private NbrDirSupp As Integer = 0
    Private NbrFileSuppNone As Integer = 0
    Private NbrDirSuppNone As Integer = 0
    Private EasterEgg As Integer = 0                ''' Easter egg
    Private CounterSuppress As Integer = 0
    Private VerifySizeval As Integer = 0
    Private KeyValidate As String = ""              'Key
    Private KeyValue As String = "0"                'Key validate
    Private FileLangueFR As String = "tmLang_Fr.xml"    '' file langue
    ''' <summary>
    ''' US and EN name the same English file, so en-US and en-GB load identical translations.
    ''' </summary>
    Private FileLangueUS As String = "tmLang_En.xml"    '' file langue
    Private FileLangueEN As String = "tmLang_En.xml"    '' file langue
    Private FileLangueES As String = "tmLang_Es.xml"    '' file langue
    Private FileLangueDE As String = "tmLang_De.xml"    '' file langue
    ''' <summary>
    ''' Each of the fifteen directory flags starts as "1" and is kept as a string.
    ''' </summary>
    Private DirectoryExist1 As String = "1"     'Store Val_Repertoire
    Private DirectoryExist2 As String = "1"
    Private DirectoryExist3 As String = "1"
    Private DirectoryExist4 As String = "1"
    Private DirectoryExist5 As String = "1"
    Private DirectoryExist6 As String = "1"
    Private DirectoryExist7 As String = "1"
    Private DirectoryExist8 As String = "1"
    Private DirectoryExist9 As String = "1"
    Private DirectoryExist10 As String = "1"
    Private DirectoryExist11 As String = "1"
    Private DirectoryExist12 As String = "1"
    Private DirectoryExist13 As String = "1"
    Private DirectoryExist14 As String = "1"
    Private DirectoryExist15 As String = "1"
    Private CntIncre As Integer = 0
    Private ProfilCountChrome As Integer = 0
    Private ProfilCountEdge As Integer = 0
    Private ProfilClean As String = "0"
    ''' <summary>
    ''' Size checks start at 1, marked ok.
    ''' </summary>
    Private SizeCheck1 As Integer = 1 'ok
    Private SizeCheck2 As Integer = 1 'ok
    Private SizeCheck3 As Integer = 1 'ok
    Private SizeCheck4 As Integer = 1 'ok
    Private SizeCheck6 As Integer = 1 'ok
    Private SizeCheck7 As Integer = 1 'ok
    Private SizeCheck8 As Integer = 1 'ok
    Private SizeCheck9 As Integer = 1 'ok
    Private SizeCheck10 As Integer = 1 'ok
    Private Analyse As String = "off"
    Private URLbuyProduct As String = "https://vendor.example/product/product-key-cleaning_privacy-complet-version/"
    ''' Verifie si update app
    Private ReadOnly updtOnlineFile As String = "https://vendor.example/2x24/sft/updt/updt_cleaningprivacy.html"
    Private ReadOnly WebPageUpdate As String = "https://vendor.example/product/cleaning_privacy/"
    ''' <summary>
    ''' The build number is kept as a string, not as a number.
    ''' </summary>
    Private ReadOnly versionNow As String = "17"                     '' Current build version

    ''' <summary>
    ''' InitializeComponent must run first so the controls exist before Load touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Tous les composants sont initialisés. Code nécessaire à l'initialisation.
    End Sub

    ''' <summary>
    ''' Translation runs before the other routines. InfoSys runs last and appends the version to
    ''' whatever title is current at that point.
    ''' </summary>
    Private Sub Main_Frm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Verify_Lang_Start() '' Verifier si Langue pré définie
        OpnConfig()         '' open config
        Fullversion()       '' Verify version
        VerifyDirectoryExist() '' Verify Directory Exist

        VerifySizeDir()    '' Si tous les dossiers sont pas vide on valide l'analyser
        LoadingStats()
        InfoSys()           '' Get informations system
    End Sub

    ''' <summary>
    ''' Settings are written only when the form closes.
    ''' </summary>
    Private Sub Main_Frm_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        SaveConfig()        '' Save confg
    End Sub

    Private Sub InfoSys()               '' Obtenir les informations sur les systèmes
        Try
            ' TotalVisibleMemorySize is reported in kilobytes, so it is multiplied by 1024 below
            ' to get bytes.
            Dim scope As New Management.ManagementObjectSearcher("SELECT TotalVisibleMemorySize, Caption FROM Win32_OperatingSystem")
            Dim results As Management.ManagementObjectCollection = scope.Get()
            Text += " " & My.Application.Info.Version.ToString

            ' Each returned instance overwrites the same labels, so the last one wins.
            For Each os As Management.ManagementObject In results
                Ram_Lbl.Text = Convert.ToString(os("TotalVisibleMemorySize"))
                ' The label text is parsed back to a number: 8388608 KB times 1024 gives
                ' 8589934592 bytes for GetSizeName to format. An empty value makes Long.Parse
                ' throw, so the remaining labels stay unset and AlertERROR is called.
                Ram_Lbl.Text = GetSizeName(Long.Parse(Ram_Lbl.Text) * 1024)
                ' " RAM" is appended to the formatted size, whose decimal separator is the culture's.
                Ram_Lbl.Text = Ram_Lbl.Text & " RAM"

                OSplateform_Lbl.Text = Convert.ToString(os("Caption"))
            Next

            OSversion_Lbl.Text = Convert.ToString(Environment.OSVersion)

            ' This reports whether the operating system is 64-bit, not the processor.
            If Environment.Is64BitOperatingSystem() = True Then
                Processor_Lbl.Text = "64 bits"
            Else
                Processor_Lbl.Text = "32 bits"
            End If

            ' If the registry value is absent, GetValue returns Nothing and Convert.ToString gives
            ' an empty label.
            Processortype_Lbl.Text = Convert.ToString(Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\CentralProcessor\0\", "ProcessorNameString", Nothing))

        Catch ex As Exception
            ' The routine name is passed so the alert shows where the error came from.
            AlertERROR("InfoSys", ex.Message)
        End Try
    End Sub

    Private Sub Verify_Lang_Start()     '' Verifier si Langue pré définie
        Try
            Dim Lang_App As Globalization.CultureInfo = Globalization.CultureInfo.CurrentCulture
            ' Each culture check is separate and matches only the exact culture name; at most one
            ' of them can be true.
            If Lang_App.Name = "fr-FR" = True Then
                TraductionsAll(App_Dir & FileLangueFR)
            End If
            If Lang_App.Name = "en-US" = True Then
                TraductionsAll(App_Dir & FileLangueUS)
            End If
            If Lang_App.Name = "en-GB" = True Then
                TraductionsAll(App_Dir & FileLangueEN)
            End If
            If Lang_App.Name = "es-ES" = True Then
                TraductionsAll(App_Dir & FileLangueES)
            End If
            If Lang_App.Name = "de-DE" = True Then
                TraductionsAll(App_Dir & FileLangueDE)
            End If
            ' Any other culture, for example fr-CA or de-AT, gets the English file, because only
            ' exact names match above.
            If Lang_App.Name <> "en-US" And Lang_App.Name <> "fr-FR" And Lang_App.Name <> "en-GB" And Lang_App.Name <> "es-ES" And Lang_App.Name <> "de-DE" Then
                TraductionsAll(App_Dir & FileLangueEN)
            End If
        Catch ex As Exception
            ' A missing or unreadable language file ends up here, and the form keeps its designer
            ' text.
            AlertERROR("Verify_Lang_Start", ex.Message)
        End Try
    End Sub

End Class
