' Keeps the Action menu's Cancel, Clear Info, Copy and Populate items in step with the buttons on
' whichever information tab is selected, sends several menu clicks to their tabs or tools, and
' prepares the form when it loads. Each EnableMnuAction method reads the selected tab's Name and
' copies the Enabled state of that tab's matching button onto one menu item, so the menu offers
' only what the tab's own buttons currently allow. Form_Load applies branding, records the start
' time and logging path, shows a splash screen, clears all tabs and gathers computer system
' information. It then writes start-up guidance onto the Application Status tab and shows the
' form. All four mirroring methods and Form_Load use On Error GoTo with Resume Next, so a
' statement that fails is skipped rather than ending the method.
Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same mirroring for Cancel, from the current tab's own Cancel button.
    ''' </summary>
    Private Sub EnableMnuActionCancel()
        ' Any runtime error in the body jumps to Error_Routine, whose Resume Next continues with
        ' the statement after the failing one, so this method never raises an error to its caller.
        On Error GoTo Error_Routine

        ' Tabs are matched by their Name string, not by reference, so each tab in the control
        ' needs a distinct Name, and the first Case whose Name equals the selected one wins. For
        ' example, if the Audio Devices tab is selected while its Cancel button is disabled, the
        ' menu item is set to False.
        Select Case tabCtlInformation.SelectedTab.Name
            Case tabAudioDevices.Name
                mnuActionCancel.Enabled = btnCancelAudioDevices.Enabled
            Case tabCDDVDInformation.Name
                mnuActionCancel.Enabled = btnCancelCDDVDInformation.Enabled
            Case tabDriversMicrosoft.Name
                mnuActionCancel.Enabled = btnCancelDriversMicrosoft.Enabled
            Case tabDriversOEM.Name
                mnuActionCancel.Enabled = btnCancelDriversOEM.Enabled
            Case tabEnvironmentalVariablesSystem.Name
                mnuActionCancel.Enabled = btnCancelEnvironmentalVariablesSystem.Enabled
            Case tabEnvironmentalVariablesUser.Name
                mnuActionCancel.Enabled = btnCancelEnvironmentalVariablesUser.Enabled
            Case tabFileAssociations.Name
                mnuActionCancel.Enabled = btnCancelFileAssociations.Enabled
            Case tabSpecialFolders.Name
                mnuActionCancel.Enabled = btnCancelSpecialFolders.Enabled
            Case tabEventErrorLogs.Name
                mnuActionCancel.Enabled = btnCancelEventErrorLogs.Enabled
            Case tabInstalledApplications.Name
                mnuActionCancel.Enabled = btnCancelInstalledApplications.Enabled
            Case tabIPV4NetworkTables.Name
                mnuActionCancel.Enabled = btnCancelIPV4NetworkTables.Enabled
            Case tabMemoryPhysicalInformation.Name
                ' The tab and button names differ here: tabMemoryPhysicalInformation pairs with
                ' btnCancelMemoryPhysical, as the printer drivers and print jobs tabs also pair
                ' with shorter button names.
                mnuActionCancel.Enabled = btnCancelMemoryPhysical.Enabled
            Case tabNetworkAdapters.Name
                mnuActionCancel.Enabled = btnCancelNetworkAdapters.Enabled
            Case tabPrinterDriversInformation.Name
                mnuActionCancel.Enabled = btnCancelPrinterDrivers.Enabled
            Case tabPrinterInformation.Name
                mnuActionCancel.Enabled = btnCancelPrinterInformation.Enabled
            Case tabPrinterShares.Name
                mnuActionCancel.Enabled = btnCancelPrinterShares.Enabled
            Case tabPrintJobsInformation.Name
                mnuActionCancel.Enabled = btnCancelPrintJobs.Enabled
            Case tabRunningProcesses.Name
                mnuActionCancel.Enabled = btnCancelRunningProcesses.Enabled
            Case tabReliabilityRecords.Name
                mnuActionCancel.Enabled = btnCancelReliabilityRecords.Enabled
            Case tabServicesInformation.Name
                mnuActionCancel.Enabled = btnCancelServicesInformation.Enabled
            Case tabStartupCommands.Name
                mnuActionCancel.Enabled = btnCancelStartupCommands.Enabled
            Case tabStorageInformation.Name
                mnuActionCancel.Enabled = btnCancelStorageInformation.Enabled
            Case tabStorageLogicalToPhysicalMapping.Name
                mnuActionCancel.Enabled = btnCancelStorageLogicalToPhysicalMapping.Enabled
            Case tabStoragePhysicalInformation.Name
                mnuActionCancel.Enabled = btnCancelStoragePhysicalInformation.Enabled
            Case tabStorageShares.Name
                mnuActionCancel.Enabled = btnCancelStorageShares.Enabled
            ' Tabs without a Cancel button, such as CPU, BIOS, Video, Multimedia Codecs and the USB
            ' tabs, disable the menu item.
            Case Else
                ' The System Information and Application Status tabs also land here, because
                ' neither has a Case in this list.
                mnuActionCancel.Enabled = False
        End Select

        ' Exit Sub stops normal flow from falling into the error label below.
        Exit Sub

Error_Routine:
        Resume Next
    End Sub

    ''' <summary>
    ''' Mirrors each tab's Clear Info button onto mnuActionClearInfo in the same way as the Cancel
    ''' method. This list also covers the CPU, BIOS, Video, Multimedia Codecs and both USB tabs,
    ''' which have Clear Info buttons but no Cancel button.
    ''' </summary>
    Private Sub EnableMnuActionClearInfo()
        ' Errors are swallowed in the same way as in the Cancel method, so a failing lookup leaves
        ' the menu item's Enabled state as the steps before it left it.
        On Error GoTo Error_Routine

        Select Case tabCtlInformation.SelectedTab.Name
            Case tabAudioDevices.Name
                mnuActionClearInfo.Enabled = btnClearInfoAudioDevices.Enabled
            Case tabCDDVDInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoCDDVDInformation.Enabled
            Case tabDriversMicrosoft.Name
                mnuActionClearInfo.Enabled = btnClearInfoDriversMicrosoft.Enabled
            Case tabDriversOEM.Name
                mnuActionClearInfo.Enabled = btnClearInfoDriversOEM.Enabled
            Case tabEnvironmentalVariablesSystem.Name
                mnuActionClearInfo.Enabled = btnClearInfoEnvironmentalVariablesSystem.Enabled
            Case tabEnvironmentalVariablesUser.Name
                mnuActionClearInfo.Enabled = btnClearInfoEnvironmentalVariablesUser.Enabled
            Case tabFileAssociations.Name
                mnuActionClearInfo.Enabled = btnClearInfoFileAssociations.Enabled
            Case tabSpecialFolders.Name
                mnuActionClearInfo.Enabled = btnClearInfoSpecialFolders.Enabled
            Case tabEventErrorLogs.Name
                mnuActionClearInfo.Enabled = btnClearInfoEventErrorLogs.Enabled
            Case tabInstalledApplications.Name
                mnuActionClearInfo.Enabled = btnClearInfoInstalledApplications.Enabled
            Case tabIPV4NetworkTables.Name
                mnuActionClearInfo.Enabled = btnClearInfoIPV4NetworkTables.Enabled
            Case tabMemoryPhysicalInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoMemoryPhysical.Enabled
            Case tabNetworkAdapters.Name
                mnuActionClearInfo.Enabled = btnClearInfoNetworkAdapters.Enabled
            Case tabPrinterDriversInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoPrinterDrivers.Enabled
            Case tabPrinterInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoPrinterInformation.Enabled
            Case tabPrinterShares.Name
                mnuActionClearInfo.Enabled = btnClearInfoPrinterShares.Enabled
            Case tabPrintJobsInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoPrintJobs.Enabled
            Case tabRunningProcesses.Name
                mnuActionClearInfo.Enabled = btnClearInfoRunningProcesses.Enabled
            Case tabReliabilityRecords.Name
                mnuActionClearInfo.Enabled = btnClearInfoReliabilityRecords.Enabled
            Case tabServicesInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoServicesInformation.Enabled
            Case tabStartupCommands.Name
                mnuActionClearInfo.Enabled = btnClearInfoStartupCommands.Enabled
            Case tabStorageInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoStorageInformation.Enabled
            Case tabStorageLogicalToPhysicalMapping.Name
                mnuActionClearInfo.Enabled = btnClearInfoStorageLogicalToPhysicalMapping.Enabled
            Case tabStoragePhysicalInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoStoragePhysicalInformation.Enabled
            Case tabStorageShares.Name
                mnuActionClearInfo.Enabled = btnClearInfoStorageShares.Enabled
            Case tabCPUInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoCPUInformation.Enabled
            Case tabBIOSInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoBiosInformation.Enabled
            Case tabVideoInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoVideoInformation.Enabled
            Case tabMultimediaCodecsInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoMultimediaCodecsInformation.Enabled
            Case tabUSBControllerInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoUSBControllerInformation.Enabled
            Case tabUSBHubInformation.Name
                mnuActionClearInfo.Enabled = btnClearInfoUSBHubInformation.Enabled
            ' System Information and Application Status have no Case here, so Clear Info is turned
            ' off whenever either is selected.
            Case Else
                mnuActionClearInfo.Enabled = False
        End Select

        Exit Sub

Error_Routine:
        Resume Next
    End Sub


    ''' <summary>
    ''' Copy mirroring works like the other three methods, but this list alone also covers the
    ''' System Information tab. Copy can therefore stay enabled there while Clear Info and Populate
    ''' are turned off.
    ''' </summary>
    Private Sub EnableMnuActionCopy()
        On Error GoTo Error_Routine

        Select Case tabCtlInformation.SelectedTab.Name
            Case tabAudioDevices.Name
                mnuActionCopy.Enabled = btnCopyAudioDevices.Enabled
            Case tabCDDVDInformation.Name
                mnuActionCopy.Enabled = btnCopyCDDVDInformation.Enabled
            Case tabDriversMicrosoft.Name
                mnuActionCopy.Enabled = btnCopyDriversMicrosoft.Enabled
            Case tabDriversOEM.Name
                mnuActionCopy.Enabled = btnCopyDriversOEM.Enabled
            Case tabEnvironmentalVariablesSystem.Name
                mnuActionCopy.Enabled = btnCopyEnvironmentalVariablesSystem.Enabled
            Case tabEnvironmentalVariablesUser.Name
                mnuActionCopy.Enabled = btnCopyEnvironmentalVariablesUser.Enabled
            Case tabFileAssociations.Name
                mnuActionCopy.Enabled = btnCopyFileAssociations.Enabled
            Case tabSpecialFolders.Name
                mnuActionCopy.Enabled = btnCopySpecialFolders.Enabled
            Case tabEventErrorLogs.Name
                mnuActionCopy.Enabled = btnCopyEventErrorLogs.Enabled
            Case tabInstalledApplications.Name
                mnuActionCopy.Enabled = btnCopyInstalledApplications.Enabled
            Case tabIPV4NetworkTables.Name
                mnuActionCopy.Enabled = btnCopyIPV4NetworkTables.Enabled
            Case tabMemoryPhysicalInformation.Name
                mnuActionCopy.Enabled = btnCopyMemoryPhysical.Enabled
            Case tabNetworkAdapters.Name
                mnuActionCopy.Enabled = btnCopyNetworkAdapters.Enabled
            Case tabPrinterDriversInformation.Name
                mnuActionCopy.Enabled = btnCopyPrinterDrivers.Enabled
            Case tabPrinterInformation.Name
                mnuActionCopy.Enabled = btnCopyPrinterInformation.Enabled
            Case tabPrinterShares.Name
                mnuActionCopy.Enabled = btnCopyPrinterShares.Enabled
            Case tabPrintJobsInformation.Name
                mnuActionCopy.Enabled = btnCopyPrintJobs.Enabled
            Case tabRunningProcesses.Name
                mnuActionCopy.Enabled = btnCopyRunningProcesses.Enabled
            Case tabReliabilityRecords.Name
                mnuActionCopy.Enabled = btnCopyReliabilityRecords.Enabled
            Case tabServicesInformation.Name
                mnuActionCopy.Enabled = btnCopyServicesInformation.Enabled
            Case tabStartupCommands.Name
                mnuActionCopy.Enabled = btnCopyStartupCommands.Enabled
            Case tabStorageInformation.Name
                mnuActionCopy.Enabled = btnCopyStorageInformation.Enabled
            Case tabStorageLogicalToPhysicalMapping.Name
                mnuActionCopy.Enabled = btnCopyStorageLogicalToPhysicalMapping.Enabled
            Case tabStoragePhysicalInformation.Name
                mnuActionCopy.Enabled = btnCopyStoragePhysicalInformation.Enabled
            Case tabStorageShares.Name
                mnuActionCopy.Enabled = btnCopyStorageShares.Enabled
            ' Among the four mirroring methods, System Information appears only in the Copy list.
            Case tabSystemInformation.Name
                mnuActionCopy.Enabled = btnCopySystemInformation.Enabled
            Case tabCPUInformation.Name
                mnuActionCopy.Enabled = btnCopyCPUInformation.Enabled
            Case tabBIOSInformation.Name
                mnuActionCopy.Enabled = btnCopyBiosInformation.Enabled
            Case tabVideoInformation.Name
                mnuActionCopy.Enabled = btnCopyVideoInformation.Enabled
            Case tabMultimediaCodecsInformation.Name
                mnuActionCopy.Enabled = btnCopyMultimediaCodecsInformation.Enabled
            Case tabUSBControllerInformation.Name
                mnuActionCopy.Enabled = btnCopyUSBControllerInformation.Enabled
            Case tabUSBHubInformation.Name
                mnuActionCopy.Enabled = btnCopyUSBHubInformation.Enabled
            ' Reached on the Application Status tab and on any tab added to the control without a
            ' matching Case here.
            Case Else
                mnuActionCopy.Enabled = False
        End Select

        Exit Sub

Error_Routine:
        Resume Next
    End Sub

    ''' <summary>
    ''' Populate mirroring covers the same tabs as Clear Info, including CPU, BIOS, Video,
    ''' Multimedia Codecs and the USB tabs, but not System Information.
    ''' </summary>
    Private Sub EnableMnuActionPopulate()
        On Error GoTo Error_Routine

        ' As in the other mirroring methods, a tab added to the form needs its own Case here, or
        ' Populate stays disabled whenever that tab is selected.
        Select Case tabCtlInformation.SelectedTab.Name
            Case tabAudioDevices.Name
                mnuActionPopulate.Enabled = btnPopulateAudioDevices.Enabled
            Case tabCDDVDInformation.Name
                mnuActionPopulate.Enabled = btnPopulateCDDVDInformation.Enabled
            Case tabDriversMicrosoft.Name
                mnuActionPopulate.Enabled = btnPopulateDriversMicrosoft.Enabled
            Case tabDriversOEM.Name
                mnuActionPopulate.Enabled = btnPopulateDriversOEM.Enabled
            Case tabEnvironmentalVariablesSystem.Name
                mnuActionPopulate.Enabled = btnPopulateEnvironmentalVariablesSystem.Enabled
            Case tabEnvironmentalVariablesUser.Name
                mnuActionPopulate.Enabled = btnPopulateEnvironmentalVariablesUser.Enabled
            Case tabFileAssociations.Name
                mnuActionPopulate.Enabled = btnPopulateFileAssociations.Enabled
            Case tabSpecialFolders.Name
                mnuActionPopulate.Enabled = btnPopulateSpecialFolders.Enabled
            Case tabEventErrorLogs.Name
                mnuActionPopulate.Enabled = btnPopulateEventErrorLogs.Enabled
            Case tabInstalledApplications.Name
                mnuActionPopulate.Enabled = btnPopulateInstalledApplications.Enabled
            Case tabIPV4NetworkTables.Name
                mnuActionPopulate.Enabled = btnPopulateIPV4NetworkTables.Enabled
            Case tabMemoryPhysicalInformation.Name
                mnuActionPopulate.Enabled = btnPopulateMemoryPhysical.Enabled
            Case tabNetworkAdapters.Name
                mnuActionPopulate.Enabled = btnPopulateNetworkAdapters.Enabled
            Case tabPrinterDriversInformation.Name
                mnuActionPopulate.Enabled = btnPopulatePrinterDrivers.Enabled
            Case tabPrinterInformation.Name
                mnuActionPopulate.Enabled = btnPopulatePrinterInformation.Enabled
            Case tabPrinterShares.Name
                mnuActionPopulate.Enabled = btnPopulatePrinterShares.Enabled
            Case tabPrintJobsInformation.Name
                mnuActionPopulate.Enabled = btnPopulatePrintJobs.Enabled
            Case tabRunningProcesses.Name
                mnuActionPopulate.Enabled = btnPopulateRunningProcesses.Enabled
            Case tabReliabilityRecords.Name
                mnuActionPopulate.Enabled = btnPopulateReliabilityRecords.Enabled
            Case tabServicesInformation.Name
                mnuActionPopulate.Enabled = btnPopulateServicesInformation.Enabled
            Case tabStartupCommands.Name
                mnuActionPopulate.Enabled = btnPopulateStartupCommands.Enabled
            Case tabStorageInformation.Name
                mnuActionPopulate.Enabled = btnPopulateStorageInformation.Enabled
            Case tabStorageLogicalToPhysicalMapping.Name
                mnuActionPopulate.Enabled = btnPopulateStorageLogicalToPhysicalMapping.Enabled
            Case tabStoragePhysicalInformation.Name
                mnuActionPopulate.Enabled = btnPopulateStoragePhysicalInformation.Enabled
            Case tabStorageShares.Name
                mnuActionPopulate.Enabled = btnPopulateStorageShares.Enabled
            Case tabCPUInformation.Name
                mnuActionPopulate.Enabled = btnPopulateCPUInformation.Enabled
            Case tabBIOSInformation.Name
                mnuActionPopulate.Enabled = btnPopulateBIOSInformation.Enabled
            Case tabVideoInformation.Name
                mnuActionPopulate.Enabled = btnPopulateVideoInformation.Enabled
            Case tabMultimediaCodecsInformation.Name
                mnuActionPopulate.Enabled = btnPopulateMultimediaCodecsInformation.Enabled
            Case tabUSBControllerInformation.Name
                mnuActionPopulate.Enabled = btnPopulateUSBControllerInformation.Enabled
            Case tabUSBHubInformation.Name
                mnuActionPopulate.Enabled = btnPopulateUSBHubInformation.Enabled
            Case Else
                mnuActionPopulate.Enabled = False
        End Select

        Exit Sub

Error_Routine:
        Resume Next
    End Sub


    ''' <summary>
    ''' Menu shortcut to the system environment variables tab; SelectTab changes the selected tab
    ''' just as clicking its header would.
    ''' </summary>
    Private Sub EnvirVariablesSystem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuInformationTabsEnvironmentalSettingsEnvirVariablesSystem.Click
        tabCtlInformation.SelectTab(tabEnvironmentalVariablesSystem)
    End Sub

    ''' <summary>
    ''' Menu shortcut to the user environment variables tab.
    ''' </summary>
    Private Sub EnvirVariablesUser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuInformationTabsEnvironmentalSettingsEnvirVariablesUser.Click
        tabCtlInformation.SelectTab(tabEnvironmentalVariablesUser)
    End Sub

    ''' <summary>
    ''' Menu shortcut to the event error logs tab under the Windows Logs menu.
    ''' </summary>
    Private Sub EventErrorLogs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuInformationTabsWindowsLogsEventErrorLogs.Click
        tabCtlInformation.SelectTab(tabEventErrorLogs)
    End Sub

    ''' <summary>
    ''' This handler only connects the Tools menu item to RunExplorer, which does the work.
    ''' </summary>
    Private Sub Explorer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsApplicationsExplorer.Click
        RunExplorer()
    End Sub

    ''' <summary>
    ''' Runs once when the form loads. With Resume Next handling, a step that fails is skipped and
    ''' loading carries on with the next one, so a missing branding resource or a failed lookup does
    ''' not stop start-up.
    ''' </summary>
    Private Sub Form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error GoTo Error_Routine

        ' The same branding icon serves both the window and the notification area icon.
        Me.Icon = My.Resources.Branding_Resources.Branding_Icon
        Me.NotifyIcon.Icon = My.Resources.Branding_Resources.Branding_Icon
        Me.picLogoPicture.Image = My.Resources.Branding_Resources.Branding_Header
        Me.picProcessing.Image = My.Resources.Branding_Resources.Branding_Animation

        ' The Help website item is shown only when the branding supplies non-empty menu text, so
        ' no blank entry appears in the Help menu.
        If My.Resources.Branding_Resources.Branding_Website_Menu_Text <> "" Then
            Me.mnuHelpWebsite.Text = My.Resources.Branding_Resources.Branding_Website_Menu_Text
            Me.mnuHelpWebsite.Visible = True
        Else
            Me.mnuHelpWebsite.Visible = False
        End If

        ' Captures the launch time once, before any information gathering begins.
        ApplicationLaunchtime = Now
        ' The year in the label is fixed text; only the company branding string and the product
        ' version vary.
        Me.lblInstallerVerion.Text = "Copyright © " & strCompanyBranding & " 2023 - V" & Application.ProductVersion

        ' Logging starts at the default path. The menu entry that follows only displays that path
        ' and is disabled, so it cannot be clicked.
        LoggingPathInUse = LoggingFilePath
        mnuOptionsDefaultLoggingPathIs.Text = "Default Logging Path is: " & LoggingFilePath
        mnuOptionsDefaultLoggingPathIs.Enabled = False

        ' Development-only items are hidden unless blnDevelopment is True.
        If blnDevelopment = False Then
            HideDevelopmentItems()
        End If

        ' The splash timer and splash form are started before the slow work that follows.
        Me.TimerSplashScreen.Enabled = True
        frmSplashScreen.Show()

        ' DoEvents lets pending window messages run, so the splash screen can paint before the UI
        ' thread becomes busy with the calls below.
        System.Windows.Forms.Application.DoEvents()

        ' The Clear All Tabs handler is called directly with Nothing for sender and e, resetting
        ' every tab without a menu click. This works only while that handler uses neither
        ' argument.
        mnuActionClearAllTabs_Click(Nothing, Nothing)
        tabCtlInformation.SelectTab(tabApplicationStatus)

        ' Computer system information is gathered on the UI thread during Load, before the form is
        ' made visible further down.
        Call GetComputerSystemInformation()

        ' The logged-on user name is stored upper-cased.
        strLoggedOnUserName = UCase(LoggedOnUserName())

        ' The status tab is selected again after the information gathering, so it is the tab on
        ' screen when the form appears.
        tabCtlInformation.SelectTab(tabApplicationStatus)
        ' Each line appends to the label's existing text instead of replacing it, so anything
        ' already on the label stays ahead of this guidance.
        lblApplicationStatus.Text = lblApplicationStatus.Text & "Click 'Run Assessment' to generate new Assessment Information."
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & vbNewLine & "Or you can click 'Open Results File' to review a previously generated assessment."
        ' The run of blank lines splits the guidance into separate blocks on the label.
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine & vbNewLine
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & vbNewLine & "General information tabs are populated with information " & vbNewLine & "when the application starts." & vbNewLine
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & "Click 'Actions - Populate / Refresh Tabs' to generate information on all tabs." & vbNewLine
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & "Running the Assessment Is Not required To populate the tabs."
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & vbNewLine & vbNewLine & "You can Select tabs Using the 'Information Tabs' menu,"
        lblApplicationStatus.Text = lblApplicationStatus.Text & vbNewLine & "scrolling though the tabs or use the 'Dashboard' (Ctl-Atl-H)."

        ' Setting Visible and calling Show make the form appear from inside its own Load handler.
        Me.Visible = True
        MyBase.Show()
        ' Column reordering in the data grids is unlocked only after the form has been shown and
        ' the start-up information loaded.
        Call UnlockDataGridColumnReOrder()

        Exit Sub

' Resume Next returns to the statement after the one that failed, so Form_Load never passes an
' error on to its caller.
Error_Routine:
        Resume Next
    End Sub
End Class
