Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Makes Main_Frm as the program does, with the user folders that it reads (temp, AppData,
''' LOCALAPPDATA) in a new folder of their own, and answers the message boxes that it opens.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath, Path.GetRandomFileName)
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public Culture As String = "en-US"
    Public Form As Main_Frm
    Private WithEvents DialogWatch As New Timer With {.Interval = 20}

    Public Shared ReadOnly AppDir As String = Path.Combine(Application.StartupPath, "ctn")
    Public Shared ReadOnly ErrorLog As String = Path.Combine(Application.StartupPath, "errorFile.log")
    Public Const ProcessorName As String = "Test processor"

    Shared Sub New()
        ' Windows names the processor in its registry; Mono reads HKLM from files under
        ' MONO_REGISTRY_PATH.
        Dim registry = Path.Combine(Path.GetTempPath, Path.GetRandomFileName)
        Dim processor = Directory.CreateDirectory(Path.Combine(registry, "LocalMachine/hardware/description/system/centralprocessor/0"))
        File.WriteAllText(Path.Combine(processor.FullName, "values.xml"), $"<values><value name=""ProcessorNameString"" type=""string"">{ProcessorName}</value></values>")
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", registry)
    End Sub

    ''' <param name="folders">folders to make under Root, such as "Local/Microsoft/Windows/History"</param>
    Public Sub New(ParamArray folders As String())
        Environment.SetEnvironmentVariable("temp", Path.Combine(Root, "Temp"))
        Environment.SetEnvironmentVariable("AppData", Path.Combine(Root, "Roaming"))
        Environment.SetEnvironmentVariable("LOCALAPPDATA", Path.Combine(Root, "Local"))
        For Each folder In folders
            Directory.CreateDirectory(Path.Combine(Root, folder))
        Next
        ' The program's ctn folder as shipped: no usage count, every target off.
        File.Delete(Path.Combine(AppDir, "count.txt"))
        File.WriteAllLines(Path.Combine(AppDir, "conf.cnf"), Enumerable.Repeat("OFF", 15))
    End Sub

    Public Function Start() As Main_Frm
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(Culture)
        Form = New Main_Frm
        DialogWatch.Start()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    ''' <summary>Clicks a control: a check box toggles, then the handlers that the form joined to it run.</summary>
    Public Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    '''<summary>The value of one of the form's own fields.</summary>
    Public Function Field(name As String) As Object
        Return GetType(Main_Frm).GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(Form)
    End Function

    ''' <summary>Pumps the form's messages until done() holds or the seconds have passed.</summary>
    Public Sub WaitFor(done As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim clock = Stopwatch.StartNew
        Do Until done() OrElse clock.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub DialogWatch_Tick(sender As Object, e As EventArgs) Handles DialogWatch.Tick
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList
            If open.GetType.Name = "MessageBoxForm" AndAlso open.Visible Then
                Messages.Add(CStr(open.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(open)))
                open.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DialogWatch.Stop()
        Form?.Close()
        Form?.Dispose()
        Application.DoEvents()
        Directory.Delete(Root, True)
    End Sub
End Class
