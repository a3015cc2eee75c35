' Wires the form's search-report menu items, the top-of-log and end-of-log buttons, the
' tab-navigation menu items and the per-section cancel buttons to their actions. Every
' search-report click goes through one handler, which passes the clicked control on to
' modSearchReportRoutine.SearchReportRoutine. Each cancel button sets its own section flag and the
' shared blnCancel flag, then shows a status message. These handlers only set that state, so any
' work stops only where those flags are read. Two shared helpers report the logical processor
' count and the size of a third display.
Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons and menu items share this handler, so the sender's type is not known in advance. The
    ''' sender is cast twice, and whichever variable does not match its type stays Nothing.
    ''' </summary>
    Private Sub SearchReportRoutine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchReportSearchTopOfLog.Click, mnuSearchReportSystemInformation.Click, mnuSearchReportStartupCommands.Click, mnuSearchReportEnvironmentalVariablesSystem.Click, mnuSearchReportLocalSharesStorage.Click, mnuSearchReportRunningProcesses.Click, mnuSearchReportInstalledApplications.Click, mnuSearchReportAudioDevices.Click, mnuSearchReportDriversMicrosoft.Click, mnuSearchReportEndOfLog.Click, mnuSearchReportEventErrorLogs.Click, mnuSearchReportReliabilityRecordsInformation.Click, mnuSearchReportNetworkAdapterConfiguration.Click, mnuSearchReportIPV4RouteTableInformation.Click, btnEndOfLog.Click, btnTopOfLog.Click, mnuSearchReportPhysicalMemoryInformation.Click, mnuSearchReportCDDVDInformation.Click, mnuSearchReportStorageInformation.Click, mnuSearchReportPrinterInformation.Click, mnuSearchReportPrinterDriversInformation.Click, mnuSearchReportPrinterJobsInformation.Click, mnuSearchReportEnvironmentalVariablesUser.Click, mnuSearchReportStoragePhysicalInformation.Click, mnuSearchReportStorageLogicalToPhysicalMapping.Click, mnuSearchReportServicesInformation.Click, mnuSearchReportFileAssociations.Click, mnuSearchReportSpecialFolders.Click, mnuSearchReportCPUInformation.Click, mnuSearchReportBIOSInformation.Click, mnuSearchReportVideoInformation.Click, mnuSearchReportMultimediaCodecsInformation.Click, mnuSearchReportUSBControllerInformation.Click, mnuSearchReportUSBHubInformation.Click, mnuSearchReportLocalSharesPrinter.Click, mnuSearchReportDriversOEM.Click, mnuSearchReportUserProfiles.Click

        Dim btnSource As Button
        ' If the sender is not a Button, CType throws InvalidCastException. The empty Catch
        ' swallows it, so btnSource stays Nothing and the handler goes on to the menu cast.
        Try
            btnSource = CType(sender, Button)
        Catch
        End Try

        Dim menuSource As ToolStripMenuItem
        Try
            menuSource = CType(sender, ToolStripMenuItem)
        Catch
        End Try

        ' When the sender is a Button or a ToolStripMenuItem, the clicked control arrives in the
        ' argument that matches its type and the other argument is Nothing.
        modSearchReportRoutine.SearchReportRoutine(btnSource, menuSource)
    End Sub

    Private Shared Function GetCpuNumberOfProcessors() As Integer
        ' Counts logical processors, so a four-core CPU with two threads per core reports 8.
        Return Environment.ProcessorCount
    End Function


    Private Shared Function GetVidTertiaryScreenDimensions() As String
        ' AllScreens is zero-based, so index 2 is the third display and needs at least three
        ' screens. With one or two screens attached, the result is an empty string rather than an
        ' IndexOutOfRangeException.
        If Screen.AllScreens.Count > 2 Then
            ' A 2560-by-1440 third display gives "2560 x 1440".
            Return Screen.AllScreens(2).Bounds.Width.ToString() & " x " & Screen.AllScreens(2).Bounds.Height.ToString()
        Else
            Return ""
        End If
    End Function


    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click, mnuContextMenuAbout.Click
        ' ShowDialog is modal, so this form waits until the About box closes.
        AboutBox.ShowDialog()
    End Sub

    Private Sub ApplicationStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInformationTabsApplicationStatus.Click
        ' Navigation menu handlers like this one only select the matching page of
        ' tabCtlInformation.
        tabCtlInformation.SelectTab(tabApplicationStatus)
    End Sub

    Private Sub AudioDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInformationTabsHardwareAudioDevices.Click
        tabCtlInformation.SelectTab(tabAudioDevices)
    End Sub

    Private Sub BitLockerEncryption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsControlPanelBitLockerEncryption.Click
        RunBitLockerEncryption()
    End Sub

    Private Sub BtnCancelAudioDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelAudioDevices.Click
        ' Each cancel handler sets its section flag and the shared blnCancel flag together.
        ' Nothing here resets either flag or interrupts running work, so the request takes effect
        ' only where the flags are checked.
        blnAudioDevicesCancelFlag = True
        blnCancel = True
        ' The label confirms that the cancel was received, not that the work has stopped.
        lblAudioDevicesStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelCDDVDInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelCDDVDInformation.Click
        blnCDDVDInformationCancelFlag = True
        blnCancel = True
        lblCDDVDInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelDriversMicrosoft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelDriversMicrosoft.Click
        blnDriversMicrosoftCancelFlag = True
        blnCancel = True
        lblDriversMicrosoftStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelDriversOEM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelDriversOEM.Click
        blnDriversOEMCancelFlag = True
        blnCancel = True
        lblDriversOEMStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelEnvironmentalVariablesSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelEnvironmentalVariablesSystem.Click
        blnEnvironmentalVariablesSystemCancelFlag = True
        blnCancel = True
        lblEnvironmentalVariablesSystemStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelEnvironmentalVariablesUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelEnvironmentalVariablesUser.Click
        blnEnvironmentalVariablesUserCancelFlag = True
        blnCancel = True
        lblEnvironmentalVariablesUserStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelEventErrorLogs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelEventErrorLogs.Click
        blnEventErrorLogsCancelFlag = True
        blnCancel = True
        lblEventErrorLogsStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub btnCancelFileAssociations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelFileAssociations.Click
        blnFileAssociationsCancelFlag = True
        blnCancel = True
        lblFileAssociationsStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelInstalledApplications_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelInstalledApplications.Click
        ' This follows the same pattern as the other cancel buttons. Because blnCancel is shared,
        ' cancelling any one section also sets the flag that every reader of blnCancel sees.
        blnInstalledApplicationsCancelFlag = True
        blnCancel = True
        lblInstalledApplicationsStatus.Text = "Cancel Request Received..."
    End Sub
End Class
