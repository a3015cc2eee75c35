' Gathers a snapshot of the local machine and writes it into labels, list controls and data grids
' on the assessment form, then works out which Office 2013 or 2016 build, bitness and language are
' present. GetComputerSystemInformation first reads the summary values from the WMI helper, WMI
' searchers, DNS, the C: drive and the registry. It then walks a fixed series of tab sections,
' each of which calls a gathering routine that fills a list and copies a non-empty list into its
' matching grid. Whether a section runs depends on StartUpGetComputerSystemInformationScanComplete
' and on the per-tab auto-populate preferences, and that flag is set True only at the end of a
' pass. The progress bar advances through numbered steps out of 40, and an On Error handler lets
' the pass continue past any failing statement.
Imports System.IO
Imports System.Management
Imports System.Net
Imports Microsoft.Win32

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one pass that updates form controls directly, so it must be called on the UI thread.
    ''' Besides the labels, it sets form fields such as InstalledOfficeVersion, DeterminedLanguage,
    ''' the Office bitness flags, strDisplayLanguage and ApplicationRunFromFolder, and these keep
    ''' their values between calls.
    ''' </summary>
    Private Sub GetComputerSystemInformation()
        ' Every runtime error from here on is routed to errHandler at the end of the method.
        On Error GoTo errHandler
        Dim strDeterminedLanguage As String = ""
        Dim strRegistryBitness32Bit As String = ""
        Dim strRegistryBitness64Bit As String = ""
        Dim strOffice2013VersionWow6432Node As String = ""
        Dim strRegistryBitness32Bit2 As String = ""
        ' Holds the Office 16.0 bitness after three registry locations are checked in order. It
        ' stays empty when none of them has a value, and then the 16.0 version lookup is skipped.
        Dim strFinalRegistryBitness As String = ""
        Dim strCurrentDirectory As String

        ' Supplies the boot and install dates, model, Windows directory, OS version, domain and
        ' processor figures used below.
        Dim myWMI As New WMI
        Dim StorageDrive As DriveInfo

        ' i indexes the host's address list and j holds its count.
        Dim i, j As Short

        Dim strVideoCardName As String
        Dim strBitVersion As String
        Dim intRAM As Integer

        ' Denominator for the progress bar. Each section sets intProgress to its own step, and the
        ' bar shows intProgress / 40 * 100, so step 40 means 100.
        Dim intProgressValue = 40
        ' The status label starts with this heading, gains one line as each section begins, and is
        ' cleared once the pass ends.
        lblApplicationStatus.Text = "Loading Tabs information. . . . ." & vbNewLine
        picProcessing.Enabled = True

        pgProgress.Value = 0
        lblApplicationStatus.Text = lblApplicationStatus.Text & "System Information" & vbNewLine


        ' Together with the assignment to True at the end of the pass, this decides how many tab
        ' sections run. If the startup-only box is checked, the flag stays True after the first
        ' complete pass, so every later call fills every tab. If it is unchecked, each call clears
        ' the flag, so only tabs whose auto-populate preference is checked are filled.
        If frmpreferences.chkPopulateTabsOnApplicationStartupForStartupOnly.Checked = False Then
            'only rescan when not a startup startup only
            StartUpGetComputerSystemInformationScanComplete = False

        End If

        'Gets Computer System Information

        With myWMI
            ' ManagementDateTimeConverter turns the WMI DMTF date string into a local DateTime for
            ' display.
            lblLastRebootDate.Text = "Computer Last Restart Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsBootDate)

            ' DateValue(Now()) is today at midnight, so the difference counts whole days from the
            ' boot moment to the start of today. A boot 3.5 days before that midnight gives
            ' Int(3.5) = 3 and a red warning. A boot late yesterday gives the Int of a fraction,
            ' which is 0, so no warning appears.
            If Int(DateValue(Now()).ToOADate - ManagementDateTimeConverter.ToDateTime(.WindowsBootDate).ToOADate) > 0 Then
                lblLastRebootDate.ForeColor = Color.Red
                lblLastRebootDate.Text = lblLastRebootDate.Text & " - This Computer has not been restarted in the last " & Int(DateValue(Now()).ToOADate - ManagementDateTimeConverter.ToDateTime(.WindowsBootDate).ToOADate) & " day(s)."
            End If

            lblOSInstallDate.Text = "Operating System Installation Date: " & ManagementDateTimeConverter.ToDateTime(.WindowsInstallDate)


            ' Trim strips any padding carried in the WMI string values.
            lblComputerModel.Text = "Computer Model: " & Trim(.Manufacturer) & " - " & Trim(.Model) & " - " & Trim(.SystemType)
            lblWindowsDirectory.Text = "Windows Directory: " & Trim(.WindowsDirectory)


        End With

        ' Reports the bitness of the operating system, not of this process.
        If Environment.Is64BitOperatingSystem = False Then
            strBitVersion = "32-bit"
        Else
            strBitVersion = "64-bit"
        End If
        lblComputerLanguage.Text = "Operating System UI Language: " & System.Globalization.CultureInfo.CurrentCulture.DisplayName
        ' The OS name comes from My.Computer.Info, while the version number comes from the WMI
        ' helper, and the bitness decided above is appended.
        lblWindowsVersion.Text = "Operating System Version: " & My.Computer.Info.OSFullName & " - " & myWMI.OSVersion & " - " & strBitVersion

        lblCurrentDateTime.Text = "Current Date/Time: " & DateTime.Now.ToLongDateString & "  " & DateTime.Now.ToLongTimeString


        Dim processorSearcher As New ManagementObjectSearcher("Select * from Win32_Processor")
        Dim processorCollection As ManagementObjectCollection = processorSearcher.[Get]()

        ' Emptied first, so a second scan shows each processor once, each on a line of its own.
        lblProcessor.Text = ""
        ' Each Win32_Processor instance adds one line with its own name. The clock speed and core
        ' counts come from myWMI rather than from processorInfo.
        For Each processorInfo As ManagementObject In processorCollection
            If lblProcessor.Text <> "" Then lblProcessor.Text = lblProcessor.Text & vbNewLine
            lblProcessor.Text = lblProcessor.Text & "Processor: " & processorInfo("name") & " - " & "Running at: " & myWMI.ProcessorMaxClockSpeed & " Mhz" & " - " & "(Cores: " & myWMI.ProcessorNumberOfCores & " / Logical: " & myWMI.ProcessorNumberOfLogicalProcessors & ")"
        Next
        ' The collection and searcher are disposed once the loop has read every processor name.
        processorCollection.Dispose()
        processorSearcher.Dispose()
        processorSearcher = Nothing

        Dim objSearcher_Bios As New ManagementObjectSearcher("Select * from Win32_BIOS")
        Dim colItems_Bios As ManagementObjectCollection
        Dim strBIOSVersion As String = ""
        colItems_Bios = objSearcher_Bios.Get()

        ' When there are several BIOS instances, each one overwrites the label, so the last one
        ' returned is shown. With none, the label keeps its earlier text.
        For Each objItem_Bios As ManagementObject In colItems_Bios
            strBIOSVersion = "BIOS Version: " & objItem_Bios("Version") & " - " & FormatDate2(objItem_Bios("ReleaseDate")) & " - " & objItem_Bios("SMBIOSBIOSVersion")

            lblBiosVersion.Text = strBIOSVersion
        Next


        ' Dividing the byte count twice by 1024 gives MB, and CInt rounds to a whole number, so
        ' 17,179,869,184 bytes shows as 16384MB.
        intRAM = CInt(My.Computer.Info.TotalPhysicalMemory / 1024 / 1024)
        lblInstalledRAM.Text = "Memory: " & intRAM.ToString() & "MB RAM"

        Dim objVidCSearcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_VideoController")
        strVideoCardName = ""


        ' Only the last controller's name survives the loop. With no controller, the name stays
        ' empty and the label shows just its prefix.
        For Each aVideoController As ManagementObject In objVidCSearcher.Get()
            strVideoCardName = aVideoController.GetPropertyValue("Name").ToString()

        Next

        lblComputerVideoAdapter.Text = "Computer Display Info: " & strVideoCardName


        Dim intScreenWidth, intScreenHeight As Integer

        ' Only the primary screen is measured, so further monitors are not reported.
        intScreenWidth = Screen.PrimaryScreen.Bounds.Width

        intScreenHeight = Screen.PrimaryScreen.Bounds.Height

        lblDisplayResolution.Text = "Screen Resolution: " & intScreenWidth & " X " & intScreenHeight

        'this portion is used to determine the location that the application is running from

        strCurrentDirectory = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

        strCurrentDirectory = Microsoft.VisualBasic.Right(strCurrentDirectory, Len(strCurrentDirectory) - 6)

        ' Stored in a form field, so the folder outlives this call.
        ApplicationRunFromFolder = strCurrentDirectory

        'Now the actual operation begins

        strCurrentUser = UCase(Environment.UserName)
        ' The user name is kept upper-cased in strCurrentUser, and the domain comes from the WMI
        ' helper.
        lblCurrentUser.Text = "Current User: " & strCurrentUser & " - " & "(Domain: " & myWMI.Domain & ")"

        strHostName = Environment.GetEnvironmentVariable("COMPUTERNAME")
        lblComputerName.Text = "Computer Name: " & strHostName

        strIPAddress = ""

        j = Dns.GetHostByName(strHostName).AddressList.Count()

        For i = 0 To j - 1
            If i = 0 Then
                strIPAddress = Dns.GetHostByName(strHostName).AddressList(i).ToString
            Else
                strIPAddress = strIPAddress & "; " & Dns.GetHostByName(strHostName).AddressList(i).ToString
            End If

        Next

        lblIPAddress.Text = "IP Address: " & strIPAddress

        StorageDrive = My.Computer.FileSystem.GetDriveInfo("C:\")

        ' Dividing free bytes by 1024 three times gives GB, and the N0 format rounds that to a
        ' whole number with group separators.
        lblCDriveSpace.Text = "C: Drive free space: " & (StorageDrive.TotalFreeSpace / 1024 / 1024 / 1024).ToString("N0") & " GB"
        ' Captured before any warning is appended, so strFreeCDriveSpace holds only the size text.
        strFreeCDriveSpace = lblCDriveSpace.Text

        ' The test uses the unrounded value. So 4.6 GB free displays as 5 GB yet still turns red
        ' with the warning, while 5.2 GB also displays as 5 GB but stays in the normal colour.
        If StorageDrive.TotalFreeSpace / 1024 / 1024 / 1024 < 5 Then
            lblCDriveSpace.ForeColor = Color.Red
            lblCDriveSpace.Text = lblCDriveSpace.Text & " - It is suggested that you remove some files from your C: drive before starting the update."

        Else
            ' Resetting the colour matters on a later pass, when an earlier low-space warning may
            ' have left the label red.
            lblCDriveSpace.ForeColor = System.Drawing.SystemColors.ControlText
        End If

        lblOSProductID.Text = "Product ID: " & GetOSProductId()
        lblOSProductKey.Text = "Product Key: " & GetOSProductKey()

        Dim intProgress = 1


        ' CInt rounds half to even, so step 1 gives 1 / 40 * 100 = 2.5 and a bar value of 2. Later
        ' sections assign the Double directly, which converts the same way, so step 11 gives 27.5
        ' and shows 28.
        pgProgress.Value = CInt((intProgress / intProgressValue) * 100)
        'Gets Startup Commands Information
        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Startup Commands") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Startup Commands Information" & vbNewLine

            ' The grid copy below reads lstStartupCommands, so this call has to fill it first.
            Call GetStartUpCommandsToLog(False)


            ' An empty list is not copied, so the grid keeps whatever an earlier pass put there.
            If lstStartupCommands.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstStartupCommands, dtaStartupCommands)
            End If

            intProgress = 8
            pgProgress.Value = intProgress / intProgressValue * 100

        End If


        ' System and user variables share one preference and one progress step.
        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Environment Variables") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Environment Variables Information (System)" & vbNewLine

            Call GetEnvironmentVariablesInformationSystem(False)

            If lstEnvironmentalVariablesSystem.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstEnvironmentalVariablesSystem, dtaEnvironmentalVariablesSystem)
            End If

            lblApplicationStatus.Text = lblApplicationStatus.Text & "Environment Variables Information (User)" & vbNewLine

            Call GetEnvironmentVariablesInformationUser(False)

            If lstEnvironmentalVariablesUser.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstEnvironmentalVariablesUser, dtaEnvironmentalVariablesUser)
            End If

            intProgress = 10
            pgProgress.Value = intProgress / intProgressValue * 100

        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("File Associations") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "File Associations Information" & vbNewLine

            Call GetFileAssociationsToLog(False)

            If lstFileAssociations.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstFileAssociations, dtaFileAssociations)
            End If

            intProgress = 11
            pgProgress.Value = intProgress / intProgressValue * 100
        End If


        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Special Folders") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Special Folders Information" & vbNewLine

            Call GetSpecialFoldersToLog(False)

            If lstSpecialFolders.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstSpecialFolders, dtaSpecialFolders)

            End If

            intProgress = 12
            pgProgress.Value = intProgress / intProgressValue * 100
        End If


        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("CPU Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "CPU Information" & vbNewLine
            ' The tab's button handler is called directly with Nothing for both sender and event
            ' arguments, so these handlers must not use either. The CPU, BIOS, video, codec and
            ' USB sections all work this way.
            Call btnPopulateCPUInformation_Click(Nothing, Nothing)

            If lstCPUInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstCPUInformation, dtaCPUInformation)
            End If

            intProgress = 15
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("BIOS Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "BIOS Information" & vbNewLine
            ' Unlike the other sections, no list is copied into a grid here.
            Call btnPopulateBIOSInformation_Click(Nothing, Nothing)

            intProgress = 16
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Video Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Video Information" & vbNewLine
            Call btnPopulateVideoInformation_Click(Nothing, Nothing)

            If lstVideoInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstVideoInformation, dtaVideoInformation)
            End If

            intProgress = 17
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Multimedia Codecs Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Multimedia Codecs Information" & vbNewLine
            Call btnPopulateMultimediaCodecsInformation_Click(Nothing, Nothing)

            If lstMultimediaCodecsInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstMultimediaCodecsInformation, dtaMultimediaCodecsInformation)
            End If

            intProgress = 18
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Audio Devices") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Audio Devices Information" & vbNewLine

            Call GetAudioDevicesToLog(False)

            If lstAudioDevices.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstAudioDevices, dtaAudioDevices)
            End If


            intProgress = 19
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Memory Physical Information") = True Then

            lblApplicationStatus.Text = lblApplicationStatus.Text & "Physical Memory Information" & vbNewLine
            Call GetMemoryPhysicalInformationToLog(False)

            If lstMemoryPhysical.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstMemoryPhysical, dtaMemoryPhysical)
            End If


            intProgress = 20
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("USB Controller Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "USB Controller Information" & vbNewLine

            Call btnPopulateUSBControllerInformation_Click(Nothing, Nothing)

            If lstUSBControllerInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstUSBControllerInformation, dtaUSBControllerInformation)
            End If


            intProgress = 21
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("USB Hub Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "USB Hub Information" & vbNewLine

            Call btnPopulateUSBHubInformation_Click(Nothing, Nothing)

            If lstUSBHubInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstUSBHubInformation, dtaUSBHubInformation)
            End If


            intProgress = 22
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        ' This single preference covers two gathering routines, so the bar advances twice, to
        ' steps 23 and 24.
        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Drivers Microsoft and OEM") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Drivers (Microsoft) Information" & vbNewLine
            Call GetDriversToLogMicrosoft(False)

            If lstDriversMicrosoft.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstDriversMicrosoft, dtaDriversMicrosoft)
            End If

            intProgress = 23
            pgProgress.Value = intProgress / intProgressValue * 100

            lblApplicationStatus.Text = lblApplicationStatus.Text & "Drivers (OEM) Information" & vbNewLine
            Call GetDriversOEMToLog(False)

            If lstDriversOEM.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstDriversOEM, dtaDriversOEM)
            End If

            intProgress = 24
            pgProgress.Value = intProgress / intProgressValue * 100

        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Network Adapters") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Network Adapter Configuration Information" & vbNewLine

            Call GetNetworkAdapterConfigurationToLog(False)

            If lstNetworkAdapters.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstNetworkAdapters, dtaNetworkAdapters)
            End If


            intProgress = 25
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("IP V4 Network Tables") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "IP V4 Route Table Information" & vbNewLine

            Call GetIP4RouteTableToLog(False)

            If lstIPV4NetworkTables.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstIPV4NetworkTables, dtaIPV4NetworkTables)
            End If

            intProgress = 26
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        ' Folder and printer shares are gathered under one preference and one step.
        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Storage / Printer Shares") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Folder Share Information" & vbNewLine

            Call GetLocalShareInformationStorage(False)


            If lstStorageShares.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstStorageShares, dtaStorageShares)
            End If

            lblApplicationStatus.Text = lblApplicationStatus.Text & "Printer Share Information" & vbNewLine

            Call GetLocalShareInformationPrinter(False)


            If lstPrinterShares.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstPrinterShares, dtaPrinterShares)
            End If

            intProgress = 27
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Running Processes") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Running Processes Information" & vbNewLine

            Call GetRunningProcessesToLog(False)

            If lstRunningProcesses.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstRunningProcesses, dtaRunningProcesses)

            End If

            intProgress = 28
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Services Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Services Information" & vbNewLine

            Call GetServicesInformationToLog(False)

            If lstServicesInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstServicesInformation, dtaServicesInformation)
            End If

            intProgress = 29
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Installed Applications") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Installed Applications Information" & vbNewLine

            ' These two calls run in this order to feed the installed applications list before it
            ' is copied to the grid, and only the second takes the False argument.
            Call GetInstalledAppsToLog()
            Call OutPutInstalledAppsToLogs(False)

            If lstInstalledApplications.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstInstalledApplications, dtaInstalledApplications)
            End If

            intProgress = 30
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Event Error Logs") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Event Error Information" & vbNewLine

            Call GetEventErrorInformationToLog(False)

            If lstEventErrorLogs.Items.Count <> 0 Then

                CopyInformationIntoDataGrid(lstEventErrorLogs, dtaEventErrorLogs)


            End If

            intProgress = 31
            pgProgress.Value = intProgress / intProgressValue * 100
        End If


        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Reliability Records") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Reliability Records Information" & vbNewLine

            Call GetReliabilityRecordsInformationToLog(False)

            If lstReliabilityRecords.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstReliabilityRecords, dtaReliabilityRecords)
            End If

            intProgress = 32
            pgProgress.Value = intProgress / intProgressValue * 100
        End If


        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("CD DVD Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "CD / DVD Information" & vbNewLine

            Call GetCDDVDInformationToLog(False)

            If lstCDDVDInformation.Items.Count <> 0 Then

                CopyInformationIntoDataGrid(lstCDDVDInformation, dtaCDDVDInformation)
            End If

            intProgress = 33
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Storage Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Storage Information" & vbNewLine

            Call GetStorageInformationToLog(False)

            If lstStorageInformation.Items.Count <> 0 Then

                CopyInformationIntoDataGrid(lstStorageInformation, dtaStorageInformation)
            End If

            intProgress = 34
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Storage Logical To Physical Mapping") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Storage Logical To Physical Mapping Information" & vbNewLine

            Call GetStorageLogicalToPhysicalMappingInformationToLog(False)

            If lstStorageLogicalToPhysicalMapping.Items.Count <> 0 Then

                CopyInformationIntoDataGrid(lstStorageLogicalToPhysicalMapping, dtaStorageLogicalToPhysicalMapping)
            End If

            intProgress = 35
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Storage Physical Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Storage Physical Information" & vbNewLine

            Call GetStoragePhysicalInformationToLog(False)

            If lstStoragePhysicalInformation.Items.Count <> 0 Then

                CopyInformationIntoDataGrid(lstStoragePhysicalInformation, dtaStoragePhysicalInformation)
            End If

            intProgress = 36
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Printer Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Printer Information" & vbNewLine

            Call GetPrinterInformationToLog(False)

            If lstPrinterInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstPrinterInformation, dtaPrinterInformation)
            End If

            intProgress = 37
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Printer Drivers Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Printer Drivers Information" & vbNewLine
            Call GetPrinterDriversInformationToLog(False)

            If lstPrinterDrivers.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstPrinterDrivers, dtaPrinterDrivers)

            End If

            intProgress = 38
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        If StartUpGetComputerSystemInformationScanComplete = True Or frmpreferences.IsAutoPopulateOnStartUpChecked("Print Jobs Information") = True Then
            lblApplicationStatus.Text = lblApplicationStatus.Text & "Print Jobs Information" & vbNewLine
            Call GetPrintJobsInformationToLog(False)

            If lstPrintJobsInformation.Items.Count <> 0 Then
                CopyInformationIntoDataGrid(lstPrintJobsInformation, dtaPrintJobsInformation)
            End If

            intProgress = 39
            pgProgress.Value = intProgress / intProgressValue * 100
        End If

        ' The Office part runs on every pass, whatever the flag and preferences say.
        lblApplicationStatus.Text = lblApplicationStatus.Text & "Office Version Information" & vbNewLine

        ' Registry.GetValue returns the "" default when the value is missing and Nothing when the
        ' key is missing. CStr and the string comparisons below treat both cases as "".
        Dim strOffice15UILanguage As String = CStr(Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\15.0\Common\LanguageResources", "UILanguage", ""))


        ' The 15.0 UILanguage value is a numeric locale identifier that is mapped to a culture
        ' name. Any other value, including none, falls back to en-us.
        Select Case strOffice15UILanguage
            Case "1043"
                strDeterminedLanguage = "nl-nl"
            Case "1033"
                strDeterminedLanguage = "en-us"
            Case "1036"
                strDeterminedLanguage = "fr-fr"
            Case "1031"
                strDeterminedLanguage = "de-de"
            Case "1040"
                strDeterminedLanguage = "it-it"
            Case "1046"
                strDeterminedLanguage = "pt-br"
            Case "1049"
                strDeterminedLanguage = "ru-ru"
            Case Else
                strDeterminedLanguage = "en-us"
        End Select

        ' This 16.0 lookup replaces the 15.0 result, unless the 16.0 value is missing.
        Dim strOffice16UILanguage As String = CStr(Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\16.0\Common\LanguageResources", "UILanguage", ""))

        ' If 15.0 holds 1036 and there is no 16.0 value, the result stays fr-fr. If 16.0 holds
        ' 1049, the result is ru-ru whatever 15.0 held. If 16.0 holds an unlisted code, the result
        ' is en-us.
        Select Case strOffice16UILanguage
            Case "1043"
                strDeterminedLanguage = "nl-nl"
            Case "1033"
                strDeterminedLanguage = "en-us"
            Case "1036"
                strDeterminedLanguage = "fr-fr"
            Case "1031"
                strDeterminedLanguage = "de-de"
            Case "1040"
                strDeterminedLanguage = "it-it"
            Case "1046"
                strDeterminedLanguage = "pt-br"
            Case "1049"
                strDeterminedLanguage = "ru-ru"
            Case ""
                ' No Office 16.0 language: the 15.0 one stands.
            Case Else
                strDeterminedLanguage = "en-us"
        End Select

        ' DeterminedLanguage keeps the detected language. The force flags below change only the
        ' local copy, which later picks the display language.
        DeterminedLanguage = strDeterminedLanguage

        ' The flags are applied in order, so the last one set wins: ForceEnglish and
        ' ForcePortuguese together give pt-br.
        If ForceEnglish = True Then strDeterminedLanguage = "en-us"
        If ForceFrench = True Then strDeterminedLanguage = "fr-fr"
        If ForcePortuguese = True Then strDeterminedLanguage = "pt-br"

        ' The Office 15.0 Outlook bitness is read both from the Wow6432Node key and from the
        ' ClickToRun virtual registry.
        strRegistryBitness32Bit = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Microsoft\Office\15.0\Outlook", "Bitness", ""))
        strRegistryBitness64Bit = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Office\15.0\ClickToRun\REGISTRY\MACHINE\Software\Microsoft\Office\15.0\Outlook", "Bitness", ""))

        ' After this merge, strRegistryBitness32Bit holds whichever of the two values is
        ' non-empty. When both are set, the Wow6432Node value is kept even if they differ.
        If strRegistryBitness32Bit <> strRegistryBitness64Bit Then
            If strRegistryBitness32Bit <> "" And strRegistryBitness64Bit = "" Then
                strRegistryBitness32Bit = strRegistryBitness32Bit
            End If

            If strRegistryBitness64Bit <> "" And strRegistryBitness32Bit = "" Then
                strRegistryBitness32Bit = strRegistryBitness64Bit
            End If
        End If

        ' Office 15.0 details are read only when a bitness was found.
        If strRegistryBitness32Bit <> "" Then

            ' LastProduct is taken from the ClickToRun path first, and the Wow6432Node value below
            ' fills in only when that one is empty.
            Office2013VersionInstalled = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Office\15.0\ClickToRun\REGISTRY\MACHINE\Software\Wow6432Node\Microsoft\Office\15.0\Common\ProductVersion\", "LastProduct", ""))


            strOffice2013VersionWow6432Node = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Microsoft\Office\15.0\Common\ProductVersion\", "LastProduct", ""))

            If Office2013VersionInstalled <> strOffice2013VersionWow6432Node Then
                If Office2013VersionInstalled <> "" And strOffice2013VersionWow6432Node = "" Then
                    Office2013VersionInstalled = Office2013VersionInstalled
                End If

                If strOffice2013VersionWow6432Node <> "" And Office2013VersionInstalled = "" Then
                    Office2013VersionInstalled = strOffice2013VersionWow6432Node
                End If
            End If

            If Office2013VersionInstalled <> "" Then
                ' Built from the product, bitness, raw 15.0 locale number and detected culture
                ' name, ending like " - x86 - 1036 - fr-fr". DeterminedLanguage already reflects
                ' the 16.0 value when one exists.
                InstalledOfficeVersion = Office2013VersionInstalled & " - " & strRegistryBitness32Bit & " - " & strOffice15UILanguage & " - " & DeterminedLanguage
            End If

            ' Only the exact strings x86 and x64 change the flags, so any other bitness leaves
            ' them as they were.
            If strRegistryBitness32Bit = "x86" Then
                Office32BitInstalled = True
                Office64BitInstalled = False
            End If

            If strRegistryBitness32Bit = "x64" Then
                Office32BitInstalled = False
                Office64BitInstalled = True
            End If

        End If

        ' The Office 16.0 bitness is looked up in three places.
        strRegistryBitness32Bit = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Microsoft\Office\16.0\Outlook", "Bitness", ""))
        strRegistryBitness64Bit = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Office\16.0\ClickToRun\REGISTRY\MACHINE\Software\Microsoft\Office\16.0\Outlook", "Bitness", ""))
        strRegistryBitness32Bit2 = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Office\16.0\Outlook", "Bitness", ""))

        ' Later checks overwrite earlier ones, so the precedence is the plain 16.0 key, then
        ' ClickToRun, then Wow6432Node. For example, Wow6432Node "x86" together with plain "x64"
        ' gives x64.
        If strRegistryBitness32Bit <> "" Then
            strFinalRegistryBitness = strRegistryBitness32Bit
        End If

        If strRegistryBitness64Bit <> "" Then
            strFinalRegistryBitness = strRegistryBitness64Bit
        End If

        If strRegistryBitness32Bit2 <> "" Then
            strFinalRegistryBitness = strRegistryBitness32Bit2
        End If

        If strFinalRegistryBitness <> "" Then

            ' Only this ClickToRun path is read for 16.0, and a non-empty result replaces any 15.0
            ' description built above.
            Office2016VersionInstalled = CStr(Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Office\ClickToRun\REGISTRY\MACHINE\Software\Wow6432Node\Microsoft\Office\16.0\Common\ProductVersion\", "LastProduct", ""))
            If Office2016VersionInstalled <> "" Then
                ' Here the culture name is upper-cased and the raw locale number is the 16.0 one,
                ' so the text ends like " - x64 - 1033 - EN-US".
                InstalledOfficeVersion = Office2016VersionInstalled & " - " & strFinalRegistryBitness & " - " & strOffice16UILanguage & " - " & UCase(DeterminedLanguage)
            End If

            ' These flags are assigned after the 15.0 checks, so the 16.0 bitness decides them
            ' when both versions are found.
            If strFinalRegistryBitness = "x86" Then
                Office32BitInstalled = True
                Office64BitInstalled = False
            End If

            If strFinalRegistryBitness = "x64" Then
                Office32BitInstalled = False
                Office64BitInstalled = True
            End If
        End If

        ' InstalledOfficeVersion is assigned only when a version is found, so a value from an
        ' earlier pass remains on a later pass. This message appears only when nothing has been
        ' set.
        If InstalledOfficeVersion = "" Then
            InstalledOfficeVersion = "Microsoft Office 365 - 2013 / 2016 is not detected as being on this computer."
        End If

        lblOfficeVersion.Text = "Office Version Installed: " & InstalledOfficeVersion


        strCurrentDirectory = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)

        strCurrentDirectory = Microsoft.VisualBasic.Right(strCurrentDirectory, Len(strCurrentDirectory) - 6)


        'set the language.

        If strDisplayLanguage = "" Then
            Select Case strDeterminedLanguage
                Case "en-us"
                    strDisplayLanguage = "English"
                Case "fr-fr"
                    strDisplayLanguage = "French"
                Case "pt-br"
                    strDisplayLanguage = "Portuguese"
                Case Else
                    strDisplayLanguage = "English"
            End Select
        End If

        ' Step 40 of 40 fills the bar to 100.
        intProgress = 40
        pgProgress.Value = CInt((intProgress / intProgressValue) * 100)
        lblApplicationStatus.Text = ""
        picProcessing.Enabled = False
        ' Marks the pass as complete, which is what the section tests see on the next call.
        StartUpGetComputerSystemInformationScanComplete = True
        ' DoEvents processes pending window messages so the cleared status and full bar are
        ' painted before the method returns.
        Application.DoEvents()

        Exit Sub
' Resume Next continues with the statement after the one that raised the error. A failed WMI, DNS
' or registry read therefore leaves its label unchanged, and the remaining sections and the Office
' lookup still run.
errHandler:

        Resume Next

    End Sub

End Class
