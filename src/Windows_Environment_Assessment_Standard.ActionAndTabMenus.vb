' Routes the form's menu commands to the code that does the work. Three Action menu handlers read
' the Name of the tab now shown in tabCtlInformation and call that tab's Clear, Copy or Populate
' button handler directly, so one menu item acts on whichever tab is in front. Information Tabs
' items only bring a tab forward, and Tools items hand off to Run helpers. The Options items read
' and write three logging-path fields (UserSelectedLoggingPath, CustomLoggingFilePath,
' LoggingPathInUse) that are always changed together. A single counter, intTabLayoutSetting, keeps
' which of six tab layouts is in force from one click to the next.
Option Explicit On
Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic.ApplicationServices
Imports ToolTip = System.Windows.Forms.ToolTip

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

#Region "Menu Selection Code"
    ''' <summary>
    ''' Calls the same Clear handler that the selected tab's own button uses, so the menu and the
    ''' button empty a tab in the same way. Both arguments are passed as Nothing, so a called
    ''' handler that reads sender or e finds nothing there when reached through this menu.
    ''' </summary>
    Private Sub mnuActionClearInfo_Click(sender As Object, e As EventArgs) Handles mnuActionClearInfo.Click
        ' Any runtime error sends control to ErrorHandler, which resumes at the following
        ' statement. An error raised inside a called Clear handler that has no handler of its own
        ' comes back here, so it is dropped silently rather than shown to the user.
        On Error GoTo ErrorHandler

        ' Tab identity is decided by comparing Name strings, so renaming a tab in the designer
        ' keeps working only because both sides read the same Name property. A selected tab with
        ' no Case here, such as the dashboard, the assessment report or tabSystemInformation,
        ' falls through the Select and nothing is cleared.
        Select Case tabCtlInformation.SelectedTab.Name

            Case Is = tabAudioDevices.Name
                BtnClearInfoAudioDevices_Click(Nothing, Nothing)

            Case Is = tabCDDVDInformation.Name
                BtnClearInfoCDDVDInformation_Click(Nothing, Nothing)

            Case Is = tabDriversMicrosoft.Name
                BtnClearInfoDriversMicrosoft_Click(Nothing, Nothing)

            Case Is = tabDriversOEM.Name
                BtnClearInfoDriversOEM_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesSystem.Name
                BtnClearInfoEnvironmentalVariablesSystem_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesUser.Name
                BtnClearInfoEnvironmentalVariablesUser_Click(Nothing, Nothing)

            Case Is = tabFileAssociations.Name
                btnClearInfoFileAssociations_Click(Nothing, Nothing)

            Case Is = tabSpecialFolders.Name
                btnClearInfoSpecialFolders_Click(Nothing, Nothing)

            Case Is = tabEventErrorLogs.Name
                BtnClearInfoEventErrorLogs_Click(Nothing, Nothing)

            Case Is = tabInstalledApplications.Name
                BtnClearInfoInstalledApplications_Click(Nothing, Nothing)

            Case Is = tabIPV4NetworkTables.Name
                BtnClearInfoIPV4NetworkTables_Click(Nothing, Nothing)

            Case Is = tabMemoryPhysicalInformation.Name
                BtnClearInfoMemoryPhysical_Click(Nothing, Nothing)

            Case Is = tabNetworkAdapters.Name
                BtnClearInfoNetworkAdapters_Click(Nothing, Nothing)

            Case Is = tabPrinterDriversInformation.Name
                BtnClearInfoPrinterDrivers_Click(Nothing, Nothing)

            Case Is = tabPrinterInformation.Name
                BtnClearInfoPrinterInformation_Click(Nothing, Nothing)

            Case Is = tabPrinterShares.Name
                BtnClearInfoPrinterShares_Click(Nothing, Nothing)

            Case Is = tabPrintJobsInformation.Name
                BtnClearInfoPrintJobs_Click(Nothing, Nothing)

            Case Is = tabRunningProcesses.Name
                BtnClearInfoProcessesList_Click(Nothing, Nothing)

            Case Is = tabReliabilityRecords.Name
                BtnClearInfoReliabilityRecords_Click(Nothing, Nothing)

            Case Is = tabServicesInformation.Name
                BtnClearInfoServicesInformation_Click(Nothing, Nothing)

            Case Is = tabStartupCommands.Name
                BtnClearInfoStartupCommands_Click(Nothing, Nothing)

            Case Is = tabStorageInformation.Name
                BtnClearInfoStorageInformation_Click(Nothing, Nothing)

            Case Is = tabStorageLogicalToPhysicalMapping.Name
                BtnClearInfoStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)

            Case Is = tabStoragePhysicalInformation.Name
                BtnClearInfoStoragePhysicalInformation_Click(Nothing, Nothing)

            Case Is = tabStorageShares.Name
                BtnClearInfoStorageShares_Click(Nothing, Nothing)

            Case Is = tabCPUInformation.Name
                btnClearInfoCPUInformation_Click(Nothing, Nothing)

            Case Is = tabBIOSInformation.Name
                btnClearInfoBiosInformation_Click(Nothing, Nothing)

            Case Is = tabVideoInformation.Name
                btnClearInfoVideoInformation_Click(Nothing, Nothing)

            Case Is = tabMultimediaCodecsInformation.Name
                btnClearInfoMultimediaCodecsInformation_Click(Nothing, Nothing)

            Case Is = tabUSBControllerInformation.Name
                btnClearInfoUSBControllerInformation_Click(Nothing, Nothing)

            Case Is = tabUSBHubInformation.Name
                btnClearInfoUSBHubInformation_Click(Nothing, Nothing)

        End Select

        ' Stops normal flow before the ErrorHandler label; running into it with no error active
        ' would make Resume Next raise an error of its own.
        Exit Sub

' Resume Next continues after the failing statement. An error in the Select Case expression or in
' a called handler therefore ends the dispatch quietly, with no message.
ErrorHandler:
        '   Control will go to the next line after the one that was in error
        Resume Next
    End Sub

    ''' <summary>
    ''' Works like the Clear dispatcher but calls each tab's Copy handler, again with Nothing for
    ''' sender and e, and with the same swallow-and-continue error handling.
    ''' </summary>
    Private Sub mnuActionCopy_Click(sender As Object, e As EventArgs) Handles mnuActionCopy.Click
        On Error GoTo ErrorHandler

        ' Unlike the Clear and Populate dispatchers, this list has a case for
        ' tabSystemInformation, so Copy is the only Action command that does something on that
        ' tab.
        Select Case tabCtlInformation.SelectedTab.Name

            Case Is = tabAudioDevices.Name
                BtnCopyAudioDevices_Click(Nothing, Nothing)

            Case Is = tabCDDVDInformation.Name
                BtnCopyCDDVDInformation_Click(Nothing, Nothing)

            Case Is = tabDriversMicrosoft.Name
                BtnCopyDriversMicrosoft_Click(Nothing, Nothing)

            Case Is = tabDriversOEM.Name
                BtnCopyDriversOEM_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesSystem.Name
                BtnCopyEnvironmentalVariablesSystem_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesUser.Name
                BtnCopyEnvironmentalVariablesUser_Click(Nothing, Nothing)

            Case Is = tabFileAssociations.Name
                btnCopyFileAssociations_Click(Nothing, Nothing)

            Case Is = tabSpecialFolders.Name
                btnCopySpecialFolders_Click(Nothing, Nothing)

            Case Is = tabEventErrorLogs.Name
                BtnCopyEventErrorLogs_Click(Nothing, Nothing)

            Case Is = tabInstalledApplications.Name
                BtnCopyInstalledApplications_Click(Nothing, Nothing)

            Case Is = tabIPV4NetworkTables.Name
                BtnCopyIPV4NetworkTables_Click(Nothing, Nothing)

            Case Is = tabMemoryPhysicalInformation.Name
                BtnCopyMemoryPhysical_Click(Nothing, Nothing)

            Case Is = tabNetworkAdapters.Name
                BtnCopyNetworkAdapters_Click(Nothing, Nothing)

            Case Is = tabPrinterDriversInformation.Name
                BtnCopyPrinterDrivers_Click(Nothing, Nothing)

            Case Is = tabPrinterInformation.Name
                BtnCopyPrinterInformation_Click(Nothing, Nothing)

            Case Is = tabPrinterShares.Name
                BtnCopyPrinterShares_Click(Nothing, Nothing)

            Case Is = tabPrintJobsInformation.Name
                BtnCopyPrintJobs_Click(Nothing, Nothing)

            Case Is = tabRunningProcesses.Name
                BtnCopyProcessesList_Click(Nothing, Nothing)

            Case Is = tabReliabilityRecords.Name
                BtnCopyReliabilityRecords_Click(Nothing, Nothing)

            Case Is = tabServicesInformation.Name
                BtnCopyServicesInformation_Click(Nothing, Nothing)

            Case Is = tabStartupCommands.Name
                BtnCopyStartUpCommands_Click(Nothing, Nothing)

            Case Is = tabStorageInformation.Name
                BtnCopyStorageInformation_Click(Nothing, Nothing)

            Case Is = tabStorageLogicalToPhysicalMapping.Name
                BtnCopyStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)

            Case Is = tabStoragePhysicalInformation.Name
                BtnCopyStoragePhysicalInformation_Click(Nothing, Nothing)

            Case Is = tabStorageShares.Name
                BtnCopyStorageShares_Click(Nothing, Nothing)

            ' Present here only; choosing Clear or Populate while the System Information tab is in
            ' front does nothing, because those two Select blocks have no matching case.
            Case Is = tabSystemInformation.Name
                BtnCopySystemInformation_Click(Nothing, Nothing)

            Case Is = tabCPUInformation.Name
                btnCopyCPUInformation_Click(Nothing, Nothing)

            Case Is = tabBIOSInformation.Name
                btnCopyBiosInformation_Click(Nothing, Nothing)

            Case Is = tabVideoInformation.Name
                btnCopyVideoInformation_Click(Nothing, Nothing)

            Case Is = tabMultimediaCodecsInformation.Name
                btnCopyMultimediaCodecsInformation_Click(Nothing, Nothing)

            Case Is = tabUSBControllerInformation.Name
                btnCopyUSBControllerInformation_Click(Nothing, Nothing)

            Case Is = tabUSBHubInformation.Name
                btnCopyUSBHubInformation_Click(Nothing, Nothing)

        End Select

        ' Keeps the successful path out of the handler below, as in the Clear dispatcher.
        Exit Sub

ErrorHandler:
        '   Control will go to the next line after the one that was in error
        Resume Next
    End Sub

    ''' <summary>
    ''' Calls the selected tab's Populate handler, the same one behind that tab's Populate button.
    ''' The tab list matches the Clear dispatcher's, so the dashboard, assessment report and System
    ''' Information tabs get no action.
    ''' </summary>
    Private Sub mnuActionPopulate_Click(sender As Object, e As EventArgs) Handles mnuActionPopulate.Click
        On Error GoTo ErrorHandler

        Select Case tabCtlInformation.SelectedTab.Name

            Case Is = tabAudioDevices.Name
                BtnPopulateAudioDevices_Click(Nothing, Nothing)

            Case Is = tabCDDVDInformation.Name
                BtnPopulateCDDVDInformation_Click(Nothing, Nothing)

            Case Is = tabDriversMicrosoft.Name
                BtnPopulateDriversMicrosoft_Click(Nothing, Nothing)

            Case Is = tabDriversOEM.Name
                BtnPopulateDriversOEM_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesSystem.Name
                BtnPopulateEnvironmentalVariablesSystem_Click(Nothing, Nothing)

            Case Is = tabEnvironmentalVariablesUser.Name
                BtnPopulateEnvironmentalVariablesUser_Click(Nothing, Nothing)

            Case Is = tabFileAssociations.Name
                btnPopulateFileAssociations_Click(Nothing, Nothing)

            Case Is = tabSpecialFolders.Name
                btnPopulateSpecialFolders_Click(Nothing, Nothing)

            Case Is = tabEventErrorLogs.Name
                BtnPopulateEventErrorLogs_Click(Nothing, Nothing)

            Case Is = tabInstalledApplications.Name
                BtnPopulateInstalledApplications_Click(Nothing, Nothing)

            Case Is = tabIPV4NetworkTables.Name
                BtnPopulateIPV4NetworkTables_Click(Nothing, Nothing)

            Case Is = tabMemoryPhysicalInformation.Name
                BtnPopulateMemoryPhysical_Click(Nothing, Nothing)

            Case Is = tabNetworkAdapters.Name
                BtnPopulateNetworkAdapters_Click(Nothing, Nothing)

            Case Is = tabPrinterDriversInformation.Name
                BtnPopulatePrinterDrivers_Click(Nothing, Nothing)

            Case Is = tabPrinterInformation.Name
                BtnPopulatePrinterInformation_Click(Nothing, Nothing)

            Case Is = tabPrinterShares.Name
                BtnPopulatePrinterShares_Click(Nothing, Nothing)

            Case Is = tabPrintJobsInformation.Name
                BtnPopulatePrintJobs_Click(Nothing, Nothing)

            Case Is = tabRunningProcesses.Name
                BtnPopulateProcessesList_Click(Nothing, Nothing)

            Case Is = tabReliabilityRecords.Name
                BtnPopulateReliabilityRecords_Click(Nothing, Nothing)

            Case Is = tabServicesInformation.Name
                BtnPopulateServicesInformation_Click(Nothing, Nothing)

            Case Is = tabStartupCommands.Name
                BtnPopulateStartupCommands_Click(Nothing, Nothing)

            Case Is = tabStorageInformation.Name
                BtnPopulateStorageInformation_Click(Nothing, Nothing)

            Case Is = tabStorageLogicalToPhysicalMapping.Name
                BtnPopulateStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)

            Case Is = tabStoragePhysicalInformation.Name
                BtnPopulateStoragePhysicalInformation_Click(Nothing, Nothing)

            Case Is = tabStorageShares.Name
                BtnPopulateStorageShares_Click(Nothing, Nothing)

            Case Is = tabCPUInformation.Name
                btnPopulateCPUInformation_Click(Nothing, Nothing)

            Case Is = tabBIOSInformation.Name
                btnPopulateBIOSInformation_Click(Nothing, Nothing)

            Case Is = tabVideoInformation.Name
                btnPopulateVideoInformation_Click(Nothing, Nothing)

            Case Is = tabMultimediaCodecsInformation.Name
                btnPopulateMultimediaCodecsInformation_Click(Nothing, Nothing)

            Case Is = tabUSBControllerInformation.Name
                btnPopulateUSBControllerInformation_Click(Nothing, Nothing)

            Case Is = tabUSBHubInformation.Name
                btnPopulateUSBHubInformation_Click(Nothing, Nothing)

        End Select

        ' Needed for the same reason as in the other dispatchers, so Resume Next only runs after a
        ' real error.
        Exit Sub

ErrorHandler:
        '   Control will go to the next line after the one that was in error
        Resume Next
    End Sub
#End Region

#Region "Menu Selection Code"
    ''' <summary>
    ''' Application.Exit asks every open form to close and ends the message loops, so it closes the
    ''' whole program, not only this form.
    ''' </summary>
    Private Sub mnuActionsExit_Click(sender As Object, e As EventArgs) Handles mnuActionsExit.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Copies only the text highlighted in the assessment report box, not the whole report.
    ''' </summary>
    Private Sub mnuContextMenuCopyAssessmentReportSelection_Click(sender As Object, e As EventArgs) Handles mnuContextMenuCopyAssessmentReportSelection.Click
        Dim sSelectedText As String

        sSelectedText = rtbShowResults.SelectedText

        ' Clipboard.SetText rejects an empty string, so the copy and the notice are skipped when
        ' nothing is selected.
        If sSelectedText <> "" Then
            Clipboard.SetText(sSelectedText)
            ' The four balloon properties are set before the icon is made visible and the tip is
            ' shown, so the notice always carries this message and not one left over from an
            ' earlier use of the same NotifyIcon.
            NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            NotifyIcon.BalloonTipText = "The 'Assessment Report Selection' has been copied to the Clipboard"
            ' NotifyIcon.Text is the tray tooltip and has a length limit; this 49-character
            ' message fits within it.
            NotifyIcon.Text = "The information has been copied to the Clipboard"
            NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            ' A balloon can only appear from an icon that is shown in the tray, so Visible is set
            ' to True before ShowBalloonTip.
            NotifyIcon.Visible = True
            ' The argument is a timeout in milliseconds, here 10000, that is 10 seconds, requested
            ' for the balloon.
            NotifyIcon.ShowBalloonTip(10000)
            ' Handles pending window messages before the handler returns, so the tray icon and
            ' balloon can be drawn while the click is still being processed.
            Application.DoEvents()
        End If
    End Sub

    Private Sub mnuContextMenuExit_Click(sender As Object, e As EventArgs) Handles mnuContextMenuExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuContextMenuRestoreApplicationWindow_Click(sender As Object, e As EventArgs) Handles mnuContextMenuRestoreApplicationWindow.Click
        ' Restores by maximizing rather than returning to Normal, so the window always comes back
        ' full-screen whatever size it had before.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The flag is set before the splash form opens and cleared after it closes. ShowDialog blocks
    ''' until the user closes it, so the flag is True for exactly the time the splash is shown from
    ''' this menu.
    ''' </summary>
    Private Sub mnuHelpDisplaySplashScreen_Click(sender As Object, e As EventArgs) Handles mnuHelpDisplaySplashScreen.Click
        frmSplashScreen.blnSplashDoNotAnimate = True
        frmSplashScreen.ShowDialog()
        ' Reset afterwards, so any later display of the same default instance starts with the flag
        ' False again.
        frmSplashScreen.blnSplashDoNotAnimate = False
    End Sub

    Private Sub mnuHelpWebsite_Click(sender As Object, e As EventArgs) Handles mnuHelpWebsite.Click
        ' Hands the branding resource string to Process.Start as the thing to open, with no error
        ' handler around it, so a failure to start comes out of this handler as an exception.
        System.Diagnostics.Process.Start(My.Resources.Branding_Resources.Branding_Website_Link)
    End Sub

    ''' <summary>
    ''' This and the other Information Tabs handlers below each only call SelectTab on one fixed
    ''' page. SelectTab raises the tab control's usual selection events, so any code tied to a tab
    ''' change runs just as when the user clicks the tab.
    ''' </summary>
    Private Sub mnuInformationTabsApplicationsProcessesServicesRunningProcesses_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsApplicationsProcessesServicesRunningProcesses.Click
        tabCtlInformation.SelectTab(tabRunningProcesses)
    End Sub

    Private Sub mnuInformationTabsApplicationsProcessesServicesServicesInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsApplicationsProcessesServicesServicesInformation.Click
        tabCtlInformation.SelectTab(tabServicesInformation)
    End Sub

    Private Sub mnuInformationTabsApplicationsProcessesServicesStartupCommands_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsApplicationsProcessesServicesStartupCommands.Click
        tabCtlInformation.SelectTab(tabStartupCommands)
    End Sub

    ''' <summary>
    ''' Brings the dashboard forward; the Action dispatchers have no case for this tab.
    ''' </summary>
    Private Sub mnuInformationTabsDashboard_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsDashboard.Click
        tabCtlInformation.SelectTab(tabDashboard)
    End Sub

    Private Sub mnuInformationTabsEnvironmentalSettingsFileAssociations_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsEnvironmentalSettingsFileAssociations.Click
        tabCtlInformation.SelectTab(tabFileAssociations)
    End Sub

    Private Sub mnuInformationTabsEnvironmentalSettingsSpecialFolders_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsEnvironmentalSettingsSpecialFolders.Click
        tabCtlInformation.SelectTab(tabSpecialFolders)
    End Sub

    Private Sub mnuInformationTabsHardwareBIOSInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareBIOSInformation.Click
        tabCtlInformation.SelectTab(tabBIOSInformation)
    End Sub

    Private Sub mnuInformationTabsHardwareCPUInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareCPUInformation.Click
        tabCtlInformation.SelectTab(tabCPUInformation)
    End Sub

    Private Sub mnuInformationTabsHardwareDriversMicrosoft_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareDriversMicrosoft.Click
        tabCtlInformation.SelectTab(tabDriversMicrosoft)
    End Sub

    Private Sub mnuInformationTabsHardwareDriversOEM_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareDriversOEM.Click
        tabCtlInformation.SelectTab(tabDriversOEM)
    End Sub

    Private Sub mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareMultimediaCodecsInformationToolStripMenuItem.Click
        tabCtlInformation.SelectTab(tabMultimediaCodecsInformation)
    End Sub

    Private Sub mnuInformationTabsHardwareUSBControllersInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareUSBControllersInformation.Click
        tabCtlInformation.SelectTab(tabUSBControllerInformation)
    End Sub

    Private Sub mnuInformationTabsHardwareUSBHubsInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareUSBHubsInformation.Click
        tabCtlInformation.SelectTab(tabUSBHubInformation)
    End Sub

    Private Sub mnuInformationTabsHardwareVideoInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareVideoInformation.Click
        tabCtlInformation.SelectTab(tabVideoInformation)
    End Sub

    Private Sub mnuInformationTabsNetworkStorageShares_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsNetworkStorageShares.Click
        tabCtlInformation.SelectTab(tabStorageShares)
    End Sub

    ''' <summary>
    ''' The assessment report tab, home of the text box that the context-menu copy reads, has no
    ''' Clear, Copy or Populate case in the dispatchers.
    ''' </summary>
    Private Sub mnuInformationTabsShowAssessmentReport_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsShowAssessmentReport.Click
        tabCtlInformation.SelectTab(tabShowAssessmentReport)
    End Sub

    Private Sub mnuInformationTabsStorageCDDVDInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsStorageCDDVDInformation.Click
        tabCtlInformation.SelectTab(tabCDDVDInformation)
    End Sub

    Private Sub mnuInformationTabsStorageStorageInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsStorageStorageInformation.Click
        tabCtlInformation.SelectTab(tabStorageInformation)
    End Sub

    Private Sub mnuInformationTabsStorageStorageLogicalToPhysicalMapping_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsStorageStorageLogicalToPhysicalMapping.Click
        tabCtlInformation.SelectTab(tabStorageLogicalToPhysicalMapping)
    End Sub

    Private Sub mnuInformationTabsStorageStoragePhysicalInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsStorageStoragePhysicalInformation.Click
        tabCtlInformation.SelectTab(tabStoragePhysicalInformation)
    End Sub

    ''' <summary>
    ''' Of the three Action commands, only Copy has a case for this tab.
    ''' </summary>
    Private Sub mnuInformationTabsSystemInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsSystemInformation.Click
        tabCtlInformation.SelectTab(tabSystemInformation)
    End Sub

    ''' <summary>
    ''' SelectedPath is cleared before the dialog opens, so after a cancel it is still empty and the
    ''' test below treats it as "no choice". Without this, a path picked on an earlier visit would
    ''' be applied again even though the user cancelled. The dialog's return value is not checked;
    ''' only the path is.
    ''' </summary>
    Private Sub mnuOptionsChooseAlternateLoggingPath_Click(sender As Object, e As EventArgs) Handles mnuOptionsChooseAlternateLoggingPath.Click
        FolderBrowserDialog.SelectedPath = ""
        FolderBrowserDialog.ShowDialog()

        If FolderBrowserDialog.SelectedPath <> "" Then
            ' All three logging fields are updated together: the chosen folder, the flag marking
            ' it as custom, and LoggingPathInUse, which is the field the Open-in-Explorer item
            ' reads.
            UserSelectedLoggingPath = FolderBrowserDialog.SelectedPath
            CustomLoggingFilePath = True
            LoggingPathInUse = UserSelectedLoggingPath
        End If
    End Sub

    ''' <summary>
    ''' Explorer opens whatever LoggingPathInUse holds when clicked, whether set by the choose or
    ''' the reset item. For example C:\My Logs\ is passed as "C:\My Logs" with its quotes.
    ''' </summary>
    Private Sub mnuOptionsOpenLoggingFolderInExplorer_Click(sender As Object, e As EventArgs) Handles mnuOptionsOpenLoggingFolderInExplorer.Click
        ' One argument: quoted for its spaces, without the trailing "\" that would escape the quote.
        RunExplorer(Chr(34) & LoggingPathInUse.TrimEnd("\"c) & Chr(34))
    End Sub

    ''' <summary>
    ''' Undoes the choose handler's three assignments: the custom flag goes False, the user's path
    ''' is emptied, and LoggingPathInUse goes back to the default LoggingFilePath.
    ''' </summary>
    Private Sub mnuOptionsResetLoggingPathToDefault_Click(sender As Object, e As EventArgs) Handles mnuOptionsResetLoggingPathToDefault.Click
        CustomLoggingFilePath = False
        UserSelectedLoggingPath = ""
        LoggingPathInUse = LoggingFilePath
    End Sub

    ''' <summary>
    ''' This and the other Tools handlers only call a Run helper, so how each tool is started lives
    ''' in that helper, not in the menu code.
    ''' </summary>
    Private Sub MSConfig_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsApplicationsMSConfig.Click
        RunMSConfig()
    End Sub

    Private Sub MSPaint_Click(sender As Object, e As EventArgs) Handles mnuToolsApplicationsMSPaint.Click
        RunMSPaint()
    End Sub

    ''' <summary>
    ''' Each click moves intTabLayoutSetting one step through a cycle of six layouts and applies the
    ''' new one. The menu caption is then set to describe the layout that the next click is meant to
    ''' give.
    ''' </summary>
    Private Sub MultiLineTabs_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuMultiLineTabs.Click
        On Error GoTo ErrorHandler

        '   This is needed to handle errors

        '   Expected Errors:

        '       None

        intTabLayoutSetting += 1

        ' The counter is incremented before this test, so it stays in the range 1 to 6. Trace: at
        ' 6 a click makes it 7, which becomes 1, bringing back single-row tabs at the top.
        If intTabLayoutSetting = 7 Then
            intTabLayoutSetting = 1
        End If

        ' Multiline is set before Alignment in every case. In the Right and Left cases (5 and 6),
        ' the tab control turns Multiline back on as soon as Alignment becomes Right or Left, so
        ' the False written just before does not hold there.
        Select Case intTabLayoutSetting
            Case Is = 1
                tabCtlInformation.Multiline = False
                tabCtlInformation.Alignment = TabAlignment.Top
                mnuMultiLineTabs.Text = "Show Multi-Line Tabs at the Top"
            Case Is = 2
                tabCtlInformation.Multiline = True
                tabCtlInformation.Alignment = TabAlignment.Top
                mnuMultiLineTabs.Text = "Show Single-Row Tabs at the Bottom"
            Case Is = 3
                tabCtlInformation.Multiline = False
                tabCtlInformation.Alignment = TabAlignment.Bottom
                mnuMultiLineTabs.Text = "Show Multi-Line Tabs at the Bottom"
            Case Is = 4
                tabCtlInformation.Multiline = True
                tabCtlInformation.Alignment = TabAlignment.Bottom
                mnuMultiLineTabs.Text = "Show Multi-Row Tabs at the Right"
            Case Is = 5
                tabCtlInformation.Multiline = False
                tabCtlInformation.Alignment = TabAlignment.Right
                mnuMultiLineTabs.Text = "Show Multi-Line Tabs at the Left"
            Case Is = 6
                tabCtlInformation.Multiline = False
                tabCtlInformation.Alignment = TabAlignment.Left
                mnuMultiLineTabs.Text = "Show Single-Row Tabs at the Top"
        End Select

        ' Keeps the normal path out of the handler below, as in the Action dispatchers.
        Exit Sub

' Errors are ignored and the layout change goes on with the next statement, as the empty Expected
' Errors list above implies.
ErrorHandler:
        '   Control will go to the next line after the one that was in error
        Resume Next

    End Sub

    ''' <summary>
    ''' Another Tools handler that only delegates to its Run helper.
    ''' </summary>
    Private Sub NetworkAdapters_Click(sender As Object, e As EventArgs) Handles mnuToolsControlPanelNetworkAdapters.Click
        RunNetworkAdapters()
    End Sub

    ''' <summary>
    ''' Brings the network adapters tab forward; the Action dispatchers have a case for it in all
    ''' three lists.
    ''' </summary>
    Private Sub mnuInformationTabsNetworkNetworkAdapters_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsNetworkNetworkAdapters.Click
        tabCtlInformation.SelectTab(tabNetworkAdapters)
    End Sub

    Private Sub Notepad_Click(sender As Object, e As EventArgs) Handles mnuToolsApplicationsNotepad.Click
        RunNotePad()
    End Sub

    Private Sub PerformanceMonitor_Click(sender As Object, e As EventArgs) Handles mnuToolsMonitorsPerformanceMonitor.Click
        RunPerformanceMonitor()
    End Sub

    Private Sub PowerSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsControlPanelPowerSettings.Click
        RunPowerSettings()
    End Sub

    ''' <summary>
    ''' One handler serves the Preferences menu item and the Preferences button of each information
    ''' tab, so they all open the same preferences form. ShowDialog is modal: the main form waits
    ''' until the dialog is closed.
    ''' </summary>
    Private Sub Preferences_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOptionsPreferences.Click, btnReliabilityRecordsPreferences.Click, btnRunningProcessesPreferences.Click, btnInstalledApplicationsPreferences.Click, btnEventErrorLogsPreferences.Click, btnStartupCommandsPreferences.Click, btnEnvironmentalVariablesSystemPreferences.Click, btnEnvironmentalVariablesUserPreferences.Click, btnStorageSharesPreferences.Click, btnPrinterSharesPreferences.Click, btnAudioDevicesPreferences.Click, btnDriversMicrosoftPreferences.Click, btnDriversOEMPreferences.Click, btnNetworkAdaptersPreferences.Click, btnIPV4NetworkTablesPreferences.Click, btnMemoryInformationPreferences.Click, btnCDDVDInformationPreferences.Click, btnStorageLogicalToPhysicalMappingPreferences.Click, btnStoragePhysicalInformationPreferences.Click, btnPrinterInformationPreferences.Click, btnPrinterDriversPreferences.Click, btnPrintJobsInformationPreferences.Click, btnStorageInformationPreferences.Click, btnPreferencesServicesInformation.Click, btnPreferencesFileAssociations.Click, btnPreferencesSpecialFolders.Click, btnPreferencesUSBHubInformation.Click, btnPreferencesUSBControllerInformation.Click, btnPreferencesMultimediaCodecsInformation.Click, btnPreferencesVideoInformation.Click, btnPreferencesBiosInformation.Click, btnPreferencesCPUInformation.Click
        frmpreferences.ShowDialog()
    End Sub

    Private Sub PrinterDriversInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsPrintersPrinterDriversInformation.Click
        tabCtlInformation.SelectTab(tabPrinterDriversInformation)
    End Sub

    Private Sub PrinterInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsPrintersPrinterInformation.Click
        tabCtlInformation.SelectTab(tabPrinterInformation)
    End Sub

    Private Sub PrinterManagement_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsManagementToolsPrinterManagement.Click
        RunPrinterManagement()
    End Sub

    Private Sub PrinterShares_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsNetworkPrinterShares.Click
        tabCtlInformation.SelectTab(tabPrinterShares)
    End Sub

    Private Sub PrintJobsInformation_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsPrintersPrintJobsInformation.Click
        tabCtlInformation.SelectTab(tabPrintJobsInformation)
    End Sub

    Private Sub ProblemStepsRecorderPSR_Click(sender As Object, e As EventArgs) Handles mnuToolsApplicationsProblemStepsRecorderPSR.Click
        RunProblemStepsRecorder()
    End Sub

    Private Sub ProgramsAndFeatures_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsControlPanelProgramsAndFeatures.Click
        RunAddRemovePrograms()
    End Sub

    Private Sub Regedit_Click(sender As Object, e As EventArgs) Handles mnuToolsApplicationsRegEdit.Click
        RunRegedit()
    End Sub

    Private Sub RegionAndLangaugeSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuToolsControlPanelRegionAndLangaugeSettings.Click
        RunRegionSettings()
    End Sub

    ''' <summary>
    ''' The Reliability Logs menu item shows tabReliabilityRecords, the tab whose Clear, Copy and
    ''' Populate handlers the dispatchers call.
    ''' </summary>
    Private Sub ReliabilityLogs_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsWindowsLogsReliabilityLogs.Click
        tabCtlInformation.SelectTab(tabReliabilityRecords)
    End Sub

    ''' <summary>
    ''' Starts the monitor through its Run helper; the Reliability Logs item above shows data inside
    ''' this form instead.
    ''' </summary>
    Private Sub ReliabilityMonitor_Click(sender As Object, e As EventArgs) Handles mnuToolsMonitorsReliabilityMonitor.Click
        RunReliabilityMonitor()
    End Sub

    ''' <summary>
    ''' Like the other Tools entries, this handler only calls its Run helper, so how the monitor is
    ''' launched is decided there.
    ''' </summary>
    Private Sub ResourceMonitor_Click(sender As Object, e As EventArgs) Handles mnuToolsMonitorsResourceMonitor.Click
        RunResourceMonitor()
    End Sub
#End Region

End Class
