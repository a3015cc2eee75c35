<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewItem1 As ListViewItem = New ListViewItem(New String() {"Application Status", "What the program is doing and how to start"})
        Dim ListViewItem2 As ListViewItem = New ListViewItem(New String() {"System Information", "The computer at a glance and its resource usage graphs"})
        Dim ListViewItem3 As ListViewItem = New ListViewItem(New String() {"Environmental Variables (System)", "Environment variables of the system"})
        Dim ListViewItem4 As ListViewItem = New ListViewItem(New String() {"Environmental Variables (User)", "Environment variables of the current user"})
        Dim ListViewItem5 As ListViewItem = New ListViewItem(New String() {"Special Folders", "Known folders and where they point"})
        Dim ListViewItem6 As ListViewItem = New ListViewItem(New String() {"File Associations", "File extensions and the programs that open them"})
        Dim ListViewItem7 As ListViewItem = New ListViewItem(New String() {"Startup Commands", "Programs started when Windows starts"})
        Dim ListViewItem8 As ListViewItem = New ListViewItem(New String() {"Running Processes", "Processes running now"})
        Dim ListViewItem9 As ListViewItem = New ListViewItem(New String() {"Services Information", "Windows services and their state"})
        Dim ListViewItem10 As ListViewItem = New ListViewItem(New String() {"Installed Applications", "Applications installed on this computer"})
        Dim ListViewItem11 As ListViewItem = New ListViewItem(New String() {"Event Error Logs", "Errors and warnings from the Windows event logs"})
        Dim ListViewItem12 As ListViewItem = New ListViewItem(New String() {"Reliability Logs", "Windows reliability records"})
        Dim ListViewItem13 As ListViewItem = New ListViewItem(New String() {"Storage Shares", "Folders shared by this computer"})
        Dim ListViewItem14 As ListViewItem = New ListViewItem(New String() {"Printer Shares", "Printers shared by this computer"})
        Dim ListViewItem15 As ListViewItem = New ListViewItem(New String() {"CPU Information", "Processors"})
        Dim ListViewItem16 As ListViewItem = New ListViewItem(New String() {"BIOS Information", "BIOS version and features"})
        Dim ListViewItem17 As ListViewItem = New ListViewItem(New String() {"Video Information", "Video controllers and screens"})
        Dim ListViewItem18 As ListViewItem = New ListViewItem(New String() {"Multimedia Codecs Information", "Installed audio and video codecs"})
        Dim ListViewItem19 As ListViewItem = New ListViewItem(New String() {"Audio Devices", "Sound devices"})
        Dim ListViewItem20 As ListViewItem = New ListViewItem(New String() {"Memory Information", "Physical memory modules"})
        Dim ListViewItem21 As ListViewItem = New ListViewItem(New String() {"USB Controllers Information", "USB controllers"})
        Dim ListViewItem22 As ListViewItem = New ListViewItem(New String() {"USB Hubs Information", "USB hubs"})
        Dim ListViewItem23 As ListViewItem = New ListViewItem(New String() {"Drivers (Microsoft)", "Drivers that come with Windows"})
        Dim ListViewItem24 As ListViewItem = New ListViewItem(New String() {"Drivers (OEM)", "Drivers from other makers"})
        Dim ListViewItem25 As ListViewItem = New ListViewItem(New String() {"CD / DVD Information", "CD and DVD drives"})
        Dim ListViewItem26 As ListViewItem = New ListViewItem(New String() {"Storage Information", "Disk drives"})
        Dim ListViewItem27 As ListViewItem = New ListViewItem(New String() {"Storage (Logical to Physical Mapping)", "Which drive letters lie on which disks"})
        Dim ListViewItem28 As ListViewItem = New ListViewItem(New String() {"Storage (Physical Information)", "Physical disks"})
        Dim ListViewItem29 As ListViewItem = New ListViewItem(New String() {"Printer Information", "Installed printers"})
        Dim ListViewItem30 As ListViewItem = New ListViewItem(New String() {"Printer Drivers", "Installed printer drivers"})
        Dim ListViewItem31 As ListViewItem = New ListViewItem(New String() {"Print Jobs Information", "Jobs waiting to print"})
        Dim ListViewItem32 As ListViewItem = New ListViewItem(New String() {"Network Adapters", "Network adapter configuration"})
        Dim ListViewItem33 As ListViewItem = New ListViewItem(New String() {"IP V4 Network Mapping Tables", "The IP V4 route table"})
        Dim ListViewItem34 As ListViewItem = New ListViewItem(New String() {"Show Assessment Report", "The assessment report and its search tools"})
        Me.components = New System.ComponentModel.Container()
        Me.mnuMenuStripMain = New MenuStrip()
        Me.mnuActionsRunAssessment = New ToolStripMenuItem()
        Me.mnuActionsDisplayResults = New ToolStripMenuItem()
        Me.mnuActionsOpenResultsFile = New ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New ToolStripSeparator()
        Me.mnuActionsRefreshTabs = New ToolStripMenuItem()
        Me.ToolStripSeparator20 = New ToolStripSeparator()
        Me.mnuActionPopulate = New ToolStripMenuItem()
        Me.mnuActionCopy = New ToolStripMenuItem()
        Me.mnuActionClearInfo = New ToolStripMenuItem()
        Me.mnuActionCancel = New ToolStripMenuItem()
        Me.ToolStripSeparator22 = New ToolStripSeparator()
        Me.mnuActionClearAllTabs = New ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New ToolStripSeparator()
        Me.mnuActionsExit = New ToolStripMenuItem()
        Me.mnuActions = New ToolStripMenuItem()
        Me.mnuInformationTabsDashboard = New ToolStripMenuItem()
        Me.mnuInformationTabsApplicationStatus = New ToolStripMenuItem()
        Me.ToolStripSeparator7 = New ToolStripSeparator()
        Me.mnuInformationTabsSystemInformation = New ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New ToolStripSeparator()
        Me.mnuInformationTabsApplicationsProcessesServicesStartupCommands = New ToolStripMenuItem()
        Me.ToolStripSeparator5 = New ToolStripSeparator()
        Me.mnuInformationTabsApplicationsProcessesServicesRunningProcesses = New ToolStripMenuItem()
        Me.mnuInformationTabsApplicationsProcessesServicesServicesInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator11 = New ToolStripSeparator()
        Me.mnuInformationTabsApplicationsProcessesServicesInstalledApplications = New ToolStripMenuItem()
        Me.mnuInformationTabsApplicationsProcessesServices = New ToolStripMenuItem()
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem = New ToolStripMenuItem()
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser = New ToolStripMenuItem()
        Me.ToolStripSeparator29 = New ToolStripSeparator()
        Me.mnuInformationTabsEnvironmentalSettingsSpecialFolders = New ToolStripMenuItem()
        Me.mnuInformationTabsEnvironmentalSettingsFileAssociations = New ToolStripMenuItem()
        Me.mnuInformationTabsEnvironmentalSettings = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareCPUInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareBIOSInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareVideoInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareAudioDevices = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareMemoryInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator30 = New ToolStripSeparator()
        Me.mnuInformationTabsHardwareUSBControllersInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareUSBHubsInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator31 = New ToolStripSeparator()
        Me.mnuInformationTabsHardwareDriversMicrosoft = New ToolStripMenuItem()
        Me.mnuInformationTabsHardwareDriversOEM = New ToolStripMenuItem()
        Me.mnuInformationTabsHardware = New ToolStripMenuItem()
        Me.mnuInformationTabsNetworkNetworkAdapters = New ToolStripMenuItem()
        Me.mnuInformationTabsNetworkIPV4NetworkTables = New ToolStripMenuItem()
        Me.ToolStripSeparator15 = New ToolStripSeparator()
        Me.mnuInformationTabsNetworkStorageShares = New ToolStripMenuItem()
        Me.mnuInformationTabsNetworkPrinterShares = New ToolStripMenuItem()
        Me.mnuInformationTabsNetwork = New ToolStripMenuItem()
        Me.mnuInformationTabsPrintersPrinterInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsPrintersPrinterDriversInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsPrintersPrintJobsInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsPrinters = New ToolStripMenuItem()
        Me.mnuInformationTabsStorageCDDVDInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsStorageStorageInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator24 = New ToolStripSeparator()
        Me.mnuInformationTabsStorageStorageLogicalToPhysicalMapping = New ToolStripMenuItem()
        Me.mnuInformationTabsStorageStoragePhysicalInformation = New ToolStripMenuItem()
        Me.mnuInformationTabsStorage = New ToolStripMenuItem()
        Me.mnuInformationTabsWindowsLogsEventErrorLogs = New ToolStripMenuItem()
        Me.mnuInformationTabsWindowsLogsReliabilityLogs = New ToolStripMenuItem()
        Me.mnuInformationTabsWindowsLogs = New ToolStripMenuItem()
        Me.ToolStripSeparator8 = New ToolStripSeparator()
        Me.mnuInformationTabsShowAssessmentReport = New ToolStripMenuItem()
        Me.mnuInformationTabs = New ToolStripMenuItem()
        Me.mnuSearchReportSearchTopOfLog = New ToolStripMenuItem()
        Me.ToolStripSeparator9 = New ToolStripSeparator()
        Me.mnuSearchReportSystemInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator10 = New ToolStripSeparator()
        Me.mnuSearchReportStartupCommands = New ToolStripMenuItem()
        Me.mnuSearchReportRunningProcesses = New ToolStripMenuItem()
        Me.mnuSearchReportServicesInformation = New ToolStripMenuItem()
        Me.mnuSearchReportInstalledApplications = New ToolStripMenuItem()
        Me.mnuSearchReportApplicationsProcessesServices = New ToolStripMenuItem()
        Me.mnuSearchReportEnvironmentalVariablesSystem = New ToolStripMenuItem()
        Me.mnuSearchReportEnvironmentalVariablesUser = New ToolStripMenuItem()
        Me.ToolStripSeparator12 = New ToolStripSeparator()
        Me.mnuSearchReportSpecialFolders = New ToolStripMenuItem()
        Me.mnuSearchReportFileAssociations = New ToolStripMenuItem()
        Me.ToolStripSeparator23 = New ToolStripSeparator()
        Me.mnuSearchReportUserProfiles = New ToolStripMenuItem()
        Me.mnuSearchReportEnvironmentalSettings = New ToolStripMenuItem()
        Me.ToolStripSeparator17 = New ToolStripSeparator()
        Me.mnuSearchReportCPUInformation = New ToolStripMenuItem()
        Me.mnuSearchReportBIOSInformation = New ToolStripMenuItem()
        Me.mnuSearchReportVideoInformation = New ToolStripMenuItem()
        Me.mnuSearchReportMultimediaCodecsInformation = New ToolStripMenuItem()
        Me.mnuSearchReportAudioDevices = New ToolStripMenuItem()
        Me.mnuSearchReportPhysicalMemoryInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator32 = New ToolStripSeparator()
        Me.mnuSearchReportUSBControllerInformation = New ToolStripMenuItem()
        Me.mnuSearchReportUSBHubInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator33 = New ToolStripSeparator()
        Me.mnuSearchReportDriversMicrosoft = New ToolStripMenuItem()
        Me.mnuSearchReportDriversOEM = New ToolStripMenuItem()
        Me.mnuSearchReportHardware = New ToolStripMenuItem()
        Me.ToolStripSeparator18 = New ToolStripSeparator()
        Me.mnuSearchReportNetworkAdapterConfiguration = New ToolStripMenuItem()
        Me.mnuSearchReportIPV4RouteTableInformation = New ToolStripMenuItem()
        Me.ToolStripSeparator14 = New ToolStripSeparator()
        Me.mnuSearchReportLocalSharesStorage = New ToolStripMenuItem()
        Me.mnuSearchReportLocalSharesPrinter = New ToolStripMenuItem()
        Me.mnuSearchReportNetwork = New ToolStripMenuItem()
        Me.mnuSearchReportPrinterInformation = New ToolStripMenuItem()
        Me.mnuSearchReportPrinterDriversInformation = New ToolStripMenuItem()
        Me.mnuSearchReportPrinterJobsInformation = New ToolStripMenuItem()
        Me.mnuSearchReportPrinters = New ToolStripMenuItem()
        Me.mnuSearchReportCDDVDInformation = New ToolStripMenuItem()
        Me.mnuSearchReportStorageInformation = New ToolStripMenuItem()
        Me.mnuSearchReportStorageLogicalToPhysicalMapping = New ToolStripMenuItem()
        Me.mnuSearchReportStoragePhysicalInformation = New ToolStripMenuItem()
        Me.mnuSearchReportStorage = New ToolStripMenuItem()
        Me.ToolStripSeparator21 = New ToolStripSeparator()
        Me.mnuSearchReportEventErrorLogs = New ToolStripMenuItem()
        Me.mnuSearchReportReliabilityRecordsInformation = New ToolStripMenuItem()
        Me.mnuSearchReportWindowsLogs = New ToolStripMenuItem()
        Me.ToolStripSeparator13 = New ToolStripSeparator()
        Me.mnuSearchReportEndOfLog = New ToolStripMenuItem()
        Me.mnuSearchReport = New ToolStripMenuItem()
        Me.mnuToolsApplicationsCommandPromptCMD = New ToolStripMenuItem()
        Me.mnuToolsApplicationsDefrag = New ToolStripMenuItem()
        Me.mnuToolsApplicationsExplorer = New ToolStripMenuItem()
        Me.mnuToolsApplicationsMSConfig = New ToolStripMenuItem()
        Me.mnuToolsApplicationsMSPaint = New ToolStripMenuItem()
        Me.mnuToolsApplicationsNotepad = New ToolStripMenuItem()
        Me.mnuToolsApplicationsProblemStepsRecorderPSR = New ToolStripMenuItem()
        Me.mnuToolsApplicationsRegEdit = New ToolStripMenuItem()
        Me.mnuToolsApplicationsSnippingTool = New ToolStripMenuItem()
        Me.mnuToolsApplicationsTaskManage = New ToolStripMenuItem()
        Me.mnuToolsApplications = New ToolStripMenuItem()
        Me.mnuToolsControlPanelBitLockerEncryption = New ToolStripMenuItem()
        Me.mnuToolsControlPanelCredentialManager = New ToolStripMenuItem()
        Me.mnuToolsControlPanelDefaultPrograms = New ToolStripMenuItem()
        Me.mnuToolsControlPanelDeviceManager = New ToolStripMenuItem()
        Me.mnuToolsControlPanelEaseOfAccessCenter = New ToolStripMenuItem()
        Me.mnuToolsControlPanelInternetOptions = New ToolStripMenuItem()
        Me.mnuToolsControlPanelMailMicrosoftOutlookSettings = New ToolStripMenuItem()
        Me.mnuToolsControlPanelNetworkAdapters = New ToolStripMenuItem()
        Me.mnuToolsControlPanelPowerSettings = New ToolStripMenuItem()
        Me.mnuToolsControlPanelProgramsAndFeatures = New ToolStripMenuItem()
        Me.mnuToolsControlPanelRegionAndLangaugeSettings = New ToolStripMenuItem()
        Me.mnuToolsControlPanelSoundSettings = New ToolStripMenuItem()
        Me.mnuToolsControlPanelStorageSpaces = New ToolStripMenuItem()
        Me.mnuToolsControlPanelSystemProperties = New ToolStripMenuItem()
        Me.mnuToolsControlPanelTroubleshooting = New ToolStripMenuItem()
        Me.mnuToolsControlPanelUserAccounts = New ToolStripMenuItem()
        Me.mnuToolsControlPanelWindowsFirewall = New ToolStripMenuItem()
        Me.mnuToolsControlPanel = New ToolStripMenuItem()
        Me.mnuToolsMonitorsPerformanceMonitor = New ToolStripMenuItem()
        Me.mnuToolsMonitorsReliabilityMonitor = New ToolStripMenuItem()
        Me.mnuToolsMonitorsResourceMonitor = New ToolStripMenuItem()
        Me.mnuToolsMonitors = New ToolStripMenuItem()
        Me.mnuToolsManagementToolsComputerManagement = New ToolStripMenuItem()
        Me.mnuToolsManagementToolsDiskManagement = New ToolStripMenuItem()
        Me.mnuToolsManagementToolsPrinterManagement = New ToolStripMenuItem()
        Me.mnuToolsManagementToolsServicesManagement = New ToolStripMenuItem()
        Me.mnuToolsManagementTools = New ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New ToolStripSeparator()
        Me.mnuToolsLegacyHardware = New ToolStripMenuItem()
        Me.mnuTools = New ToolStripMenuItem()
        Me.mnuOptionsPreferences = New ToolStripMenuItem()
        Me.ToolStripSeparator6 = New ToolStripSeparator()
        Me.mnuOptionsDefaultLoggingPathIs = New ToolStripMenuItem()
        Me.mnuOptionsAlternateLoggingPathInUse = New ToolStripMenuItem()
        Me.mnuOptionsChooseAlternateLoggingPath = New ToolStripMenuItem()
        Me.mnuOptionsResetLoggingPathToDefault = New ToolStripMenuItem()
        Me.ToolStripSeparator16 = New ToolStripSeparator()
        Me.mnuOptionsOpenLoggingFolderInExplorer = New ToolStripMenuItem()
        Me.mnuOptions = New ToolStripMenuItem()
        Me.mnuHelpViewHelp = New ToolStripMenuItem()
        Me.ToolStripSeparator4 = New ToolStripSeparator()
        Me.mnuHelpAbout = New ToolStripMenuItem()
        Me.mnuHelpDisplaySplashScreen = New ToolStripMenuItem()
        Me.ToolStripSeparator19 = New ToolStripSeparator()
        Me.mnuHelpWebsite = New ToolStripMenuItem()
        Me.mnuHelp = New ToolStripMenuItem()
        Me.mnuSpaceHolder = New ToolStripTextBox()
        Me.mnuMultiLineTabs = New ToolStripMenuItem()
        Me.ToolStripContainer1 = New ToolStripContainer()
        Me.ToolStripExternalApplications = New ToolStrip()
        Me.ToolStripCMD = New ToolStripButton()
        Me.ToolStripButtonDefrag = New ToolStripButton()
        Me.ToolStripButtonExplorer = New ToolStripButton()
        Me.ToolStripButtonMSConfig = New ToolStripButton()
        Me.ToolStripButtonMSPaint = New ToolStripButton()
        Me.ToolStripButtonNotepad = New ToolStripButton()
        Me.ToolStripButtonProblemStepsRecorder = New ToolStripButton()
        Me.ToolStripButtonRegEdit = New ToolStripButton()
        Me.ToolStripButtonSnippingTool = New ToolStripButton()
        Me.ToolStripButtonTaskManager = New ToolStripButton()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.ToolStripButtonBitLockerEncryption = New ToolStripButton()
        Me.ToolStripButtonCredentialManager = New ToolStripButton()
        Me.ToolStripButtonDefaultPrograms = New ToolStripButton()
        Me.ToolStripButtonDeviceManager = New ToolStripButton()
        Me.ToolStripButtonEaseofAccessCenter = New ToolStripButton()
        Me.ToolStripButtonInternetOptions = New ToolStripButton()
        Me.ToolStripButtonMailMicrosoftOutlookSettings = New ToolStripButton()
        Me.ToolStripButtonNetworkAdapters = New ToolStripButton()
        Me.ToolStripButtonPowerOptions = New ToolStripButton()
        Me.ToolStripButtonProgramsAndFeatures = New ToolStripButton()
        Me.ToolStripButtonRegionsettings = New ToolStripButton()
        Me.ToolStripButtonSoundSettings = New ToolStripButton()
        Me.ToolStripButtonStorageSpaces = New ToolStripButton()
        Me.ToolStripButtonSystemProperties = New ToolStripButton()
        Me.ToolStripButtonTroubleshooting = New ToolStripButton()
        Me.ToolStripButtonUserAccounts = New ToolStripButton()
        Me.ToolStripButtonWindowsFirewall = New ToolStripButton()
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.ToolStripButtonPerformanceMonitor = New ToolStripButton()
        Me.ToolStripButtonResourceMonitor = New ToolStripButton()
        Me.ToolStripButtonReliabilityMonitor = New ToolStripButton()
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.ToolStripButtonComputerManagement = New ToolStripButton()
        Me.ToolStripButtonDiskManagement = New ToolStripButton()
        Me.ToolStripButtonPrinterManagement = New ToolStripButton()
        Me.ToolStripButtonServicesManagement = New ToolStripButton()
        Me.TableLayoutPanel1 = New TableLayoutPanel()
        Me.grpTitlePanel = New GroupBox()
        Me.picLogoPicture = New PictureBox()
        Me.pnlScanningInformation = New Panel()
        Me.btnRunAssessment = New Button()
        Me.btnDisplayResults = New Button()
        Me.btnOpenPreviousResultsFile = New Button()
        Me.btnRefreshTabs = New Button()
        Me.btnHelp10 = New Button()
        Me.Button1 = New Button()
        Me.pgProgress = New ProgressBar()
        Me.picProcessing = New PictureBox()
        Me.lblInstallerVerion = New Label()
        Me.tabCtlInformation = New TabControl()
        Me.tabDashboard = New TabPage()
        Me.splDashBoard = New SplitContainer()
        Me.tlbarDashboardView = New ToolStrip()
        Me.tlbarDashboardViewDetails = New ToolStripButton()
        Me.tlbarDashboardViewLargeIcons = New ToolStripButton()
        Me.tlbarDashboardViewList = New ToolStripButton()
        Me.tlbarDashboardViewSmallIcons = New ToolStripButton()
        Me.btnHelp1 = New Button()
        Me.lstViewDashboard = New ListView()
        Me.ListViewColumnInformationTab = New ColumnHeader()
        Me.ListViewColumnDescription = New ColumnHeader()
        Me.tabApplicationStatus = New TabPage()
        Me.pnlScanOrDisplayTabs = New Panel()
        Me.lblApplicationStatus = New TextBox()
        Me.TextBox1 = New TextBox()
        Me.tabSystemInformation = New TabPage()
        Me.splSystemInformation = New SplitContainer()
        Me.pnlSystemInformation = New Panel()
        Me.grpSystemInformation = New GroupBox()
        Me.pnlSystemInformationInside = New Panel()
        Me.btnCopySystemInformation = New Button()
        Me.lblCurrentDateTime = New Label()
        Me.lblWindowsVersion = New Label()
        Me.lblOSInstallDate = New Label()
        Me.lblLastRebootDate = New Label()
        Me.lblComputerModel = New Label()
        Me.lblWindowsDirectory = New LinkLabel()
        Me.lblComputerLanguage = New Label()
        Me.lblProcessor = New LinkLabel()
        Me.lblBiosVersion = New LinkLabel()
        Me.lblInstalledRAM = New LinkLabel()
        Me.lblComputerVideoAdapter = New LinkLabel()
        Me.lblDisplayResolution = New LinkLabel()
        Me.lblCurrentUser = New Label()
        Me.lblComputerName = New Label()
        Me.lblIPAddress = New LinkLabel()
        Me.lblCDriveSpace = New LinkLabel()
        Me.lblOSProductID = New Label()
        Me.lblOSProductKey = New Label()
        Me.lblOfficeVersion = New Label()
        Me.pnlResourceUsageGraphs = New Panel()
        Me.lblCPUUsagelbl = New Label()
        Me.lblCPUUsageValue = New Label()
        Me.picCPUUsage = New PictureBox()
        Me.lblMemoryUsagelbl = New Label()
        Me.lblMemoryUsageValue = New Label()
        Me.picMemoryUsage = New PictureBox()
        Me.lblPagingFileUsagelbl = New Label()
        Me.lblPageFileUsageValue = New Label()
        Me.picPagingFileUsage = New PictureBox()
        Me.lblDiskTimeUsagelbl = New Label()
        Me.lblDiskTimeUsageValue = New Label()
        Me.picDiskTimeUsage = New PictureBox()
        Me.lblGraphUpdateSpeed = New Label()
        Me.trkbarGraphUpdateSpeed = New TrackBar()
        Me.lblGraphingScale = New Label()
        Me.tabEnvironmentalVariablesSystem = New TabPage()
        Me.splEnvirVarSystem = New SplitContainer()
        Me.pnlSystemVariables = New Panel()
        Me.grpEnvirVarSystem = New GroupBox()
        Me.btnPopulateEnvironmentalVariablesSystem = New Button()
        Me.btnCancelEnvironmentalVariablesSystem = New Button()
        Me.btnCopyEnvironmentalVariablesSystem = New Button()
        Me.btnClearInfoEnvironmentalVariablesSystem = New Button()
        Me.btnEnvironmentalVariablesSystemPreferences = New Button()
        Me.btnHelp8 = New Button()
        Me.lblSysVarItemCountlbl = New Label()
        Me.lblEnvironmentalVariablesSystemCount = New Label()
        Me.lblEnvironmentalVariablesSystemStatus = New Label()
        Me.picButtonBackEnvironmentalVariablesSystem = New PictureBox()
        Me.tabctlEnvironmentalVariablesSystem = New TabControl()
        Me.tabctlEnvironmentalVariablesSystemlst = New TabPage()
        Me.tabctlEnvironmentalVariablesSystemdta = New TabPage()
        Me.lstEnvironmentalVariablesSystem = New ListView()
        Me.dtaEnvironmentalVariablesSystem = New DataGridView()
        Me.tabEnvironmentalVariablesUser = New TabPage()
        Me.splUserVariables = New SplitContainer()
        Me.pnlUserVariables = New Panel()
        Me.grpUserVariables = New GroupBox()
        Me.btnPopulateEnvironmentalVariablesUser = New Button()
        Me.btnCancelEnvironmentalVariablesUser = New Button()
        Me.btnCopyEnvironmentalVariablesUser = New Button()
        Me.btnClearInfoEnvironmentalVariablesUser = New Button()
        Me.btnEnvironmentalVariablesUserPreferences = New Button()
        Me.btnHelp14 = New Button()
        Me.lblUserVarItemCountlbl = New Label()
        Me.lblEnvironmentalVariablesUserCount = New Label()
        Me.lblEnvironmentalVariablesUserStatus = New Label()
        Me.picButtonBackEnvironmentalVariablesUser = New PictureBox()
        Me.tabctlEnvironmentalVariablesUser = New TabControl()
        Me.tabctlEnvironmentalVariablesUserlst = New TabPage()
        Me.tabctlEnvironmentalVariablesUserdta = New TabPage()
        Me.lstEnvironmentalVariablesUser = New ListView()
        Me.dtaEnvironmentalVariablesUser = New DataGridView()
        Me.tabSpecialFolders = New TabPage()
        Me.splSpecialFolders = New SplitContainer()
        Me.pnlSpecialFolders = New Panel()
        Me.grpSpecialFolders = New GroupBox()
        Me.btnPopulateSpecialFolders = New Button()
        Me.btnCancelSpecialFolders = New Button()
        Me.btnCopySpecialFolders = New Button()
        Me.btnClearInfoSpecialFolders = New Button()
        Me.btnPreferencesSpecialFolders = New Button()
        Me.btnHelp42 = New Button()
        Me.lblSpecialFoldersCountlbl = New Label()
        Me.lblSpecialFoldersCount = New Label()
        Me.lblSpecialFoldersStatus = New Label()
        Me.PictureBox22 = New PictureBox()
        Me.tabctlSpecialFolders = New TabControl()
        Me.tabctlSpecialFolderslst = New TabPage()
        Me.tabctlSpecialFoldersdta = New TabPage()
        Me.lstSpecialFolders = New ListView()
        Me.dtaSpecialFolders = New DataGridView()
        Me.tabFileAssociations = New TabPage()
        Me.splFileAssociations = New SplitContainer()
        Me.pnlFileAssociations = New Panel()
        Me.grpFileAssociations = New GroupBox()
        Me.btnPopulateFileAssociations = New Button()
        Me.btnCancelFileAssociations = New Button()
        Me.btnCopyFileAssociations = New Button()
        Me.btnClearInfoFileAssociations = New Button()
        Me.btnPreferencesFileAssociations = New Button()
        Me.btnHelp43 = New Button()
        Me.lblFileAssociationsCountlbl = New Label()
        Me.lblFileAssociationsCount = New Label()
        Me.lblFileAssociationsStatus = New Label()
        Me.PictureBox21 = New PictureBox()
        Me.tabctlFileAssociations = New TabControl()
        Me.tabctlFileAssociationslst = New TabPage()
        Me.tabctlFileAssociationsdta = New TabPage()
        Me.lstFileAssociations = New ListView()
        Me.dtaFileAssociations = New DataGridView()
        Me.tabStartupCommands = New TabPage()
        Me.splStartupCommands = New SplitContainer()
        Me.pnlStartupCommands = New Panel()
        Me.grpBoxStartupCommands = New GroupBox()
        Me.btnPopulateStartupCommands = New Button()
        Me.btnCancelStartupCommands = New Button()
        Me.btnCopyStartupCommands = New Button()
        Me.btnClearInfoStartupCommands = New Button()
        Me.btnStartupCommandsPreferences = New Button()
        Me.btnHelp15 = New Button()
        Me.lblStartupItemCountlbl = New Label()
        Me.lblStartupCommandsCount = New Label()
        Me.lblStartupCommandsStatus = New Label()
        Me.picButtonBackStartupCommands = New PictureBox()
        Me.tabctlStartupCommands = New TabControl()
        Me.tabStartupCommandslst = New TabPage()
        Me.tabStartupCommandsdta = New TabPage()
        Me.lstStartupCommands = New ListView()
        Me.dtaStartupCommands = New DataGridView()
        Me.tabRunningProcesses = New TabPage()
        Me.splRunningProcesses = New SplitContainer()
        Me.pnlRunningProcesses = New Panel()
        Me.grpRunningProcesses = New GroupBox()
        Me.btnPopulateRunningProcesses = New Button()
        Me.btnCancelRunningProcesses = New Button()
        Me.btnCopyRunningProcesses = New Button()
        Me.btnClearInfoRunningProcesses = New Button()
        Me.btnRunningProcessesPreferences = New Button()
        Me.btnHelp16 = New Button()
        Me.lblRunningProcessesCountlbl = New Label()
        Me.lblRunningProcessesCount = New Label()
        Me.lblRunningProcessesStatus = New Label()
        Me.PicButtonBackProcessesList = New PictureBox()
        Me.tabctlRunningProcesses = New TabControl()
        Me.tabctlRunningProcesseslst = New TabPage()
        Me.tabctlRunningProcessesdta = New TabPage()
        Me.lstRunningProcesses = New ListView()
        Me.dtaRunningProcesses = New DataGridView()
        Me.tabServicesInformation = New TabPage()
        Me.splServicesInformation = New SplitContainer()
        Me.pnlServicesInformation = New Panel()
        Me.grpServicesInformation = New GroupBox()
        Me.btnPopulateServicesInformation = New Button()
        Me.btnCancelServicesInformation = New Button()
        Me.btnCopyServicesInformation = New Button()
        Me.btnClearInfoServicesInformation = New Button()
        Me.btnPreferencesServicesInformation = New Button()
        Me.btnHelp17 = New Button()
        Me.lblServicesInformationCountLbl = New Label()
        Me.lblServicesInformationCount = New Label()
        Me.lblServicesInformationStatus = New Label()
        Me.picButtonBackServicesInformation = New PictureBox()
        Me.tabctlServicesInformation = New TabControl()
        Me.tabctlServicesInformationlst = New TabPage()
        Me.tabctlServicesInformationdta = New TabPage()
        Me.lstServicesInformation = New ListView()
        Me.dtaServicesInformation = New DataGridView()
        Me.tabInstalledApplications = New TabPage()
        Me.splInstalledApplications = New SplitContainer()
        Me.pnlInstalledApplications = New Panel()
        Me.grpInstalledApplications = New GroupBox()
        Me.btnPopulateInstalledApplications = New Button()
        Me.btnCancelInstalledApplications = New Button()
        Me.btnCopyInstalledApplications = New Button()
        Me.btnClearInfoInstalledApplications = New Button()
        Me.btnInstalledApplicationsPreferences = New Button()
        Me.btnHelp18 = New Button()
        Me.lblInstalledApplicationsCountlbl = New Label()
        Me.lblInstalledApplicationsCount = New Label()
        Me.lblInstalledApplicationsStatus = New Label()
        Me.picButtonBackInstalledApplications = New PictureBox()
        Me.tabctlInstalledApplications = New TabControl()
        Me.tabctlInstalledApplicationslst = New TabPage()
        Me.tabctlInstalledApplicationsdta = New TabPage()
        Me.lstInstalledApplications = New ListView()
        Me.dtaInstalledApplications = New DataGridView()
        Me.tabEventErrorLogs = New TabPage()
        Me.splEventErrorLogs = New SplitContainer()
        Me.pnlEventErrorLogs = New Panel()
        Me.grpEventErrorLogs = New GroupBox()
        Me.btnPopulateEventErrorLogs = New Button()
        Me.btnCancelEventErrorLogs = New Button()
        Me.btnCopyEventErrorLogs = New Button()
        Me.btnClearInfoEventErrorLogs = New Button()
        Me.btnEventErrorLogsPreferences = New Button()
        Me.btnHelp19 = New Button()
        Me.lblEventErrorLogslbl = New Label()
        Me.lblEventErrorLogsCount = New Label()
        Me.lblEventErrorLogsStatus = New Label()
        Me.picButtonBackEventErrorLogs = New PictureBox()
        Me.tabctlEventErrorLogs = New TabControl()
        Me.tabctlEventErrorLogslst = New TabPage()
        Me.tabctlEventErrorLogsdta = New TabPage()
        Me.lstEventErrorLogs = New ListView()
        Me.dtaEventErrorLogs = New DataGridView()
        Me.tabReliabilityRecords = New TabPage()
        Me.splReliabilityRecords = New SplitContainer()
        Me.pnlReliabilityRecords = New Panel()
        Me.grpReliabilityRecords = New GroupBox()
        Me.btnPopulateReliabilityRecords = New Button()
        Me.btnCancelReliabilityRecords = New Button()
        Me.btnCopyReliabilityRecords = New Button()
        Me.btnClearInfoReliabilityRecords = New Button()
        Me.btnReliabilityRecordsPreferences = New Button()
        Me.btnHelp20 = New Button()
        Me.lblReliabilityRecordsCountlbl = New Label()
        Me.lblReliabilityRecordsCount = New Label()
        Me.lblReliabilityRecordsStatus = New Label()
        Me.picButtonBackReliabilityRecords = New PictureBox()
        Me.tabctlReliabilityRecords = New TabControl()
        Me.tabctlReliabilityRecordslst = New TabPage()
        Me.tabctlReliabilityRecordsdta = New TabPage()
        Me.lstReliabilityRecords = New ListView()
        Me.dtaReliabilityRecords = New DataGridView()
        Me.tabStorageShares = New TabPage()
        Me.splStorageShares = New SplitContainer()
        Me.pnlStorageShares = New Panel()
        Me.grpStorageShares = New GroupBox()
        Me.btnPopulateStorageShares = New Button()
        Me.btnCancelStorageShares = New Button()
        Me.btnCopyStorageShares = New Button()
        Me.btnClearInfoStorageShares = New Button()
        Me.btnStorageSharesPreferences = New Button()
        Me.btnHelp21 = New Button()
        Me.lblStorageSharesItemCountlbl = New Label()
        Me.lblStorageSharesCount = New Label()
        Me.lblStorageSharesStatus = New Label()
        Me.picButtonBackStorageShares = New PictureBox()
        Me.tabctlStorageShares = New TabControl()
        Me.tabctlStorageShareslst = New TabPage()
        Me.tabctlStorageSharesdta = New TabPage()
        Me.lstStorageShares = New ListView()
        Me.dtaStorageShares = New DataGridView()
        Me.tabPrinterShares = New TabPage()
        Me.splPrinterShares = New SplitContainer()
        Me.pnlPrinterShares = New Panel()
        Me.grpPrinterShares = New GroupBox()
        Me.btnPopulatePrinterShares = New Button()
        Me.btnCancelPrinterShares = New Button()
        Me.btnCopyPrinterShares = New Button()
        Me.btnClearInfoPrinterShares = New Button()
        Me.btnPrinterSharesPreferences = New Button()
        Me.btnHelp22 = New Button()
        Me.lblPrinterShareItemCountlbl = New Label()
        Me.lblPrinterSharesCount = New Label()
        Me.lblPrinterSharesStatus = New Label()
        Me.picButtonBackPrinterShares = New PictureBox()
        Me.tabctlPrinterShares = New TabControl()
        Me.tabctlPrinterShareslst = New TabPage()
        Me.tabctlPrinterSharesdta = New TabPage()
        Me.lstPrinterShares = New ListView()
        Me.dtaPrinterShares = New DataGridView()
        Me.tabCPUInformation = New TabPage()
        Me.splCPUInformation = New SplitContainer()
        Me.pnlCPUInformation = New Panel()
        Me.grpCPUInformation = New GroupBox()
        Me.btnPopulateCPUInformation = New Button()
        Me.btnCopyCPUInformation = New Button()
        Me.btnClearInfoCPUInformation = New Button()
        Me.btnPreferencesCPUInformation = New Button()
        Me.btnHelp49 = New Button()
        Me.picButtonsCPUInformation = New PictureBox()
        Me.tabctlCPUInformation = New TabControl()
        Me.tabctlCPUInformationlst = New TabPage()
        Me.tabctlCPUInformationdta = New TabPage()
        Me.lstCPUInformation = New ListView()
        Me.dtaCPUInformation = New DataGridView()
        Me.tabBIOSInformation = New TabPage()
        Me.splBIOSInformation = New SplitContainer()
        Me.pnlBIOSInformation = New Panel()
        Me.grpBIOSInformation = New GroupBox()
        Me.btnPopulateBIOSInformation = New Button()
        Me.btnCopyBiosInformation = New Button()
        Me.btnClearInfoBiosInformation = New Button()
        Me.btnPreferencesBiosInformation = New Button()
        Me.btnHelp48 = New Button()
        Me.picButtonsBIOSInformation = New PictureBox()
        Me.splBiosInformationSections = New SplitContainer()
        Me.pnlBiosInformationBasicInformation = New Panel()
        Me.lblBIOSManufacturer = New Label()
        Me.lblBIOSModel = New Label()
        Me.lblBIOSVersionBIOS = New Label()
        Me.lblBIOSReleaseDate = New Label()
        Me.lblBIOSSMBIOSPresent = New Label()
        Me.lblBIOSSMBIOSVersion = New Label()
        Me.lstBIOSInformation = New ListView()
        Me.tabVideoInformation = New TabPage()
        Me.splVideoInformation = New SplitContainer()
        Me.pnlVideoInformation = New Panel()
        Me.grpVideoInformation = New GroupBox()
        Me.btnPopulateVideoInformation = New Button()
        Me.btnCopyVideoInformation = New Button()
        Me.btnClearInfoVideoInformation = New Button()
        Me.btnPreferencesVideoInformation = New Button()
        Me.btnHelp47 = New Button()
        Me.picButtonsVideoInformation = New PictureBox()
        Me.splVideoInformationDetails = New SplitContainer()
        Me.pnlVideoInformationDetails = New Panel()
        Me.lblNumberControllers = New Label()
        Me.lblNumberOfScreens = New Label()
        Me.lblPrimaryScreenDimensions = New Label()
        Me.lblPrimaryScreenWorkingArea = New Label()
        Me.lblSecondaryScreenDimensions = New Label()
        Me.lblSecondaryScreenWorkingArea = New Label()
        Me.lblTertiaryScreenDimensions = New Label()
        Me.lblTertiaryScreenWorkingArea = New Label()
        Me.lblQuatnernaryScreenDimensions = New Label()
        Me.lblQuatnernaryScreenWorkingArea = New Label()
        Me.tabctlVideoInformation = New TabControl()
        Me.tabctlVideoInformationlst = New TabPage()
        Me.tabctlVideoInformationdta = New TabPage()
        Me.lstVideoInformation = New ListView()
        Me.dtaVideoInformation = New DataGridView()
        Me.tabMultimediaCodecsInformation = New TabPage()
        Me.splMultimediaCodecsInformation = New SplitContainer()
        Me.pnlMultimediaCodecsInformation = New Panel()
        Me.grpMultimediaCodecsInformation = New GroupBox()
        Me.btnPopulateMultimediaCodecsInformation = New Button()
        Me.btnCopyMultimediaCodecsInformation = New Button()
        Me.btnClearInfoMultimediaCodecsInformation = New Button()
        Me.btnPreferencesMultimediaCodecsInformation = New Button()
        Me.btnHelp46 = New Button()
        Me.picButtonsMultimediaCodecsInformation = New PictureBox()
        Me.tabctlMultimediaCodecsInformation = New TabControl()
        Me.tabctlMultimediaCodecsInformationlst = New TabPage()
        Me.tabctlMultimediaCodecsInformationdta = New TabPage()
        Me.lstMultimediaCodecsInformation = New ListView()
        Me.dtaMultimediaCodecsInformation = New DataGridView()
        Me.tabAudioDevices = New TabPage()
        Me.splAudioDevices = New SplitContainer()
        Me.pnlAudioDevices = New Panel()
        Me.grpAudioDevices = New GroupBox()
        Me.btnPopulateAudioDevices = New Button()
        Me.btnCancelAudioDevices = New Button()
        Me.btnCopyAudioDevices = New Button()
        Me.btnClearInfoAudioDevices = New Button()
        Me.btnAudioDevicesPreferences = New Button()
        Me.btnHelp25 = New Button()
        Me.lblAudioDevicesItemCountlbl = New Label()
        Me.lblAudioDevicesCount = New Label()
        Me.lblAudioDevicesStatus = New Label()
        Me.picButtonBackAudioDevices = New PictureBox()
        Me.tabctlAudioDevices = New TabControl()
        Me.tabctlAudioDeviceslst = New TabPage()
        Me.tabctlAudioDevicesdta = New TabPage()
        Me.lstAudioDevices = New ListView()
        Me.dtaAudioDevices = New DataGridView()
        Me.tabMemoryPhysicalInformation = New TabPage()
        Me.splMemoryPhysicalInformation = New SplitContainer()
        Me.pnlMemoryPhysicalInformation = New Panel()
        Me.grpMemoryPhysicalInformation = New GroupBox()
        Me.btnPopulateMemoryPhysical = New Button()
        Me.btnCancelMemoryPhysical = New Button()
        Me.btnCopyMemoryPhysical = New Button()
        Me.btnClearInfoMemoryPhysical = New Button()
        Me.btnMemoryInformationPreferences = New Button()
        Me.btnHelp26 = New Button()
        Me.lblMemoryPhysicalInformationCountlbl = New Label()
        Me.lblMemoryPhysicalCount = New Label()
        Me.lblMemoryPhysicalStatus = New Label()
        Me.picButtonBackMemoryInformation = New PictureBox()
        Me.tabctlMemoryPhysical = New TabControl()
        Me.tabctlMemoryPhysicallst = New TabPage()
        Me.tabctlMemoryPhysicaldta = New TabPage()
        Me.lstMemoryPhysical = New ListView()
        Me.dtaMemoryPhysical = New DataGridView()
        Me.tabUSBControllerInformation = New TabPage()
        Me.splUSBControllerInformation = New SplitContainer()
        Me.pnlUSBControllerInformation = New Panel()
        Me.grpUSBControllerInformation = New GroupBox()
        Me.btnPopulateUSBControllerInformation = New Button()
        Me.btnCopyUSBControllerInformation = New Button()
        Me.btnClearInfoUSBControllerInformation = New Button()
        Me.btnPreferencesUSBControllerInformation = New Button()
        Me.btnHelp45 = New Button()
        Me.picButtonsUSBControllerInformation = New PictureBox()
        Me.tabctlUSBControllerInformation = New TabControl()
        Me.tabctlUSBControllerInformationlst = New TabPage()
        Me.tabctlUSBControllerInformationdta = New TabPage()
        Me.lstUSBControllerInformation = New ListView()
        Me.dtaUSBControllerInformation = New DataGridView()
        Me.tabUSBHubInformation = New TabPage()
        Me.splUSBHubInformation = New SplitContainer()
        Me.pnlUSBHubInformation = New Panel()
        Me.grpUSBHubInformation = New GroupBox()
        Me.btnPopulateUSBHubInformation = New Button()
        Me.btnCopyUSBHubInformation = New Button()
        Me.btnClearInfoUSBHubInformation = New Button()
        Me.btnPreferencesUSBHubInformation = New Button()
        Me.btnHelp44 = New Button()
        Me.picButtonsUSBHubInformation = New PictureBox()
        Me.tabctlUSBHubInformation = New TabControl()
        Me.tabctlUSBHubInformationlst = New TabPage()
        Me.tabctlUSBHubInformationdta = New TabPage()
        Me.lstUSBHubInformation = New ListView()
        Me.dtaUSBHubInformation = New DataGridView()
        Me.tabDriversMicrosoft = New TabPage()
        Me.splDriversMicrosoft = New SplitContainer()
        Me.pnlDriversMicrosoft = New Panel()
        Me.grpDriversMicrosoft = New GroupBox()
        Me.btnPopulateDriversMicrosoft = New Button()
        Me.btnCancelDriversMicrosoft = New Button()
        Me.btnCopyDriversMicrosoft = New Button()
        Me.btnClearInfoDriversMicrosoft = New Button()
        Me.btnDriversMicrosoftPreferences = New Button()
        Me.btnHelp23 = New Button()
        Me.lblDriversMicrosoftItemCountlbl = New Label()
        Me.lblDriversMicrosoftCount = New Label()
        Me.lblDriversMicrosoftStatus = New Label()
        Me.picButtonBackDriversMicrosoft = New PictureBox()
        Me.tabctlDriversMicrosoft = New TabControl()
        Me.tabctlDriversMicrosoftlst = New TabPage()
        Me.tabctlDriversMicrosoftdta = New TabPage()
        Me.lstDriversMicrosoft = New ListView()
        Me.dtaDriversMicrosoft = New DataGridView()
        Me.tabDriversOEM = New TabPage()
        Me.splDriversOEM = New SplitContainer()
        Me.pnlDriversOEM = New Panel()
        Me.grpDriversOEM = New GroupBox()
        Me.btnPopulateDriversOEM = New Button()
        Me.btnCancelDriversOEM = New Button()
        Me.btnCopyDriversOEM = New Button()
        Me.btnClearInfoDriversOEM = New Button()
        Me.btnDriversOEMPreferences = New Button()
        Me.btnHelp24 = New Button()
        Me.lblDriversOEMItemCountlbl = New Label()
        Me.lblDriversOEMCount = New Label()
        Me.lblDriversOEMStatus = New Label()
        Me.picButtonBackDriversOEM = New PictureBox()
        Me.tabctlDriversOEM = New TabControl()
        Me.tabctlDriversOEMlst = New TabPage()
        Me.tabctlDriversOEMdta = New TabPage()
        Me.lstDriversOEM = New ListView()
        Me.dtaDriversOEM = New DataGridView()
        Me.tabCDDVDInformation = New TabPage()
        Me.splCDDVDInformation = New SplitContainer()
        Me.pnlCDDVDInformation = New Panel()
        Me.grpCDDVDInformation = New GroupBox()
        Me.btnPopulateCDDVDInformation = New Button()
        Me.btnCancelCDDVDInformation = New Button()
        Me.btnCopyCDDVDInformation = New Button()
        Me.btnClearInfoCDDVDInformation = New Button()
        Me.btnCDDVDInformationPreferences = New Button()
        Me.btnHelp27 = New Button()
        Me.lblCDDVDInformationCountlbl = New Label()
        Me.lblCDDVDInformationCount = New Label()
        Me.lblCDDVDInformationStatus = New Label()
        Me.PictureBox1 = New PictureBox()
        Me.tabctlCDDVDInformation = New TabControl()
        Me.tabctlCDDVDInformationlst = New TabPage()
        Me.tabctlCDDVDInformationdta = New TabPage()
        Me.lstCDDVDInformation = New ListView()
        Me.dtaCDDVDInformation = New DataGridView()
        Me.tabStorageInformation = New TabPage()
        Me.splStorageInformation = New SplitContainer()
        Me.pnlStorageInformation = New Panel()
        Me.grpStorageInformation = New GroupBox()
        Me.btnPopulateStorageInformation = New Button()
        Me.btnCancelStorageInformation = New Button()
        Me.btnCopyStorageInformation = New Button()
        Me.btnClearInfoStorageInformation = New Button()
        Me.btnStorageInformationPreferences = New Button()
        Me.btnHelp28 = New Button()
        Me.lblStorageInformationCountlbl = New Label()
        Me.lblStorageInformationCount = New Label()
        Me.lblStorageInformationStatus = New Label()
        Me.PictureBox2 = New PictureBox()
        Me.tabctlStorageInformation = New TabControl()
        Me.tabctlStorageInformationlst = New TabPage()
        Me.tabctlStorageInformationdta = New TabPage()
        Me.lstStorageInformation = New ListView()
        Me.dtaStorageInformation = New DataGridView()
        Me.tabStorageLogicalToPhysicalMapping = New TabPage()
        Me.splStorageLogicalToPhysicalMapping = New SplitContainer()
        Me.pblStorageLogicalToPhysicalMapping = New Panel()
        Me.grpStorageLogicalToPhysicalMapping = New GroupBox()
        Me.btnPopulateStorageLogicalToPhysicalMapping = New Button()
        Me.btnCancelStorageLogicalToPhysicalMapping = New Button()
        Me.btnCopyStorageLogicalToPhysicalMapping = New Button()
        Me.btnClearInfoStorageLogicalToPhysicalMapping = New Button()
        Me.btnStorageLogicalToPhysicalMappingPreferences = New Button()
        Me.btnHelp29 = New Button()
        Me.lblStorageLogicalToPhysicalMappingCountlbl = New Label()
        Me.lblStorageLogicalToPhysicalMappingCount = New Label()
        Me.lblStorageLogicalToPhysicalMappingStatus = New Label()
        Me.PictureBox3 = New PictureBox()
        Me.tabctlStorageLogicalToPhysicalMapping = New TabControl()
        Me.tabctlStorageLogicalToPhysicalMappinglst = New TabPage()
        Me.tabctlStorageLogicalToPhysicalMappingdta = New TabPage()
        Me.lstStorageLogicalToPhysicalMapping = New ListView()
        Me.dtaStorageLogicalToPhysicalMapping = New DataGridView()
        Me.tabStoragePhysicalInformation = New TabPage()
        Me.splStoragePhysicalInformation = New SplitContainer()
        Me.pnlStoragePhysicalInformation = New Panel()
        Me.grpStoragePhysicalInformation = New GroupBox()
        Me.btnPopulateStoragePhysicalInformation = New Button()
        Me.btnCancelStoragePhysicalInformation = New Button()
        Me.btnCopyStoragePhysicalInformation = New Button()
        Me.btnClearInfoStoragePhysicalInformation = New Button()
        Me.btnStoragePhysicalInformationPreferences = New Button()
        Me.btnHelp30 = New Button()
        Me.lblStoragePhysicalInformationCountlbl = New Label()
        Me.lblStoragePhysicalInformationCount = New Label()
        Me.lblStoragePhysicalInformationStatus = New Label()
        Me.PictureBox4 = New PictureBox()
        Me.tabctlStoragePhysicalInformation = New TabControl()
        Me.tabctlStoragePhysicalInformationlst = New TabPage()
        Me.tabctlStoragePhysicalInformationdta = New TabPage()
        Me.splStoragePhysicalInformationSplitter = New SplitContainer()
        Me.lstStoragePhysicalInformation = New ListView()
        Me.webStoragePhysicalInformation = New WebBrowser()
        Me.dtaStoragePhysicalInformation = New DataGridView()
        Me.tabPrinterInformation = New TabPage()
        Me.splPrinterInformation = New SplitContainer()
        Me.pnlPrinterInformation = New Panel()
        Me.grpPrinterInformation = New GroupBox()
        Me.btnPopulatePrinterInformation = New Button()
        Me.btnCancelPrinterInformation = New Button()
        Me.btnCopyPrinterInformation = New Button()
        Me.btnClearInfoPrinterInformation = New Button()
        Me.btnPrinterInformationPreferences = New Button()
        Me.btnHelp31 = New Button()
        Me.lblPrinterInformationCountlbl = New Label()
        Me.lblPrinterInformationCount = New Label()
        Me.lblPrinterInformationStatus = New Label()
        Me.PictureBox5 = New PictureBox()
        Me.tabctlPrinterInformation = New TabControl()
        Me.tabctlPrinterInformationlst = New TabPage()
        Me.tabctlPrinterInformationdta = New TabPage()
        Me.lstPrinterInformation = New ListView()
        Me.dtaPrinterInformation = New DataGridView()
        Me.tabPrinterDriversInformation = New TabPage()
        Me.splPrinterDriversInformation = New SplitContainer()
        Me.pnlPrinterDriversInformation = New Panel()
        Me.grpPrinterDriversInformation = New GroupBox()
        Me.btnPopulatePrinterDrivers = New Button()
        Me.btnCancelPrinterDrivers = New Button()
        Me.btnCopyPrinterDrivers = New Button()
        Me.btnClearInfoPrinterDrivers = New Button()
        Me.btnPrinterDriversPreferences = New Button()
        Me.btnHelp32 = New Button()
        Me.lblPrinterDriversInformationCountlbl = New Label()
        Me.lblPrinterDriversCount = New Label()
        Me.lblPrinterDriversStatus = New Label()
        Me.PictureBox6 = New PictureBox()
        Me.tabctlPrinterDrivers = New TabControl()
        Me.tabctlPrinterDriverslst = New TabPage()
        Me.tabctlPrinterDriversdta = New TabPage()
        Me.lstPrinterDrivers = New ListView()
        Me.dtaPrinterDrivers = New DataGridView()
        Me.tabPrintJobsInformation = New TabPage()
        Me.splPrintJobsInformation = New SplitContainer()
        Me.pnlPrintJobsInformation = New Panel()
        Me.grpPrintJobsInformation = New GroupBox()
        Me.btnPopulatePrintJobs = New Button()
        Me.btnCancelPrintJobs = New Button()
        Me.btnCopyPrintJobs = New Button()
        Me.btnClearInfoPrintJobs = New Button()
        Me.btnPrintJobsInformationPreferences = New Button()
        Me.btnHelp33 = New Button()
        Me.lblPrintJobsInformationCountlbl = New Label()
        Me.lblPrintJobsInformationCount = New Label()
        Me.lblPrintJobsInformationStatus = New Label()
        Me.PictureBox7 = New PictureBox()
        Me.tabctlPrintJobsInformation = New TabControl()
        Me.tabctlPrintJobsInformationlst = New TabPage()
        Me.tabctlPrintJobsInformationdta = New TabPage()
        Me.lstPrintJobsInformation = New ListView()
        Me.dtaPrintJobsInformation = New DataGridView()
        Me.tabNetworkAdapters = New TabPage()
        Me.splNetworkAdapters = New SplitContainer()
        Me.pnlNetworkAdapters = New Panel()
        Me.grpNetworkAdapters = New GroupBox()
        Me.btnPopulateNetworkAdapters = New Button()
        Me.btnCancelNetworkAdapters = New Button()
        Me.btnCopyNetworkAdapters = New Button()
        Me.btnClearInfoNetworkAdapters = New Button()
        Me.btnNetworkAdaptersPreferences = New Button()
        Me.btnHelp34 = New Button()
        Me.lblNetworkAdaptersCountlbl = New Label()
        Me.lblNetworkAdaptersCount = New Label()
        Me.lblNetworkAdaptersStatus = New Label()
        Me.PictureBox8 = New PictureBox()
        Me.tabctlNetworkAdapters = New TabControl()
        Me.tabctlNetworkAdapterslst = New TabPage()
        Me.tabctlNetworkAdaptersdta = New TabPage()
        Me.lstNetworkAdapters = New ListView()
        Me.dtaNetworkAdapters = New DataGridView()
        Me.tabIPV4NetworkTables = New TabPage()
        Me.splIPV4NetworkTables = New SplitContainer()
        Me.pnlIPV4NetworkTables = New Panel()
        Me.grpIPV4NetworkTables = New GroupBox()
        Me.btnPopulateIPV4NetworkTables = New Button()
        Me.btnCancelIPV4NetworkTables = New Button()
        Me.btnCopyIPV4NetworkTables = New Button()
        Me.btnClearInfoIPV4NetworkTables = New Button()
        Me.btnIPV4NetworkTablesPreferences = New Button()
        Me.btnHelp38 = New Button()
        Me.lblIPV4NetworkTablesCountlbl = New Label()
        Me.lblIPV4NetworkTablesCount = New Label()
        Me.lblIPV4NetworkTablesStatus = New Label()
        Me.PictureBox9 = New PictureBox()
        Me.tabctlIPV4NetworkTables = New TabControl()
        Me.tabctlIPV4NetworkTableslst = New TabPage()
        Me.tabctlIPV4NetworkTablesdta = New TabPage()
        Me.lstIPV4NetworkTables = New ListView()
        Me.dtaIPV4NetworkTables = New DataGridView()
        Me.tabShowAssessmentReport = New TabPage()
        Me.boxShowResults = New Panel()
        Me.splResultsTab = New SplitContainer()
        Me.grpSearchTools = New GroupBox()
        Me.lblSearchForTest = New Label()
        Me.txtSearchForText = New TextBox()
        Me.btnfindnext = New Button()
        Me.btnClearSearch = New Button()
        Me.chkSearchWholeWords = New CheckBox()
        Me.chkStartAtTopOnNewSearch = New CheckBox()
        Me.btnTopOfLog = New Button()
        Me.btnEndOfLog = New Button()
        Me.lblSearchToolsInformation = New Label()
        Me.lblSearchToolsUseToolsMenuInformation = New Label()
        Me.lblCurrentLine = New Label()
        Me.rtbShowResults = New RichTextBox()
        Me.colEnvVarSystemName = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New DataGridViewTextBoxColumn()
        Me.ContextMenuStripSystemTray = New ContextMenuStrip(Me.components)
        Me.mnuContextMenuRunAssessment = New ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New ToolStripSeparator()
        Me.mnuContextMenuRestoreApplicationWindow = New ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New ToolStripSeparator()
        Me.mnuContextMenuAbout = New ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New ToolStripSeparator()
        Me.mnuContextMenuExit = New ToolStripMenuItem()
        Me.ContextMenuStripCopySelectionfromAssessmentReport = New ContextMenuStrip(Me.components)
        Me.mnuContextMenuCopyAssessmentReportSelectionCaption = New ToolStripMenuItem()
        Me.mnuContextMenuCopyAssessmentReportSelection = New ToolStripMenuItem()
        Me.NotifyIcon = New NotifyIcon(Me.components)
        Me.ImageListDashBoard = New ImageList(Me.components)
        Me.TimerBackgroundTasks = New Timer(Me.components)
        Me.TimerSplashScreen = New Timer(Me.components)
        Me.tmrPerformanceCounter = New Timer(Me.components)
        Me.tlTipApplication = New ToolTip(Me.components)
        Me.OpenFileDialog = New OpenFileDialog()
        Me.FolderBrowserDialog = New FolderBrowserDialog()
        Me.perfcountCPU = New PerformanceCounter()
        Me.perfcountMemory = New PerformanceCounter()
        Me.perfcountPageFile = New PerformanceCounter()
        Me.perfcountDiskTime = New PerformanceCounter()
        CType(Me.perfcountCPU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perfcountMemory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perfcountPageFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perfcountDiskTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMenuStripMain.SuspendLayout()
        Me.ToolStripExternalApplications.SuspendLayout()
        Me.ContextMenuStripSystemTray.SuspendLayout()
        Me.ContextMenuStripCopySelectionfromAssessmentReport.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tabCtlInformation.SuspendLayout()
        Me.tabDashboard.SuspendLayout()
        Me.tabApplicationStatus.SuspendLayout()
        Me.tabSystemInformation.SuspendLayout()
        Me.tabEnvironmentalVariablesSystem.SuspendLayout()
        Me.tabEnvironmentalVariablesUser.SuspendLayout()
        Me.tabSpecialFolders.SuspendLayout()
        Me.tabFileAssociations.SuspendLayout()
        Me.tabStartupCommands.SuspendLayout()
        Me.tabRunningProcesses.SuspendLayout()
        Me.tabServicesInformation.SuspendLayout()
        Me.tabInstalledApplications.SuspendLayout()
        Me.tabEventErrorLogs.SuspendLayout()
        Me.tabReliabilityRecords.SuspendLayout()
        Me.tabStorageShares.SuspendLayout()
        Me.tabPrinterShares.SuspendLayout()
        Me.tabCPUInformation.SuspendLayout()
        Me.tabBIOSInformation.SuspendLayout()
        Me.tabVideoInformation.SuspendLayout()
        Me.tabMultimediaCodecsInformation.SuspendLayout()
        Me.tabAudioDevices.SuspendLayout()
        Me.tabMemoryPhysicalInformation.SuspendLayout()
        Me.tabUSBControllerInformation.SuspendLayout()
        Me.tabUSBHubInformation.SuspendLayout()
        Me.tabDriversMicrosoft.SuspendLayout()
        Me.tabDriversOEM.SuspendLayout()
        Me.tabCDDVDInformation.SuspendLayout()
        Me.tabStorageInformation.SuspendLayout()
        Me.tabStorageLogicalToPhysicalMapping.SuspendLayout()
        Me.tabStoragePhysicalInformation.SuspendLayout()
        Me.tabPrinterInformation.SuspendLayout()
        Me.tabPrinterDriversInformation.SuspendLayout()
        Me.tabPrintJobsInformation.SuspendLayout()
        Me.tabNetworkAdapters.SuspendLayout()
        Me.tabIPV4NetworkTables.SuspendLayout()
        Me.tabShowAssessmentReport.SuspendLayout()
        Me.tabctlStoragePhysicalInformationlst.SuspendLayout()
        Me.splBIOSInformation.Panel2.SuspendLayout()
        Me.splVideoInformation.Panel2.SuspendLayout()
        Me.boxShowResults.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMenuStripMain
        '
        Me.mnuMenuStripMain.Items.AddRange(New ToolStripItem() {Me.mnuActions, Me.mnuInformationTabs, Me.mnuSearchReport, Me.mnuTools, Me.mnuOptions, Me.mnuHelp, Me.mnuSpaceHolder, Me.mnuMultiLineTabs})
        Me.mnuMenuStripMain.Location = New Point(0, 0)
        Me.mnuMenuStripMain.Name = "mnuMenuStripMain"
        Me.mnuActionsRunAssessment.Name = "mnuActionsRunAssessment"
        Me.mnuActionsRunAssessment.Text = "Run &Assessment"
        Me.mnuActionsDisplayResults.Enabled = False
        Me.mnuActionsDisplayResults.Name = "mnuActionsDisplayResults"
        Me.mnuActionsDisplayResults.Text = "Display &Results"
        Me.mnuActionsOpenResultsFile.Name = "mnuActionsOpenResultsFile"
        Me.mnuActionsOpenResultsFile.Text = "&Open Results File"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.mnuActionsRefreshTabs.Name = "mnuActionsRefreshTabs"
        Me.mnuActionsRefreshTabs.Text = "Populate / Refresh &Tabs"
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.mnuActionPopulate.Name = "mnuActionPopulate"
        Me.mnuActionPopulate.Text = "&Populate Current Tab"
        Me.mnuActionCopy.Name = "mnuActionCopy"
        Me.mnuActionCopy.Text = "&Copy Current Tab"
        Me.mnuActionClearInfo.Name = "mnuActionClearInfo"
        Me.mnuActionClearInfo.Text = "C&lear Current Tab"
        Me.mnuActionCancel.Name = "mnuActionCancel"
        Me.mnuActionCancel.Text = "Ca&ncel Current Tab"
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.mnuActionClearAllTabs.Name = "mnuActionClearAllTabs"
        Me.mnuActionClearAllTabs.Text = "Clear All Ta&bs"
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.mnuActionsExit.Name = "mnuActionsExit"
        Me.mnuActionsExit.Text = "E&xit"
        Me.mnuActions.DropDownItems.AddRange(New ToolStripItem() {Me.mnuActionsRunAssessment, Me.mnuActionsDisplayResults, Me.mnuActionsOpenResultsFile, Me.ToolStripMenuItem1, Me.mnuActionsRefreshTabs, Me.ToolStripSeparator20, Me.mnuActionPopulate, Me.mnuActionCopy, Me.mnuActionClearInfo, Me.mnuActionCancel, Me.ToolStripSeparator22, Me.mnuActionClearAllTabs, Me.ToolStripMenuItem2, Me.mnuActionsExit})
        Me.mnuActions.Name = "mnuActions"
        Me.mnuActions.Text = "&Actions"
        Me.mnuInformationTabsDashboard.Name = "mnuInformationTabsDashboard"
        Me.mnuInformationTabsDashboard.ShortcutKeys = CType(((Keys.Control Or Keys.Alt) Or Keys.H), Keys)
        Me.mnuInformationTabsDashboard.Text = "&Dashboard"
        Me.mnuInformationTabsApplicationStatus.Name = "mnuInformationTabsApplicationStatus"
        Me.mnuInformationTabsApplicationStatus.Text = "Application &Status"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.mnuInformationTabsSystemInformation.Name = "mnuInformationTabsSystemInformation"
        Me.mnuInformationTabsSystemInformation.Text = "System &Information"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.mnuInformationTabsApplicationsProcessesServicesStartupCommands.Name = "mnuInformationTabsApplicationsProcessesServicesStartupCommands"
        Me.mnuInformationTabsApplicationsProcessesServicesStartupCommands.Text = "Startup Commands"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.mnuInformationTabsApplicationsProcessesServicesRunningProcesses.Name = "mnuInformationTabsApplicationsProcessesServicesRunningProcesses"
        Me.mnuInformationTabsApplicationsProcessesServicesRunningProcesses.Text = "Running Processes"
        Me.mnuInformationTabsApplicationsProcessesServicesServicesInformation.Name = "mnuInformationTabsApplicationsProcessesServicesServicesInformation"
        Me.mnuInformationTabsApplicationsProcessesServicesServicesInformation.Text = "Services Information"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.mnuInformationTabsApplicationsProcessesServicesInstalledApplications.Name = "mnuInformationTabsApplicationsProcessesServicesInstalledApplications"
        Me.mnuInformationTabsApplicationsProcessesServicesInstalledApplications.Text = "Installed Applications"
        Me.mnuInformationTabsApplicationsProcessesServices.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsApplicationsProcessesServicesStartupCommands, Me.ToolStripSeparator5, Me.mnuInformationTabsApplicationsProcessesServicesRunningProcesses, Me.mnuInformationTabsApplicationsProcessesServicesServicesInformation, Me.ToolStripSeparator11, Me.mnuInformationTabsApplicationsProcessesServicesInstalledApplications})
        Me.mnuInformationTabsApplicationsProcessesServices.Name = "mnuInformationTabsApplicationsProcessesServices"
        Me.mnuInformationTabsApplicationsProcessesServices.Text = "Applications, Processes && Services"
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem.Name = "mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem"
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem.Text = "Environmental Variables (System)"
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser.Name = "mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser"
        Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser.Text = "Environmental Variables (User)"
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.mnuInformationTabsEnvironmentalSettingsSpecialFolders.Name = "mnuInformationTabsEnvironmentalSettingsSpecialFolders"
        Me.mnuInformationTabsEnvironmentalSettingsSpecialFolders.Text = "Special Folders"
        Me.mnuInformationTabsEnvironmentalSettingsFileAssociations.Name = "mnuInformationTabsEnvironmentalSettingsFileAssociations"
        Me.mnuInformationTabsEnvironmentalSettingsFileAssociations.Text = "File Associations"
        Me.mnuInformationTabsEnvironmentalSettings.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem, Me.mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser, Me.ToolStripSeparator29, Me.mnuInformationTabsEnvironmentalSettingsSpecialFolders, Me.mnuInformationTabsEnvironmentalSettingsFileAssociations})
        Me.mnuInformationTabsEnvironmentalSettings.Name = "mnuInformationTabsEnvironmentalSettings"
        Me.mnuInformationTabsEnvironmentalSettings.Text = "Environmental Settings"
        Me.mnuInformationTabsHardwareCPUInformation.Name = "mnuInformationTabsHardwareCPUInformation"
        Me.mnuInformationTabsHardwareCPUInformation.Text = "CPU Information"
        Me.mnuInformationTabsHardwareBIOSInformation.Name = "mnuInformationTabsHardwareBIOSInformation"
        Me.mnuInformationTabsHardwareBIOSInformation.Text = "BIOS Information"
        Me.mnuInformationTabsHardwareVideoInformation.Name = "mnuInformationTabsHardwareVideoInformation"
        Me.mnuInformationTabsHardwareVideoInformation.Text = "Video Information"
        Me.mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem.Name = "mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem"
        Me.mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem.Text = "Multimedia Codecs Information"
        Me.mnuInformationTabsHardwareAudioDevices.Name = "mnuInformationTabsHardwareAudioDevices"
        Me.mnuInformationTabsHardwareAudioDevices.Text = "Audio Devices"
        Me.mnuInformationTabsHardwareMemoryInformation.Name = "mnuInformationTabsHardwareMemoryInformation"
        Me.mnuInformationTabsHardwareMemoryInformation.Text = "Memory Information"
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.mnuInformationTabsHardwareUSBControllersInformation.Name = "mnuInformationTabsHardwareUSBControllersInformation"
        Me.mnuInformationTabsHardwareUSBControllersInformation.Text = "USB Controllers Information"
        Me.mnuInformationTabsHardwareUSBHubsInformation.Name = "mnuInformationTabsHardwareUSBHubsInformation"
        Me.mnuInformationTabsHardwareUSBHubsInformation.Text = "USB Hubs Information"
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.mnuInformationTabsHardwareDriversMicrosoft.Name = "mnuInformationTabsHardwareDriversMicrosoft"
        Me.mnuInformationTabsHardwareDriversMicrosoft.Text = "Drivers (Microsoft)"
        Me.mnuInformationTabsHardwareDriversOEM.Name = "mnuInformationTabsHardwareDriversOEM"
        Me.mnuInformationTabsHardwareDriversOEM.Text = "Drivers (OEM)"
        Me.mnuInformationTabsHardware.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsHardwareCPUInformation, Me.mnuInformationTabsHardwareBIOSInformation, Me.mnuInformationTabsHardwareVideoInformation, Me.mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem, Me.mnuInformationTabsHardwareAudioDevices, Me.mnuInformationTabsHardwareMemoryInformation, Me.ToolStripSeparator30, Me.mnuInformationTabsHardwareUSBControllersInformation, Me.mnuInformationTabsHardwareUSBHubsInformation, Me.ToolStripSeparator31, Me.mnuInformationTabsHardwareDriversMicrosoft, Me.mnuInformationTabsHardwareDriversOEM})
        Me.mnuInformationTabsHardware.Name = "mnuInformationTabsHardware"
        Me.mnuInformationTabsHardware.Text = "Hardware"
        Me.mnuInformationTabsNetworkNetworkAdapters.Name = "mnuInformationTabsNetworkNetworkAdapters"
        Me.mnuInformationTabsNetworkNetworkAdapters.Text = "Network Adapters"
        Me.mnuInformationTabsNetworkIPV4NetworkTables.Name = "mnuInformationTabsNetworkIPV4NetworkTables"
        Me.mnuInformationTabsNetworkIPV4NetworkTables.Text = "IP V4 Network Tables"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.mnuInformationTabsNetworkStorageShares.Name = "mnuInformationTabsNetworkStorageShares"
        Me.mnuInformationTabsNetworkStorageShares.Text = "Storage Shares"
        Me.mnuInformationTabsNetworkPrinterShares.Name = "mnuInformationTabsNetworkPrinterShares"
        Me.mnuInformationTabsNetworkPrinterShares.Text = "Printer Shares"
        Me.mnuInformationTabsNetwork.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsNetworkNetworkAdapters, Me.mnuInformationTabsNetworkIPV4NetworkTables, Me.ToolStripSeparator15, Me.mnuInformationTabsNetworkStorageShares, Me.mnuInformationTabsNetworkPrinterShares})
        Me.mnuInformationTabsNetwork.Name = "mnuInformationTabsNetwork"
        Me.mnuInformationTabsNetwork.Text = "Network"
        Me.mnuInformationTabsPrintersPrinterInformation.Name = "mnuInformationTabsPrintersPrinterInformation"
        Me.mnuInformationTabsPrintersPrinterInformation.Text = "Printer Information"
        Me.mnuInformationTabsPrintersPrinterDriversInformation.Name = "mnuInformationTabsPrintersPrinterDriversInformation"
        Me.mnuInformationTabsPrintersPrinterDriversInformation.Text = "Printer Drivers"
        Me.mnuInformationTabsPrintersPrintJobsInformation.Name = "mnuInformationTabsPrintersPrintJobsInformation"
        Me.mnuInformationTabsPrintersPrintJobsInformation.Text = "Print Jobs Information"
        Me.mnuInformationTabsPrinters.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsPrintersPrinterInformation, Me.mnuInformationTabsPrintersPrinterDriversInformation, Me.mnuInformationTabsPrintersPrintJobsInformation})
        Me.mnuInformationTabsPrinters.Name = "mnuInformationTabsPrinters"
        Me.mnuInformationTabsPrinters.Text = "Printers"
        Me.mnuInformationTabsStorageCDDVDInformation.Name = "mnuInformationTabsStorageCDDVDInformation"
        Me.mnuInformationTabsStorageCDDVDInformation.Text = "CD / DVD Information"
        Me.mnuInformationTabsStorageStorageInformation.Name = "mnuInformationTabsStorageStorageInformation"
        Me.mnuInformationTabsStorageStorageInformation.Text = "Storage Information"
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.mnuInformationTabsStorageStorageLogicalToPhysicalMapping.Name = "mnuInformationTabsStorageStorageLogicalToPhysicalMapping"
        Me.mnuInformationTabsStorageStorageLogicalToPhysicalMapping.Text = "Storage (Logical to Physical Mapping)"
        Me.mnuInformationTabsStorageStoragePhysicalInformation.Name = "mnuInformationTabsStorageStoragePhysicalInformation"
        Me.mnuInformationTabsStorageStoragePhysicalInformation.Text = "Storage (Physical Information)"
        Me.mnuInformationTabsStorage.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsStorageCDDVDInformation, Me.mnuInformationTabsStorageStorageInformation, Me.ToolStripSeparator24, Me.mnuInformationTabsStorageStorageLogicalToPhysicalMapping, Me.mnuInformationTabsStorageStoragePhysicalInformation})
        Me.mnuInformationTabsStorage.Name = "mnuInformationTabsStorage"
        Me.mnuInformationTabsStorage.Text = "Storage"
        Me.mnuInformationTabsWindowsLogsEventErrorLogs.Name = "mnuInformationTabsWindowsLogsEventErrorLogs"
        Me.mnuInformationTabsWindowsLogsEventErrorLogs.Text = "Event Error Logs"
        Me.mnuInformationTabsWindowsLogsReliabilityLogs.Name = "mnuInformationTabsWindowsLogsReliabilityLogs"
        Me.mnuInformationTabsWindowsLogsReliabilityLogs.Text = "Reliability Logs"
        Me.mnuInformationTabsWindowsLogs.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsWindowsLogsEventErrorLogs, Me.mnuInformationTabsWindowsLogsReliabilityLogs})
        Me.mnuInformationTabsWindowsLogs.Name = "mnuInformationTabsWindowsLogs"
        Me.mnuInformationTabsWindowsLogs.Text = "Windows Logs"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.mnuInformationTabsShowAssessmentReport.Name = "mnuInformationTabsShowAssessmentReport"
        Me.mnuInformationTabsShowAssessmentReport.Text = "Show Assessment &Report"
        Me.mnuInformationTabs.DropDownItems.AddRange(New ToolStripItem() {Me.mnuInformationTabsDashboard, Me.mnuInformationTabsApplicationStatus, Me.ToolStripSeparator7, Me.mnuInformationTabsSystemInformation, Me.ToolStripMenuItem4, Me.mnuInformationTabsApplicationsProcessesServices, Me.mnuInformationTabsEnvironmentalSettings, Me.mnuInformationTabsHardware, Me.mnuInformationTabsNetwork, Me.mnuInformationTabsPrinters, Me.mnuInformationTabsStorage, Me.mnuInformationTabsWindowsLogs, Me.ToolStripSeparator8, Me.mnuInformationTabsShowAssessmentReport})
        Me.mnuInformationTabs.Name = "mnuInformationTabs"
        Me.mnuInformationTabs.Text = "&Information Tabs"
        Me.mnuSearchReportSearchTopOfLog.Name = "mnuSearchReportSearchTopOfLog"
        Me.mnuSearchReportSearchTopOfLog.Text = "&Top Of Log"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.mnuSearchReportSystemInformation.Name = "mnuSearchReportSystemInformation"
        Me.mnuSearchReportSystemInformation.Text = "System Information"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.mnuSearchReportStartupCommands.Name = "mnuSearchReportStartupCommands"
        Me.mnuSearchReportStartupCommands.Text = "Startup Commands"
        Me.mnuSearchReportRunningProcesses.Name = "mnuSearchReportRunningProcesses"
        Me.mnuSearchReportRunningProcesses.Text = "Running Processes"
        Me.mnuSearchReportServicesInformation.Name = "mnuSearchReportServicesInformation"
        Me.mnuSearchReportServicesInformation.Text = "Services Information"
        Me.mnuSearchReportInstalledApplications.Name = "mnuSearchReportInstalledApplications"
        Me.mnuSearchReportInstalledApplications.Text = "Installed Applications"
        Me.mnuSearchReportApplicationsProcessesServices.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportStartupCommands, Me.mnuSearchReportRunningProcesses, Me.mnuSearchReportServicesInformation, Me.mnuSearchReportInstalledApplications})
        Me.mnuSearchReportApplicationsProcessesServices.Name = "mnuSearchReportApplicationsProcessesServices"
        Me.mnuSearchReportApplicationsProcessesServices.Text = "Applications, Processes && Services"
        Me.mnuSearchReportEnvironmentalVariablesSystem.Name = "mnuSearchReportEnvironmentalVariablesSystem"
        Me.mnuSearchReportEnvironmentalVariablesSystem.Text = "Environmental Variables (System)"
        Me.mnuSearchReportEnvironmentalVariablesUser.Name = "mnuSearchReportEnvironmentalVariablesUser"
        Me.mnuSearchReportEnvironmentalVariablesUser.Text = "Environmental Variables (User)"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.mnuSearchReportSpecialFolders.Name = "mnuSearchReportSpecialFolders"
        Me.mnuSearchReportSpecialFolders.Text = "Special Folders"
        Me.mnuSearchReportFileAssociations.Name = "mnuSearchReportFileAssociations"
        Me.mnuSearchReportFileAssociations.Text = "File Associations"
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.mnuSearchReportUserProfiles.Name = "mnuSearchReportUserProfiles"
        Me.mnuSearchReportUserProfiles.Text = "User Profiles"
        Me.mnuSearchReportEnvironmentalSettings.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportEnvironmentalVariablesSystem, Me.mnuSearchReportEnvironmentalVariablesUser, Me.ToolStripSeparator12, Me.mnuSearchReportSpecialFolders, Me.mnuSearchReportFileAssociations, Me.ToolStripSeparator23, Me.mnuSearchReportUserProfiles})
        Me.mnuSearchReportEnvironmentalSettings.Name = "mnuSearchReportEnvironmentalSettings"
        Me.mnuSearchReportEnvironmentalSettings.Text = "Environmental Settings"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.mnuSearchReportCPUInformation.Name = "mnuSearchReportCPUInformation"
        Me.mnuSearchReportCPUInformation.Text = "CPU Information"
        Me.mnuSearchReportBIOSInformation.Name = "mnuSearchReportBIOSInformation"
        Me.mnuSearchReportBIOSInformation.Text = "BIOS Information"
        Me.mnuSearchReportVideoInformation.Name = "mnuSearchReportVideoInformation"
        Me.mnuSearchReportVideoInformation.Text = "Video Information"
        Me.mnuSearchReportMultimediaCodecsInformation.Name = "mnuSearchReportMultimediaCodecsInformation"
        Me.mnuSearchReportMultimediaCodecsInformation.Text = "Multimedia Codecs Information"
        Me.mnuSearchReportAudioDevices.Name = "mnuSearchReportAudioDevices"
        Me.mnuSearchReportAudioDevices.Text = "Audio Devices"
        Me.mnuSearchReportPhysicalMemoryInformation.Name = "mnuSearchReportPhysicalMemoryInformation"
        Me.mnuSearchReportPhysicalMemoryInformation.Text = "Physical Memory Information"
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.mnuSearchReportUSBControllerInformation.Name = "mnuSearchReportUSBControllerInformation"
        Me.mnuSearchReportUSBControllerInformation.Text = "USB Controller Information"
        Me.mnuSearchReportUSBHubInformation.Name = "mnuSearchReportUSBHubInformation"
        Me.mnuSearchReportUSBHubInformation.Text = "USB Hub Information"
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.mnuSearchReportDriversMicrosoft.Name = "mnuSearchReportDriversMicrosoft"
        Me.mnuSearchReportDriversMicrosoft.Text = "Drivers (Microsoft)"
        Me.mnuSearchReportDriversOEM.Name = "mnuSearchReportDriversOEM"
        Me.mnuSearchReportDriversOEM.Text = "Drivers (OEM)"
        Me.mnuSearchReportHardware.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportCPUInformation, Me.mnuSearchReportBIOSInformation, Me.mnuSearchReportVideoInformation, Me.mnuSearchReportMultimediaCodecsInformation, Me.mnuSearchReportAudioDevices, Me.mnuSearchReportPhysicalMemoryInformation, Me.ToolStripSeparator32, Me.mnuSearchReportUSBControllerInformation, Me.mnuSearchReportUSBHubInformation, Me.ToolStripSeparator33, Me.mnuSearchReportDriversMicrosoft, Me.mnuSearchReportDriversOEM})
        Me.mnuSearchReportHardware.Name = "mnuSearchReportHardware"
        Me.mnuSearchReportHardware.Text = "Hardware"
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.mnuSearchReportNetworkAdapterConfiguration.Name = "mnuSearchReportNetworkAdapterConfiguration"
        Me.mnuSearchReportNetworkAdapterConfiguration.Text = "Network Adapter Configuration"
        Me.mnuSearchReportIPV4RouteTableInformation.Name = "mnuSearchReportIPV4RouteTableInformation"
        Me.mnuSearchReportIPV4RouteTableInformation.Text = "IP V4 Route Table"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.mnuSearchReportLocalSharesStorage.Name = "mnuSearchReportLocalSharesStorage"
        Me.mnuSearchReportLocalSharesStorage.Text = "Storage Shares"
        Me.mnuSearchReportLocalSharesPrinter.Name = "mnuSearchReportLocalSharesPrinter"
        Me.mnuSearchReportLocalSharesPrinter.Text = "Printer Shares"
        Me.mnuSearchReportNetwork.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportNetworkAdapterConfiguration, Me.mnuSearchReportIPV4RouteTableInformation, Me.ToolStripSeparator14, Me.mnuSearchReportLocalSharesStorage, Me.mnuSearchReportLocalSharesPrinter})
        Me.mnuSearchReportNetwork.Name = "mnuSearchReportNetwork"
        Me.mnuSearchReportNetwork.Text = "Network"
        Me.mnuSearchReportPrinterInformation.Name = "mnuSearchReportPrinterInformation"
        Me.mnuSearchReportPrinterInformation.Text = "Printer Information"
        Me.mnuSearchReportPrinterDriversInformation.Name = "mnuSearchReportPrinterDriversInformation"
        Me.mnuSearchReportPrinterDriversInformation.Text = "Printer Drivers"
        Me.mnuSearchReportPrinterJobsInformation.Name = "mnuSearchReportPrinterJobsInformation"
        Me.mnuSearchReportPrinterJobsInformation.Text = "Print Jobs Information"
        Me.mnuSearchReportPrinters.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportPrinterInformation, Me.mnuSearchReportPrinterDriversInformation, Me.mnuSearchReportPrinterJobsInformation})
        Me.mnuSearchReportPrinters.Name = "mnuSearchReportPrinters"
        Me.mnuSearchReportPrinters.Text = "Printers"
        Me.mnuSearchReportCDDVDInformation.Name = "mnuSearchReportCDDVDInformation"
        Me.mnuSearchReportCDDVDInformation.Text = "CD / DVD Information"
        Me.mnuSearchReportStorageInformation.Name = "mnuSearchReportStorageInformation"
        Me.mnuSearchReportStorageInformation.Text = "Storage Information"
        Me.mnuSearchReportStorageLogicalToPhysicalMapping.Name = "mnuSearchReportStorageLogicalToPhysicalMapping"
        Me.mnuSearchReportStorageLogicalToPhysicalMapping.Text = "Storage (Logical to Physical Mapping)"
        Me.mnuSearchReportStoragePhysicalInformation.Name = "mnuSearchReportStoragePhysicalInformation"
        Me.mnuSearchReportStoragePhysicalInformation.Text = "Storage (Physical Information)"
        Me.mnuSearchReportStorage.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportCDDVDInformation, Me.mnuSearchReportStorageInformation, Me.mnuSearchReportStorageLogicalToPhysicalMapping, Me.mnuSearchReportStoragePhysicalInformation})
        Me.mnuSearchReportStorage.Name = "mnuSearchReportStorage"
        Me.mnuSearchReportStorage.Text = "Storage"
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.mnuSearchReportEventErrorLogs.Name = "mnuSearchReportEventErrorLogs"
        Me.mnuSearchReportEventErrorLogs.Text = "Event Error Logs"
        Me.mnuSearchReportReliabilityRecordsInformation.Name = "mnuSearchReportReliabilityRecordsInformation"
        Me.mnuSearchReportReliabilityRecordsInformation.Text = "Reliability Records"
        Me.mnuSearchReportWindowsLogs.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportEventErrorLogs, Me.mnuSearchReportReliabilityRecordsInformation})
        Me.mnuSearchReportWindowsLogs.Name = "mnuSearchReportWindowsLogs"
        Me.mnuSearchReportWindowsLogs.Text = "Windows Logs"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.mnuSearchReportEndOfLog.Name = "mnuSearchReportEndOfLog"
        Me.mnuSearchReportEndOfLog.Text = "&End Of Log"
        Me.mnuSearchReport.DropDownItems.AddRange(New ToolStripItem() {Me.mnuSearchReportSearchTopOfLog, Me.ToolStripSeparator9, Me.mnuSearchReportSystemInformation, Me.ToolStripSeparator10, Me.mnuSearchReportApplicationsProcessesServices, Me.mnuSearchReportEnvironmentalSettings, Me.ToolStripSeparator17, Me.mnuSearchReportHardware, Me.ToolStripSeparator18, Me.mnuSearchReportNetwork, Me.mnuSearchReportPrinters, Me.mnuSearchReportStorage, Me.ToolStripSeparator21, Me.mnuSearchReportWindowsLogs, Me.ToolStripSeparator13, Me.mnuSearchReportEndOfLog})
        Me.mnuSearchReport.Enabled = False
        Me.mnuSearchReport.Name = "mnuSearchReport"
        Me.mnuSearchReport.Text = "&Search Report"
        Me.mnuToolsApplicationsCommandPromptCMD.Name = "mnuToolsApplicationsCommandPromptCMD"
        Me.mnuToolsApplicationsCommandPromptCMD.Text = "Command Prompt (CMD)"
        Me.mnuToolsApplicationsDefrag.Name = "mnuToolsApplicationsDefrag"
        Me.mnuToolsApplicationsDefrag.Text = "Defrag"
        Me.mnuToolsApplicationsExplorer.Name = "mnuToolsApplicationsExplorer"
        Me.mnuToolsApplicationsExplorer.Text = "Explorer"
        Me.mnuToolsApplicationsMSConfig.Name = "mnuToolsApplicationsMSConfig"
        Me.mnuToolsApplicationsMSConfig.Text = "MSConfig"
        Me.mnuToolsApplicationsMSPaint.Name = "mnuToolsApplicationsMSPaint"
        Me.mnuToolsApplicationsMSPaint.Text = "MS Paint"
        Me.mnuToolsApplicationsNotepad.Name = "mnuToolsApplicationsNotepad"
        Me.mnuToolsApplicationsNotepad.Text = "Notepad"
        Me.mnuToolsApplicationsProblemStepsRecorderPSR.Name = "mnuToolsApplicationsProblemStepsRecorderPSR"
        Me.mnuToolsApplicationsProblemStepsRecorderPSR.Text = "Problem Steps Recorder (PSR)"
        Me.mnuToolsApplicationsRegEdit.Name = "mnuToolsApplicationsRegEdit"
        Me.mnuToolsApplicationsRegEdit.Text = "RegEdit"
        Me.mnuToolsApplicationsSnippingTool.Name = "mnuToolsApplicationsSnippingTool"
        Me.mnuToolsApplicationsSnippingTool.Text = "Snipping Tool"
        Me.mnuToolsApplicationsTaskManage.Name = "mnuToolsApplicationsTaskManage"
        Me.mnuToolsApplicationsTaskManage.Text = "Task Manager"
        Me.mnuToolsApplications.DropDownItems.AddRange(New ToolStripItem() {Me.mnuToolsApplicationsCommandPromptCMD, Me.mnuToolsApplicationsDefrag, Me.mnuToolsApplicationsExplorer, Me.mnuToolsApplicationsMSConfig, Me.mnuToolsApplicationsMSPaint, Me.mnuToolsApplicationsNotepad, Me.mnuToolsApplicationsProblemStepsRecorderPSR, Me.mnuToolsApplicationsRegEdit, Me.mnuToolsApplicationsSnippingTool, Me.mnuToolsApplicationsTaskManage})
        Me.mnuToolsApplications.Name = "mnuToolsApplications"
        Me.mnuToolsApplications.Text = "Applications"
        Me.mnuToolsControlPanelBitLockerEncryption.Name = "mnuToolsControlPanelBitLockerEncryption"
        Me.mnuToolsControlPanelBitLockerEncryption.Text = "BitLocker Encryption"
        Me.mnuToolsControlPanelCredentialManager.Name = "mnuToolsControlPanelCredentialManager"
        Me.mnuToolsControlPanelCredentialManager.Text = "Credential Manager"
        Me.mnuToolsControlPanelDefaultPrograms.Name = "mnuToolsControlPanelDefaultPrograms"
        Me.mnuToolsControlPanelDefaultPrograms.Text = "Default Programs"
        Me.mnuToolsControlPanelDeviceManager.Name = "mnuToolsControlPanelDeviceManager"
        Me.mnuToolsControlPanelDeviceManager.Text = "Device Manager"
        Me.mnuToolsControlPanelEaseOfAccessCenter.Name = "mnuToolsControlPanelEaseOfAccessCenter"
        Me.mnuToolsControlPanelEaseOfAccessCenter.Text = "Ease of Access Center"
        Me.mnuToolsControlPanelInternetOptions.Name = "mnuToolsControlPanelInternetOptions"
        Me.mnuToolsControlPanelInternetOptions.Text = "Internet Options"
        Me.mnuToolsControlPanelMailMicrosoftOutlookSettings.Name = "mnuToolsControlPanelMailMicrosoftOutlookSettings"
        Me.mnuToolsControlPanelMailMicrosoftOutlookSettings.Text = "Mail (Microsoft Outlook) Settings"
        Me.mnuToolsControlPanelNetworkAdapters.Name = "mnuToolsControlPanelNetworkAdapters"
        Me.mnuToolsControlPanelNetworkAdapters.Text = "Network Adapters"
        Me.mnuToolsControlPanelPowerSettings.Name = "mnuToolsControlPanelPowerSettings"
        Me.mnuToolsControlPanelPowerSettings.Text = "Power Settings"
        Me.mnuToolsControlPanelProgramsAndFeatures.Name = "mnuToolsControlPanelProgramsAndFeatures"
        Me.mnuToolsControlPanelProgramsAndFeatures.Text = "Programs and Features"
        Me.mnuToolsControlPanelRegionAndLangaugeSettings.Name = "mnuToolsControlPanelRegionAndLangaugeSettings"
        Me.mnuToolsControlPanelRegionAndLangaugeSettings.Text = "Region and Language Settings"
        Me.mnuToolsControlPanelSoundSettings.Name = "mnuToolsControlPanelSoundSettings"
        Me.mnuToolsControlPanelSoundSettings.Text = "Sound Settings"
        Me.mnuToolsControlPanelStorageSpaces.Name = "mnuToolsControlPanelStorageSpaces"
        Me.mnuToolsControlPanelStorageSpaces.Text = "Storage Spaces"
        Me.mnuToolsControlPanelSystemProperties.Name = "mnuToolsControlPanelSystemProperties"
        Me.mnuToolsControlPanelSystemProperties.Text = "System Properties"
        Me.mnuToolsControlPanelTroubleshooting.Name = "mnuToolsControlPanelTroubleshooting"
        Me.mnuToolsControlPanelTroubleshooting.Text = "Troubleshooting"
        Me.mnuToolsControlPanelUserAccounts.Name = "mnuToolsControlPanelUserAccounts"
        Me.mnuToolsControlPanelUserAccounts.Text = "User Accounts"
        Me.mnuToolsControlPanelWindowsFirewall.Name = "mnuToolsControlPanelWindowsFirewall"
        Me.mnuToolsControlPanelWindowsFirewall.Text = "Windows Firewall"
        Me.mnuToolsControlPanel.DropDownItems.AddRange(New ToolStripItem() {Me.mnuToolsControlPanelBitLockerEncryption, Me.mnuToolsControlPanelCredentialManager, Me.mnuToolsControlPanelDefaultPrograms, Me.mnuToolsControlPanelDeviceManager, Me.mnuToolsControlPanelEaseOfAccessCenter, Me.mnuToolsControlPanelInternetOptions, Me.mnuToolsControlPanelMailMicrosoftOutlookSettings, Me.mnuToolsControlPanelNetworkAdapters, Me.mnuToolsControlPanelPowerSettings, Me.mnuToolsControlPanelProgramsAndFeatures, Me.mnuToolsControlPanelRegionAndLangaugeSettings, Me.mnuToolsControlPanelSoundSettings, Me.mnuToolsControlPanelStorageSpaces, Me.mnuToolsControlPanelSystemProperties, Me.mnuToolsControlPanelTroubleshooting, Me.mnuToolsControlPanelUserAccounts, Me.mnuToolsControlPanelWindowsFirewall})
        Me.mnuToolsControlPanel.Name = "mnuToolsControlPanel"
        Me.mnuToolsControlPanel.Text = "Control Panel"
        Me.mnuToolsMonitorsPerformanceMonitor.Name = "mnuToolsMonitorsPerformanceMonitor"
        Me.mnuToolsMonitorsPerformanceMonitor.Text = "Performance Monitor"
        Me.mnuToolsMonitorsReliabilityMonitor.Name = "mnuToolsMonitorsReliabilityMonitor"
        Me.mnuToolsMonitorsReliabilityMonitor.Text = "Reliability Monitor"
        Me.mnuToolsMonitorsResourceMonitor.Name = "mnuToolsMonitorsResourceMonitor"
        Me.mnuToolsMonitorsResourceMonitor.Text = "Resource Monitor"
        Me.mnuToolsMonitors.DropDownItems.AddRange(New ToolStripItem() {Me.mnuToolsMonitorsPerformanceMonitor, Me.mnuToolsMonitorsReliabilityMonitor, Me.mnuToolsMonitorsResourceMonitor})
        Me.mnuToolsMonitors.Name = "mnuToolsMonitors"
        Me.mnuToolsMonitors.Text = "Monitors"
        Me.mnuToolsManagementToolsComputerManagement.Name = "mnuToolsManagementToolsComputerManagement"
        Me.mnuToolsManagementToolsComputerManagement.Text = "Computer Management"
        Me.mnuToolsManagementToolsDiskManagement.Name = "mnuToolsManagementToolsDiskManagement"
        Me.mnuToolsManagementToolsDiskManagement.Text = "Disk Management"
        Me.mnuToolsManagementToolsPrinterManagement.Name = "mnuToolsManagementToolsPrinterManagement"
        Me.mnuToolsManagementToolsPrinterManagement.Text = "Printer Management"
        Me.mnuToolsManagementToolsServicesManagement.Name = "mnuToolsManagementToolsServicesManagement"
        Me.mnuToolsManagementToolsServicesManagement.Text = "Services Management"
        Me.mnuToolsManagementTools.DropDownItems.AddRange(New ToolStripItem() {Me.mnuToolsManagementToolsComputerManagement, Me.mnuToolsManagementToolsDiskManagement, Me.mnuToolsManagementToolsPrinterManagement, Me.mnuToolsManagementToolsServicesManagement})
        Me.mnuToolsManagementTools.Name = "mnuToolsManagementTools"
        Me.mnuToolsManagementTools.Text = "Management Tools"
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.mnuToolsLegacyHardware.Name = "mnuToolsLegacyHardware"
        Me.mnuToolsLegacyHardware.Text = "Add Legacy Hardware"
        Me.mnuTools.DropDownItems.AddRange(New ToolStripItem() {Me.mnuToolsApplications, Me.mnuToolsControlPanel, Me.mnuToolsMonitors, Me.mnuToolsManagementTools, Me.ToolStripMenuItem7, Me.mnuToolsLegacyHardware})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Text = "&Tools"
        Me.mnuOptionsPreferences.Name = "mnuOptionsPreferences"
        Me.mnuOptionsPreferences.Text = "&Preferences"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.mnuOptionsDefaultLoggingPathIs.Name = "mnuOptionsDefaultLoggingPathIs"
        Me.mnuOptionsDefaultLoggingPathIs.Text = "Default Logging Path is:"
        Me.mnuOptionsAlternateLoggingPathInUse.Name = "mnuOptionsAlternateLoggingPathInUse"
        Me.mnuOptionsAlternateLoggingPathInUse.Text = "Alternate Logging Path In Use:"
        Me.mnuOptionsAlternateLoggingPathInUse.Visible = False
        Me.mnuOptionsChooseAlternateLoggingPath.Name = "mnuOptionsChooseAlternateLoggingPath"
        Me.mnuOptionsChooseAlternateLoggingPath.Text = "&Choose Alternate Logging Path"
        Me.mnuOptionsResetLoggingPathToDefault.Name = "mnuOptionsResetLoggingPathToDefault"
        Me.mnuOptionsResetLoggingPathToDefault.Text = "&Reset Logging Path To Default"
        Me.mnuOptionsResetLoggingPathToDefault.Visible = False
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.mnuOptionsOpenLoggingFolderInExplorer.Name = "mnuOptionsOpenLoggingFolderInExplorer"
        Me.mnuOptionsOpenLoggingFolderInExplorer.Text = "&Open Logging Folder In Explorer"
        Me.mnuOptions.DropDownItems.AddRange(New ToolStripItem() {Me.mnuOptionsPreferences, Me.ToolStripSeparator6, Me.mnuOptionsDefaultLoggingPathIs, Me.mnuOptionsAlternateLoggingPathInUse, Me.mnuOptionsChooseAlternateLoggingPath, Me.mnuOptionsResetLoggingPathToDefault, Me.ToolStripSeparator16, Me.mnuOptionsOpenLoggingFolderInExplorer})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Text = "&Options"
        Me.mnuHelpViewHelp.Name = "mnuHelpViewHelp"
        Me.mnuHelpViewHelp.Text = "&View Help"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Text = "&About"
        Me.mnuHelpDisplaySplashScreen.Name = "mnuHelpDisplaySplashScreen"
        Me.mnuHelpDisplaySplashScreen.Text = "Display &Splash Screen"
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.mnuHelpWebsite.Name = "mnuHelpWebsite"
        Me.mnuHelpWebsite.Text = "&Website"
        Me.mnuHelp.DropDownItems.AddRange(New ToolStripItem() {Me.mnuHelpViewHelp, Me.ToolStripSeparator4, Me.mnuHelpAbout, Me.mnuHelpDisplaySplashScreen, Me.ToolStripSeparator19, Me.mnuHelpWebsite})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Text = "&Help"
        Me.mnuSpaceHolder.BorderStyle = BorderStyle.None
        Me.mnuSpaceHolder.Enabled = False
        Me.mnuSpaceHolder.Name = "mnuSpaceHolder"
        Me.mnuSpaceHolder.Size = New Size(200, 23)
        Me.mnuMultiLineTabs.Name = "mnuMultiLineTabs"
        Me.mnuMultiLineTabs.Text = "Show Multi-Line Tabs at the Top"
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.ContentPanel.Controls.AddRange(New Control() {Me.TableLayoutPanel1, Me.ToolStripExternalApplications})
        Me.ToolStripContainer1.Dock = DockStyle.Fill
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripExternalApplications.Items.AddRange(New ToolStripItem() {Me.ToolStripCMD, Me.ToolStripButtonDefrag, Me.ToolStripButtonExplorer, Me.ToolStripButtonMSConfig, Me.ToolStripButtonMSPaint, Me.ToolStripButtonNotepad, Me.ToolStripButtonProblemStepsRecorder, Me.ToolStripButtonRegEdit, Me.ToolStripButtonSnippingTool, Me.ToolStripButtonTaskManager, Me.ToolStripSeparator1, Me.ToolStripButtonBitLockerEncryption, Me.ToolStripButtonCredentialManager, Me.ToolStripButtonDefaultPrograms, Me.ToolStripButtonDeviceManager, Me.ToolStripButtonEaseofAccessCenter, Me.ToolStripButtonInternetOptions, Me.ToolStripButtonMailMicrosoftOutlookSettings, Me.ToolStripButtonNetworkAdapters, Me.ToolStripButtonPowerOptions, Me.ToolStripButtonProgramsAndFeatures, Me.ToolStripButtonRegionsettings, Me.ToolStripButtonSoundSettings, Me.ToolStripButtonStorageSpaces, Me.ToolStripButtonSystemProperties, Me.ToolStripButtonTroubleshooting, Me.ToolStripButtonUserAccounts, Me.ToolStripButtonWindowsFirewall, Me.ToolStripSeparator2, Me.ToolStripButtonPerformanceMonitor, Me.ToolStripButtonResourceMonitor, Me.ToolStripButtonReliabilityMonitor, Me.ToolStripSeparator3, Me.ToolStripButtonComputerManagement, Me.ToolStripButtonDiskManagement, Me.ToolStripButtonPrinterManagement, Me.ToolStripButtonServicesManagement})
        Me.ToolStripExternalApplications.LayoutStyle = ToolStripLayoutStyle.Flow
        Me.ToolStripExternalApplications.Name = "ToolStripExternalApplications"
        Me.ToolStripCMD.Name = "ToolStripCMD"
        Me.ToolStripCMD.Text = "CMD"
        Me.ToolStripButtonDefrag.Name = "ToolStripButtonDefrag"
        Me.ToolStripButtonDefrag.Text = "Defrag"
        Me.ToolStripButtonExplorer.Name = "ToolStripButtonExplorer"
        Me.ToolStripButtonExplorer.Text = "Explorer"
        Me.ToolStripButtonMSConfig.Name = "ToolStripButtonMSConfig"
        Me.ToolStripButtonMSConfig.Text = "MSConfig"
        Me.ToolStripButtonMSPaint.Name = "ToolStripButtonMSPaint"
        Me.ToolStripButtonMSPaint.Text = "Paint"
        Me.ToolStripButtonNotepad.Name = "ToolStripButtonNotepad"
        Me.ToolStripButtonNotepad.Text = "Notepad"
        Me.ToolStripButtonProblemStepsRecorder.Name = "ToolStripButtonProblemStepsRecorder"
        Me.ToolStripButtonProblemStepsRecorder.Text = "PSR"
        Me.ToolStripButtonRegEdit.Name = "ToolStripButtonRegEdit"
        Me.ToolStripButtonRegEdit.Text = "RegEdit"
        Me.ToolStripButtonSnippingTool.Name = "ToolStripButtonSnippingTool"
        Me.ToolStripButtonSnippingTool.Text = "Snipping Tool"
        Me.ToolStripButtonTaskManager.Name = "ToolStripButtonTaskManager"
        Me.ToolStripButtonTaskManager.Text = "Task Manager"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripButtonBitLockerEncryption.Name = "ToolStripButtonBitLockerEncryption"
        Me.ToolStripButtonBitLockerEncryption.Text = "BitLocker"
        Me.ToolStripButtonCredentialManager.Name = "ToolStripButtonCredentialManager"
        Me.ToolStripButtonCredentialManager.Text = "Credentials"
        Me.ToolStripButtonDefaultPrograms.Name = "ToolStripButtonDefaultPrograms"
        Me.ToolStripButtonDefaultPrograms.Text = "Default Programs"
        Me.ToolStripButtonDeviceManager.Name = "ToolStripButtonDeviceManager"
        Me.ToolStripButtonDeviceManager.Text = "Device Manager"
        Me.ToolStripButtonEaseofAccessCenter.Name = "ToolStripButtonEaseofAccessCenter"
        Me.ToolStripButtonEaseofAccessCenter.Text = "Ease of Access"
        Me.ToolStripButtonInternetOptions.Name = "ToolStripButtonInternetOptions"
        Me.ToolStripButtonInternetOptions.Text = "Internet Options"
        Me.ToolStripButtonMailMicrosoftOutlookSettings.Name = "ToolStripButtonMailMicrosoftOutlookSettings"
        Me.ToolStripButtonMailMicrosoftOutlookSettings.Text = "Mail"
        Me.ToolStripButtonNetworkAdapters.Name = "ToolStripButtonNetworkAdapters"
        Me.ToolStripButtonNetworkAdapters.Text = "Network Adapters"
        Me.ToolStripButtonPowerOptions.Name = "ToolStripButtonPowerOptions"
        Me.ToolStripButtonPowerOptions.Text = "Power Options"
        Me.ToolStripButtonProgramsAndFeatures.Name = "ToolStripButtonProgramsAndFeatures"
        Me.ToolStripButtonProgramsAndFeatures.Text = "Programs and Features"
        Me.ToolStripButtonRegionsettings.Name = "ToolStripButtonRegionsettings"
        Me.ToolStripButtonRegionsettings.Text = "Region"
        Me.ToolStripButtonSoundSettings.Name = "ToolStripButtonSoundSettings"
        Me.ToolStripButtonSoundSettings.Text = "Sound"
        Me.ToolStripButtonStorageSpaces.Name = "ToolStripButtonStorageSpaces"
        Me.ToolStripButtonStorageSpaces.Text = "Storage Spaces"
        Me.ToolStripButtonSystemProperties.Name = "ToolStripButtonSystemProperties"
        Me.ToolStripButtonSystemProperties.Text = "System Properties"
        Me.ToolStripButtonTroubleshooting.Name = "ToolStripButtonTroubleshooting"
        Me.ToolStripButtonTroubleshooting.Text = "Troubleshooting"
        Me.ToolStripButtonUserAccounts.Name = "ToolStripButtonUserAccounts"
        Me.ToolStripButtonUserAccounts.Text = "User Accounts"
        Me.ToolStripButtonWindowsFirewall.Name = "ToolStripButtonWindowsFirewall"
        Me.ToolStripButtonWindowsFirewall.Text = "Firewall"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripButtonPerformanceMonitor.Name = "ToolStripButtonPerformanceMonitor"
        Me.ToolStripButtonPerformanceMonitor.Text = "Performance Monitor"
        Me.ToolStripButtonResourceMonitor.Name = "ToolStripButtonResourceMonitor"
        Me.ToolStripButtonResourceMonitor.Text = "Resource Monitor"
        Me.ToolStripButtonReliabilityMonitor.Name = "ToolStripButtonReliabilityMonitor"
        Me.ToolStripButtonReliabilityMonitor.Text = "Reliability Monitor"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripButtonComputerManagement.Name = "ToolStripButtonComputerManagement"
        Me.ToolStripButtonComputerManagement.Text = "Computer Management"
        Me.ToolStripButtonDiskManagement.Name = "ToolStripButtonDiskManagement"
        Me.ToolStripButtonDiskManagement.Text = "Disk Management"
        Me.ToolStripButtonPrinterManagement.Name = "ToolStripButtonPrinterManagement"
        Me.ToolStripButtonPrinterManagement.Text = "Printer Management"
        Me.ToolStripButtonServicesManagement.Name = "ToolStripButtonServicesManagement"
        Me.ToolStripButtonServicesManagement.Text = "Services"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.grpTitlePanel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tabCtlInformation, 0, 1)
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Absolute, 104.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.Dock = DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.grpTitlePanel.Controls.AddRange(New Control() {Me.pnlScanningInformation, Me.picLogoPicture})
        Me.grpTitlePanel.Dock = DockStyle.Fill
        Me.grpTitlePanel.Name = "grpTitlePanel"
        Me.picLogoPicture.Dock = DockStyle.Left
        Me.picLogoPicture.Name = "picLogoPicture"
        Me.picLogoPicture.Size = New Size(300, 84)
        Me.picLogoPicture.SizeMode = PictureBoxSizeMode.Zoom
        Me.pnlScanningInformation.Controls.AddRange(New Control() {Me.btnRunAssessment, Me.btnDisplayResults, Me.btnOpenPreviousResultsFile, Me.btnRefreshTabs, Me.btnHelp10, Me.Button1, Me.pgProgress, Me.picProcessing, Me.lblInstallerVerion})
        Me.pnlScanningInformation.Dock = DockStyle.Fill
        Me.pnlScanningInformation.Name = "pnlScanningInformation"
        Me.btnRunAssessment.Location = New Point(6, 2)
        Me.btnRunAssessment.Name = "btnRunAssessment"
        Me.btnRunAssessment.Size = New Size(150, 28)
        Me.btnRunAssessment.Text = "Run &Assessment"
        Me.btnDisplayResults.Enabled = False
        Me.btnDisplayResults.Location = New Point(162, 2)
        Me.btnDisplayResults.Name = "btnDisplayResults"
        Me.btnDisplayResults.Size = New Size(150, 28)
        Me.btnDisplayResults.Text = "Display &Results"
        Me.btnOpenPreviousResultsFile.Location = New Point(318, 2)
        Me.btnOpenPreviousResultsFile.Name = "btnOpenPreviousResultsFile"
        Me.btnOpenPreviousResultsFile.Size = New Size(150, 28)
        Me.btnOpenPreviousResultsFile.Text = "&Open Results File"
        Me.btnRefreshTabs.Location = New Point(474, 2)
        Me.btnRefreshTabs.Name = "btnRefreshTabs"
        Me.btnRefreshTabs.Size = New Size(150, 28)
        Me.btnRefreshTabs.Text = "Refresh &Tabs"
        Me.btnHelp10.Location = New Point(630, 2)
        Me.btnHelp10.Name = "btnHelp10"
        Me.btnHelp10.Size = New Size(90, 28)
        Me.btnHelp10.Text = "Help"
        Me.Button1.Location = New Point(726, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(110, 28)
        Me.Button1.Text = "Column Order"
        Me.pgProgress.Location = New Point(6, 36)
        Me.pgProgress.Name = "pgProgress"
        Me.pgProgress.Size = New Size(624, 20)
        Me.picProcessing.Location = New Point(636, 30)
        Me.picProcessing.Name = "picProcessing"
        Me.picProcessing.Size = New Size(32, 32)
        Me.picProcessing.SizeMode = PictureBoxSizeMode.Zoom
        Me.lblInstallerVerion.AutoSize = True
        Me.lblInstallerVerion.Location = New Point(6, 62)
        Me.lblInstallerVerion.Name = "lblInstallerVerion"
        Me.lblInstallerVerion.Text = "Version"
        '
        'tabCtlInformation
        '
        Me.tabCtlInformation.Controls.AddRange(New Control() {Me.tabDashboard, Me.tabApplicationStatus, Me.tabSystemInformation, Me.tabEnvironmentalVariablesSystem, Me.tabEnvironmentalVariablesUser, Me.tabSpecialFolders, Me.tabFileAssociations, Me.tabStartupCommands, Me.tabRunningProcesses, Me.tabServicesInformation, Me.tabInstalledApplications, Me.tabEventErrorLogs, Me.tabReliabilityRecords, Me.tabStorageShares, Me.tabPrinterShares, Me.tabCPUInformation, Me.tabBIOSInformation, Me.tabVideoInformation, Me.tabMultimediaCodecsInformation, Me.tabAudioDevices, Me.tabMemoryPhysicalInformation, Me.tabUSBControllerInformation, Me.tabUSBHubInformation, Me.tabDriversMicrosoft, Me.tabDriversOEM, Me.tabCDDVDInformation, Me.tabStorageInformation, Me.tabStorageLogicalToPhysicalMapping, Me.tabStoragePhysicalInformation, Me.tabPrinterInformation, Me.tabPrinterDriversInformation, Me.tabPrintJobsInformation, Me.tabNetworkAdapters, Me.tabIPV4NetworkTables, Me.tabShowAssessmentReport})
        Me.tabCtlInformation.Dock = DockStyle.Fill
        Me.tabCtlInformation.Name = "tabCtlInformation"
        '
        'tabDashboard
        '
        Me.tabDashboard.Controls.Add(Me.splDashBoard)
        Me.tabDashboard.Name = "tabDashboard"
        Me.tabDashboard.Text = "Dashboard"
        Me.splDashBoard.Panel1.Controls.AddRange(New Control() {Me.tlbarDashboardView, Me.btnHelp1})
        Me.splDashBoard.Panel2.Controls.Add(Me.lstViewDashboard)
        Me.splDashBoard.Dock = DockStyle.Fill
        Me.splDashBoard.FixedPanel = FixedPanel.Panel1
        Me.splDashBoard.Name = "splDashBoard"
        Me.splDashBoard.Orientation = Orientation.Horizontal
        Me.splDashBoard.Size = New Size(1380, 620)
        Me.splDashBoard.SplitterDistance = 30
        Me.tlbarDashboardView.Items.AddRange(New ToolStripItem() {Me.tlbarDashboardViewDetails, Me.tlbarDashboardViewLargeIcons, Me.tlbarDashboardViewList, Me.tlbarDashboardViewSmallIcons})
        Me.tlbarDashboardView.Dock = DockStyle.Fill
        Me.tlbarDashboardView.Name = "tlbarDashboardView"
        Me.tlbarDashboardViewDetails.Name = "tlbarDashboardViewDetails"
        Me.tlbarDashboardViewDetails.Text = "Details"
        Me.tlbarDashboardViewLargeIcons.Name = "tlbarDashboardViewLargeIcons"
        Me.tlbarDashboardViewLargeIcons.Text = "Large Icons"
        Me.tlbarDashboardViewList.Name = "tlbarDashboardViewList"
        Me.tlbarDashboardViewList.Text = "List"
        Me.tlbarDashboardViewSmallIcons.Name = "tlbarDashboardViewSmallIcons"
        Me.tlbarDashboardViewSmallIcons.Text = "Tile"
        Me.btnHelp1.Dock = DockStyle.Right
        Me.btnHelp1.Name = "btnHelp1"
        Me.btnHelp1.Text = "Help"
        Me.lstViewDashboard.Columns.AddRange(New ColumnHeader() {Me.ListViewColumnInformationTab, Me.ListViewColumnDescription})
        Me.lstViewDashboard.Items.AddRange(New ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34})
        Me.lstViewDashboard.Dock = DockStyle.Fill
        Me.lstViewDashboard.LargeImageList = Me.ImageListDashBoard
        Me.lstViewDashboard.MultiSelect = False
        Me.lstViewDashboard.Name = "lstViewDashboard"
        Me.lstViewDashboard.SmallImageList = Me.ImageListDashBoard
        Me.lstViewDashboard.View = View.Details
        Me.ListViewColumnInformationTab.Name = "ListViewColumnInformationTab"
        Me.ListViewColumnInformationTab.Text = "Information Tab"
        Me.ListViewColumnInformationTab.Width = 260
        Me.ListViewColumnDescription.Name = "ListViewColumnDescription"
        Me.ListViewColumnDescription.Text = "Description"
        Me.ListViewColumnDescription.Width = 700
        '
        'tabApplicationStatus
        '
        Me.tabApplicationStatus.Controls.Add(Me.pnlScanOrDisplayTabs)
        Me.tabApplicationStatus.Name = "tabApplicationStatus"
        Me.tabApplicationStatus.Text = "Application Status"
        Me.pnlScanOrDisplayTabs.Controls.AddRange(New Control() {Me.lblApplicationStatus, Me.TextBox1})
        Me.pnlScanOrDisplayTabs.Dock = DockStyle.Fill
        Me.pnlScanOrDisplayTabs.Name = "pnlScanOrDisplayTabs"
        Me.lblApplicationStatus.Dock = DockStyle.Fill
        Me.lblApplicationStatus.Multiline = True
        Me.lblApplicationStatus.Name = "lblApplicationStatus"
        Me.lblApplicationStatus.ReadOnly = True
        Me.lblApplicationStatus.ScrollBars = ScrollBars.Vertical
        Me.TextBox1.Location = New Point(6, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Visible = False
        '
        'tabSystemInformation
        '
        Me.tabSystemInformation.Controls.Add(Me.splSystemInformation)
        Me.tabSystemInformation.Name = "tabSystemInformation"
        Me.tabSystemInformation.Text = "System Information"
        Me.splSystemInformation.Panel1.Controls.Add(Me.pnlSystemInformation)
        Me.splSystemInformation.Panel2.Controls.Add(Me.pnlResourceUsageGraphs)
        Me.splSystemInformation.Dock = DockStyle.Fill
        Me.splSystemInformation.FixedPanel = FixedPanel.Panel1
        Me.splSystemInformation.Name = "splSystemInformation"
        Me.splSystemInformation.Orientation = Orientation.Horizontal
        Me.splSystemInformation.Size = New Size(1380, 620)
        Me.splSystemInformation.SplitterDistance = 340
        Me.pnlSystemInformation.Controls.Add(Me.grpSystemInformation)
        Me.pnlSystemInformation.Dock = DockStyle.Fill
        Me.pnlSystemInformation.Name = "pnlSystemInformation"
        Me.grpSystemInformation.Controls.AddRange(New Control() {Me.pnlSystemInformationInside, Me.btnCopySystemInformation})
        Me.grpSystemInformation.Dock = DockStyle.Fill
        Me.grpSystemInformation.Name = "grpSystemInformation"
        Me.grpSystemInformation.Text = "Computer System Information"
        Me.pnlSystemInformationInside.Controls.AddRange(New Control() {Me.lblOfficeVersion, Me.lblOSProductKey, Me.lblOSProductID, Me.lblCDriveSpace, Me.lblIPAddress, Me.lblComputerName, Me.lblCurrentUser, Me.lblDisplayResolution, Me.lblComputerVideoAdapter, Me.lblInstalledRAM, Me.lblBiosVersion, Me.lblProcessor, Me.lblComputerLanguage, Me.lblWindowsDirectory, Me.lblComputerModel, Me.lblLastRebootDate, Me.lblOSInstallDate, Me.lblWindowsVersion, Me.lblCurrentDateTime})
        Me.pnlSystemInformationInside.AutoScroll = True
        Me.pnlSystemInformationInside.Dock = DockStyle.Fill
        Me.pnlSystemInformationInside.Name = "pnlSystemInformationInside"
        Me.btnCopySystemInformation.Dock = DockStyle.Bottom
        Me.btnCopySystemInformation.Name = "btnCopySystemInformation"
        Me.btnCopySystemInformation.Text = "Copy System Information"
        Me.lblCurrentDateTime.AutoSize = True
        Me.lblCurrentDateTime.Dock = DockStyle.Top
        Me.lblCurrentDateTime.Name = "lblCurrentDateTime"
        Me.lblCurrentDateTime.Text = "Current Date/Time:"
        Me.lblWindowsVersion.AutoSize = True
        Me.lblWindowsVersion.Dock = DockStyle.Top
        Me.lblWindowsVersion.Name = "lblWindowsVersion"
        Me.lblWindowsVersion.Text = "Operating System Version:"
        Me.lblOSInstallDate.AutoSize = True
        Me.lblOSInstallDate.Dock = DockStyle.Top
        Me.lblOSInstallDate.Name = "lblOSInstallDate"
        Me.lblOSInstallDate.Text = "Operating System Installation Date:"
        Me.lblLastRebootDate.AutoSize = True
        Me.lblLastRebootDate.Dock = DockStyle.Top
        Me.lblLastRebootDate.Name = "lblLastRebootDate"
        Me.lblLastRebootDate.Text = "Computer Last Restart Date:"
        Me.lblComputerModel.AutoSize = True
        Me.lblComputerModel.Dock = DockStyle.Top
        Me.lblComputerModel.Name = "lblComputerModel"
        Me.lblComputerModel.Text = "Computer Model:"
        Me.lblWindowsDirectory.AutoSize = True
        Me.lblWindowsDirectory.Dock = DockStyle.Top
        Me.lblWindowsDirectory.Name = "lblWindowsDirectory"
        Me.lblWindowsDirectory.Text = "Windows Directory:"
        Me.lblComputerLanguage.AutoSize = True
        Me.lblComputerLanguage.Dock = DockStyle.Top
        Me.lblComputerLanguage.Name = "lblComputerLanguage"
        Me.lblComputerLanguage.Text = "Operating System UI Language:"
        Me.lblProcessor.AutoSize = True
        Me.lblProcessor.Dock = DockStyle.Top
        Me.lblProcessor.Name = "lblProcessor"
        Me.lblBiosVersion.AutoSize = True
        Me.lblBiosVersion.Dock = DockStyle.Top
        Me.lblBiosVersion.Name = "lblBiosVersion"
        Me.lblBiosVersion.Text = "BIOS Version:"
        Me.lblInstalledRAM.AutoSize = True
        Me.lblInstalledRAM.Dock = DockStyle.Top
        Me.lblInstalledRAM.Name = "lblInstalledRAM"
        Me.lblInstalledRAM.Text = "Memory:"
        Me.lblComputerVideoAdapter.AutoSize = True
        Me.lblComputerVideoAdapter.Dock = DockStyle.Top
        Me.lblComputerVideoAdapter.Name = "lblComputerVideoAdapter"
        Me.lblComputerVideoAdapter.Text = "Computer Display Info:"
        Me.lblDisplayResolution.AutoSize = True
        Me.lblDisplayResolution.Dock = DockStyle.Top
        Me.lblDisplayResolution.Name = "lblDisplayResolution"
        Me.lblDisplayResolution.Text = "Screen Resolution:"
        Me.lblCurrentUser.AutoSize = True
        Me.lblCurrentUser.Dock = DockStyle.Top
        Me.lblCurrentUser.Name = "lblCurrentUser"
        Me.lblCurrentUser.Text = "Current User:"
        Me.lblComputerName.AutoSize = True
        Me.lblComputerName.Dock = DockStyle.Top
        Me.lblComputerName.Name = "lblComputerName"
        Me.lblComputerName.Text = "Computer Name:"
        Me.lblIPAddress.AutoSize = True
        Me.lblIPAddress.Dock = DockStyle.Top
        Me.lblIPAddress.Name = "lblIPAddress"
        Me.lblIPAddress.Text = "IP Address:"
        Me.lblCDriveSpace.AutoSize = True
        Me.lblCDriveSpace.Dock = DockStyle.Top
        Me.lblCDriveSpace.Name = "lblCDriveSpace"
        Me.lblCDriveSpace.Text = "C: Drive free space:"
        Me.lblOSProductID.AutoSize = True
        Me.lblOSProductID.Dock = DockStyle.Top
        Me.lblOSProductID.Name = "lblOSProductID"
        Me.lblOSProductID.Text = "Product ID:"
        Me.lblOSProductKey.AutoSize = True
        Me.lblOSProductKey.Dock = DockStyle.Top
        Me.lblOSProductKey.Name = "lblOSProductKey"
        Me.lblOSProductKey.Text = "Product Key:"
        Me.lblOfficeVersion.AutoSize = True
        Me.lblOfficeVersion.Dock = DockStyle.Top
        Me.lblOfficeVersion.Name = "lblOfficeVersion"
        Me.lblOfficeVersion.Text = "Office Version Installed:"
        Me.pnlResourceUsageGraphs.Controls.AddRange(New Control() {Me.lblCPUUsagelbl, Me.lblCPUUsageValue, Me.picCPUUsage, Me.lblMemoryUsagelbl, Me.lblMemoryUsageValue, Me.picMemoryUsage, Me.lblPagingFileUsagelbl, Me.lblPageFileUsageValue, Me.picPagingFileUsage, Me.lblDiskTimeUsagelbl, Me.lblDiskTimeUsageValue, Me.picDiskTimeUsage, Me.lblGraphUpdateSpeed, Me.trkbarGraphUpdateSpeed, Me.lblGraphingScale})
        Me.pnlResourceUsageGraphs.Dock = DockStyle.Fill
        Me.pnlResourceUsageGraphs.Name = "pnlResourceUsageGraphs"
        Me.lblCPUUsagelbl.AutoSize = True
        Me.lblCPUUsagelbl.Location = New Point(6, 4)
        Me.lblCPUUsagelbl.Name = "lblCPUUsagelbl"
        Me.lblCPUUsagelbl.Text = "CPU Usage:"
        Me.lblCPUUsageValue.AutoSize = True
        Me.lblCPUUsageValue.Location = New Point(146, 4)
        Me.lblCPUUsageValue.Name = "lblCPUUsageValue"
        Me.lblCPUUsageValue.Text = "0 %"
        Me.picCPUUsage.BorderStyle = BorderStyle.FixedSingle
        Me.picCPUUsage.Location = New Point(6, 22)
        Me.picCPUUsage.Name = "picCPUUsage"
        Me.picCPUUsage.Size = New Size(320, 100)
        Me.lblMemoryUsagelbl.AutoSize = True
        Me.lblMemoryUsagelbl.Location = New Point(336, 4)
        Me.lblMemoryUsagelbl.Name = "lblMemoryUsagelbl"
        Me.lblMemoryUsagelbl.Text = "Memory Usage:"
        Me.lblMemoryUsageValue.AutoSize = True
        Me.lblMemoryUsageValue.Location = New Point(476, 4)
        Me.lblMemoryUsageValue.Name = "lblMemoryUsageValue"
        Me.lblMemoryUsageValue.Text = "0 %"
        Me.picMemoryUsage.BorderStyle = BorderStyle.FixedSingle
        Me.picMemoryUsage.Location = New Point(336, 22)
        Me.picMemoryUsage.Name = "picMemoryUsage"
        Me.picMemoryUsage.Size = New Size(320, 100)
        Me.lblPagingFileUsagelbl.AutoSize = True
        Me.lblPagingFileUsagelbl.Location = New Point(666, 4)
        Me.lblPagingFileUsagelbl.Name = "lblPagingFileUsagelbl"
        Me.lblPagingFileUsagelbl.Text = "Paging File Usage:"
        Me.lblPageFileUsageValue.AutoSize = True
        Me.lblPageFileUsageValue.Location = New Point(806, 4)
        Me.lblPageFileUsageValue.Name = "lblPageFileUsageValue"
        Me.lblPageFileUsageValue.Text = "0 %"
        Me.picPagingFileUsage.BorderStyle = BorderStyle.FixedSingle
        Me.picPagingFileUsage.Location = New Point(666, 22)
        Me.picPagingFileUsage.Name = "picPagingFileUsage"
        Me.picPagingFileUsage.Size = New Size(320, 100)
        Me.lblDiskTimeUsagelbl.AutoSize = True
        Me.lblDiskTimeUsagelbl.Location = New Point(996, 4)
        Me.lblDiskTimeUsagelbl.Name = "lblDiskTimeUsagelbl"
        Me.lblDiskTimeUsagelbl.Text = "Disk Time:"
        Me.lblDiskTimeUsageValue.AutoSize = True
        Me.lblDiskTimeUsageValue.Location = New Point(1136, 4)
        Me.lblDiskTimeUsageValue.Name = "lblDiskTimeUsageValue"
        Me.lblDiskTimeUsageValue.Text = "0 %"
        Me.picDiskTimeUsage.BorderStyle = BorderStyle.FixedSingle
        Me.picDiskTimeUsage.Location = New Point(996, 22)
        Me.picDiskTimeUsage.Name = "picDiskTimeUsage"
        Me.picDiskTimeUsage.Size = New Size(320, 100)
        Me.lblGraphUpdateSpeed.AutoSize = True
        Me.lblGraphUpdateSpeed.Location = New Point(6, 136)
        Me.lblGraphUpdateSpeed.Name = "lblGraphUpdateSpeed"
        Me.lblGraphUpdateSpeed.Text = "Graph Update Speed:"
        Me.trkbarGraphUpdateSpeed.Location = New Point(140, 128)
        Me.trkbarGraphUpdateSpeed.Maximum = 4
        Me.trkbarGraphUpdateSpeed.Minimum = 1
        Me.trkbarGraphUpdateSpeed.Name = "trkbarGraphUpdateSpeed"
        Me.trkbarGraphUpdateSpeed.Size = New Size(150, 45)
        Me.lblGraphingScale.AutoSize = True
        Me.lblGraphingScale.Location = New Point(300, 136)
        Me.lblGraphingScale.Name = "lblGraphingScale"
        '
        'tabEnvironmentalVariablesSystem
        '
        Me.tabEnvironmentalVariablesSystem.Controls.Add(Me.splEnvirVarSystem)
        Me.tabEnvironmentalVariablesSystem.Name = "tabEnvironmentalVariablesSystem"
        Me.tabEnvironmentalVariablesSystem.Text = "Environmental Variables (System)"
        Me.splEnvirVarSystem.Panel1.Controls.Add(Me.pnlSystemVariables)
        Me.splEnvirVarSystem.Panel2.Controls.Add(Me.tabctlEnvironmentalVariablesSystem)
        Me.splEnvirVarSystem.Dock = DockStyle.Fill
        Me.splEnvirVarSystem.FixedPanel = FixedPanel.Panel1
        Me.splEnvirVarSystem.Name = "splEnvirVarSystem"
        Me.splEnvirVarSystem.Size = New Size(1380, 620)
        Me.splEnvirVarSystem.SplitterDistance = 220
        Me.pnlSystemVariables.Controls.Add(Me.grpEnvirVarSystem)
        Me.pnlSystemVariables.Dock = DockStyle.Fill
        Me.pnlSystemVariables.Name = "pnlSystemVariables"
        Me.grpEnvirVarSystem.Controls.AddRange(New Control() {Me.picButtonBackEnvironmentalVariablesSystem, Me.lblEnvironmentalVariablesSystemStatus, Me.lblEnvironmentalVariablesSystemCount, Me.lblSysVarItemCountlbl, Me.btnHelp8, Me.btnEnvironmentalVariablesSystemPreferences, Me.btnClearInfoEnvironmentalVariablesSystem, Me.btnCopyEnvironmentalVariablesSystem, Me.btnCancelEnvironmentalVariablesSystem, Me.btnPopulateEnvironmentalVariablesSystem})
        Me.grpEnvirVarSystem.Dock = DockStyle.Fill
        Me.grpEnvirVarSystem.Name = "grpEnvirVarSystem"
        Me.grpEnvirVarSystem.Text = "Environmental Variables (System)"
        Me.btnPopulateEnvironmentalVariablesSystem.Dock = DockStyle.Top
        Me.btnPopulateEnvironmentalVariablesSystem.Name = "btnPopulateEnvironmentalVariablesSystem"
        Me.btnPopulateEnvironmentalVariablesSystem.Text = "Populate"
        Me.btnCancelEnvironmentalVariablesSystem.Dock = DockStyle.Top
        Me.btnCancelEnvironmentalVariablesSystem.Enabled = False
        Me.btnCancelEnvironmentalVariablesSystem.Name = "btnCancelEnvironmentalVariablesSystem"
        Me.btnCancelEnvironmentalVariablesSystem.Text = "Cancel"
        Me.btnCopyEnvironmentalVariablesSystem.Dock = DockStyle.Top
        Me.btnCopyEnvironmentalVariablesSystem.Name = "btnCopyEnvironmentalVariablesSystem"
        Me.btnCopyEnvironmentalVariablesSystem.Text = "Copy"
        Me.btnClearInfoEnvironmentalVariablesSystem.Dock = DockStyle.Top
        Me.btnClearInfoEnvironmentalVariablesSystem.Name = "btnClearInfoEnvironmentalVariablesSystem"
        Me.btnClearInfoEnvironmentalVariablesSystem.Text = "Clear"
        Me.btnEnvironmentalVariablesSystemPreferences.Dock = DockStyle.Top
        Me.btnEnvironmentalVariablesSystemPreferences.Name = "btnEnvironmentalVariablesSystemPreferences"
        Me.btnEnvironmentalVariablesSystemPreferences.Text = "Preferences"
        Me.btnHelp8.Dock = DockStyle.Top
        Me.btnHelp8.Name = "btnHelp8"
        Me.btnHelp8.Text = "Help"
        Me.lblSysVarItemCountlbl.Dock = DockStyle.Top
        Me.lblSysVarItemCountlbl.Name = "lblSysVarItemCountlbl"
        Me.lblSysVarItemCountlbl.Text = "Items Found:"
        Me.lblEnvironmentalVariablesSystemCount.Dock = DockStyle.Top
        Me.lblEnvironmentalVariablesSystemCount.Name = "lblEnvironmentalVariablesSystemCount"
        Me.lblEnvironmentalVariablesSystemCount.Text = "0"
        Me.lblEnvironmentalVariablesSystemStatus.Dock = DockStyle.Top
        Me.lblEnvironmentalVariablesSystemStatus.Name = "lblEnvironmentalVariablesSystemStatus"
        Me.picButtonBackEnvironmentalVariablesSystem.Dock = DockStyle.Fill
        Me.picButtonBackEnvironmentalVariablesSystem.Name = "picButtonBackEnvironmentalVariablesSystem"
        Me.tabctlEnvironmentalVariablesSystem.Controls.AddRange(New Control() {Me.tabctlEnvironmentalVariablesSystemlst, Me.tabctlEnvironmentalVariablesSystemdta})
        Me.tabctlEnvironmentalVariablesSystem.Dock = DockStyle.Fill
        Me.tabctlEnvironmentalVariablesSystem.Name = "tabctlEnvironmentalVariablesSystem"
        Me.tabctlEnvironmentalVariablesSystemlst.Controls.Add(Me.lstEnvironmentalVariablesSystem)
        Me.tabctlEnvironmentalVariablesSystemlst.Name = "tabctlEnvironmentalVariablesSystemlst"
        Me.tabctlEnvironmentalVariablesSystemlst.Text = "List View"
        Me.tabctlEnvironmentalVariablesSystemdta.Controls.Add(Me.dtaEnvironmentalVariablesSystem)
        Me.tabctlEnvironmentalVariablesSystemdta.Name = "tabctlEnvironmentalVariablesSystemdta"
        Me.tabctlEnvironmentalVariablesSystemdta.Text = "Data Grid View"
        Me.lstEnvironmentalVariablesSystem.Dock = DockStyle.Fill
        Me.lstEnvironmentalVariablesSystem.Name = "lstEnvironmentalVariablesSystem"
        Me.lstEnvironmentalVariablesSystem.View = View.Details
        Me.dtaEnvironmentalVariablesSystem.Columns.AddRange(New DataGridViewColumn() {Me.colEnvVarSystemName, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.dtaEnvironmentalVariablesSystem.AllowUserToAddRows = False
        Me.dtaEnvironmentalVariablesSystem.Dock = DockStyle.Fill
        Me.dtaEnvironmentalVariablesSystem.Name = "dtaEnvironmentalVariablesSystem"
        Me.dtaEnvironmentalVariablesSystem.ReadOnly = True
        '
        'tabEnvironmentalVariablesUser
        '
        Me.tabEnvironmentalVariablesUser.Controls.Add(Me.splUserVariables)
        Me.tabEnvironmentalVariablesUser.Name = "tabEnvironmentalVariablesUser"
        Me.tabEnvironmentalVariablesUser.Text = "Environmental Variables (User)"
        Me.splUserVariables.Panel1.Controls.Add(Me.pnlUserVariables)
        Me.splUserVariables.Panel2.Controls.Add(Me.tabctlEnvironmentalVariablesUser)
        Me.splUserVariables.Dock = DockStyle.Fill
        Me.splUserVariables.FixedPanel = FixedPanel.Panel1
        Me.splUserVariables.Name = "splUserVariables"
        Me.splUserVariables.Size = New Size(1380, 620)
        Me.splUserVariables.SplitterDistance = 220
        Me.pnlUserVariables.Controls.Add(Me.grpUserVariables)
        Me.pnlUserVariables.Dock = DockStyle.Fill
        Me.pnlUserVariables.Name = "pnlUserVariables"
        Me.grpUserVariables.Controls.AddRange(New Control() {Me.picButtonBackEnvironmentalVariablesUser, Me.lblEnvironmentalVariablesUserStatus, Me.lblEnvironmentalVariablesUserCount, Me.lblUserVarItemCountlbl, Me.btnHelp14, Me.btnEnvironmentalVariablesUserPreferences, Me.btnClearInfoEnvironmentalVariablesUser, Me.btnCopyEnvironmentalVariablesUser, Me.btnCancelEnvironmentalVariablesUser, Me.btnPopulateEnvironmentalVariablesUser})
        Me.grpUserVariables.Dock = DockStyle.Fill
        Me.grpUserVariables.Name = "grpUserVariables"
        Me.grpUserVariables.Text = "Environmental Variables (User)"
        Me.btnPopulateEnvironmentalVariablesUser.Dock = DockStyle.Top
        Me.btnPopulateEnvironmentalVariablesUser.Name = "btnPopulateEnvironmentalVariablesUser"
        Me.btnPopulateEnvironmentalVariablesUser.Text = "Populate"
        Me.btnCancelEnvironmentalVariablesUser.Dock = DockStyle.Top
        Me.btnCancelEnvironmentalVariablesUser.Enabled = False
        Me.btnCancelEnvironmentalVariablesUser.Name = "btnCancelEnvironmentalVariablesUser"
        Me.btnCancelEnvironmentalVariablesUser.Text = "Cancel"
        Me.btnCopyEnvironmentalVariablesUser.Dock = DockStyle.Top
        Me.btnCopyEnvironmentalVariablesUser.Name = "btnCopyEnvironmentalVariablesUser"
        Me.btnCopyEnvironmentalVariablesUser.Text = "Copy"
        Me.btnClearInfoEnvironmentalVariablesUser.Dock = DockStyle.Top
        Me.btnClearInfoEnvironmentalVariablesUser.Name = "btnClearInfoEnvironmentalVariablesUser"
        Me.btnClearInfoEnvironmentalVariablesUser.Text = "Clear"
        Me.btnEnvironmentalVariablesUserPreferences.Dock = DockStyle.Top
        Me.btnEnvironmentalVariablesUserPreferences.Name = "btnEnvironmentalVariablesUserPreferences"
        Me.btnEnvironmentalVariablesUserPreferences.Text = "Preferences"
        Me.btnHelp14.Dock = DockStyle.Top
        Me.btnHelp14.Name = "btnHelp14"
        Me.btnHelp14.Text = "Help"
        Me.lblUserVarItemCountlbl.Dock = DockStyle.Top
        Me.lblUserVarItemCountlbl.Name = "lblUserVarItemCountlbl"
        Me.lblUserVarItemCountlbl.Text = "Items Found:"
        Me.lblEnvironmentalVariablesUserCount.Dock = DockStyle.Top
        Me.lblEnvironmentalVariablesUserCount.Name = "lblEnvironmentalVariablesUserCount"
        Me.lblEnvironmentalVariablesUserCount.Text = "0"
        Me.lblEnvironmentalVariablesUserStatus.Dock = DockStyle.Top
        Me.lblEnvironmentalVariablesUserStatus.Name = "lblEnvironmentalVariablesUserStatus"
        Me.picButtonBackEnvironmentalVariablesUser.Dock = DockStyle.Fill
        Me.picButtonBackEnvironmentalVariablesUser.Name = "picButtonBackEnvironmentalVariablesUser"
        Me.tabctlEnvironmentalVariablesUser.Controls.AddRange(New Control() {Me.tabctlEnvironmentalVariablesUserlst, Me.tabctlEnvironmentalVariablesUserdta})
        Me.tabctlEnvironmentalVariablesUser.Dock = DockStyle.Fill
        Me.tabctlEnvironmentalVariablesUser.Name = "tabctlEnvironmentalVariablesUser"
        Me.tabctlEnvironmentalVariablesUserlst.Controls.Add(Me.lstEnvironmentalVariablesUser)
        Me.tabctlEnvironmentalVariablesUserlst.Name = "tabctlEnvironmentalVariablesUserlst"
        Me.tabctlEnvironmentalVariablesUserlst.Text = "List View"
        Me.tabctlEnvironmentalVariablesUserdta.Controls.Add(Me.dtaEnvironmentalVariablesUser)
        Me.tabctlEnvironmentalVariablesUserdta.Name = "tabctlEnvironmentalVariablesUserdta"
        Me.tabctlEnvironmentalVariablesUserdta.Text = "Data Grid View"
        Me.lstEnvironmentalVariablesUser.Dock = DockStyle.Fill
        Me.lstEnvironmentalVariablesUser.Name = "lstEnvironmentalVariablesUser"
        Me.lstEnvironmentalVariablesUser.View = View.Details
        Me.dtaEnvironmentalVariablesUser.Columns.AddRange(New DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21})
        Me.dtaEnvironmentalVariablesUser.AllowUserToAddRows = False
        Me.dtaEnvironmentalVariablesUser.Dock = DockStyle.Fill
        Me.dtaEnvironmentalVariablesUser.Name = "dtaEnvironmentalVariablesUser"
        Me.dtaEnvironmentalVariablesUser.ReadOnly = True
        '
        'tabSpecialFolders
        '
        Me.tabSpecialFolders.Controls.Add(Me.splSpecialFolders)
        Me.tabSpecialFolders.Name = "tabSpecialFolders"
        Me.tabSpecialFolders.Text = "Special Folders"
        Me.splSpecialFolders.Panel1.Controls.Add(Me.pnlSpecialFolders)
        Me.splSpecialFolders.Panel2.Controls.Add(Me.tabctlSpecialFolders)
        Me.splSpecialFolders.Dock = DockStyle.Fill
        Me.splSpecialFolders.FixedPanel = FixedPanel.Panel1
        Me.splSpecialFolders.Name = "splSpecialFolders"
        Me.splSpecialFolders.Size = New Size(1380, 620)
        Me.splSpecialFolders.SplitterDistance = 220
        Me.pnlSpecialFolders.Controls.Add(Me.grpSpecialFolders)
        Me.pnlSpecialFolders.Dock = DockStyle.Fill
        Me.pnlSpecialFolders.Name = "pnlSpecialFolders"
        Me.grpSpecialFolders.Controls.AddRange(New Control() {Me.PictureBox22, Me.lblSpecialFoldersStatus, Me.lblSpecialFoldersCount, Me.lblSpecialFoldersCountlbl, Me.btnHelp42, Me.btnPreferencesSpecialFolders, Me.btnClearInfoSpecialFolders, Me.btnCopySpecialFolders, Me.btnCancelSpecialFolders, Me.btnPopulateSpecialFolders})
        Me.grpSpecialFolders.Dock = DockStyle.Fill
        Me.grpSpecialFolders.Name = "grpSpecialFolders"
        Me.grpSpecialFolders.Text = "Special Folders"
        Me.btnPopulateSpecialFolders.Dock = DockStyle.Top
        Me.btnPopulateSpecialFolders.Name = "btnPopulateSpecialFolders"
        Me.btnPopulateSpecialFolders.Text = "Populate"
        Me.btnCancelSpecialFolders.Dock = DockStyle.Top
        Me.btnCancelSpecialFolders.Enabled = False
        Me.btnCancelSpecialFolders.Name = "btnCancelSpecialFolders"
        Me.btnCancelSpecialFolders.Text = "Cancel"
        Me.btnCopySpecialFolders.Dock = DockStyle.Top
        Me.btnCopySpecialFolders.Name = "btnCopySpecialFolders"
        Me.btnCopySpecialFolders.Text = "Copy"
        Me.btnClearInfoSpecialFolders.Dock = DockStyle.Top
        Me.btnClearInfoSpecialFolders.Name = "btnClearInfoSpecialFolders"
        Me.btnClearInfoSpecialFolders.Text = "Clear"
        Me.btnPreferencesSpecialFolders.Dock = DockStyle.Top
        Me.btnPreferencesSpecialFolders.Name = "btnPreferencesSpecialFolders"
        Me.btnPreferencesSpecialFolders.Text = "Preferences"
        Me.btnHelp42.Dock = DockStyle.Top
        Me.btnHelp42.Name = "btnHelp42"
        Me.btnHelp42.Text = "Help"
        Me.lblSpecialFoldersCountlbl.Dock = DockStyle.Top
        Me.lblSpecialFoldersCountlbl.Name = "lblSpecialFoldersCountlbl"
        Me.lblSpecialFoldersCountlbl.Text = "Items Found:"
        Me.lblSpecialFoldersCount.Dock = DockStyle.Top
        Me.lblSpecialFoldersCount.Name = "lblSpecialFoldersCount"
        Me.lblSpecialFoldersCount.Text = "0"
        Me.lblSpecialFoldersStatus.Dock = DockStyle.Top
        Me.lblSpecialFoldersStatus.Name = "lblSpecialFoldersStatus"
        Me.PictureBox22.Dock = DockStyle.Fill
        Me.PictureBox22.Name = "PictureBox22"
        Me.tabctlSpecialFolders.Controls.AddRange(New Control() {Me.tabctlSpecialFolderslst, Me.tabctlSpecialFoldersdta})
        Me.tabctlSpecialFolders.Dock = DockStyle.Fill
        Me.tabctlSpecialFolders.Name = "tabctlSpecialFolders"
        Me.tabctlSpecialFolderslst.Controls.Add(Me.lstSpecialFolders)
        Me.tabctlSpecialFolderslst.Name = "tabctlSpecialFolderslst"
        Me.tabctlSpecialFolderslst.Text = "List View"
        Me.tabctlSpecialFoldersdta.Controls.Add(Me.dtaSpecialFolders)
        Me.tabctlSpecialFoldersdta.Name = "tabctlSpecialFoldersdta"
        Me.tabctlSpecialFoldersdta.Text = "Data Grid View"
        Me.lstSpecialFolders.Dock = DockStyle.Fill
        Me.lstSpecialFolders.Name = "lstSpecialFolders"
        Me.lstSpecialFolders.View = View.Details
        Me.dtaSpecialFolders.AllowUserToAddRows = False
        Me.dtaSpecialFolders.Dock = DockStyle.Fill
        Me.dtaSpecialFolders.Name = "dtaSpecialFolders"
        Me.dtaSpecialFolders.ReadOnly = True
        '
        'tabFileAssociations
        '
        Me.tabFileAssociations.Controls.Add(Me.splFileAssociations)
        Me.tabFileAssociations.Name = "tabFileAssociations"
        Me.tabFileAssociations.Text = "File Associations"
        Me.splFileAssociations.Panel1.Controls.Add(Me.pnlFileAssociations)
        Me.splFileAssociations.Panel2.Controls.Add(Me.tabctlFileAssociations)
        Me.splFileAssociations.Dock = DockStyle.Fill
        Me.splFileAssociations.FixedPanel = FixedPanel.Panel1
        Me.splFileAssociations.Name = "splFileAssociations"
        Me.splFileAssociations.Size = New Size(1380, 620)
        Me.splFileAssociations.SplitterDistance = 220
        Me.pnlFileAssociations.Controls.Add(Me.grpFileAssociations)
        Me.pnlFileAssociations.Dock = DockStyle.Fill
        Me.pnlFileAssociations.Name = "pnlFileAssociations"
        Me.grpFileAssociations.Controls.AddRange(New Control() {Me.PictureBox21, Me.lblFileAssociationsStatus, Me.lblFileAssociationsCount, Me.lblFileAssociationsCountlbl, Me.btnHelp43, Me.btnPreferencesFileAssociations, Me.btnClearInfoFileAssociations, Me.btnCopyFileAssociations, Me.btnCancelFileAssociations, Me.btnPopulateFileAssociations})
        Me.grpFileAssociations.Dock = DockStyle.Fill
        Me.grpFileAssociations.Name = "grpFileAssociations"
        Me.grpFileAssociations.Text = "File Associations"
        Me.btnPopulateFileAssociations.Dock = DockStyle.Top
        Me.btnPopulateFileAssociations.Name = "btnPopulateFileAssociations"
        Me.btnPopulateFileAssociations.Text = "Populate"
        Me.btnCancelFileAssociations.Dock = DockStyle.Top
        Me.btnCancelFileAssociations.Enabled = False
        Me.btnCancelFileAssociations.Name = "btnCancelFileAssociations"
        Me.btnCancelFileAssociations.Text = "Cancel"
        Me.btnCopyFileAssociations.Dock = DockStyle.Top
        Me.btnCopyFileAssociations.Name = "btnCopyFileAssociations"
        Me.btnCopyFileAssociations.Text = "Copy"
        Me.btnClearInfoFileAssociations.Dock = DockStyle.Top
        Me.btnClearInfoFileAssociations.Name = "btnClearInfoFileAssociations"
        Me.btnClearInfoFileAssociations.Text = "Clear"
        Me.btnPreferencesFileAssociations.Dock = DockStyle.Top
        Me.btnPreferencesFileAssociations.Name = "btnPreferencesFileAssociations"
        Me.btnPreferencesFileAssociations.Text = "Preferences"
        Me.btnHelp43.Dock = DockStyle.Top
        Me.btnHelp43.Name = "btnHelp43"
        Me.btnHelp43.Text = "Help"
        Me.lblFileAssociationsCountlbl.Dock = DockStyle.Top
        Me.lblFileAssociationsCountlbl.Name = "lblFileAssociationsCountlbl"
        Me.lblFileAssociationsCountlbl.Text = "Items Found:"
        Me.lblFileAssociationsCount.Dock = DockStyle.Top
        Me.lblFileAssociationsCount.Name = "lblFileAssociationsCount"
        Me.lblFileAssociationsCount.Text = "0"
        Me.lblFileAssociationsStatus.Dock = DockStyle.Top
        Me.lblFileAssociationsStatus.Name = "lblFileAssociationsStatus"
        Me.PictureBox21.Dock = DockStyle.Fill
        Me.PictureBox21.Name = "PictureBox21"
        Me.tabctlFileAssociations.Controls.AddRange(New Control() {Me.tabctlFileAssociationslst, Me.tabctlFileAssociationsdta})
        Me.tabctlFileAssociations.Dock = DockStyle.Fill
        Me.tabctlFileAssociations.Name = "tabctlFileAssociations"
        Me.tabctlFileAssociationslst.Controls.Add(Me.lstFileAssociations)
        Me.tabctlFileAssociationslst.Name = "tabctlFileAssociationslst"
        Me.tabctlFileAssociationslst.Text = "List View"
        Me.tabctlFileAssociationsdta.Controls.Add(Me.dtaFileAssociations)
        Me.tabctlFileAssociationsdta.Name = "tabctlFileAssociationsdta"
        Me.tabctlFileAssociationsdta.Text = "Data Grid View"
        Me.lstFileAssociations.Dock = DockStyle.Fill
        Me.lstFileAssociations.Name = "lstFileAssociations"
        Me.lstFileAssociations.View = View.Details
        Me.dtaFileAssociations.AllowUserToAddRows = False
        Me.dtaFileAssociations.Dock = DockStyle.Fill
        Me.dtaFileAssociations.Name = "dtaFileAssociations"
        Me.dtaFileAssociations.ReadOnly = True
        '
        'tabStartupCommands
        '
        Me.tabStartupCommands.Controls.Add(Me.splStartupCommands)
        Me.tabStartupCommands.Name = "tabStartupCommands"
        Me.tabStartupCommands.Text = "Startup Commands"
        Me.splStartupCommands.Panel1.Controls.Add(Me.pnlStartupCommands)
        Me.splStartupCommands.Panel2.Controls.Add(Me.tabctlStartupCommands)
        Me.splStartupCommands.Dock = DockStyle.Fill
        Me.splStartupCommands.FixedPanel = FixedPanel.Panel1
        Me.splStartupCommands.Name = "splStartupCommands"
        Me.splStartupCommands.Size = New Size(1380, 620)
        Me.splStartupCommands.SplitterDistance = 220
        Me.pnlStartupCommands.Controls.Add(Me.grpBoxStartupCommands)
        Me.pnlStartupCommands.Dock = DockStyle.Fill
        Me.pnlStartupCommands.Name = "pnlStartupCommands"
        Me.grpBoxStartupCommands.Controls.AddRange(New Control() {Me.picButtonBackStartupCommands, Me.lblStartupCommandsStatus, Me.lblStartupCommandsCount, Me.lblStartupItemCountlbl, Me.btnHelp15, Me.btnStartupCommandsPreferences, Me.btnClearInfoStartupCommands, Me.btnCopyStartupCommands, Me.btnCancelStartupCommands, Me.btnPopulateStartupCommands})
        Me.grpBoxStartupCommands.Dock = DockStyle.Fill
        Me.grpBoxStartupCommands.Name = "grpBoxStartupCommands"
        Me.grpBoxStartupCommands.Text = "Startup Commands"
        Me.btnPopulateStartupCommands.Dock = DockStyle.Top
        Me.btnPopulateStartupCommands.Name = "btnPopulateStartupCommands"
        Me.btnPopulateStartupCommands.Text = "Populate"
        Me.btnCancelStartupCommands.Dock = DockStyle.Top
        Me.btnCancelStartupCommands.Enabled = False
        Me.btnCancelStartupCommands.Name = "btnCancelStartupCommands"
        Me.btnCancelStartupCommands.Text = "Cancel"
        Me.btnCopyStartupCommands.Dock = DockStyle.Top
        Me.btnCopyStartupCommands.Name = "btnCopyStartupCommands"
        Me.btnCopyStartupCommands.Text = "Copy"
        Me.btnClearInfoStartupCommands.Dock = DockStyle.Top
        Me.btnClearInfoStartupCommands.Name = "btnClearInfoStartupCommands"
        Me.btnClearInfoStartupCommands.Text = "Clear"
        Me.btnStartupCommandsPreferences.Dock = DockStyle.Top
        Me.btnStartupCommandsPreferences.Name = "btnStartupCommandsPreferences"
        Me.btnStartupCommandsPreferences.Text = "Preferences"
        Me.btnHelp15.Dock = DockStyle.Top
        Me.btnHelp15.Name = "btnHelp15"
        Me.btnHelp15.Text = "Help"
        Me.lblStartupItemCountlbl.Dock = DockStyle.Top
        Me.lblStartupItemCountlbl.Name = "lblStartupItemCountlbl"
        Me.lblStartupItemCountlbl.Text = "Items Found:"
        Me.lblStartupCommandsCount.Dock = DockStyle.Top
        Me.lblStartupCommandsCount.Name = "lblStartupCommandsCount"
        Me.lblStartupCommandsCount.Text = "0"
        Me.lblStartupCommandsStatus.Dock = DockStyle.Top
        Me.lblStartupCommandsStatus.Name = "lblStartupCommandsStatus"
        Me.picButtonBackStartupCommands.Dock = DockStyle.Fill
        Me.picButtonBackStartupCommands.Name = "picButtonBackStartupCommands"
        Me.tabctlStartupCommands.Controls.AddRange(New Control() {Me.tabStartupCommandslst, Me.tabStartupCommandsdta})
        Me.tabctlStartupCommands.Dock = DockStyle.Fill
        Me.tabctlStartupCommands.Name = "tabctlStartupCommands"
        Me.tabStartupCommandslst.Controls.Add(Me.lstStartupCommands)
        Me.tabStartupCommandslst.Name = "tabStartupCommandslst"
        Me.tabStartupCommandslst.Text = "List View"
        Me.tabStartupCommandsdta.Controls.Add(Me.dtaStartupCommands)
        Me.tabStartupCommandsdta.Name = "tabStartupCommandsdta"
        Me.tabStartupCommandsdta.Text = "Data Grid View"
        Me.lstStartupCommands.Dock = DockStyle.Fill
        Me.lstStartupCommands.Name = "lstStartupCommands"
        Me.lstStartupCommands.View = View.Details
        Me.dtaStartupCommands.AllowUserToAddRows = False
        Me.dtaStartupCommands.Dock = DockStyle.Fill
        Me.dtaStartupCommands.Name = "dtaStartupCommands"
        Me.dtaStartupCommands.ReadOnly = True
        '
        'tabRunningProcesses
        '
        Me.tabRunningProcesses.Controls.Add(Me.splRunningProcesses)
        Me.tabRunningProcesses.Name = "tabRunningProcesses"
        Me.tabRunningProcesses.Text = "Running Processes"
        Me.splRunningProcesses.Panel1.Controls.Add(Me.pnlRunningProcesses)
        Me.splRunningProcesses.Panel2.Controls.Add(Me.tabctlRunningProcesses)
        Me.splRunningProcesses.Dock = DockStyle.Fill
        Me.splRunningProcesses.FixedPanel = FixedPanel.Panel1
        Me.splRunningProcesses.Name = "splRunningProcesses"
        Me.splRunningProcesses.Size = New Size(1380, 620)
        Me.splRunningProcesses.SplitterDistance = 220
        Me.pnlRunningProcesses.Controls.Add(Me.grpRunningProcesses)
        Me.pnlRunningProcesses.Dock = DockStyle.Fill
        Me.pnlRunningProcesses.Name = "pnlRunningProcesses"
        Me.grpRunningProcesses.Controls.AddRange(New Control() {Me.PicButtonBackProcessesList, Me.lblRunningProcessesStatus, Me.lblRunningProcessesCount, Me.lblRunningProcessesCountlbl, Me.btnHelp16, Me.btnRunningProcessesPreferences, Me.btnClearInfoRunningProcesses, Me.btnCopyRunningProcesses, Me.btnCancelRunningProcesses, Me.btnPopulateRunningProcesses})
        Me.grpRunningProcesses.Dock = DockStyle.Fill
        Me.grpRunningProcesses.Name = "grpRunningProcesses"
        Me.grpRunningProcesses.Text = "Running Processes"
        Me.btnPopulateRunningProcesses.Dock = DockStyle.Top
        Me.btnPopulateRunningProcesses.Name = "btnPopulateRunningProcesses"
        Me.btnPopulateRunningProcesses.Text = "Populate"
        Me.btnCancelRunningProcesses.Dock = DockStyle.Top
        Me.btnCancelRunningProcesses.Enabled = False
        Me.btnCancelRunningProcesses.Name = "btnCancelRunningProcesses"
        Me.btnCancelRunningProcesses.Text = "Cancel"
        Me.btnCopyRunningProcesses.Dock = DockStyle.Top
        Me.btnCopyRunningProcesses.Name = "btnCopyRunningProcesses"
        Me.btnCopyRunningProcesses.Text = "Copy"
        Me.btnClearInfoRunningProcesses.Dock = DockStyle.Top
        Me.btnClearInfoRunningProcesses.Name = "btnClearInfoRunningProcesses"
        Me.btnClearInfoRunningProcesses.Text = "Clear"
        Me.btnRunningProcessesPreferences.Dock = DockStyle.Top
        Me.btnRunningProcessesPreferences.Name = "btnRunningProcessesPreferences"
        Me.btnRunningProcessesPreferences.Text = "Preferences"
        Me.btnHelp16.Dock = DockStyle.Top
        Me.btnHelp16.Name = "btnHelp16"
        Me.btnHelp16.Text = "Help"
        Me.lblRunningProcessesCountlbl.Dock = DockStyle.Top
        Me.lblRunningProcessesCountlbl.Name = "lblRunningProcessesCountlbl"
        Me.lblRunningProcessesCountlbl.Text = "Items Found:"
        Me.lblRunningProcessesCount.Dock = DockStyle.Top
        Me.lblRunningProcessesCount.Name = "lblRunningProcessesCount"
        Me.lblRunningProcessesCount.Text = "0"
        Me.lblRunningProcessesStatus.Dock = DockStyle.Top
        Me.lblRunningProcessesStatus.Name = "lblRunningProcessesStatus"
        Me.PicButtonBackProcessesList.Dock = DockStyle.Fill
        Me.PicButtonBackProcessesList.Name = "PicButtonBackProcessesList"
        Me.tabctlRunningProcesses.Controls.AddRange(New Control() {Me.tabctlRunningProcesseslst, Me.tabctlRunningProcessesdta})
        Me.tabctlRunningProcesses.Dock = DockStyle.Fill
        Me.tabctlRunningProcesses.Name = "tabctlRunningProcesses"
        Me.tabctlRunningProcesseslst.Controls.Add(Me.lstRunningProcesses)
        Me.tabctlRunningProcesseslst.Name = "tabctlRunningProcesseslst"
        Me.tabctlRunningProcesseslst.Text = "List View"
        Me.tabctlRunningProcessesdta.Controls.Add(Me.dtaRunningProcesses)
        Me.tabctlRunningProcessesdta.Name = "tabctlRunningProcessesdta"
        Me.tabctlRunningProcessesdta.Text = "Data Grid View"
        Me.lstRunningProcesses.Dock = DockStyle.Fill
        Me.lstRunningProcesses.Name = "lstRunningProcesses"
        Me.lstRunningProcesses.View = View.Details
        Me.dtaRunningProcesses.AllowUserToAddRows = False
        Me.dtaRunningProcesses.Dock = DockStyle.Fill
        Me.dtaRunningProcesses.Name = "dtaRunningProcesses"
        Me.dtaRunningProcesses.ReadOnly = True
        '
        'tabServicesInformation
        '
        Me.tabServicesInformation.Controls.Add(Me.splServicesInformation)
        Me.tabServicesInformation.Name = "tabServicesInformation"
        Me.tabServicesInformation.Text = "Services Information"
        Me.splServicesInformation.Panel1.Controls.Add(Me.pnlServicesInformation)
        Me.splServicesInformation.Panel2.Controls.Add(Me.tabctlServicesInformation)
        Me.splServicesInformation.Dock = DockStyle.Fill
        Me.splServicesInformation.FixedPanel = FixedPanel.Panel1
        Me.splServicesInformation.Name = "splServicesInformation"
        Me.splServicesInformation.Size = New Size(1380, 620)
        Me.splServicesInformation.SplitterDistance = 220
        Me.pnlServicesInformation.Controls.Add(Me.grpServicesInformation)
        Me.pnlServicesInformation.Dock = DockStyle.Fill
        Me.pnlServicesInformation.Name = "pnlServicesInformation"
        Me.grpServicesInformation.Controls.AddRange(New Control() {Me.picButtonBackServicesInformation, Me.lblServicesInformationStatus, Me.lblServicesInformationCount, Me.lblServicesInformationCountLbl, Me.btnHelp17, Me.btnPreferencesServicesInformation, Me.btnClearInfoServicesInformation, Me.btnCopyServicesInformation, Me.btnCancelServicesInformation, Me.btnPopulateServicesInformation})
        Me.grpServicesInformation.Dock = DockStyle.Fill
        Me.grpServicesInformation.Name = "grpServicesInformation"
        Me.grpServicesInformation.Text = "Services Information"
        Me.btnPopulateServicesInformation.Dock = DockStyle.Top
        Me.btnPopulateServicesInformation.Name = "btnPopulateServicesInformation"
        Me.btnPopulateServicesInformation.Text = "Populate"
        Me.btnCancelServicesInformation.Dock = DockStyle.Top
        Me.btnCancelServicesInformation.Enabled = False
        Me.btnCancelServicesInformation.Name = "btnCancelServicesInformation"
        Me.btnCancelServicesInformation.Text = "Cancel"
        Me.btnCopyServicesInformation.Dock = DockStyle.Top
        Me.btnCopyServicesInformation.Name = "btnCopyServicesInformation"
        Me.btnCopyServicesInformation.Text = "Copy"
        Me.btnClearInfoServicesInformation.Dock = DockStyle.Top
        Me.btnClearInfoServicesInformation.Name = "btnClearInfoServicesInformation"
        Me.btnClearInfoServicesInformation.Text = "Clear"
        Me.btnPreferencesServicesInformation.Dock = DockStyle.Top
        Me.btnPreferencesServicesInformation.Name = "btnPreferencesServicesInformation"
        Me.btnPreferencesServicesInformation.Text = "Preferences"
        Me.btnHelp17.Dock = DockStyle.Top
        Me.btnHelp17.Name = "btnHelp17"
        Me.btnHelp17.Text = "Help"
        Me.lblServicesInformationCountLbl.Dock = DockStyle.Top
        Me.lblServicesInformationCountLbl.Name = "lblServicesInformationCountLbl"
        Me.lblServicesInformationCountLbl.Text = "Items Found:"
        Me.lblServicesInformationCount.Dock = DockStyle.Top
        Me.lblServicesInformationCount.Name = "lblServicesInformationCount"
        Me.lblServicesInformationCount.Text = "0"
        Me.lblServicesInformationStatus.Dock = DockStyle.Top
        Me.lblServicesInformationStatus.Name = "lblServicesInformationStatus"
        Me.picButtonBackServicesInformation.Dock = DockStyle.Fill
        Me.picButtonBackServicesInformation.Name = "picButtonBackServicesInformation"
        Me.tabctlServicesInformation.Controls.AddRange(New Control() {Me.tabctlServicesInformationlst, Me.tabctlServicesInformationdta})
        Me.tabctlServicesInformation.Dock = DockStyle.Fill
        Me.tabctlServicesInformation.Name = "tabctlServicesInformation"
        Me.tabctlServicesInformationlst.Controls.Add(Me.lstServicesInformation)
        Me.tabctlServicesInformationlst.Name = "tabctlServicesInformationlst"
        Me.tabctlServicesInformationlst.Text = "List View"
        Me.tabctlServicesInformationdta.Controls.Add(Me.dtaServicesInformation)
        Me.tabctlServicesInformationdta.Name = "tabctlServicesInformationdta"
        Me.tabctlServicesInformationdta.Text = "Data Grid View"
        Me.lstServicesInformation.Dock = DockStyle.Fill
        Me.lstServicesInformation.Name = "lstServicesInformation"
        Me.lstServicesInformation.View = View.Details
        Me.dtaServicesInformation.AllowUserToAddRows = False
        Me.dtaServicesInformation.Dock = DockStyle.Fill
        Me.dtaServicesInformation.Name = "dtaServicesInformation"
        Me.dtaServicesInformation.ReadOnly = True
        '
        'tabInstalledApplications
        '
        Me.tabInstalledApplications.Controls.Add(Me.splInstalledApplications)
        Me.tabInstalledApplications.Name = "tabInstalledApplications"
        Me.tabInstalledApplications.Text = "Installed Applications"
        Me.splInstalledApplications.Panel1.Controls.Add(Me.pnlInstalledApplications)
        Me.splInstalledApplications.Panel2.Controls.Add(Me.tabctlInstalledApplications)
        Me.splInstalledApplications.Dock = DockStyle.Fill
        Me.splInstalledApplications.FixedPanel = FixedPanel.Panel1
        Me.splInstalledApplications.Name = "splInstalledApplications"
        Me.splInstalledApplications.Size = New Size(1380, 620)
        Me.splInstalledApplications.SplitterDistance = 220
        Me.pnlInstalledApplications.Controls.Add(Me.grpInstalledApplications)
        Me.pnlInstalledApplications.Dock = DockStyle.Fill
        Me.pnlInstalledApplications.Name = "pnlInstalledApplications"
        Me.grpInstalledApplications.Controls.AddRange(New Control() {Me.picButtonBackInstalledApplications, Me.lblInstalledApplicationsStatus, Me.lblInstalledApplicationsCount, Me.lblInstalledApplicationsCountlbl, Me.btnHelp18, Me.btnInstalledApplicationsPreferences, Me.btnClearInfoInstalledApplications, Me.btnCopyInstalledApplications, Me.btnCancelInstalledApplications, Me.btnPopulateInstalledApplications})
        Me.grpInstalledApplications.Dock = DockStyle.Fill
        Me.grpInstalledApplications.Name = "grpInstalledApplications"
        Me.grpInstalledApplications.Text = "Installed Applications"
        Me.btnPopulateInstalledApplications.Dock = DockStyle.Top
        Me.btnPopulateInstalledApplications.Name = "btnPopulateInstalledApplications"
        Me.btnPopulateInstalledApplications.Text = "Populate"
        Me.btnCancelInstalledApplications.Dock = DockStyle.Top
        Me.btnCancelInstalledApplications.Enabled = False
        Me.btnCancelInstalledApplications.Name = "btnCancelInstalledApplications"
        Me.btnCancelInstalledApplications.Text = "Cancel"
        Me.btnCopyInstalledApplications.Dock = DockStyle.Top
        Me.btnCopyInstalledApplications.Name = "btnCopyInstalledApplications"
        Me.btnCopyInstalledApplications.Text = "Copy"
        Me.btnClearInfoInstalledApplications.Dock = DockStyle.Top
        Me.btnClearInfoInstalledApplications.Name = "btnClearInfoInstalledApplications"
        Me.btnClearInfoInstalledApplications.Text = "Clear"
        Me.btnInstalledApplicationsPreferences.Dock = DockStyle.Top
        Me.btnInstalledApplicationsPreferences.Name = "btnInstalledApplicationsPreferences"
        Me.btnInstalledApplicationsPreferences.Text = "Preferences"
        Me.btnHelp18.Dock = DockStyle.Top
        Me.btnHelp18.Name = "btnHelp18"
        Me.btnHelp18.Text = "Help"
        Me.lblInstalledApplicationsCountlbl.Dock = DockStyle.Top
        Me.lblInstalledApplicationsCountlbl.Name = "lblInstalledApplicationsCountlbl"
        Me.lblInstalledApplicationsCountlbl.Text = "Items Found:"
        Me.lblInstalledApplicationsCount.Dock = DockStyle.Top
        Me.lblInstalledApplicationsCount.Name = "lblInstalledApplicationsCount"
        Me.lblInstalledApplicationsCount.Text = "0"
        Me.lblInstalledApplicationsStatus.Dock = DockStyle.Top
        Me.lblInstalledApplicationsStatus.Name = "lblInstalledApplicationsStatus"
        Me.picButtonBackInstalledApplications.Dock = DockStyle.Fill
        Me.picButtonBackInstalledApplications.Name = "picButtonBackInstalledApplications"
        Me.tabctlInstalledApplications.Controls.AddRange(New Control() {Me.tabctlInstalledApplicationslst, Me.tabctlInstalledApplicationsdta})
        Me.tabctlInstalledApplications.Dock = DockStyle.Fill
        Me.tabctlInstalledApplications.Name = "tabctlInstalledApplications"
        Me.tabctlInstalledApplicationslst.Controls.Add(Me.lstInstalledApplications)
        Me.tabctlInstalledApplicationslst.Name = "tabctlInstalledApplicationslst"
        Me.tabctlInstalledApplicationslst.Text = "List View"
        Me.tabctlInstalledApplicationsdta.Controls.Add(Me.dtaInstalledApplications)
        Me.tabctlInstalledApplicationsdta.Name = "tabctlInstalledApplicationsdta"
        Me.tabctlInstalledApplicationsdta.Text = "Data Grid View"
        Me.lstInstalledApplications.Dock = DockStyle.Fill
        Me.lstInstalledApplications.Name = "lstInstalledApplications"
        Me.lstInstalledApplications.View = View.Details
        Me.dtaInstalledApplications.AllowUserToAddRows = False
        Me.dtaInstalledApplications.Dock = DockStyle.Fill
        Me.dtaInstalledApplications.Name = "dtaInstalledApplications"
        Me.dtaInstalledApplications.ReadOnly = True
        '
        'tabEventErrorLogs
        '
        Me.tabEventErrorLogs.Controls.Add(Me.splEventErrorLogs)
        Me.tabEventErrorLogs.Name = "tabEventErrorLogs"
        Me.tabEventErrorLogs.Text = "Event Error Logs"
        Me.splEventErrorLogs.Panel1.Controls.Add(Me.pnlEventErrorLogs)
        Me.splEventErrorLogs.Panel2.Controls.Add(Me.tabctlEventErrorLogs)
        Me.splEventErrorLogs.Dock = DockStyle.Fill
        Me.splEventErrorLogs.FixedPanel = FixedPanel.Panel1
        Me.splEventErrorLogs.Name = "splEventErrorLogs"
        Me.splEventErrorLogs.Size = New Size(1380, 620)
        Me.splEventErrorLogs.SplitterDistance = 220
        Me.pnlEventErrorLogs.Controls.Add(Me.grpEventErrorLogs)
        Me.pnlEventErrorLogs.Dock = DockStyle.Fill
        Me.pnlEventErrorLogs.Name = "pnlEventErrorLogs"
        Me.grpEventErrorLogs.Controls.AddRange(New Control() {Me.picButtonBackEventErrorLogs, Me.lblEventErrorLogsStatus, Me.lblEventErrorLogsCount, Me.lblEventErrorLogslbl, Me.btnHelp19, Me.btnEventErrorLogsPreferences, Me.btnClearInfoEventErrorLogs, Me.btnCopyEventErrorLogs, Me.btnCancelEventErrorLogs, Me.btnPopulateEventErrorLogs})
        Me.grpEventErrorLogs.Dock = DockStyle.Fill
        Me.grpEventErrorLogs.Name = "grpEventErrorLogs"
        Me.grpEventErrorLogs.Text = "Event Error Logs"
        Me.btnPopulateEventErrorLogs.Dock = DockStyle.Top
        Me.btnPopulateEventErrorLogs.Name = "btnPopulateEventErrorLogs"
        Me.btnPopulateEventErrorLogs.Text = "Populate"
        Me.btnCancelEventErrorLogs.Dock = DockStyle.Top
        Me.btnCancelEventErrorLogs.Enabled = False
        Me.btnCancelEventErrorLogs.Name = "btnCancelEventErrorLogs"
        Me.btnCancelEventErrorLogs.Text = "Cancel"
        Me.btnCopyEventErrorLogs.Dock = DockStyle.Top
        Me.btnCopyEventErrorLogs.Name = "btnCopyEventErrorLogs"
        Me.btnCopyEventErrorLogs.Text = "Copy"
        Me.btnClearInfoEventErrorLogs.Dock = DockStyle.Top
        Me.btnClearInfoEventErrorLogs.Name = "btnClearInfoEventErrorLogs"
        Me.btnClearInfoEventErrorLogs.Text = "Clear"
        Me.btnEventErrorLogsPreferences.Dock = DockStyle.Top
        Me.btnEventErrorLogsPreferences.Name = "btnEventErrorLogsPreferences"
        Me.btnEventErrorLogsPreferences.Text = "Preferences"
        Me.btnHelp19.Dock = DockStyle.Top
        Me.btnHelp19.Name = "btnHelp19"
        Me.btnHelp19.Text = "Help"
        Me.lblEventErrorLogslbl.Dock = DockStyle.Top
        Me.lblEventErrorLogslbl.Name = "lblEventErrorLogslbl"
        Me.lblEventErrorLogslbl.Text = "Items Found:"
        Me.lblEventErrorLogsCount.Dock = DockStyle.Top
        Me.lblEventErrorLogsCount.Name = "lblEventErrorLogsCount"
        Me.lblEventErrorLogsCount.Text = "0"
        Me.lblEventErrorLogsStatus.Dock = DockStyle.Top
        Me.lblEventErrorLogsStatus.Name = "lblEventErrorLogsStatus"
        Me.picButtonBackEventErrorLogs.Dock = DockStyle.Fill
        Me.picButtonBackEventErrorLogs.Name = "picButtonBackEventErrorLogs"
        Me.tabctlEventErrorLogs.Controls.AddRange(New Control() {Me.tabctlEventErrorLogslst, Me.tabctlEventErrorLogsdta})
        Me.tabctlEventErrorLogs.Dock = DockStyle.Fill
        Me.tabctlEventErrorLogs.Name = "tabctlEventErrorLogs"
        Me.tabctlEventErrorLogslst.Controls.Add(Me.lstEventErrorLogs)
        Me.tabctlEventErrorLogslst.Name = "tabctlEventErrorLogslst"
        Me.tabctlEventErrorLogslst.Text = "List View"
        Me.tabctlEventErrorLogsdta.Controls.Add(Me.dtaEventErrorLogs)
        Me.tabctlEventErrorLogsdta.Name = "tabctlEventErrorLogsdta"
        Me.tabctlEventErrorLogsdta.Text = "Data Grid View"
        Me.lstEventErrorLogs.Dock = DockStyle.Fill
        Me.lstEventErrorLogs.Name = "lstEventErrorLogs"
        Me.lstEventErrorLogs.View = View.Details
        Me.dtaEventErrorLogs.AllowUserToAddRows = False
        Me.dtaEventErrorLogs.Dock = DockStyle.Fill
        Me.dtaEventErrorLogs.Name = "dtaEventErrorLogs"
        Me.dtaEventErrorLogs.ReadOnly = True
        '
        'tabReliabilityRecords
        '
        Me.tabReliabilityRecords.Controls.Add(Me.splReliabilityRecords)
        Me.tabReliabilityRecords.Name = "tabReliabilityRecords"
        Me.tabReliabilityRecords.Text = "Reliability Records"
        Me.splReliabilityRecords.Panel1.Controls.Add(Me.pnlReliabilityRecords)
        Me.splReliabilityRecords.Panel2.Controls.Add(Me.tabctlReliabilityRecords)
        Me.splReliabilityRecords.Dock = DockStyle.Fill
        Me.splReliabilityRecords.FixedPanel = FixedPanel.Panel1
        Me.splReliabilityRecords.Name = "splReliabilityRecords"
        Me.splReliabilityRecords.Size = New Size(1380, 620)
        Me.splReliabilityRecords.SplitterDistance = 220
        Me.pnlReliabilityRecords.Controls.Add(Me.grpReliabilityRecords)
        Me.pnlReliabilityRecords.Dock = DockStyle.Fill
        Me.pnlReliabilityRecords.Name = "pnlReliabilityRecords"
        Me.grpReliabilityRecords.Controls.AddRange(New Control() {Me.picButtonBackReliabilityRecords, Me.lblReliabilityRecordsStatus, Me.lblReliabilityRecordsCount, Me.lblReliabilityRecordsCountlbl, Me.btnHelp20, Me.btnReliabilityRecordsPreferences, Me.btnClearInfoReliabilityRecords, Me.btnCopyReliabilityRecords, Me.btnCancelReliabilityRecords, Me.btnPopulateReliabilityRecords})
        Me.grpReliabilityRecords.Dock = DockStyle.Fill
        Me.grpReliabilityRecords.Name = "grpReliabilityRecords"
        Me.grpReliabilityRecords.Text = "Reliability Records"
        Me.btnPopulateReliabilityRecords.Dock = DockStyle.Top
        Me.btnPopulateReliabilityRecords.Name = "btnPopulateReliabilityRecords"
        Me.btnPopulateReliabilityRecords.Text = "Populate"
        Me.btnCancelReliabilityRecords.Dock = DockStyle.Top
        Me.btnCancelReliabilityRecords.Enabled = False
        Me.btnCancelReliabilityRecords.Name = "btnCancelReliabilityRecords"
        Me.btnCancelReliabilityRecords.Text = "Cancel"
        Me.btnCopyReliabilityRecords.Dock = DockStyle.Top
        Me.btnCopyReliabilityRecords.Name = "btnCopyReliabilityRecords"
        Me.btnCopyReliabilityRecords.Text = "Copy"
        Me.btnClearInfoReliabilityRecords.Dock = DockStyle.Top
        Me.btnClearInfoReliabilityRecords.Name = "btnClearInfoReliabilityRecords"
        Me.btnClearInfoReliabilityRecords.Text = "Clear"
        Me.btnReliabilityRecordsPreferences.Dock = DockStyle.Top
        Me.btnReliabilityRecordsPreferences.Name = "btnReliabilityRecordsPreferences"
        Me.btnReliabilityRecordsPreferences.Text = "Preferences"
        Me.btnHelp20.Dock = DockStyle.Top
        Me.btnHelp20.Name = "btnHelp20"
        Me.btnHelp20.Text = "Help"
        Me.lblReliabilityRecordsCountlbl.Dock = DockStyle.Top
        Me.lblReliabilityRecordsCountlbl.Name = "lblReliabilityRecordsCountlbl"
        Me.lblReliabilityRecordsCountlbl.Text = "Items Found:"
        Me.lblReliabilityRecordsCount.Dock = DockStyle.Top
        Me.lblReliabilityRecordsCount.Name = "lblReliabilityRecordsCount"
        Me.lblReliabilityRecordsCount.Text = "0"
        Me.lblReliabilityRecordsStatus.Dock = DockStyle.Top
        Me.lblReliabilityRecordsStatus.Name = "lblReliabilityRecordsStatus"
        Me.picButtonBackReliabilityRecords.Dock = DockStyle.Fill
        Me.picButtonBackReliabilityRecords.Name = "picButtonBackReliabilityRecords"
        Me.tabctlReliabilityRecords.Controls.AddRange(New Control() {Me.tabctlReliabilityRecordslst, Me.tabctlReliabilityRecordsdta})
        Me.tabctlReliabilityRecords.Dock = DockStyle.Fill
        Me.tabctlReliabilityRecords.Name = "tabctlReliabilityRecords"
        Me.tabctlReliabilityRecordslst.Controls.Add(Me.lstReliabilityRecords)
        Me.tabctlReliabilityRecordslst.Name = "tabctlReliabilityRecordslst"
        Me.tabctlReliabilityRecordslst.Text = "List View"
        Me.tabctlReliabilityRecordsdta.Controls.Add(Me.dtaReliabilityRecords)
        Me.tabctlReliabilityRecordsdta.Name = "tabctlReliabilityRecordsdta"
        Me.tabctlReliabilityRecordsdta.Text = "Data Grid View"
        Me.lstReliabilityRecords.Dock = DockStyle.Fill
        Me.lstReliabilityRecords.Name = "lstReliabilityRecords"
        Me.lstReliabilityRecords.View = View.Details
        Me.dtaReliabilityRecords.AllowUserToAddRows = False
        Me.dtaReliabilityRecords.Dock = DockStyle.Fill
        Me.dtaReliabilityRecords.Name = "dtaReliabilityRecords"
        Me.dtaReliabilityRecords.ReadOnly = True
        '
        'tabStorageShares
        '
        Me.tabStorageShares.Controls.Add(Me.splStorageShares)
        Me.tabStorageShares.Name = "tabStorageShares"
        Me.tabStorageShares.Text = "Storage Shares"
        Me.splStorageShares.Panel1.Controls.Add(Me.pnlStorageShares)
        Me.splStorageShares.Panel2.Controls.Add(Me.tabctlStorageShares)
        Me.splStorageShares.Dock = DockStyle.Fill
        Me.splStorageShares.FixedPanel = FixedPanel.Panel1
        Me.splStorageShares.Name = "splStorageShares"
        Me.splStorageShares.Size = New Size(1380, 620)
        Me.splStorageShares.SplitterDistance = 220
        Me.pnlStorageShares.Controls.Add(Me.grpStorageShares)
        Me.pnlStorageShares.Dock = DockStyle.Fill
        Me.pnlStorageShares.Name = "pnlStorageShares"
        Me.grpStorageShares.Controls.AddRange(New Control() {Me.picButtonBackStorageShares, Me.lblStorageSharesStatus, Me.lblStorageSharesCount, Me.lblStorageSharesItemCountlbl, Me.btnHelp21, Me.btnStorageSharesPreferences, Me.btnClearInfoStorageShares, Me.btnCopyStorageShares, Me.btnCancelStorageShares, Me.btnPopulateStorageShares})
        Me.grpStorageShares.Dock = DockStyle.Fill
        Me.grpStorageShares.Name = "grpStorageShares"
        Me.grpStorageShares.Text = "Storage Shares"
        Me.btnPopulateStorageShares.Dock = DockStyle.Top
        Me.btnPopulateStorageShares.Name = "btnPopulateStorageShares"
        Me.btnPopulateStorageShares.Text = "Populate"
        Me.btnCancelStorageShares.Dock = DockStyle.Top
        Me.btnCancelStorageShares.Enabled = False
        Me.btnCancelStorageShares.Name = "btnCancelStorageShares"
        Me.btnCancelStorageShares.Text = "Cancel"
        Me.btnCopyStorageShares.Dock = DockStyle.Top
        Me.btnCopyStorageShares.Name = "btnCopyStorageShares"
        Me.btnCopyStorageShares.Text = "Copy"
        Me.btnClearInfoStorageShares.Dock = DockStyle.Top
        Me.btnClearInfoStorageShares.Name = "btnClearInfoStorageShares"
        Me.btnClearInfoStorageShares.Text = "Clear"
        Me.btnStorageSharesPreferences.Dock = DockStyle.Top
        Me.btnStorageSharesPreferences.Name = "btnStorageSharesPreferences"
        Me.btnStorageSharesPreferences.Text = "Preferences"
        Me.btnHelp21.Dock = DockStyle.Top
        Me.btnHelp21.Name = "btnHelp21"
        Me.btnHelp21.Text = "Help"
        Me.lblStorageSharesItemCountlbl.Dock = DockStyle.Top
        Me.lblStorageSharesItemCountlbl.Name = "lblStorageSharesItemCountlbl"
        Me.lblStorageSharesItemCountlbl.Text = "Items Found:"
        Me.lblStorageSharesCount.Dock = DockStyle.Top
        Me.lblStorageSharesCount.Name = "lblStorageSharesCount"
        Me.lblStorageSharesCount.Text = "0"
        Me.lblStorageSharesStatus.Dock = DockStyle.Top
        Me.lblStorageSharesStatus.Name = "lblStorageSharesStatus"
        Me.picButtonBackStorageShares.Dock = DockStyle.Fill
        Me.picButtonBackStorageShares.Name = "picButtonBackStorageShares"
        Me.tabctlStorageShares.Controls.AddRange(New Control() {Me.tabctlStorageShareslst, Me.tabctlStorageSharesdta})
        Me.tabctlStorageShares.Dock = DockStyle.Fill
        Me.tabctlStorageShares.Name = "tabctlStorageShares"
        Me.tabctlStorageShareslst.Controls.Add(Me.lstStorageShares)
        Me.tabctlStorageShareslst.Name = "tabctlStorageShareslst"
        Me.tabctlStorageShareslst.Text = "List View"
        Me.tabctlStorageSharesdta.Controls.Add(Me.dtaStorageShares)
        Me.tabctlStorageSharesdta.Name = "tabctlStorageSharesdta"
        Me.tabctlStorageSharesdta.Text = "Data Grid View"
        Me.lstStorageShares.Dock = DockStyle.Fill
        Me.lstStorageShares.Name = "lstStorageShares"
        Me.lstStorageShares.View = View.Details
        Me.dtaStorageShares.AllowUserToAddRows = False
        Me.dtaStorageShares.Dock = DockStyle.Fill
        Me.dtaStorageShares.Name = "dtaStorageShares"
        Me.dtaStorageShares.ReadOnly = True
        '
        'tabPrinterShares
        '
        Me.tabPrinterShares.Controls.Add(Me.splPrinterShares)
        Me.tabPrinterShares.Name = "tabPrinterShares"
        Me.tabPrinterShares.Text = "Printer Shares"
        Me.splPrinterShares.Panel1.Controls.Add(Me.pnlPrinterShares)
        Me.splPrinterShares.Panel2.Controls.Add(Me.tabctlPrinterShares)
        Me.splPrinterShares.Dock = DockStyle.Fill
        Me.splPrinterShares.FixedPanel = FixedPanel.Panel1
        Me.splPrinterShares.Name = "splPrinterShares"
        Me.splPrinterShares.Size = New Size(1380, 620)
        Me.splPrinterShares.SplitterDistance = 220
        Me.pnlPrinterShares.Controls.Add(Me.grpPrinterShares)
        Me.pnlPrinterShares.Dock = DockStyle.Fill
        Me.pnlPrinterShares.Name = "pnlPrinterShares"
        Me.grpPrinterShares.Controls.AddRange(New Control() {Me.picButtonBackPrinterShares, Me.lblPrinterSharesStatus, Me.lblPrinterSharesCount, Me.lblPrinterShareItemCountlbl, Me.btnHelp22, Me.btnPrinterSharesPreferences, Me.btnClearInfoPrinterShares, Me.btnCopyPrinterShares, Me.btnCancelPrinterShares, Me.btnPopulatePrinterShares})
        Me.grpPrinterShares.Dock = DockStyle.Fill
        Me.grpPrinterShares.Name = "grpPrinterShares"
        Me.grpPrinterShares.Text = "Printer Shares"
        Me.btnPopulatePrinterShares.Dock = DockStyle.Top
        Me.btnPopulatePrinterShares.Name = "btnPopulatePrinterShares"
        Me.btnPopulatePrinterShares.Text = "Populate"
        Me.btnCancelPrinterShares.Dock = DockStyle.Top
        Me.btnCancelPrinterShares.Enabled = False
        Me.btnCancelPrinterShares.Name = "btnCancelPrinterShares"
        Me.btnCancelPrinterShares.Text = "Cancel"
        Me.btnCopyPrinterShares.Dock = DockStyle.Top
        Me.btnCopyPrinterShares.Name = "btnCopyPrinterShares"
        Me.btnCopyPrinterShares.Text = "Copy"
        Me.btnClearInfoPrinterShares.Dock = DockStyle.Top
        Me.btnClearInfoPrinterShares.Name = "btnClearInfoPrinterShares"
        Me.btnClearInfoPrinterShares.Text = "Clear"
        Me.btnPrinterSharesPreferences.Dock = DockStyle.Top
        Me.btnPrinterSharesPreferences.Name = "btnPrinterSharesPreferences"
        Me.btnPrinterSharesPreferences.Text = "Preferences"
        Me.btnHelp22.Dock = DockStyle.Top
        Me.btnHelp22.Name = "btnHelp22"
        Me.btnHelp22.Text = "Help"
        Me.lblPrinterShareItemCountlbl.Dock = DockStyle.Top
        Me.lblPrinterShareItemCountlbl.Name = "lblPrinterShareItemCountlbl"
        Me.lblPrinterShareItemCountlbl.Text = "Items Found:"
        Me.lblPrinterSharesCount.Dock = DockStyle.Top
        Me.lblPrinterSharesCount.Name = "lblPrinterSharesCount"
        Me.lblPrinterSharesCount.Text = "0"
        Me.lblPrinterSharesStatus.Dock = DockStyle.Top
        Me.lblPrinterSharesStatus.Name = "lblPrinterSharesStatus"
        Me.picButtonBackPrinterShares.Dock = DockStyle.Fill
        Me.picButtonBackPrinterShares.Name = "picButtonBackPrinterShares"
        Me.tabctlPrinterShares.Controls.AddRange(New Control() {Me.tabctlPrinterShareslst, Me.tabctlPrinterSharesdta})
        Me.tabctlPrinterShares.Dock = DockStyle.Fill
        Me.tabctlPrinterShares.Name = "tabctlPrinterShares"
        Me.tabctlPrinterShareslst.Controls.Add(Me.lstPrinterShares)
        Me.tabctlPrinterShareslst.Name = "tabctlPrinterShareslst"
        Me.tabctlPrinterShareslst.Text = "List View"
        Me.tabctlPrinterSharesdta.Controls.Add(Me.dtaPrinterShares)
        Me.tabctlPrinterSharesdta.Name = "tabctlPrinterSharesdta"
        Me.tabctlPrinterSharesdta.Text = "Data Grid View"
        Me.lstPrinterShares.Dock = DockStyle.Fill
        Me.lstPrinterShares.Name = "lstPrinterShares"
        Me.lstPrinterShares.View = View.Details
        Me.dtaPrinterShares.AllowUserToAddRows = False
        Me.dtaPrinterShares.Dock = DockStyle.Fill
        Me.dtaPrinterShares.Name = "dtaPrinterShares"
        Me.dtaPrinterShares.ReadOnly = True
        '
        'tabCPUInformation
        '
        Me.tabCPUInformation.Controls.Add(Me.splCPUInformation)
        Me.tabCPUInformation.Name = "tabCPUInformation"
        Me.tabCPUInformation.Text = "CPU Information"
        Me.splCPUInformation.Panel1.Controls.Add(Me.pnlCPUInformation)
        Me.splCPUInformation.Panel2.Controls.Add(Me.tabctlCPUInformation)
        Me.splCPUInformation.Dock = DockStyle.Fill
        Me.splCPUInformation.FixedPanel = FixedPanel.Panel1
        Me.splCPUInformation.Name = "splCPUInformation"
        Me.splCPUInformation.Size = New Size(1380, 620)
        Me.splCPUInformation.SplitterDistance = 220
        Me.pnlCPUInformation.Controls.Add(Me.grpCPUInformation)
        Me.pnlCPUInformation.Dock = DockStyle.Fill
        Me.pnlCPUInformation.Name = "pnlCPUInformation"
        Me.grpCPUInformation.Controls.AddRange(New Control() {Me.picButtonsCPUInformation, Me.btnHelp49, Me.btnPreferencesCPUInformation, Me.btnClearInfoCPUInformation, Me.btnCopyCPUInformation, Me.btnPopulateCPUInformation})
        Me.grpCPUInformation.Dock = DockStyle.Fill
        Me.grpCPUInformation.Name = "grpCPUInformation"
        Me.grpCPUInformation.Text = "CPU Information"
        Me.btnPopulateCPUInformation.Dock = DockStyle.Top
        Me.btnPopulateCPUInformation.Name = "btnPopulateCPUInformation"
        Me.btnPopulateCPUInformation.Text = "Populate"
        Me.btnCopyCPUInformation.Dock = DockStyle.Top
        Me.btnCopyCPUInformation.Name = "btnCopyCPUInformation"
        Me.btnCopyCPUInformation.Text = "Copy"
        Me.btnClearInfoCPUInformation.Dock = DockStyle.Top
        Me.btnClearInfoCPUInformation.Name = "btnClearInfoCPUInformation"
        Me.btnClearInfoCPUInformation.Text = "Clear"
        Me.btnPreferencesCPUInformation.Dock = DockStyle.Top
        Me.btnPreferencesCPUInformation.Name = "btnPreferencesCPUInformation"
        Me.btnPreferencesCPUInformation.Text = "Preferences"
        Me.btnHelp49.Dock = DockStyle.Top
        Me.btnHelp49.Name = "btnHelp49"
        Me.btnHelp49.Text = "Help"
        Me.picButtonsCPUInformation.Dock = DockStyle.Fill
        Me.picButtonsCPUInformation.Name = "picButtonsCPUInformation"
        Me.tabctlCPUInformation.Controls.AddRange(New Control() {Me.tabctlCPUInformationlst, Me.tabctlCPUInformationdta})
        Me.tabctlCPUInformation.Dock = DockStyle.Fill
        Me.tabctlCPUInformation.Name = "tabctlCPUInformation"
        Me.tabctlCPUInformationlst.Controls.Add(Me.lstCPUInformation)
        Me.tabctlCPUInformationlst.Name = "tabctlCPUInformationlst"
        Me.tabctlCPUInformationlst.Text = "List View"
        Me.tabctlCPUInformationdta.Controls.Add(Me.dtaCPUInformation)
        Me.tabctlCPUInformationdta.Name = "tabctlCPUInformationdta"
        Me.tabctlCPUInformationdta.Text = "Data Grid View"
        Me.lstCPUInformation.Dock = DockStyle.Fill
        Me.lstCPUInformation.Name = "lstCPUInformation"
        Me.lstCPUInformation.View = View.Details
        Me.dtaCPUInformation.AllowUserToAddRows = False
        Me.dtaCPUInformation.Dock = DockStyle.Fill
        Me.dtaCPUInformation.Name = "dtaCPUInformation"
        Me.dtaCPUInformation.ReadOnly = True
        '
        'tabBIOSInformation
        '
        Me.tabBIOSInformation.Controls.Add(Me.splBIOSInformation)
        Me.tabBIOSInformation.Name = "tabBIOSInformation"
        Me.tabBIOSInformation.Text = "BIOS Information"
        Me.splBIOSInformation.Panel1.Controls.Add(Me.pnlBIOSInformation)
        Me.splBIOSInformation.Panel2.Controls.Add(Me.splBiosInformationSections)
        Me.splBIOSInformation.Dock = DockStyle.Fill
        Me.splBIOSInformation.FixedPanel = FixedPanel.Panel1
        Me.splBIOSInformation.Name = "splBIOSInformation"
        Me.splBIOSInformation.Size = New Size(1380, 620)
        Me.splBIOSInformation.SplitterDistance = 220
        Me.pnlBIOSInformation.Controls.Add(Me.grpBIOSInformation)
        Me.pnlBIOSInformation.Dock = DockStyle.Fill
        Me.pnlBIOSInformation.Name = "pnlBIOSInformation"
        Me.grpBIOSInformation.Controls.AddRange(New Control() {Me.picButtonsBIOSInformation, Me.btnHelp48, Me.btnPreferencesBiosInformation, Me.btnClearInfoBiosInformation, Me.btnCopyBiosInformation, Me.btnPopulateBIOSInformation})
        Me.grpBIOSInformation.Dock = DockStyle.Fill
        Me.grpBIOSInformation.Name = "grpBIOSInformation"
        Me.grpBIOSInformation.Text = "BIOS Information"
        Me.btnPopulateBIOSInformation.Dock = DockStyle.Top
        Me.btnPopulateBIOSInformation.Name = "btnPopulateBIOSInformation"
        Me.btnPopulateBIOSInformation.Text = "Populate"
        Me.btnCopyBiosInformation.Dock = DockStyle.Top
        Me.btnCopyBiosInformation.Name = "btnCopyBiosInformation"
        Me.btnCopyBiosInformation.Text = "Copy"
        Me.btnClearInfoBiosInformation.Dock = DockStyle.Top
        Me.btnClearInfoBiosInformation.Name = "btnClearInfoBiosInformation"
        Me.btnClearInfoBiosInformation.Text = "Clear"
        Me.btnPreferencesBiosInformation.Dock = DockStyle.Top
        Me.btnPreferencesBiosInformation.Name = "btnPreferencesBiosInformation"
        Me.btnPreferencesBiosInformation.Text = "Preferences"
        Me.btnHelp48.Dock = DockStyle.Top
        Me.btnHelp48.Name = "btnHelp48"
        Me.btnHelp48.Text = "Help"
        Me.picButtonsBIOSInformation.Dock = DockStyle.Fill
        Me.picButtonsBIOSInformation.Name = "picButtonsBIOSInformation"
        Me.splBiosInformationSections.Panel1.Controls.Add(Me.pnlBiosInformationBasicInformation)
        Me.splBiosInformationSections.Panel2.Controls.Add(Me.lstBIOSInformation)
        Me.splBiosInformationSections.Dock = DockStyle.Fill
        Me.splBiosInformationSections.FixedPanel = FixedPanel.Panel1
        Me.splBiosInformationSections.Name = "splBiosInformationSections"
        Me.splBiosInformationSections.Orientation = Orientation.Horizontal
        Me.splBiosInformationSections.Size = New Size(1180, 620)
        Me.splBiosInformationSections.SplitterDistance = 150
        Me.pnlBiosInformationBasicInformation.Controls.AddRange(New Control() {Me.lblBIOSSMBIOSVersion, Me.lblBIOSSMBIOSPresent, Me.lblBIOSReleaseDate, Me.lblBIOSVersionBIOS, Me.lblBIOSModel, Me.lblBIOSManufacturer})
        Me.pnlBiosInformationBasicInformation.Dock = DockStyle.Fill
        Me.pnlBiosInformationBasicInformation.Name = "pnlBiosInformationBasicInformation"
        Me.lblBIOSManufacturer.AutoSize = True
        Me.lblBIOSManufacturer.Dock = DockStyle.Top
        Me.lblBIOSManufacturer.Name = "lblBIOSManufacturer"
        Me.lblBIOSManufacturer.Text = "Manufacturer: "
        Me.lblBIOSModel.AutoSize = True
        Me.lblBIOSModel.Dock = DockStyle.Top
        Me.lblBIOSModel.Name = "lblBIOSModel"
        Me.lblBIOSModel.Text = "Model: "
        Me.lblBIOSVersionBIOS.AutoSize = True
        Me.lblBIOSVersionBIOS.Dock = DockStyle.Top
        Me.lblBIOSVersionBIOS.Name = "lblBIOSVersionBIOS"
        Me.lblBIOSVersionBIOS.Text = "Version: "
        Me.lblBIOSReleaseDate.AutoSize = True
        Me.lblBIOSReleaseDate.Dock = DockStyle.Top
        Me.lblBIOSReleaseDate.Name = "lblBIOSReleaseDate"
        Me.lblBIOSReleaseDate.Text = "Release Date: "
        Me.lblBIOSSMBIOSPresent.AutoSize = True
        Me.lblBIOSSMBIOSPresent.Dock = DockStyle.Top
        Me.lblBIOSSMBIOSPresent.Name = "lblBIOSSMBIOSPresent"
        Me.lblBIOSSMBIOSPresent.Text = "SMBIOS Present: "
        Me.lblBIOSSMBIOSVersion.AutoSize = True
        Me.lblBIOSSMBIOSVersion.Dock = DockStyle.Top
        Me.lblBIOSSMBIOSVersion.Name = "lblBIOSSMBIOSVersion"
        Me.lblBIOSSMBIOSVersion.Text = "SMBIOS Version: "
        Me.lstBIOSInformation.Dock = DockStyle.Fill
        Me.lstBIOSInformation.Name = "lstBIOSInformation"
        Me.lstBIOSInformation.View = View.Details
        '
        'tabVideoInformation
        '
        Me.tabVideoInformation.Controls.Add(Me.splVideoInformation)
        Me.tabVideoInformation.Name = "tabVideoInformation"
        Me.tabVideoInformation.Text = "Video Information"
        Me.splVideoInformation.Panel1.Controls.Add(Me.pnlVideoInformation)
        Me.splVideoInformation.Panel2.Controls.Add(Me.splVideoInformationDetails)
        Me.splVideoInformation.Dock = DockStyle.Fill
        Me.splVideoInformation.FixedPanel = FixedPanel.Panel1
        Me.splVideoInformation.Name = "splVideoInformation"
        Me.splVideoInformation.Size = New Size(1380, 620)
        Me.splVideoInformation.SplitterDistance = 220
        Me.pnlVideoInformation.Controls.Add(Me.grpVideoInformation)
        Me.pnlVideoInformation.Dock = DockStyle.Fill
        Me.pnlVideoInformation.Name = "pnlVideoInformation"
        Me.grpVideoInformation.Controls.AddRange(New Control() {Me.picButtonsVideoInformation, Me.btnHelp47, Me.btnPreferencesVideoInformation, Me.btnClearInfoVideoInformation, Me.btnCopyVideoInformation, Me.btnPopulateVideoInformation})
        Me.grpVideoInformation.Dock = DockStyle.Fill
        Me.grpVideoInformation.Name = "grpVideoInformation"
        Me.grpVideoInformation.Text = "Video Information"
        Me.btnPopulateVideoInformation.Dock = DockStyle.Top
        Me.btnPopulateVideoInformation.Name = "btnPopulateVideoInformation"
        Me.btnPopulateVideoInformation.Text = "Populate"
        Me.btnCopyVideoInformation.Dock = DockStyle.Top
        Me.btnCopyVideoInformation.Name = "btnCopyVideoInformation"
        Me.btnCopyVideoInformation.Text = "Copy"
        Me.btnClearInfoVideoInformation.Dock = DockStyle.Top
        Me.btnClearInfoVideoInformation.Name = "btnClearInfoVideoInformation"
        Me.btnClearInfoVideoInformation.Text = "Clear"
        Me.btnPreferencesVideoInformation.Dock = DockStyle.Top
        Me.btnPreferencesVideoInformation.Name = "btnPreferencesVideoInformation"
        Me.btnPreferencesVideoInformation.Text = "Preferences"
        Me.btnHelp47.Dock = DockStyle.Top
        Me.btnHelp47.Name = "btnHelp47"
        Me.btnHelp47.Text = "Help"
        Me.picButtonsVideoInformation.Dock = DockStyle.Fill
        Me.picButtonsVideoInformation.Name = "picButtonsVideoInformation"
        Me.splVideoInformationDetails.Panel1.Controls.Add(Me.pnlVideoInformationDetails)
        Me.splVideoInformationDetails.Panel2.Controls.Add(Me.tabctlVideoInformation)
        Me.splVideoInformationDetails.Dock = DockStyle.Fill
        Me.splVideoInformationDetails.FixedPanel = FixedPanel.Panel1
        Me.splVideoInformationDetails.Name = "splVideoInformationDetails"
        Me.splVideoInformationDetails.Orientation = Orientation.Horizontal
        Me.splVideoInformationDetails.Size = New Size(1180, 620)
        Me.splVideoInformationDetails.SplitterDistance = 130
        Me.pnlVideoInformationDetails.Controls.AddRange(New Control() {Me.lblNumberControllers, Me.lblNumberOfScreens, Me.lblPrimaryScreenDimensions, Me.lblPrimaryScreenWorkingArea, Me.lblSecondaryScreenDimensions, Me.lblSecondaryScreenWorkingArea, Me.lblTertiaryScreenDimensions, Me.lblTertiaryScreenWorkingArea, Me.lblQuatnernaryScreenDimensions, Me.lblQuatnernaryScreenWorkingArea})
        Me.pnlVideoInformationDetails.Dock = DockStyle.Fill
        Me.pnlVideoInformationDetails.Name = "pnlVideoInformationDetails"
        Me.lblNumberControllers.AutoSize = True
        Me.lblNumberControllers.Location = New Point(6, 6)
        Me.lblNumberControllers.Name = "lblNumberControllers"
        Me.lblNumberControllers.Text = "Number of Controllers: "
        Me.lblNumberOfScreens.AutoSize = True
        Me.lblNumberOfScreens.Location = New Point(406, 6)
        Me.lblNumberOfScreens.Name = "lblNumberOfScreens"
        Me.lblNumberOfScreens.Text = "Number of Screens: "
        Me.lblPrimaryScreenDimensions.AutoSize = True
        Me.lblPrimaryScreenDimensions.Location = New Point(6, 28)
        Me.lblPrimaryScreenDimensions.Name = "lblPrimaryScreenDimensions"
        Me.lblPrimaryScreenWorkingArea.AutoSize = True
        Me.lblPrimaryScreenWorkingArea.Location = New Point(406, 28)
        Me.lblPrimaryScreenWorkingArea.Name = "lblPrimaryScreenWorkingArea"
        Me.lblSecondaryScreenDimensions.AutoSize = True
        Me.lblSecondaryScreenDimensions.Location = New Point(6, 50)
        Me.lblSecondaryScreenDimensions.Name = "lblSecondaryScreenDimensions"
        Me.lblSecondaryScreenWorkingArea.AutoSize = True
        Me.lblSecondaryScreenWorkingArea.Location = New Point(406, 50)
        Me.lblSecondaryScreenWorkingArea.Name = "lblSecondaryScreenWorkingArea"
        Me.lblTertiaryScreenDimensions.AutoSize = True
        Me.lblTertiaryScreenDimensions.Location = New Point(6, 72)
        Me.lblTertiaryScreenDimensions.Name = "lblTertiaryScreenDimensions"
        Me.lblTertiaryScreenWorkingArea.AutoSize = True
        Me.lblTertiaryScreenWorkingArea.Location = New Point(406, 72)
        Me.lblTertiaryScreenWorkingArea.Name = "lblTertiaryScreenWorkingArea"
        Me.lblQuatnernaryScreenDimensions.AutoSize = True
        Me.lblQuatnernaryScreenDimensions.Location = New Point(6, 94)
        Me.lblQuatnernaryScreenDimensions.Name = "lblQuatnernaryScreenDimensions"
        Me.lblQuatnernaryScreenWorkingArea.AutoSize = True
        Me.lblQuatnernaryScreenWorkingArea.Location = New Point(406, 94)
        Me.lblQuatnernaryScreenWorkingArea.Name = "lblQuatnernaryScreenWorkingArea"
        Me.tabctlVideoInformation.Controls.AddRange(New Control() {Me.tabctlVideoInformationlst, Me.tabctlVideoInformationdta})
        Me.tabctlVideoInformation.Dock = DockStyle.Fill
        Me.tabctlVideoInformation.Name = "tabctlVideoInformation"
        Me.tabctlVideoInformationlst.Controls.Add(Me.lstVideoInformation)
        Me.tabctlVideoInformationlst.Name = "tabctlVideoInformationlst"
        Me.tabctlVideoInformationlst.Text = "List View"
        Me.tabctlVideoInformationdta.Controls.Add(Me.dtaVideoInformation)
        Me.tabctlVideoInformationdta.Name = "tabctlVideoInformationdta"
        Me.tabctlVideoInformationdta.Text = "Data Grid View"
        Me.lstVideoInformation.Dock = DockStyle.Fill
        Me.lstVideoInformation.Name = "lstVideoInformation"
        Me.lstVideoInformation.View = View.Details
        Me.dtaVideoInformation.AllowUserToAddRows = False
        Me.dtaVideoInformation.Dock = DockStyle.Fill
        Me.dtaVideoInformation.Name = "dtaVideoInformation"
        Me.dtaVideoInformation.ReadOnly = True
        '
        'tabMultimediaCodecsInformation
        '
        Me.tabMultimediaCodecsInformation.Controls.Add(Me.splMultimediaCodecsInformation)
        Me.tabMultimediaCodecsInformation.Name = "tabMultimediaCodecsInformation"
        Me.tabMultimediaCodecsInformation.Text = "Multimedia Codecs Information"
        Me.splMultimediaCodecsInformation.Panel1.Controls.Add(Me.pnlMultimediaCodecsInformation)
        Me.splMultimediaCodecsInformation.Panel2.Controls.Add(Me.tabctlMultimediaCodecsInformation)
        Me.splMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.splMultimediaCodecsInformation.FixedPanel = FixedPanel.Panel1
        Me.splMultimediaCodecsInformation.Name = "splMultimediaCodecsInformation"
        Me.splMultimediaCodecsInformation.Size = New Size(1380, 620)
        Me.splMultimediaCodecsInformation.SplitterDistance = 220
        Me.pnlMultimediaCodecsInformation.Controls.Add(Me.grpMultimediaCodecsInformation)
        Me.pnlMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.pnlMultimediaCodecsInformation.Name = "pnlMultimediaCodecsInformation"
        Me.grpMultimediaCodecsInformation.Controls.AddRange(New Control() {Me.picButtonsMultimediaCodecsInformation, Me.btnHelp46, Me.btnPreferencesMultimediaCodecsInformation, Me.btnClearInfoMultimediaCodecsInformation, Me.btnCopyMultimediaCodecsInformation, Me.btnPopulateMultimediaCodecsInformation})
        Me.grpMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.grpMultimediaCodecsInformation.Name = "grpMultimediaCodecsInformation"
        Me.grpMultimediaCodecsInformation.Text = "Multimedia Codecs Information"
        Me.btnPopulateMultimediaCodecsInformation.Dock = DockStyle.Top
        Me.btnPopulateMultimediaCodecsInformation.Name = "btnPopulateMultimediaCodecsInformation"
        Me.btnPopulateMultimediaCodecsInformation.Text = "Populate"
        Me.btnCopyMultimediaCodecsInformation.Dock = DockStyle.Top
        Me.btnCopyMultimediaCodecsInformation.Name = "btnCopyMultimediaCodecsInformation"
        Me.btnCopyMultimediaCodecsInformation.Text = "Copy"
        Me.btnClearInfoMultimediaCodecsInformation.Dock = DockStyle.Top
        Me.btnClearInfoMultimediaCodecsInformation.Name = "btnClearInfoMultimediaCodecsInformation"
        Me.btnClearInfoMultimediaCodecsInformation.Text = "Clear"
        Me.btnPreferencesMultimediaCodecsInformation.Dock = DockStyle.Top
        Me.btnPreferencesMultimediaCodecsInformation.Name = "btnPreferencesMultimediaCodecsInformation"
        Me.btnPreferencesMultimediaCodecsInformation.Text = "Preferences"
        Me.btnHelp46.Dock = DockStyle.Top
        Me.btnHelp46.Name = "btnHelp46"
        Me.btnHelp46.Text = "Help"
        Me.picButtonsMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.picButtonsMultimediaCodecsInformation.Name = "picButtonsMultimediaCodecsInformation"
        Me.tabctlMultimediaCodecsInformation.Controls.AddRange(New Control() {Me.tabctlMultimediaCodecsInformationlst, Me.tabctlMultimediaCodecsInformationdta})
        Me.tabctlMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.tabctlMultimediaCodecsInformation.Name = "tabctlMultimediaCodecsInformation"
        Me.tabctlMultimediaCodecsInformationlst.Controls.Add(Me.lstMultimediaCodecsInformation)
        Me.tabctlMultimediaCodecsInformationlst.Name = "tabctlMultimediaCodecsInformationlst"
        Me.tabctlMultimediaCodecsInformationlst.Text = "List View"
        Me.tabctlMultimediaCodecsInformationdta.Controls.Add(Me.dtaMultimediaCodecsInformation)
        Me.tabctlMultimediaCodecsInformationdta.Name = "tabctlMultimediaCodecsInformationdta"
        Me.tabctlMultimediaCodecsInformationdta.Text = "Data Grid View"
        Me.lstMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.lstMultimediaCodecsInformation.Name = "lstMultimediaCodecsInformation"
        Me.lstMultimediaCodecsInformation.View = View.Details
        Me.dtaMultimediaCodecsInformation.AllowUserToAddRows = False
        Me.dtaMultimediaCodecsInformation.Dock = DockStyle.Fill
        Me.dtaMultimediaCodecsInformation.Name = "dtaMultimediaCodecsInformation"
        Me.dtaMultimediaCodecsInformation.ReadOnly = True
        '
        'tabAudioDevices
        '
        Me.tabAudioDevices.Controls.Add(Me.splAudioDevices)
        Me.tabAudioDevices.Name = "tabAudioDevices"
        Me.tabAudioDevices.Text = "Audio Devices"
        Me.splAudioDevices.Panel1.Controls.Add(Me.pnlAudioDevices)
        Me.splAudioDevices.Panel2.Controls.Add(Me.tabctlAudioDevices)
        Me.splAudioDevices.Dock = DockStyle.Fill
        Me.splAudioDevices.FixedPanel = FixedPanel.Panel1
        Me.splAudioDevices.Name = "splAudioDevices"
        Me.splAudioDevices.Size = New Size(1380, 620)
        Me.splAudioDevices.SplitterDistance = 220
        Me.pnlAudioDevices.Controls.Add(Me.grpAudioDevices)
        Me.pnlAudioDevices.Dock = DockStyle.Fill
        Me.pnlAudioDevices.Name = "pnlAudioDevices"
        Me.grpAudioDevices.Controls.AddRange(New Control() {Me.picButtonBackAudioDevices, Me.lblAudioDevicesStatus, Me.lblAudioDevicesCount, Me.lblAudioDevicesItemCountlbl, Me.btnHelp25, Me.btnAudioDevicesPreferences, Me.btnClearInfoAudioDevices, Me.btnCopyAudioDevices, Me.btnCancelAudioDevices, Me.btnPopulateAudioDevices})
        Me.grpAudioDevices.Dock = DockStyle.Fill
        Me.grpAudioDevices.Name = "grpAudioDevices"
        Me.grpAudioDevices.Text = "Audio Devices"
        Me.btnPopulateAudioDevices.Dock = DockStyle.Top
        Me.btnPopulateAudioDevices.Name = "btnPopulateAudioDevices"
        Me.btnPopulateAudioDevices.Text = "Populate"
        Me.btnCancelAudioDevices.Dock = DockStyle.Top
        Me.btnCancelAudioDevices.Enabled = False
        Me.btnCancelAudioDevices.Name = "btnCancelAudioDevices"
        Me.btnCancelAudioDevices.Text = "Cancel"
        Me.btnCopyAudioDevices.Dock = DockStyle.Top
        Me.btnCopyAudioDevices.Name = "btnCopyAudioDevices"
        Me.btnCopyAudioDevices.Text = "Copy"
        Me.btnClearInfoAudioDevices.Dock = DockStyle.Top
        Me.btnClearInfoAudioDevices.Name = "btnClearInfoAudioDevices"
        Me.btnClearInfoAudioDevices.Text = "Clear"
        Me.btnAudioDevicesPreferences.Dock = DockStyle.Top
        Me.btnAudioDevicesPreferences.Name = "btnAudioDevicesPreferences"
        Me.btnAudioDevicesPreferences.Text = "Preferences"
        Me.btnHelp25.Dock = DockStyle.Top
        Me.btnHelp25.Name = "btnHelp25"
        Me.btnHelp25.Text = "Help"
        Me.lblAudioDevicesItemCountlbl.Dock = DockStyle.Top
        Me.lblAudioDevicesItemCountlbl.Name = "lblAudioDevicesItemCountlbl"
        Me.lblAudioDevicesItemCountlbl.Text = "Items Found:"
        Me.lblAudioDevicesCount.Dock = DockStyle.Top
        Me.lblAudioDevicesCount.Name = "lblAudioDevicesCount"
        Me.lblAudioDevicesCount.Text = "0"
        Me.lblAudioDevicesStatus.Dock = DockStyle.Top
        Me.lblAudioDevicesStatus.Name = "lblAudioDevicesStatus"
        Me.picButtonBackAudioDevices.Dock = DockStyle.Fill
        Me.picButtonBackAudioDevices.Name = "picButtonBackAudioDevices"
        Me.tabctlAudioDevices.Controls.AddRange(New Control() {Me.tabctlAudioDeviceslst, Me.tabctlAudioDevicesdta})
        Me.tabctlAudioDevices.Dock = DockStyle.Fill
        Me.tabctlAudioDevices.Name = "tabctlAudioDevices"
        Me.tabctlAudioDeviceslst.Controls.Add(Me.lstAudioDevices)
        Me.tabctlAudioDeviceslst.Name = "tabctlAudioDeviceslst"
        Me.tabctlAudioDeviceslst.Text = "List View"
        Me.tabctlAudioDevicesdta.Controls.Add(Me.dtaAudioDevices)
        Me.tabctlAudioDevicesdta.Name = "tabctlAudioDevicesdta"
        Me.tabctlAudioDevicesdta.Text = "Data Grid View"
        Me.lstAudioDevices.Dock = DockStyle.Fill
        Me.lstAudioDevices.Name = "lstAudioDevices"
        Me.lstAudioDevices.View = View.Details
        Me.dtaAudioDevices.AllowUserToAddRows = False
        Me.dtaAudioDevices.Dock = DockStyle.Fill
        Me.dtaAudioDevices.Name = "dtaAudioDevices"
        Me.dtaAudioDevices.ReadOnly = True
        '
        'tabMemoryPhysicalInformation
        '
        Me.tabMemoryPhysicalInformation.Controls.Add(Me.splMemoryPhysicalInformation)
        Me.tabMemoryPhysicalInformation.Name = "tabMemoryPhysicalInformation"
        Me.tabMemoryPhysicalInformation.Text = "Memory Information"
        Me.splMemoryPhysicalInformation.Panel1.Controls.Add(Me.pnlMemoryPhysicalInformation)
        Me.splMemoryPhysicalInformation.Panel2.Controls.Add(Me.tabctlMemoryPhysical)
        Me.splMemoryPhysicalInformation.Dock = DockStyle.Fill
        Me.splMemoryPhysicalInformation.FixedPanel = FixedPanel.Panel1
        Me.splMemoryPhysicalInformation.Name = "splMemoryPhysicalInformation"
        Me.splMemoryPhysicalInformation.Size = New Size(1380, 620)
        Me.splMemoryPhysicalInformation.SplitterDistance = 220
        Me.pnlMemoryPhysicalInformation.Controls.Add(Me.grpMemoryPhysicalInformation)
        Me.pnlMemoryPhysicalInformation.Dock = DockStyle.Fill
        Me.pnlMemoryPhysicalInformation.Name = "pnlMemoryPhysicalInformation"
        Me.grpMemoryPhysicalInformation.Controls.AddRange(New Control() {Me.picButtonBackMemoryInformation, Me.lblMemoryPhysicalStatus, Me.lblMemoryPhysicalCount, Me.lblMemoryPhysicalInformationCountlbl, Me.btnHelp26, Me.btnMemoryInformationPreferences, Me.btnClearInfoMemoryPhysical, Me.btnCopyMemoryPhysical, Me.btnCancelMemoryPhysical, Me.btnPopulateMemoryPhysical})
        Me.grpMemoryPhysicalInformation.Dock = DockStyle.Fill
        Me.grpMemoryPhysicalInformation.Name = "grpMemoryPhysicalInformation"
        Me.grpMemoryPhysicalInformation.Text = "Memory Information"
        Me.btnPopulateMemoryPhysical.Dock = DockStyle.Top
        Me.btnPopulateMemoryPhysical.Name = "btnPopulateMemoryPhysical"
        Me.btnPopulateMemoryPhysical.Text = "Populate"
        Me.btnCancelMemoryPhysical.Dock = DockStyle.Top
        Me.btnCancelMemoryPhysical.Enabled = False
        Me.btnCancelMemoryPhysical.Name = "btnCancelMemoryPhysical"
        Me.btnCancelMemoryPhysical.Text = "Cancel"
        Me.btnCopyMemoryPhysical.Dock = DockStyle.Top
        Me.btnCopyMemoryPhysical.Name = "btnCopyMemoryPhysical"
        Me.btnCopyMemoryPhysical.Text = "Copy"
        Me.btnClearInfoMemoryPhysical.Dock = DockStyle.Top
        Me.btnClearInfoMemoryPhysical.Name = "btnClearInfoMemoryPhysical"
        Me.btnClearInfoMemoryPhysical.Text = "Clear"
        Me.btnMemoryInformationPreferences.Dock = DockStyle.Top
        Me.btnMemoryInformationPreferences.Name = "btnMemoryInformationPreferences"
        Me.btnMemoryInformationPreferences.Text = "Preferences"
        Me.btnHelp26.Dock = DockStyle.Top
        Me.btnHelp26.Name = "btnHelp26"
        Me.btnHelp26.Text = "Help"
        Me.lblMemoryPhysicalInformationCountlbl.Dock = DockStyle.Top
        Me.lblMemoryPhysicalInformationCountlbl.Name = "lblMemoryPhysicalInformationCountlbl"
        Me.lblMemoryPhysicalInformationCountlbl.Text = "Items Found:"
        Me.lblMemoryPhysicalCount.Dock = DockStyle.Top
        Me.lblMemoryPhysicalCount.Name = "lblMemoryPhysicalCount"
        Me.lblMemoryPhysicalCount.Text = "0"
        Me.lblMemoryPhysicalStatus.Dock = DockStyle.Top
        Me.lblMemoryPhysicalStatus.Name = "lblMemoryPhysicalStatus"
        Me.picButtonBackMemoryInformation.Dock = DockStyle.Fill
        Me.picButtonBackMemoryInformation.Name = "picButtonBackMemoryInformation"
        Me.tabctlMemoryPhysical.Controls.AddRange(New Control() {Me.tabctlMemoryPhysicallst, Me.tabctlMemoryPhysicaldta})
        Me.tabctlMemoryPhysical.Dock = DockStyle.Fill
        Me.tabctlMemoryPhysical.Name = "tabctlMemoryPhysical"
        Me.tabctlMemoryPhysicallst.Controls.Add(Me.lstMemoryPhysical)
        Me.tabctlMemoryPhysicallst.Name = "tabctlMemoryPhysicallst"
        Me.tabctlMemoryPhysicallst.Text = "List View"
        Me.tabctlMemoryPhysicaldta.Controls.Add(Me.dtaMemoryPhysical)
        Me.tabctlMemoryPhysicaldta.Name = "tabctlMemoryPhysicaldta"
        Me.tabctlMemoryPhysicaldta.Text = "Data Grid View"
        Me.lstMemoryPhysical.Dock = DockStyle.Fill
        Me.lstMemoryPhysical.Name = "lstMemoryPhysical"
        Me.lstMemoryPhysical.View = View.Details
        Me.dtaMemoryPhysical.AllowUserToAddRows = False
        Me.dtaMemoryPhysical.Dock = DockStyle.Fill
        Me.dtaMemoryPhysical.Name = "dtaMemoryPhysical"
        Me.dtaMemoryPhysical.ReadOnly = True
        '
        'tabUSBControllerInformation
        '
        Me.tabUSBControllerInformation.Controls.Add(Me.splUSBControllerInformation)
        Me.tabUSBControllerInformation.Name = "tabUSBControllerInformation"
        Me.tabUSBControllerInformation.Text = "USB Controllers Information"
        Me.splUSBControllerInformation.Panel1.Controls.Add(Me.pnlUSBControllerInformation)
        Me.splUSBControllerInformation.Panel2.Controls.Add(Me.tabctlUSBControllerInformation)
        Me.splUSBControllerInformation.Dock = DockStyle.Fill
        Me.splUSBControllerInformation.FixedPanel = FixedPanel.Panel1
        Me.splUSBControllerInformation.Name = "splUSBControllerInformation"
        Me.splUSBControllerInformation.Size = New Size(1380, 620)
        Me.splUSBControllerInformation.SplitterDistance = 220
        Me.pnlUSBControllerInformation.Controls.Add(Me.grpUSBControllerInformation)
        Me.pnlUSBControllerInformation.Dock = DockStyle.Fill
        Me.pnlUSBControllerInformation.Name = "pnlUSBControllerInformation"
        Me.grpUSBControllerInformation.Controls.AddRange(New Control() {Me.picButtonsUSBControllerInformation, Me.btnHelp45, Me.btnPreferencesUSBControllerInformation, Me.btnClearInfoUSBControllerInformation, Me.btnCopyUSBControllerInformation, Me.btnPopulateUSBControllerInformation})
        Me.grpUSBControllerInformation.Dock = DockStyle.Fill
        Me.grpUSBControllerInformation.Name = "grpUSBControllerInformation"
        Me.grpUSBControllerInformation.Text = "USB Controllers Information"
        Me.btnPopulateUSBControllerInformation.Dock = DockStyle.Top
        Me.btnPopulateUSBControllerInformation.Name = "btnPopulateUSBControllerInformation"
        Me.btnPopulateUSBControllerInformation.Text = "Populate"
        Me.btnCopyUSBControllerInformation.Dock = DockStyle.Top
        Me.btnCopyUSBControllerInformation.Name = "btnCopyUSBControllerInformation"
        Me.btnCopyUSBControllerInformation.Text = "Copy"
        Me.btnClearInfoUSBControllerInformation.Dock = DockStyle.Top
        Me.btnClearInfoUSBControllerInformation.Name = "btnClearInfoUSBControllerInformation"
        Me.btnClearInfoUSBControllerInformation.Text = "Clear"
        Me.btnPreferencesUSBControllerInformation.Dock = DockStyle.Top
        Me.btnPreferencesUSBControllerInformation.Name = "btnPreferencesUSBControllerInformation"
        Me.btnPreferencesUSBControllerInformation.Text = "Preferences"
        Me.btnHelp45.Dock = DockStyle.Top
        Me.btnHelp45.Name = "btnHelp45"
        Me.btnHelp45.Text = "Help"
        Me.picButtonsUSBControllerInformation.Dock = DockStyle.Fill
        Me.picButtonsUSBControllerInformation.Name = "picButtonsUSBControllerInformation"
        Me.tabctlUSBControllerInformation.Controls.AddRange(New Control() {Me.tabctlUSBControllerInformationlst, Me.tabctlUSBControllerInformationdta})
        Me.tabctlUSBControllerInformation.Dock = DockStyle.Fill
        Me.tabctlUSBControllerInformation.Name = "tabctlUSBControllerInformation"
        Me.tabctlUSBControllerInformationlst.Controls.Add(Me.lstUSBControllerInformation)
        Me.tabctlUSBControllerInformationlst.Name = "tabctlUSBControllerInformationlst"
        Me.tabctlUSBControllerInformationlst.Text = "List View"
        Me.tabctlUSBControllerInformationdta.Controls.Add(Me.dtaUSBControllerInformation)
        Me.tabctlUSBControllerInformationdta.Name = "tabctlUSBControllerInformationdta"
        Me.tabctlUSBControllerInformationdta.Text = "Data Grid View"
        Me.lstUSBControllerInformation.Dock = DockStyle.Fill
        Me.lstUSBControllerInformation.Name = "lstUSBControllerInformation"
        Me.lstUSBControllerInformation.View = View.Details
        Me.dtaUSBControllerInformation.AllowUserToAddRows = False
        Me.dtaUSBControllerInformation.Dock = DockStyle.Fill
        Me.dtaUSBControllerInformation.Name = "dtaUSBControllerInformation"
        Me.dtaUSBControllerInformation.ReadOnly = True
        '
        'tabUSBHubInformation
        '
        Me.tabUSBHubInformation.Controls.Add(Me.splUSBHubInformation)
        Me.tabUSBHubInformation.Name = "tabUSBHubInformation"
        Me.tabUSBHubInformation.Text = "USB Hubs Information"
        Me.splUSBHubInformation.Panel1.Controls.Add(Me.pnlUSBHubInformation)
        Me.splUSBHubInformation.Panel2.Controls.Add(Me.tabctlUSBHubInformation)
        Me.splUSBHubInformation.Dock = DockStyle.Fill
        Me.splUSBHubInformation.FixedPanel = FixedPanel.Panel1
        Me.splUSBHubInformation.Name = "splUSBHubInformation"
        Me.splUSBHubInformation.Size = New Size(1380, 620)
        Me.splUSBHubInformation.SplitterDistance = 220
        Me.pnlUSBHubInformation.Controls.Add(Me.grpUSBHubInformation)
        Me.pnlUSBHubInformation.Dock = DockStyle.Fill
        Me.pnlUSBHubInformation.Name = "pnlUSBHubInformation"
        Me.grpUSBHubInformation.Controls.AddRange(New Control() {Me.picButtonsUSBHubInformation, Me.btnHelp44, Me.btnPreferencesUSBHubInformation, Me.btnClearInfoUSBHubInformation, Me.btnCopyUSBHubInformation, Me.btnPopulateUSBHubInformation})
        Me.grpUSBHubInformation.Dock = DockStyle.Fill
        Me.grpUSBHubInformation.Name = "grpUSBHubInformation"
        Me.grpUSBHubInformation.Text = "USB Hubs Information"
        Me.btnPopulateUSBHubInformation.Dock = DockStyle.Top
        Me.btnPopulateUSBHubInformation.Name = "btnPopulateUSBHubInformation"
        Me.btnPopulateUSBHubInformation.Text = "Populate"
        Me.btnCopyUSBHubInformation.Dock = DockStyle.Top
        Me.btnCopyUSBHubInformation.Name = "btnCopyUSBHubInformation"
        Me.btnCopyUSBHubInformation.Text = "Copy"
        Me.btnClearInfoUSBHubInformation.Dock = DockStyle.Top
        Me.btnClearInfoUSBHubInformation.Name = "btnClearInfoUSBHubInformation"
        Me.btnClearInfoUSBHubInformation.Text = "Clear"
        Me.btnPreferencesUSBHubInformation.Dock = DockStyle.Top
        Me.btnPreferencesUSBHubInformation.Name = "btnPreferencesUSBHubInformation"
        Me.btnPreferencesUSBHubInformation.Text = "Preferences"
        Me.btnHelp44.Dock = DockStyle.Top
        Me.btnHelp44.Name = "btnHelp44"
        Me.btnHelp44.Text = "Help"
        Me.picButtonsUSBHubInformation.Dock = DockStyle.Fill
        Me.picButtonsUSBHubInformation.Name = "picButtonsUSBHubInformation"
        Me.tabctlUSBHubInformation.Controls.AddRange(New Control() {Me.tabctlUSBHubInformationlst, Me.tabctlUSBHubInformationdta})
        Me.tabctlUSBHubInformation.Dock = DockStyle.Fill
        Me.tabctlUSBHubInformation.Name = "tabctlUSBHubInformation"
        Me.tabctlUSBHubInformationlst.Controls.Add(Me.lstUSBHubInformation)
        Me.tabctlUSBHubInformationlst.Name = "tabctlUSBHubInformationlst"
        Me.tabctlUSBHubInformationlst.Text = "List View"
        Me.tabctlUSBHubInformationdta.Controls.Add(Me.dtaUSBHubInformation)
        Me.tabctlUSBHubInformationdta.Name = "tabctlUSBHubInformationdta"
        Me.tabctlUSBHubInformationdta.Text = "Data Grid View"
        Me.lstUSBHubInformation.Dock = DockStyle.Fill
        Me.lstUSBHubInformation.Name = "lstUSBHubInformation"
        Me.lstUSBHubInformation.View = View.Details
        Me.dtaUSBHubInformation.AllowUserToAddRows = False
        Me.dtaUSBHubInformation.Dock = DockStyle.Fill
        Me.dtaUSBHubInformation.Name = "dtaUSBHubInformation"
        Me.dtaUSBHubInformation.ReadOnly = True
        '
        'tabDriversMicrosoft
        '
        Me.tabDriversMicrosoft.Controls.Add(Me.splDriversMicrosoft)
        Me.tabDriversMicrosoft.Name = "tabDriversMicrosoft"
        Me.tabDriversMicrosoft.Text = "Drivers (Microsoft)"
        Me.splDriversMicrosoft.Panel1.Controls.Add(Me.pnlDriversMicrosoft)
        Me.splDriversMicrosoft.Panel2.Controls.Add(Me.tabctlDriversMicrosoft)
        Me.splDriversMicrosoft.Dock = DockStyle.Fill
        Me.splDriversMicrosoft.FixedPanel = FixedPanel.Panel1
        Me.splDriversMicrosoft.Name = "splDriversMicrosoft"
        Me.splDriversMicrosoft.Size = New Size(1380, 620)
        Me.splDriversMicrosoft.SplitterDistance = 220
        Me.pnlDriversMicrosoft.Controls.Add(Me.grpDriversMicrosoft)
        Me.pnlDriversMicrosoft.Dock = DockStyle.Fill
        Me.pnlDriversMicrosoft.Name = "pnlDriversMicrosoft"
        Me.grpDriversMicrosoft.Controls.AddRange(New Control() {Me.picButtonBackDriversMicrosoft, Me.lblDriversMicrosoftStatus, Me.lblDriversMicrosoftCount, Me.lblDriversMicrosoftItemCountlbl, Me.btnHelp23, Me.btnDriversMicrosoftPreferences, Me.btnClearInfoDriversMicrosoft, Me.btnCopyDriversMicrosoft, Me.btnCancelDriversMicrosoft, Me.btnPopulateDriversMicrosoft})
        Me.grpDriversMicrosoft.Dock = DockStyle.Fill
        Me.grpDriversMicrosoft.Name = "grpDriversMicrosoft"
        Me.grpDriversMicrosoft.Text = "Drivers (Microsoft)"
        Me.btnPopulateDriversMicrosoft.Dock = DockStyle.Top
        Me.btnPopulateDriversMicrosoft.Name = "btnPopulateDriversMicrosoft"
        Me.btnPopulateDriversMicrosoft.Text = "Populate"
        Me.btnCancelDriversMicrosoft.Dock = DockStyle.Top
        Me.btnCancelDriversMicrosoft.Enabled = False
        Me.btnCancelDriversMicrosoft.Name = "btnCancelDriversMicrosoft"
        Me.btnCancelDriversMicrosoft.Text = "Cancel"
        Me.btnCopyDriversMicrosoft.Dock = DockStyle.Top
        Me.btnCopyDriversMicrosoft.Name = "btnCopyDriversMicrosoft"
        Me.btnCopyDriversMicrosoft.Text = "Copy"
        Me.btnClearInfoDriversMicrosoft.Dock = DockStyle.Top
        Me.btnClearInfoDriversMicrosoft.Name = "btnClearInfoDriversMicrosoft"
        Me.btnClearInfoDriversMicrosoft.Text = "Clear"
        Me.btnDriversMicrosoftPreferences.Dock = DockStyle.Top
        Me.btnDriversMicrosoftPreferences.Name = "btnDriversMicrosoftPreferences"
        Me.btnDriversMicrosoftPreferences.Text = "Preferences"
        Me.btnHelp23.Dock = DockStyle.Top
        Me.btnHelp23.Name = "btnHelp23"
        Me.btnHelp23.Text = "Help"
        Me.lblDriversMicrosoftItemCountlbl.Dock = DockStyle.Top
        Me.lblDriversMicrosoftItemCountlbl.Name = "lblDriversMicrosoftItemCountlbl"
        Me.lblDriversMicrosoftItemCountlbl.Text = "Items Found:"
        Me.lblDriversMicrosoftCount.Dock = DockStyle.Top
        Me.lblDriversMicrosoftCount.Name = "lblDriversMicrosoftCount"
        Me.lblDriversMicrosoftCount.Text = "0"
        Me.lblDriversMicrosoftStatus.Dock = DockStyle.Top
        Me.lblDriversMicrosoftStatus.Name = "lblDriversMicrosoftStatus"
        Me.picButtonBackDriversMicrosoft.Dock = DockStyle.Fill
        Me.picButtonBackDriversMicrosoft.Name = "picButtonBackDriversMicrosoft"
        Me.tabctlDriversMicrosoft.Controls.AddRange(New Control() {Me.tabctlDriversMicrosoftlst, Me.tabctlDriversMicrosoftdta})
        Me.tabctlDriversMicrosoft.Dock = DockStyle.Fill
        Me.tabctlDriversMicrosoft.Name = "tabctlDriversMicrosoft"
        Me.tabctlDriversMicrosoftlst.Controls.Add(Me.lstDriversMicrosoft)
        Me.tabctlDriversMicrosoftlst.Name = "tabctlDriversMicrosoftlst"
        Me.tabctlDriversMicrosoftlst.Text = "List View"
        Me.tabctlDriversMicrosoftdta.Controls.Add(Me.dtaDriversMicrosoft)
        Me.tabctlDriversMicrosoftdta.Name = "tabctlDriversMicrosoftdta"
        Me.tabctlDriversMicrosoftdta.Text = "Data Grid View"
        Me.lstDriversMicrosoft.Dock = DockStyle.Fill
        Me.lstDriversMicrosoft.Name = "lstDriversMicrosoft"
        Me.lstDriversMicrosoft.View = View.Details
        Me.dtaDriversMicrosoft.AllowUserToAddRows = False
        Me.dtaDriversMicrosoft.Dock = DockStyle.Fill
        Me.dtaDriversMicrosoft.Name = "dtaDriversMicrosoft"
        Me.dtaDriversMicrosoft.ReadOnly = True
        '
        'tabDriversOEM
        '
        Me.tabDriversOEM.Controls.Add(Me.splDriversOEM)
        Me.tabDriversOEM.Name = "tabDriversOEM"
        Me.tabDriversOEM.Text = "Drivers (OEM)"
        Me.splDriversOEM.Panel1.Controls.Add(Me.pnlDriversOEM)
        Me.splDriversOEM.Panel2.Controls.Add(Me.tabctlDriversOEM)
        Me.splDriversOEM.Dock = DockStyle.Fill
        Me.splDriversOEM.FixedPanel = FixedPanel.Panel1
        Me.splDriversOEM.Name = "splDriversOEM"
        Me.splDriversOEM.Size = New Size(1380, 620)
        Me.splDriversOEM.SplitterDistance = 220
        Me.pnlDriversOEM.Controls.Add(Me.grpDriversOEM)
        Me.pnlDriversOEM.Dock = DockStyle.Fill
        Me.pnlDriversOEM.Name = "pnlDriversOEM"
        Me.grpDriversOEM.Controls.AddRange(New Control() {Me.picButtonBackDriversOEM, Me.lblDriversOEMStatus, Me.lblDriversOEMCount, Me.lblDriversOEMItemCountlbl, Me.btnHelp24, Me.btnDriversOEMPreferences, Me.btnClearInfoDriversOEM, Me.btnCopyDriversOEM, Me.btnCancelDriversOEM, Me.btnPopulateDriversOEM})
        Me.grpDriversOEM.Dock = DockStyle.Fill
        Me.grpDriversOEM.Name = "grpDriversOEM"
        Me.grpDriversOEM.Text = "Drivers (OEM)"
        Me.btnPopulateDriversOEM.Dock = DockStyle.Top
        Me.btnPopulateDriversOEM.Name = "btnPopulateDriversOEM"
        Me.btnPopulateDriversOEM.Text = "Populate"
        Me.btnCancelDriversOEM.Dock = DockStyle.Top
        Me.btnCancelDriversOEM.Enabled = False
        Me.btnCancelDriversOEM.Name = "btnCancelDriversOEM"
        Me.btnCancelDriversOEM.Text = "Cancel"
        Me.btnCopyDriversOEM.Dock = DockStyle.Top
        Me.btnCopyDriversOEM.Name = "btnCopyDriversOEM"
        Me.btnCopyDriversOEM.Text = "Copy"
        Me.btnClearInfoDriversOEM.Dock = DockStyle.Top
        Me.btnClearInfoDriversOEM.Name = "btnClearInfoDriversOEM"
        Me.btnClearInfoDriversOEM.Text = "Clear"
        Me.btnDriversOEMPreferences.Dock = DockStyle.Top
        Me.btnDriversOEMPreferences.Name = "btnDriversOEMPreferences"
        Me.btnDriversOEMPreferences.Text = "Preferences"
        Me.btnHelp24.Dock = DockStyle.Top
        Me.btnHelp24.Name = "btnHelp24"
        Me.btnHelp24.Text = "Help"
        Me.lblDriversOEMItemCountlbl.Dock = DockStyle.Top
        Me.lblDriversOEMItemCountlbl.Name = "lblDriversOEMItemCountlbl"
        Me.lblDriversOEMItemCountlbl.Text = "Items Found:"
        Me.lblDriversOEMCount.Dock = DockStyle.Top
        Me.lblDriversOEMCount.Name = "lblDriversOEMCount"
        Me.lblDriversOEMCount.Text = "0"
        Me.lblDriversOEMStatus.Dock = DockStyle.Top
        Me.lblDriversOEMStatus.Name = "lblDriversOEMStatus"
        Me.picButtonBackDriversOEM.Dock = DockStyle.Fill
        Me.picButtonBackDriversOEM.Name = "picButtonBackDriversOEM"
        Me.tabctlDriversOEM.Controls.AddRange(New Control() {Me.tabctlDriversOEMlst, Me.tabctlDriversOEMdta})
        Me.tabctlDriversOEM.Dock = DockStyle.Fill
        Me.tabctlDriversOEM.Name = "tabctlDriversOEM"
        Me.tabctlDriversOEMlst.Controls.Add(Me.lstDriversOEM)
        Me.tabctlDriversOEMlst.Name = "tabctlDriversOEMlst"
        Me.tabctlDriversOEMlst.Text = "List View"
        Me.tabctlDriversOEMdta.Controls.Add(Me.dtaDriversOEM)
        Me.tabctlDriversOEMdta.Name = "tabctlDriversOEMdta"
        Me.tabctlDriversOEMdta.Text = "Data Grid View"
        Me.lstDriversOEM.Dock = DockStyle.Fill
        Me.lstDriversOEM.Name = "lstDriversOEM"
        Me.lstDriversOEM.View = View.Details
        Me.dtaDriversOEM.AllowUserToAddRows = False
        Me.dtaDriversOEM.Dock = DockStyle.Fill
        Me.dtaDriversOEM.Name = "dtaDriversOEM"
        Me.dtaDriversOEM.ReadOnly = True
        '
        'tabCDDVDInformation
        '
        Me.tabCDDVDInformation.Controls.Add(Me.splCDDVDInformation)
        Me.tabCDDVDInformation.Name = "tabCDDVDInformation"
        Me.tabCDDVDInformation.Text = "CD / DVD Information"
        Me.splCDDVDInformation.Panel1.Controls.Add(Me.pnlCDDVDInformation)
        Me.splCDDVDInformation.Panel2.Controls.Add(Me.tabctlCDDVDInformation)
        Me.splCDDVDInformation.Dock = DockStyle.Fill
        Me.splCDDVDInformation.FixedPanel = FixedPanel.Panel1
        Me.splCDDVDInformation.Name = "splCDDVDInformation"
        Me.splCDDVDInformation.Size = New Size(1380, 620)
        Me.splCDDVDInformation.SplitterDistance = 220
        Me.pnlCDDVDInformation.Controls.Add(Me.grpCDDVDInformation)
        Me.pnlCDDVDInformation.Dock = DockStyle.Fill
        Me.pnlCDDVDInformation.Name = "pnlCDDVDInformation"
        Me.grpCDDVDInformation.Controls.AddRange(New Control() {Me.PictureBox1, Me.lblCDDVDInformationStatus, Me.lblCDDVDInformationCount, Me.lblCDDVDInformationCountlbl, Me.btnHelp27, Me.btnCDDVDInformationPreferences, Me.btnClearInfoCDDVDInformation, Me.btnCopyCDDVDInformation, Me.btnCancelCDDVDInformation, Me.btnPopulateCDDVDInformation})
        Me.grpCDDVDInformation.Dock = DockStyle.Fill
        Me.grpCDDVDInformation.Name = "grpCDDVDInformation"
        Me.grpCDDVDInformation.Text = "CD / DVD Information"
        Me.btnPopulateCDDVDInformation.Dock = DockStyle.Top
        Me.btnPopulateCDDVDInformation.Name = "btnPopulateCDDVDInformation"
        Me.btnPopulateCDDVDInformation.Text = "Populate"
        Me.btnCancelCDDVDInformation.Dock = DockStyle.Top
        Me.btnCancelCDDVDInformation.Enabled = False
        Me.btnCancelCDDVDInformation.Name = "btnCancelCDDVDInformation"
        Me.btnCancelCDDVDInformation.Text = "Cancel"
        Me.btnCopyCDDVDInformation.Dock = DockStyle.Top
        Me.btnCopyCDDVDInformation.Name = "btnCopyCDDVDInformation"
        Me.btnCopyCDDVDInformation.Text = "Copy"
        Me.btnClearInfoCDDVDInformation.Dock = DockStyle.Top
        Me.btnClearInfoCDDVDInformation.Name = "btnClearInfoCDDVDInformation"
        Me.btnClearInfoCDDVDInformation.Text = "Clear"
        Me.btnCDDVDInformationPreferences.Dock = DockStyle.Top
        Me.btnCDDVDInformationPreferences.Name = "btnCDDVDInformationPreferences"
        Me.btnCDDVDInformationPreferences.Text = "Preferences"
        Me.btnHelp27.Dock = DockStyle.Top
        Me.btnHelp27.Name = "btnHelp27"
        Me.btnHelp27.Text = "Help"
        Me.lblCDDVDInformationCountlbl.Dock = DockStyle.Top
        Me.lblCDDVDInformationCountlbl.Name = "lblCDDVDInformationCountlbl"
        Me.lblCDDVDInformationCountlbl.Text = "Items Found:"
        Me.lblCDDVDInformationCount.Dock = DockStyle.Top
        Me.lblCDDVDInformationCount.Name = "lblCDDVDInformationCount"
        Me.lblCDDVDInformationCount.Text = "0"
        Me.lblCDDVDInformationStatus.Dock = DockStyle.Top
        Me.lblCDDVDInformationStatus.Name = "lblCDDVDInformationStatus"
        Me.PictureBox1.Dock = DockStyle.Fill
        Me.PictureBox1.Name = "PictureBox1"
        Me.tabctlCDDVDInformation.Controls.AddRange(New Control() {Me.tabctlCDDVDInformationlst, Me.tabctlCDDVDInformationdta})
        Me.tabctlCDDVDInformation.Dock = DockStyle.Fill
        Me.tabctlCDDVDInformation.Name = "tabctlCDDVDInformation"
        Me.tabctlCDDVDInformationlst.Controls.Add(Me.lstCDDVDInformation)
        Me.tabctlCDDVDInformationlst.Name = "tabctlCDDVDInformationlst"
        Me.tabctlCDDVDInformationlst.Text = "List View"
        Me.tabctlCDDVDInformationdta.Controls.Add(Me.dtaCDDVDInformation)
        Me.tabctlCDDVDInformationdta.Name = "tabctlCDDVDInformationdta"
        Me.tabctlCDDVDInformationdta.Text = "Data Grid View"
        Me.lstCDDVDInformation.Dock = DockStyle.Fill
        Me.lstCDDVDInformation.Name = "lstCDDVDInformation"
        Me.lstCDDVDInformation.View = View.Details
        Me.dtaCDDVDInformation.AllowUserToAddRows = False
        Me.dtaCDDVDInformation.Dock = DockStyle.Fill
        Me.dtaCDDVDInformation.Name = "dtaCDDVDInformation"
        Me.dtaCDDVDInformation.ReadOnly = True
        '
        'tabStorageInformation
        '
        Me.tabStorageInformation.Controls.Add(Me.splStorageInformation)
        Me.tabStorageInformation.Name = "tabStorageInformation"
        Me.tabStorageInformation.Text = "Storage Information"
        Me.splStorageInformation.Panel1.Controls.Add(Me.pnlStorageInformation)
        Me.splStorageInformation.Panel2.Controls.Add(Me.tabctlStorageInformation)
        Me.splStorageInformation.Dock = DockStyle.Fill
        Me.splStorageInformation.FixedPanel = FixedPanel.Panel1
        Me.splStorageInformation.Name = "splStorageInformation"
        Me.splStorageInformation.Size = New Size(1380, 620)
        Me.splStorageInformation.SplitterDistance = 220
        Me.pnlStorageInformation.Controls.Add(Me.grpStorageInformation)
        Me.pnlStorageInformation.Dock = DockStyle.Fill
        Me.pnlStorageInformation.Name = "pnlStorageInformation"
        Me.grpStorageInformation.Controls.AddRange(New Control() {Me.PictureBox2, Me.lblStorageInformationStatus, Me.lblStorageInformationCount, Me.lblStorageInformationCountlbl, Me.btnHelp28, Me.btnStorageInformationPreferences, Me.btnClearInfoStorageInformation, Me.btnCopyStorageInformation, Me.btnCancelStorageInformation, Me.btnPopulateStorageInformation})
        Me.grpStorageInformation.Dock = DockStyle.Fill
        Me.grpStorageInformation.Name = "grpStorageInformation"
        Me.grpStorageInformation.Text = "Storage Information"
        Me.btnPopulateStorageInformation.Dock = DockStyle.Top
        Me.btnPopulateStorageInformation.Name = "btnPopulateStorageInformation"
        Me.btnPopulateStorageInformation.Text = "Populate"
        Me.btnCancelStorageInformation.Dock = DockStyle.Top
        Me.btnCancelStorageInformation.Enabled = False
        Me.btnCancelStorageInformation.Name = "btnCancelStorageInformation"
        Me.btnCancelStorageInformation.Text = "Cancel"
        Me.btnCopyStorageInformation.Dock = DockStyle.Top
        Me.btnCopyStorageInformation.Name = "btnCopyStorageInformation"
        Me.btnCopyStorageInformation.Text = "Copy"
        Me.btnClearInfoStorageInformation.Dock = DockStyle.Top
        Me.btnClearInfoStorageInformation.Name = "btnClearInfoStorageInformation"
        Me.btnClearInfoStorageInformation.Text = "Clear"
        Me.btnStorageInformationPreferences.Dock = DockStyle.Top
        Me.btnStorageInformationPreferences.Name = "btnStorageInformationPreferences"
        Me.btnStorageInformationPreferences.Text = "Preferences"
        Me.btnHelp28.Dock = DockStyle.Top
        Me.btnHelp28.Name = "btnHelp28"
        Me.btnHelp28.Text = "Help"
        Me.lblStorageInformationCountlbl.Dock = DockStyle.Top
        Me.lblStorageInformationCountlbl.Name = "lblStorageInformationCountlbl"
        Me.lblStorageInformationCountlbl.Text = "Items Found:"
        Me.lblStorageInformationCount.Dock = DockStyle.Top
        Me.lblStorageInformationCount.Name = "lblStorageInformationCount"
        Me.lblStorageInformationCount.Text = "0"
        Me.lblStorageInformationStatus.Dock = DockStyle.Top
        Me.lblStorageInformationStatus.Name = "lblStorageInformationStatus"
        Me.PictureBox2.Dock = DockStyle.Fill
        Me.PictureBox2.Name = "PictureBox2"
        Me.tabctlStorageInformation.Controls.AddRange(New Control() {Me.tabctlStorageInformationlst, Me.tabctlStorageInformationdta})
        Me.tabctlStorageInformation.Dock = DockStyle.Fill
        Me.tabctlStorageInformation.Name = "tabctlStorageInformation"
        Me.tabctlStorageInformationlst.Controls.Add(Me.lstStorageInformation)
        Me.tabctlStorageInformationlst.Name = "tabctlStorageInformationlst"
        Me.tabctlStorageInformationlst.Text = "List View"
        Me.tabctlStorageInformationdta.Controls.Add(Me.dtaStorageInformation)
        Me.tabctlStorageInformationdta.Name = "tabctlStorageInformationdta"
        Me.tabctlStorageInformationdta.Text = "Data Grid View"
        Me.lstStorageInformation.Dock = DockStyle.Fill
        Me.lstStorageInformation.Name = "lstStorageInformation"
        Me.lstStorageInformation.View = View.Details
        Me.dtaStorageInformation.AllowUserToAddRows = False
        Me.dtaStorageInformation.Dock = DockStyle.Fill
        Me.dtaStorageInformation.Name = "dtaStorageInformation"
        Me.dtaStorageInformation.ReadOnly = True
        '
        'tabStorageLogicalToPhysicalMapping
        '
        Me.tabStorageLogicalToPhysicalMapping.Controls.Add(Me.splStorageLogicalToPhysicalMapping)
        Me.tabStorageLogicalToPhysicalMapping.Name = "tabStorageLogicalToPhysicalMapping"
        Me.tabStorageLogicalToPhysicalMapping.Text = "Storage (Logical to Physical Mapping)"
        Me.splStorageLogicalToPhysicalMapping.Panel1.Controls.Add(Me.pblStorageLogicalToPhysicalMapping)
        Me.splStorageLogicalToPhysicalMapping.Panel2.Controls.Add(Me.tabctlStorageLogicalToPhysicalMapping)
        Me.splStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.splStorageLogicalToPhysicalMapping.FixedPanel = FixedPanel.Panel1
        Me.splStorageLogicalToPhysicalMapping.Name = "splStorageLogicalToPhysicalMapping"
        Me.splStorageLogicalToPhysicalMapping.Size = New Size(1380, 620)
        Me.splStorageLogicalToPhysicalMapping.SplitterDistance = 220
        Me.pblStorageLogicalToPhysicalMapping.Controls.Add(Me.grpStorageLogicalToPhysicalMapping)
        Me.pblStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.pblStorageLogicalToPhysicalMapping.Name = "pblStorageLogicalToPhysicalMapping"
        Me.grpStorageLogicalToPhysicalMapping.Controls.AddRange(New Control() {Me.PictureBox3, Me.lblStorageLogicalToPhysicalMappingStatus, Me.lblStorageLogicalToPhysicalMappingCount, Me.lblStorageLogicalToPhysicalMappingCountlbl, Me.btnHelp29, Me.btnStorageLogicalToPhysicalMappingPreferences, Me.btnClearInfoStorageLogicalToPhysicalMapping, Me.btnCopyStorageLogicalToPhysicalMapping, Me.btnCancelStorageLogicalToPhysicalMapping, Me.btnPopulateStorageLogicalToPhysicalMapping})
        Me.grpStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.grpStorageLogicalToPhysicalMapping.Name = "grpStorageLogicalToPhysicalMapping"
        Me.grpStorageLogicalToPhysicalMapping.Text = "Storage (Logical to Physical Mapping)"
        Me.btnPopulateStorageLogicalToPhysicalMapping.Dock = DockStyle.Top
        Me.btnPopulateStorageLogicalToPhysicalMapping.Name = "btnPopulateStorageLogicalToPhysicalMapping"
        Me.btnPopulateStorageLogicalToPhysicalMapping.Text = "Populate"
        Me.btnCancelStorageLogicalToPhysicalMapping.Dock = DockStyle.Top
        Me.btnCancelStorageLogicalToPhysicalMapping.Enabled = False
        Me.btnCancelStorageLogicalToPhysicalMapping.Name = "btnCancelStorageLogicalToPhysicalMapping"
        Me.btnCancelStorageLogicalToPhysicalMapping.Text = "Cancel"
        Me.btnCopyStorageLogicalToPhysicalMapping.Dock = DockStyle.Top
        Me.btnCopyStorageLogicalToPhysicalMapping.Name = "btnCopyStorageLogicalToPhysicalMapping"
        Me.btnCopyStorageLogicalToPhysicalMapping.Text = "Copy"
        Me.btnClearInfoStorageLogicalToPhysicalMapping.Dock = DockStyle.Top
        Me.btnClearInfoStorageLogicalToPhysicalMapping.Name = "btnClearInfoStorageLogicalToPhysicalMapping"
        Me.btnClearInfoStorageLogicalToPhysicalMapping.Text = "Clear"
        Me.btnStorageLogicalToPhysicalMappingPreferences.Dock = DockStyle.Top
        Me.btnStorageLogicalToPhysicalMappingPreferences.Name = "btnStorageLogicalToPhysicalMappingPreferences"
        Me.btnStorageLogicalToPhysicalMappingPreferences.Text = "Preferences"
        Me.btnHelp29.Dock = DockStyle.Top
        Me.btnHelp29.Name = "btnHelp29"
        Me.btnHelp29.Text = "Help"
        Me.lblStorageLogicalToPhysicalMappingCountlbl.Dock = DockStyle.Top
        Me.lblStorageLogicalToPhysicalMappingCountlbl.Name = "lblStorageLogicalToPhysicalMappingCountlbl"
        Me.lblStorageLogicalToPhysicalMappingCountlbl.Text = "Items Found:"
        Me.lblStorageLogicalToPhysicalMappingCount.Dock = DockStyle.Top
        Me.lblStorageLogicalToPhysicalMappingCount.Name = "lblStorageLogicalToPhysicalMappingCount"
        Me.lblStorageLogicalToPhysicalMappingCount.Text = "0"
        Me.lblStorageLogicalToPhysicalMappingStatus.Dock = DockStyle.Top
        Me.lblStorageLogicalToPhysicalMappingStatus.Name = "lblStorageLogicalToPhysicalMappingStatus"
        Me.PictureBox3.Dock = DockStyle.Fill
        Me.PictureBox3.Name = "PictureBox3"
        Me.tabctlStorageLogicalToPhysicalMapping.Controls.AddRange(New Control() {Me.tabctlStorageLogicalToPhysicalMappinglst, Me.tabctlStorageLogicalToPhysicalMappingdta})
        Me.tabctlStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.tabctlStorageLogicalToPhysicalMapping.Name = "tabctlStorageLogicalToPhysicalMapping"
        Me.tabctlStorageLogicalToPhysicalMappinglst.Controls.Add(Me.lstStorageLogicalToPhysicalMapping)
        Me.tabctlStorageLogicalToPhysicalMappinglst.Name = "tabctlStorageLogicalToPhysicalMappinglst"
        Me.tabctlStorageLogicalToPhysicalMappinglst.Text = "List View"
        Me.tabctlStorageLogicalToPhysicalMappingdta.Controls.Add(Me.dtaStorageLogicalToPhysicalMapping)
        Me.tabctlStorageLogicalToPhysicalMappingdta.Name = "tabctlStorageLogicalToPhysicalMappingdta"
        Me.tabctlStorageLogicalToPhysicalMappingdta.Text = "Data Grid View"
        Me.lstStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.lstStorageLogicalToPhysicalMapping.Name = "lstStorageLogicalToPhysicalMapping"
        Me.lstStorageLogicalToPhysicalMapping.View = View.Details
        Me.dtaStorageLogicalToPhysicalMapping.AllowUserToAddRows = False
        Me.dtaStorageLogicalToPhysicalMapping.Dock = DockStyle.Fill
        Me.dtaStorageLogicalToPhysicalMapping.Name = "dtaStorageLogicalToPhysicalMapping"
        Me.dtaStorageLogicalToPhysicalMapping.ReadOnly = True
        '
        'tabStoragePhysicalInformation
        '
        Me.tabStoragePhysicalInformation.Controls.Add(Me.splStoragePhysicalInformation)
        Me.tabStoragePhysicalInformation.Name = "tabStoragePhysicalInformation"
        Me.tabStoragePhysicalInformation.Text = "Storage (Physical Information)"
        Me.splStoragePhysicalInformation.Panel1.Controls.Add(Me.pnlStoragePhysicalInformation)
        Me.splStoragePhysicalInformation.Panel2.Controls.Add(Me.tabctlStoragePhysicalInformation)
        Me.splStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.splStoragePhysicalInformation.FixedPanel = FixedPanel.Panel1
        Me.splStoragePhysicalInformation.Name = "splStoragePhysicalInformation"
        Me.splStoragePhysicalInformation.Size = New Size(1380, 620)
        Me.splStoragePhysicalInformation.SplitterDistance = 220
        Me.pnlStoragePhysicalInformation.Controls.Add(Me.grpStoragePhysicalInformation)
        Me.pnlStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.pnlStoragePhysicalInformation.Name = "pnlStoragePhysicalInformation"
        Me.grpStoragePhysicalInformation.Controls.AddRange(New Control() {Me.PictureBox4, Me.lblStoragePhysicalInformationStatus, Me.lblStoragePhysicalInformationCount, Me.lblStoragePhysicalInformationCountlbl, Me.btnHelp30, Me.btnStoragePhysicalInformationPreferences, Me.btnClearInfoStoragePhysicalInformation, Me.btnCopyStoragePhysicalInformation, Me.btnCancelStoragePhysicalInformation, Me.btnPopulateStoragePhysicalInformation})
        Me.grpStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.grpStoragePhysicalInformation.Name = "grpStoragePhysicalInformation"
        Me.grpStoragePhysicalInformation.Text = "Storage (Physical Information)"
        Me.btnPopulateStoragePhysicalInformation.Dock = DockStyle.Top
        Me.btnPopulateStoragePhysicalInformation.Name = "btnPopulateStoragePhysicalInformation"
        Me.btnPopulateStoragePhysicalInformation.Text = "Populate"
        Me.btnCancelStoragePhysicalInformation.Dock = DockStyle.Top
        Me.btnCancelStoragePhysicalInformation.Enabled = False
        Me.btnCancelStoragePhysicalInformation.Name = "btnCancelStoragePhysicalInformation"
        Me.btnCancelStoragePhysicalInformation.Text = "Cancel"
        Me.btnCopyStoragePhysicalInformation.Dock = DockStyle.Top
        Me.btnCopyStoragePhysicalInformation.Name = "btnCopyStoragePhysicalInformation"
        Me.btnCopyStoragePhysicalInformation.Text = "Copy"
        Me.btnClearInfoStoragePhysicalInformation.Dock = DockStyle.Top
        Me.btnClearInfoStoragePhysicalInformation.Name = "btnClearInfoStoragePhysicalInformation"
        Me.btnClearInfoStoragePhysicalInformation.Text = "Clear"
        Me.btnStoragePhysicalInformationPreferences.Dock = DockStyle.Top
        Me.btnStoragePhysicalInformationPreferences.Name = "btnStoragePhysicalInformationPreferences"
        Me.btnStoragePhysicalInformationPreferences.Text = "Preferences"
        Me.btnHelp30.Dock = DockStyle.Top
        Me.btnHelp30.Name = "btnHelp30"
        Me.btnHelp30.Text = "Help"
        Me.lblStoragePhysicalInformationCountlbl.Dock = DockStyle.Top
        Me.lblStoragePhysicalInformationCountlbl.Name = "lblStoragePhysicalInformationCountlbl"
        Me.lblStoragePhysicalInformationCountlbl.Text = "Items Found:"
        Me.lblStoragePhysicalInformationCount.Dock = DockStyle.Top
        Me.lblStoragePhysicalInformationCount.Name = "lblStoragePhysicalInformationCount"
        Me.lblStoragePhysicalInformationCount.Text = "0"
        Me.lblStoragePhysicalInformationStatus.Dock = DockStyle.Top
        Me.lblStoragePhysicalInformationStatus.Name = "lblStoragePhysicalInformationStatus"
        Me.PictureBox4.Dock = DockStyle.Fill
        Me.PictureBox4.Name = "PictureBox4"
        Me.tabctlStoragePhysicalInformation.Controls.AddRange(New Control() {Me.tabctlStoragePhysicalInformationlst, Me.tabctlStoragePhysicalInformationdta})
        Me.tabctlStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.tabctlStoragePhysicalInformation.Name = "tabctlStoragePhysicalInformation"
        Me.tabctlStoragePhysicalInformationlst.Controls.Add(Me.splStoragePhysicalInformationSplitter)
        Me.tabctlStoragePhysicalInformationlst.Name = "tabctlStoragePhysicalInformationlst"
        Me.tabctlStoragePhysicalInformationlst.Text = "List View"
        Me.tabctlStoragePhysicalInformationdta.Controls.Add(Me.dtaStoragePhysicalInformation)
        Me.tabctlStoragePhysicalInformationdta.Name = "tabctlStoragePhysicalInformationdta"
        Me.tabctlStoragePhysicalInformationdta.Text = "Data Grid View"
        Me.splStoragePhysicalInformationSplitter.Panel1.Controls.Add(Me.lstStoragePhysicalInformation)
        Me.splStoragePhysicalInformationSplitter.Panel2.Controls.Add(Me.webStoragePhysicalInformation)
        Me.splStoragePhysicalInformationSplitter.Dock = DockStyle.Fill
        Me.splStoragePhysicalInformationSplitter.FixedPanel = FixedPanel.Panel1
        Me.splStoragePhysicalInformationSplitter.Name = "splStoragePhysicalInformationSplitter"
        Me.splStoragePhysicalInformationSplitter.Orientation = Orientation.Horizontal
        Me.splStoragePhysicalInformationSplitter.Size = New Size(1180, 590)
        Me.splStoragePhysicalInformationSplitter.SplitterDistance = 300
        Me.lstStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.lstStoragePhysicalInformation.Name = "lstStoragePhysicalInformation"
        Me.lstStoragePhysicalInformation.View = View.Details
        Me.webStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.webStoragePhysicalInformation.Name = "webStoragePhysicalInformation"
        Me.dtaStoragePhysicalInformation.AllowUserToAddRows = False
        Me.dtaStoragePhysicalInformation.Dock = DockStyle.Fill
        Me.dtaStoragePhysicalInformation.Name = "dtaStoragePhysicalInformation"
        Me.dtaStoragePhysicalInformation.ReadOnly = True
        '
        'tabPrinterInformation
        '
        Me.tabPrinterInformation.Controls.Add(Me.splPrinterInformation)
        Me.tabPrinterInformation.Name = "tabPrinterInformation"
        Me.tabPrinterInformation.Text = "Printer Information"
        Me.splPrinterInformation.Panel1.Controls.Add(Me.pnlPrinterInformation)
        Me.splPrinterInformation.Panel2.Controls.Add(Me.tabctlPrinterInformation)
        Me.splPrinterInformation.Dock = DockStyle.Fill
        Me.splPrinterInformation.FixedPanel = FixedPanel.Panel1
        Me.splPrinterInformation.Name = "splPrinterInformation"
        Me.splPrinterInformation.Size = New Size(1380, 620)
        Me.splPrinterInformation.SplitterDistance = 220
        Me.pnlPrinterInformation.Controls.Add(Me.grpPrinterInformation)
        Me.pnlPrinterInformation.Dock = DockStyle.Fill
        Me.pnlPrinterInformation.Name = "pnlPrinterInformation"
        Me.grpPrinterInformation.Controls.AddRange(New Control() {Me.PictureBox5, Me.lblPrinterInformationStatus, Me.lblPrinterInformationCount, Me.lblPrinterInformationCountlbl, Me.btnHelp31, Me.btnPrinterInformationPreferences, Me.btnClearInfoPrinterInformation, Me.btnCopyPrinterInformation, Me.btnCancelPrinterInformation, Me.btnPopulatePrinterInformation})
        Me.grpPrinterInformation.Dock = DockStyle.Fill
        Me.grpPrinterInformation.Name = "grpPrinterInformation"
        Me.grpPrinterInformation.Text = "Printer Information"
        Me.btnPopulatePrinterInformation.Dock = DockStyle.Top
        Me.btnPopulatePrinterInformation.Name = "btnPopulatePrinterInformation"
        Me.btnPopulatePrinterInformation.Text = "Populate"
        Me.btnCancelPrinterInformation.Dock = DockStyle.Top
        Me.btnCancelPrinterInformation.Enabled = False
        Me.btnCancelPrinterInformation.Name = "btnCancelPrinterInformation"
        Me.btnCancelPrinterInformation.Text = "Cancel"
        Me.btnCopyPrinterInformation.Dock = DockStyle.Top
        Me.btnCopyPrinterInformation.Name = "btnCopyPrinterInformation"
        Me.btnCopyPrinterInformation.Text = "Copy"
        Me.btnClearInfoPrinterInformation.Dock = DockStyle.Top
        Me.btnClearInfoPrinterInformation.Name = "btnClearInfoPrinterInformation"
        Me.btnClearInfoPrinterInformation.Text = "Clear"
        Me.btnPrinterInformationPreferences.Dock = DockStyle.Top
        Me.btnPrinterInformationPreferences.Name = "btnPrinterInformationPreferences"
        Me.btnPrinterInformationPreferences.Text = "Preferences"
        Me.btnHelp31.Dock = DockStyle.Top
        Me.btnHelp31.Name = "btnHelp31"
        Me.btnHelp31.Text = "Help"
        Me.lblPrinterInformationCountlbl.Dock = DockStyle.Top
        Me.lblPrinterInformationCountlbl.Name = "lblPrinterInformationCountlbl"
        Me.lblPrinterInformationCountlbl.Text = "Items Found:"
        Me.lblPrinterInformationCount.Dock = DockStyle.Top
        Me.lblPrinterInformationCount.Name = "lblPrinterInformationCount"
        Me.lblPrinterInformationCount.Text = "0"
        Me.lblPrinterInformationStatus.Dock = DockStyle.Top
        Me.lblPrinterInformationStatus.Name = "lblPrinterInformationStatus"
        Me.PictureBox5.Dock = DockStyle.Fill
        Me.PictureBox5.Name = "PictureBox5"
        Me.tabctlPrinterInformation.Controls.AddRange(New Control() {Me.tabctlPrinterInformationlst, Me.tabctlPrinterInformationdta})
        Me.tabctlPrinterInformation.Dock = DockStyle.Fill
        Me.tabctlPrinterInformation.Name = "tabctlPrinterInformation"
        Me.tabctlPrinterInformationlst.Controls.Add(Me.lstPrinterInformation)
        Me.tabctlPrinterInformationlst.Name = "tabctlPrinterInformationlst"
        Me.tabctlPrinterInformationlst.Text = "List View"
        Me.tabctlPrinterInformationdta.Controls.Add(Me.dtaPrinterInformation)
        Me.tabctlPrinterInformationdta.Name = "tabctlPrinterInformationdta"
        Me.tabctlPrinterInformationdta.Text = "Data Grid View"
        Me.lstPrinterInformation.Dock = DockStyle.Fill
        Me.lstPrinterInformation.Name = "lstPrinterInformation"
        Me.lstPrinterInformation.View = View.Details
        Me.dtaPrinterInformation.AllowUserToAddRows = False
        Me.dtaPrinterInformation.Dock = DockStyle.Fill
        Me.dtaPrinterInformation.Name = "dtaPrinterInformation"
        Me.dtaPrinterInformation.ReadOnly = True
        '
        'tabPrinterDriversInformation
        '
        Me.tabPrinterDriversInformation.Controls.Add(Me.splPrinterDriversInformation)
        Me.tabPrinterDriversInformation.Name = "tabPrinterDriversInformation"
        Me.tabPrinterDriversInformation.Text = "Printer Drivers"
        Me.splPrinterDriversInformation.Panel1.Controls.Add(Me.pnlPrinterDriversInformation)
        Me.splPrinterDriversInformation.Panel2.Controls.Add(Me.tabctlPrinterDrivers)
        Me.splPrinterDriversInformation.Dock = DockStyle.Fill
        Me.splPrinterDriversInformation.FixedPanel = FixedPanel.Panel1
        Me.splPrinterDriversInformation.Name = "splPrinterDriversInformation"
        Me.splPrinterDriversInformation.Size = New Size(1380, 620)
        Me.splPrinterDriversInformation.SplitterDistance = 220
        Me.pnlPrinterDriversInformation.Controls.Add(Me.grpPrinterDriversInformation)
        Me.pnlPrinterDriversInformation.Dock = DockStyle.Fill
        Me.pnlPrinterDriversInformation.Name = "pnlPrinterDriversInformation"
        Me.grpPrinterDriversInformation.Controls.AddRange(New Control() {Me.PictureBox6, Me.lblPrinterDriversStatus, Me.lblPrinterDriversCount, Me.lblPrinterDriversInformationCountlbl, Me.btnHelp32, Me.btnPrinterDriversPreferences, Me.btnClearInfoPrinterDrivers, Me.btnCopyPrinterDrivers, Me.btnCancelPrinterDrivers, Me.btnPopulatePrinterDrivers})
        Me.grpPrinterDriversInformation.Dock = DockStyle.Fill
        Me.grpPrinterDriversInformation.Name = "grpPrinterDriversInformation"
        Me.grpPrinterDriversInformation.Text = "Printer Drivers"
        Me.btnPopulatePrinterDrivers.Dock = DockStyle.Top
        Me.btnPopulatePrinterDrivers.Name = "btnPopulatePrinterDrivers"
        Me.btnPopulatePrinterDrivers.Text = "Populate"
        Me.btnCancelPrinterDrivers.Dock = DockStyle.Top
        Me.btnCancelPrinterDrivers.Enabled = False
        Me.btnCancelPrinterDrivers.Name = "btnCancelPrinterDrivers"
        Me.btnCancelPrinterDrivers.Text = "Cancel"
        Me.btnCopyPrinterDrivers.Dock = DockStyle.Top
        Me.btnCopyPrinterDrivers.Name = "btnCopyPrinterDrivers"
        Me.btnCopyPrinterDrivers.Text = "Copy"
        Me.btnClearInfoPrinterDrivers.Dock = DockStyle.Top
        Me.btnClearInfoPrinterDrivers.Name = "btnClearInfoPrinterDrivers"
        Me.btnClearInfoPrinterDrivers.Text = "Clear"
        Me.btnPrinterDriversPreferences.Dock = DockStyle.Top
        Me.btnPrinterDriversPreferences.Name = "btnPrinterDriversPreferences"
        Me.btnPrinterDriversPreferences.Text = "Preferences"
        Me.btnHelp32.Dock = DockStyle.Top
        Me.btnHelp32.Name = "btnHelp32"
        Me.btnHelp32.Text = "Help"
        Me.lblPrinterDriversInformationCountlbl.Dock = DockStyle.Top
        Me.lblPrinterDriversInformationCountlbl.Name = "lblPrinterDriversInformationCountlbl"
        Me.lblPrinterDriversInformationCountlbl.Text = "Items Found:"
        Me.lblPrinterDriversCount.Dock = DockStyle.Top
        Me.lblPrinterDriversCount.Name = "lblPrinterDriversCount"
        Me.lblPrinterDriversCount.Text = "0"
        Me.lblPrinterDriversStatus.Dock = DockStyle.Top
        Me.lblPrinterDriversStatus.Name = "lblPrinterDriversStatus"
        Me.PictureBox6.Dock = DockStyle.Fill
        Me.PictureBox6.Name = "PictureBox6"
        Me.tabctlPrinterDrivers.Controls.AddRange(New Control() {Me.tabctlPrinterDriverslst, Me.tabctlPrinterDriversdta})
        Me.tabctlPrinterDrivers.Dock = DockStyle.Fill
        Me.tabctlPrinterDrivers.Name = "tabctlPrinterDrivers"
        Me.tabctlPrinterDriverslst.Controls.Add(Me.lstPrinterDrivers)
        Me.tabctlPrinterDriverslst.Name = "tabctlPrinterDriverslst"
        Me.tabctlPrinterDriverslst.Text = "List View"
        Me.tabctlPrinterDriversdta.Controls.Add(Me.dtaPrinterDrivers)
        Me.tabctlPrinterDriversdta.Name = "tabctlPrinterDriversdta"
        Me.tabctlPrinterDriversdta.Text = "Data Grid View"
        Me.lstPrinterDrivers.Dock = DockStyle.Fill
        Me.lstPrinterDrivers.Name = "lstPrinterDrivers"
        Me.lstPrinterDrivers.View = View.Details
        Me.dtaPrinterDrivers.AllowUserToAddRows = False
        Me.dtaPrinterDrivers.Dock = DockStyle.Fill
        Me.dtaPrinterDrivers.Name = "dtaPrinterDrivers"
        Me.dtaPrinterDrivers.ReadOnly = True
        '
        'tabPrintJobsInformation
        '
        Me.tabPrintJobsInformation.Controls.Add(Me.splPrintJobsInformation)
        Me.tabPrintJobsInformation.Name = "tabPrintJobsInformation"
        Me.tabPrintJobsInformation.Text = "Print Jobs Information"
        Me.splPrintJobsInformation.Panel1.Controls.Add(Me.pnlPrintJobsInformation)
        Me.splPrintJobsInformation.Panel2.Controls.Add(Me.tabctlPrintJobsInformation)
        Me.splPrintJobsInformation.Dock = DockStyle.Fill
        Me.splPrintJobsInformation.FixedPanel = FixedPanel.Panel1
        Me.splPrintJobsInformation.Name = "splPrintJobsInformation"
        Me.splPrintJobsInformation.Size = New Size(1380, 620)
        Me.splPrintJobsInformation.SplitterDistance = 220
        Me.pnlPrintJobsInformation.Controls.Add(Me.grpPrintJobsInformation)
        Me.pnlPrintJobsInformation.Dock = DockStyle.Fill
        Me.pnlPrintJobsInformation.Name = "pnlPrintJobsInformation"
        Me.grpPrintJobsInformation.Controls.AddRange(New Control() {Me.PictureBox7, Me.lblPrintJobsInformationStatus, Me.lblPrintJobsInformationCount, Me.lblPrintJobsInformationCountlbl, Me.btnHelp33, Me.btnPrintJobsInformationPreferences, Me.btnClearInfoPrintJobs, Me.btnCopyPrintJobs, Me.btnCancelPrintJobs, Me.btnPopulatePrintJobs})
        Me.grpPrintJobsInformation.Dock = DockStyle.Fill
        Me.grpPrintJobsInformation.Name = "grpPrintJobsInformation"
        Me.grpPrintJobsInformation.Text = "Print Jobs Information"
        Me.btnPopulatePrintJobs.Dock = DockStyle.Top
        Me.btnPopulatePrintJobs.Name = "btnPopulatePrintJobs"
        Me.btnPopulatePrintJobs.Text = "Populate"
        Me.btnCancelPrintJobs.Dock = DockStyle.Top
        Me.btnCancelPrintJobs.Enabled = False
        Me.btnCancelPrintJobs.Name = "btnCancelPrintJobs"
        Me.btnCancelPrintJobs.Text = "Cancel"
        Me.btnCopyPrintJobs.Dock = DockStyle.Top
        Me.btnCopyPrintJobs.Name = "btnCopyPrintJobs"
        Me.btnCopyPrintJobs.Text = "Copy"
        Me.btnClearInfoPrintJobs.Dock = DockStyle.Top
        Me.btnClearInfoPrintJobs.Name = "btnClearInfoPrintJobs"
        Me.btnClearInfoPrintJobs.Text = "Clear"
        Me.btnPrintJobsInformationPreferences.Dock = DockStyle.Top
        Me.btnPrintJobsInformationPreferences.Name = "btnPrintJobsInformationPreferences"
        Me.btnPrintJobsInformationPreferences.Text = "Preferences"
        Me.btnHelp33.Dock = DockStyle.Top
        Me.btnHelp33.Name = "btnHelp33"
        Me.btnHelp33.Text = "Help"
        Me.lblPrintJobsInformationCountlbl.Dock = DockStyle.Top
        Me.lblPrintJobsInformationCountlbl.Name = "lblPrintJobsInformationCountlbl"
        Me.lblPrintJobsInformationCountlbl.Text = "Items Found:"
        Me.lblPrintJobsInformationCount.Dock = DockStyle.Top
        Me.lblPrintJobsInformationCount.Name = "lblPrintJobsInformationCount"
        Me.lblPrintJobsInformationCount.Text = "0"
        Me.lblPrintJobsInformationStatus.Dock = DockStyle.Top
        Me.lblPrintJobsInformationStatus.Name = "lblPrintJobsInformationStatus"
        Me.PictureBox7.Dock = DockStyle.Fill
        Me.PictureBox7.Name = "PictureBox7"
        Me.tabctlPrintJobsInformation.Controls.AddRange(New Control() {Me.tabctlPrintJobsInformationlst, Me.tabctlPrintJobsInformationdta})
        Me.tabctlPrintJobsInformation.Dock = DockStyle.Fill
        Me.tabctlPrintJobsInformation.Name = "tabctlPrintJobsInformation"
        Me.tabctlPrintJobsInformationlst.Controls.Add(Me.lstPrintJobsInformation)
        Me.tabctlPrintJobsInformationlst.Name = "tabctlPrintJobsInformationlst"
        Me.tabctlPrintJobsInformationlst.Text = "List View"
        Me.tabctlPrintJobsInformationdta.Controls.Add(Me.dtaPrintJobsInformation)
        Me.tabctlPrintJobsInformationdta.Name = "tabctlPrintJobsInformationdta"
        Me.tabctlPrintJobsInformationdta.Text = "Data Grid View"
        Me.lstPrintJobsInformation.Dock = DockStyle.Fill
        Me.lstPrintJobsInformation.Name = "lstPrintJobsInformation"
        Me.lstPrintJobsInformation.View = View.Details
        Me.dtaPrintJobsInformation.AllowUserToAddRows = False
        Me.dtaPrintJobsInformation.Dock = DockStyle.Fill
        Me.dtaPrintJobsInformation.Name = "dtaPrintJobsInformation"
        Me.dtaPrintJobsInformation.ReadOnly = True
        '
        'tabNetworkAdapters
        '
        Me.tabNetworkAdapters.Controls.Add(Me.splNetworkAdapters)
        Me.tabNetworkAdapters.Name = "tabNetworkAdapters"
        Me.tabNetworkAdapters.Text = "Network Adapters"
        Me.splNetworkAdapters.Panel1.Controls.Add(Me.pnlNetworkAdapters)
        Me.splNetworkAdapters.Panel2.Controls.Add(Me.tabctlNetworkAdapters)
        Me.splNetworkAdapters.Dock = DockStyle.Fill
        Me.splNetworkAdapters.FixedPanel = FixedPanel.Panel1
        Me.splNetworkAdapters.Name = "splNetworkAdapters"
        Me.splNetworkAdapters.Size = New Size(1380, 620)
        Me.splNetworkAdapters.SplitterDistance = 220
        Me.pnlNetworkAdapters.Controls.Add(Me.grpNetworkAdapters)
        Me.pnlNetworkAdapters.Dock = DockStyle.Fill
        Me.pnlNetworkAdapters.Name = "pnlNetworkAdapters"
        Me.grpNetworkAdapters.Controls.AddRange(New Control() {Me.PictureBox8, Me.lblNetworkAdaptersStatus, Me.lblNetworkAdaptersCount, Me.lblNetworkAdaptersCountlbl, Me.btnHelp34, Me.btnNetworkAdaptersPreferences, Me.btnClearInfoNetworkAdapters, Me.btnCopyNetworkAdapters, Me.btnCancelNetworkAdapters, Me.btnPopulateNetworkAdapters})
        Me.grpNetworkAdapters.Dock = DockStyle.Fill
        Me.grpNetworkAdapters.Name = "grpNetworkAdapters"
        Me.grpNetworkAdapters.Text = "Network Adapters"
        Me.btnPopulateNetworkAdapters.Dock = DockStyle.Top
        Me.btnPopulateNetworkAdapters.Name = "btnPopulateNetworkAdapters"
        Me.btnPopulateNetworkAdapters.Text = "Populate"
        Me.btnCancelNetworkAdapters.Dock = DockStyle.Top
        Me.btnCancelNetworkAdapters.Enabled = False
        Me.btnCancelNetworkAdapters.Name = "btnCancelNetworkAdapters"
        Me.btnCancelNetworkAdapters.Text = "Cancel"
        Me.btnCopyNetworkAdapters.Dock = DockStyle.Top
        Me.btnCopyNetworkAdapters.Name = "btnCopyNetworkAdapters"
        Me.btnCopyNetworkAdapters.Text = "Copy"
        Me.btnClearInfoNetworkAdapters.Dock = DockStyle.Top
        Me.btnClearInfoNetworkAdapters.Name = "btnClearInfoNetworkAdapters"
        Me.btnClearInfoNetworkAdapters.Text = "Clear"
        Me.btnNetworkAdaptersPreferences.Dock = DockStyle.Top
        Me.btnNetworkAdaptersPreferences.Name = "btnNetworkAdaptersPreferences"
        Me.btnNetworkAdaptersPreferences.Text = "Preferences"
        Me.btnHelp34.Dock = DockStyle.Top
        Me.btnHelp34.Name = "btnHelp34"
        Me.btnHelp34.Text = "Help"
        Me.lblNetworkAdaptersCountlbl.Dock = DockStyle.Top
        Me.lblNetworkAdaptersCountlbl.Name = "lblNetworkAdaptersCountlbl"
        Me.lblNetworkAdaptersCountlbl.Text = "Items Found:"
        Me.lblNetworkAdaptersCount.Dock = DockStyle.Top
        Me.lblNetworkAdaptersCount.Name = "lblNetworkAdaptersCount"
        Me.lblNetworkAdaptersCount.Text = "0"
        Me.lblNetworkAdaptersStatus.Dock = DockStyle.Top
        Me.lblNetworkAdaptersStatus.Name = "lblNetworkAdaptersStatus"
        Me.PictureBox8.Dock = DockStyle.Fill
        Me.PictureBox8.Name = "PictureBox8"
        Me.tabctlNetworkAdapters.Controls.AddRange(New Control() {Me.tabctlNetworkAdapterslst, Me.tabctlNetworkAdaptersdta})
        Me.tabctlNetworkAdapters.Dock = DockStyle.Fill
        Me.tabctlNetworkAdapters.Name = "tabctlNetworkAdapters"
        Me.tabctlNetworkAdapterslst.Controls.Add(Me.lstNetworkAdapters)
        Me.tabctlNetworkAdapterslst.Name = "tabctlNetworkAdapterslst"
        Me.tabctlNetworkAdapterslst.Text = "List View"
        Me.tabctlNetworkAdaptersdta.Controls.Add(Me.dtaNetworkAdapters)
        Me.tabctlNetworkAdaptersdta.Name = "tabctlNetworkAdaptersdta"
        Me.tabctlNetworkAdaptersdta.Text = "Data Grid View"
        Me.lstNetworkAdapters.Dock = DockStyle.Fill
        Me.lstNetworkAdapters.Name = "lstNetworkAdapters"
        Me.lstNetworkAdapters.View = View.Details
        Me.dtaNetworkAdapters.AllowUserToAddRows = False
        Me.dtaNetworkAdapters.Dock = DockStyle.Fill
        Me.dtaNetworkAdapters.Name = "dtaNetworkAdapters"
        Me.dtaNetworkAdapters.ReadOnly = True
        '
        'tabIPV4NetworkTables
        '
        Me.tabIPV4NetworkTables.Controls.Add(Me.splIPV4NetworkTables)
        Me.tabIPV4NetworkTables.Name = "tabIPV4NetworkTables"
        Me.tabIPV4NetworkTables.Text = "IP V4 Network Tables"
        Me.splIPV4NetworkTables.Panel1.Controls.Add(Me.pnlIPV4NetworkTables)
        Me.splIPV4NetworkTables.Panel2.Controls.Add(Me.tabctlIPV4NetworkTables)
        Me.splIPV4NetworkTables.Dock = DockStyle.Fill
        Me.splIPV4NetworkTables.FixedPanel = FixedPanel.Panel1
        Me.splIPV4NetworkTables.Name = "splIPV4NetworkTables"
        Me.splIPV4NetworkTables.Size = New Size(1380, 620)
        Me.splIPV4NetworkTables.SplitterDistance = 220
        Me.pnlIPV4NetworkTables.Controls.Add(Me.grpIPV4NetworkTables)
        Me.pnlIPV4NetworkTables.Dock = DockStyle.Fill
        Me.pnlIPV4NetworkTables.Name = "pnlIPV4NetworkTables"
        Me.grpIPV4NetworkTables.Controls.AddRange(New Control() {Me.PictureBox9, Me.lblIPV4NetworkTablesStatus, Me.lblIPV4NetworkTablesCount, Me.lblIPV4NetworkTablesCountlbl, Me.btnHelp38, Me.btnIPV4NetworkTablesPreferences, Me.btnClearInfoIPV4NetworkTables, Me.btnCopyIPV4NetworkTables, Me.btnCancelIPV4NetworkTables, Me.btnPopulateIPV4NetworkTables})
        Me.grpIPV4NetworkTables.Dock = DockStyle.Fill
        Me.grpIPV4NetworkTables.Name = "grpIPV4NetworkTables"
        Me.grpIPV4NetworkTables.Text = "IP V4 Network Tables"
        Me.btnPopulateIPV4NetworkTables.Dock = DockStyle.Top
        Me.btnPopulateIPV4NetworkTables.Name = "btnPopulateIPV4NetworkTables"
        Me.btnPopulateIPV4NetworkTables.Text = "Populate"
        Me.btnCancelIPV4NetworkTables.Dock = DockStyle.Top
        Me.btnCancelIPV4NetworkTables.Enabled = False
        Me.btnCancelIPV4NetworkTables.Name = "btnCancelIPV4NetworkTables"
        Me.btnCancelIPV4NetworkTables.Text = "Cancel"
        Me.btnCopyIPV4NetworkTables.Dock = DockStyle.Top
        Me.btnCopyIPV4NetworkTables.Name = "btnCopyIPV4NetworkTables"
        Me.btnCopyIPV4NetworkTables.Text = "Copy"
        Me.btnClearInfoIPV4NetworkTables.Dock = DockStyle.Top
        Me.btnClearInfoIPV4NetworkTables.Name = "btnClearInfoIPV4NetworkTables"
        Me.btnClearInfoIPV4NetworkTables.Text = "Clear"
        Me.btnIPV4NetworkTablesPreferences.Dock = DockStyle.Top
        Me.btnIPV4NetworkTablesPreferences.Name = "btnIPV4NetworkTablesPreferences"
        Me.btnIPV4NetworkTablesPreferences.Text = "Preferences"
        Me.btnHelp38.Dock = DockStyle.Top
        Me.btnHelp38.Name = "btnHelp38"
        Me.btnHelp38.Text = "Help"
        Me.lblIPV4NetworkTablesCountlbl.Dock = DockStyle.Top
        Me.lblIPV4NetworkTablesCountlbl.Name = "lblIPV4NetworkTablesCountlbl"
        Me.lblIPV4NetworkTablesCountlbl.Text = "Items Found:"
        Me.lblIPV4NetworkTablesCount.Dock = DockStyle.Top
        Me.lblIPV4NetworkTablesCount.Name = "lblIPV4NetworkTablesCount"
        Me.lblIPV4NetworkTablesCount.Text = "0"
        Me.lblIPV4NetworkTablesStatus.Dock = DockStyle.Top
        Me.lblIPV4NetworkTablesStatus.Name = "lblIPV4NetworkTablesStatus"
        Me.PictureBox9.Dock = DockStyle.Fill
        Me.PictureBox9.Name = "PictureBox9"
        Me.tabctlIPV4NetworkTables.Controls.AddRange(New Control() {Me.tabctlIPV4NetworkTableslst, Me.tabctlIPV4NetworkTablesdta})
        Me.tabctlIPV4NetworkTables.Dock = DockStyle.Fill
        Me.tabctlIPV4NetworkTables.Name = "tabctlIPV4NetworkTables"
        Me.tabctlIPV4NetworkTableslst.Controls.Add(Me.lstIPV4NetworkTables)
        Me.tabctlIPV4NetworkTableslst.Name = "tabctlIPV4NetworkTableslst"
        Me.tabctlIPV4NetworkTableslst.Text = "List View"
        Me.tabctlIPV4NetworkTablesdta.Controls.Add(Me.dtaIPV4NetworkTables)
        Me.tabctlIPV4NetworkTablesdta.Name = "tabctlIPV4NetworkTablesdta"
        Me.tabctlIPV4NetworkTablesdta.Text = "Data Grid View"
        Me.lstIPV4NetworkTables.Dock = DockStyle.Fill
        Me.lstIPV4NetworkTables.Name = "lstIPV4NetworkTables"
        Me.lstIPV4NetworkTables.View = View.Details
        Me.dtaIPV4NetworkTables.AllowUserToAddRows = False
        Me.dtaIPV4NetworkTables.Dock = DockStyle.Fill
        Me.dtaIPV4NetworkTables.Name = "dtaIPV4NetworkTables"
        Me.dtaIPV4NetworkTables.ReadOnly = True
        '
        'tabShowAssessmentReport
        '
        Me.tabShowAssessmentReport.Controls.Add(Me.boxShowResults)
        Me.tabShowAssessmentReport.Name = "tabShowAssessmentReport"
        Me.tabShowAssessmentReport.Text = "Show Assessment Report"
        Me.boxShowResults.Controls.Add(Me.splResultsTab)
        Me.boxShowResults.Dock = DockStyle.Fill
        Me.boxShowResults.Name = "boxShowResults"
        Me.boxShowResults.Visible = False
        Me.splResultsTab.Panel1.Controls.Add(Me.grpSearchTools)
        Me.splResultsTab.Panel2.Controls.Add(Me.rtbShowResults)
        Me.splResultsTab.Dock = DockStyle.Fill
        Me.splResultsTab.FixedPanel = FixedPanel.Panel1
        Me.splResultsTab.Name = "splResultsTab"
        Me.splResultsTab.Orientation = Orientation.Horizontal
        Me.splResultsTab.Size = New Size(1380, 620)
        Me.splResultsTab.SplitterDistance = 80
        Me.grpSearchTools.Controls.AddRange(New Control() {Me.lblSearchForTest, Me.txtSearchForText, Me.btnfindnext, Me.btnClearSearch, Me.chkSearchWholeWords, Me.chkStartAtTopOnNewSearch, Me.btnTopOfLog, Me.btnEndOfLog, Me.lblSearchToolsInformation, Me.lblSearchToolsUseToolsMenuInformation, Me.lblCurrentLine})
        Me.grpSearchTools.Dock = DockStyle.Fill
        Me.grpSearchTools.Enabled = False
        Me.grpSearchTools.Name = "grpSearchTools"
        Me.grpSearchTools.Text = "Search Tools"
        Me.lblSearchForTest.AutoSize = True
        Me.lblSearchForTest.Location = New Point(8, 24)
        Me.lblSearchForTest.Name = "lblSearchForTest"
        Me.lblSearchForTest.Text = "Search For:"
        Me.txtSearchForText.Location = New Point(80, 20)
        Me.txtSearchForText.Name = "txtSearchForText"
        Me.txtSearchForText.Size = New Size(300, 20)
        Me.btnfindnext.Location = New Point(390, 17)
        Me.btnfindnext.Name = "btnfindnext"
        Me.btnfindnext.Size = New Size(90, 26)
        Me.btnfindnext.Text = "Find &Next"
        Me.btnClearSearch.Location = New Point(486, 17)
        Me.btnClearSearch.Name = "btnClearSearch"
        Me.btnClearSearch.Size = New Size(90, 26)
        Me.btnClearSearch.Text = "&Clear"
        Me.chkSearchWholeWords.AutoSize = True
        Me.chkSearchWholeWords.Location = New Point(590, 22)
        Me.chkSearchWholeWords.Name = "chkSearchWholeWords"
        Me.chkSearchWholeWords.Text = "Whole Words"
        Me.chkStartAtTopOnNewSearch.AutoSize = True
        Me.chkStartAtTopOnNewSearch.Location = New Point(710, 22)
        Me.chkStartAtTopOnNewSearch.Name = "chkStartAtTopOnNewSearch"
        Me.chkStartAtTopOnNewSearch.Text = "Start At Top On New Search"
        Me.btnTopOfLog.Location = New Point(930, 17)
        Me.btnTopOfLog.Name = "btnTopOfLog"
        Me.btnTopOfLog.Size = New Size(100, 26)
        Me.btnTopOfLog.Text = "Top Of Log"
        Me.btnEndOfLog.Location = New Point(1036, 17)
        Me.btnEndOfLog.Name = "btnEndOfLog"
        Me.btnEndOfLog.Size = New Size(100, 26)
        Me.btnEndOfLog.Text = "End Of Log"
        Me.lblSearchToolsInformation.AutoSize = True
        Me.lblSearchToolsInformation.Location = New Point(8, 52)
        Me.lblSearchToolsInformation.Name = "lblSearchToolsInformation"
        Me.lblSearchToolsInformation.Text = "The report is searched as you type; Find Next moves to the next match."
        Me.lblSearchToolsUseToolsMenuInformation.AutoSize = True
        Me.lblSearchToolsUseToolsMenuInformation.Location = New Point(590, 52)
        Me.lblSearchToolsUseToolsMenuInformation.Name = "lblSearchToolsUseToolsMenuInformation"
        Me.lblSearchToolsUseToolsMenuInformation.Text = "Use the Search Report menu to jump to a section."
        Me.lblCurrentLine.AutoSize = True
        Me.lblCurrentLine.Location = New Point(930, 52)
        Me.lblCurrentLine.Name = "lblCurrentLine"
        Me.lblCurrentLine.Text = "Current Line:"
        Me.rtbShowResults.ContextMenuStrip = Me.ContextMenuStripCopySelectionfromAssessmentReport
        Me.rtbShowResults.Dock = DockStyle.Fill
        Me.rtbShowResults.HideSelection = False
        Me.rtbShowResults.Name = "rtbShowResults"
        Me.rtbShowResults.ReadOnly = True
        Me.colEnvVarSystemName.HeaderText = "Name"
        Me.colEnvVarSystemName.Name = "colEnvVarSystemName"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Variable Value"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn9.HeaderText = "System Variable"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn10.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Caption"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Variable Value"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn20.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Status"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.ContextMenuStripSystemTray.Items.AddRange(New ToolStripItem() {Me.mnuContextMenuRunAssessment, Me.ToolStripMenuItem6, Me.mnuContextMenuRestoreApplicationWindow, Me.ToolStripMenuItem5, Me.mnuContextMenuAbout, Me.ToolStripMenuItem3, Me.mnuContextMenuExit})
        Me.ContextMenuStripSystemTray.Name = "ContextMenuStripSystemTray"
        Me.mnuContextMenuRunAssessment.Name = "mnuContextMenuRunAssessment"
        Me.mnuContextMenuRunAssessment.Text = "Run &Assessment"
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.mnuContextMenuRestoreApplicationWindow.Name = "mnuContextMenuRestoreApplicationWindow"
        Me.mnuContextMenuRestoreApplicationWindow.Text = "&Restore"
        Me.mnuContextMenuRestoreApplicationWindow.Visible = False
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Visible = False
        Me.mnuContextMenuAbout.Name = "mnuContextMenuAbout"
        Me.mnuContextMenuAbout.Text = "A&bout"
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.mnuContextMenuExit.Name = "mnuContextMenuExit"
        Me.mnuContextMenuExit.Text = "E&xit"
        Me.ContextMenuStripCopySelectionfromAssessmentReport.Items.AddRange(New ToolStripItem() {Me.mnuContextMenuCopyAssessmentReportSelectionCaption, Me.mnuContextMenuCopyAssessmentReportSelection})
        Me.ContextMenuStripCopySelectionfromAssessmentReport.Name = "ContextMenuStripCopySelectionfromAssessmentReport"
        Me.mnuContextMenuCopyAssessmentReportSelectionCaption.Enabled = False
        Me.mnuContextMenuCopyAssessmentReportSelectionCaption.Name = "mnuContextMenuCopyAssessmentReportSelectionCaption"
        Me.mnuContextMenuCopyAssessmentReportSelectionCaption.Text = "Assessment Report"
        Me.mnuContextMenuCopyAssessmentReportSelection.Name = "mnuContextMenuCopyAssessmentReportSelection"
        Me.mnuContextMenuCopyAssessmentReportSelection.Text = "&Copy Selection"
        '
        'NotifyIcon
        '
        Me.NotifyIcon.ContextMenuStrip = Me.ContextMenuStripSystemTray
        Me.NotifyIcon.Text = "Windows Environment Assessment"
        Me.NotifyIcon.Visible = True
        Me.ImageListDashBoard.ColorDepth = ColorDepth.Depth32Bit
        Me.ImageListDashBoard.ImageSize = New Size(32, 32)
        Me.TimerBackgroundTasks.Enabled = True
        Me.TimerBackgroundTasks.Interval = 1000
        Me.TimerSplashScreen.Interval = 3000
        Me.tmrPerformanceCounter.Enabled = True
        Me.tmrPerformanceCounter.Interval = 1000
        Me.perfcountCPU.CategoryName = "Processor"
        Me.perfcountCPU.CounterName = "% Processor Time"
        Me.perfcountCPU.InstanceName = "_Total"
        Me.perfcountMemory.CategoryName = "Memory"
        Me.perfcountMemory.CounterName = "% Committed Bytes In Use"
        Me.perfcountPageFile.CategoryName = "Paging File"
        Me.perfcountPageFile.CounterName = "% Usage"
        Me.perfcountPageFile.InstanceName = "_Total"
        Me.perfcountDiskTime.CategoryName = "PhysicalDisk"
        Me.perfcountDiskTime.CounterName = "% Disk Time"
        Me.perfcountDiskTime.InstanceName = "_Total"
        '
        'Windows_Environment_Assessment_Standard
        '
        Me.ClientSize = New Size(1400, 860)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Controls.Add(Me.mnuMenuStripMain)
        Me.MainMenuStrip = Me.mnuMenuStripMain
        Me.Name = "Windows_Environment_Assessment_Standard"
        Me.Text = "Windows Environment Assessment"
        CType(Me.perfcountCPU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perfcountMemory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perfcountPageFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perfcountDiskTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.boxShowResults.ResumeLayout(False)
        Me.splVideoInformation.Panel2.ResumeLayout(False)
        Me.splBIOSInformation.Panel2.ResumeLayout(False)
        Me.tabctlStoragePhysicalInformationlst.ResumeLayout(False)
        Me.tabShowAssessmentReport.ResumeLayout(False)
        Me.tabIPV4NetworkTables.ResumeLayout(False)
        Me.tabNetworkAdapters.ResumeLayout(False)
        Me.tabPrintJobsInformation.ResumeLayout(False)
        Me.tabPrinterDriversInformation.ResumeLayout(False)
        Me.tabPrinterInformation.ResumeLayout(False)
        Me.tabStoragePhysicalInformation.ResumeLayout(False)
        Me.tabStorageLogicalToPhysicalMapping.ResumeLayout(False)
        Me.tabStorageInformation.ResumeLayout(False)
        Me.tabCDDVDInformation.ResumeLayout(False)
        Me.tabDriversOEM.ResumeLayout(False)
        Me.tabDriversMicrosoft.ResumeLayout(False)
        Me.tabUSBHubInformation.ResumeLayout(False)
        Me.tabUSBControllerInformation.ResumeLayout(False)
        Me.tabMemoryPhysicalInformation.ResumeLayout(False)
        Me.tabAudioDevices.ResumeLayout(False)
        Me.tabMultimediaCodecsInformation.ResumeLayout(False)
        Me.tabVideoInformation.ResumeLayout(False)
        Me.tabBIOSInformation.ResumeLayout(False)
        Me.tabCPUInformation.ResumeLayout(False)
        Me.tabPrinterShares.ResumeLayout(False)
        Me.tabStorageShares.ResumeLayout(False)
        Me.tabReliabilityRecords.ResumeLayout(False)
        Me.tabEventErrorLogs.ResumeLayout(False)
        Me.tabInstalledApplications.ResumeLayout(False)
        Me.tabServicesInformation.ResumeLayout(False)
        Me.tabRunningProcesses.ResumeLayout(False)
        Me.tabStartupCommands.ResumeLayout(False)
        Me.tabFileAssociations.ResumeLayout(False)
        Me.tabSpecialFolders.ResumeLayout(False)
        Me.tabEnvironmentalVariablesUser.ResumeLayout(False)
        Me.tabEnvironmentalVariablesSystem.ResumeLayout(False)
        Me.tabSystemInformation.ResumeLayout(False)
        Me.tabApplicationStatus.ResumeLayout(False)
        Me.tabDashboard.ResumeLayout(False)
        Me.tabCtlInformation.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ContextMenuStripCopySelectionfromAssessmentReport.ResumeLayout(False)
        Me.ContextMenuStripSystemTray.ResumeLayout(False)
        Me.ToolStripExternalApplications.ResumeLayout(False)
        Me.mnuMenuStripMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents mnuMenuStripMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuActions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionsRunAssessment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionsDisplayResults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionsOpenResultsFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionsRefreshTabs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionsExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabCtlInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabSystemInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabStartupCommands As System.Windows.Forms.TabPage
    Friend WithEvents tabShowAssessmentReport As System.Windows.Forms.TabPage
    Friend WithEvents grpSearchTools As System.Windows.Forms.GroupBox
    Friend WithEvents lblSearchToolsInformation As System.Windows.Forms.Label
    Friend WithEvents chkSearchWholeWords As System.Windows.Forms.CheckBox
    Friend WithEvents lblCurrentLine As System.Windows.Forms.Label
    Friend WithEvents chkStartAtTopOnNewSearch As System.Windows.Forms.CheckBox
    Friend WithEvents btnfindnext As System.Windows.Forms.Button
    Friend WithEvents btnClearSearch As System.Windows.Forms.Button
    Friend WithEvents lblSearchForTest As System.Windows.Forms.Label
    Friend WithEvents txtSearchForText As System.Windows.Forms.TextBox
    Friend WithEvents pnlScanningInformation As System.Windows.Forms.Panel
    Friend WithEvents lblInstallerVerion As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimerBackgroundTasks As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents mnuActionCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInformationTabs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsSystemInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsShowAssessmentReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripSystemTray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextMenuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextMenuRunAssessment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuContextMenuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextMenuRestoreApplicationWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToolsApplications As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsCommandPromptCMD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsManagementToolsComputerManagement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsDefrag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelDeviceManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsExplorer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelInternetOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsManagementTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsMonitors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsMSConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsMSPaint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelNetworkAdapters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsNotepad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsMonitorsPerformanceMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsManagementToolsPrinterManagement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsProblemStepsRecorderPSR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelProgramsAndFeatures As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsRegEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsMonitorsReliabilityMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsMonitorsResourceMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsManagementToolsServicesManagement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsSnippingTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelSystemProperties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsApplicationsTaskManage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelWindowsFirewall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripCMD As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDefrag As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonExplorer As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonMSConfig As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonMSPaint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNotepad As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonProblemStepsRecorder As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRegEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSnippingTool As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTaskManager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonDeviceManager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonInternetOptions As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonNetworkAdapters As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonProgramsAndFeatures As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSystemProperties As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonWindowsFirewall As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonPerformanceMonitor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonResourceMonitor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonReliabilityMonitor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonComputerManagement As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPrinterManagement As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonServicesManagement As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripExternalApplications As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionsDefaultLoggingPathIs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionsChooseAlternateLoggingPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents mnuOptionsResetLoggingPathToDefault As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionsAlternateLoggingPathInUse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpViewHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnHelp10 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pgProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents grpTitlePanel As System.Windows.Forms.GroupBox
    Friend WithEvents btnOpenPreviousResultsFile As System.Windows.Forms.Button
    Friend WithEvents btnRunAssessment As System.Windows.Forms.Button
    Friend WithEvents btnDisplayResults As System.Windows.Forms.Button
    Friend WithEvents picLogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents tabEnvironmentalVariablesSystem As System.Windows.Forms.TabPage
    Friend WithEvents tabEnvironmentalVariablesUser As System.Windows.Forms.TabPage
    Friend WithEvents tabStorageShares As System.Windows.Forms.TabPage
    Friend WithEvents tabPrinterShares As System.Windows.Forms.TabPage
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colEnvVarSystemName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEnvirVarSystem As System.Windows.Forms.GroupBox
    Friend WithEvents grpUserVariables As System.Windows.Forms.GroupBox
    Friend WithEvents grpStorageShares As System.Windows.Forms.GroupBox
    Friend WithEvents grpPrinterShares As System.Windows.Forms.GroupBox
    Friend WithEvents btnHelp8 As System.Windows.Forms.Button
    Friend WithEvents grpBoxStartupCommands As System.Windows.Forms.GroupBox
    Friend WithEvents splStartupCommands As System.Windows.Forms.SplitContainer
    Friend WithEvents lblStartupCommandsCount As System.Windows.Forms.Label
    Friend WithEvents lblStartupItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlStartupCommands As System.Windows.Forms.Panel
    Friend WithEvents splUserVariables As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlUserVariables As System.Windows.Forms.Panel
    Friend WithEvents splEnvirVarSystem As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlSystemVariables As System.Windows.Forms.Panel
    Friend WithEvents splStorageShares As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlStorageShares As System.Windows.Forms.Panel
    Friend WithEvents splPrinterShares As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlPrinterShares As System.Windows.Forms.Panel
    Friend WithEvents btnHelp15 As System.Windows.Forms.Button
    Friend WithEvents btnHelp16 As System.Windows.Forms.Button
    Friend WithEvents btnHelp17 As System.Windows.Forms.Button
    Friend WithEvents btnHelp14 As System.Windows.Forms.Button
    Friend WithEvents lblEnvironmentalVariablesSystemCount As System.Windows.Forms.Label
    Friend WithEvents lblSysVarItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents lblEnvironmentalVariablesUserCount As System.Windows.Forms.Label
    Friend WithEvents lblUserVarItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents lblStorageSharesCount As System.Windows.Forms.Label
    Friend WithEvents lblStorageSharesItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents lblPrinterSharesCount As System.Windows.Forms.Label
    Friend WithEvents lblPrinterShareItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents splSystemInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents btnHelp1 As System.Windows.Forms.Button
    Friend WithEvents btnRefreshTabs As System.Windows.Forms.Button
    Friend WithEvents tabAudioDevices As System.Windows.Forms.TabPage
    Friend WithEvents grpAudioDevices As System.Windows.Forms.GroupBox
    Friend WithEvents splAudioDevices As System.Windows.Forms.SplitContainer
    Friend WithEvents lblAudioDevicesCount As System.Windows.Forms.Label
    Friend WithEvents lblAudioDevicesItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlAudioDevices As System.Windows.Forms.Panel
    Friend WithEvents tabDriversMicrosoft As System.Windows.Forms.TabPage
    Friend WithEvents grpDriversMicrosoft As System.Windows.Forms.GroupBox
    Friend WithEvents splDriversMicrosoft As System.Windows.Forms.SplitContainer
    Friend WithEvents lblDriversMicrosoftCount As System.Windows.Forms.Label
    Friend WithEvents lblDriversMicrosoftItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlDriversMicrosoft As System.Windows.Forms.Panel
    Friend WithEvents tabDriversOEM As System.Windows.Forms.TabPage
    Friend WithEvents grpDriversOEM As System.Windows.Forms.GroupBox
    Friend WithEvents splDriversOEM As System.Windows.Forms.SplitContainer
    Friend WithEvents lblDriversOEMCount As System.Windows.Forms.Label
    Friend WithEvents lblDriversOEMItemCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlDriversOEM As System.Windows.Forms.Panel
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tabRunningProcesses As System.Windows.Forms.TabPage
    Friend WithEvents grpRunningProcesses As System.Windows.Forms.GroupBox
    Friend WithEvents splRunningProcesses As System.Windows.Forms.SplitContainer
    Friend WithEvents lblRunningProcessesCount As System.Windows.Forms.Label
    Friend WithEvents lblRunningProcessesCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlRunningProcesses As System.Windows.Forms.Panel
    Friend WithEvents tabInstalledApplications As System.Windows.Forms.TabPage
    Friend WithEvents grpInstalledApplications As System.Windows.Forms.GroupBox
    Friend WithEvents splInstalledApplications As System.Windows.Forms.SplitContainer
    Friend WithEvents lblInstalledApplicationsCount As System.Windows.Forms.Label
    Friend WithEvents lblInstalledApplicationsCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlInstalledApplications As System.Windows.Forms.Panel
    Friend WithEvents lblRunningProcessesStatus As System.Windows.Forms.Label
    Friend WithEvents lblInstalledApplicationsStatus As System.Windows.Forms.Label
    Friend WithEvents btnPopulateInstalledApplications As System.Windows.Forms.Button
    Friend WithEvents btnHelp18 As System.Windows.Forms.Button
    Friend WithEvents btnHelp19 As System.Windows.Forms.Button
    Friend WithEvents btnHelp20 As System.Windows.Forms.Button
    Friend WithEvents btnHelp21 As System.Windows.Forms.Button
    Friend WithEvents btnHelp22 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInformationTabsApplicationsProcessesServicesStartupCommands As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsNetwork As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsEnvironmentalSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsNetworkStorageShares As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsNetworkPrinterShares As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsApplicationsProcessesServices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsApplicationsProcessesServicesRunningProcesses As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsApplicationsProcessesServicesInstalledApplications As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareDriversMicrosoft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareDriversOEM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareAudioDevices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabEventErrorLogs As System.Windows.Forms.TabPage
    Friend WithEvents grpEventErrorLogs As System.Windows.Forms.GroupBox
    Friend WithEvents splEventErrorLogs As System.Windows.Forms.SplitContainer
    Friend WithEvents lblEventErrorLogsCount As System.Windows.Forms.Label
    Friend WithEvents lblEventErrorLogslbl As System.Windows.Forms.Label
    Friend WithEvents tabReliabilityRecords As System.Windows.Forms.TabPage
    Friend WithEvents grpReliabilityRecords As System.Windows.Forms.GroupBox
    Friend WithEvents splReliabilityRecords As System.Windows.Forms.SplitContainer
    Friend WithEvents lblReliabilityRecordsCount As System.Windows.Forms.Label
    Friend WithEvents lblReliabilityRecordsCountlbl As System.Windows.Forms.Label
    Friend WithEvents lblEventErrorLogsStatus As System.Windows.Forms.Label
    Friend WithEvents btnPopulateEventErrorLogs As System.Windows.Forms.Button
    Friend WithEvents lblReliabilityRecordsStatus As System.Windows.Forms.Label
    Friend WithEvents btnPopulateReliabilityRecords As System.Windows.Forms.Button
    Friend WithEvents mnuInformationTabsWindowsLogs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsWindowsLogsEventErrorLogs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsWindowsLogsReliabilityLogs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlEventErrorLogs As System.Windows.Forms.Panel
    Friend WithEvents pnlReliabilityRecords As System.Windows.Forms.Panel
    Friend WithEvents btnHelp23 As System.Windows.Forms.Button
    Friend WithEvents btnHelp24 As System.Windows.Forms.Button
    Friend WithEvents mnuSearchReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportSearchTopOfLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportSystemInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportStartupCommands As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportEnvironmentalVariablesSystem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportLocalSharesStorage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportRunningProcesses As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportInstalledApplications As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportAudioDevices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportDriversMicrosoft As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportEndOfLog As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportEventErrorLogs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportReliabilityRecordsInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerSplashScreen As System.Windows.Forms.Timer
    Friend WithEvents tabNetworkAdapters As System.Windows.Forms.TabPage
    Friend WithEvents grpNetworkAdapters As System.Windows.Forms.GroupBox
    Friend WithEvents splNetworkAdapters As System.Windows.Forms.SplitContainer
    Friend WithEvents lblNetworkAdaptersCount As System.Windows.Forms.Label
    Friend WithEvents lblNetworkAdaptersCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlNetworkAdapters As System.Windows.Forms.Panel
    Friend WithEvents tabIPV4NetworkTables As System.Windows.Forms.TabPage
    Friend WithEvents grpIPV4NetworkTables As System.Windows.Forms.GroupBox
    Friend WithEvents splIPV4NetworkTables As System.Windows.Forms.SplitContainer
    Friend WithEvents lblIPV4NetworkTablesCount As System.Windows.Forms.Label
    Friend WithEvents lblIPV4NetworkTablesCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlIPV4NetworkTables As System.Windows.Forms.Panel
    Friend WithEvents mnuInformationTabsNetworkNetworkAdapters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsNetworkIPV4NetworkTables As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnHelp25 As System.Windows.Forms.Button
    Friend WithEvents btnHelp26 As System.Windows.Forms.Button
    Friend WithEvents mnuSearchReportNetworkAdapterConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportIPV4RouteTableInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsManagementToolsDiskManagement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonDiskManagement As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuInformationTabsHardwareMemoryInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsPrinters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsPrintersPrinterInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsPrintersPrinterDriversInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsPrintersPrintJobsInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsStorage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsStorageCDDVDInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsStorageStorageInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsStorageStorageLogicalToPhysicalMapping As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsStorageStoragePhysicalInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabMemoryPhysicalInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabStorageInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabCDDVDInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabPrinterInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabPrinterDriversInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabPrintJobsInformation As System.Windows.Forms.TabPage
    Friend WithEvents btnHelp27 As System.Windows.Forms.Button
    Friend WithEvents grpMemoryPhysicalInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splMemoryPhysicalInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblMemoryPhysicalCount As System.Windows.Forms.Label
    Friend WithEvents lblMemoryPhysicalInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlMemoryPhysicalInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp28 As System.Windows.Forms.Button
    Friend WithEvents grpCDDVDInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splCDDVDInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblCDDVDInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblCDDVDInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlCDDVDInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp29 As System.Windows.Forms.Button
    Friend WithEvents grpStorageInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splStorageInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblStorageInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblStorageInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlStorageInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp30 As System.Windows.Forms.Button
    Friend WithEvents grpStorageLogicalToPhysicalMapping As System.Windows.Forms.GroupBox
    Friend WithEvents splStorageLogicalToPhysicalMapping As System.Windows.Forms.SplitContainer
    Friend WithEvents lblStorageLogicalToPhysicalMappingCount As System.Windows.Forms.Label
    Friend WithEvents lblStorageLogicalToPhysicalMappingCountlbl As System.Windows.Forms.Label
    Friend WithEvents pblStorageLogicalToPhysicalMapping As System.Windows.Forms.Panel
    Friend WithEvents btnHelp31 As System.Windows.Forms.Button
    Friend WithEvents grpStoragePhysicalInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splStoragePhysicalInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblStoragePhysicalInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblStoragePhysicalInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlStoragePhysicalInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp32 As System.Windows.Forms.Button
    Friend WithEvents grpPrinterInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splPrinterInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblPrinterInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblPrinterInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlPrinterInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp33 As System.Windows.Forms.Button
    Friend WithEvents grpPrinterDriversInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splPrinterDriversInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblPrinterDriversCount As System.Windows.Forms.Label
    Friend WithEvents lblPrinterDriversInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlPrinterDriversInformation As System.Windows.Forms.Panel
    Friend WithEvents btnHelp34 As System.Windows.Forms.Button
    Friend WithEvents grpPrintJobsInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splPrintJobsInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblPrintJobsInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblPrintJobsInformationCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlPrintJobsInformation As System.Windows.Forms.Panel
    Friend WithEvents tabApplicationStatus As System.Windows.Forms.TabPage
    Friend WithEvents pnlScanOrDisplayTabs As System.Windows.Forms.Panel
    Friend WithEvents picProcessing As System.Windows.Forms.PictureBox
    Friend WithEvents lblApplicationStatus As System.Windows.Forms.TextBox
    Friend WithEvents boxShowResults As System.Windows.Forms.Panel
    Friend WithEvents splResultsTab As System.Windows.Forms.SplitContainer
    Friend WithEvents rtbShowResults As System.Windows.Forms.RichTextBox
    Friend WithEvents btnEndOfLog As System.Windows.Forms.Button
    Friend WithEvents btnTopOfLog As System.Windows.Forms.Button
    Friend WithEvents mnuMultiLineTabs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuOptionsPreferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportPhysicalMemoryInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportCDDVDInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPopulateRunningProcesses As System.Windows.Forms.Button
    Friend WithEvents btnReliabilityRecordsPreferences As System.Windows.Forms.Button
    Friend WithEvents btnRunningProcessesPreferences As System.Windows.Forms.Button
    Friend WithEvents btnInstalledApplicationsPreferences As System.Windows.Forms.Button
    Friend WithEvents btnEventErrorLogsPreferences As System.Windows.Forms.Button
    Friend WithEvents btnStartupCommandsPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateStartupCommands As System.Windows.Forms.Button
    Friend WithEvents btnEnvironmentalVariablesSystemPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateEnvironmentalVariablesSystem As System.Windows.Forms.Button
    Friend WithEvents btnEnvironmentalVariablesUserPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateEnvironmentalVariablesUser As System.Windows.Forms.Button
    Friend WithEvents btnStorageSharesPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateStorageShares As System.Windows.Forms.Button
    Friend WithEvents btnPrinterSharesPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulatePrinterShares As System.Windows.Forms.Button
    Friend WithEvents btnAudioDevicesPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateAudioDevices As System.Windows.Forms.Button
    Friend WithEvents btnDriversMicrosoftPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateDriversMicrosoft As System.Windows.Forms.Button
    Friend WithEvents btnDriversOEMPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateDriversOEM As System.Windows.Forms.Button
    Friend WithEvents btnNetworkAdaptersPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateNetworkAdapters As System.Windows.Forms.Button
    Friend WithEvents btnIPV4NetworkTablesPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateIPV4NetworkTables As System.Windows.Forms.Button
    Friend WithEvents btnMemoryInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateMemoryPhysical As System.Windows.Forms.Button
    Friend WithEvents btnCDDVDInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateCDDVDInformation As System.Windows.Forms.Button
    Friend WithEvents btnStorageLogicalToPhysicalMappingPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateStorageLogicalToPhysicalMapping As System.Windows.Forms.Button
    Friend WithEvents btnStoragePhysicalInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateStoragePhysicalInformation As System.Windows.Forms.Button
    Friend WithEvents btnPrinterInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulatePrinterInformation As System.Windows.Forms.Button
    Friend WithEvents btnPrinterDriversPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulatePrinterDrivers As System.Windows.Forms.Button
    Friend WithEvents btnPrintJobsInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulatePrintJobs As System.Windows.Forms.Button
    Friend WithEvents btnStorageInformationPreferences As System.Windows.Forms.Button
    Friend WithEvents btnPopulateStorageInformation As System.Windows.Forms.Button
    Friend WithEvents tabDashboard As System.Windows.Forms.TabPage
    Friend WithEvents ImageListDashBoard As System.Windows.Forms.ImageList
    Friend WithEvents mnuInformationTabsDashboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInformationTabsApplicationStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSpaceHolder As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tlTipApplication As System.Windows.Forms.ToolTip
    Friend WithEvents mnuSearchReportStorageInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCopyEnvironmentalVariablesSystem As System.Windows.Forms.Button
    Friend WithEvents btnCopyEnvironmentalVariablesUser As System.Windows.Forms.Button
    Friend WithEvents btnCopyStorageShares As System.Windows.Forms.Button
    Friend WithEvents btnCopyPrinterShares As System.Windows.Forms.Button
    Friend WithEvents btnCopyAudioDevices As System.Windows.Forms.Button
    Friend WithEvents btnCopyDriversMicrosoft As System.Windows.Forms.Button
    Friend WithEvents btnCopyDriversOEM As System.Windows.Forms.Button
    Friend WithEvents btnCopyRunningProcesses As System.Windows.Forms.Button
    Friend WithEvents btnCopyInstalledApplications As System.Windows.Forms.Button
    Friend WithEvents btnCopyEventErrorLogs As System.Windows.Forms.Button
    Friend WithEvents btnCopyReliabilityRecords As System.Windows.Forms.Button
    Friend WithEvents btnCopyNetworkAdapters As System.Windows.Forms.Button
    Friend WithEvents btnCopyIPV4NetworkTables As System.Windows.Forms.Button
    Friend WithEvents btnCopyMemoryPhysical As System.Windows.Forms.Button
    Friend WithEvents btnCopyCDDVDInformation As System.Windows.Forms.Button
    Friend WithEvents btnCopyStorageInformation As System.Windows.Forms.Button
    Friend WithEvents btnCopyStorageLogicalToPhysicalMapping As System.Windows.Forms.Button
    Friend WithEvents btnCopyStoragePhysicalInformation As System.Windows.Forms.Button
    Friend WithEvents btnCopyPrinterInformation As System.Windows.Forms.Button
    Friend WithEvents btnCopyPrinterDrivers As System.Windows.Forms.Button
    Friend WithEvents btnCopyPrintJobs As System.Windows.Forms.Button
    Friend WithEvents btnCopyStartupCommands As System.Windows.Forms.Button
    Friend WithEvents splDashBoard As System.Windows.Forms.SplitContainer
    Friend WithEvents tlbarDashboardView As System.Windows.Forms.ToolStrip
    Friend WithEvents tlbarDashboardViewList As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbarDashboardViewSmallIcons As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlbarDashboardViewLargeIcons As System.Windows.Forms.ToolStripButton
    Friend WithEvents lstViewDashboard As System.Windows.Forms.ListView
    Friend WithEvents lblPrinterInformationStatus As System.Windows.Forms.Label
    Friend WithEvents mnuSearchReportPrinterInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportPrinterDriversInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportPrinterJobsInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnCopySystemInformation As System.Windows.Forms.Button
    Friend WithEvents mnuSearchReportEnvironmentalVariablesUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tabStorageLogicalToPhysicalMapping As System.Windows.Forms.TabPage
    Friend WithEvents tabStoragePhysicalInformation As System.Windows.Forms.TabPage
    Friend WithEvents mnuSearchReportStoragePhysicalInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportStorageLogicalToPhysicalMapping As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents splStoragePhysicalInformationSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents webStoragePhysicalInformation As System.Windows.Forms.WebBrowser
    Friend WithEvents btnClearInfoEnvironmentalVariablesSystem As System.Windows.Forms.Button
    Friend WithEvents btnCancelEnvironmentalVariablesSystem As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoEnvironmentalVariablesUser As System.Windows.Forms.Button
    Friend WithEvents btnCancelEnvironmentalVariablesUser As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoStartupCommands As System.Windows.Forms.Button
    Friend WithEvents btnCancelStartupCommands As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoRunningProcesses As System.Windows.Forms.Button
    Friend WithEvents btnCancelRunningProcesses As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoInstalledApplications As System.Windows.Forms.Button
    Friend WithEvents btnCancelInstalledApplications As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoEventErrorLogs As System.Windows.Forms.Button
    Friend WithEvents btnCancelEventErrorLogs As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoReliabilityRecords As System.Windows.Forms.Button
    Friend WithEvents btnCancelReliabilityRecords As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoStorageShares As System.Windows.Forms.Button
    Friend WithEvents btnCancelStorageShares As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoPrinterShares As System.Windows.Forms.Button
    Friend WithEvents btnCancelPrinterShares As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoDriversMicrosoft As System.Windows.Forms.Button
    Friend WithEvents btnCancelDriversMicrosoft As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoDriversOEM As System.Windows.Forms.Button
    Friend WithEvents btnCancelDriversOEM As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoAudioDevices As System.Windows.Forms.Button
    Friend WithEvents btnCancelAudioDevices As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoMemoryPhysical As System.Windows.Forms.Button
    Friend WithEvents btnCancelMemoryPhysical As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoCDDVDInformation As System.Windows.Forms.Button
    Friend WithEvents btnCancelCDDVDInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoStorageInformation As System.Windows.Forms.Button
    Friend WithEvents btnCancelStorageInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoStorageLogicalToPhysicalMapping As System.Windows.Forms.Button
    Friend WithEvents btnCancelStorageLogicalToPhysicalMapping As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoStoragePhysicalInformation As System.Windows.Forms.Button
    Friend WithEvents btnCancelStoragePhysicalInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoPrinterInformation As System.Windows.Forms.Button
    Friend WithEvents btnCancelPrinterInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoPrinterDrivers As System.Windows.Forms.Button
    Friend WithEvents btnCancelPrinterDrivers As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoPrintJobs As System.Windows.Forms.Button
    Friend WithEvents btnCancelPrintJobs As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoNetworkAdapters As System.Windows.Forms.Button
    Friend WithEvents btnCancelNetworkAdapters As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoIPV4NetworkTables As System.Windows.Forms.Button
    Friend WithEvents btnCancelIPV4NetworkTables As System.Windows.Forms.Button
    Friend WithEvents ToolStripButtonBitLockerEncryption As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonCredentialManager As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonDefaultPrograms As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEaseofAccessCenter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonPowerOptions As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonRegionsettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonSoundSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonStorageSpaces As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonTroubleshooting As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonUserAccounts As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuToolsControlPanelBitLockerEncryption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelCredentialManager As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelDefaultPrograms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelEaseOfAccessCenter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelPowerSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelSoundSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelStorageSpaces As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelTroubleshooting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelUserAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsControlPanelRegionAndLangaugeSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblEnvironmentalVariablesSystemStatus As System.Windows.Forms.Label
    Friend WithEvents lblEnvironmentalVariablesUserStatus As System.Windows.Forms.Label
    Friend WithEvents lblStartupCommandsStatus As System.Windows.Forms.Label
    Friend WithEvents lblStorageSharesStatus As System.Windows.Forms.Label
    Friend WithEvents lblPrinterSharesStatus As System.Windows.Forms.Label
    Friend WithEvents lblDriversMicrosoftStatus As System.Windows.Forms.Label
    Friend WithEvents lblDriversOEMStatus As System.Windows.Forms.Label
    Friend WithEvents lblAudioDevicesStatus As System.Windows.Forms.Label
    Friend WithEvents lblMemoryPhysicalStatus As System.Windows.Forms.Label
    Friend WithEvents lblCDDVDInformationStatus As System.Windows.Forms.Label
    Friend WithEvents lblStorageInformationStatus As System.Windows.Forms.Label
    Friend WithEvents lblStorageLogicalToPhysicalMappingStatus As System.Windows.Forms.Label
    Friend WithEvents lblStoragePhysicalInformationStatus As System.Windows.Forms.Label
    Friend WithEvents lblPrinterDriversStatus As System.Windows.Forms.Label
    Friend WithEvents lblPrintJobsInformationStatus As System.Windows.Forms.Label
    Friend WithEvents lblNetworkAdaptersStatus As System.Windows.Forms.Label
    Friend WithEvents lblIPV4NetworkTablesStatus As System.Windows.Forms.Label
    Friend WithEvents mnuToolsControlPanelMailMicrosoftOutlookSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonMailMicrosoftOutlookSettings As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabServicesInformation As System.Windows.Forms.TabPage
    Friend WithEvents btnClearInfoServicesInformation As System.Windows.Forms.Button
    Friend WithEvents btnCancelServicesInformation As System.Windows.Forms.Button
    Friend WithEvents btnCopyServicesInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesServicesInformation As System.Windows.Forms.Button
    Friend WithEvents btnPopulateServicesInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp38 As System.Windows.Forms.Button
    Friend WithEvents grpServicesInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splServicesInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents lblServicesInformationStatus As System.Windows.Forms.Label
    Friend WithEvents lblServicesInformationCount As System.Windows.Forms.Label
    Friend WithEvents lblServicesInformationCountLbl As System.Windows.Forms.Label
    Friend WithEvents pnlServicesInformation As System.Windows.Forms.Panel
    Friend WithEvents mnuInformationTabsApplicationsProcessesServicesServicesInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportServicesInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionClearInfo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionCancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionPopulate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionClearAllTabs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picButtonBackEnvironmentalVariablesSystem As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackEnvironmentalVariablesUser As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackStartupCommands As System.Windows.Forms.PictureBox
    Friend WithEvents PicButtonBackProcessesList As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackServicesInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackInstalledApplications As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackEventErrorLogs As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackReliabilityRecords As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackStorageShares As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackPrinterShares As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackDriversMicrosoft As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackDriversOEM As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackAudioDevices As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonBackMemoryInformation As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuHelpWebsite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents tabFileAssociations As System.Windows.Forms.TabPage
    Friend WithEvents btnClearInfoFileAssociations As System.Windows.Forms.Button
    Friend WithEvents btnCancelFileAssociations As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesFileAssociations As System.Windows.Forms.Button
    Friend WithEvents btnPopulateFileAssociations As System.Windows.Forms.Button
    Friend WithEvents btnHelp43 As System.Windows.Forms.Button
    Friend WithEvents btnCopyFileAssociations As System.Windows.Forms.Button
    Friend WithEvents grpFileAssociations As System.Windows.Forms.GroupBox
    Friend WithEvents splFileAssociations As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents lblFileAssociationsStatus As System.Windows.Forms.Label
    Friend WithEvents lblFileAssociationsCount As System.Windows.Forms.Label
    Friend WithEvents lblFileAssociationsCountlbl As System.Windows.Forms.Label
    Friend WithEvents pnlFileAssociations As System.Windows.Forms.Panel
    Friend WithEvents tabSpecialFolders As System.Windows.Forms.TabPage
    Friend WithEvents btnClearInfoSpecialFolders As System.Windows.Forms.Button
    Friend WithEvents btnCancelSpecialFolders As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesSpecialFolders As System.Windows.Forms.Button
    Friend WithEvents btnPopulateSpecialFolders As System.Windows.Forms.Button
    Friend WithEvents btnHelp42 As System.Windows.Forms.Button
    Friend WithEvents btnCopySpecialFolders As System.Windows.Forms.Button
    Friend WithEvents grpSpecialFolders As System.Windows.Forms.GroupBox
    Friend WithEvents splSpecialFolders As System.Windows.Forms.SplitContainer
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSpecialFoldersStatus As System.Windows.Forms.Label
    Friend WithEvents lblSpecialFoldersCount As System.Windows.Forms.Label
    Friend WithEvents lblSpecialFoldersCountlbl As System.Windows.Forms.Label
    Friend WithEvents mnuInformationTabsEnvironmentalSettingsSpecialFolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuInformationTabsEnvironmentalSettingsFileAssociations As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportFileAssociations As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportSpecialFolders As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tabCPUInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabBIOSInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabVideoInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabMultimediaCodecsInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabUSBControllerInformation As System.Windows.Forms.TabPage
    Friend WithEvents tabUSBHubInformation As System.Windows.Forms.TabPage
    Friend WithEvents grpCPUInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splCPUInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlCPUInformation As System.Windows.Forms.Panel
    Friend WithEvents grpBIOSInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splBIOSInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents grpVideoInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splVideoInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlVideoInformation As System.Windows.Forms.Panel
    Friend WithEvents grpMultimediaCodecsInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splMultimediaCodecsInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlMultimediaCodecsInformation As System.Windows.Forms.Panel
    Friend WithEvents grpUSBControllerInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splUSBControllerInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlUSBControllerInformation As System.Windows.Forms.Panel
    Friend WithEvents grpUSBHubInformation As System.Windows.Forms.GroupBox
    Friend WithEvents splUSBHubInformation As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlUSBHubInformation As System.Windows.Forms.Panel
    Friend WithEvents btnPopulateBIOSInformation As System.Windows.Forms.Button
    Friend WithEvents splBiosInformationSections As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlBiosInformationBasicInformation As System.Windows.Forms.Panel
    Friend WithEvents pnlBIOSInformation As System.Windows.Forms.Panel
    Friend WithEvents btnPopulateCPUInformation As System.Windows.Forms.Button
    Friend WithEvents btnPopulateVideoInformation As System.Windows.Forms.Button
    Friend WithEvents btnPopulateMultimediaCodecsInformation As System.Windows.Forms.Button
    Friend WithEvents btnPopulateUSBControllerInformation As System.Windows.Forms.Button
    Friend WithEvents btnPopulateUSBHubInformation As System.Windows.Forms.Button
    Friend WithEvents splVideoInformationDetails As System.Windows.Forms.SplitContainer
    Friend WithEvents pnlVideoInformationDetails As System.Windows.Forms.Panel
    Friend WithEvents lstVideoInformation As System.Windows.Forms.ListView
    Friend WithEvents pnlSystemInformation As System.Windows.Forms.Panel
    Friend WithEvents grpSystemInformation As System.Windows.Forms.GroupBox
    Friend WithEvents mnuInformationTabsHardwareCPUInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareBIOSInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareVideoInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareUSBControllersInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareUSBHubsInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ListViewColumnInformationTab As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListViewColumnDescription As System.Windows.Forms.ColumnHeader
    Friend WithEvents tlbarDashboardViewDetails As System.Windows.Forms.ToolStripButton
    Friend WithEvents picButtonsCPUInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonsBIOSInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonsVideoInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonsMultimediaCodecsInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonsUSBControllerInformation As System.Windows.Forms.PictureBox
    Friend WithEvents picButtonsUSBHubInformation As System.Windows.Forms.PictureBox
    Friend WithEvents btnClearInfoUSBHubInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesUSBHubInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp44 As System.Windows.Forms.Button
    Friend WithEvents btnCopyUSBHubInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoUSBControllerInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesUSBControllerInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp45 As System.Windows.Forms.Button
    Friend WithEvents btnCopyUSBControllerInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoMultimediaCodecsInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesMultimediaCodecsInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp46 As System.Windows.Forms.Button
    Friend WithEvents btnCopyMultimediaCodecsInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoVideoInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesVideoInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp47 As System.Windows.Forms.Button
    Friend WithEvents btnCopyVideoInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoBiosInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesBiosInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp48 As System.Windows.Forms.Button
    Friend WithEvents btnCopyBiosInformation As System.Windows.Forms.Button
    Friend WithEvents btnClearInfoCPUInformation As System.Windows.Forms.Button
    Friend WithEvents btnPreferencesCPUInformation As System.Windows.Forms.Button
    Friend WithEvents btnHelp49 As System.Windows.Forms.Button
    Friend WithEvents btnCopyCPUInformation As System.Windows.Forms.Button
    Friend WithEvents lblSearchToolsUseToolsMenuInformation As System.Windows.Forms.Label
    Friend WithEvents mnuSearchReportCPUInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportBIOSInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportVideoInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportMultimediaCodecsInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportUSBControllerInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportUSBHubInformation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportLocalSharesPrinter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripCopySelectionfromAssessmentReport As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContextMenuCopyAssessmentReportSelection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContextMenuCopyAssessmentReportSelectionCaption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpDisplaySplashScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSearchReportDriversOEM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportHardware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSearchReportEnvironmentalSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSearchReportApplicationsProcessesServices As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportWindowsLogs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportStorage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportPrinters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchReportNetwork As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToolsLegacyHardware As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstCPUInformation As System.Windows.Forms.ListView
    Friend WithEvents lstMultimediaCodecsInformation As System.Windows.Forms.ListView
    Friend WithEvents lstUSBControllerInformation As System.Windows.Forms.ListView
    Friend WithEvents lstUSBHubInformation As System.Windows.Forms.ListView
    Friend WithEvents lstEnvironmentalVariablesSystem As System.Windows.Forms.ListView
    Friend WithEvents lstEnvironmentalVariablesUser As System.Windows.Forms.ListView
    Friend WithEvents lstRunningProcesses As System.Windows.Forms.ListView
    Friend WithEvents lstServicesInformation As System.Windows.Forms.ListView
    Friend WithEvents lstAudioDevices As System.Windows.Forms.ListView
    Friend WithEvents lstPrinterShares As System.Windows.Forms.ListView
    Friend WithEvents lstStorageShares As System.Windows.Forms.ListView
    Friend WithEvents lstPrinterInformation As System.Windows.Forms.ListView
    Friend WithEvents lstPrinterDrivers As System.Windows.Forms.ListView
    Friend WithEvents lstPrintJobsInformation As System.Windows.Forms.ListView
    Friend WithEvents lstNetworkAdapters As System.Windows.Forms.ListView
    Friend WithEvents lstIPV4NetworkTables As System.Windows.Forms.ListView
    Friend WithEvents lstMemoryPhysical As System.Windows.Forms.ListView
    Friend WithEvents lstCDDVDInformation As System.Windows.Forms.ListView
    Friend WithEvents lstStorageInformation As System.Windows.Forms.ListView
    Friend WithEvents lstDriversMicrosoft As System.Windows.Forms.ListView
    Friend WithEvents lstDriversOEM As System.Windows.Forms.ListView
    Friend WithEvents lstEventErrorLogs As System.Windows.Forms.ListView
    Friend WithEvents lstReliabilityRecords As System.Windows.Forms.ListView
    Friend WithEvents lstFileAssociations As System.Windows.Forms.ListView
    Friend WithEvents lstInstalledApplications As System.Windows.Forms.ListView
    Friend WithEvents pnlSpecialFolders As System.Windows.Forms.Panel
    Friend WithEvents lstSpecialFolders As System.Windows.Forms.ListView
    Friend WithEvents lstStorageLogicalToPhysicalMapping As System.Windows.Forms.ListView
    Friend WithEvents lstStoragePhysicalInformation As System.Windows.Forms.ListView
    Friend WithEvents mnuOptionsOpenLoggingFolderInExplorer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlResourceUsageGraphs As System.Windows.Forms.Panel
    Friend WithEvents lblGraphingScale As System.Windows.Forms.Label
    Friend WithEvents lblGraphUpdateSpeed As System.Windows.Forms.Label
    Friend WithEvents trkbarGraphUpdateSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents lblDiskTimeUsageValue As System.Windows.Forms.Label
    Friend WithEvents lblPageFileUsageValue As System.Windows.Forms.Label
    Friend WithEvents lblMemoryUsageValue As System.Windows.Forms.Label
    Friend WithEvents lblCPUUsageValue As System.Windows.Forms.Label
    Friend WithEvents picDiskTimeUsage As System.Windows.Forms.PictureBox
    Friend WithEvents lblDiskTimeUsagelbl As System.Windows.Forms.Label
    Friend WithEvents picPagingFileUsage As System.Windows.Forms.PictureBox
    Friend WithEvents lblPagingFileUsagelbl As System.Windows.Forms.Label
    Friend WithEvents picMemoryUsage As System.Windows.Forms.PictureBox
    Friend WithEvents picCPUUsage As System.Windows.Forms.PictureBox
    Friend WithEvents lblMemoryUsagelbl As System.Windows.Forms.Label
    Friend WithEvents lblCPUUsagelbl As System.Windows.Forms.Label
    Friend WithEvents pnlSystemInformationInside As System.Windows.Forms.Panel
    Friend WithEvents lblWindowsVersion As System.Windows.Forms.Label
    Friend WithEvents lblOSProductID As System.Windows.Forms.Label
    Friend WithEvents lblOSProductKey As System.Windows.Forms.Label
    Friend WithEvents lblDisplayResolution As System.Windows.Forms.LinkLabel
    Friend WithEvents lblComputerVideoAdapter As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProcessor As System.Windows.Forms.LinkLabel
    Friend WithEvents lblBiosVersion As System.Windows.Forms.LinkLabel
    Friend WithEvents lblOfficeVersion As System.Windows.Forms.Label
    Friend WithEvents lblWindowsDirectory As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCDriveSpace As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIPAddress As System.Windows.Forms.LinkLabel
    Friend WithEvents lblInstalledRAM As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCurrentDateTime As System.Windows.Forms.Label
    Friend WithEvents lblComputerLanguage As System.Windows.Forms.Label
    Friend WithEvents lblComputerModel As System.Windows.Forms.Label
    Friend WithEvents lblOSInstallDate As System.Windows.Forms.Label
    Friend WithEvents lblLastRebootDate As System.Windows.Forms.Label
    Friend WithEvents lblCurrentUser As System.Windows.Forms.Label
    Friend WithEvents lblComputerName As System.Windows.Forms.Label
    Friend WithEvents tmrPerformanceCounter As System.Windows.Forms.Timer
    Friend WithEvents perfcountPageFile As System.Diagnostics.PerformanceCounter
    Friend WithEvents tabctlStartupCommands As System.Windows.Forms.TabControl
    Friend WithEvents tabStartupCommandslst As System.Windows.Forms.TabPage
    Friend WithEvents lstStartupCommands As System.Windows.Forms.ListView
    Friend WithEvents tabStartupCommandsdta As System.Windows.Forms.TabPage
    Friend WithEvents dtaStartupCommands As System.Windows.Forms.DataGridView
    Friend WithEvents tabctlIPV4NetworkTables As System.Windows.Forms.TabControl
    Friend WithEvents tabctlIPV4NetworkTableslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlIPV4NetworkTablesdta As System.Windows.Forms.TabPage
    Friend WithEvents dtaIPV4NetworkTables As System.Windows.Forms.DataGridView
    Friend WithEvents tabctlNetworkAdapters As System.Windows.Forms.TabControl
    Friend WithEvents tabctlNetworkAdapterslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlNetworkAdaptersdta As System.Windows.Forms.TabPage
    Friend WithEvents dtaNetworkAdapters As System.Windows.Forms.DataGridView
    Friend WithEvents tabctlCDDVDInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlMemoryPhysical As System.Windows.Forms.TabControl
    Friend WithEvents tabctlUSBHubInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlUSBControllerInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlAudioDevices As System.Windows.Forms.TabControl
    Friend WithEvents tabctlMultimediaCodecsInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlEnvironmentalVariablesSystem As System.Windows.Forms.TabControl
    Friend WithEvents tabctlEnvironmentalVariablesUser As System.Windows.Forms.TabControl
    Friend WithEvents tabctlFileAssociations As System.Windows.Forms.TabControl
    Friend WithEvents tabctlSpecialFolders As System.Windows.Forms.TabControl
    Friend WithEvents tabctlInstalledApplications As System.Windows.Forms.TabControl
    Friend WithEvents tabctlRunningProcesses As System.Windows.Forms.TabControl
    Friend WithEvents tabctlServicesInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlEventErrorLogs As System.Windows.Forms.TabControl
    Friend WithEvents tabctlReliabilityRecords As System.Windows.Forms.TabControl
    Friend WithEvents tabctlDriversMicrosoft As System.Windows.Forms.TabControl
    Friend WithEvents tabctlDriversOEM As System.Windows.Forms.TabControl
    Friend WithEvents tabctlCPUInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlVideoInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlStorageShares As System.Windows.Forms.TabControl
    Friend WithEvents tabctlStoragePhysicalInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlPrinterShares As System.Windows.Forms.TabControl
    Friend WithEvents tabctlPrintJobsInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlPrinterDrivers As System.Windows.Forms.TabControl
    Friend WithEvents tabctlPrinterInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlStorageLogicalToPhysicalMapping As System.Windows.Forms.TabControl
    Friend WithEvents tabctlStorageInformation As System.Windows.Forms.TabControl
    Friend WithEvents tabctlPrintJobsInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterDriverslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterDriversdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageLogicalToPhysicalMappinglst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageLogicalToPhysicalMappingdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlCDDVDInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlCDDVDInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlMemoryPhysicallst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlMemoryPhysicaldta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlUSBHubInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlUSBHubInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlUSBControllerInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlUSBControllerInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlAudioDeviceslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlAudioDevicesdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlMultimediaCodecsInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlMultimediaCodecsInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEnvironmentalVariablesSystemlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEnvironmentalVariablesSystemdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEnvironmentalVariablesUserlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEnvironmentalVariablesUserdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlFileAssociationslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlFileAssociationsdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlSpecialFolderslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlSpecialFoldersdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlInstalledApplicationslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlInstalledApplicationsdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlRunningProcesseslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlRunningProcessesdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlServicesInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlServicesInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEventErrorLogslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlEventErrorLogsdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlReliabilityRecordslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlReliabilityRecordsdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlDriversMicrosoftlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageShareslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlDriversMicrosoftdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlDriversOEMlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlDriversOEMdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlCPUInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlCPUInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlVideoInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlVideoInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStoragePhysicalInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStorageSharesdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlStoragePhysicalInformationdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterShareslst As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrinterSharesdta As System.Windows.Forms.TabPage
    Friend WithEvents tabctlPrintJobsInformationlst As System.Windows.Forms.TabPage
    Friend WithEvents dtaPrinterShares As System.Windows.Forms.DataGridView
    Friend WithEvents dtaUSBControllerInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaAudioDevices As System.Windows.Forms.DataGridView
    Friend WithEvents dtaMultimediaCodecsInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaEnvironmentalVariablesSystem As System.Windows.Forms.DataGridView
    Friend WithEvents dtaEnvironmentalVariablesUser As System.Windows.Forms.DataGridView
    Friend WithEvents dtaFileAssociations As System.Windows.Forms.DataGridView
    Friend WithEvents dtaSpecialFolders As System.Windows.Forms.DataGridView
    Friend WithEvents dtaInstalledApplications As System.Windows.Forms.DataGridView
    Friend WithEvents dtaRunningProcesses As System.Windows.Forms.DataGridView
    Friend WithEvents dtaServicesInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaPrintJobsInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaEventErrorLogs As System.Windows.Forms.DataGridView
    Friend WithEvents dtaReliabilityRecords As System.Windows.Forms.DataGridView
    Friend WithEvents dtaDriversMicrosoft As System.Windows.Forms.DataGridView
    Friend WithEvents dtaDriversOEM As System.Windows.Forms.DataGridView
    Friend WithEvents dtaCPUInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaVideoInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaStoragePhysicalInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaPrinterDrivers As System.Windows.Forms.DataGridView
    Friend WithEvents dtaPrinterInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaStorageLogicalToPhysicalMapping As System.Windows.Forms.DataGridView
    Friend WithEvents dtaStorageInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaCDDVDInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaMemoryPhysical As System.Windows.Forms.DataGridView
    Friend WithEvents dtaUSBHubInformation As System.Windows.Forms.DataGridView
    Friend WithEvents dtaStorageShares As System.Windows.Forms.DataGridView
    Friend WithEvents lstBIOSInformation As System.Windows.Forms.ListView
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSearchReportUserProfiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public intHelpItem As Integer
End Class
