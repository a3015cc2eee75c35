Imports ObreLia.My

''' <summary>
''' The Tools menu and toolbar and Open Logging Folder (what they start is read from the log of the
''' Windows tools' stand-in, stubs/windows-tools), the Information Tabs menu, the tabs' Preferences
''' buttons and the report's current line.
''' </summary>
Public Class ToolsAndMenusTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    ''' <summary>
    ''' Clicks the items with the tools stand-in's log in a new file, and returns its lines once each
    ''' click's line is in.
    ''' </summary>
    Private Shared Function ToolsStartedBy(ParamArray items() As ToolStripItem) As String()
        Dim strLog As String = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("WINDOWS_TOOLS_LOG", strLog)
        For Each Item As ToolStripItem In items
            Item.PerformClick()
        Next
        Dim Started As Date = Now
        Do While File.ReadAllLines(strLog).Length < items.Length And Now < Started.AddSeconds(10)
            Threading.Thread.Sleep(100)
        Loop
        Return File.ReadAllLines(strLog)
    End Function

    <Fact>
    Public Sub ToolsMenuItemAndItsToolbarButtonStartTheirTool()
        Dim main = StartProgram("")

        Dim Lines() As String = ToolsStartedBy(main.mnuToolsControlPanelDeviceManager, main.ToolStripButtonDeviceManager)

        Assert.Equal({"mmc.exe devmgmt.msc", "mmc.exe devmgmt.msc"}, Lines)
    End Sub

    <Fact>
    Public Sub OpenLoggingFolderStartsExplorerWithTheWholeDefaultFolder()
        Dim main = StartProgram("")

        Dim Lines() As String = ToolsStartedBy(main.mnuOptionsOpenLoggingFolderInExplorer)

        Dim strFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\ObreLia\Windows Environment Assessment\LOGS"
        Assert.Equal({"explorer.exe """ & strFolder & """"}, Lines)
    End Sub

    <Fact>
    Public Sub InformationTabsItemOpensItsTab()
        Dim main = StartProgram("")

        main.mnuInformationTabsHardwareDriversOEM.PerformClick()

        Assert.Same(main.tabDriversOEM, main.tabCtlInformation.SelectedTab)
    End Sub

    <Fact>
    Public Sub TabsPreferencesButtonOpensThePreferences()
        Dim main = StartProgram("")
        main.tabCtlInformation.SelectTab(main.tabCPUInformation)

        Dim Shown = AnswerModals(Sub() main.btnPreferencesCPUInformation.PerformClick())

        Assert.Equal({MyProject.Forms.frmpreferences.Text}, Shown)
    End Sub

    <Fact>
    Public Sub ClickInTheReportShowsItsLine()
        Dim main = StartProgram("")
        main.rtbShowResults.Text = "Beginning Of Log" & vbLf & "Computer Name: TESTPC" & vbLf & "End Of Log"

        main.rtbShowResults.SelectionStart = main.rtbShowResults.Text.IndexOf("End")
        ClickOn(main.rtbShowResults)

        Assert.Equal("Current Line: 3", main.lblCurrentLine.Text)
    End Sub
End Class
