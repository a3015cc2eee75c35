''' <summary>
''' Moves the report view to a chosen section of the assessment log. The caller passes the clicked
''' button or menu item, or Nothing for either. The control's name picks an exact heading text,
''' which goes into the search box, and the report's rich text box is then searched for it and the
''' match selected. The search text includes the asterisk border, so it must match the heading as it
''' appears in the report, or nothing is found and the view stays at the end. When no control
''' matches, the text already in the search box is used, so a typed search takes the same path.
''' </summary>
Module modSearchReportRoutine

    ''' <summary>
    ''' Either argument may be Nothing. If both are given, the menu is handled second and its
    ''' heading wins.
    ''' </summary>
    Public Sub SearchReportRoutine(WhichButton As System.Windows.Forms.Button, WhichMenu As System.Windows.Forms.ToolStripMenuItem)

        With Windows_Environment_Assessment_Standard
            ' Brings the report tab forward first so the selection made below is visible.
            If .tabCtlInformation.SelectedIndex <> .tabShowAssessmentReport.TabIndex Then
                .tabCtlInformation.SelectTab(.tabShowAssessmentReport)
            End If

            If WhichButton IsNot Nothing Then
                Select Case WhichButton.Name
                    ' The top and end of log buttons set the same headings as the Search Top Of
                    ' Log and End Of Log menu items below.
                    Case .btnTopOfLog.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Beginning Of Log * * * * * * * * * *"
                    Case .btnEndOfLog.Name
                        .txtSearchForText.Text = "* * * * * * * * * * End Of Log * * * * * * * * * *"
                    Case Else
                End Select
            End If

            If WhichMenu IsNot Nothing Then
                Select Case WhichMenu.Name
                    ' Each heading is a section title between runs of ten spaced asterisks. The
                    ' title part must equal the text the matching routine passes as its section
                    ' header, such as Printer Drivers Information.
                    Case .mnuSearchReportAudioDevices.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Audio Devices * * * * * * * * * *"
                    Case .mnuSearchReportBIOSInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * BIOS Information * * * * * * * * * *"
                    Case .mnuSearchReportCDDVDInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * CD / DVD Information * * * * * * * * * *"
                    Case .mnuSearchReportCPUInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * CPU Information * * * * * * * * * *"
                    Case .mnuSearchReportEndOfLog.Name
                        .txtSearchForText.Text = "* * * * * * * * * * End Of Log * * * * * * * * * *"
                    Case .mnuSearchReportEnvironmentalVariablesUser.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Environment Variables - User * * * * * * * * * *"
                    Case .mnuSearchReportEnvironmentalVariablesSystem.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Environment Variables - System * * * * * * * * * *"
                    Case .mnuSearchReportEventErrorLogs.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Event Error Information * * * * * * * * * *"
                    Case .mnuSearchReportFileAssociations.Name
                        .txtSearchForText.Text = "* * * * * * * * * * File Associations Information * * * * * * * * * *"
                    Case .mnuSearchReportInstalledApplications.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Installed Applications List * * * * * * * * * *"
                    Case .mnuSearchReportIPV4RouteTableInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Network IP V4 Route Table * * * * * * * * * *"
                    Case .mnuSearchReportLocalSharesPrinter.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Local Shares - Printer Share * * * * * * * * * *"
                    Case .mnuSearchReportLocalSharesStorage.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Local Shares - Folder Share * * * * * * * * * *"
                    Case .mnuSearchReportMultimediaCodecsInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Multimedia Codecs Information * * * * * * * * * *"
                    Case .mnuSearchReportNetworkAdapterConfiguration.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Network Adapter Configuration * * * * * * * * * *"
                    Case .mnuSearchReportPhysicalMemoryInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Physical Memory Information * * * * * * * * * *"
                    Case .mnuSearchReportDriversMicrosoft.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Drivers - 'In the Box' Windows Drivers * * * * * * * * * *"
                    Case .mnuSearchReportDriversOEM.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Drivers - 'OEM - Not In the Box' Windows Drivers * * * * * * * * * *"
                    Case .mnuSearchReportPrinterDriversInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Printer Drivers Information * * * * * * * * * *"
                    Case .mnuSearchReportPrinterInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Printer Information * * * * * * * * * *"
                    Case .mnuSearchReportPrinterJobsInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Print Jobs Information * * * * * * * * * *"
                    Case .mnuSearchReportReliabilityRecordsInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Reliability Records Information * * * * * * * * * *"
                    ' Matches the title the running processes routine writes. That routine's
                    ' differently worded end line is not searched for.
                    Case .mnuSearchReportRunningProcesses.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Running Processes * * * * * * * * * *"
                    Case .mnuSearchReportServicesInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Services Information * * * * * * * * * *"
                    Case .mnuSearchReportSpecialFolders.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Special Folders Information * * * * * * * * * *"
                    Case .mnuSearchReportStartupCommands.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Startup Commands * * * * * * * * * *"
                    Case .mnuSearchReportStorageInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Storage Information * * * * * * * * * *"
                    Case .mnuSearchReportStorageLogicalToPhysicalMapping.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Storage Logical To Physical Mapping Information * * * * * * * * * *"
                    Case .mnuSearchReportStoragePhysicalInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Storage Physical Information * * * * * * * * * *"
                    Case .mnuSearchReportSystemInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * The Computer System's Information * * * * * * * * * *"
                    Case .mnuSearchReportSearchTopOfLog.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Beginning Of Log * * * * * * * * * *"
                    Case .mnuSearchReportUSBControllerInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * USB Controller Information * * * * * * * * * *"
                    Case .mnuSearchReportUSBHubInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * USB Hub Information * * * * * * * * * *"
                    Case .mnuSearchReportUserProfiles.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Windows Profiles Present On Computer under C:\Users * * * * * * * * * *"
                    Case .mnuSearchReportVideoInformation.Name
                        .txtSearchForText.Text = "* * * * * * * * * * Video Information * * * * * * * * * *"
                    ' Any other menu item leaves the search box unchanged, so the search below
                    ' uses whatever text is already there.
                    Case Else
                End Select
            End If

            ' Find(String) searches the whole text from the start; Mono's Find does not select
            ' what it finds, so Select does. Selecting the bottom of the report first shows the
            ' chosen heading at the top of the view. A heading that is not found gives -1, which
            ' Select rejects, and the selection stays at the bottom. Errors are ignored.
            Try
                .rtbShowResults.Select(.rtbShowResults.TextLength, 0)
                ' Find returns the first match, so a heading that appears more than once always
                ' lands on its first occurrence.
                .rtbShowResults.Select(.rtbShowResults.Find(.txtSearchForText.Text), .txtSearchForText.Text.Length)
            Catch ex As Exception

            End Try
        End With

    End Sub

End Module
