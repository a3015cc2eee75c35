Imports System.Reflection
Imports ObreLia.My

' One program, one window: the tests share the program's default instances and its modules'
' state, so they run one at a time on one thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

''' <summary>
''' Starts the program as its users do, through its own main window and default instances, on a
''' machine the test makes: a WMI repository in a temporary folder (the WMI stand-in reads the file
''' WMI_REPOSITORY names) and the registry test.sh gives the run.
''' </summary>
Friend Module TestProgram

    ''' <summary>The classes the start reads beyond the sections, so that no query fails.</summary>
    Friend Const BaseMachine As String =
        "<Win32_OperatingSystem><Version string='10.0.19045'/><InstallDate datetime='20220315133012.000000+000'/>" &
        "<LastBootUpTime datetime='now-1h'/><WindowsDirectory string='C:\WINDOWS'/></Win32_OperatingSystem>" &
        "<Win32_ComputerSystem><Manufacturer string='Test Maker'/><Model string='Model T1'/>" &
        "<SystemType string='x64-based PC'/><Domain string='test.example'/></Win32_ComputerSystem>" &
        "<Win32_Processor><Name string='Test CPU 9'/><MaxClockSpeed uint32='3100'/><NumberOfCores uint32='6'/>" &
        "<NumberOfLogicalProcessors uint32='12'/></Win32_Processor>" &
        "<Win32_BIOS><Version string='TBIOS 1'/><ReleaseDate datetime='20230102000000.000000+000'/>" &
        "<SMBIOSBIOSVersion string='4.2'/></Win32_BIOS>" &
        "<Win32_VideoController><Name string='Test Display Adapter'/></Win32_VideoController>" &
        "<Win32_Process key='Handle' owner='TESTDOM\tester'><Name string='explorer.exe'/><Handle string='42'/></Win32_Process>"

    ''' <summary>Writes the machine's WMI repository and points the WMI stand-in at it.</summary>
    Friend Sub UseMachine(instances As String)
        Dim strPath As String = Path.Combine(Path.GetTempPath(), "wea-test-" & Guid.NewGuid.ToString("N") & ".xml")
        File.WriteAllText(strPath, "<repository server='TESTPC'>" & instances & "</repository>")
        Environment.SetEnvironmentVariable("WMI_REPOSITORY", strPath)
    End Sub

    ''' <summary>
    ''' Starts the program on BaseMachine plus the given instances, with only the named sections
    ''' checked in the preferences (sections Nothing: as the preferences stand), and returns its main
    ''' window once Form_Load is done.
    ''' </summary>
    Friend Function StartProgram(instances As String, ParamArray sections() As String) As ObreLia.Windows_Environment_Assessment_Standard
        UseMachine(BaseMachine & instances)
        For Each box As CheckBox In MyProject.Forms.frmpreferences.grpAutoPopulateOnStartUp.Controls
            If sections IsNot Nothing Then box.Checked = sections.Contains(box.Text)
        Next
        StartUpGetComputerSystemInformationScanComplete = False
        Dim main As ObreLia.Windows_Environment_Assessment_Standard = MyProject.Forms.Windows_Environment_Assessment_Standard
        main.Show()
        MyProject.Forms.frmSplashScreen.Close()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Closes the main window, so the next test starts a new one.</summary>
    Friend Sub CloseProgram()
        MyProject.Forms.Windows_Environment_Assessment_Standard.Close()
        MyProject.Forms.Windows_Environment_Assessment_Standard = Nothing
        Application.DoEvents()
    End Sub

    ''' <summary>A click on a control whose Click event the program handles (Control.OnClick).</summary>
    Friend Sub ClickOn(target As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action while a timer of this thread, ticking inside each modal window the action
    ''' opens (a dialog, a message box), answers it: it clicks the window's button of that text, or
    ''' else closes the window with Cancel. Returns the windows' titles, one per window shown.
    ''' </summary>
    Friend Function AnswerModals(action As Action, Optional strButton As String = "") As List(Of String)
        Dim Titles As New List(Of String)
        Dim Answerer As New Timer With {.Interval = 200}
        AddHandler Answerer.Tick, Sub()
                                      For Each Modal In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                                          Titles.Add(Modal.Text)
                                          Dim Answer = AllControls(Modal).OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = strButton)
                                          If Answer IsNot Nothing Then Answer.PerformClick() Else Modal.DialogResult = DialogResult.Cancel
                                      Next
                                  End Sub
        Answerer.Start()
        Try
            action()
        Finally
            Answerer.Dispose()
        End Try
        Return Titles
    End Function

    ''' <summary>
    ''' Runs the action in a culture that writes the day before the month (en-GB), answering any
    ''' message box it shows.
    ''' </summary>
    Friend Sub InDayFirstCulture(action As Action)
        Dim Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        Try
            AnswerModals(action)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Culture
        End Try
    End Sub

    Private Function AllControls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>The group headers of a list, in order: one group per object.</summary>
    Friend Function Headers(list As ListView) As String()
        Return list.Groups.Cast(Of ListViewGroup).Select(Function(g) g.Header).ToArray()
    End Function
End Module
