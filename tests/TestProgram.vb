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

    ''' <summary>The group headers of a list, in order: one group per object.</summary>
    Friend Function Headers(list As ListView) As String()
        Return list.Groups.Cast(Of ListViewGroup).Select(Function(g) g.Header).ToArray()
    End Function
End Module
