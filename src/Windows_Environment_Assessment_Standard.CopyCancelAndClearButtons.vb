Option Strict Off
Option Explicit On
Imports System
Imports System.Management
Imports System.IO

Partial Public Class Windows_Environment_Assessment_Standard
    Inherits System.Windows.Forms.Form

#Region "Button Click Events"

#Region "Copy To Clipboard"

    ''' <summary>
    ''' Passes the printer shares list and a title string to CopyListViewToClipBoard. Most copy
    ''' buttons in this region follow this one-line pattern and differ only in the list and the
    ''' title.
    ''' </summary>
    Private Sub BtnCopyPrinterShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyPrinterShares.Click
        ' The list is read at the moment of the click, so the copy holds whatever rows the last
        ' scan of this section left in it.
        CopyListViewToClipBoard(lstPrinterShares, "Printer Shares")
    End Sub

    ''' <summary>
    ''' Copies lstNetworkAdapters under the title "Network Adapters"; the network cancel and clear
    ''' handlers lower down work on the same section.
    ''' </summary>
    Private Sub BtnCopyNetworkAdapters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyNetworkAdapters.Click
        CopyListViewToClipBoard(lstNetworkAdapters, "Network Adapters")
    End Sub

    ''' <summary>
    ''' Builds its own text instead of calling CopyListViewToClipBoard because the six BIOS labels
    ''' are copied ahead of the list items. Only each item's Text is taken, not its subitems.
    ''' </summary>
    Private Sub btnCopyBiosInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyBiosInformation.Click

        ' Holds the whole clipboard text. Each step appends to it with &, and nothing reaches the
        ' clipboard until the loop has finished.
        Dim strBIOSInformation As String = ""
        ' Starts empty, so the first item always gets a header unless its group header is itself
        ' empty.
        Dim strGroupTracker As String = ""
        Dim i As Integer

        ' The title and dividers are always added, so with an empty list the copy still holds the
        ' title, the six label lines and two dividers.
        strBIOSInformation = "BIOS Information" & vbNewLine
        ' Forty hyphens. The same divider is used in every hand-built copy in this file, so
        ' sections pasted together line up.
        strBIOSInformation = strBIOSInformation & "----------------------------------------" & vbNewLine

        ' Each label is copied as it reads on screen, caption included. After a clear this is the
        ' bare caption, such as "Manufacturer: ".
        strBIOSInformation = strBIOSInformation & lblBIOSManufacturer.Text & vbNewLine
        ' These six lines fix the order of the pasted labels: manufacturer, model, version,
        ' release date, SMBIOS present, SMBIOS version. Reordering them changes only the pasted
        ' text.
        strBIOSInformation = strBIOSInformation & lblBIOSModel.Text & vbNewLine
        strBIOSInformation = strBIOSInformation & lblBIOSVersionBIOS.Text & vbNewLine
        strBIOSInformation = strBIOSInformation & lblBIOSReleaseDate.Text & vbNewLine
        strBIOSInformation = strBIOSInformation & lblBIOSSMBIOSPresent.Text & vbNewLine
        strBIOSInformation = strBIOSInformation & lblBIOSSMBIOSVersion.Text & vbNewLine

        ' This second divider marks where the fixed label block ends and the grouped list items
        ' begin.
        strBIOSInformation = strBIOSInformation & "----------------------------------------" & vbNewLine

        ' An empty list runs this loop zero times.
        For i = 0 To lstBIOSInformation.Items.Count - 1
            ' Items must be in group order, because a header is written each time the group
            ' changes. Groups A, B, A give three headers. ListViewGroup.ToString returns the
            ' group's header, and every item is expected to have a group, since Group is used
            ' without a check.
            If strGroupTracker = lstBIOSInformation.Items.Item(i).Group.ToString Then
                'Same Group No Group Header Needed
            Else
                'New Group
                strGroupTracker = lstBIOSInformation.Items.Item(i).Group.ToString
                ' Example: items X and Y in a group headed "Firmware" give a blank line,
                ' "-----Firmware-----", then X and Y on their own lines.
                strBIOSInformation = strBIOSInformation & vbNewLine & "-----" & strGroupTracker & "-----" & vbNewLine
            End If
            ' The item is appended after the header check, so a new group's header always lands
            ' before that group's first item.
            strBIOSInformation = strBIOSInformation & lstBIOSInformation.Items.Item(i).Text & vbNewLine
        Next i

        ' The clipboard write and the balloon come after the full text is built, so one click
        ' gives one write and one notice.
        If strBIOSInformation = "" Then
        Else
            ' Clipboard.SetText needs an STA thread; a click handler runs on the UI thread, which
            ' is one.
            Clipboard.SetText(strBIOSInformation)
            ' Title, text and icon are set before the icon is made visible and shown, since
            ' ShowBalloonTip uses the values set at that moment.
            Me.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            ' The balloon text names the section. It is the only notification line that differs
            ' between the copy methods in this file.
            Me.NotifyIcon.BalloonTipText = "The 'BIOS Information' has been copied to the Clipboard"
            ' NotifyIcon.Text is limited to 63 characters in .NET Framework; this 48-character
            ' string stays under it.
            Me.NotifyIcon.Text = "The information has been copied to the Clipboard"
            ' Info selects the information icon shown beside the balloon title.
            Me.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            ' The icon must be visible for ShowBalloonTip to display anything.
            Me.NotifyIcon.Visible = True
            ' The timeout is in milliseconds: 10000 asks for ten seconds.
            Me.NotifyIcon.ShowBalloonTip(10000)
            ' Pumps pending window messages so the balloon shows now; other queued clicks can also
            ' run inside this call.
            System.Windows.Forms.Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' Copies lstCPUInformation under "CPU Information". The CPU clear handler below empties this
    ''' list together with its columns, so a copy made after a clear has no rows to pass.
    ''' </summary>
    Private Sub btnCopyCPUInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyCPUInformation.Click
        CopyListViewToClipBoard(lstCPUInformation, "CPU Information")
    End Sub

    ''' <summary>
    ''' Copies the CD / DVD list. The title contains spaces and a slash exactly as written, because
    ''' it is passed unchanged.
    ''' </summary>
    Private Sub BtnCopyCDDVDInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyCDDVDInformation.Click
        CopyListViewToClipBoard(lstCDDVDInformation, "CD / DVD Information")
    End Sub

    ''' <summary>
    ''' Copies each item as "name: value" from its Text and first subitem.
    ''' </summary>
    Private Sub btnCopyMultimediaCodecsInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyMultimediaCodecsInformation.Click

        ' Built up the same way as the BIOS text: title, divider, then grouped lines. It has no
        ' label block between the divider and the items.
        Dim strMultimediaCodecs As String = ""
        ' Holds the header of the last group written. Comparing each item's group header against
        ' it decides whether a new header line is needed.
        Dim strGroupTracker As String = ""
        ' Loop index. The upper bound Items.Count - 1 is read once, when the For starts.
        Dim i As Integer

        ' The title and divider are always present, so with an empty list the copy is just these
        ' two lines.
        strMultimediaCodecs = "Multimedia Codecs Information" & vbNewLine
        strMultimediaCodecs = strMultimediaCodecs & "----------------------------------------" & vbNewLine

        ' Group headers work as in the BIOS copy, so items must be in group order here too.
        For i = 0 To lstMultimediaCodecsInformation.Items.Count - 1
            ' The groups are compared by their header text, so two different groups with the same
            ' header count as one when they sit next to each other, and only one header line is
            ' written.
            If strGroupTracker = lstMultimediaCodecsInformation.Items.Item(i).Group.ToString Then
                'Same Group No Group Header Needed
            Else
                'New Group
                strGroupTracker = lstMultimediaCodecsInformation.Items.Item(i).Group.ToString
                ' Example: a group headed "Video" holding items "a" with value "1" and "b" with
                ' value "2" gives a blank line, "-----Video-----", "a: 1" and "b: 2".
                strMultimediaCodecs = strMultimediaCodecs & vbNewLine & "-----" & strGroupTracker & "-----" & vbNewLine
            End If
            ' Each item needs at least one subitem, since SubItems(1) is read without a check.
            strMultimediaCodecs = strMultimediaCodecs & lstMultimediaCodecsInformation.Items.Item(i).Text & ": " & lstMultimediaCodecsInformation.Items.Item(i).SubItems(1).Text & vbNewLine
        Next i

        ' As in the BIOS copy, the clipboard is written once after the loop, not once per item.
        If strMultimediaCodecs = "" Then
        Else
            ' SetText replaces whatever the clipboard held before; only this section's text
            ' remains afterwards.
            Clipboard.SetText(strMultimediaCodecs)
            Me.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            Me.NotifyIcon.BalloonTipText = "The 'Multimedia Codecs Information' has been copied to the Clipboard"
            ' Text is the tooltip shown when hovering over the tray icon, separate from the
            ' balloon text. Every copy method in this file uses the same sentence.
            Me.NotifyIcon.Text = "The information has been copied to the Clipboard"
            Me.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            ' Nothing in this file sets Visible back to False, so the tray icon stays shown after
            ' the balloon closes.
            Me.NotifyIcon.Visible = True
            Me.NotifyIcon.ShowBalloonTip(10000)
            System.Windows.Forms.Application.DoEvents()
        End If

    End Sub

    ''' <summary>
    ''' The title need not match the list name: lstMemoryPhysical is copied under "Memory
    ''' Information".
    ''' </summary>
    Private Sub BtnCopyMemoryPhysical_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyMemoryPhysical.Click
        CopyListViewToClipBoard(lstMemoryPhysical, "Memory Information")
    End Sub

    ''' <summary>
    ''' Copies the file associations list. Its clear handler keeps the list's columns, so the column
    ''' layout is still there after a clear.
    ''' </summary>
    Private Sub btnCopyFileAssociations_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyFileAssociations.Click
        CopyListViewToClipBoard(lstFileAssociations, "File Associations Information")
    End Sub

    ''' <summary>
    ''' Copies lstStartupCommands. The handler name spells StartUp while the button is
    ''' btnCopyStartupCommands; the Handles clause is what connects them, not the spelling.
    ''' </summary>
    Private Sub BtnCopyStartUpCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyStartupCommands.Click
        CopyListViewToClipBoard(lstStartupCommands, "Startup Commands")
    End Sub

    ''' <summary>
    ''' Copies the special folders list under "Special Folders Information".
    ''' </summary>
    Private Sub btnCopySpecialFolders_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopySpecialFolders.Click
        CopyListViewToClipBoard(lstSpecialFolders, "Special Folders Information")
    End Sub

    ''' <summary>
    ''' Copies the storage shares list. It is a different list from the printer shares list copied
    ''' at the top of this region.
    ''' </summary>
    Private Sub BtnCopyStorageShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyStorageShares.Click
        CopyListViewToClipBoard(lstStorageShares, "Storage Shares")
    End Sub

    ''' <summary>
    ''' The handler name says ProcessesList, but Handles btnCopyRunningProcesses is what wires it,
    ''' and it copies lstRunningProcesses.
    ''' </summary>
    Private Sub BtnCopyProcessesList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyRunningProcesses.Click
        CopyListViewToClipBoard(lstRunningProcesses, "Running Processes")
    End Sub

    ''' <summary>
    ''' Copies the installed applications list, whose clear handler uses Items.Clear and so keeps
    ''' its columns.
    ''' </summary>
    Private Sub BtnCopyInstalledApplications_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyInstalledApplications.Click
        CopyListViewToClipBoard(lstInstalledApplications, "Installed Applications")
    End Sub

    ''' <summary>
    ''' The button is btnCopyPrintJobs, but the list passed is lstPrintJobsInformation.
    ''' </summary>
    Private Sub BtnCopyPrintJobs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyPrintJobs.Click
        CopyListViewToClipBoard(lstPrintJobsInformation, "Print Jobs Information")
    End Sub

    ''' <summary>
    ''' Copies lstPrinterInformation. It is separate from the printer drivers and printer shares
    ''' lists, which have their own buttons.
    ''' </summary>
    Private Sub BtnCopyPrinterInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyPrinterInformation.Click
        CopyListViewToClipBoard(lstPrinterInformation, "Printer Information")
    End Sub

    ''' <summary>
    ''' Copies the printer drivers list under "Printer Drivers".
    ''' </summary>
    Private Sub BtnCopyPrinterDrivers_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyPrinterDrivers.Click
        CopyListViewToClipBoard(lstPrinterDrivers, "Printer Drivers")
    End Sub

    ''' <summary>
    ''' Copies the services list under "Services Information".
    ''' </summary>
    Private Sub BtnCopyServicesInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyServicesInformation.Click
        CopyListViewToClipBoard(lstServicesInformation, "Services Information")
    End Sub

    ''' <summary>
    ''' This handler and the next copy two separate driver lists, each under its own title, so the
    ''' two kinds of driver never mix in one copy.
    ''' </summary>
    Private Sub BtnCopyDriversMicrosoft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyDriversMicrosoft.Click
        CopyListViewToClipBoard(lstDriversMicrosoft, "Drivers (Microsoft)")
    End Sub

    ''' <summary>
    ''' Copies lstDriversOEM; its clear handler below resets lblDriversOEMCount to "0".
    ''' </summary>
    Private Sub BtnCopyDriversOEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyDriversOEM.Click
        CopyListViewToClipBoard(lstDriversOEM, "Drivers (OEM)")
    End Sub

    ''' <summary>
    ''' Copies the event error log list under "Event Error Logs".
    ''' </summary>
    Private Sub BtnCopyEventErrorLogs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyEventErrorLogs.Click
        CopyListViewToClipBoard(lstEventErrorLogs, "Event Error Logs")
    End Sub

    ''' <summary>
    ''' Copies the reliability records list. That section also has a cancel button that sets
    ''' blnReliabilityRecordsCancelFlag.
    ''' </summary>
    Private Sub BtnCopyReliabilityRecords_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyReliabilityRecords.Click
        CopyListViewToClipBoard(lstReliabilityRecords, "Reliability Records")
    End Sub

    ''' <summary>
    ''' Copies the audio devices list under "Audio Devices".
    ''' </summary>
    Private Sub BtnCopyAudioDevices_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyAudioDevices.Click
        CopyListViewToClipBoard(lstAudioDevices, "Audio Devices")
    End Sub

    ''' <summary>
    ''' System and user variables are separate lists with separate buttons. This handler copies the
    ''' system list only.
    ''' </summary>
    Private Sub BtnCopyEnvironmentalVariablesSystem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyEnvironmentalVariablesSystem.Click
        CopyListViewToClipBoard(lstEnvironmentalVariablesSystem, "Environmental Variables (System)")
    End Sub

    ''' <summary>
    ''' Copies the user variables list only; the system list above is not included.
    ''' </summary>
    Private Sub BtnCopyEnvironmentalVariablesUser_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyEnvironmentalVariablesUser.Click
        CopyListViewToClipBoard(lstEnvironmentalVariablesUser, "Environmental Variables (User)")
    End Sub

    ''' <summary>
    ''' Copies lstIPV4NetworkTables. The title is spelled "IP V4" with a space, exactly as it is
    ''' passed.
    ''' </summary>
    Private Sub BtnCopyIPV4NetworkTables_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyIPV4NetworkTables.Click
        CopyListViewToClipBoard(lstIPV4NetworkTables, "IP V4 Network Tables")
    End Sub

    ''' <summary>
    ''' The storage section has three lists, each with its own copy button. This one copies
    ''' lstStorageInformation.
    ''' </summary>
    Private Sub BtnCopyStorageInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyStorageInformation.Click
        CopyListViewToClipBoard(lstStorageInformation, "Storage Information")
    End Sub

    ''' <summary>
    ''' Copies the physical storage list. Its clear handler also blanks the browser chart beside it.
    ''' </summary>
    Private Sub BtnCopyStoragePhysicalInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyStoragePhysicalInformation.Click
        CopyListViewToClipBoard(lstStoragePhysicalInformation, "Storage Physical Information")
    End Sub

    ''' <summary>
    ''' Copies the logical-to-physical mapping list under the longest title used in this region.
    ''' </summary>
    Private Sub BtnCopyStorageLogicalToPhysicalMapping_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCopyStorageLogicalToPhysicalMapping.Click
        CopyListViewToClipBoard(lstStorageLogicalToPhysicalMapping, "Storage Logical To Physical Mapping Information")
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub BtnCopySCCMInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Declared without a value. The next line assigns it before any use, so it is never read
        ' as Nothing.
        Dim strSCCMInformation As String

        ' The text is built only from form-level fields holding evaluation times, a site code and
        ' a management point. Their values are whatever the last read stored.
        strSCCMInformation = "SCCM Client Information" & vbNewLine
        strSCCMInformation = strSCCMInformation & "----------------------------------------" & vbNewLine
        ' The evaluation times are lowercased; the site code and management point are copied as
        ' they are.
        strSCCMInformation = strSCCMInformation & "Eval Report Send Start: " & LCase(SCCMEvaluationBeginSendReport) & vbNewLine
        ' Each time field gets its own labelled line. Their order here (send start, send end, last
        ' start, last end, last miss) is the order they are pasted in.
        strSCCMInformation = strSCCMInformation & "Eval Report Send End: " & LCase(SCCMEvaluationEndSendReport) & vbNewLine
        strSCCMInformation = strSCCMInformation & "Last Eval Start: " & LCase(SCCMLastEvalStartTime) & vbNewLine
        strSCCMInformation = strSCCMInformation & "Last Eval End: " & LCase(SCCMLastEvalTime) & vbNewLine
        strSCCMInformation = strSCCMInformation & "Last Eval Miss: " & LCase(SCCMLastEvalMissTime) & vbNewLine
        strSCCMInformation = strSCCMInformation & "Last Site Code: " & SCCMLastSiteCode & vbNewLine
        ' Two line breaks leave a blank line before the note on time zones.
        strSCCMInformation = strSCCMInformation & "Last Valid SCCM Management Point: " & SCCMLastKnownValidSCCMManagementMPoint & vbNewLine & vbNewLine
        ' The two closing sentences are fixed text and are added whatever the field values are.
        strSCCMInformation = strSCCMInformation & "SCCM Date / Time Information is reported in Zulu or GMT." & vbNewLine
        ' No newline follows this last line, so the pasted text ends on this sentence.
        strSCCMInformation = strSCCMInformation & "Evaluation with this information will require adding the time zone offset to the times given."

        ' The title line is always added first, so the text reaching this check has at least the
        ' title and the divider in it.
        If strSCCMInformation = "" Then
        Else
            ' One SetText call for the whole block, after the last line has been added.
            Clipboard.SetText(strSCCMInformation)
            Me.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            Me.NotifyIcon.BalloonTipText = "The 'SCCM Client Information' has been copied to the Clipboard"
            Me.NotifyIcon.Text = "The information has been copied to the Clipboard"
            Me.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon.Visible = True
            Me.NotifyIcon.ShowBalloonTip(10000)
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub BtnCopySkypeForBusiness_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Assigned on the next line before any read, like the other hand-built copies.
        Dim strSkypeForBusinessInformation As String

        ' The text has two sections with the same six labels. Each version number in a title draws
        ' on its own set of fields, the names with 15 and with 16.
        strSkypeForBusinessInformation = "Skype for Business 2013 (15.0) Information" & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "----------------------------------------" & vbNewLine
        ' A string field left as Nothing prints as empty after its label, since & treats Nothing
        ' as "".
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Auto Startup: " & SkypeForBusiness15AutoOpenMainWindowWhenStartup & vbNewLine
        ' With Option Strict Off, & converts a field that is not a String to its string form, so a
        ' Boolean field here would read True or False.
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Auto Sign-in: " & SkypeForBusiness15AutoSignInWhenUserSessionStarts & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Product Name: " & SkypeForBusiness15LyncEntryName & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "User SIP: " & SkypeForBusiness15ServerSipUri & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Save Password: " & SkypeForBusiness15SavePassword & vbNewLine
        ' Three line breaks leave two blank lines between the 15.0 and 16.0 sections.
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Ever Signed-in: " & SkypeForBusiness15SigninEverAttempted & vbNewLine & vbNewLine & vbNewLine

        ' The second section mirrors the first label for label, so a label changed in one must be
        ' changed in the other.
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Skype for Business 2016 (16.0) Information" & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "----------------------------------------" & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Auto Startup: " & SkypeForBusiness16AutoOpenMainWindowWhenStartup & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Auto Sign-in: " & SkypeForBusiness16AutoSignInWhenUserSessionStarts & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Product Name: " & SkypeForBusiness16LyncEntryName & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "User SIP: " & SkypeForBusiness16ServerSipUri & vbNewLine
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Save Password: " & SkypeForBusiness16SavePassword & vbNewLine
        ' This last line ends with a newline, unlike the closing line of the other two fixed-field
        ' copies, so this paste ends on a line break.
        strSkypeForBusinessInformation = strSkypeForBusinessInformation & "Ever Signed-in: " & SkypeForBusiness16SigninEverAttempted & vbNewLine


        ' Both sections are always written in full, so the text here is never just the first
        ' section.
        If strSkypeForBusinessInformation = "" Then
        Else
            ' The clipboard gets both sections in one write.
            Clipboard.SetText(strSkypeForBusinessInformation)
            Me.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            Me.NotifyIcon.BalloonTipText = "The 'Skype for Business (LYNC) information' has been copied to the Clipboard"
            Me.NotifyIcon.Text = "The information has been copied to the Clipboard"
            Me.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon.Visible = True
            Me.NotifyIcon.ShowBalloonTip(10000)
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub BtnCopyCiscoJabber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        ' Assigned on the next line; the four-line text is complete before the clipboard check.
        Dim strCiscoJabberInformation As String

        ' The lines below come only from two form-level Boolean checks; no list is read.
        strCiscoJabberInformation = "Cisco Jabber Information" & vbNewLine
        strCiscoJabberInformation = strCiscoJabberInformation & "----------------------------------------" & vbNewLine

        ' Each startup check adds exactly one line, so the copy is always four lines: title,
        ' divider and the two results.
        If CiscoJabberStartupCurrentUser = True Then
            ' The current-user result is always written before the local-machine result, so the
            ' order of the pasted lines is fixed.
            strCiscoJabberInformation = strCiscoJabberInformation & "Cisco Jabber Found In Current User Startup" & vbNewLine
        Else
            ' The Not Found wording keeps the line count the same whichever way the check goes.
            strCiscoJabberInformation = strCiscoJabberInformation & "Cisco Jabber Not Found In Current User Startup" & vbNewLine
        End If

        ' Checked on its own, apart from the first result, so all four found / not found
        ' combinations can appear.
        If CiscoJabberStartupLocalMachine = True Then
            ' The last line has no trailing newline.
            strCiscoJabberInformation = strCiscoJabberInformation & "Cisco Jabber Found In Local Machine Startup"
        Else
            ' Like the Found line above, this has no trailing newline, so either branch ends the
            ' text.
            strCiscoJabberInformation = strCiscoJabberInformation & "Cisco Jabber Not Found In Local Machine Startup"
        End If

        ' Both branches above always append, so the text is complete here whichever way the checks
        ' went.
        If strCiscoJabberInformation = "" Then
        Else
            ' Same clipboard and balloon steps as the other copy handlers; only the balloon text
            ' below differs.
            Clipboard.SetText(strCiscoJabberInformation)

            Me.NotifyIcon.BalloonTipTitle = "Copied To Clipboard"
            Me.NotifyIcon.BalloonTipText = "The 'Cisco Jabber Information' has been copied to the Clipboard"
            Me.NotifyIcon.Text = "The information has been copied to the Clipboard"
            Me.NotifyIcon.BalloonTipIcon = ToolTipIcon.Info
            Me.NotifyIcon.Visible = True
            Me.NotifyIcon.ShowBalloonTip(10000)
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub


#End Region

#Region "Cancel Button Clicks"

    ''' <summary>
    ''' Only sets flags and the status text; this handler does not stop any work itself.
    ''' </summary>
    Private Sub BtnCancelMemoryPhysical_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelMemoryPhysical.Click
        ' Setting a flag that is already True has no further effect, so clicking again only
        ' rewrites the same status text.
        blnMemoryPhysicalCancelFlag = True
        ' Every cancel button sets blnCancel, so on its own it does not tell which section was
        ' cancelled; the section flag above does.
        blnCancel = True
        ' The label changes at once, before any running work can react to the flags, so it
        ' confirms the request rather than a stop.
        lblMemoryPhysicalStatus.Text = "Cancel Request Received..."
    End Sub

    ''' <summary>
    ''' Same pattern as the memory cancel: a section flag, the shared blnCancel, and a status
    ''' message.
    ''' </summary>
    Private Sub BtnCancelNetworkAdapters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelNetworkAdapters.Click
        blnNetworkAdaptersCancelFlag = True
        blnCancel = True
        lblNetworkAdaptersStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelPrinterDrivers_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelPrinterDrivers.Click
        ' The printer drivers cancel uses its own section flag, then sets the shared flag and the
        ' status text.
        blnPrinterDriversCancelFlag = True
        blnCancel = True
        lblPrinterDriversStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelPrinterInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelPrinterInformation.Click
        ' Sets the printer information flag. It has no effect on the printer drivers or printer
        ' shares flags.
        blnPrinterInformationCancelFlag = True
        blnCancel = True
        lblPrinterInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelPrinterShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelPrinterShares.Click
        ' The text written here is spelled differently from the other cancel handlers, and it is
        ' shown exactly as written.
        blnPrinterSharesCancelFlag = True
        blnCancel = True
        lblPrinterSharesStatus.Text = "Cancel Request Recieved..."
    End Sub

    Private Sub BtnCancelProcessesList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelRunningProcesses.Click
        ' The handler name says ProcessesList, but it handles btnCancelRunningProcesses and sets
        ' blnRunningProcessesCancelFlag.
        blnRunningProcessesCancelFlag = True
        blnCancel = True
        lblRunningProcessesStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelStorageShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelStorageShares.Click
        ' Storage shares has its own flag, separate from the three storage list flags further
        ' down.
        blnStorageSharesCancelFlag = True
        blnCancel = True
        lblStorageSharesStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelPrintJobs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelPrintJobs.Click
        ' The flag is named PrintJobs, while the status label is lblPrintJobsInformationStatus.
        blnPrintJobsCancelFlag = True
        blnCancel = True
        lblPrintJobsInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelServicesInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelServicesInformation.Click
        ' Sets the services flag and writes the services status label.
        blnServicesInformationCancelFlag = True
        blnCancel = True
        lblServicesInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub btnCancelSpecialFolders_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelSpecialFolders.Click
        ' Sets the special folders flag, then the shared flag and the special folders status
        ' label.
        blnSpecialFoldersCancelFlag = True
        blnCancel = True
        lblSpecialFoldersStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelStartupCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelStartupCommands.Click
        ' VB identifiers ignore case, so the lowercase s in this name does not make it a different
        ' variable from one spelled with a capital S.
        blnstartupCommandsCancelFlag = True
        blnCancel = True
        lblStartupCommandsStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelReliabilityRecords_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelReliabilityRecords.Click
        ' Sets the reliability records flag and updates that section's status label.
        blnReliabilityRecordsCancelFlag = True
        blnCancel = True
        lblReliabilityRecordsStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelIPV4NetworkTables_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelIPV4NetworkTables.Click
        ' Sets the IPv4 table flag; the status label is updated last.
        blnIPV4NetworkTablesCancelFlag = True
        blnCancel = True
        lblIPV4NetworkTablesStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelStorageInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelStorageInformation.Click
        ' This and the next two handlers each cancel one of the three storage lists, each with its
        ' own flag and label.
        blnStorageInformationCancelFlag = True
        blnCancel = True
        lblStorageInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelStoragePhysicalInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelStoragePhysicalInformation.Click
        ' Sets only the physical storage flag; the other two storage flags are left as they were.
        blnStoragePhysicalInformationCancelFlag = True
        blnCancel = True
        lblStoragePhysicalInformationStatus.Text = "Cancel Request Received..."
    End Sub

    Private Sub BtnCancelStorageLogicalToPhysicalMapping_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCancelStorageLogicalToPhysicalMapping.Click
        ' Sets the logical-to-physical mapping flag, which is separate from the other two storage
        ' flags.
        blnStorageLogicalToPhysicalMappingCancelFlag = True
        blnCancel = True
        lblStorageLogicalToPhysicalMappingStatus.Text = "Cancel Request Received..."
    End Sub

#End Region

#Region "Clear Info Click"

    ''' <summary>
    ''' Setting Text raises TextChanged when the text actually changes, so any handler on that event
    ''' also runs after this clear.
    ''' </summary>
    Private Sub BtnClearSearch_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearSearch.Click
        txtSearchForText.Text = ""
    End Sub

    ''' <summary>
    ''' Unlike the other clear handlers, this one resets labels and form-level values instead of a
    ''' data table and a count label.
    ''' </summary>
    Private Sub btnClearInfoBiosInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoBiosInformation.Click
        ' Items.Clear keeps the list's columns. The other clear handlers call ListView.Clear,
        ' which removes the columns as well.
        lstBIOSInformation.Items.Clear()
        ' Groups survive both Items.Clear and ListView.Clear, so they are cleared separately.
        lstBIOSInformation.Groups.Clear()

        ' Labels go back to their captions alone. The BIOS copy reads these labels, so copying
        ' after a clear gives captions with no values.
        lblBIOSManufacturer.Text = "Manufacturer: "
        ' Each caption keeps its trailing space, so a value appended later reads as "Model:
        ' value".
        lblBIOSModel.Text = "Model: "
        lblBIOSReleaseDate.Text = "Release Date: "
        lblBIOSSMBIOSPresent.Text = "SMBIOS Present: "
        lblBIOSSMBIOSVersion.Text = "SMBIOS Version: "
        lblBIOSVersionBIOS.Text = "Version: "

        ' The stored BIOS values are reset too, not only the display.
        strBiosManufacturer = ""
        ' strBiosName is reset with the others, although none of the BIOS labels in the copy
        ' method reads it directly.
        strBiosName = ""
        strBiosVersion = ""
        strBiosReleaseDate = ""
        ' A new, empty list: a failed read leaves strBiosFeatures Nothing, which has no Clear.
        strBiosFeatures = New System.Collections.ObjectModel.Collection(Of String)
        ' After a clear, False reads as not present until a new read sets the flag again.
        blnBiosSmBiosPresent = False
        ' The SMBIOS version string goes back to empty in step with its label above.
        strBiosSmBiosVersion = ""
    End Sub

    ''' <summary>
    ''' Clears the CPU list and its backing table. No count label is reset here, unlike most
    ''' sections below.
    ''' </summary>
    Private Sub btnClearInfoCPUInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoCPUInformation.Click
        ' ListView.Clear removes columns as well as items, so the columns must be added again
        ' before this list is refilled.
        lstCPUInformation.Clear()
        lstCPUInformation.Groups.Clear()
        ' The backing data loses both rows and columns, leaving no schema from the last scan.
        dtaCPUInformation.Rows.Clear()
        dtaCPUInformation.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Same pattern as the CPU clear, plus the count label reset at the end.
    ''' </summary>
    Private Sub BtnClearInfoCDDVDInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoCDDVDInformation.Click
        lstCDDVDInformation.Clear()
        lstCDDVDInformation.Groups.Clear()
        ' The list and its table are cleared separately, so each must be reset here to keep the
        ' view and the data in step.
        dtaCDDVDInformation.Rows.Clear()
        dtaCDDVDInformation.Columns.Clear()
        ' Count labels are reset to the text "0".
        lblCDDVDInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the codec list with ListView.Clear, so the columns its copy method relies on are gone
    ''' until the list is refilled.
    ''' </summary>
    Private Sub btnClearInfoMultimediaCodecsInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoMultimediaCodecsInformation.Click
        lstMultimediaCodecsInformation.Clear()
        lstMultimediaCodecsInformation.Groups.Clear()
        dtaMultimediaCodecsInformation.Rows.Clear()
        dtaMultimediaCodecsInformation.Columns.Clear()
    End Sub

    ''' <summary>
    ''' USB controllers and USB hubs each have their own list and table; clearing one leaves the
    ''' other as it is.
    ''' </summary>
    Private Sub btnClearInfoUSBControllerInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoUSBControllerInformation.Click
        lstUSBControllerInformation.Clear()
        lstUSBControllerInformation.Groups.Clear()
        dtaUSBControllerInformation.Rows.Clear()
        dtaUSBControllerInformation.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Clears the hub list, its groups and its backing table; this section has no count label.
    ''' </summary>
    Private Sub btnClearInfoUSBHubInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoUSBHubInformation.Click
        lstUSBHubInformation.Clear()
        lstUSBHubInformation.Groups.Clear()
        dtaUSBHubInformation.Rows.Clear()
        dtaUSBHubInformation.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Besides the list and table, this handler resets ten labels for controllers and screens.
    ''' </summary>
    Private Sub btnClearInfoVideoInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoVideoInformation.Click
        lstVideoInformation.Clear()
        lstVideoInformation.Groups.Clear()
        dtaVideoInformation.Rows.Clear()
        dtaVideoInformation.Columns.Clear()
        ' Controller and screen counts return to their captions; the per-screen labels are blanked
        ' outright.
        lblNumberControllers.Text = "Number of Controllers: "
        ' The screen count caption keeps its trailing space, like the BIOS captions.
        lblNumberOfScreens.Text = "Number of Screens: "
        ' Primary through fourth screen labels are set to fully empty text, so they show nothing
        ' until new values arrive.
        lblPrimaryScreenDimensions.Text = ""
        lblPrimaryScreenWorkingArea.Text = ""
        lblSecondaryScreenDimensions.Text = ""
        lblSecondaryScreenWorkingArea.Text = ""
        lblTertiaryScreenDimensions.Text = ""
        lblTertiaryScreenWorkingArea.Text = ""
        lblQuatnernaryScreenDimensions.Text = ""
        lblQuatnernaryScreenWorkingArea.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the physical memory list, its table and its count, while the memory cancel flag above
    ''' stays as it was.
    ''' </summary>
    Private Sub BtnClearInfoMemoryPhysical_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoMemoryPhysical.Click
        lstMemoryPhysical.Clear()
        lstMemoryPhysical.Groups.Clear()
        dtaMemoryPhysical.Rows.Clear()
        dtaMemoryPhysical.Columns.Clear()
        lblMemoryPhysicalCount.Text = "0"
    End Sub

    Private Sub btnClearInfoFileAssociations_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoFileAssociations.Click
        ' Items.Clear here keeps the list's columns, unlike the ListView.Clear used by most other
        ' sections.
        lstFileAssociations.Items.Clear()
        ' Groups still need clearing here, since Items.Clear leaves them in place.
        lstFileAssociations.Groups.Clear()
        ' The list keeps its columns but the table loses its own; the two are cleared
        ' independently.
        dtaFileAssociations.Rows.Clear()
        dtaFileAssociations.Columns.Clear()
        lblFileAssociationsCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Uses ListView.Clear, so the startup list's columns go along with its items.
    ''' </summary>
    Private Sub BtnClearInfoStartupCommands_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoStartupCommands.Click
        lstStartupCommands.Clear()
        lstStartupCommands.Groups.Clear()
        dtaStartupCommands.Rows.Clear()
        dtaStartupCommands.Columns.Clear()
        lblStartupCommandsCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Uses Items.Clear, like the file associations clear, so the special folders columns stay in
    ''' place.
    ''' </summary>
    Private Sub btnClearInfoSpecialFolders_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoSpecialFolders.Click
        lstSpecialFolders.Items.Clear()
        lstSpecialFolders.Groups.Clear()
        dtaSpecialFolders.Rows.Clear()
        dtaSpecialFolders.Columns.Clear()
        lblSpecialFoldersCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the storage shares view, table and count.
    ''' </summary>
    Private Sub BtnClearInfoStorageShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoStorageShares.Click
        lstStorageShares.Clear()
        lstStorageShares.Groups.Clear()
        dtaStorageShares.Rows.Clear()
        dtaStorageShares.Columns.Clear()
        lblStorageSharesCount.Text = "0"
    End Sub

    ''' <summary>
    ''' The handler name says ProcessesList but it handles btnClearInfoRunningProcesses and clears
    ''' lstRunningProcesses.
    ''' </summary>
    Private Sub BtnClearInfoProcessesList_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoRunningProcesses.Click
        lstRunningProcesses.Clear()
        lstRunningProcesses.Groups.Clear()
        dtaRunningProcesses.Rows.Clear()
        dtaRunningProcesses.Columns.Clear()
        lblRunningProcessesCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Items.Clear keeps the installed applications columns, while the backing table's columns are
    ''' removed.
    ''' </summary>
    Private Sub BtnClearInfoInstalledApplications_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoInstalledApplications.Click
        lstInstalledApplications.Items.Clear()
        lstInstalledApplications.Groups.Clear()
        dtaInstalledApplications.Rows.Clear()
        dtaInstalledApplications.Columns.Clear()
        lblInstalledApplicationsCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the print job list, its table and lblPrintJobsInformationCount.
    ''' </summary>
    Private Sub BtnClearInfoPrintJobs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoPrintJobs.Click
        lstPrintJobsInformation.Clear()
        lstPrintJobsInformation.Groups.Clear()
        dtaPrintJobsInformation.Rows.Clear()
        dtaPrintJobsInformation.Columns.Clear()
        lblPrintJobsInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the printer information view and its backing table.
    ''' </summary>
    Private Sub BtnClearInfoPrinterInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoPrinterInformation.Click
        lstPrinterInformation.Clear()
        lstPrinterInformation.Groups.Clear()
        dtaPrinterInformation.Rows.Clear()
        dtaPrinterInformation.Columns.Clear()
        lblPrinterInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Resets the printer shares list, table and count.
    ''' </summary>
    Private Sub BtnClearInfoPrinterShares_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoPrinterShares.Click
        lstPrinterShares.Clear()
        lstPrinterShares.Groups.Clear()
        dtaPrinterShares.Rows.Clear()
        dtaPrinterShares.Columns.Clear()
        lblPrinterSharesCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Resets the printer drivers list, table and count.
    ''' </summary>
    Private Sub BtnClearInfoPrinterDrivers_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoPrinterDrivers.Click
        lstPrinterDrivers.Clear()
        lstPrinterDrivers.Groups.Clear()
        dtaPrinterDrivers.Rows.Clear()
        dtaPrinterDrivers.Columns.Clear()
        lblPrinterDriversCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Resets the services list, table and count.
    ''' </summary>
    Private Sub BtnClearInfoServicesInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoServicesInformation.Click
        lstServicesInformation.Clear()
        lstServicesInformation.Groups.Clear()
        dtaServicesInformation.Rows.Clear()
        dtaServicesInformation.Columns.Clear()
        lblServicesInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' The two driver sections are cleared by separate buttons; this one leaves the other driver
    ''' list as it is.
    ''' </summary>
    Private Sub BtnClearInfoDriversMicrosoft_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoDriversMicrosoft.Click
        lstDriversMicrosoft.Clear()
        lstDriversMicrosoft.Groups.Clear()
        dtaDriversMicrosoft.Rows.Clear()
        dtaDriversMicrosoft.Columns.Clear()
        lblDriversMicrosoftCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the second driver list and resets its count.
    ''' </summary>
    Private Sub BtnClearInfoDriversOEM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoDriversOEM.Click
        lstDriversOEM.Clear()
        lstDriversOEM.Groups.Clear()
        dtaDriversOEM.Rows.Clear()
        dtaDriversOEM.Columns.Clear()
        lblDriversOEMCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the event error log view, table and count.
    ''' </summary>
    Private Sub BtnClearInfoEventErrorLogs_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoEventErrorLogs.Click
        lstEventErrorLogs.Clear()
        lstEventErrorLogs.Groups.Clear()
        dtaEventErrorLogs.Rows.Clear()
        dtaEventErrorLogs.Columns.Clear()
        lblEventErrorLogsCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the reliability records view, table and count.
    ''' </summary>
    Private Sub BtnClearInfoReliabilityRecords_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoReliabilityRecords.Click
        lstReliabilityRecords.Clear()
        lstReliabilityRecords.Groups.Clear()
        dtaReliabilityRecords.Rows.Clear()
        dtaReliabilityRecords.Columns.Clear()
        lblReliabilityRecordsCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the audio devices view, table and count.
    ''' </summary>
    Private Sub BtnClearInfoAudioDevices_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoAudioDevices.Click

        lstAudioDevices.Clear()
        lstAudioDevices.Groups.Clear()
        dtaAudioDevices.Rows.Clear()
        dtaAudioDevices.Columns.Clear()
        lblAudioDevicesCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears only the system variables; the user variables keep their rows.
    ''' </summary>
    Private Sub BtnClearInfoEnvironmentalVariablesSystem_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoEnvironmentalVariablesSystem.Click
        lstEnvironmentalVariablesSystem.Clear()
        lstEnvironmentalVariablesSystem.Groups.Clear()
        dtaEnvironmentalVariablesSystem.Rows.Clear()
        dtaEnvironmentalVariablesSystem.Columns.Clear()
        lblEnvironmentalVariablesSystemCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears only the user variables list and its table.
    ''' </summary>
    Private Sub BtnClearInfoEnvironmentalVariablesUser_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoEnvironmentalVariablesUser.Click

        lstEnvironmentalVariablesUser.Clear()
        lstEnvironmentalVariablesUser.Groups.Clear()
        dtaEnvironmentalVariablesUser.Rows.Clear()
        dtaEnvironmentalVariablesUser.Columns.Clear()
        lblEnvironmentalVariablesUserCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the IPv4 tables view, table and count.
    ''' </summary>
    Private Sub BtnClearInfoIPV4NetworkTables_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoIPV4NetworkTables.Click
        lstIPV4NetworkTables.Clear()
        lstIPV4NetworkTables.Groups.Clear()
        dtaIPV4NetworkTables.Rows.Clear()
        dtaIPV4NetworkTables.Columns.Clear()
        lblIPV4NetworkTablesCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Items.Clear keeps this list's columns, as in the physical storage clear that follows.
    ''' </summary>
    Private Sub BtnClearInfoStorageLogicalToPhysicalMapping_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoStorageLogicalToPhysicalMapping.Click
        lstStorageLogicalToPhysicalMapping.Items.Clear()
        lstStorageLogicalToPhysicalMapping.Groups.Clear()
        dtaStorageLogicalToPhysicalMapping.Rows.Clear()
        dtaStorageLogicalToPhysicalMapping.Columns.Clear()
        lblStorageLogicalToPhysicalMappingCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Also blanks the page in the browser control next to the list, besides the usual list, table
    ''' and count.
    ''' </summary>
    Private Sub BtnClearInfoStoragePhysicalInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoStoragePhysicalInformation.Click
        lstStoragePhysicalInformation.Items.Clear()
        lstStoragePhysicalInformation.Groups.Clear()
        dtaStoragePhysicalInformation.Rows.Clear()
        dtaStoragePhysicalInformation.Columns.Clear()
        ' Document is Nothing until the browser has loaded a page; there is no chart to clear then.
        If webStoragePhysicalInformation.Document IsNot Nothing Then webStoragePhysicalInformation.Document.Body.InnerHtml = ""
        ' The count reset comes after the browser step, so it still runs when no page has been
        ' loaded.
        lblStoragePhysicalInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Uses ListView.Clear, unlike the other two storage lists, so this one loses its columns.
    ''' </summary>
    Private Sub BtnClearInfoStorageInformation_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoStorageInformation.Click
        lstStorageInformation.Clear()
        lstStorageInformation.Groups.Clear()
        dtaStorageInformation.Rows.Clear()
        dtaStorageInformation.Columns.Clear()
        lblStorageInformationCount.Text = "0"
    End Sub

    ''' <summary>
    ''' Clears the network adapters view, table and count. The adapters cancel flag is not reset
    ''' here.
    ''' </summary>
    Private Sub BtnClearInfoNetworkAdapters_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnClearInfoNetworkAdapters.Click
        lstNetworkAdapters.Clear()
        lstNetworkAdapters.Groups.Clear()
        dtaNetworkAdapters.Rows.Clear()
        dtaNetworkAdapters.Columns.Clear()
        lblNetworkAdaptersCount.Text = "0"
    End Sub

#End Region
#End Region

End Class
