<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmpreferences
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly = New System.Windows.Forms.CheckBox()
        Me.grpAutoPopulateOnStartUp = New System.Windows.Forms.GroupBox()
        Me.chkStartupCommands = New System.Windows.Forms.CheckBox()
        Me.chkEnvironmentVariables = New System.Windows.Forms.CheckBox()
        Me.chkFileAssociations = New System.Windows.Forms.CheckBox()
        Me.chkSpecialFolders = New System.Windows.Forms.CheckBox()
        Me.chkCPUInformation = New System.Windows.Forms.CheckBox()
        Me.chkBIOSInformation = New System.Windows.Forms.CheckBox()
        Me.chkVideoInformation = New System.Windows.Forms.CheckBox()
        Me.chkMultimediaCodecsInformation = New System.Windows.Forms.CheckBox()
        Me.chkAudioDevices = New System.Windows.Forms.CheckBox()
        Me.chkMemoryPhysicalInformation = New System.Windows.Forms.CheckBox()
        Me.chkUSBControllerInformation = New System.Windows.Forms.CheckBox()
        Me.chkUSBHubInformation = New System.Windows.Forms.CheckBox()
        Me.chkDriversMicrosoftAndOEM = New System.Windows.Forms.CheckBox()
        Me.chkNetworkAdapters = New System.Windows.Forms.CheckBox()
        Me.chkIPV4NetworkTables = New System.Windows.Forms.CheckBox()
        Me.chkStoragePrinterShares = New System.Windows.Forms.CheckBox()
        Me.chkRunningProcesses = New System.Windows.Forms.CheckBox()
        Me.chkServicesInformation = New System.Windows.Forms.CheckBox()
        Me.chkInstalledApplications = New System.Windows.Forms.CheckBox()
        Me.chkEventErrorLogs = New System.Windows.Forms.CheckBox()
        Me.chkReliabilityRecords = New System.Windows.Forms.CheckBox()
        Me.chkCDDVDInformation = New System.Windows.Forms.CheckBox()
        Me.chkStorageInformation = New System.Windows.Forms.CheckBox()
        Me.chkStorageLogicalToPhysicalMapping = New System.Windows.Forms.CheckBox()
        Me.chkStoragePhysicalInformation = New System.Windows.Forms.CheckBox()
        Me.chkPrinterInformation = New System.Windows.Forms.CheckBox()
        Me.chkPrinterDriversInformation = New System.Windows.Forms.CheckBox()
        Me.chkPrintJobsInformation = New System.Windows.Forms.CheckBox()
        Me.grpEventErrorLogs = New System.Windows.Forms.GroupBox()
        Me.lblNumberOfDaysEventErrorlogs = New System.Windows.Forms.Label()
        Me.nudNumberOfDaysEventErrorlogs = New System.Windows.Forms.NumericUpDown()
        Me.chkEvenLogsErrors = New System.Windows.Forms.CheckBox()
        Me.chkEvenLogsWarnings = New System.Windows.Forms.CheckBox()
        Me.chkEvenLogsInformation = New System.Windows.Forms.CheckBox()
        Me.grpReliabilityRecords = New System.Windows.Forms.GroupBox()
        Me.lblNumberOfDaysReliabilityRecords = New System.Windows.Forms.Label()
        Me.nudNumberOfDaysReliabilityRecords = New System.Windows.Forms.NumericUpDown()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpAutoPopulateOnStartUp.SuspendLayout()
        Me.grpEventErrorLogs.SuspendLayout()
        Me.grpReliabilityRecords.SuspendLayout()
        CType(Me.nudNumberOfDaysEventErrorlogs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNumberOfDaysReliabilityRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkPopulateTabsOnApplicationStartupForStartupOnly
        '
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.AutoSize = True
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.Checked = True
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.Location = New System.Drawing.Point(12, 12)
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.Name = "chkPopulateTabsOnApplicationStartupForStartupOnly"
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.TabIndex = 0
        Me.chkPopulateTabsOnApplicationStartupForStartupOnly.Text = "Populate Tabs on Application Startup for Startup Only"
        '
        'grpAutoPopulateOnStartUp
        '
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkPrintJobsInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkPrinterDriversInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkPrinterInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkStoragePhysicalInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkStorageLogicalToPhysicalMapping)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkStorageInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkCDDVDInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkReliabilityRecords)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkEventErrorLogs)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkInstalledApplications)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkServicesInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkRunningProcesses)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkStoragePrinterShares)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkIPV4NetworkTables)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkNetworkAdapters)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkDriversMicrosoftAndOEM)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkUSBHubInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkUSBControllerInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkMemoryPhysicalInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkAudioDevices)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkMultimediaCodecsInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkVideoInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkBIOSInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkCPUInformation)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkSpecialFolders)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkFileAssociations)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkEnvironmentVariables)
        Me.grpAutoPopulateOnStartUp.Controls.Add(Me.chkStartupCommands)
        Me.grpAutoPopulateOnStartUp.Location = New System.Drawing.Point(12, 40)
        Me.grpAutoPopulateOnStartUp.Name = "grpAutoPopulateOnStartUp"
        Me.grpAutoPopulateOnStartUp.Size = New System.Drawing.Size(536, 352)
        Me.grpAutoPopulateOnStartUp.TabIndex = 1
        Me.grpAutoPopulateOnStartUp.TabStop = False
        Me.grpAutoPopulateOnStartUp.Text = "Populate Tabs on Application Startup"
        '
        'chkStartupCommands
        '
        Me.chkStartupCommands.AutoSize = True
        Me.chkStartupCommands.Checked = True
        Me.chkStartupCommands.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStartupCommands.Location = New System.Drawing.Point(12, 22)
        Me.chkStartupCommands.Name = "chkStartupCommands"
        Me.chkStartupCommands.TabIndex = 0
        Me.chkStartupCommands.Text = "Startup Commands"
        '
        'chkEnvironmentVariables
        '
        Me.chkEnvironmentVariables.AutoSize = True
        Me.chkEnvironmentVariables.Checked = True
        Me.chkEnvironmentVariables.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEnvironmentVariables.Location = New System.Drawing.Point(12, 45)
        Me.chkEnvironmentVariables.Name = "chkEnvironmentVariables"
        Me.chkEnvironmentVariables.TabIndex = 1
        Me.chkEnvironmentVariables.Text = "Environment Variables"
        '
        'chkFileAssociations
        '
        Me.chkFileAssociations.AutoSize = True
        Me.chkFileAssociations.Location = New System.Drawing.Point(12, 68)
        Me.chkFileAssociations.Name = "chkFileAssociations"
        Me.chkFileAssociations.TabIndex = 2
        Me.chkFileAssociations.Text = "File Associations"
        '
        'chkSpecialFolders
        '
        Me.chkSpecialFolders.AutoSize = True
        Me.chkSpecialFolders.Checked = True
        Me.chkSpecialFolders.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSpecialFolders.Location = New System.Drawing.Point(12, 91)
        Me.chkSpecialFolders.Name = "chkSpecialFolders"
        Me.chkSpecialFolders.TabIndex = 3
        Me.chkSpecialFolders.Text = "Special Folders"
        '
        'chkCPUInformation
        '
        Me.chkCPUInformation.AutoSize = True
        Me.chkCPUInformation.Checked = True
        Me.chkCPUInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCPUInformation.Location = New System.Drawing.Point(12, 114)
        Me.chkCPUInformation.Name = "chkCPUInformation"
        Me.chkCPUInformation.TabIndex = 4
        Me.chkCPUInformation.Text = "CPU Information"
        '
        'chkBIOSInformation
        '
        Me.chkBIOSInformation.AutoSize = True
        Me.chkBIOSInformation.Checked = True
        Me.chkBIOSInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBIOSInformation.Location = New System.Drawing.Point(12, 137)
        Me.chkBIOSInformation.Name = "chkBIOSInformation"
        Me.chkBIOSInformation.TabIndex = 5
        Me.chkBIOSInformation.Text = "BIOS Information"
        '
        'chkVideoInformation
        '
        Me.chkVideoInformation.AutoSize = True
        Me.chkVideoInformation.Checked = True
        Me.chkVideoInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVideoInformation.Location = New System.Drawing.Point(12, 160)
        Me.chkVideoInformation.Name = "chkVideoInformation"
        Me.chkVideoInformation.TabIndex = 6
        Me.chkVideoInformation.Text = "Video Information"
        '
        'chkMultimediaCodecsInformation
        '
        Me.chkMultimediaCodecsInformation.AutoSize = True
        Me.chkMultimediaCodecsInformation.Location = New System.Drawing.Point(12, 183)
        Me.chkMultimediaCodecsInformation.Name = "chkMultimediaCodecsInformation"
        Me.chkMultimediaCodecsInformation.TabIndex = 7
        Me.chkMultimediaCodecsInformation.Text = "Multimedia Codecs Information"
        '
        'chkAudioDevices
        '
        Me.chkAudioDevices.AutoSize = True
        Me.chkAudioDevices.Checked = True
        Me.chkAudioDevices.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAudioDevices.Location = New System.Drawing.Point(12, 206)
        Me.chkAudioDevices.Name = "chkAudioDevices"
        Me.chkAudioDevices.TabIndex = 8
        Me.chkAudioDevices.Text = "Audio Devices"
        '
        'chkMemoryPhysicalInformation
        '
        Me.chkMemoryPhysicalInformation.AutoSize = True
        Me.chkMemoryPhysicalInformation.Checked = True
        Me.chkMemoryPhysicalInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMemoryPhysicalInformation.Location = New System.Drawing.Point(12, 229)
        Me.chkMemoryPhysicalInformation.Name = "chkMemoryPhysicalInformation"
        Me.chkMemoryPhysicalInformation.TabIndex = 9
        Me.chkMemoryPhysicalInformation.Text = "Memory Physical Information"
        '
        'chkUSBControllerInformation
        '
        Me.chkUSBControllerInformation.AutoSize = True
        Me.chkUSBControllerInformation.Checked = True
        Me.chkUSBControllerInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUSBControllerInformation.Location = New System.Drawing.Point(12, 252)
        Me.chkUSBControllerInformation.Name = "chkUSBControllerInformation"
        Me.chkUSBControllerInformation.TabIndex = 10
        Me.chkUSBControllerInformation.Text = "USB Controller Information"
        '
        'chkUSBHubInformation
        '
        Me.chkUSBHubInformation.AutoSize = True
        Me.chkUSBHubInformation.Checked = True
        Me.chkUSBHubInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUSBHubInformation.Location = New System.Drawing.Point(12, 275)
        Me.chkUSBHubInformation.Name = "chkUSBHubInformation"
        Me.chkUSBHubInformation.TabIndex = 11
        Me.chkUSBHubInformation.Text = "USB Hub Information"
        '
        'chkDriversMicrosoftAndOEM
        '
        Me.chkDriversMicrosoftAndOEM.AutoSize = True
        Me.chkDriversMicrosoftAndOEM.Location = New System.Drawing.Point(12, 298)
        Me.chkDriversMicrosoftAndOEM.Name = "chkDriversMicrosoftAndOEM"
        Me.chkDriversMicrosoftAndOEM.TabIndex = 12
        Me.chkDriversMicrosoftAndOEM.Text = "Drivers Microsoft and OEM"
        '
        'chkNetworkAdapters
        '
        Me.chkNetworkAdapters.AutoSize = True
        Me.chkNetworkAdapters.Checked = True
        Me.chkNetworkAdapters.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkNetworkAdapters.Location = New System.Drawing.Point(12, 321)
        Me.chkNetworkAdapters.Name = "chkNetworkAdapters"
        Me.chkNetworkAdapters.TabIndex = 13
        Me.chkNetworkAdapters.Text = "Network Adapters"
        '
        'chkIPV4NetworkTables
        '
        Me.chkIPV4NetworkTables.AutoSize = True
        Me.chkIPV4NetworkTables.Checked = True
        Me.chkIPV4NetworkTables.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIPV4NetworkTables.Location = New System.Drawing.Point(276, 22)
        Me.chkIPV4NetworkTables.Name = "chkIPV4NetworkTables"
        Me.chkIPV4NetworkTables.TabIndex = 14
        Me.chkIPV4NetworkTables.Text = "IP V4 Network Tables"
        '
        'chkStoragePrinterShares
        '
        Me.chkStoragePrinterShares.AutoSize = True
        Me.chkStoragePrinterShares.Checked = True
        Me.chkStoragePrinterShares.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStoragePrinterShares.Location = New System.Drawing.Point(276, 45)
        Me.chkStoragePrinterShares.Name = "chkStoragePrinterShares"
        Me.chkStoragePrinterShares.TabIndex = 15
        Me.chkStoragePrinterShares.Text = "Storage / Printer Shares"
        '
        'chkRunningProcesses
        '
        Me.chkRunningProcesses.AutoSize = True
        Me.chkRunningProcesses.Location = New System.Drawing.Point(276, 68)
        Me.chkRunningProcesses.Name = "chkRunningProcesses"
        Me.chkRunningProcesses.TabIndex = 16
        Me.chkRunningProcesses.Text = "Running Processes"
        '
        'chkServicesInformation
        '
        Me.chkServicesInformation.AutoSize = True
        Me.chkServicesInformation.Location = New System.Drawing.Point(276, 91)
        Me.chkServicesInformation.Name = "chkServicesInformation"
        Me.chkServicesInformation.TabIndex = 17
        Me.chkServicesInformation.Text = "Services Information"
        '
        'chkInstalledApplications
        '
        Me.chkInstalledApplications.AutoSize = True
        Me.chkInstalledApplications.Location = New System.Drawing.Point(276, 114)
        Me.chkInstalledApplications.Name = "chkInstalledApplications"
        Me.chkInstalledApplications.TabIndex = 18
        Me.chkInstalledApplications.Text = "Installed Applications"
        '
        'chkEventErrorLogs
        '
        Me.chkEventErrorLogs.AutoSize = True
        Me.chkEventErrorLogs.Location = New System.Drawing.Point(276, 137)
        Me.chkEventErrorLogs.Name = "chkEventErrorLogs"
        Me.chkEventErrorLogs.TabIndex = 19
        Me.chkEventErrorLogs.Text = "Event Error Logs"
        '
        'chkReliabilityRecords
        '
        Me.chkReliabilityRecords.AutoSize = True
        Me.chkReliabilityRecords.Location = New System.Drawing.Point(276, 160)
        Me.chkReliabilityRecords.Name = "chkReliabilityRecords"
        Me.chkReliabilityRecords.TabIndex = 20
        Me.chkReliabilityRecords.Text = "Reliability Records"
        '
        'chkCDDVDInformation
        '
        Me.chkCDDVDInformation.AutoSize = True
        Me.chkCDDVDInformation.Checked = True
        Me.chkCDDVDInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCDDVDInformation.Location = New System.Drawing.Point(276, 183)
        Me.chkCDDVDInformation.Name = "chkCDDVDInformation"
        Me.chkCDDVDInformation.TabIndex = 21
        Me.chkCDDVDInformation.Text = "CD DVD Information"
        '
        'chkStorageInformation
        '
        Me.chkStorageInformation.AutoSize = True
        Me.chkStorageInformation.Checked = True
        Me.chkStorageInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStorageInformation.Location = New System.Drawing.Point(276, 206)
        Me.chkStorageInformation.Name = "chkStorageInformation"
        Me.chkStorageInformation.TabIndex = 22
        Me.chkStorageInformation.Text = "Storage Information"
        '
        'chkStorageLogicalToPhysicalMapping
        '
        Me.chkStorageLogicalToPhysicalMapping.AutoSize = True
        Me.chkStorageLogicalToPhysicalMapping.Checked = True
        Me.chkStorageLogicalToPhysicalMapping.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStorageLogicalToPhysicalMapping.Location = New System.Drawing.Point(276, 229)
        Me.chkStorageLogicalToPhysicalMapping.Name = "chkStorageLogicalToPhysicalMapping"
        Me.chkStorageLogicalToPhysicalMapping.TabIndex = 23
        Me.chkStorageLogicalToPhysicalMapping.Text = "Storage Logical To Physical Mapping"
        '
        'chkStoragePhysicalInformation
        '
        Me.chkStoragePhysicalInformation.AutoSize = True
        Me.chkStoragePhysicalInformation.Checked = True
        Me.chkStoragePhysicalInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStoragePhysicalInformation.Location = New System.Drawing.Point(276, 252)
        Me.chkStoragePhysicalInformation.Name = "chkStoragePhysicalInformation"
        Me.chkStoragePhysicalInformation.TabIndex = 24
        Me.chkStoragePhysicalInformation.Text = "Storage Physical Information"
        '
        'chkPrinterInformation
        '
        Me.chkPrinterInformation.AutoSize = True
        Me.chkPrinterInformation.Checked = True
        Me.chkPrinterInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrinterInformation.Location = New System.Drawing.Point(276, 275)
        Me.chkPrinterInformation.Name = "chkPrinterInformation"
        Me.chkPrinterInformation.TabIndex = 25
        Me.chkPrinterInformation.Text = "Printer Information"
        '
        'chkPrinterDriversInformation
        '
        Me.chkPrinterDriversInformation.AutoSize = True
        Me.chkPrinterDriversInformation.Checked = True
        Me.chkPrinterDriversInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrinterDriversInformation.Location = New System.Drawing.Point(276, 298)
        Me.chkPrinterDriversInformation.Name = "chkPrinterDriversInformation"
        Me.chkPrinterDriversInformation.TabIndex = 26
        Me.chkPrinterDriversInformation.Text = "Printer Drivers Information"
        '
        'chkPrintJobsInformation
        '
        Me.chkPrintJobsInformation.AutoSize = True
        Me.chkPrintJobsInformation.Checked = True
        Me.chkPrintJobsInformation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrintJobsInformation.Location = New System.Drawing.Point(276, 321)
        Me.chkPrintJobsInformation.Name = "chkPrintJobsInformation"
        Me.chkPrintJobsInformation.TabIndex = 27
        Me.chkPrintJobsInformation.Text = "Print Jobs Information"
        '
        'grpEventErrorLogs
        '
        Me.grpEventErrorLogs.Controls.Add(Me.chkEvenLogsInformation)
        Me.grpEventErrorLogs.Controls.Add(Me.chkEvenLogsWarnings)
        Me.grpEventErrorLogs.Controls.Add(Me.chkEvenLogsErrors)
        Me.grpEventErrorLogs.Controls.Add(Me.nudNumberOfDaysEventErrorlogs)
        Me.grpEventErrorLogs.Controls.Add(Me.lblNumberOfDaysEventErrorlogs)
        Me.grpEventErrorLogs.Location = New System.Drawing.Point(12, 400)
        Me.grpEventErrorLogs.Name = "grpEventErrorLogs"
        Me.grpEventErrorLogs.Size = New System.Drawing.Size(536, 80)
        Me.grpEventErrorLogs.TabIndex = 2
        Me.grpEventErrorLogs.TabStop = False
        Me.grpEventErrorLogs.Text = "Event Error Logs"
        '
        'lblNumberOfDaysEventErrorlogs
        '
        Me.lblNumberOfDaysEventErrorlogs.AutoSize = True
        Me.lblNumberOfDaysEventErrorlogs.Location = New System.Drawing.Point(12, 24)
        Me.lblNumberOfDaysEventErrorlogs.Name = "lblNumberOfDaysEventErrorlogs"
        Me.lblNumberOfDaysEventErrorlogs.TabIndex = 0
        Me.lblNumberOfDaysEventErrorlogs.Text = "Number of days:"
        '
        'nudNumberOfDaysEventErrorlogs
        '
        Me.nudNumberOfDaysEventErrorlogs.Location = New System.Drawing.Point(110, 22)
        Me.nudNumberOfDaysEventErrorlogs.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.nudNumberOfDaysEventErrorlogs.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNumberOfDaysEventErrorlogs.Name = "nudNumberOfDaysEventErrorlogs"
        Me.nudNumberOfDaysEventErrorlogs.Size = New System.Drawing.Size(60, 20)
        Me.nudNumberOfDaysEventErrorlogs.TabIndex = 1
        Me.nudNumberOfDaysEventErrorlogs.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'chkEvenLogsErrors
        '
        Me.chkEvenLogsErrors.AutoSize = True
        Me.chkEvenLogsErrors.Checked = True
        Me.chkEvenLogsErrors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEvenLogsErrors.Location = New System.Drawing.Point(12, 52)
        Me.chkEvenLogsErrors.Name = "chkEvenLogsErrors"
        Me.chkEvenLogsErrors.TabIndex = 2
        Me.chkEvenLogsErrors.Text = "Errors"
        '
        'chkEvenLogsWarnings
        '
        Me.chkEvenLogsWarnings.AutoSize = True
        Me.chkEvenLogsWarnings.Checked = True
        Me.chkEvenLogsWarnings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEvenLogsWarnings.Location = New System.Drawing.Point(110, 52)
        Me.chkEvenLogsWarnings.Name = "chkEvenLogsWarnings"
        Me.chkEvenLogsWarnings.TabIndex = 3
        Me.chkEvenLogsWarnings.Text = "Warnings"
        '
        'chkEvenLogsInformation
        '
        Me.chkEvenLogsInformation.AutoSize = True
        Me.chkEvenLogsInformation.Location = New System.Drawing.Point(208, 52)
        Me.chkEvenLogsInformation.Name = "chkEvenLogsInformation"
        Me.chkEvenLogsInformation.TabIndex = 4
        Me.chkEvenLogsInformation.Text = "Information"
        '
        'grpReliabilityRecords
        '
        Me.grpReliabilityRecords.Controls.Add(Me.nudNumberOfDaysReliabilityRecords)
        Me.grpReliabilityRecords.Controls.Add(Me.lblNumberOfDaysReliabilityRecords)
        Me.grpReliabilityRecords.Location = New System.Drawing.Point(12, 488)
        Me.grpReliabilityRecords.Name = "grpReliabilityRecords"
        Me.grpReliabilityRecords.Size = New System.Drawing.Size(536, 54)
        Me.grpReliabilityRecords.TabIndex = 3
        Me.grpReliabilityRecords.TabStop = False
        Me.grpReliabilityRecords.Text = "Reliability Records"
        '
        'lblNumberOfDaysReliabilityRecords
        '
        Me.lblNumberOfDaysReliabilityRecords.AutoSize = True
        Me.lblNumberOfDaysReliabilityRecords.Location = New System.Drawing.Point(12, 24)
        Me.lblNumberOfDaysReliabilityRecords.Name = "lblNumberOfDaysReliabilityRecords"
        Me.lblNumberOfDaysReliabilityRecords.TabIndex = 0
        Me.lblNumberOfDaysReliabilityRecords.Text = "Number of days:"
        '
        'nudNumberOfDaysReliabilityRecords
        '
        Me.nudNumberOfDaysReliabilityRecords.Location = New System.Drawing.Point(110, 22)
        Me.nudNumberOfDaysReliabilityRecords.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.nudNumberOfDaysReliabilityRecords.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNumberOfDaysReliabilityRecords.Name = "nudNumberOfDaysReliabilityRecords"
        Me.nudNumberOfDaysReliabilityRecords.Size = New System.Drawing.Size(60, 20)
        Me.nudNumberOfDaysReliabilityRecords.TabIndex = 1
        Me.nudNumberOfDaysReliabilityRecords.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(392, 554)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(473, 554)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        '
        'frmpreferences
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(560, 589)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpReliabilityRecords)
        Me.Controls.Add(Me.grpEventErrorLogs)
        Me.Controls.Add(Me.grpAutoPopulateOnStartUp)
        Me.Controls.Add(Me.chkPopulateTabsOnApplicationStartupForStartupOnly)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmpreferences"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        Me.grpAutoPopulateOnStartUp.ResumeLayout(False)
        Me.grpAutoPopulateOnStartUp.PerformLayout()
        Me.grpEventErrorLogs.ResumeLayout(False)
        Me.grpEventErrorLogs.PerformLayout()
        Me.grpReliabilityRecords.ResumeLayout(False)
        Me.grpReliabilityRecords.PerformLayout()
        CType(Me.nudNumberOfDaysEventErrorlogs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNumberOfDaysReliabilityRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents chkPopulateTabsOnApplicationStartupForStartupOnly As CheckBox
    Friend WithEvents grpAutoPopulateOnStartUp As GroupBox
    Friend WithEvents chkStartupCommands As CheckBox
    Friend WithEvents chkEnvironmentVariables As CheckBox
    Friend WithEvents chkFileAssociations As CheckBox
    Friend WithEvents chkSpecialFolders As CheckBox
    Friend WithEvents chkCPUInformation As CheckBox
    Friend WithEvents chkBIOSInformation As CheckBox
    Friend WithEvents chkVideoInformation As CheckBox
    Friend WithEvents chkMultimediaCodecsInformation As CheckBox
    Friend WithEvents chkAudioDevices As CheckBox
    Friend WithEvents chkMemoryPhysicalInformation As CheckBox
    Friend WithEvents chkUSBControllerInformation As CheckBox
    Friend WithEvents chkUSBHubInformation As CheckBox
    Friend WithEvents chkDriversMicrosoftAndOEM As CheckBox
    Friend WithEvents chkNetworkAdapters As CheckBox
    Friend WithEvents chkIPV4NetworkTables As CheckBox
    Friend WithEvents chkStoragePrinterShares As CheckBox
    Friend WithEvents chkRunningProcesses As CheckBox
    Friend WithEvents chkServicesInformation As CheckBox
    Friend WithEvents chkInstalledApplications As CheckBox
    Friend WithEvents chkEventErrorLogs As CheckBox
    Friend WithEvents chkReliabilityRecords As CheckBox
    Friend WithEvents chkCDDVDInformation As CheckBox
    Friend WithEvents chkStorageInformation As CheckBox
    Friend WithEvents chkStorageLogicalToPhysicalMapping As CheckBox
    Friend WithEvents chkStoragePhysicalInformation As CheckBox
    Friend WithEvents chkPrinterInformation As CheckBox
    Friend WithEvents chkPrinterDriversInformation As CheckBox
    Friend WithEvents chkPrintJobsInformation As CheckBox
    Friend WithEvents grpEventErrorLogs As GroupBox
    Friend WithEvents lblNumberOfDaysEventErrorlogs As Label
    Friend WithEvents nudNumberOfDaysEventErrorlogs As NumericUpDown
    Friend WithEvents chkEvenLogsErrors As CheckBox
    Friend WithEvents chkEvenLogsWarnings As CheckBox
    Friend WithEvents chkEvenLogsInformation As CheckBox
    Friend WithEvents grpReliabilityRecords As GroupBox
    Friend WithEvents lblNumberOfDaysReliabilityRecords As Label
    Friend WithEvents nudNumberOfDaysReliabilityRecords As NumericUpDown
    Friend WithEvents btnOK As Button
    Friend WithEvents btnCancel As Button
End Class
