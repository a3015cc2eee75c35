Imports Microsoft.Win32

''' <summary>
''' The information tabs from Startup Commands to Network Adapters: each tab's Populate button fills
''' its list (one group per object, a name and value row per property) and its grid (one row per
''' group, the columns its handler places); then the rules they share: Copy's text with group
''' headings, and the grid built from the groups.
''' </summary>
Public Class InformationTabsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test and disposes it afterwards, so
    ''' CloseProgram runs once after every test, including failed ones.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseProgram()
    End Sub

    ''' <summary>
    ''' An instance whose properties are strings, each given as Name=Value or as a bare name, which
    ''' then holds its own name.
    ''' </summary>
    Private Shared Function Instance(className As String, properties As String) As String
        ' Builds the machine text that Populate hands to UseMachine: one element named after the
        ' WMI class, holding one child per property with the value in a string attribute. For
        ' example, Instance("Win32_CodecFile", "Name=c:\lab.acm Group") gives
        ' <Win32_CodecFile><Name string='c:\lab.acm'/><Group string='Group'/></Win32_CodecFile>.
        ' Tests join several results to give the machine several instances.
        Dim Xml As String = "<" & className & ">"
        ' Properties are split on single spaces, so no value can contain a space.
        For Each Prop As String In properties.Split(" "c)
            Dim Parts() As String = Prop.Split("="c)
            ' A bare name splits into one part, so index 0 and the last index are the same and the
            ' property holds its own name. In "A=B=C" only the last part, "C", becomes the value.
            Xml &= "<" & Parts(0) & " string='" & Parts(Parts.Length - 1) & "'/>"
        Next
        Return Xml & "</" & className & ">"
    End Function

    ''' <summary>
    ''' Starts the program, switches it to the machine, opens the tab holding the Populate button
    ''' and clicks it.
    ''' </summary>
    Private Shared Function Populate(machine As String, button As Func(Of ObreLia.Windows_Environment_Assessment_Standard, Button)) As ObreLia.Windows_Environment_Assessment_Standard
        ' With an empty machine, UseMachine is skipped. The file association and special folder
        ' tests do this and check values from the test host's own registry and folders.
        Dim main = StartProgram("")
        If machine <> "" Then UseMachine(machine)
        ' Walks up from the button to the control whose parent is the tab control, which is the
        ' button's tab page. A button outside tabCtlInformation would walk up to Nothing and throw
        ' on the next Parent.
        Dim Page As Control = button(main)
        While Page.Parent IsNot main.tabCtlInformation
            Page = Page.Parent
        End While
        ' The tab is selected first because PerformClick raises Click only when the button can be
        ' selected, and controls on a hidden tab page are not visible.
        main.tabCtlInformation.SelectTab(CType(Page, TabPage))
        button(main).PerformClick()
        Return main
    End Function

    ''' <summary>
    ''' The column is found by name, and an unknown name throws. CStr of an empty cell gives
    ''' Nothing, which the last test expects for a property that its group lacks.
    ''' </summary>
    Private Shared Function Cell(grid As DataGridView, row As Integer, column As String) As String
        Return CStr(grid.Rows(row).Cells(column).Value)
    End Function

    ''' <summary>
    ''' Returns the second column of the first row whose first column equals name. If several groups
    ''' hold that name, the first group's row wins. If no group holds it, First throws.
    ''' </summary>
    Private Shared Function Value(list As ListView, name As String) As String
        Return list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = name).SubItems(1).Text
    End Function

    ''' <summary>
    ''' Caption and Description are bare, so each holds its own name; the Copy test therefore
    ''' expects "Caption: Caption". Each test appends its own Name.
    ''' </summary>
    Private Const StartupCommand As String = "Caption Command=run.exe Description Location=Startup User=TESTDOM\tester UserSID=S-1-5-21"

    <Fact>
    Public Sub StartupCommandsPopulateListsEachCommandInListAndGrid()
        ' Two instances become two groups, numbered in input order as "1 - Runner" and "2 -
        ' Other".
        Dim main = Populate(Instance("Win32_StartupCommand", StartupCommand & " Name=Runner") & Instance("Win32_StartupCommand", StartupCommand & " Name=Other"), Function(m) m.btnPopulateStartupCommands)

        Assert.Equal({"1 - Runner", "2 - Other"}, Headers(main.lstStartupCommands))
        Assert.Equal("2", main.lblStartupCommandsCount.Text)
        Assert.Equal(2, main.dtaStartupCommands.Rows.Count)
        Assert.Equal("Other", Cell(main.dtaStartupCommands, 1, "Name"))
        Assert.Equal("S-1-5-21", Cell(main.dtaStartupCommands, 1, "UserSID"))
        ' "Item #" holds the group number as text, so the second row holds "2", not the row index
        ' 1.
        Assert.Equal("2", Cell(main.dtaStartupCommands, 1, "Item #"))
        ' The Description column is built but hidden.
        Assert.False(main.dtaStartupCommands.Columns("Description").Visible)
    End Sub

    Private Const Variable As String = "Caption Description Status=OK UserName=TESTDOM\tester"

    <Fact>
    Public Sub EnvironmentVariablesSystemPopulateListsOnlySystemVariables()
        ' Both variables are supplied; the system tab keeps only the one with SystemVariable=true.
        Dim main = Populate(Instance("Win32_Environment", Variable & " Name=windir VariableValue=C:\WINDOWS SystemVariable=true") &
                            Instance("Win32_Environment", Variable & " Name=TEMP VariableValue=C:\Temp SystemVariable=false"), Function(m) m.btnPopulateEnvironmentalVariablesSystem)

        Assert.Equal({"1 - windir"}, Headers(main.lstEnvironmentalVariablesSystem))
        Assert.Equal("1", main.lblEnvironmentalVariablesSystemCount.Text)
        Assert.Equal("C:\WINDOWS", Cell(main.dtaEnvironmentalVariablesSystem, 0, "Variable Value"))
        Assert.False(main.dtaEnvironmentalVariablesSystem.Columns("Caption").Visible)
    End Sub

    <Fact>
    Public Sub EnvironmentVariablesUserPopulateListsOnlyUserVariables()
        ' This is the same input as the system test. The user tab keeps only TEMP, and its
        ' numbering starts again at 1.
        Dim main = Populate(Instance("Win32_Environment", Variable & " Name=windir VariableValue=C:\WINDOWS SystemVariable=true") &
                            Instance("Win32_Environment", Variable & " Name=TEMP VariableValue=C:\Temp SystemVariable=false"), Function(m) m.btnPopulateEnvironmentalVariablesUser)

        Assert.Equal({"1 - TEMP"}, Headers(main.lstEnvironmentalVariablesUser))
        Assert.Equal("1", main.lblEnvironmentalVariablesUserCount.Text)
        Assert.Equal("C:\Temp", Cell(main.dtaEnvironmentalVariablesUser, 0, "Variable Value"))
        Assert.Equal("TESTDOM\tester", Cell(main.dtaEnvironmentalVariablesUser, 0, "User Name"))
    End Sub

    <Fact>
    Public Sub FileAssociationsPopulateListsEachExtensionOfClassesRoot()
        ' The extension key's default value names the class key. The class key's default value is
        ' the description expected in the grid, and Content Type is expected in its own column.
        Using Extension = Registry.ClassesRoot.CreateSubKey(".wtest")
            Extension.SetValue("", "WTest.File")
            Extension.SetValue("Content Type", "text/x-wtest")
            Extension.SetValue("PerceivedType", "text")
        End Using
        Using ProgId = Registry.ClassesRoot.CreateSubKey("WTest.File")
            ProgId.SetValue("", "W Test File")
        End Using
        ' The grid places seven command columns, so the class has seven verbs; play's command is
        ' empty.
        For Each Verb In {"open", "edit", "print", "printto", "new", "play", "preview"}
            Using Command = Registry.ClassesRoot.CreateSubKey("WTest.File\shell\" & Verb & "\command")
                If Verb <> "play" Then Command.SetValue("", "wtest.exe /" & Verb)
            End Using
        Next

        ' This reads the host's real registry, so other extensions sit beside .wtest. The checks
        ' therefore use Contains and EndsWith rather than an exact list.
        Dim main = Populate("", Function(m) m.btnPopulateFileAssociations)

        Assert.Contains(Headers(main.lstFileAssociations), Function(h) h.EndsWith(" - .wtest"))
        ' The count label must equal the number of groups in the list.
        Assert.Equal(main.lstFileAssociations.Groups.Count.ToString, main.lblFileAssociationsCount.Text)
        ' The row is found by its Class Name because its position depends on whatever else the
        ' registry holds.
        Dim Row = main.dtaFileAssociations.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Class Name").Value) = ".wtest").Index
        Assert.Equal("W Test File", Cell(main.dtaFileAssociations, Row, "Description"))
        Assert.Equal("text/x-wtest", Cell(main.dtaFileAssociations, Row, "Content Type"))
        ' The seven command columns are named "Actions / Command  (1)" to "(7)", with two spaces
        ' before the parenthesis. Contains is used because the test does not fix which verb lands
        ' in which column.
        Dim Commands = Enumerable.Range(1, 7).Select(Function(i) Cell(main.dtaFileAssociations, Row, "Actions / Command  (" & i & ")"))
        Assert.Contains("OPEN  -  wtest.exe /open", Commands)
        ' play's key has no default value, so the expected command text after the separator is
        ' empty.
        Assert.Contains("PLAY  -  ", Commands)
    End Sub

    <Fact>
    Public Sub SpecialFoldersPopulateListsTheKnownFoldersWithTheirPaths()
        Dim main = Populate("", Function(m) m.btnPopulateSpecialFolders)

        ' The test expects two fewer rows, and a count label two lower, than the KnownFolder enum
        ' has members.
        Dim Count As Integer = [Enum].GetValues(GetType(KnownFolders.KnownFolder)).Length - 2
        Assert.Equal(Count.ToString, main.lblSpecialFoldersCount.Text)
        Assert.Equal(Count, main.dtaSpecialFolders.Rows.Count)
        Dim Row = main.dtaSpecialFolders.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("Referenced Folder").Value) = "Profile").Index
        ' The Profile row's current path must match what .NET reports for the user profile on the
        ' host. Its legacy default is shown unexpanded.
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), Cell(main.dtaSpecialFolders, Row, "Current Path"))
        Assert.Equal("%USERPROFILE%", Cell(main.dtaSpecialFolders, Row, "Legacy Default Path"))
    End Sub

    <Fact>
    Public Sub CpuInformationPopulateListsEachProcessor()
        ' Most properties here are bare and hold their own names; only Name, Manufacturer,
        ' MaxClockSpeed and NumberOfCores carry values that are checked.
        Dim main = Populate(Instance("Win32_Processor", "Name=Lab-CPU Description Manufacturer=LabChips MaxClockSpeed=4200 CurrentClockSpeed ExtClock " &
            "NumberOfCores=8 NumberOfEnabledCore NumberOfLogicalProcessors ThreadCount L2CacheSize L3CacheSize L3CacheSpeed Family ProcessorType " &
            "AddressWidth Architecture AssetTag Availability Caption Characteristics CpuStatus CreationClassName CurrentVoltage DataWidth DeviceID " &
            "Level LoadPercentage PartNumber PowerManagementSupported ProcessorId Role SecondLevelAddressTranslationExtensions SerialNumber " &
            "SocketDesignation StatusInfo Status SystemCreationClassName SystemName UpgradeMethod VirtualizationFirmwareEnabled VMMonitorModeExtensions"),
            Function(m) m.btnPopulateCPUInformation)

        Assert.Equal({"1 - Lab-CPU"}, Headers(main.lstCPUInformation))
        ' List rows use spaced display names ("Max Clock Speed"), and grid columns are looked up
        ' by spaced names too ("Number Of Cores").
        Assert.Equal("4200", Value(main.lstCPUInformation, "Max Clock Speed"))
        Assert.Equal(1, main.dtaCPUInformation.Rows.Count)
        Assert.Equal("8", Cell(main.dtaCPUInformation, 0, "Number Of Cores"))
        Assert.Equal("LabChips", Cell(main.dtaCPUInformation, 0, "Manufacturer"))
    End Sub

    <Fact>
    Public Sub BiosInformationPopulateShowsTheBiosAndItsFeaturesAndCopyCopiesThem()
        ' This is written out by hand because Instance can only make string attributes, while
        ' these properties use datetime, boolean, uint16 and uint16-array attributes. The array
        ' entries are separated by "|".
        Dim main = Populate("<Win32_BIOS><Manufacturer string='LabBIOS'/><Name string='LB 9'/><Version string='LAB - 9'/>" &
            "<ReleaseDate datetime='20240301000000.000000+000'/><PrimaryBIOS boolean='true'/><SMBIOSPresent boolean='true'/>" &
            "<SMBIOSMajorVersion uint16='3'/><SMBIOSMinorVersion uint16='5'/><BiosCharacteristics uint16-array='7|32'/></Win32_BIOS>",
            Function(m) m.btnPopulateBIOSInformation)

        ' Each BiosCharacteristics entry becomes one feature row, in array order.
        Assert.Equal({"PCI is supported", "ACPI is supported"}, main.lstBIOSInformation.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))

        ClickOn(main.btnCopyBiosInformation)

        ' Copy reformats the datetime attribute to "2024-03-01" and joins the major and minor
        ' SMBIOS versions as "3.5". Model comes from Name. A second 40-dash rule and a blank line
        ' separate the summary from the features, and every line, including the last, ends in
        ' CRLF.
        Assert.Equal("BIOS Information" & vbCrLf & New String("-"c, 40) & vbCrLf & "Manufacturer: LabBIOS" & vbCrLf & "Model: LB 9" & vbCrLf &
            "Version: LAB - 9" & vbCrLf & "Release Date: 2024-03-01" & vbCrLf & "SMBIOS Present: True" & vbCrLf & "SMBIOS Version: 3.5" & vbCrLf &
            New String("-"c, 40) & vbCrLf & vbCrLf & "-----Features-----" & vbCrLf & "PCI is supported" & vbCrLf & "ACPI is supported" & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub VideoInformationPopulateListsEachControllerAndCopyAddsTheCounts()
        ' The 1073741824 given as AdapterRAM is expected unchanged in the grid, as raw text.
        Dim main = Populate(Instance("Win32_VideoController", "Name=Lab-GPU AdapterCompatibility=LabGfx AdapterRAM=1073741824 DriverVersion=1.2 DriverDate Status DeviceID PNPDeviceID Caption"),
            Function(m) m.btnPopulateVideoInformation)

        Assert.Equal({"1 - Lab-GPU"}, Headers(main.lstVideoInformation))
        Assert.Equal("1073741824", Cell(main.dtaVideoInformation, 0, "AdapterRAM"))
        Assert.False(main.dtaVideoInformation.Columns("Caption").Visible)

        ClickOn(main.btnCopyVideoInformation)

        ' The instance gives no screen count, so the check stops just before its value.
        Assert.StartsWith("Video Information" & vbCrLf & New String("-"c, 40) & vbCrLf & "Number of Controllers: 1" & vbCrLf & "Number of Screens: ", Clipboard.GetText())
        ' Group headings are the list heading wrapped in five dashes on each side. Property labels
        ' are spaced, as in "Adapter Compatibility".
        Assert.Contains(vbCrLf & "-----1 - Lab-GPU-----" & vbCrLf & "Adapter Compatibility: LabGfx" & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub MultimediaCodecsPopulateListsEachCodecAndCopyCopiesThem()
        Dim main = Populate(Instance("Win32_CodecFile", "Name=c:\lab.acm Group=Audio"), Function(m) m.btnPopulateMultimediaCodecsInformation)

        Assert.Equal({"1 - c:\lab.acm"}, Headers(main.lstMultimediaCodecsInformation))

        ClickOn(main.btnCopyMultimediaCodecsInformation)

        ' Group comes before Name although the instance lists Name first. In the startup Copy
        ' test, Name likewise comes before User, so Copy lines are not in input order.
        Assert.Equal("Multimedia Codecs Information" & vbCrLf & New String("-"c, 40) & vbCrLf & vbCrLf & "-----1 - c:\lab.acm-----" & vbCrLf &
            "Group: Audio" & vbCrLf & "Name: c:\lab.acm" & vbCrLf, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AudioDevicesPopulateListsEachDevice()
        Dim main = Populate(Instance("Win32_SoundDevice", "Name=Lab-Sound ProductName=Lab-Sound-Pro Description Manufacturer DeviceID SystemCreationClassName " &
            "CreationClassName PowerManagementSupported Status StatusInfo SystemName PNPDeviceID ConfigManagerErrorCode ConfigManagerUserConfig Caption"),
            Function(m) m.btnPopulateAudioDevices)

        Assert.Equal({"1 - Lab-Sound"}, Headers(main.lstAudioDevices))
        Assert.Equal("1", main.lblAudioDevicesCount.Text)
        Assert.Equal("Lab-Sound-Pro", Cell(main.dtaAudioDevices, 0, "Product Name"))
        ' The grid names this column "PNP DeviceID" and hides it.
        Assert.False(main.dtaAudioDevices.Columns("PNP DeviceID").Visible)
    End Sub

    <Fact>
    Public Sub PhysicalMemoryPopulateListsEachModule()
        ' Capacity is given as text beyond the Int32 range and is expected back unchanged in the
        ' grid.
        Dim main = Populate(Instance("Win32_PhysicalMemory", "Name=Module-1 Description Manufacturer=LabRAM DeviceLocator=DIMM-A1 BankLabel Capacity=8589934592 Speed " &
            "ConfiguredClockSpeed PartNumber SerialNumber CreationClassName DataWidth SMBIOSMemoryType ConfiguredVoltage MinVoltage MaxVoltage " &
            "InterleaveDataDepth FormFactor InterleavePosition Attributes Caption MemoryType Tag TotalWidth TypeDetail"),
            Function(m) m.btnPopulateMemoryPhysical)

        Assert.Equal({"1 - Module-1"}, Headers(main.lstMemoryPhysical))
        Assert.Equal("1", main.lblMemoryPhysicalCount.Text)
        Assert.Equal("DIMM-A1", Cell(main.dtaMemoryPhysical, 0, "Device Locator"))
        Assert.Equal("8589934592", Cell(main.dtaMemoryPhysical, 0, "Capacity"))
        Assert.False(main.dtaMemoryPhysical.Columns("Type Detail").Visible)
    End Sub

    ''' <summary>
    ''' These are shared by both USB tests; each test appends its own Name and extras.
    ''' </summary>
    Private Const UsbDevice As String = "Description Status=OK DeviceID PNPDeviceID SystemName CreationClassName SystemCreationClassName ConfigManagerErrorCode ConfigManagerUserConfig Caption"

    <Fact>
    Public Sub UsbControllersPopulateListsEachController()
        Dim main = Populate(Instance("Win32_USBController", UsbDevice & " Name=Lab-xHCI Manufacturer=LabUSB ProtocolSupported=16"), Function(m) m.btnPopulateUSBControllerInformation)

        Assert.Equal({"1 - Lab-xHCI"}, Headers(main.lstUSBControllerInformation))
        Assert.Equal("16", Cell(main.dtaUSBControllerInformation, 0, "Protocol Supported"))
        Assert.False(main.dtaUSBControllerInformation.Columns("Config Manager Error Code").Visible)
    End Sub

    <Fact>
    Public Sub UsbHubsPopulateListsEachHub()
        ' Two hubs give two groups and two grid rows, in input order.
        Dim main = Populate(Instance("Win32_USBHub", UsbDevice & " Name=Lab-Hub") & Instance("Win32_USBHub", UsbDevice & " Name=Root-Hub"), Function(m) m.btnPopulateUSBHubInformation)

        Assert.Equal({"1 - Lab-Hub", "2 - Root-Hub"}, Headers(main.lstUSBHubInformation))
        Assert.Equal(2, main.dtaUSBHubInformation.Rows.Count)
        Assert.Equal("Root-Hub", Cell(main.dtaUSBHubInformation, 1, "Name"))
        Assert.False(main.dtaUSBHubInformation.Columns("Caption").Visible)
    End Sub

    ''' <summary>
    ''' Shared by both driver tests. The two instances built from it differ only in DeviceName and
    ''' InfName.
    ''' </summary>
    Private Const Driver As String = "DriverVersion=1.0 DriverDate IsSigned Manufacturer DeviceClass FriendlyName DeviceID HardWareID Signer ClassGuid " &
        "CompatID Description DevLoader DriverName DriverProviderName Location PDO"

    <Fact>
    Public Sub DriversMicrosoftPopulateListsTheDriversShippedWithWindows()
        ' With both drivers supplied, the Microsoft tab is expected to keep disk.inf alone.
        Dim main = Populate(Instance("Win32_PnPSignedDriver", Driver & " DeviceName=Disk InfName=disk.inf") & Instance("Win32_PnPSignedDriver", Driver & " DeviceName=Lab InfName=oem3.inf"),
            Function(m) m.btnPopulateDriversMicrosoft)

        Assert.Equal("1", main.lblDriversMicrosoftCount.Text)
        Assert.Equal(1, main.dtaDriversMicrosoft.Rows.Count)
        Assert.Equal("disk.inf", Cell(main.dtaDriversMicrosoft, 0, "Inf Name"))
        Assert.False(main.dtaDriversMicrosoft.Columns("Signer").Visible)
    End Sub

    <Fact>
    Public Sub DriversOemPopulateListsTheOemDrivers()
        ' With the same input as the Microsoft test, the OEM tab is expected to keep only
        ' oem3.inf.
        Dim main = Populate(Instance("Win32_PnPSignedDriver", Driver & " DeviceName=Disk InfName=disk.inf") & Instance("Win32_PnPSignedDriver", Driver & " DeviceName=Lab InfName=oem3.inf"),
            Function(m) m.btnPopulateDriversOEM)

        Assert.Equal("1", main.lblDriversOEMCount.Text)
        Assert.Equal(1, main.dtaDriversOEM.Rows.Count)
        Assert.Equal("Lab", Cell(main.dtaDriversOEM, 0, "Device Name"))
        Assert.Equal("oem3.inf", Cell(main.dtaDriversOEM, 0, "Inf Name"))
    End Sub

    <Fact>
    Public Sub NetworkAdaptersPopulateListsEachAdapterConfiguration()
        Dim main = Populate(Instance("Win32_NetworkAdapterConfiguration", "Caption=[1]-Lab-NIC Description DatabasePath DefaultIPGateway DHCPEnabled " &
            "DHCPLeaseExpires DHCPLeaseObtained DHCPServer DNSDomain DNSDomainSuffixSearchOrder DNSEnabledForWINSResolution DNSHostName DNSServerSearchOrder " &
            "DomainDNSRegistrationEnabled FullDNSRegistrationEnabled GatewayCostMetric Index=1 InterfaceIndex IPAddress=10.0.0.7 IPConnectionMetric IPEnabled " &
            "IPFilterSecurityEnabled IPSecPermitIPProtocols IPSecPermitTCPPorts IPSecPermitUDPPorts IPSubnet MACAddress=00:11:22:33:44:55 ServiceName " &
            "SettingID TcpipNetbiosOptions WINSEnableLMHostsLookup"), Function(m) m.btnPopulateNetworkAdapters)

        Assert.Equal("1", main.lblNetworkAdaptersCount.Text)
        ' The list labels the IPAddress property "IP Address".
        Assert.Equal("10.0.0.7", Value(main.lstNetworkAdapters, "IP Address"))
        Assert.Equal("[1]-Lab-NIC", Cell(main.dtaNetworkAdapters, 0, "Caption"))
        Assert.Equal("00:11:22:33:44:55", Cell(main.dtaNetworkAdapters, 0, "MAC Address"))
    End Sub

    <Fact>
    Public Sub CopyPutsEachGroupUnderItsHeadingOnTheClipboardWithABalloonTip()
        ' The second instance has only Name and Command, so its group in the copied text has just
        ' those two lines.
        Dim main = Populate(Instance("Win32_StartupCommand", StartupCommand & " Name=Runner") & Instance("Win32_StartupCommand", "Name=Other Command=other.exe"), Function(m) m.btnPopulateStartupCommands)

        ClickOn(main.btnCopyStartupCommands)

        Assert.Equal("Startup Commands" & vbCrLf & New String("-"c, 40) & vbCrLf &
            vbCrLf & "-----1 - Runner-----" & vbCrLf & "Caption: Caption" & vbCrLf & "Command: run.exe" & vbCrLf & "Description: Description" & vbCrLf &
            "Location: Startup" & vbCrLf & "Name: Runner" & vbCrLf & "User: TESTDOM\tester" & vbCrLf & "UserSID: S-1-5-21" & vbCrLf &
            vbCrLf & "-----2 - Other-----" & vbCrLf & "Command: other.exe" & vbCrLf & "Name: Other" & vbCrLf, Clipboard.GetText())
        ' Copy also sets the tray icon's balloon text, naming the tab's title in quotes.
        Assert.Equal("The 'Startup Commands' has been copied to the Clipboard", main.NotifyIcon.BalloonTipText)
    End Sub

    <Fact>
    Public Sub GridHasAColumnPerNameAndARowPerGroupNumberedByItem()
        ' The first codec lacks FileSize and the second lacks Group.
        Dim main = Populate(Instance("Win32_CodecFile", "Name=a.dll Group=Video") & Instance("Win32_CodecFile", "Name=b.acm FileSize=30720"),
            Function(m) m.btnPopulateMultimediaCodecsInformation)

        ' Columns follow the first group's properties (Group, Name), then properties first met in
        ' later groups (File Size), with "Item #" last.
        Assert.Equal({"Group", "Name", "File Size", "Item #"}, main.dtaMultimediaCodecsInformation.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.Name))
        ' A property missing from a group leaves its cell empty, which Cell returns as Nothing.
        Assert.Equal({"Video", "a.dll", Nothing, "1"}, {"Group", "Name", "File Size", "Item #"}.Select(Function(c) Cell(main.dtaMultimediaCodecsInformation, 0, c)))
        Assert.Equal({Nothing, "b.acm", "30720", "2"}, {"Group", "Name", "File Size", "Item #"}.Select(Function(c) Cell(main.dtaMultimediaCodecsInformation, 1, c)))
    End Sub
End Class
