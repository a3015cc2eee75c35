' Fills and logs the video tab, sends link labels, menu items and dashboard clicks to tabs of
' tabCtlInformation, lists user profile folders in the report, and passes the Action menu's Cancel
' and Clear All commands on to per-tab button handlers. GetVideoInformationToLog reads
' Win32_VideoController through WMI into the list view and the form-level strVid* lists. It then
' asks the GetVid* helpers for each extra screen's size, and those strings decide which screen
' labels are filled and what they say. The handlers that pass commands on call other handlers
' directly with Nothing for sender and e, so those handlers work only from the form's own state.
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Win32
Imports System.IO
Imports System.IO.Compression
Imports System.Management
Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills lstVideoInformation with one group per Win32_VideoController object, the strVid*
    ''' fields and the controller and screen labels, and when ToLog is True writes the labels and
    ''' rows to the log as the Copy button lays them out. The tab has no Cancel button.
    ''' </summary>
    Private Sub GetVideoInformationToLog(ToLog As Boolean)
        ' Any runtime error resumes at the next statement, so the Populate button is restored.
        On Error GoTo GetVideoInformationToLog_Error

        ' Disabled first so the button cannot start a second pass while this one runs; the
        ' DoEvents call in the log loop below would otherwise let a click through.
        btnPopulateVideoInformation.Enabled = False
        ' The list view is filled before the log step, which reads its items and groups back
        ' rather than querying WMI again.
        ManagementInfoToListView("Win32_VideoController", lstVideoInformation, True, 200, 2000, False)
        ResizeListViewColumns(lstVideoInformation, ColumnHeaderAutoResizeStyle.HeaderSize)

        ' Cleared before the loop so a repeated Populate replaces the values rather than
        ' appending; the four lists are filled in step, so index n of each refers to the same
        ' controller.
        strVidController.Clear()
        strVidRam.Clear()
        strVidRefreshRate.Clear()
        strVidScreenColors.Clear()
        ' A separate WMI query over the same class from the one that fills the list view, so these
        ' lists and the list rows come from two distinct reads.
        For Each objVideoController As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_VideoController").Get()
            ' Concatenating with "" turns a property that WMI reports as Nothing into an empty
            ' string, so each controller adds exactly one entry to each list and the lists stay
            ' aligned.
            strVidController.Add(objVideoController("Name") & "")
            strVidRam.Add(objVideoController("AdapterRAM") & "")
            strVidRefreshRate.Add(objVideoController("CurrentRefreshRate") & "")
            strVidScreenColors.Add(objVideoController("CurrentNumberOfColors") & "")
        Next
        ' Counted from the list just rebuilt, so with two adapters the label reads "Number of
        ' Controllers: 2".
        intVidNumberOfControllers = strVidController.Count

        ' The primary screen has no GetVid function; the others give "" when that screen is absent.
        strVidPrimaryScreenDimensions = Screen.PrimaryScreen.Bounds.Width & " x " & Screen.PrimaryScreen.Bounds.Height
        ' Working area excludes taskbars and docked toolbars, so a 1920 x 1080 primary screen with
        ' a 40-pixel taskbar along the bottom gives "1920 x 1040".
        strVidPrimaryScreenWorkingArea = Screen.PrimaryScreen.WorkingArea.Width & " x " & Screen.PrimaryScreen.WorkingArea.Height
        ' Each helper checks AllScreens.Count before indexing; with two screens the secondary pair
        ' is filled and the tertiary and quaternary strings are "".
        strVidSecondaryScreenDimensions = GetVidSecondaryScreenDimensions()
        strVidSecondaryScreenWorkingArea = GetVidSecondaryScreenWorkingArea()
        strVidTertiaryScreenDimensions = GetVidTertiaryScreenDimensions()
        strVidTertiaryScreenWorkingArea = GetVidTertiaryScreenWorkingArea()
        strVidQuaternaryScreenDimensions = GetVidQuaternaryScreenDimensions()
        strVidQuaternaryScreenWorkingArea = GetVidQuaternaryScreenWorkingArea()

        ' Each label carries its caption, because the Copy button copies label texts as they
        ' stand; a screen that is absent leaves its labels empty, as the Copy button expects.
        lblNumberControllers.Text = "Number of Controllers: " & intVidNumberOfControllers
        ' Counted straight from AllScreens rather than from the GetVid results, so it can exceed
        ' four while only four screens have labels.
        lblNumberOfScreens.Text = "Number of Screens: " & Screen.AllScreens.Count
        lblPrimaryScreenDimensions.Text = "Primary Screen Dimensions: " & strVidPrimaryScreenDimensions
        lblPrimaryScreenWorkingArea.Text = "Primary Screen Working Area: " & strVidPrimaryScreenWorkingArea
        ' An empty dimensions string marks an absent screen; the working area is not tested
        ' separately, since the shown helpers use the same count check for both values of a
        ' screen.
        If strVidSecondaryScreenDimensions <> "" Then
            lblSecondaryScreenDimensions.Text = "Secondary Screen Dimensions: " & strVidSecondaryScreenDimensions
            lblSecondaryScreenWorkingArea.Text = "Secondary Screen Working Area: " & strVidSecondaryScreenWorkingArea
        End If
        If strVidTertiaryScreenDimensions <> "" Then
            lblTertiaryScreenDimensions.Text = "Tertiary Screen Dimensions: " & strVidTertiaryScreenDimensions
            lblTertiaryScreenWorkingArea.Text = "Tertiary Screen Working Area: " & strVidTertiaryScreenWorkingArea
        End If
        If strVidQuaternaryScreenDimensions <> "" Then
            lblQuatnernaryScreenDimensions.Text = "Quaternary Screen Dimensions: " & strVidQuaternaryScreenDimensions
            lblQuatnernaryScreenWorkingArea.Text = "Quaternary Screen Working Area: " & strVidQuaternaryScreenWorkingArea
        End If

        ' The log text is built as one string and written by a single WriteToLog call, after the
        ' section header and divider.
        If ToLog = True Then
            Dim log As String = lblNumberControllers.Text & vbNewLine & lblNumberOfScreens.Text & vbNewLine
            ' Starts empty so that the first item whose group name is not empty produces a header.
            Dim prevGroupName As String = ""
            ' Array order fixes log order: primary, secondary, tertiary, then quaternary, with
            ' dimensions before working area for each screen.
            For Each lblScreen As Label In {lblPrimaryScreenDimensions, lblPrimaryScreenWorkingArea, lblSecondaryScreenDimensions, lblSecondaryScreenWorkingArea, lblTertiaryScreenDimensions, lblTertiaryScreenWorkingArea, lblQuatnernaryScreenDimensions, lblQuatnernaryScreenWorkingArea}
                ' Blank labels are skipped, so on a one-screen machine that has not had more
                ' screens, only the two primary lines follow the counts.
                If lblScreen.Text <> "" Then log += lblScreen.Text & vbNewLine
            Next
            ' Rows are taken in list order; items in groups A, A, B give header A, two rows,
            ' header B, one row. A group whose items are not adjacent in the list would get its
            ' header more than once.
            For i As Integer = 0 To lstVideoInformation.Items.Count - 1
                ' A header is written each time the group changes.
                If prevGroupName <> lstVideoInformation.Items(i).Group.ToString Then
                    prevGroupName = lstVideoInformation.Items(i).Group.ToString
                    ' The header line reads like "-----GroupName-----" and is preceded by a blank
                    ' line.
                    log += vbNewLine & "-----" & prevGroupName & "-----" & vbNewLine
                End If
                ' Each row pairs the first column's text with the second column's text as "Name:
                ' value".
                log += lstVideoInformation.Items(i).Text & ": " & lstVideoInformation.Items(i).SubItems(1).Text & vbNewLine
                ' Pumps the message loop once per row so the window keeps repainting while the
                ' string grows.
                Application.DoEvents()
            Next
            ' The order of these calls fixes the section's shape: blank line, header, divider,
            ' body, blank line, end header, blank line.
            WriteLogBlankLine()
            WriteLogSectionHeader("Video Information")
            WriteLogDivider()
            WriteToLog(log, "")
            WriteLogBlankLine()
            WriteLogSectionHeader("End Of Video Information")
            WriteLogBlankLine()
        End If
        btnPopulateVideoInformation.Enabled = True
        Exit Sub

GetVideoInformationToLog_Error:
        Resume Next
    End Sub

    ''' <summary>
    ''' Returns "" unless a fourth screen exists; with exactly three screens Count is 3, the test
    ''' fails, and the Quaternary labels are not set.
    ''' </summary>
    Private Function GetVidQuaternaryScreenDimensions() As String

        GetVidQuaternaryScreenDimensions = ""
        If System.Windows.Forms.Screen.AllScreens.Count > 3 Then
            With System.Windows.Forms.Screen.AllScreens(3)
                ' Index 3 is the fourth entry of AllScreens; the result reads like "2560 x 1440".
                GetVidQuaternaryScreenDimensions = .Bounds.Width.ToString + " x " + .Bounds.Height.ToString
            End With
        End If

    End Function

    ''' <summary>
    ''' Same count guard as the dimensions helper, so for a given screen both strings are either
    ''' filled or empty.
    ''' </summary>
    Private Function GetVidQuaternaryScreenWorkingArea() As String

        GetVidQuaternaryScreenWorkingArea = ""
        If System.Windows.Forms.Screen.AllScreens.Count > 3 Then
            With System.Windows.Forms.Screen.AllScreens(3)
                ' WorkingArea is the part of that screen's bounds not covered by taskbars or
                ' docked toolbars.
                GetVidQuaternaryScreenWorkingArea = .WorkingArea.Width.ToString + " x " + .WorkingArea.Height.ToString
            End With
        End If

    End Function

    ''' <summary>
    ''' Index 1 is the second entry of AllScreens; on a single-screen machine this returns "" and
    ''' GetVideoInformationToLog does not touch the Secondary labels.
    ''' </summary>
    Private Function GetVidSecondaryScreenDimensions() As String

        GetVidSecondaryScreenDimensions = ""
        If System.Windows.Forms.Screen.AllScreens.Count > 1 Then
            With System.Windows.Forms.Screen.AllScreens(1)
                GetVidSecondaryScreenDimensions = .Bounds.Width.ToString + " x " + .Bounds.Height.ToString
            End With
        End If

    End Function

    Private Function GetVidSecondaryScreenWorkingArea() As String

        GetVidSecondaryScreenWorkingArea = ""
        If System.Windows.Forms.Screen.AllScreens.Count > 1 Then
            With System.Windows.Forms.Screen.AllScreens(1)
                GetVidSecondaryScreenWorkingArea = .WorkingArea.Width.ToString + " x " + .WorkingArea.Height.ToString
            End With
        End If

    End Function

    ''' <summary>
    ''' The guard is Count &gt; 2 because index 2 is the third entry of AllScreens.
    ''' </summary>
    Private Function GetVidTertiaryScreenWorkingArea() As String

        GetVidTertiaryScreenWorkingArea = ""
        If System.Windows.Forms.Screen.AllScreens.Count > 2 Then
            With System.Windows.Forms.Screen.AllScreens(2)
                GetVidTertiaryScreenWorkingArea = .WorkingArea.Width.ToString + " x " + .WorkingArea.Height.ToString
            End With
        End If

    End Function

    ''' <summary>
    ''' Menu entries of this kind only switch the selected tab of tabCtlInformation and load nothing
    ''' themselves.
    ''' </summary>
    Private Sub InstalledApplications_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsApplicationsProcessesServicesInstalledApplications.Click

        tabCtlInformation.SelectTab(tabInstalledApplications)

    End Sub

    Private Sub InternetOptions_Click(sender As Object, e As EventArgs) Handles mnuToolsControlPanelInternetOptions.Click

        ' Delegates entirely to RunInternetSettings.
        RunInternetSettings()

    End Sub

    Private Sub IPV4NetworkTables_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsNetworkIPV4NetworkTables.Click

        tabCtlInformation.SelectTab(tabIPV4NetworkTables)

    End Sub

    Private Sub LegacyHardware_Click(sender As Object, e As EventArgs) Handles mnuToolsLegacyHardware.Click

        RunLegacyHardware()

    End Sub

    Private Sub lblBiosVersion_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblBiosVersion.LinkClicked

        tabCtlInformation.SelectTab(tabBIOSInformation)

    End Sub

    ''' <summary>
    ''' The C drive space link opens the physical storage tab, not the storage information tab.
    ''' </summary>
    Private Sub lblCDriveSpace_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblCDriveSpace.LinkClicked

        tabCtlInformation.SelectTab(tabStoragePhysicalInformation)

    End Sub

    Private Sub lblComputerVideoAdapter_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblComputerVideoAdapter.LinkClicked

        ' The adapter and resolution links both open the video tab, whose list
        ' GetVideoInformationToLog fills.
        tabCtlInformation.SelectTab(tabVideoInformation)

    End Sub

    Private Sub lblDisplayResolution_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblDisplayResolution.LinkClicked

        tabCtlInformation.SelectTab(tabVideoInformation)

    End Sub

    Private Sub lblInstalledRAM_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblInstalledRAM.LinkClicked

        tabCtlInformation.SelectTab(tabMemoryPhysicalInformation)

    End Sub

    Private Sub lblIPAddress_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblIPAddress.LinkClicked

        tabCtlInformation.SelectTab(tabNetworkAdapters)

    End Sub

    Private Sub lblProcessor_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblProcessor.LinkClicked

        tabCtlInformation.SelectTab(tabCPUInformation)

    End Sub

    Private Sub lblWindowsDirectory_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblWindowsDirectory.LinkClicked

        tabCtlInformation.SelectTab(tabSpecialFolders)

    End Sub

    ''' <summary>
    ''' Writes the report's user profiles section: each immediate subfolder of C:\Users, one per line.
    ''' </summary>
    Private Sub LogUserProfileFolderProfiles()

        ' The header is written before the folders are listed, so it appears in the log even when
        ' C:\Users cannot be read; an exception from GetDirectories is not caught here and reaches
        ' the caller.
        WriteLogSectionHeader("Windows Profiles Present On Computer under C:\Users")
        For Each strDirectory As String In Directory.GetDirectories("C:\Users")
            ' GetDirectories returns full paths one level deep, so lines read like
            ' "C:\Users\Public", with no recursion into subfolders.
            WriteToLog(strDirectory)
        Next
    End Sub

    Private Sub lstViewDashboard_Click(sender As Object, e As EventArgs) Handles lstViewDashboard.Click

        Dim intIndex As Integer
        Dim strText As String

        strText = ""
        ' The loop keeps only the last selected item's text; with nothing selected strText stays
        ' "" and no Case matches, so a click on empty space does nothing.
        For intIndex = 0 To (lstViewDashboard.SelectedItems.Count - 1)
            strText = lstViewDashboard.SelectedItems(intIndex).Text
        Next intIndex

        ' Cases are compared against the dashboard item texts, and some captions differ from the
        ' tab names, for example "Reliability Logs" opens tabReliabilityRecords. Renaming an item
        ' without updating its Case makes clicks on it do nothing.
        Select Case strText
            Case "System Information"
                tabCtlInformation.SelectTab(tabSystemInformation)
            Case "Installed Applications"
                tabCtlInformation.SelectTab(tabInstalledApplications)
            Case "Running Processes"
                tabCtlInformation.SelectTab(tabRunningProcesses)
            Case "BIOS Information"
                tabCtlInformation.SelectTab(tabBIOSInformation)
            Case "CPU Information"
                tabCtlInformation.SelectTab(tabCPUInformation)
            Case "Memory Information"
                tabCtlInformation.SelectTab(tabMemoryPhysicalInformation)
            Case "Audio Devices"
                tabCtlInformation.SelectTab(tabAudioDevices)
            Case "Multimedia Codecs Information"
                tabCtlInformation.SelectTab(tabMultimediaCodecsInformation)
            Case "Video Information"
                tabCtlInformation.SelectTab(tabVideoInformation)
            Case "USB Controllers Information"
                tabCtlInformation.SelectTab(tabUSBControllerInformation)
            Case "USB Hubs Information"
                tabCtlInformation.SelectTab(tabUSBHubInformation)
            Case "Drivers (Microsoft)"
                tabCtlInformation.SelectTab(tabDriversMicrosoft)
            Case "Drivers (OEM)"
                tabCtlInformation.SelectTab(tabDriversOEM)
            Case "Environmental Variables (System)"
                tabCtlInformation.SelectTab(tabEnvironmentalVariablesSystem)
            Case "Environmental Variables (User)"
                tabCtlInformation.SelectTab(tabEnvironmentalVariablesUser)
            Case "File Associations"
                tabCtlInformation.SelectTab(tabFileAssociations)
            Case "Special Folders"
                tabCtlInformation.SelectTab(tabSpecialFolders)
            Case "Network Adapters"
                tabCtlInformation.SelectTab(tabNetworkAdapters)
            Case "IP V4 Network Mapping Tables"
                tabCtlInformation.SelectTab(tabIPV4NetworkTables)
            Case "Printer Information"
                tabCtlInformation.SelectTab(tabPrinterInformation)
            Case "Printer Drivers"
                tabCtlInformation.SelectTab(tabPrinterDriversInformation)
            Case "Print Jobs Information"
                tabCtlInformation.SelectTab(tabPrintJobsInformation)
            Case "Storage Shares"
                tabCtlInformation.SelectTab(tabStorageShares)
            Case "Printer Shares"
                tabCtlInformation.SelectTab(tabPrinterShares)
            Case "Services Information"
                tabCtlInformation.SelectTab(tabServicesInformation)
            Case "Startup Commands"
                tabCtlInformation.SelectTab(tabStartupCommands)
            Case "CD / DVD Information"
                tabCtlInformation.SelectTab(tabCDDVDInformation)
            Case "Storage Information"
                tabCtlInformation.SelectTab(tabStorageInformation)
            Case "Storage (Logical to Physical Mapping)"
                tabCtlInformation.SelectTab(tabStorageLogicalToPhysicalMapping)
            Case "Storage (Physical Information)"
                tabCtlInformation.SelectTab(tabStoragePhysicalInformation)
            Case "Event Error Logs"
                tabCtlInformation.SelectTab(tabEventErrorLogs)
            Case "Reliability Logs"
                tabCtlInformation.SelectTab(tabReliabilityRecords)
            Case "Show Assessment Report"
                tabCtlInformation.SelectTab(tabShowAssessmentReport)
            Case "Application Status"
                tabCtlInformation.SelectTab(tabApplicationStatus)
        End Select

    End Sub

    Private Sub MailMicrosoftOutlookSettings_Click(sender As Object, e As EventArgs) Handles mnuToolsControlPanelMailMicrosoftOutlookSettings.Click

        RunMailSettings()

    End Sub

    Private Sub Memory_Click(sender As Object, e As EventArgs) Handles mnuInformationTabsHardwareMemoryInformation.Click

        tabCtlInformation.SelectTab(tabMemoryPhysicalInformation)

    End Sub

    Private Sub mnuActionCancel_Click(sender As Object, e As EventArgs) Handles mnuActionCancel.Click

        ' Errors resume at the next statement, so a Cancel handler that throws ends this command
        ' quietly instead of raising the error.
        On Error GoTo ERROR_HANDLER

        ' The selected tab is matched by comparing its Name with each tab's Name. Each handler is
        ' then called with Nothing for sender and e, as if its Cancel button had been clicked.
        Select Case tabCtlInformation.SelectedTab.Name
            Case tabAudioDevices.Name
                Call BtnCancelAudioDevices_Click(Nothing, Nothing)
            Case tabCDDVDInformation.Name
                Call BtnCancelCDDVDInformation_Click(Nothing, Nothing)
            Case tabDriversMicrosoft.Name
                Call BtnCancelDriversMicrosoft_Click(Nothing, Nothing)
            Case tabDriversOEM.Name
                Call BtnCancelDriversOEM_Click(Nothing, Nothing)
            Case tabEnvironmentalVariablesSystem.Name
                Call BtnCancelEnvironmentalVariablesSystem_Click(Nothing, Nothing)
            Case tabEnvironmentalVariablesUser.Name
                Call BtnCancelEnvironmentalVariablesUser_Click(Nothing, Nothing)
            Case tabFileAssociations.Name
                Call btnCancelFileAssociations_Click(Nothing, Nothing)
            Case tabSpecialFolders.Name
                Call btnCancelSpecialFolders_Click(Nothing, Nothing)
            Case tabEventErrorLogs.Name
                Call BtnCancelEventErrorLogs_Click(Nothing, Nothing)
            Case tabInstalledApplications.Name
                Call BtnCancelInstalledApplications_Click(Nothing, Nothing)
            Case tabIPV4NetworkTables.Name
                Call BtnCancelIPV4NetworkTables_Click(Nothing, Nothing)
            Case tabMemoryPhysicalInformation.Name
                Call BtnCancelMemoryPhysical_Click(Nothing, Nothing)
            Case tabNetworkAdapters.Name
                Call BtnCancelNetworkAdapters_Click(Nothing, Nothing)
            Case tabPrinterDriversInformation.Name
                Call BtnCancelPrinterDrivers_Click(Nothing, Nothing)
            Case tabPrinterInformation.Name
                Call BtnCancelPrinterInformation_Click(Nothing, Nothing)
            Case tabPrinterShares.Name
                Call BtnCancelPrinterShares_Click(Nothing, Nothing)
            Case tabPrintJobsInformation.Name
                Call BtnCancelPrintJobs_Click(Nothing, Nothing)
            Case tabRunningProcesses.Name
                Call BtnCancelProcessesList_Click(Nothing, Nothing)
            Case tabReliabilityRecords.Name
                Call BtnCancelReliabilityRecords_Click(Nothing, Nothing)
            Case tabServicesInformation.Name
                Call BtnCancelServicesInformation_Click(Nothing, Nothing)
            Case tabStartupCommands.Name
                Call BtnCancelStartupCommands_Click(Nothing, Nothing)
            Case tabStorageInformation.Name
                Call BtnCancelStorageInformation_Click(Nothing, Nothing)
            Case tabStorageLogicalToPhysicalMapping.Name
                Call BtnCancelStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)
            Case tabStoragePhysicalInformation.Name
                Call BtnCancelStoragePhysicalInformation_Click(Nothing, Nothing)
            Case tabStorageShares.Name
                Call BtnCancelStorageShares_Click(Nothing, Nothing)
            ' These tabs have no Cancel handler to call, so Cancel on them, as on any tab not
            ' listed, does nothing.
            Case tabCPUInformation.Name
                '   Not implemented
            Case tabBIOSInformation.Name
                '   Not implemented
            Case tabVideoInformation.Name
                '   Not implemented
            Case tabMultimediaCodecsInformation.Name
                '   Not implemented
            Case tabUSBControllerInformation.Name
                '   Not implemented
            Case tabUSBHubInformation.Name
                '   Not implemented
            Case Else
                '   Take No Action
        End Select

        Exit Sub

ERROR_HANDLER:

        Resume Next

    End Sub

    Private Sub mnuActionClearAllTabs_Click(sender As Object, e As EventArgs) Handles mnuActionClearAllTabs.Click

        ' Calls each Clear handler in turn with Nothing for sender and e; this Sub has no error
        ' handler, so an exception from one handler stops every handler after it.
        Call BtnClearInfoAudioDevices_Click(Nothing, Nothing)
        Call BtnClearInfoCDDVDInformation_Click(Nothing, Nothing)
        Call BtnClearInfoDriversMicrosoft_Click(Nothing, Nothing)
        Call BtnClearInfoDriversOEM_Click(Nothing, Nothing)
        Call BtnClearInfoEnvironmentalVariablesSystem_Click(Nothing, Nothing)
        Call BtnClearInfoEnvironmentalVariablesUser_Click(Nothing, Nothing)
        Call btnClearInfoFileAssociations_Click(Nothing, Nothing)
        Call btnClearInfoSpecialFolders_Click(Nothing, Nothing)
        Call BtnClearInfoEventErrorLogs_Click(Nothing, Nothing)
        Call BtnClearInfoInstalledApplications_Click(Nothing, Nothing)
        Call BtnClearInfoIPV4NetworkTables_Click(Nothing, Nothing)
        Call BtnClearInfoMemoryPhysical_Click(Nothing, Nothing)
        Call BtnClearInfoNetworkAdapters_Click(Nothing, Nothing)
        Call BtnClearInfoPrinterDrivers_Click(Nothing, Nothing)
        Call BtnClearInfoPrinterInformation_Click(Nothing, Nothing)
        Call BtnClearInfoPrinterShares_Click(Nothing, Nothing)
        Call BtnClearInfoPrintJobs_Click(Nothing, Nothing)
        Call BtnClearInfoProcessesList_Click(Nothing, Nothing)
        Call BtnClearInfoReliabilityRecords_Click(Nothing, Nothing)
        Call BtnClearInfoServicesInformation_Click(Nothing, Nothing)
        Call BtnClearInfoStartupCommands_Click(Nothing, Nothing)
        Call BtnClearInfoStorageInformation_Click(Nothing, Nothing)
        Call BtnClearInfoStorageLogicalToPhysicalMapping_Click(Nothing, Nothing)
        Call BtnClearInfoStoragePhysicalInformation_Click(Nothing, Nothing)
        Call BtnClearInfoStorageShares_Click(Nothing, Nothing)
        ' The last six calls clear the tabs that have no Cancel case in mnuActionCancel_Click;
        ' Clear All covers every tab listed there as well.
        Call btnClearInfoCPUInformation_Click(Nothing, Nothing)
        Call btnClearInfoBiosInformation_Click(Nothing, Nothing)
        Call btnClearInfoVideoInformation_Click(Nothing, Nothing)
        Call btnClearInfoMultimediaCodecsInformation_Click(Nothing, Nothing)
        Call btnClearInfoUSBControllerInformation_Click(Nothing, Nothing)
        Call btnClearInfoUSBHubInformation_Click(Nothing, Nothing)

        ' Runs once, after every tab has been cleared, rather than once per tab.
        FlushMemory()

    End Sub

End Class
