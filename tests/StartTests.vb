Imports Microsoft.Win32
Imports ObreLia.My

''' <summary>
''' The start (Form_Load and GetComputerSystemInformation) and the main window's own controls.
''' </summary>
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes each test class instance after its test, so every test here closes the main
    ''' window and the next StartProgram builds a new one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    <Fact>
    Public Sub StartShowsTheMachineOnSystemInformationAndOpensOnApplicationStatus()
        ' An empty ParamArray passes an empty array, not Nothing, so every start-up section in the
        ' preferences gets unchecked and only the machine summary is read.
        Dim main = StartProgram("")

        Assert.Same(main.tabApplicationStatus, main.tabCtlInformation.SelectedTab)
        Assert.Contains("Click 'Run Assessment' to generate new Assessment Information.", main.lblApplicationStatus.Text)
        ' The label joins Manufacturer, Model and SystemType from BaseMachine, each separated by "
        ' - ".
        Assert.Equal("Computer Model: Test Maker - Model T1 - x64-based PC", main.lblComputerModel.Text)
        Assert.Equal("Windows Directory: C:\WINDOWS", main.lblWindowsDirectory.Text)
        Assert.Contains(" - 10.0.19045 - ", main.lblWindowsVersion.Text)
        ' The WMI value 20220315133012 becomes 15 March 2022 13:30:12, formatted in the current
        ' culture, so the expectation uses Date.ToString too.
        Assert.Equal("Operating System Installation Date: " & New Date(2022, 3, 15, 13, 30, 12).ToString(), main.lblOSInstallDate.Text)
        Assert.Equal("Processor: Test CPU 9 - Running at: 3100 Mhz - (Cores: 6 / Logical: 12)", main.lblProcessor.Text)
        ' The BIOS ReleaseDate 20230102 is expected as month-day-year, 01-02-2023.
        Assert.Equal("BIOS Version: TBIOS 1 - 01-02-2023 - 4.2", main.lblBiosVersion.Text)
        Assert.Equal("Computer Display Info: Test Display Adapter", main.lblComputerVideoAdapter.Text)
        Assert.EndsWith("(Domain: test.example)", main.lblCurrentUser.Text)
        ' Owner TESTDOM\tester of explorer.exe is expected as its user part in upper case.
        Assert.Equal("TESTER", strLoggedOnUserName)
    End Sub

    <Fact>
    Public Sub OfficeVersionShowsTheLanguageOfOffice2013WhenItIsTheOnlyOffice()
        Const Office15 As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Microsoft\Office\15.0\"
        Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\15.0\Common\LanguageResources", "UILanguage", "1036")
        Registry.SetValue(Office15 & "Outlook", "Bitness", "x86")
        Registry.SetValue(Office15 & "Common\ProductVersion", "LastProduct", "15.0.4569.1506")
        ' Cleared so the assertion below can only pass if this start sets the language.
        strDisplayLanguage = ""
        Try
            Dim main = StartProgram("")

            Assert.Equal("Office Version Installed: 15.0.4569.1506 - x86 - 1036 - fr-fr", main.lblOfficeVersion.Text)
            Assert.Equal("French", strDisplayLanguage)
        Finally
            ' False makes the delete pass quietly when the key is absent, and it leaves later
            ' starts seeing no Office at all.
            Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Office", False)
            Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Wow6432Node\Microsoft\Office", False)
        End Try
    End Sub

    <Fact>
    Public Sub CopySystemInformationPutsTheSummaryOnTheClipboard()
        Dim main = StartProgram("")
        main.tabCtlInformation.SelectTab(main.tabSystemInformation)

        main.btnCopySystemInformation.PerformClick()

        Dim strCopied As String = Clipboard.GetText()
        Assert.StartsWith("The Computer System's Information", strCopied)
        ' The copied summary carries the model alone, unlike the label, which adds maker and
        ' system type.
        Assert.Contains("Computer Model: Model T1" & vbCrLf, strCopied)
        Assert.Contains("Processor: Test CPU 9", strCopied)
        Assert.Contains("BIOS Version: TBIOS 1", strCopied)
    End Sub

    <Fact>
    Public Sub MultiLineTabsItemMovesTheTabsToTheNextLayout()
        Dim main = StartProgram("")
        ' Set after the start so the click steps from layout 1 to the next, and the menu text then
        ' names the layout after that.
        intTabLayoutSetting = 1

        main.mnuMultiLineTabs.PerformClick()

        Assert.True(main.tabCtlInformation.Multiline)
        Assert.Equal(TabAlignment.Top, main.tabCtlInformation.Alignment)
        Assert.Equal("Show Single-Row Tabs at the Bottom", main.mnuMultiLineTabs.Text)
    End Sub

    <Fact>
    Public Sub DashboardItemOpensItsTab()
        Dim main = StartProgram("")
        main.tabCtlInformation.SelectTab(main.tabDashboard)

        main.lstViewDashboard.Items.Cast(Of ListViewItem).First(Function(i) i.Text = "Audio Devices").Selected = True
        ' Selecting an item raises no Click, and the tab switch is driven by Click, so it is
        ' raised directly.
        ClickOn(main.lstViewDashboard)

        Assert.Same(main.tabAudioDevices, main.tabCtlInformation.SelectedTab)
    End Sub
End Class
