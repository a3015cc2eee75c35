' Keeps the main assessment window's controls in step with its state, launches system tools from
' the toolbar and menus, switches the dashboard list's view, and runs an incremental search over
' the report text. TimerBackgroundTasks_Tick does most of the work: on every tick it reads flags
' held elsewhere in the class (UpdateProcessIsRunning, CustomLoggingFilePath,
' UserSelectedLoggingPath), the fill state of each information list and the state of the main
' buttons, and sets menu items, buttons and labels to match. Other code therefore only needs to
' set the button states and fill or clear the lists; the matching menu items and Clear/Copy
' buttons follow on the next tick. The toolbar and menu handlers each forward to one Run method,
' and many handle a toolbar button and a menu item through a single Handles clause.
Imports System.IO
Imports Microsoft.Win32
Imports System.Management
Imports System.Security
Imports System.Windows.Forms
Imports System.Threading
Imports HWND = System.IntPtr

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

#Region "Controls"

    ''' <summary>
    ''' Shows in lblCurrentLine the line of the report the caret is on, counted from 1.
    ''' </summary>
    Private Sub rtbShowResults_Click(sender As Object, e As EventArgs) Handles rtbShowResults.Click, rtbShowResults.TextChanged
        ' The handler also listens to TextChanged, so the label is refreshed when the report text
        ' is replaced, not only when the user clicks. GetLineFromCharIndex counts lines from 0,
        ' hence the +1: a caret anywhere in the first line shows "Current Line: 1".
        lblCurrentLine.Text = "Current Line: " & (rtbShowResults.GetLineFromCharIndex(rtbShowResults.SelectionStart) + 1)
    End Sub

    ''' <summary>
    ''' Polls rather than reacts: every value set here is worked out again from current state, so a
    ''' missed tick loses nothing and the next tick brings the controls back in line. intGraphScale
    ''' is a local, so it starts from 0 on every tick and no value carries over between ticks.
    ''' </summary>
    Private Sub TimerBackgroundTasks_Tick(sender As Object, e As EventArgs) Handles TimerBackgroundTasks.Tick
        ' Any statement that throws is skipped, and execution goes on with the next one, so a
        ' failure in one control update does not stop the updates after it.
        On Error Resume Next
        Dim intGraphScale As Integer

        ' Refresh invalidates and repaints the progress bar, and Update flushes any paint still
        ' pending, so its current value is drawn even while other work keeps the window busy.
        pgProgress.Refresh()
        pgProgress.Update()

        ' Rewritten on every tick, so the clock advances once per timer interval. Both parts are
        ' formatted with the current culture's long date and long time patterns.
        lblCurrentDateTime.Text = "Current Date/Time: " & System.DateTime.Now.ToLongDateString & "  " & System.DateTime.Now.ToLongTimeString

        ' The multi-line tabs menu item stays disabled for as long as UpdateProcessIsRunning is
        ' True, and it is enabled again on the first tick after the flag turns False.
        If UpdateProcessIsRunning = True Then
            mnuMultiLineTabs.Enabled = False
            Application.DoEvents()
        Else
            mnuMultiLineTabs.Enabled = True
            Application.DoEvents()
        End If

        ' Each Actions menu item copies the enabled state of its matching button. Display Results
        ' copies the button's caption as well, so the menu text changes whenever the button text
        ' does. Both Refresh Tabs controls follow btnRunAssessment.
        mnuActionsDisplayResults.Enabled = btnDisplayResults.Enabled
        mnuActionsDisplayResults.Text = btnDisplayResults.Text
        mnuActionsRunAssessment.Enabled = btnRunAssessment.Enabled
        mnuActionsOpenResultsFile.Enabled = btnOpenPreviousResultsFile.Enabled
        mnuActionsRefreshTabs.Enabled = btnRunAssessment.Enabled
        btnRefreshTabs.Enabled = btnRunAssessment.Enabled

        ' The context menu's restore item, and ToolStripMenuItem5 with it, are shown only while
        ' the window is minimized, and they are hidden again on the first tick after it is
        ' restored.
        If Me.WindowState = FormWindowState.Minimized Then
            ToolStripMenuItem5.Visible = True
            mnuContextMenuRestoreApplicationWindow.Visible = True
        Else
            ToolStripMenuItem5.Visible = False
            mnuContextMenuRestoreApplicationWindow.Visible = False
        End If

        ' When a custom logging path is active, its menu item is shown but disabled, so it works
        ' only as a label that displays the path. The reset option appears only in this case.
        If CustomLoggingFilePath = True Then
            mnuOptionsAlternateLoggingPathInUse.Text = "Alternate Logging Path In Use: " & UserSelectedLoggingPath
            mnuOptionsAlternateLoggingPathInUse.Visible = True
            mnuOptionsAlternateLoggingPathInUse.Enabled = False
            mnuOptionsResetLoggingPathToDefault.Visible = True
        Else
            mnuOptionsAlternateLoggingPathInUse.Visible = False
            mnuOptionsResetLoggingPathToDefault.Visible = False
        End If

        ' Each information list has a Clear and a Copy button. Both are enabled only while the
        ' list holds at least one item, and both are disabled as soon as it is emptied. The blocks
        ' below repeat this pattern, one per list, so a new list needs its own block here before
        ' its buttons follow its contents.
        If lstStartupCommands.Items.Count <> 0 Then
            btnClearInfoStartupCommands.Enabled = True
            btnCopyStartupCommands.Enabled = True
        Else
            btnClearInfoStartupCommands.Enabled = False
            btnCopyStartupCommands.Enabled = False
        End If

        If lstInstalledApplications.Items.Count <> 0 Then
            btnClearInfoInstalledApplications.Enabled = True
            btnCopyInstalledApplications.Enabled = True
        Else
            btnClearInfoInstalledApplications.Enabled = False
            btnCopyInstalledApplications.Enabled = False
        End If

        If lstRunningProcesses.Items.Count <> 0 Then
            btnClearInfoRunningProcesses.Enabled = True
            btnCopyRunningProcesses.Enabled = True
        Else
            btnClearInfoRunningProcesses.Enabled = False
            btnCopyRunningProcesses.Enabled = False
        End If

        If lstServicesInformation.Items.Count <> 0 Then
            btnClearInfoServicesInformation.Enabled = True
            btnCopyServicesInformation.Enabled = True
        Else
            btnClearInfoServicesInformation.Enabled = False
            btnCopyServicesInformation.Enabled = False
        End If

        If lstEnvironmentalVariablesSystem.Items.Count <> 0 Then
            btnClearInfoEnvironmentalVariablesSystem.Enabled = True
            btnCopyEnvironmentalVariablesSystem.Enabled = True
        Else
            btnClearInfoEnvironmentalVariablesSystem.Enabled = False
            btnCopyEnvironmentalVariablesSystem.Enabled = False
        End If

        If lstEnvironmentalVariablesUser.Items.Count <> 0 Then
            btnClearInfoEnvironmentalVariablesUser.Enabled = True
            btnCopyEnvironmentalVariablesUser.Enabled = True
        Else
            btnClearInfoEnvironmentalVariablesUser.Enabled = False
            btnCopyEnvironmentalVariablesUser.Enabled = False
        End If

        If lstFileAssociations.Items.Count <> 0 Then
            btnClearInfoFileAssociations.Enabled = True
            btnCopyFileAssociations.Enabled = True
        Else
            btnClearInfoFileAssociations.Enabled = False
            btnCopyFileAssociations.Enabled = False
        End If

        If lstSpecialFolders.Items.Count <> 0 Then
            btnClearInfoSpecialFolders.Enabled = True
            btnCopySpecialFolders.Enabled = True
        Else
            btnClearInfoSpecialFolders.Enabled = False
            btnCopySpecialFolders.Enabled = False
        End If

        If lstStorageShares.Items.Count <> 0 Then
            btnClearInfoStorageShares.Enabled = True
            btnCopyStorageShares.Enabled = True
        Else
            btnClearInfoStorageShares.Enabled = False
            btnCopyStorageShares.Enabled = False
        End If

        If lstPrinterShares.Items.Count <> 0 Then
            btnClearInfoPrinterShares.Enabled = True
            btnCopyPrinterShares.Enabled = True
        Else
            btnClearInfoPrinterShares.Enabled = False
            btnCopyPrinterShares.Enabled = False
        End If

        If lstAudioDevices.Items.Count <> 0 Then
            btnClearInfoAudioDevices.Enabled = True
            btnCopyAudioDevices.Enabled = True
        Else
            btnClearInfoAudioDevices.Enabled = False
            btnCopyAudioDevices.Enabled = False
        End If

        If lstDriversMicrosoft.Items.Count <> 0 Then
            btnClearInfoDriversMicrosoft.Enabled = True
            btnCopyDriversMicrosoft.Enabled = True
        Else
            btnClearInfoDriversMicrosoft.Enabled = False
            btnCopyDriversMicrosoft.Enabled = False
        End If

        If lstDriversOEM.Items.Count <> 0 Then
            btnClearInfoDriversOEM.Enabled = True
            btnCopyDriversOEM.Enabled = True
        Else
            btnClearInfoDriversOEM.Enabled = False
            btnCopyDriversOEM.Enabled = False
        End If

        If lstEventErrorLogs.Items.Count <> 0 Then
            btnClearInfoEventErrorLogs.Enabled = True
            btnCopyEventErrorLogs.Enabled = True
        Else
            btnClearInfoEventErrorLogs.Enabled = False
            btnCopyEventErrorLogs.Enabled = False
        End If

        If lstReliabilityRecords.Items.Count <> 0 Then
            btnClearInfoReliabilityRecords.Enabled = True
            btnCopyReliabilityRecords.Enabled = True
        Else
            btnClearInfoReliabilityRecords.Enabled = False
            btnCopyReliabilityRecords.Enabled = False
        End If

        If lstNetworkAdapters.Items.Count <> 0 Then
            btnClearInfoNetworkAdapters.Enabled = True
            btnCopyNetworkAdapters.Enabled = True
        Else
            btnClearInfoNetworkAdapters.Enabled = False
            btnCopyNetworkAdapters.Enabled = False
        End If

        If lstIPV4NetworkTables.Items.Count <> 0 Then
            btnClearInfoIPV4NetworkTables.Enabled = True
            btnCopyIPV4NetworkTables.Enabled = True
        Else
            btnClearInfoIPV4NetworkTables.Enabled = False
            btnCopyIPV4NetworkTables.Enabled = False
        End If

        If lstMemoryPhysical.Items.Count <> 0 Then
            btnClearInfoMemoryPhysical.Enabled = True
            btnCopyMemoryPhysical.Enabled = True
        Else
            btnClearInfoMemoryPhysical.Enabled = False
            btnCopyMemoryPhysical.Enabled = False
        End If

        If lstCDDVDInformation.Items.Count <> 0 Then
            btnClearInfoCDDVDInformation.Enabled = True
            btnCopyCDDVDInformation.Enabled = True
        Else
            btnClearInfoCDDVDInformation.Enabled = False
            btnCopyCDDVDInformation.Enabled = False
        End If

        If lstStorageInformation.Items.Count <> 0 Then
            btnClearInfoStorageInformation.Enabled = True
            btnCopyStorageInformation.Enabled = True
        Else
            btnClearInfoStorageInformation.Enabled = False
            btnCopyStorageInformation.Enabled = False
        End If

        If lstStorageLogicalToPhysicalMapping.Items.Count <> 0 Then
            btnClearInfoStorageLogicalToPhysicalMapping.Enabled = True
            btnCopyStorageLogicalToPhysicalMapping.Enabled = True
        Else
            btnClearInfoStorageLogicalToPhysicalMapping.Enabled = False
            btnCopyStorageLogicalToPhysicalMapping.Enabled = False
        End If

        If lstStoragePhysicalInformation.Items.Count <> 0 Then
            btnClearInfoStoragePhysicalInformation.Enabled = True
            btnCopyStoragePhysicalInformation.Enabled = True
        Else
            btnClearInfoStoragePhysicalInformation.Enabled = False
            btnCopyStoragePhysicalInformation.Enabled = False
        End If

        If lstPrinterInformation.Items.Count <> 0 Then
            btnClearInfoPrinterInformation.Enabled = True
            btnCopyPrinterInformation.Enabled = True
        Else
            btnClearInfoPrinterInformation.Enabled = False
            btnCopyPrinterInformation.Enabled = False
        End If

        If lstPrinterDrivers.Items.Count <> 0 Then
            btnClearInfoPrinterDrivers.Enabled = True
            btnCopyPrinterDrivers.Enabled = True
        Else
            btnClearInfoPrinterDrivers.Enabled = False
            btnCopyPrinterDrivers.Enabled = False
        End If

        ' The list is named PrintJobsInformation, but its buttons are named only PrintJobs.
        If lstPrintJobsInformation.Items.Count <> 0 Then
            btnClearInfoPrintJobs.Enabled = True
            btnCopyPrintJobs.Enabled = True
        Else
            btnClearInfoPrintJobs.Enabled = False
            btnCopyPrintJobs.Enabled = False
        End If

        If lstCPUInformation.Items.Count <> 0 Then
            btnClearInfoCPUInformation.Enabled = True
            btnCopyCPUInformation.Enabled = True
        Else
            btnClearInfoCPUInformation.Enabled = False
            btnCopyCPUInformation.Enabled = False
        End If

        ' Here the button names spell the word as Bios, while the list name uses BIOS.
        If lstBIOSInformation.Items.Count <> 0 Then
            btnClearInfoBiosInformation.Enabled = True
            btnCopyBiosInformation.Enabled = True
        Else
            btnClearInfoBiosInformation.Enabled = False
            btnCopyBiosInformation.Enabled = False
        End If
        ' The same pairing continues for the video, codec and USB lists down to the graph code.
        If lstVideoInformation.Items.Count <> 0 Then
            btnClearInfoVideoInformation.Enabled = True
            btnCopyVideoInformation.Enabled = True
        Else
            btnClearInfoVideoInformation.Enabled = False
            btnCopyVideoInformation.Enabled = False
        End If

        If lstMultimediaCodecsInformation.Items.Count <> 0 Then
            btnClearInfoMultimediaCodecsInformation.Enabled = True
            btnCopyMultimediaCodecsInformation.Enabled = True
        Else
            btnClearInfoMultimediaCodecsInformation.Enabled = False
            btnCopyMultimediaCodecsInformation.Enabled = False
        End If

        If lstUSBControllerInformation.Items.Count <> 0 Then
            btnClearInfoUSBControllerInformation.Enabled = True
            btnCopyUSBControllerInformation.Enabled = True
        Else
            btnClearInfoUSBControllerInformation.Enabled = False
            btnCopyUSBControllerInformation.Enabled = False
        End If

        If lstUSBHubInformation.Items.Count <> 0 Then
            btnClearInfoUSBHubInformation.Enabled = True
            btnCopyUSBHubInformation.Enabled = True
        Else
            btnClearInfoUSBHubInformation.Enabled = False
            btnCopyUSBHubInformation.Enabled = False
        End If

        Select Case trkbarGraphUpdateSpeed.Value
            Case 1
                ' Each step divides the graph width, so a wider picture box covers more time. At a
                ' width of 600, positions 1 to 4 give 300, 150, 60 and 30. CInt rounds halves to
                ' even, so a width of 601 at position 1 gives 300. A trackbar value outside 1 to 4
                ' matches no case, and the scale stays at 0 on this tick.
                intGraphScale = CInt(picCPUUsage.Width / 2)
            Case 2
                intGraphScale = CInt(picCPUUsage.Width / 4)
            Case 3
                intGraphScale = CInt(picCPUUsage.Width / 10)
            Case 4
                intGraphScale = CInt(picCPUUsage.Width / 20)
        End Select

        ' Turns the scale in seconds into the label text. 30 gives "30 sec"; 150 gives Int(2.5) =
        ' 2 and 150 Mod 60 = 30, so "2 min 30 sec"; 300 gives "5 min 0 sec". Int drops the
        ' fraction, and Mod supplies the remaining seconds.
        Select Case intGraphScale
            Case Is < 60
                lblGraphingScale.Text = intGraphScale.ToString & " sec"
            Case Else
                lblGraphingScale.Text = Int(intGraphScale / 60).ToString & " min " & (intGraphScale Mod 60).ToString & " sec"
        End Select

        ' These run after every button above has been set for this tick.
        EnableMnuActionCopy()
        EnableMnuActionClearInfo()
        EnableMnuActionCancel()
        EnableMnuActionPopulate()

        ' Pumps the message queue so that all the changes made on this tick are painted before the
        ' handler returns.
        System.Windows.Forms.Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Closes the splash form on the first tick and then stops the timer, so the splash stays up
    ''' for one timer interval and this handler runs only once.
    ''' </summary>
    Private Sub TimerSplashScreen_Tick(sender As System.Object, e As System.EventArgs) Handles TimerSplashScreen.Tick

        frmSplashScreen.Close()

        TimerSplashScreen.Enabled = False

    End Sub

    ''' <summary>
    ''' Each dashboard view button sets the list's View and then pumps messages so that the new
    ''' layout is drawn at once.
    ''' </summary>
    Private Sub tlbarDashboardViewDetails_Click(sender As Object, e As EventArgs) Handles tlbarDashboardViewDetails.Click

        ' no need to set column width
        lstViewDashboard.View = View.Details
        Application.DoEvents()

    End Sub

    Private Sub tlbarDashboardViewLargeIcons_Click(sender As Object, e As EventArgs) Handles tlbarDashboardViewLargeIcons.Click

        ' no need to set column width
        lstViewDashboard.View = View.LargeIcon
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' This is the only view switch that sets a width: 260 on ListViewColumnInformationTab, applied
    ''' before the view changes to List.
    ''' </summary>
    Private Sub tlbarDashboardViewList_Click(sender As Object, e As EventArgs) Handles tlbarDashboardViewList.Click

        Me.ListViewColumnInformationTab.Width = 260
        lstViewDashboard.View = View.List
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' The small icons button switches the dashboard to Tile view.
    ''' </summary>
    Private Sub tlbarDashboardViewSmallIcons_Click(sender As Object, e As EventArgs) Handles tlbarDashboardViewSmallIcons.Click

        ' no need to set column width
        lstViewDashboard.View = View.Tile
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Each tool handler below only forwards to its Run method, and what gets launched is decided
    ''' there. This one handles only the toolbar button.
    ''' </summary>
    Private Sub ToolStripButtonBitLockerEncryption_Click(sender As Object, e As EventArgs) Handles ToolStripButtonBitLockerEncryption.Click
        RunBitLockerEncryption()
    End Sub

    ''' <summary>
    ''' Handles both the toolbar button and the Management Tools menu item, so either one opens the
    ''' same tool. Several of the handlers below share one Run method between a button and a menu
    ''' item in the same way.
    ''' </summary>
    Private Sub ToolStripButtonComputerManagement_Click(sender As Object, e As EventArgs) Handles ToolStripButtonComputerManagement.Click, mnuToolsManagementToolsComputerManagement.Click
        RunManageComputer()
    End Sub

    Private Sub ToolStripButtonCredentialManager_Click(sender As Object, e As EventArgs) Handles ToolStripButtonCredentialManager.Click, mnuToolsControlPanelCredentialManager.Click
        RunCredentialManger()
    End Sub

    Private Sub ToolStripButtonDefaultPrograms_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDefaultPrograms.Click, mnuToolsControlPanelDefaultPrograms.Click
        RunDefaultPrograms()
    End Sub

    Private Sub ToolStripButtonDefrag_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDefrag.Click, mnuToolsApplicationsDefrag.Click
        RunDefrag()
    End Sub

    Private Sub ToolStripButtonDeviceManager_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDeviceManager.Click, mnuToolsControlPanelDeviceManager.Click
        RunDeviceManager()
    End Sub

    Private Sub ToolStripButtonDiskManagement_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDiskManagement.Click, mnuToolsManagementToolsDiskManagement.Click
        RunDiskManagement()
    End Sub

    Private Sub ToolStripButtonEaseofAccessCenter_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEaseofAccessCenter.Click, mnuToolsControlPanelEaseOfAccessCenter.Click
        RunEaseofAccessCenter()
    End Sub

    Private Sub ToolStripButtonExplorer_Click(sender As Object, e As EventArgs) Handles ToolStripButtonExplorer.Click
        RunExplorer()
    End Sub

    ''' <summary>
    ''' Only the toolbar button is wired here, so no menu item reaches this Run method through this
    ''' handler.
    ''' </summary>
    Private Sub ToolStripButtonInternetOptions_Click(sender As Object, e As EventArgs) Handles ToolStripButtonInternetOptions.Click
        RunInternetSettings()
    End Sub

    Private Sub ToolStripButtonMailMicrosoftOutlookSettings_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMailMicrosoftOutlookSettings.Click
        RunMailSettings()
    End Sub

    Private Sub ToolStripButtonMSConfig_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMSConfig.Click
        RunMSConfig()
    End Sub

    Private Sub ToolStripButtonMSPaint_Click(sender As Object, e As EventArgs) Handles ToolStripButtonMSPaint.Click
        RunMSPaint()
    End Sub

    Private Sub ToolStripButtonNetworkAdapters_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNetworkAdapters.Click
        RunNetworkAdapters()
    End Sub

    Private Sub ToolStripButtonNotepad_Click(sender As Object, e As EventArgs) Handles ToolStripButtonNotepad.Click
        RunNotePad()
    End Sub

    Private Sub ToolStripButtonPerformanceMonitor_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPerformanceMonitor.Click
        RunPerformanceMonitor()
    End Sub

    Private Sub ToolStripButtonPowerOptions_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPowerOptions.Click
        RunPowerSettings()
    End Sub

    Private Sub ToolStripButtonPrinterManagement_Click(sender As Object, e As EventArgs) Handles ToolStripButtonPrinterManagement.Click
        RunPrinterManagement()
    End Sub

    Private Sub ToolStripButtonProblemStepsRecorder_Click(sender As Object, e As EventArgs) Handles ToolStripButtonProblemStepsRecorder.Click
        RunProblemStepsRecorder()
    End Sub

    Private Sub ToolStripButtonProgramsAndFeatures_Click(sender As Object, e As EventArgs) Handles ToolStripButtonProgramsAndFeatures.Click
        RunAddRemovePrograms()
    End Sub

    Private Sub ToolStripButtonRegEdit_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRegEdit.Click
        RunRegedit()
    End Sub

    Private Sub ToolStripButtonRegionsettings_Click(sender As Object, e As EventArgs) Handles ToolStripButtonRegionsettings.Click
        RunRegionSettings()
    End Sub

    Private Sub ToolStripButtonReliabilityMonitor_Click(sender As Object, e As EventArgs) Handles ToolStripButtonReliabilityMonitor.Click
        RunReliabilityMonitor()
    End Sub

    Private Sub ToolStripButtonResourceMonitor_Click(sender As Object, e As EventArgs) Handles ToolStripButtonResourceMonitor.Click
        RunResourceMonitor()
    End Sub

    Private Sub ToolStripButtonServicesManagement_Click(sender As Object, e As EventArgs) Handles ToolStripButtonServicesManagement.Click, mnuToolsManagementToolsServicesManagement.Click
        RunServicesManagement()
    End Sub

    Private Sub ToolStripButtonSnippingTool_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSnippingTool.Click, mnuToolsApplicationsSnippingTool.Click
        RunSnippingTool()
    End Sub

    Private Sub ToolStripButtonSoundSettings_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSoundSettings.Click, mnuToolsControlPanelSoundSettings.Click
        RunSoundSettings()
    End Sub

    Private Sub ToolStripButtonStorageSpaces_Click(sender As Object, e As EventArgs) Handles ToolStripButtonStorageSpaces.Click, mnuToolsControlPanelStorageSpaces.Click
        RunStorageSpace()
    End Sub

    Private Sub ToolStripButtonSystemProperties_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSystemProperties.Click, mnuToolsControlPanelSystemProperties.Click
        RunSystemProperties()
    End Sub

    Private Sub ToolStripButtonTaskManager_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTaskManager.Click, mnuToolsApplicationsTaskManage.Click
        RunTaskManager()
    End Sub

    ''' <summary>
    ''' Troubleshooting is reached through two handlers: this one for the toolbar button, and
    ''' Troubleshooting_Click for the Control Panel menu item. Both call the same method.
    ''' </summary>
    Private Sub ToolStripButtonTroubleshooting_Click(sender As Object, e As EventArgs) Handles ToolStripButtonTroubleshooting.Click
        RunTroubleshooting()
    End Sub

    Private Sub ToolStripButtonUserAccounts_Click(sender As Object, e As EventArgs) Handles ToolStripButtonUserAccounts.Click, mnuToolsControlPanelUserAccounts.Click
        RunUserAccounts()
    End Sub

    Private Sub ToolStripButtonWindowsFirewall_Click(sender As Object, e As EventArgs) Handles ToolStripButtonWindowsFirewall.Click, mnuToolsControlPanelWindowsFirewall.Click
        RunWindowsFirewall()
    End Sub

    ''' <summary>
    ''' Both the CMD toolbar button and the command prompt menu item come here.
    ''' </summary>
    Private Sub ToolStripCMD_Click(sender As Object, e As EventArgs) Handles ToolStripCMD.Click, mnuToolsApplicationsCommandPromptCMD.Click
        RunCommandPrompt()
    End Sub

    ''' <summary>
    ''' Opens the help form modally and blocks this handler until that form closes. The modal loop
    ''' keeps pumping messages in the meantime.
    ''' </summary>
    Private Sub mnuHelpViewHelp_Click(sender As Object, e As EventArgs) Handles mnuHelpViewHelp.Click
        frmHelp.ShowDialog()
    End Sub

    ''' <summary>
    ''' The menu-side twin of ToolStripButtonTroubleshooting_Click.
    ''' </summary>
    Private Sub Troubleshooting_Click(sender As Object, e As EventArgs) Handles mnuToolsControlPanelTroubleshooting.Click
        RunTroubleshooting()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke in the search box and searches again for the whole current text.
    ''' When the search does not start at the top, it starts from the current selection, and a match
    ''' leaves the selection at the match's start. So typing "dis" and then "disk" looks for "disk"
    ''' from where "dis" was found, and the search extends the same hit when the text there goes on.
    ''' </summary>
    Private Sub txtSearchForText_TextChanged(sender As Object, e As EventArgs) Handles txtSearchForText.TextChanged
        ' A failing Find or Select is skipped and the handler keeps going, so a search that finds
        ' nothing leaves the box usable.
        On Error Resume Next

        Dim intStartAt As Integer, strSearchFor As String = ""

        ' The checkbox decides the start point on every keystroke, not only on the first character
        ' of a new search.
        If chkStartAtTopOnNewSearch.Checked = True Then
            intStartAt = 0
        Else
            intStartAt = rtbShowResults.SelectionStart
        End If

        strSearchFor = txtSearchForText.Text

        ' RichTextBoxFinds.MatchCase is never set, so both branches search without regard to case.
        ' Only the whole-word flag differs between them. Mono's Find does not select the match, so
        ' Select does; -1 (not found) makes Select fail, and the selection stays.
        If chkSearchWholeWords.Checked = True Then
            rtbShowResults.Select(rtbShowResults.Find(strSearchFor, intStartAt, RichTextBoxFinds.WholeWord), strSearchFor.Length)
        Else
            rtbShowResults.Select(rtbShowResults.Find(strSearchFor, intStartAt, RichTextBoxFinds.None), strSearchFor.Length)
        End If

        ' Clearing the search box while start-at-top is checked puts the caret at the top with
        ' nothing selected. With the box unchecked, the last selection stays.
        If txtSearchForText.Text = "" And chkStartAtTopOnNewSearch.Checked = True Then
            rtbShowResults.SelectionStart = 0
            rtbShowResults.SelectionLength = 0
        End If


    End Sub

#End Region


End Class
